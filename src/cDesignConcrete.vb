' Declares the COM entry point for concrete design. Read-only properties each return a separate
' sub-interface carrying its own overwrite and preference members. The methods get and set the
' active code as a string, select strength combinations, assign design sections, start the design,
' reset overwrites, verify sections, and read summary results for beams, columns and joints. Each
' results method returns a NumberItems count together with several ByRef arrays, and takes an
' optional ItemType that defaults to Objects.
Option Strict Off
Option Explicit Off
<System.Runtime.InteropServices.Guid("aad41891-1c7e-4367-a2e6-541ac7d5b591")> _
Public Interface cDesignConcrete
	''' <summary>
	''' The property DispIds are sparse and unordered (1, 44, 45, 38, 4, 5, 12, 16), so a new
	''' property needs a number not used anywhere in this interface.
	''' </summary>
	<System.Runtime.InteropServices.DispId(1)> _
ReadOnly Property AASHTO_Concrete_07() As cDCoAASHTO_07
	<System.Runtime.InteropServices.DispId(44)> _
ReadOnly Property AASHTO_Concrete_12() As cDCoAASHTO_12
	<System.Runtime.InteropServices.DispId(45)> _
ReadOnly Property AASHTO_Concrete_14() As cDCoAASHTO_14
	<System.Runtime.InteropServices.DispId(38)> _
ReadOnly Property ACI318_11() As cDCoACI318_11
	<System.Runtime.InteropServices.DispId(4)> _
ReadOnly Property ACI318_05_IBC2003() As cDCoACI318_05_IBC2003
	<System.Runtime.InteropServices.DispId(5)> _
ReadOnly Property ACI318_08_IBC2009() As cDCoACI318_08_IBC2009
	<System.Runtime.InteropServices.DispId(12)> _
ReadOnly Property CSA_A23_3_04() As cDCoCSA_A23_3_04
	<System.Runtime.InteropServices.DispId(16)> _
ReadOnly Property Eurocode_2_2004() As cDCoEurocode_2_2004
	<System.Runtime.InteropServices.DispId(14)> _
Function DeleteResults() As Integer
	''' <summary>
	''' GetCode and SetCode exchange the code as a string. They do not use the properties above.
	''' </summary>
	<System.Runtime.InteropServices.DispId(17)> _
Function GetCode(ByRef CodeName As String) As Integer
	''' <summary>
	''' The selected strength combinations come back as a ByRef count and name array.
	''' SetComboStrength changes one name per call.
	''' </summary>
	<System.Runtime.InteropServices.DispId(18)> _
Function GetComboStrength(ByRef NumberItems As Integer, ByRef MyName() As String) As Integer
	<System.Runtime.InteropServices.DispId(19)> _
Function GetDesignSection(ByVal Name As String, ByRef PropName As String) As Integer
	''' <summary>
	''' One NumberItems comes back with fourteen ByRef arrays. Five string/Double pairs run Top,
	''' Bot, VMajor, TL and TT, and FrameName, Location, ErrorSummary and WarningSummary complete
	''' the set.
	''' </summary>
	<System.Runtime.InteropServices.DispId(20)> _
Function GetSummaryResultsBeam(ByVal Name As String, ByRef NumberItems As Integer, ByRef FrameName() As String, ByRef Location() As Double, ByRef TopCombo() As String, ByRef TopArea() As Double, ByRef BotCombo() As String, ByRef BotArea() As Double, ByRef VMajorCombo() As String, ByRef VMajorArea() As Double, ByRef TLCombo() As String, ByRef TLArea() As Double, ByRef TTCombo() As String, ByRef TTArea() As Double, ByRef ErrorSummary() As String, ByRef WarningSummary() As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
	''' <summary>
	''' This returns twelve ByRef arrays. MyOption is the only Integer array, and PMM has both an
	''' area and a ratio array, unlike the shear pairs.
	''' </summary>
	<System.Runtime.InteropServices.DispId(21)> _
Function GetSummaryResultsColumn(ByVal Name As String, ByRef NumberItems As Integer, ByRef FrameName() As String, ByRef MyOption() As Integer, ByRef Location() As Double, ByRef PMMCombo() As String, ByRef PMMArea() As Double, ByRef PMMRatio() As Double, ByRef VMajorCombo() As String, ByRef AVMajor() As Double, ByRef VMinorCombo() As String, ByRef AVMinor() As Double, ByRef ErrorSummary() As String, ByRef WarningSummary() As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
	''' <summary>
	''' This returns eleven ByRef arrays, in which each string array prefixed LC is followed by its
	''' Double ratio array for the major and minor directions.
	''' </summary>
	<System.Runtime.InteropServices.DispId(22)> _
Function GetSummaryResultsJoint(ByVal Name As String, ByRef NumberItems As Integer, ByRef FrameName() As String, ByRef LCJSRatioMajor() As String, ByRef JSRatioMajor() As Double, ByRef LCJSRatioMinor() As String, ByRef JSRatioMinor() As Double, ByRef LCBCCRatioMajor() As String, ByRef BCCRatioMajor() As Double, ByRef LCBCCRatioMinor() As String, ByRef BCCRatioMinor() As Double, ByRef ErrorSummary() As String, ByRef WarningSummary() As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
	<System.Runtime.InteropServices.DispId(30)> _
Function SetCode(ByVal CodeName As String) As Integer
	<System.Runtime.InteropServices.DispId(31)> _
Function SetComboStrength(ByVal Name As String, ByVal Selected As Boolean) As Integer
	''' <summary>
	''' The brackets only escape the identifier, so named-argument callers still write Name.
	''' LastAnalysis must be supplied, and only ItemType is optional.
	''' </summary>
	<System.Runtime.InteropServices.DispId(32)> _
Function SetDesignSection(ByVal [Name] As String, ByVal PropName As String, ByVal LastAnalysis As Boolean, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
	<System.Runtime.InteropServices.DispId(34)> _
Function StartDesign() As Integer
	<System.Runtime.InteropServices.DispId(29)> _
Function ResetOverwrites() As Integer
	''' <summary>
	''' NumberItems, N1, N2 and MyName are all ByRef outputs, and the call takes no input argument.
	''' </summary>
	<System.Runtime.InteropServices.DispId(36)> _
Function VerifyPassed(ByRef NumberItems As Integer, ByRef N1 As Integer, ByRef N2 As Integer, ByRef MyName() As String) As Integer
	<System.Runtime.InteropServices.DispId(37)> _
Function VerifySections(ByRef NumberItems As Integer, ByRef MyName() As String) As Integer
End Interface
