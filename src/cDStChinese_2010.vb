' Declares COM get/set members for Double values by integer Item. Overwrites take a Name and an
' optional ItemType, and preferences take only Item and Value.
Option Strict Off
Option Explicit Off
<System.Runtime.InteropServices.Guid("dd9904ec-e5ea-40b9-a033-62cfd6d628e2")> _
Public Interface cDStChinese_2010
	<System.Runtime.InteropServices.DispId(1)> _
Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

	<System.Runtime.InteropServices.DispId(2)> _
Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer

	''' <summary>
	''' DispIds follow declaration order here, so inserting a member mid-list would shift the vtable
	''' slots that early-bound callers rely on.
	''' </summary>
	<System.Runtime.InteropServices.DispId(3)> _
Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(4)> _
Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer


End Interface
