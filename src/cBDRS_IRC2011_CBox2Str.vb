''' <summary>
''' Gets and sets numeric capacity parameters by RequestName and integer Item; the getter fills
''' Value ByRef and both methods return an Integer.
''' </summary>
<System.Runtime.InteropServices.Guid("21b931b3-bd82-4607-82e1-6222249a4e4a")> _
Public Interface cBDRS_IRC2011_CBox2Str

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByRef Value As Double) _
     As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function SetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByVal Value As Double) _
     As Integer

End Interface
