''' <summary>
''' Short example: through cApi, on the channel name given as the first argument, it sets values on
''' the host, reads them back and prints what came back.
''' </summary>
Public Class cExample
    Public Shared Sub Main(ByVal args() As String)
        ' args(0) must be present: with no argument this line throws before any call reaches the
        ' host.
        Dim Api As New cApi(args(0))
        Dim CheckType As Integer
        Dim Capacity As Double
        Dim CapacityText As String = ""
        Dim Demand As Double
        Dim Preference As Double
        Dim Overwrite As Double
        ' ProgDet starts True, so the value printed at the end shows whether GetOverwrite wrote
        ' False to it.
        Dim ProgDet As Boolean = True

        ' Each Set comes before its matching Get, and no returned status is checked, so a Get that
        ' fails prints whatever the local held before the call.
        Api.IRC2011.SetCheckType("Request1", 2)
        Api.IRC2011.GetCheckType("Request1", CheckType)
        Console.WriteLine("IRC2011 check type: " & CheckType)

        Api.AASHTO_LRFD_2007.ConcBoxShear.SetCapacityParam("Request1", 1, 1.25)
        Api.AASHTO_LRFD_2007.ConcBoxShear.GetCapacityParam("Request1", 1, Capacity)
        Console.WriteLine("AASHTO LRFD 2007 box shear capacity: " & Capacity)

        Api.AASHTO_LRFD_2007.ConcBoxShear.SetCapacityParamString("Request1", 2, "Stirrups")
        Api.AASHTO_LRFD_2007.ConcBoxShear.GetCapacityParamString("Request1", 2, CapacityText)
        Console.WriteLine("AASHTO LRFD 2007 box shear capacity text: " & CapacityText)

        Api.JTG_D62_2004.ConcBoxFlexure.SetDemandParam("Request1", "Demand1", 1, 250.5)
        Api.JTG_D62_2004.ConcBoxFlexure.GetDemandParam("Request1", "Demand1", 1, Demand)
        Console.WriteLine("JTG D62 2004 box flexure demand: " & Demand)

        Api.ACI318_11.SetPreference(1, 0.9)
        Api.ACI318_11.GetPreference(1, Preference)
        Console.WriteLine("ACI 318-11 preference: " & Preference)

        Api.Eurocode_2_2004.SetOverwrite("Frame1", 3, 0.75)
        Api.Eurocode_2_2004.GetOverwrite("Frame1", 3, Overwrite, ProgDet)
        Console.WriteLine("Eurocode 2 2004 overwrite: " & Overwrite & ", ProgDet " & ProgDet)

        ' The returned status is printed here, not CheckType, because the example never sets a
        ' check type for Request2.
        Console.WriteLine("Status of reading a check type never set: " & Api.EUROCODE.GetCheckType("Request2", CheckType))
    End Sub
End Class
