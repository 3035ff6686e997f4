''' <summary>
''' Gets and sets numeric capacity parameters keyed by RequestName and integer Item, the getter's
''' Double coming back through the ByRef Value argument.
''' </summary>
<System.Runtime.InteropServices.Guid("b920ad2c-33d0-473b-84d2-744194106be9")> _
Public Interface cBDRS_RussianSNiP_PCCompStress

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByRef Value As Double) _
     As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function SetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByVal Value As Double) _
     As Integer

End Interface
