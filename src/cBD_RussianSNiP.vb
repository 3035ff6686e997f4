''' <summary>
''' Reads and writes code preferences by integer Item with no request name, passing the getter's
''' Double back through Value ByRef.
''' </summary>
<System.Runtime.InteropServices.Guid("9f14c343-e4fd-4980-b5a8-28472999cab9")> _
Public Interface cBD_RussianSNiP

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface
