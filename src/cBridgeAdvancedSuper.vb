''' <summary>
''' Reads superstructure data for a named bridge: span data and supports, and cuts with their
''' locations, section properties, stress points and values. Cuts and stress points are addressed by
''' index. A caller first asks CountSuperCut for the number of cuts, then passes each CutIndex to
''' the location, property and value getters. CountSuperCutStressPoint gives the PointIndex range
''' for that cut. The first five properties hand out the cBAS sub-objects.
''' </summary>
<System.Runtime.InteropServices.Guid("6f47ea3f-5f0d-4bdb-bc8a-8581d059a1ae")> _
Public Interface cBridgeAdvancedSuper

    <System.Runtime.InteropServices.DispId(1)> _
    ReadOnly Property BASConcBox() As cBASConcBox

    <System.Runtime.InteropServices.DispId(2)> _
    ReadOnly Property BASConcBox2() As cBASConcBox2

    <System.Runtime.InteropServices.DispId(3)> _
    ReadOnly Property BASPrecastComp() As cBASPrecastComp

    <System.Runtime.InteropServices.DispId(4)> _
    ReadOnly Property BASSteelIComp() As cBASSteelIComp

    <System.Runtime.InteropServices.DispId(5)> _
    ReadOnly Property BASSteelUComp() As cBASSteelUComp

    <System.Runtime.InteropServices.DispId(6)> _
    Function CountSuperCut(ByVal Name As String, ByRef Count As Integer) As Integer

    <System.Runtime.InteropServices.DispId(7)> _
    Function CountSuperCutStressPoint(ByVal Name As String, ByVal CutIndex As Integer, ByRef Count As Integer) As Integer

    <System.Runtime.InteropServices.DispId(8)> _
    Function GetSpanData(ByVal Name As String, ByVal Span As Integer, ByVal Item As Integer, ByRef Value As Double) As Integer

    ''' <summary>
    ''' Count comes with four ByRef arrays, Station, Skew, SupportType and Continuity;
    ''' GetSpanSupports_1 returns the same plus SupportLeft and SupportRight.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(9)> _
    Function GetSpanSupports(ByVal Name As String, ByRef Count As Integer, ByRef Station() As Double, ByRef Skew() As Double, ByRef SupportType() As Integer, ByRef Continuity() As Integer) As Integer

    <System.Runtime.InteropServices.DispId(10)> _
    Function GetSuperCutLocation(ByVal Name As String, ByVal CutIndex As Integer, ByRef Location As Integer, ByRef Station As Double, ByRef XRefPt As Double, ByRef YRefPt As Double, ByRef Skew As Double, ByRef Grade As Double, ByRef SuperElev As Double) As Integer

    ''' <summary>
    ''' Returns 21 outputs, while GetSuperCutSectionPropertiesQuick returns 16, dropping Torsion,
    ''' Z22, Z33, XPna and YPna but keeping the rest in the same order. Every output after
    ''' MatPropBase is a Double. So removing the wrong arguments when switching calls would still
    ''' compile and shift later values into the wrong variables.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(11)> _
    Function GetSuperCutSectionProperties(ByVal Name As String, ByVal CutIndex As Integer, ByRef MatPropBase As String, ByRef XCG As Double, ByRef YCG As Double, ByRef Angle As Double, ByRef T3 As Double, ByRef T2 As Double, ByRef Area As Double, ByRef As2 As Double, ByRef As3 As Double, ByRef Torsion As Double, ByRef I22 As Double, ByRef I33 As Double, ByRef I23 As Double, ByRef S22Pos As Double, ByRef S22Neg As Double, ByRef S33Pos As Double, ByRef S33Neg As Double, ByRef Z22 As Double, ByRef Z33 As Double, ByRef XPna As Double, ByRef YPna As Double) As Integer

    <System.Runtime.InteropServices.DispId(12)> _
    Function GetSuperCutSectionPropertiesQuick(ByVal Name As String, ByVal CutIndex As Integer, ByRef MatPropBase As String, ByRef XCG As Double, ByRef YCG As Double, ByRef Angle As Double, ByRef T3 As Double, ByRef T2 As Double, ByRef Area As Double, ByRef As2 As Double, ByRef As3 As Double, ByRef I22 As Double, ByRef I33 As Double, ByRef I23 As Double, ByRef S22Pos As Double, ByRef S22Neg As Double, ByRef S33Pos As Double, ByRef S33Neg As Double) As Integer

    <System.Runtime.InteropServices.DispId(13)> _
    Function GetSuperCutStressPoint(ByVal Name As String, ByVal CutIndex As Integer, ByVal PointIndex As Integer, ByRef X As Double, ByRef Y As Double, ByRef MatProp As String, ByRef Note As String) As Integer

    <System.Runtime.InteropServices.DispId(14)> _
    Function GetSuperCutValues(ByVal Name As String, ByVal CutIndex As Integer, ByVal Item As Integer, ByRef Value As Double) As Integer

    ''' <summary>
    ''' Returns two integer indices for the named segment, IndexDownSta and IndexUpSta, rather than
    ''' a count and array.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(15)> _
    Function GetSpanSegmentSuperCuts(ByVal Name As String, ByVal SegmentName As String, ByRef IndexDownSta As Integer, ByRef IndexUpSta As Integer) As Integer

    <System.Runtime.InteropServices.DispId(16)> _
    Function GetSpanSupports_1(ByVal Name As String, ByRef Count As Integer, ByRef Station() As Double, ByRef Skew() As Double, ByRef SupportType() As Integer, ByRef Continuity() As Integer, ByRef SupportLeft() As Integer, ByRef SupportRight() As Integer) As Integer

End Interface
