' Declares COM editing operations on frame objects: reconnecting end points, dividing at a
' distance, at intersections or by ratio, and extending, trimming or joining frames.
Option Strict Off
Option Explicit Off
<System.Runtime.InteropServices.Guid("da0b388c-c28d-4a5d-9b36-097abda91617")> _
Public Interface cEditFrame

	<System.Runtime.InteropServices.DispId(1)> _
Function ChangeConnectivity(ByVal Name As String, ByVal Point1 As String, ByVal Point2 As String) As Integer


	''' <summary>
	''' No count is returned here, unlike DivideAtIntersections, so callers size results from
	''' NewName itself.
	''' </summary>
	<System.Runtime.InteropServices.DispId(2)> _
Function DivideAtDistance(ByVal Name As String, ByVal Dist As Double, ByVal IEnd As Boolean, ByRef NewName() As String) As Integer


	<System.Runtime.InteropServices.DispId(3)> _
Function DivideAtIntersections(ByVal Name As String, ByRef Num As Integer, ByRef NewName() As String) As Integer


	<System.Runtime.InteropServices.DispId(4)> _
Function DivideByRatio(ByVal Name As String, ByVal Num As Integer, ByVal Ratio As Double, ByRef NewName() As String) As Integer


	''' <summary>
	''' Item2 defaults to an empty string, so one reference item is enough. Trim takes the same
	''' arguments.
	''' </summary>
	<System.Runtime.InteropServices.DispId(5)> _
Function Extend(ByVal Name As String, ByVal IEnd As Boolean, ByVal JEnd As Boolean, ByVal Item1 As String, Optional ByVal Item2 As String = "") As Integer


	<System.Runtime.InteropServices.DispId(6)> _
Function Join(ByVal Name As String, ByVal Item2 As String) As Integer


	<System.Runtime.InteropServices.DispId(7)> _
Function Trim(ByVal Name As String, ByVal IEnd As Boolean, ByVal JEnd As Boolean, ByVal Item1 As String, Optional ByVal Item2 As String = "") As Integer


End Interface
