''' <summary>
''' Reads and writes code preferences addressed only by integer Item, returning the getter's Double
''' through the ByRef Value argument.
''' </summary>
<System.Runtime.InteropServices.Guid("654d61b5-2fec-4c68-9a3e-74b18aff2622")> _
Public Interface cBD_IRC2011

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface
