' Declares COM editing operations on points: aligning, moving to new coordinates, connecting,
' disconnecting and merging within a tolerance. Aligning, connecting, disconnecting and merging
' return a count and point names ByRef.
Option Strict Off
Option Explicit Off
<System.Runtime.InteropServices.Guid("d5921fef-80a9-4aa4-9a8d-1295ff4e005f")> _
Public Interface cEditPoint

	<System.Runtime.InteropServices.DispId(1)> _
Function Align(ByVal MyType As Integer, ByVal Ordinate As Double, ByRef NumberPoints As Integer, ByRef PointName() As String) As Integer


	<System.Runtime.InteropServices.DispId(2)> _
Function ChangeCoordinates(ByVal Name As String, ByVal X As Double, ByVal Y As Double, ByVal Z As Double) As Integer


	''' <summary>
	''' This matches ChangeCoordinates plus an optional NoRefresh, defaulting to False. It has its
	''' own DispId, so both stay callable.
	''' </summary>
	<System.Runtime.InteropServices.DispId(3)> _
Function ChangeCoordinates_1(ByVal Name As String, ByVal X As Double, ByVal Y As Double, ByVal Z As Double, Optional ByVal NoRefresh As Boolean = False) As Integer


	<System.Runtime.InteropServices.DispId(4)> _
Function Connect(ByRef NumberPoints As Integer, ByRef PointName() As String) As Integer


	<System.Runtime.InteropServices.DispId(5)> _
Function Disconnect(ByRef NumberPoints As Integer, ByRef PointName() As String) As Integer


	''' <summary>
	''' MergeTol is the only input. The affected points come back as NumberPoints and PointName.
	''' </summary>
	<System.Runtime.InteropServices.DispId(6)> _
Function Merge(ByVal MergeTol As Double, ByRef NumberPoints As Integer, ByRef PointName() As String) As Integer


End Interface
