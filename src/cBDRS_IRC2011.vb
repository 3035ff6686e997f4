''' <summary>
''' Groups the per-check parameter objects for a design code and holds two request-level settings: a
''' check type and Item-indexed live load distribution values. Each read-only property hands out a
''' sub-object whose Get/SetCapacityParam pairs carry the numeric parameters. Callers navigate here
''' first, then read or write through that sub-object. The steel properties return cBDRS_IRC2010
''' interfaces rather than IRC2011 ones. Getters pass results back ByRef, setters take values ByVal,
''' and every method returns an Integer.
''' </summary>
<System.Runtime.InteropServices.Guid("4823be42-251a-44b6-b047-836fd5b3e420")> _
Public Interface cBDRS_IRC2011

    <System.Runtime.InteropServices.DispId(1)> _
    ReadOnly Property ConcBoxFlexure() As cBDRS_IRC2011_CBoxFlex

    <System.Runtime.InteropServices.DispId(2)> _
    ReadOnly Property ConcBoxShear() As cBDRS_IRC2011_CBoxShr

    <System.Runtime.InteropServices.DispId(3)> _
    ReadOnly Property ConcBoxStress() As cBDRS_IRC2011_CBoxStr

    <System.Runtime.InteropServices.DispId(4)> _
    ReadOnly Property ConcBox2Flexure() As cBDRS_IRC2011_CBox2Flex

    <System.Runtime.InteropServices.DispId(5)> _
    ReadOnly Property ConcBox2Shear() As cBDRS_IRC2011_CBox2Shr

    <System.Runtime.InteropServices.DispId(6)> _
    ReadOnly Property ConcBox2Stress() As cBDRS_IRC2011_CBox2Str

    ''' <summary>
    ''' CheckType comes back through the ByRef argument; SetCheckType at DispId 12 writes the same
    ''' Integer for the same RequestName.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(7)> _
    Function GetCheckType(ByVal RequestName As String, _
     ByRef CheckType As Integer) As Integer

    ''' <summary>
    ''' Unlike the check type, these values are also indexed by Item, so one request holds several
    ''' Doubles, which SetLiveLoadDistrib writes one at a time.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(8)> _
    Function GetLiveLoadDistrib(ByVal RequestName As String, _
     ByVal Item As Integer, ByRef Value As Double) As Integer

    <System.Runtime.InteropServices.DispId(9)> _
    ReadOnly Property PrecastCompFlexure() As cBDRS_IRC2011_PCCompFlex

    <System.Runtime.InteropServices.DispId(10)> _
    ReadOnly Property PrecastCompShear() As cBDRS_IRC2011_PCCompShr

    <System.Runtime.InteropServices.DispId(11)> _
    ReadOnly Property PrecastCompStress() As cBDRS_IRC2011_PCCompStr

    <System.Runtime.InteropServices.DispId(12)> _
    Function SetCheckType(ByVal RequestName As String, ByVal CheckType As Integer) As Integer

    <System.Runtime.InteropServices.DispId(13)> _
    Function SetLiveLoadDistrib(ByVal RequestName As String, ByVal Item As Integer, _
     ByVal Value As Double) As Integer

    <System.Runtime.InteropServices.DispId(14)> _
    ReadOnly Property SteelICompConstruct() As cBDRS_IRC2010_SteelICompConstructibility

    <System.Runtime.InteropServices.DispId(15)> _
    ReadOnly Property SteelICompConstructNonStgd() As cBDRS_IRC2010_SteelICompConstructibilityNonStgd

    <System.Runtime.InteropServices.DispId(16)> _
    ReadOnly Property SteelICompRebar() As cBDRS_IRC2010_SteelICompRebar

    <System.Runtime.InteropServices.DispId(17)> _
    ReadOnly Property SteelICompService() As cBDRS_IRC2010_SteelICompService

    <System.Runtime.InteropServices.DispId(18)> _
    ReadOnly Property SteelICompStrength() As cBDRS_IRC2010_SteelICompStrength

    <System.Runtime.InteropServices.DispId(19)> _
    ReadOnly Property SteelUCompConstruct() As cBDRS_IRC2010_SteelUCompConstructibility

    <System.Runtime.InteropServices.DispId(20)> _
    ReadOnly Property SteelUCompConstructNonStgd() As cBDRS_IRC2010_SteelUCompConstructibilityNonStgd

    <System.Runtime.InteropServices.DispId(21)> _
    ReadOnly Property SteelUCompRebar() As cBDRS_IRC2010_SteelUCompRebar

    <System.Runtime.InteropServices.DispId(22)> _
    ReadOnly Property SteelUCompService() As cBDRS_IRC2010_SteelUCompService

    ''' <summary>
    ''' DispIds here run from 1 to 23 with no gaps; late-bound COM clients call by these numbers, so
    ''' a new member needs 24 or above rather than a renumbering.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(23)> _
    ReadOnly Property SteelUCompStrength() As cBDRS_IRC2010_SteelUCompStrength

End Interface
