' Declares COM members for reading and writing Double values selected by integer Item, per named
' item through the Overwrite pair and without a name through the Preference pair.
Option Strict Off
Option Explicit Off
<System.Runtime.InteropServices.Guid("fc2329ab-51ec-4d3c-9917-f4f5d67eefa2")> _
Public Interface cDCoEurocode_2_2004
	<System.Runtime.InteropServices.DispId(1)> _
Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

	<System.Runtime.InteropServices.DispId(2)> _
Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer

	''' <summary>
	''' This optional ItemType is the only default in the interface. Omitting it passes
	''' eItemType.Objects.
	''' </summary>
	<System.Runtime.InteropServices.DispId(3)> _
Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(4)> _
Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer


End Interface
