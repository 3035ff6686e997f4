''' <summary>
''' Gets and sets numeric capacity parameters by RequestName and integer Item; GetCapacityParam
''' fills Value ByRef, SetCapacityParam takes it ByVal, and both return an Integer.
''' </summary>
<System.Runtime.InteropServices.Guid("7ac0589e-adc0-4d57-9e64-9b81cca2273f")> _
Public Interface cBDRS_IRC2011_CBox2Flex

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByRef Value As Double) _
     As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function SetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByVal Value As Double) _
     As Integer

End Interface
