' Declares four COM members that read and write Double values selected by integer Item, either for
' a named item or, through the Preference pair, without one.
Option Strict Off
Option Explicit Off
<System.Runtime.InteropServices.Guid("0a59b68b-a7c9-461b-9702-6f5c5382390f")> _
Public Interface cDStChinese_2002
	''' <summary>
	''' GetOverwrite passes back both Value and ProgDet ByRef in a single call.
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
