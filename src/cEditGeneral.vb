' Declares COM operations that build and copy geometry. Extrusion sweeps points to frames, frames
' to areas and areas to solids, either linearly or radially. Replication copies objects linearly,
' by mirror or radially, and Move shifts them by an offset. Methods that create objects return
' their names ByRef. Replication also returns each object's type. DispIds are not in declaration
' order, so declared position and DispId must each be kept.
Option Strict Off
Option Explicit Off
<System.Runtime.InteropServices.Guid("78bbf7b5-614b-42b3-aacd-3b16f0c1246f")> _
Public Interface cEditGeneral

	''' <summary>
	''' NumberAreas is ByVal here, while the area-to-solid extrusions take a separate Number and
	''' return NumberSolids ByRef. Remove defaults to False.
	''' </summary>
	<System.Runtime.InteropServices.DispId(1)> _
Function ExtrudeFrameToAreaLinear(ByVal Name As String, ByVal PropName As String, ByVal DX As Double, ByVal DY As Double, ByVal DZ As Double, ByVal NumberAreas As Integer, ByRef AreaName() As String, Optional ByVal Remove As Boolean = False) As Integer


	''' <summary>
	''' Radial extrusion takes RotateAxis, a point X, Y, Z, an angular increment and a total rise,
	''' besides the count and property name.
	''' </summary>
	<System.Runtime.InteropServices.DispId(2)> _
Function ExtrudeFrameToAreaRadial(ByVal Name As String, ByVal PropName As String, ByVal RotateAxis As Integer, ByVal X As Double, ByVal Y As Double, ByVal Z As Double, ByVal IncrementAng As Double, ByVal TotalRise As Double, ByVal NumberAreas As Integer, ByRef AreaName() As String, Optional ByVal Remove As Boolean = False) As Integer


	<System.Runtime.InteropServices.DispId(3)> _
Function ExtrudePointToFrameLinear(ByVal Name As String, ByVal PropName As String, ByVal DX As Double, ByVal DY As Double, ByVal DZ As Double, ByVal NumberFrames As Integer, ByRef FrameName() As String) As Integer


	<System.Runtime.InteropServices.DispId(4)> _
Function ExtrudePointToFrameRadial(ByVal Name As String, ByVal PropName As String, ByVal RotateAxis As Integer, ByVal X As Double, ByVal Y As Double, ByVal Z As Double, ByVal IncrementAng As Double, ByVal TotalRise As Double, ByVal NumberFrames As Integer, ByRef FrameName() As String) As Integer


	''' <summary>
	''' Separate counts and thicknesses are given for the plus-3 and minus-3 directions.
	''' </summary>
	<System.Runtime.InteropServices.DispId(9)> _
Function ExtrudeAreaToSolidLinearNormal(ByVal Name As String, ByVal PropName As String, ByVal NPlus3 As Integer, ByVal TPlus3 As Double, ByVal NMinus3 As Integer, ByVal TMinus3 As Double, ByRef NumberSolids As Integer, ByRef SolidName() As String, Optional ByVal Remove As Boolean = False) As Integer


	<System.Runtime.InteropServices.DispId(10)> _
Function ExtrudeAreaToSolidLinearUser(ByVal Name As String, ByVal PropName As String, ByVal DX As Double, ByVal DY As Double, ByVal DZ As Double, ByVal Number As Integer, ByRef NumberSolids As Integer, ByRef SolidName() As String, Optional ByVal Remove As Boolean = False) As Integer


	<System.Runtime.InteropServices.DispId(11)> _
Function ExtrudeAreaToSolidRadial(ByVal Name As String, ByVal PropName As String, ByVal RotateAxis As Integer, ByVal X As Double, ByVal Y As Double, ByVal Z As Double, ByVal IncrementAng As Double, ByVal TotalRise As Double, ByVal Number As Integer, ByRef NumberSolids As Integer, ByRef SolidName() As String, Optional ByVal Remove As Boolean = False) As Integer


	''' <summary>
	''' ObjectName and ObjectType come back together ByRef. Replication takes no Name, and Remove
	''' defaults to False.
	''' </summary>
	<System.Runtime.InteropServices.DispId(6)> _
Function ReplicateLinear(ByVal DX As Double, ByVal DY As Double, ByVal DZ As Double, ByVal Number As Integer, ByRef NumberObjects As Integer, ByRef ObjectName() As String, ByRef ObjectType() As Integer, Optional ByVal Remove As Boolean = False) As Integer


	''' <summary>
	''' A Plane selector is followed by three points, X1 through Z3.
	''' </summary>
	<System.Runtime.InteropServices.DispId(7)> _
Function ReplicateMirror(ByVal Plane As Integer, ByVal X1 As Double, ByVal Y1 As Double, ByVal Z1 As Double, ByVal X2 As Double, ByVal Y2 As Double, ByVal Z2 As Double, ByVal X3 As Double, ByVal Y3 As Double, ByVal Z3 As Double, ByRef NumberObjects As Integer, ByRef ObjectName() As String, ByRef ObjectType() As Integer, Optional ByVal Remove As Boolean = False) As Integer


	''' <summary>
	''' Two points, X1 to Z2, are given along with Number and Ang.
	''' </summary>
	<System.Runtime.InteropServices.DispId(8)> _
Function ReplicateRadial(ByVal RotateAxis As Integer, ByVal X1 As Double, ByVal Y1 As Double, ByVal Z1 As Double, ByVal X2 As Double, ByVal Y2 As Double, ByVal Z2 As Double, ByVal Number As Integer, ByVal Ang As Double, ByRef NumberObjects As Integer, ByRef ObjectName() As String, ByRef ObjectType() As Integer, Optional ByVal Remove As Boolean = False) As Integer


	''' <summary>
	''' Move takes only offsets, and its Integer return is the only result.
	''' </summary>
	<System.Runtime.InteropServices.DispId(5)> _
Function Move(ByVal DX As Double, ByVal DY As Double, ByVal DZ As Double) As Integer


End Interface
