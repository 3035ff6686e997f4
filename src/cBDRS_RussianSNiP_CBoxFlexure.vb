''' <summary>
''' Reads and writes numeric capacity parameters keyed by RequestName and integer Item; the getter
''' fills Value ByRef and both methods return an Integer.
''' </summary>
<System.Runtime.InteropServices.Guid("ba3a9a4f-cdd0-4c5a-9f6a-55328f0271a7")> _
Public Interface cBDRS_RussianSNiP_CBoxFlexure

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByRef Value As Double) _
     As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function SetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByVal Value As Double) _
     As Integer

End Interface
