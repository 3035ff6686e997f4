''' <summary>
''' Reads and writes numeric capacity parameters by RequestName and integer Item, GetCapacityParam
''' returning its Double through the ByRef Value argument.
''' </summary>
<System.Runtime.InteropServices.Guid("024b416e-82b2-47d7-ae7b-fb4f333d79c5")> _
Public Interface cBDRS_RussianSNiP_CBoxStress

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByRef Value As Double) _
     As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function SetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByVal Value As Double) _
     As Integer

End Interface
