' Declares one COM operation that divides a named solid by N1, N2 and N3, returning the count and
' names of the solids ByRef.
Option Strict Off
Option Explicit Off
<System.Runtime.InteropServices.Guid("18947185-3e4a-4ce0-acc0-e33580b26a5b")> _
Public Interface cEditSolid

	<System.Runtime.InteropServices.DispId(1)> _
Function Divide(ByVal Name As String, ByVal N1 As Integer, ByVal N2 As Integer, ByVal N3 As Integer, ByRef NumberSolids As Integer, ByRef SolidName() As String) As Integer


End Interface
