' Declares the COM-visible contract for named constraints, with Get/Set pairs for the diaphragm,
' beam, plate, rod, body, equal, line, local and weld kinds, plus members to list, count, rename
' and delete constraints by name. Each Get hands its data back through ByRef parameters, and every
' member returns an Integer. The axis-based kinds pass an eConstraintAxis and a coordinate-system
' name. The flag-based kinds pass a Boolean array instead. Callers can reach a member either
' through its DispId or through its declared position, so both must stay fixed.
Option Strict Off
Option Explicit Off
''' <summary>
''' The Guid fixes the interface identifier that COM clients ask for, so changing it stops
''' already-built clients from finding this interface.
''' </summary>
<System.Runtime.InteropServices.Guid("6ecb55e9-b9d2-47bb-b624-aecccfc0faed")> _
Public Interface cConstraint

	''' <summary>
	''' Members are declared out of DispId order. Late-bound callers go by DispId, while early-bound
	''' callers of this dual interface go by vtable slot, which follows declaration position.
	''' Reordering lines or renumbering therefore breaks one kind of client or the other.
	''' </summary>
	<System.Runtime.InteropServices.DispId(3)> _
Function Delete(ByVal Name As String) As Integer

	<System.Runtime.InteropServices.DispId(7)> _
Function GetDiaphragm(ByVal Name As String, ByRef Axis As eConstraintAxis, ByRef CSys As String) As Integer

	''' <summary>
	''' NumberNames and MyName are both ByRef, so the count and the array come back from the same
	''' call.
	''' </summary>
	<System.Runtime.InteropServices.DispId(11)> _
Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer

	''' <summary>
	''' Omitting Axis and CSys passes eConstraintAxis.AutoAxis and "Global". Optional defaults are
	''' compiled into each caller, so editing them here only affects callers that are rebuilt.
	''' </summary>
	<System.Runtime.InteropServices.DispId(18)> _
Function SetDiaphragm(ByVal Name As String, Optional ByVal Axis As eConstraintAxis = eConstraintAxis.AutoAxis, Optional ByVal CSys As String = "Global") As Integer


	<System.Runtime.InteropServices.DispId(1)> _
Function ChangeName(ByVal Name As String, ByVal NewName As String) As Integer

	''' <summary>
	''' The default is the literal 0, so an omitted argument passes whichever eConstraintType member
	''' has that value.
	''' </summary>
	<System.Runtime.InteropServices.DispId(2)> _
Function Count(Optional ByVal ConstraintType As eConstraintType = 0) As Integer

	<System.Runtime.InteropServices.DispId(4)> _
Function GetBeam(ByVal Name As String, ByRef Axis As eConstraintAxis, ByRef CSys As String) As Integer


	''' <summary>
	''' Value() is ByRef, so the implementation may replace the caller's array, not just its
	''' contents. Callers should not assume the array keeps the length they gave it.
	''' </summary>
	<System.Runtime.InteropServices.DispId(5)> _
Function GetBody(ByVal Name As String, ByRef Value() As Boolean, ByRef CSys As String) As Integer


	<System.Runtime.InteropServices.DispId(6)> _
Function GetConstraintType(ByVal Name As String, ByRef ConstraintType As eConstraintType) As Integer

	<System.Runtime.InteropServices.DispId(8)> _
Function GetEqual(ByVal Name As String, ByRef Value() As Boolean, ByRef CSys As String) As Integer


	<System.Runtime.InteropServices.DispId(9)> _
Function GetLine(ByVal Name As String, ByRef Value() As Boolean, ByRef CSys As String) As Integer


	<System.Runtime.InteropServices.DispId(10)> _
Function GetLocal(ByVal Name As String, ByRef Value() As Boolean) As Integer


	<System.Runtime.InteropServices.DispId(12)> _
Function GetPlate(ByVal Name As String, ByRef Axis As eConstraintAxis, ByRef CSys As String) As Integer

	<System.Runtime.InteropServices.DispId(13)> _
Function GetRod(ByVal Name As String, ByRef Axis As eConstraintAxis, ByRef CSys As String) As Integer

	''' <summary>
	''' Unlike the per-name getters, this takes no Name and returns a count and a name array
	''' together.
	''' </summary>
	<System.Runtime.InteropServices.DispId(14)> _
Function GetSpecialRigidDiaphragmList(ByRef Num As Integer, ByRef Diaph() As String) As Integer


	''' <summary>
	''' GetWeld is the only getter that returns a Tolerance alongside the flags and CSys.
	''' </summary>
	<System.Runtime.InteropServices.DispId(15)> _
Function GetWeld(ByVal Name As String, ByRef Value() As Boolean, ByRef Tolerance As Double, ByRef CSys As String) As Integer


	<System.Runtime.InteropServices.DispId(16)> _
Function SetBeam(ByVal Name As String, Optional ByVal Axis As eConstraintAxis = eConstraintAxis.AutoAxis, Optional ByVal CSys As String = "Global") As Integer


	<System.Runtime.InteropServices.DispId(17)> _
Function SetBody(ByVal Name As String, ByRef Value() As Boolean, Optional ByVal CSys As String = "Global") As Integer


	<System.Runtime.InteropServices.DispId(19)> _
Function SetEqual(ByVal Name As String, ByRef Value() As Boolean, Optional ByVal CSys As String = "Global") As Integer


	<System.Runtime.InteropServices.DispId(20)> _
Function SetLine(ByVal Name As String, ByRef Value() As Boolean, Optional ByVal CSys As String = "Global") As Integer


	''' <summary>
	''' SetLocal and GetLocal are the only flag-based pair without a CSys parameter.
	''' </summary>
	<System.Runtime.InteropServices.DispId(21)> _
Function SetLocal(ByVal Name As String, ByRef Value() As Boolean) As Integer


	<System.Runtime.InteropServices.DispId(22)> _
Function SetPlate(ByVal Name As String, Optional ByVal Axis As eConstraintAxis = eConstraintAxis.AutoAxis, Optional ByVal CSys As String = "Global") As Integer


	<System.Runtime.InteropServices.DispId(23)> _
Function SetRod(ByVal Name As String, Optional ByVal Axis As eConstraintAxis = eConstraintAxis.AutoAxis, Optional ByVal CSys As String = "Global") As Integer


	''' <summary>
	''' Tolerance is passed ByVal here but returned ByRef by GetWeld. CSys again defaults to
	''' "Global".
	''' </summary>
	<System.Runtime.InteropServices.DispId(24)> _
Function SetWeld(ByVal Name As String, ByRef Value() As Boolean, ByVal Tolerance As Double, Optional ByVal CSys As String = "Global") As Integer


End Interface
