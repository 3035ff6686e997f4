''' <summary>
''' Gets and sets capacity parameters by RequestName and integer Item, with Double and String
''' variants whose getters return Value ByRef.
''' </summary>
<System.Runtime.InteropServices.Guid("5360bf69-699d-4d86-9a6e-29fb69517d3c")> _
Public Interface cBDRS_RussianSNiP_CBoxShear

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByRef Value As Double) _
     As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function GetCapacityParamString(ByVal RequestName As String, _
     ByVal Item As Integer, ByRef Value As String) _
     As Integer

    ''' <summary>
    ''' With the String members at DispIds 2 and 4, SetCapacityParam lands on 3, not on 2 as in the
    ''' flexure and stress interfaces.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(3)> _
    Function SetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByVal Value As Double) _
     As Integer

    <System.Runtime.InteropServices.DispId(4)> _
    Function SetCapacityParamString(ByVal RequestName As String, _
     ByVal Item As Integer, ByVal Value As String) _
     As Integer

End Interface
