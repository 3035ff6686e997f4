''' <summary>
''' Gets and sets capacity parameters by RequestName and integer Item, in a Double form and a String
''' form, each getter returning Value ByRef.
''' </summary>
<System.Runtime.InteropServices.Guid("2cbca092-97f8-4f73-aa45-2a63eb8cc881")> _
Public Interface cBDRS_RussianSNiP_CBox2Shear

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByRef Value As Double) _
     As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function GetCapacityParamString(ByVal RequestName As String, _
     ByVal Item As Integer, ByRef Value As String) _
     As Integer

    ''' <summary>
    ''' The String getter takes DispId 2, so SetCapacityParam is 3 here but 2 in the flexure and
    ''' stress interfaces, and dispatch numbers can't be shared across them.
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
