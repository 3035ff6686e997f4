' Declares four COM members reading and writing Double values by integer Item, as per-name
' overwrites and as unnamed preferences.
Option Strict Off
Option Explicit Off
<System.Runtime.InteropServices.Guid("a6bc1072-7b46-4ee2-9a05-9d0e287b733c")> _
Public Interface cDStAISC_ASD01
	''' <summary>
	''' Both getters return their data ByRef, and the Integer return value is separate from Value.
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
