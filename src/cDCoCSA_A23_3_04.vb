' Declares four COM members for Double values picked by integer Item. Named items are handled
' through GetOverwrite and SetOverwrite, and unnamed values through GetPreference and
' SetPreference.
Option Strict Off
Option Explicit Off
<System.Runtime.InteropServices.Guid("8990a8a1-51f7-44ed-b936-3d988b02ce27")> _
Public Interface cDCoCSA_A23_3_04
	<System.Runtime.InteropServices.DispId(1)> _
Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

	<System.Runtime.InteropServices.DispId(2)> _
Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer

	''' <summary>
	''' ItemType is optional and defaults to eItemType.Objects. GetOverwrite takes no ItemType.
	''' </summary>
	<System.Runtime.InteropServices.DispId(3)> _
Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(4)> _
Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer


End Interface
