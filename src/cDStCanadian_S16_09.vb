' Declares COM members to get and set Double values keyed by integer Item. Overwrite members take
' a Name, and Preference members take none.
Option Strict Off
Option Explicit Off
<System.Runtime.InteropServices.Guid("5fea7136-6443-4acb-a689-2b00d173cdf5")> _
Public Interface cDStCanadian_S16_09
	<System.Runtime.InteropServices.DispId(1)> _
Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

	<System.Runtime.InteropServices.DispId(2)> _
Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer

	''' <summary>
	''' Omitting ItemType passes eItemType.Objects. Changing that default only reaches callers that
	''' are recompiled.
	''' </summary>
	<System.Runtime.InteropServices.DispId(3)> _
Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(4)> _
Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer


End Interface
