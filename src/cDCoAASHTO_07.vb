' Declares four COM members that read and write Double values chosen by an integer Item. The
' Overwrite pair acts on a named item, and GetOverwrite also returns ProgDet. The Preference pair
' takes no name.
Option Strict Off
Option Explicit Off
<System.Runtime.InteropServices.Guid("8212109e-d5a3-489d-b547-99695758a303")> _
Public Interface cDCoAASHTO_07
	<System.Runtime.InteropServices.DispId(1)> _
Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

	''' <summary>
	''' This is declared second although its DispId is 3. Early-bound callers use this declared
	''' position, while late-bound callers use the DispId.
	''' </summary>
	<System.Runtime.InteropServices.DispId(3)> _
Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(2)> _
Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer

	<System.Runtime.InteropServices.DispId(4)> _
Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface
