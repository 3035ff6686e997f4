''' <summary>
''' Gets and sets numeric capacity parameters keyed by RequestName and integer Item; the getter's
''' Double comes back through the ByRef Value argument.
''' </summary>
<System.Runtime.InteropServices.Guid("9d812c21-85e5-4c44-9137-987c5aa1807a")> _
Public Interface cBDRS_IRC2011_PCCompStr

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByRef Value As Double) _
     As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function SetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByVal Value As Double) _
     As Integer

End Interface
