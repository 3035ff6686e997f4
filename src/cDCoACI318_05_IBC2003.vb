' Declares four COM members reading and writing Double values by integer Item. Overwrites take a
' Name and report ProgDet on read, while preferences take only Item and Value.
Option Strict Off
Option Explicit Off
<System.Runtime.InteropServices.Guid("6fe4ad62-1363-42ec-8899-6137f69ae446")> _
Public Interface cDCoACI318_05_IBC2003
	''' <summary>
	''' Here the DispIds 1 to 4 match declaration order. Any later member needs both an unused
	''' DispId and a place after the existing slots.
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
