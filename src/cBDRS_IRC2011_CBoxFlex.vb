''' <summary>
''' Reads and writes numeric capacity parameters keyed by RequestName and integer Item, returning
''' the getter's Double through the ByRef Value argument.
''' </summary>
<System.Runtime.InteropServices.Guid("d8c477e1-3ffb-4f76-bf7d-348d5777c5a9")> _
Public Interface cBDRS_IRC2011_CBoxFlex

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByRef Value As Double) _
     As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function SetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByVal Value As Double) _
     As Integer

End Interface
