' Declares the COM-visible contract for named coordinate systems. Each system is set and read as
' an origin X, Y, Z plus three rotations taken in the order RZ, RY, RX, with further members to
' count, list, rename, delete, and fetch a transformation matrix as a Double array.
Option Strict Off
Option Explicit Off
<System.Runtime.InteropServices.Guid("116f6490-9bbe-4fd6-8501-d8d5c094ba95")> _
Public Interface cCoordSys

	<System.Runtime.InteropServices.DispId(1)> _
Function ChangeName(ByVal Name As String, ByVal NewName As String) As Integer

	<System.Runtime.InteropServices.DispId(2)> _
Function Count() As Integer

	<System.Runtime.InteropServices.DispId(3)> _
Function Delete(ByVal Name As String) As Integer

	''' <summary>
	''' Here and in SetCoordSys the rotations run RZ, RY, RX, the reverse of X, Y, Z. Callers
	''' passing arguments by position must not assume RX comes first.
	''' </summary>
	<System.Runtime.InteropServices.DispId(4)> _
Function GetCoordSys(ByVal Name As String, ByRef X As Double, ByRef Y As Double, ByRef Z As Double, ByRef RZ As Double, ByRef RY As Double, ByRef RX As Double) As Integer

	<System.Runtime.InteropServices.DispId(5)> _
Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer

	<System.Runtime.InteropServices.DispId(6)> _
Function GetTransformationMatrix(ByVal Name As String, ByRef Value() As Double) As Integer

	<System.Runtime.InteropServices.DispId(7)> _
Function SetCoordSys(ByVal Name As String, ByVal X As Double, ByVal Y As Double, ByVal Z As Double, ByVal RZ As Double, ByVal RY As Double, ByVal RX As Double) As Integer


End Interface
