' Declares four COM members to get and set Double values by integer Item. Overwrites are keyed by
' Name and return a ProgDet flag on read, while preferences take Item only.
Option Strict Off
Option Explicit Off
<System.Runtime.InteropServices.Guid("b065bb67-d4d4-4a5e-8bea-df5e72b8f5cc")> _
Public Interface cDStAISC360_05_IBC2006
	''' <summary>
	''' The Guid and these DispIds identify this interface to COM, so changing either breaks
	''' existing clients.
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
