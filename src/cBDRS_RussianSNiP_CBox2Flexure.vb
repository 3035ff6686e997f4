''' <summary>
''' Reads and writes numeric capacity parameters by RequestName and integer Item; GetCapacityParam
''' fills Value ByRef, SetCapacityParam takes it ByVal, and both return an Integer.
''' </summary>
<System.Runtime.InteropServices.Guid("11db99df-e449-4274-a6f0-11cf321691a5")> _
Public Interface cBDRS_RussianSNiP_CBox2Flexure

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByRef Value As Double) _
     As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function SetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByVal Value As Double) _
     As Integer

End Interface
