''' <summary>
''' Reads and writes code preferences keyed by integer Item alone; GetPreference passes its Double
''' back through Value ByRef.
''' </summary>
<System.Runtime.InteropServices.Guid("405f802c-0499-4b8d-bd70-c90ebdb38664")> _
Public Interface cBD_CAN_CSA_S6_06

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface
