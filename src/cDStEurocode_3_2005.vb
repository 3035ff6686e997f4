Option Strict Off
Option Explicit Off
''' <summary>
''' Reordering these declarations would shift vtable slots even if the DispIds stayed the same.
''' </summary>
<System.Runtime.InteropServices.Guid("77cdde26-e5dd-4519-9aa8-ca088dd15930")> _
Public Interface cDStEurocode_3_2005
	''' <summary>
	''' The caller supplies variables for Value and ProgDet, and both are written through ByRef,
	''' apart from the Integer return.
	''' </summary>
	<System.Runtime.InteropServices.DispId(1)> _
Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

	''' <summary>
	''' Takes only Item, so the value read does not depend on any Name.
	''' </summary>
	<System.Runtime.InteropServices.DispId(2)> _
Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer

	''' <summary>
	''' Callers who skip ItemType get eItemType.Objects, so other kinds of Name must be passed
	''' explicitly.
	''' </summary>
	<System.Runtime.InteropServices.DispId(3)> _
Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	''' <summary>
	''' Dispatch callers bind by these DispIds, so changing a number breaks clients that use late
	''' binding.
	''' </summary>
	<System.Runtime.InteropServices.DispId(4)> _
Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer


End Interface
