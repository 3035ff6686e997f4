' Declares COM get/set members for Double values chosen by integer Item. The Overwrite pair
' addresses a named item, and the Preference pair addresses no name.
Option Strict Off
Option Explicit Off
<System.Runtime.InteropServices.Guid("1b4777ba-fb64-4351-bb1b-5d1fc286d50d")> _
Public Interface cDStAISC360_10
	<System.Runtime.InteropServices.DispId(1)> _
Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

	<System.Runtime.InteropServices.DispId(2)> _
Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer

	''' <summary>
	''' SetOverwrite takes Value ByVal but returns no ProgDet. Only GetOverwrite reports that flag.
	''' </summary>
	<System.Runtime.InteropServices.DispId(3)> _
Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(4)> _
Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer


End Interface
