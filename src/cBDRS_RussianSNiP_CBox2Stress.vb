''' <summary>
''' Gets and sets numeric capacity parameters addressed by RequestName and integer Item, with the
''' getter's Double passed back through the ByRef Value argument.
''' </summary>
<System.Runtime.InteropServices.Guid("b8af7276-7f49-4f60-abd5-afed0a2b7d63")> _
Public Interface cBDRS_RussianSNiP_CBox2Stress

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByRef Value As Double) _
     As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function SetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByVal Value As Double) _
     As Integer

End Interface
