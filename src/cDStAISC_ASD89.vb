Option Strict Off
Option Explicit Off
''' <summary>
''' Item is an Integer code passed without any compile-time range check.
''' </summary>
<System.Runtime.InteropServices.Guid("f28e105b-b2ad-4a64-b436-9c1345925d87")> _
Public Interface cDStAISC_ASD89
	''' <summary>
	''' Value and ProgDet are ByRef, so the looked-up results come back through these two arguments
	''' rather than through the Integer return value.
	''' </summary>
	<System.Runtime.InteropServices.DispId(1)> _
Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

	''' <summary>
	''' Only Item selects the entry here, and the result is written into the caller's Value
	''' variable.
	''' </summary>
	<System.Runtime.InteropServices.DispId(2)> _
Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer

	''' <summary>
	''' Omitting ItemType passes eItemType.Objects, so Name is taken as an object name by default.
	''' </summary>
	<System.Runtime.InteropServices.DispId(3)> _
Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	''' <summary>
	''' Late-bound COM clients reach these methods by DispId 1 to 4, so renumbering breaks them.
	''' </summary>
	<System.Runtime.InteropServices.DispId(4)> _
Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer


End Interface
