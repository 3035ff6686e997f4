''' <summary>
''' Gets and sets Double preferences keyed by integer Item alone, GetPreference filling Value ByRef
''' and both returning an Integer.
''' </summary>
<System.Runtime.InteropServices.Guid("834796f1-97fb-4bdd-a64e-57be214932d9")> _
Public Interface cBD_JTG_D62_2004

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface
