''' <summary>
''' Gets and sets Double preferences by integer Item, with no request name, the getter returning
''' Value through its ByRef argument.
''' </summary>
<System.Runtime.InteropServices.Guid("4025fe81-3811-4c82-a85b-4fdedaab9bd9")> _
Public Interface cBD_EUROCODE

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface
