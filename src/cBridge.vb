''' <summary>
''' Creates and configures bridge objects by name: their layout line, spans, span sections,
''' segments, supports, user points, and the settings used when updating the linked model. Most
''' members take the bridge Name first and return an Integer, passing results back through ByRef
''' arguments. List results come as a count plus ByRef arrays that the callee can resize. Add
''' creates the name that the other members then use. CrossDiaphragm and the properties at DispIds
''' 12 to 14 hand out related sub-objects.
''' </summary>
<System.Runtime.InteropServices.Guid("de05b788-70c7-4134-9df8-ab5479fe14fb")> _
Public Interface cBridge

    <System.Runtime.InteropServices.DispId(1)> _
    Function [Count]() As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    ReadOnly Property CrossDiaphragm() As cBridgeCrossDiaphragm

    ''' <summary>
    ''' Returns every span's section at once, as NumberSpans plus a SectionName array, whereas
    ''' SetBridgeSpanSection writes one Span at a time.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(3)> _
    Function GetBridgeSpanSections(ByVal Name As String, ByRef NumberSpans As Integer, _
     ByRef SectionName() As String) As Integer

    ''' <summary>
    ''' Mirrors SetBridgeUpdateData, except that LinkedModelExists takes the place of the Action
    ''' argument; the other five values share name and order.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(4)> _
    Function GetBridgeUpdateData(ByVal Name As String, _
     ByRef LinkedModelExists As Boolean, ByRef ModelType As Integer, _
     ByRef MaxDeckSegLength As Double, _
     ByRef MaxCapSegLength As Double, ByRef MaxColSegLength As Double, ByRef SubMeshSize As Double) _
     As Integer

    <System.Runtime.InteropServices.DispId(5)> _
    Function GetBridgeUpdateForAnalysisFlag() As Boolean

    ''' <summary>
    ''' NumberNames reports how many entries BridgeName holds; the array is ByRef so the callee can
    ''' replace it with one of the right size.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(6)> _
    Function GetNameList(ByRef NumberNames As Integer, ByRef BridgeName() As String) As Integer

    <System.Runtime.InteropServices.DispId(7)> _
    Function GetStructuralModelOption(ByVal Name As String, ByRef ModelOption As Integer) As Integer

    <System.Runtime.InteropServices.DispId(8)> _
    Function SetBridgeSpanSection(ByVal Name As String, ByVal Span As Integer, ByVal SectionName As String) _
    As Integer

    <System.Runtime.InteropServices.DispId(9)> _
    Function SetBridgeUpdateData(ByVal Name As String, _
     ByVal Action As Integer, ByVal ModelType As Integer, _
     ByVal MaxDeckSegLength As Double, _
     ByVal MaxCapSegLength As Double, ByVal MaxColSegLength As Double, ByVal SubMeshSize As Double) _
     As Integer

    <System.Runtime.InteropServices.DispId(10)> _
    Function SetBridgeUpdateForAnalysisFlag(ByRef Value As Boolean) As Integer

    <System.Runtime.InteropServices.DispId(11)> _
    Function SetStructuralModelOption(ByVal Name As String, ByVal ModelOption As Integer) As Integer

    <System.Runtime.InteropServices.DispId(12)> _
    ReadOnly Property SuperSection() As cBridgeSection

    <System.Runtime.InteropServices.DispId(13)> _
    ReadOnly Property BridgeGroup() As cBridgeGroup

    <System.Runtime.InteropServices.DispId(14)> _
    ReadOnly Property BridgeTendon() As cBridgeTendon

    ''' <summary>
    ''' The layout line is given at creation; GetBridgeLayoutLine and SetBridgeLayoutLine read and
    ''' replace it later under the same Name.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(15)> _
    Function Add(ByVal Name As String, ByVal Type As eBridgeObjectType, ByVal LayoutLine As String) As Integer

    <System.Runtime.InteropServices.DispId(16)> _
    Function GetBridgeLayoutLine(ByVal Name As String, ByRef LayoutLine As String) As Integer

    <System.Runtime.InteropServices.DispId(17)> _
    Function SetBridgeLayoutLine(ByVal Name As String, ByVal LayoutLine As String) As Integer

    ''' <summary>
    ''' SpanName and Length are two arrays beside one NumberSpans count, and SetSpansGeneral takes
    ''' the same shape, with the StartStation passed in.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(18)> _
    Function GetSpansGeneral(ByVal Name As String, ByRef StartStation As Double, ByRef NumberSpans As Integer, ByRef SpanName() As String, ByRef Length() As Double) As Integer

    <System.Runtime.InteropServices.DispId(19)> _
    Function SetSpansGeneral(ByVal Name As String, ByVal StartStation As Double, ByVal NumberSpans As Integer, ByRef SpanName() As String, ByRef Length() As Double) As Integer

    ''' <summary>
    ''' The segmental form carries only span names, with no Length array, so span lengths are not
    ''' passed through these two members.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(20)> _
    Function GetSpansSegmental(ByVal Name As String, ByRef StartStation As Double, ByRef NumberSpans As Integer, ByRef SpanName() As String) As Integer

    <System.Runtime.InteropServices.DispId(21)> _
    Function SetSpansSegmental(ByVal Name As String, ByVal StartStation As Double, ByVal NumberSpans As Integer, ByRef SpanName() As String) As Integer

    ''' <summary>
    ''' NumberSegments is an array rather than a single count, and all three arrays are ByRef in
    ''' both GetSpanSegments and SetSpanSegments.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(22)> _
    Function GetSpanSegments(ByVal BridgeObj As String, ByRef NumberSegments() As Integer, ByRef SegmentName() As String, ByRef Length() As Double) As Integer

    <System.Runtime.InteropServices.DispId(23)> _
    Function SetSpanSegments(ByVal BridgeObj As String, ByRef NumberSegments() As Integer, ByRef SegmentName() As String, ByRef Length() As Double) As Integer

    <System.Runtime.InteropServices.DispId(24)> _
    Function GetSpanSupports(ByVal BridgeObj As String, ByRef SupportType() As Integer, ByRef SupportName() As String) As Integer

    <System.Runtime.InteropServices.DispId(25)> _
    Function SetSpanSupports(ByVal BridgeObj As String, ByRef SupportType() As Integer, ByRef SupportName() As String) As Integer

    ''' <summary>
    ''' Omitting Type passes eBridgeObjectUserPointType.General in all three user point members. So
    ''' points set with another Type need that Type passed explicitly to GetUserPoints and
    ''' DeleteUserPoints.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(26)> _
    Function SetUserPoint(ByVal Name As String, ByVal SpanName As String, ByVal Distance As Double, ByVal Bearing As String, Optional ByVal Type As eBridgeObjectUserPointType = eBridgeObjectUserPointType.General) As Integer

    ''' <summary>
    ''' Count gives the number of Distance and Bearing entries returned for the span named by
    ''' SpanName.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(27)> _
    Function GetUserPoints(ByVal Name As String, ByVal SpanName As String, ByRef Count As Integer, ByRef Distance() As Double, ByRef Bearing() As String, Optional ByVal Type As eBridgeObjectUserPointType = eBridgeObjectUserPointType.General) As Integer

    <System.Runtime.InteropServices.DispId(28)> _
    Function DeleteUserPoints(ByVal Name As String, ByVal SpanName As String, Optional ByVal Type As eBridgeObjectUserPointType = eBridgeObjectUserPointType.General) As Integer

End Interface

''' <summary>
''' Reached through cBridge.SuperSection. No member is called yet.
''' </summary>
<System.Runtime.InteropServices.Guid("a3098b04-bca6-4873-acf9-6e92b490983a")> _
Public Interface cBridgeSection
End Interface

''' <summary>
''' Reached through cBridge.BridgeGroup. No member is called yet.
''' </summary>
<System.Runtime.InteropServices.Guid("234813f3-08aa-4554-a9ce-876c86da3838")> _
Public Interface cBridgeGroup
End Interface

''' <summary>
''' Reached through cBridge.BridgeTendon. No member is called yet.
''' </summary>
<System.Runtime.InteropServices.Guid("cd991dbf-253a-4fa7-85d6-3ed51ba33eec")> _
Public Interface cBridgeTendon
End Interface
