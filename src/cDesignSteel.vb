' Declares the COM entry point for steel design, shaped like the concrete one but broader.
' Read-only properties return a separate sub-interface each. Methods handle the active code,
' strength and deflection combinations, groups, target displacements and periods, design sections
' and auto-select clearing. Other methods start the design, run verification, and read both
' summary and detailed results. Selection setters change one name per call through a Selected
' flag. Bulk data moves as a count plus ByRef arrays.
Option Strict Off
Option Explicit Off
<System.Runtime.InteropServices.Guid("c83cafb8-bf8e-4fe0-9a56-49995e86fb95")> _
Public Interface cDesignSteel
	''' <summary>
	''' These property DispIds are sparse (1, 2, 48, 5, 12, 13, 19), so any added property needs a
	''' number unused across the whole interface.
	''' </summary>
	<System.Runtime.InteropServices.DispId(1)> _
ReadOnly Property AISC_ASD01() As cDStAISC_ASD01
	<System.Runtime.InteropServices.DispId(2)> _
ReadOnly Property AISC_ASD89() As cDStAISC_ASD89
	<System.Runtime.InteropServices.DispId(48)> _
ReadOnly Property AISC360_10() As cDStAISC360_10
	<System.Runtime.InteropServices.DispId(5)> _
ReadOnly Property AISC360_05_IBC2006() As cDStAISC360_05_IBC2006
	<System.Runtime.InteropServices.DispId(12)> _
ReadOnly Property Canadian_S16_01() As cDStCanadian_S16_01
	<System.Runtime.InteropServices.DispId(13)> _
ReadOnly Property Canadian_S16_09() As cDStCanadian_S16_09
	<System.Runtime.InteropServices.DispId(19)> _
ReadOnly Property Eurocode_3_2005() As cDStEurocode_3_2005
	<System.Runtime.InteropServices.DispId(17)> _
Function DeleteResults() As Integer
	<System.Runtime.InteropServices.DispId(20)> _
Function GetCode(ByRef CodeName As String) As Integer
	<System.Runtime.InteropServices.DispId(21)> _
Function GetComboDeflection(ByRef NumberItems As Integer, ByRef MyName() As String) As Integer
	<System.Runtime.InteropServices.DispId(22)> _
Function GetComboStrength(ByRef NumberItems As Integer, ByRef MyName() As String) As Integer
	<System.Runtime.InteropServices.DispId(23)> _
Function GetDesignSection(ByVal Name As String, ByRef PropName As String) As Integer
	''' <summary>
	''' Groups are listed here as a count and name array, and SetGroup toggles a single group by
	''' name.
	''' </summary>
	<System.Runtime.InteropServices.DispId(24)> _
Function GetGroup(ByRef NumberItems As Integer, ByRef MyName() As String) As Integer
	''' <summary>
	''' Seven ByRef arrays are returned: FrameName, Ratio, RatioType as Integers, Location,
	''' ComboName, ErrorSummary and WarningSummary.
	''' </summary>
	<System.Runtime.InteropServices.DispId(25)> _
Function GetSummaryResults(ByVal Name As String, ByRef NumberItems As Integer, ByRef FrameName() As String, ByRef Ratio() As Double, ByRef RatioType() As Integer, ByRef Location() As Double, ByRef ComboName() As String, ByRef ErrorSummary() As String, ByRef WarningSummary() As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
	''' <summary>
	''' Active comes back ByRef with the arrays. SetTargetDispl defaults it to True when omitted.
	''' </summary>
	<System.Runtime.InteropServices.DispId(26)> _
Function GetTargetDispl(ByRef NumberItems As Integer, ByRef LoadCase() As String, ByRef Point() As String, ByRef Displ() As Double, ByRef Active As Boolean) As Integer
	''' <summary>
	''' ModalCase is a single string rather than an array, while Mode and Period are arrays.
	''' </summary>
	<System.Runtime.InteropServices.DispId(27)> _
Function GetTargetPeriod(ByRef NumberItems As Integer, ByRef ModalCase As String, ByRef Mode() As Integer, ByRef Period() As Double, ByRef Active As Boolean) As Integer
	<System.Runtime.InteropServices.DispId(33)> _
Function ResetOverwrites() As Integer
	''' <summary>
	''' ItemType defaults to eItemType.Objects when omitted.
	''' </summary>
	<System.Runtime.InteropServices.DispId(34)> _
Function SetAutoSelectNull(ByVal Name As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
	<System.Runtime.InteropServices.DispId(35)> _
Function SetCode(ByVal CodeName As String) As Integer
	<System.Runtime.InteropServices.DispId(36)> _
Function SetComboDeflection(ByVal Name As String, ByVal Selected As Boolean) As Integer
	<System.Runtime.InteropServices.DispId(37)> _
Function SetComboStrength(ByVal Name As String, ByVal Selected As Boolean) As Integer
	<System.Runtime.InteropServices.DispId(38)> _
Function SetDesignSection(ByVal [Name] As String, ByVal PropName As String, ByVal LastAnalysis As Boolean, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
	<System.Runtime.InteropServices.DispId(39)> _
Function SetGroup(ByVal Name As String, ByVal Selected As Boolean) As Integer
	''' <summary>
	''' NumberItems is ByVal here but ByRef in GetTargetDispl, so the caller must pass the count of
	''' entries it is sending in the arrays.
	''' </summary>
	<System.Runtime.InteropServices.DispId(40)> _
Function SetTargetDispl(ByVal NumberItems As Integer, ByRef LoadCase() As String, ByRef Point() As String, ByRef Displ() As Double, Optional ByVal Active As Boolean = True) As Integer
	''' <summary>
	''' As with displacements, the count is passed in ByVal, and Active defaults to True.
	''' </summary>
	<System.Runtime.InteropServices.DispId(41)> _
Function SetTargetPeriod(ByVal NumberItems As Integer, ByVal ModalCase As String, ByRef Mode() As Integer, ByRef Period() As Double, Optional ByVal Active As Boolean = True) As Integer
	<System.Runtime.InteropServices.DispId(42)> _
Function StartDesign() As Integer
	<System.Runtime.InteropServices.DispId(45)> _
Function VerifyPassed(ByRef NumberItems As Integer, ByRef N1 As Integer, ByRef N2 As Integer, ByRef MyName() As String) As Integer
	<System.Runtime.InteropServices.DispId(46)> _
Function VerifySections(ByRef NumberItems As Integer, ByRef MyName() As String) As Integer
	''' <summary>
	''' GetDetailResultsText and GetDetailResultsValue take the same selection arguments: Name, a
	''' required ItemType, an integer Table and a string Field. They differ only in returning Text()
	''' as strings or Value() as Doubles.
	''' </summary>
	<System.Runtime.InteropServices.DispId(54)> _
Function GetDetailResultsText(ByVal Name As String, ByVal ItemType As eItemType, ByVal Table As Integer, ByVal Field As String, ByRef NumberItems As Integer, ByRef FrameName() As String, ByRef Text() As String) As Integer
	<System.Runtime.InteropServices.DispId(55)> _
Function GetDetailResultsValue(ByVal Name As String, ByVal ItemType As eItemType, ByVal Table As Integer, ByVal Field As String, ByRef NumberItems As Integer, ByRef FrameName() As String, ByRef Value() As Double) As Integer
End Interface
