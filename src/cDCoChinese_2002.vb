' Declares COM get/set members for Double values keyed by integer Item, in two forms: Overwrite
' members keyed by Name, and Preference members with no name.
Option Strict Off
Option Explicit Off
<System.Runtime.InteropServices.Guid("14198b9a-be36-468a-914b-5cc25f9aaa44")> _
Public Interface cDCoChinese_2002
	''' <summary>
	''' Value and ProgDet are both ByRef, so one call returns the number and its flag together.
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
