' Declares four COM members that read and write Double values by integer Item. The Overwrite pair
' names a target item, and the Preference pair does not.
Option Strict Off
Option Explicit Off
<System.Runtime.InteropServices.Guid("b30d9bef-5a9a-47c1-b60d-150301697de2")> _
Public Interface cDCoChinese_2010
	<System.Runtime.InteropServices.DispId(1)> _
Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

	<System.Runtime.InteropServices.DispId(2)> _
Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer

	''' <summary>
	''' DispIds here run in declaration order, 1 through 4, so early-bound and late-bound callers
	''' see the same sequence.
	''' </summary>
	<System.Runtime.InteropServices.DispId(3)> _
Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(4)> _
Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer


End Interface
