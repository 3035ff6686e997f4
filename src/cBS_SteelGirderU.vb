''' <summary>
''' Has the same members and DispIds as cBS_SteelGirderI under a separate GUID, so a COM client must
''' query each interface on its own.
''' </summary>
<System.Runtime.InteropServices.Guid("a894bd79-155a-40b1-a578-eee85c0aef8e")> _
Public Interface cBS_SteelGirderU

    ''' <summary>
    ''' Value is typed Object, so GetGirder results must be converted by the caller; the Girder pair
    ''' takes an Index beside Name, which the Section pair omits.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1)> _
    Function GetGirder(ByVal Name As String, ByVal Index As Integer, _
    ByVal IType As Integer, _
    ByVal Item As Integer, ByRef Value As Object) As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function GetSection(ByVal Name As String, ByVal IType As Integer, _
    ByVal Item As Integer, ByRef Value As Object) As Integer

    <System.Runtime.InteropServices.DispId(3)> _
    Function SetGirder(ByVal Name As String, ByVal Index As Integer, _
    ByVal IType As Integer, _
    ByVal Item As Integer, ByVal Value As Object) As Integer

    <System.Runtime.InteropServices.DispId(4)> _
    Function SetSection(ByVal Name As String, ByVal IType As Integer, _
    ByVal Item As Integer, ByVal Value As Object) As Integer

End Interface
