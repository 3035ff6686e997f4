''' <summary>
''' Gets and sets Double preferences addressed only by an integer Item, with the getter filling its
''' Value argument ByRef.
''' </summary>
<System.Runtime.InteropServices.Guid("e1e167a8-1431-41b6-acaf-d68327981fc6")> _
Public Interface cBD_AASHTO_STD_2002

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface
