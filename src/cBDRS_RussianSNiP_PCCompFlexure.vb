''' <summary>
''' Gets and sets numeric capacity parameters addressed by RequestName and integer Item; the getter
''' fills Value ByRef and both return an Integer.
''' </summary>
<System.Runtime.InteropServices.Guid("6018e0c6-2a84-4577-adf5-891fd4a8bb0d")> _
Public Interface cBDRS_RussianSNiP_PCCompFlexure

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByRef Value As Double) _
     As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function SetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByVal Value As Double) _
     As Integer

End Interface
