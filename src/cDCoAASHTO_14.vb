' Declares COM members to get and set Double values selected by integer Item, per named item
' through the Overwrite pair and without a name through the Preference pair. GetOverwrite also
' passes back a ProgDet flag.
Option Strict Off
Option Explicit Off
<System.Runtime.InteropServices.Guid("7D19D02C-AABA-4CF3-BDD7-D3DB55F3E474")> _
Public Interface cDCoAASHTO_14
	<System.Runtime.InteropServices.DispId(1)> _
Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

	''' <summary>
	''' This is declared ahead of GetPreference despite its higher DispId. Early binding uses the
	''' declared order, and late binding uses the DispId.
	''' </summary>
	<System.Runtime.InteropServices.DispId(3)> _
Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(2)> _
Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer

	<System.Runtime.InteropServices.DispId(4)> _
Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer


End Interface
