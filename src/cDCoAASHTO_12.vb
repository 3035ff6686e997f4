' Declares four COM members that get and set Double values by integer Item. The Overwrite pair is
' keyed by Name, with SetOverwrite's ItemType defaulting to Objects, and the Preference pair
' applies without a name.
Option Strict Off
Option Explicit Off
<System.Runtime.InteropServices.Guid("93DE746E-E4D1-4A7E-8BA2-117F18B8CD91")> _
Public Interface cDCoAASHTO_12
	<System.Runtime.InteropServices.DispId(1)> _
Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

	''' <summary>
	''' DispId 3 sits second in declaration order. Vtable position and DispId differ, so neither
	''' should be changed independently.
	''' </summary>
	<System.Runtime.InteropServices.DispId(3)> _
Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(2)> _
Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer

	<System.Runtime.InteropServices.DispId(4)> _
Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer


End Interface
