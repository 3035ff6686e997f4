' Declares COM editing operations on area objects: changing an area's point connectivity, dividing
' one area into several, merging, expanding or shrinking, and adding or removing points. Members
' that create or merge areas return a count and names ByRef.
Option Strict Off
Option Explicit Off
<System.Runtime.InteropServices.Guid("87773a17-27b7-4a79-9378-965795b8b955")> _
Public Interface cEditArea

	<System.Runtime.InteropServices.DispId(1)> _
Function ChangeConnectivity(ByVal Name As String, ByVal NumberPoints As Integer, ByRef Point() As String) As Integer


	''' <summary>
	''' Only Name, MeshType and the two outputs are required. Omitted arguments pass N1 = N2 = 2,
	''' zero sizes and rotation, and False for every flag, with those defaults compiled into each
	''' caller.
	''' </summary>
	<System.Runtime.InteropServices.DispId(2)> _
Function Divide(ByVal Name As String, ByVal MeshType As Integer, ByRef NumberAreas As Integer, ByRef AreaName() As String, Optional ByVal N1 As Integer = 2, Optional ByVal N2 As Integer = 2, Optional ByVal MaxSize1 As Double = 0, Optional ByVal MaxSize2 As Double = 0, Optional ByVal PointOnEdgeFromGrid As Boolean = False, Optional ByVal PointOnEdgeFromLine As Boolean = False, Optional ByVal PointOnEdgeFromPoint As Boolean = False, Optional ByVal ExtendCookieCutLines As Boolean = False, Optional ByVal Rotation As Double = 0, Optional ByVal MaxSizeGeneral As Double = 0, Optional ByVal LocalAxesOnEdge As Boolean = False, Optional ByVal LocalAxesOnFace As Boolean = False, Optional ByVal RestraintsOnEdge As Boolean = False, Optional ByVal RestraintsOnFace As Boolean = False) As Integer


	''' <summary>
	''' ExpandShrink, PointAdd and PointRemove take no Name.
	''' </summary>
	<System.Runtime.InteropServices.DispId(3)> _
Function ExpandShrink(ByVal OffsetType As Integer, ByVal Offset As Double) As Integer


	<System.Runtime.InteropServices.DispId(4)> _
Function Merge(ByRef NumberAreas As Integer, ByRef AreaName() As String) As Integer


	<System.Runtime.InteropServices.DispId(5)> _
Function PointAdd() As Integer


	<System.Runtime.InteropServices.DispId(6)> _
Function PointRemove() As Integer


End Interface
