''' <summary>
''' Reads and writes numeric capacity parameters addressed by a RequestName string and an integer
''' Item, with the getter filling Value ByRef and both returning an Integer.
''' </summary>
<System.Runtime.InteropServices.Guid("00fc85b2-5a13-45be-8e34-b29144527f4c")> _
Public Interface cBDRS_IRC2010_SteelUCompStrength

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByRef Value As Double) _
     As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function SetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByVal Value As Double) _
     As Integer

End Interface
