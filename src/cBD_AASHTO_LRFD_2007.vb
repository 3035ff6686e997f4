''' <summary>
''' Reads and writes code preferences by integer Item alone, with no request name, returning the
''' Double through Value ByRef.
''' </summary>
<System.Runtime.InteropServices.Guid("b9e0c19e-adf6-4229-b864-85313c670b2e")> _
Public Interface cBD_AASHTO_LRFD_2007

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface
