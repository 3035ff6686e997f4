' Declares COM members that read and write Double values by integer Item. The Overwrite pair takes
' a Name, and the Preference pair takes none.
Option Strict Off
Option Explicit Off
<System.Runtime.InteropServices.Guid("712c81b9-5a66-4abe-8953-05dc2e860c9e")> _
Public Interface cDCoACI318_11
	''' <summary>
	''' ProgDet comes back ByRef alongside Value, and SetOverwrite has no matching parameter to set
	''' it.
	''' </summary>
	<System.Runtime.InteropServices.DispId(1)> _
Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

	<System.Runtime.InteropServices.DispId(2)> _
Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer

	<System.Runtime.InteropServices.DispId(3)> _
Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(4)> _
Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer


End Interface
