' Declares COM get/set members for Double values keyed by integer Item, either for a named item
' through the Overwrite pair or without a name through the Preference pair.
Option Strict Off
Option Explicit Off
<System.Runtime.InteropServices.Guid("bc0e8e0c-1f71-46ea-aa6f-7ab7a2dc0581")> _
Public Interface cDCoACI318_08_IBC2009
	<System.Runtime.InteropServices.DispId(1)> _
Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

	<System.Runtime.InteropServices.DispId(2)> _
Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer

	''' <summary>
	''' SetOverwrite's ItemType defaults to Objects. The default is baked into callers at compile
	''' time, so only rebuilt callers see a change to it.
	''' </summary>
	<System.Runtime.InteropServices.DispId(3)> _
Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(4)> _
Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer


End Interface
