''' <summary>
''' Creates, deletes and lists cross diaphragms by name, and hands out Beam, Brace and Solid
''' sub-objects. GetNameList takes the same integer DType that Add takes and GetCrossDiaphragmType
''' returns.
''' </summary>
<System.Runtime.InteropServices.Guid("a2edad1a-c5d3-4710-af88-68ee9622ddde")> _
Public Interface cBridgeCrossDiaphragm


    ''' <summary>
    ''' ParentDiaphragm is optional and ByRef, so when a variable is passed the callee may write
    ''' back into it.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1)> _
    Function Add(ByVal Name As String, ByVal DType As Integer, _
     Optional ByRef ParentDiaphragm As String = "") As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    ReadOnly Property Beam() As cBCD_Beam

    <System.Runtime.InteropServices.DispId(3)> _
    ReadOnly Property Brace() As cBCD_Brace

    <System.Runtime.InteropServices.DispId(4)> _
    Function Delete(ByVal Name As String) As Integer

    ''' <summary>
    ''' The type of the cross diaphragm comes back through DType.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(5)> _
    Function GetCrossDiaphragmType(ByVal Name As String, ByRef DType As Integer) As Integer

    <System.Runtime.InteropServices.DispId(6)> _
    Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String, Optional ByVal DType As Integer = 0) As Integer

    <System.Runtime.InteropServices.DispId(7)> _
    ReadOnly Property Solid() As cBCD_Solid

End Interface
