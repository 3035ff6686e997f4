Imports System.Runtime.InteropServices

''' <summary>
''' Geometry and section queries on the bridge object named by Name. The results interface reaches
''' it through its BASSteelUComp property. Calls are addressed by CutIndex and GirderIndex, and
''' stress points are addressed further by GirderPart and PointIndex. CountSuperCutStressPointGirder
''' gives CountPoint for one Name, CutIndex, GirderIndex and GirderPart, which bounds the PointIndex
''' loop of GetSuperCutStressPointGirder for the same four values. CutIndex carries no modifier in
''' some signatures and so is passed by value, the language default.
''' </summary>
<System.Runtime.InteropServices.Guid("2905a486-cfd0-4712-b516-f28b01ecd2f6")> _
Public Interface cBASSteelUComp

    ' Compute one or more points along the reinforcing
    ' and concrete stress at a bridge girder transverse cut within the slab
    <System.Runtime.InteropServices.DispId(1)> Function CountSuperCutStressPointGirder(ByVal Name As String, CutIndex As Integer, ByVal GirderIndex As Integer, ByVal GirderPart As Integer, ByRef CountPoint As Integer) As Integer

    ''' <summary>
    ''' Count gives the number of entries written to the parallel arrays SpanNumber, GirderDist,
    ''' Side, Skew and DiaphProperty, and entry i of each describes the same diaphragm. The arrays
    ''' are ByRef so the callee can replace them, and COM marshals them as SAFEARRAYs.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(2)> Function GetCrossDiaphragms(ByVal Name As String, ByVal GirderIndex As Integer, _
    ByRef Count As Integer, ByRef SpanNumber() As Integer, ByRef GirderDist() As Double, ByRef Side() As Integer, ByRef Skew() As Double, ByRef DiaphProperty() As String) As Integer

    ' Get the distance between the girder and the point of the Cut
    <System.Runtime.InteropServices.DispId(3)> Function GetGirderDistance(ByVal Name As String, CutIndex As Integer, ByVal GirderIndex As Integer, ByRef Span As Integer, ByRef GirderDistance As Double) As Integer

    ' Get Bridge Object Girder Length
    <System.Runtime.InteropServices.DispId(4)> Function GetGirderLength(ByVal Name As String, ByVal GirderIndex As Integer, ByRef SpanCount As Integer, ByRef Length() As Double) As Integer

    ' Get slab status at girder location
    <System.Runtime.InteropServices.DispId(5)> Function GetSlabStatusAtGirder(ByVal Name As String, CutIndex As Integer, ByVal GirderIndex As Integer, ByVal LoadCase As String, ByVal StepNum As Double, ByRef Status As Integer) As Integer

    ' Get Bridge object Span or Girder Names
    <System.Runtime.InteropServices.DispId(6)> Function GetSpanGirderNames(ByVal Name As String, ByVal Span As Integer, ByVal GirderIndex As Integer, ByVal Item As Integer, ByRef Value As String) As Integer

    ' Get The supper Cut or Girder Names
    <System.Runtime.InteropServices.DispId(7)> Function GetSuperCutGirderNames(ByVal Name As String, ByVal CutIndex As Integer, ByVal GirderIndex As Integer, ByVal Item As Integer, ByRef SName As String) As Integer

    ' Get the longitudinal rebar of the girder
    <System.Runtime.InteropServices.DispId(8)> Function GetSuperCutGirderRebarLong(ByVal Name As String, ByVal CutIndex As Integer, ByVal GirderIndex As Integer, ByRef Mat As String, ByRef RebarCount As Integer, ByRef RebarX() As Double, ByRef RebarY() As Double, ByRef DType() As Integer, ByRef RebarSize() As String, ByRef NumberBars() As Integer) As Integer

    ' Get the value of a girder parameter in the slab section
    <System.Runtime.InteropServices.DispId(9)> Function GetSuperCutGirderValues(ByVal Name As String, ByVal CutIndex As Integer, ByVal GirderIndex As Integer, ByVal Item As Integer, ByRef Value As Double) As Integer

    ' Get the value of a parameter in the slab section
    <System.Runtime.InteropServices.DispId(10)> Function GetSuperCutSectionValues(ByVal Name As String, ByVal CutIndex As Integer, ByVal Item As Integer, ByRef Value As Double) As Integer

    ' Compute and return one or more values of  to Longitudinal stress
    ' at a bridge girder Transverse cut within the slab
    <System.Runtime.InteropServices.DispId(11)> Function GetSuperCutStressPointGirder(ByVal Name As String, CutIndex As Integer, ByVal GirderIndex As Integer, ByVal GirderPart As Integer, ByVal PointIndex As Integer, ByRef X As Double, ByRef Y As Double, ByRef MatProp As String, ByRef Location As Integer, ByRef Note As String) As Integer

End Interface

''' <summary>
''' Result queries at super cuts. Each call returns NumberResults rows in parallel ByRef arrays, and
''' row i of LoadCase, StepType, StepNum and the value arrays belongs to one load case step. In the
''' force call, the six Boolean selectors choose which of F1 to M3 are requested. StressInSlab is an
''' Integer array passed by reference among inputs; its place in the signature is part of the
''' contract.
''' </summary>
<System.Runtime.InteropServices.Guid("614a687d-7760-4ee2-95eb-526dc4b33f78")> _
Public Interface cBASSteelUCompResult
    ''' <summary>
    ''' Read-only link from results to geometry. It gives the counts, indices and names needed to
    ''' drive the result calls.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1)> ReadOnly Property BASSteelUComp() As cBASSteelUComp
    ' Get internal force values at SuperCut Girders
    <System.Runtime.InteropServices.DispId(2)> Function BridgeSuperCutForcesGirder(ByVal Name As String, ByVal CutIndex As Integer, ByVal GirderIndex As Integer, ByVal ResultF1 As Boolean, ByVal ResultF2 As Boolean, ByVal ResultF3 As Boolean, ByVal ResultM1 As Boolean, ByVal ResultM2 As Boolean, ByVal ResultM3 As Boolean, ByVal ResponseType As Integer, ByRef NumberResults As Integer, ByRef LoadCase() As String, ByRef StepType() As String, ByRef StepNum() As Double, ByRef F1() As Double, ByRef F2() As Double, ByRef F3() As Double, ByRef M1() As Double, ByRef M2() As Double, ByRef M3() As Double) As Integer
    ' Get Longitudinal stress at SuperCut Girder
    <System.Runtime.InteropServices.DispId(3)> Function BridgeSuperCutLongitStressGirder(ByVal Name As String, ByVal CutIndex As Integer, ByVal GirderIndex As Integer, ByVal GirderPart As Integer, ByVal StressAveraging As Double, ByRef StressInSlab() As Integer, ByVal PointIndex As Integer, ByRef NumberResults As Integer, ByRef LoadCase() As String, ByRef StepType() As String, ByRef StepNum() As Double, ByRef Stress() As Double) As Integer
End Interface

''' <summary>
''' Reached through cBridgeAdvancedSuper.BASConcBox. No member is called yet.
''' </summary>
<System.Runtime.InteropServices.Guid("da18b513-b3f4-420a-862f-f1154c6f7ee8")> _
Public Interface cBASConcBox
End Interface

''' <summary>
''' Reached through cBridgeAdvancedSuper.BASConcBox2. No member is called yet.
''' </summary>
<System.Runtime.InteropServices.Guid("7107ad97-4020-4331-a96b-74a7a05778f7")> _
Public Interface cBASConcBox2
End Interface

''' <summary>
''' Reached through cBridgeAdvancedSuper.BASPrecastComp. No member is called yet.
''' </summary>
<System.Runtime.InteropServices.Guid("5a112ac3-6180-48de-a81a-a7f5f99e002b")> _
Public Interface cBASPrecastComp
End Interface

''' <summary>
''' Reached through cBridgeAdvancedSuper.BASSteelIComp. No member is called yet.
''' </summary>
<System.Runtime.InteropServices.Guid("10867988-ec5e-4d04-a4b2-42702059e714")> _
Public Interface cBASSteelIComp
End Interface
