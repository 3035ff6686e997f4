''' <summary>
''' Reads and writes numeric capacity parameters by RequestName and integer Item; GetCapacityParam
''' hands its Double back through the ByRef Value argument.
''' </summary>
<System.Runtime.InteropServices.Guid("f0393aa7-09de-4b2a-b563-f657cc2445e8")> _
Public Interface cBDRS_IRC2011_CBoxStr

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByRef Value As Double) _
     As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function SetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByVal Value As Double) _
     As Integer

End Interface
