Option Strict Off
Option Explicit Off
''' <summary>
''' Overwrites are addressed by Name and Item, preferences by Item alone.
''' </summary>
<System.Runtime.InteropServices.Guid("9ea5e043-dcda-4984-b79f-2d8eecdaf0af")> _
Public Interface cDStCanadian_S16_01
	''' <summary>
	''' Both Value and ProgDet are filled in through ByRef, and the Integer result is returned
	''' separately.
	''' </summary>
	<System.Runtime.InteropServices.DispId(1)> _
Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

	''' <summary>
	''' With no Name argument, this reads a single value for Item into the ByRef Value.
	''' </summary>
	<System.Runtime.InteropServices.DispId(2)> _
Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer

	''' <summary>
	''' Value is passed ByVal here, unlike the getter, and ItemType falls back to eItemType.Objects
	''' when left out.
	''' </summary>
	<System.Runtime.InteropServices.DispId(3)> _
Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	''' <summary>
	''' Late-bound callers bind to these DispId numbers, so each must stay unique within the
	''' interface.
	''' </summary>
	<System.Runtime.InteropServices.DispId(4)> _
Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer


End Interface
