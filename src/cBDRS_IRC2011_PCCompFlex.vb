''' <summary>
''' Gets and sets numeric capacity parameters addressed by RequestName and integer Item, the getter
''' filling Value ByRef and both returning an Integer.
''' </summary>
<System.Runtime.InteropServices.Guid("fe9ab7e5-5f95-4825-9ce9-7123c92f3549")> _
Public Interface cBDRS_IRC2011_PCCompFlex

    <System.Runtime.InteropServices.DispId(1)> _
    Function GetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByRef Value As Double) _
     As Integer

    <System.Runtime.InteropServices.DispId(2)> _
    Function SetCapacityParam(ByVal RequestName As String, _
     ByVal Item As Integer, ByVal Value As Double) _
     As Integer

End Interface
