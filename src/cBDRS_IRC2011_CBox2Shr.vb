''' <summary>
''' Gets and sets capacity parameters by RequestName and integer Item, in a Double form and a String
''' form, each getter returning its Value ByRef.
''' </summary>
<System.Runtime.InteropServices.Guid("80c162cf-b8a2-4df6-b4e9-f4c8d10edd7b")> _
Public Interface cBDRS_IRC2011_CBox2Shr

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByRef Value As Double) _
     As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function GetCapacityParamString(ByVal RequestName As String, _
     ByVal Item As Integer, ByRef Value As String) _
     As Integer

    ''' <summary>
    ''' SetCapacityParam sits at DispId 3 here but at 2 in the flexure and stress interfaces, so a
    ''' dispatch number can't be reused across them.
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
