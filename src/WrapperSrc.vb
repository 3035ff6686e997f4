''' <summary>
''' Adapts a family of request interfaces to one forwarding pattern. Each class inherits cWrapper(Of
''' I) for its own interface I, implements that same I, and passes every call straight to ObjInner
''' with the same arguments, returning its Integer result unchanged. The classes differ only in
''' which methods their interface carries. All have Double capacity get/set; some add demand get/set
''' keyed by DemandName, and others add String capacity get/set. The only constructor argument,
''' channelName, goes to the cWrapper base, and no class here holds state of its own.
''' </summary>
Friend Class wBDRS_CSAS606_SICompServ
    Inherits cWrapper(Of cBDRS_CSAS606_SICompServ)
    Implements cBDRS_CSAS606_SICompServ

    ''' <summary>
    ''' Value is ByRef, so whatever ObjInner writes into it lands in the caller's variable, and the
    ''' Integer ObjInner returns comes back untouched.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CSAS606_SICompServ.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' RequestName and Item reach ObjInner unchecked, so any rule on names or index ranges is
    ''' enforced there or nowhere.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_CSAS606_SICompServ.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' channelName is handed only to the cWrapper base constructor; this class stores nothing and
    ''' does no setup of its own.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Same capacity-only shape as the class before it, bound to its own interface, so a caller holding
''' either interface type reaches a separate ObjInner call path.
''' </summary>
Friend Class wBDRS_CSAS606_SICompStr
    Inherits cWrapper(Of cBDRS_CSAS606_SICompStr)
    Implements cBDRS_CSAS606_SICompStr

    ''' <summary>
    ''' Because the method is Private with an Implements clause, callers can reach it only through
    ''' the interface type, never through the class itself.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CSAS606_SICompStr.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Arguments go across in declaration order; a null RequestName or an out-of-range Item is
    ''' passed through rather than caught.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_CSAS606_SICompStr.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Construction just defers to cWrapper with channelName, and nothing else is initialised here.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity get and set only, with no demand or String variants, each a one-line pass-through to
''' ObjInner.
''' </summary>
Friend Class wBDRS_CANCSA_S6_06_SteelUCompConstructibility
    Inherits cWrapper(Of cBDRS_CANCSA_S6_06_SteelUCompConstructibility)
    Implements cBDRS_CANCSA_S6_06_SteelUCompConstructibility

    ''' <summary>
    ''' The read happens entirely in ObjInner; this wrapper neither caches nor rounds the returned
    ''' Double.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CANCSA_S6_06_SteelUCompConstructibility.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' A value set here takes effect only inside ObjInner, because the wrapper keeps no copy to
    ''' read back.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_CANCSA_S6_06_SteelUCompConstructibility.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Nothing happens here beyond passing channelName to the base.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Unlike the capacity-only classes, this one also forwards demand parameters, which carry a
''' DemandName key in addition to RequestName and Item.
''' </summary>
Friend Class wBDRS_CANCSA_S6_06_SteelUCompConstructibilityNonStgd
    Inherits cWrapper(Of cBDRS_CANCSA_S6_06_SteelUCompConstructibilityNonStgd)
    Implements cBDRS_CANCSA_S6_06_SteelUCompConstructibilityNonStgd

    ''' <summary>
    ''' Plain capacity read with the ByRef Value written by ObjInner and the Integer result returned
    ''' as is.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CANCSA_S6_06_SteelUCompConstructibilityNonStgd.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' RequestName and DemandName are both Strings passed by position, so swapping them here or in
    ''' the interface would still compile but would send ObjInner the wrong keys.
    ''' </summary>
    Private Function GetDemandParam(RequestName As String, DemandName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CANCSA_S6_06_SteelUCompConstructibilityNonStgd.GetDemandParam
        Return ObjInner.GetDemandParam(RequestName, DemandName, Item, Value)
    End Function

    ''' <summary>
    ''' Capacity write has no DemandName, so capacity and demand values for the same RequestName
    ''' reach ObjInner through different methods.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_CANCSA_S6_06_SteelUCompConstructibilityNonStgd.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Argument order must match GetDemandParam so that a value set under a given RequestName,
    ''' DemandName and Item pair can be read back through the same keys.
    ''' </summary>
    Private Function SetDemandParam(RequestName As String, DemandName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_CANCSA_S6_06_SteelUCompConstructibilityNonStgd.SetDemandParam
        Return ObjInner.SetDemandParam(RequestName, DemandName, Item, Value)
    End Function


    ''' <summary>
    ''' The constructor passes channelName to cWrapper; the extra demand methods need no extra setup
    ''' here.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity-only pass-through: two methods, each returning ObjInner's Integer without inspection.
''' </summary>
Friend Class wBDRS_CANCSA_S6_06_SteelUCompService
    Inherits cWrapper(Of cBDRS_CANCSA_S6_06_SteelUCompService)
    Implements cBDRS_CANCSA_S6_06_SteelUCompService

    ''' <summary>
    ''' The ByRef Double passes through to ObjInner directly, so the caller sees ObjInner's write
    ''' with no intermediate copy made here.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CANCSA_S6_06_SteelUCompService.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' No validation or clamping is done on Value before it is handed on.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_CANCSA_S6_06_SteelUCompService.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' channelName goes to the base constructor unchanged.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Another capacity-only wrapper; the interface it implements is also its cWrapper type argument.
''' </summary>
Friend Class wBDRS_CANCSA_S6_06_SteelUCompStrength
    Inherits cWrapper(Of cBDRS_CANCSA_S6_06_SteelUCompStrength)
    Implements cBDRS_CANCSA_S6_06_SteelUCompStrength

    ''' <summary>
    ''' The result code is not interpreted here, so a caller must check it against whatever ObjInner
    ''' defines.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CANCSA_S6_06_SteelUCompStrength.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Item is passed as given, with no range check, so zero, negative or too-large indices reach
    ''' ObjInner as they are.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_CANCSA_S6_06_SteelUCompStrength.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Defers to cWrapper; this class has no fields.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Forwards both capacity and demand parameters, four methods in all, each a single call on
''' ObjInner.
''' </summary>
Friend Class wBDRS_CJ_D62_04_CBoxCrkPrin
    Inherits cWrapper(Of cBDRS_CJ_D62_04_CBoxCrkPrin)
    Implements cBDRS_CJ_D62_04_CBoxCrkPrin

    ''' <summary>
    ''' The capacity read is forwarded positionally: RequestName, then Item, then the ByRef Value.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CJ_D62_04_CBoxCrkPrin.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' DemandName sits between RequestName and Item; since both leading arguments are Strings, the
    ''' compiler will not catch a transposition.
    ''' </summary>
    Private Function GetDemandParam(RequestName As String, DemandName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CJ_D62_04_CBoxCrkPrin.GetDemandParam
        Return ObjInner.GetDemandParam(RequestName, DemandName, Item, Value)
    End Function

    ''' <summary>
    ''' Capacity write has no demand key and cannot be confused with SetDemandParam, whose extra
    ''' String shifts the signature.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_CJ_D62_04_CBoxCrkPrin.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' The same four-argument order as GetDemandParam is kept so that a value set here can be read
    ''' back with those same keys.
    ''' </summary>
    Private Function SetDemandParam(RequestName As String, DemandName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_CJ_D62_04_CBoxCrkPrin.SetDemandParam
        Return ObjInner.SetDemandParam(RequestName, DemandName, Item, Value)
    End Function


    ''' <summary>
    ''' Only channelName is passed up; demand support adds nothing to construction.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity plus demand forwarding, the same four-method shape as the class just above.
''' </summary>
Friend Class wBDRS_CJ_D62_04_CBoxCrkStr
    Inherits cWrapper(Of cBDRS_CJ_D62_04_CBoxCrkStr)
    Implements cBDRS_CJ_D62_04_CBoxCrkStr

    ''' <summary>
    ''' Reads a capacity Double via ObjInner; the wrapper adds no default if ObjInner leaves Value
    ''' unchanged.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CJ_D62_04_CBoxCrkStr.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Both String keys go through unchanged, including Nothing or an empty string, with no
    ''' normalisation of case or spacing.
    ''' </summary>
    Private Function GetDemandParam(RequestName As String, DemandName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CJ_D62_04_CBoxCrkStr.GetDemandParam
        Return ObjInner.GetDemandParam(RequestName, DemandName, Item, Value)
    End Function

    ''' <summary>
    ''' The Integer result from ObjInner is returned directly, so an error code from the inner call
    ''' is not turned into an exception here.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_CJ_D62_04_CBoxCrkStr.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Like the other setters, Value is ByVal here, so ObjInner cannot alter the caller's variable.
    ''' </summary>
    Private Function SetDemandParam(RequestName As String, DemandName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_CJ_D62_04_CBoxCrkStr.SetDemandParam
        Return ObjInner.SetDemandParam(RequestName, DemandName, Item, Value)
    End Function


    ''' <summary>
    ''' Passes channelName up and does nothing else.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity get and set only; this interface carries no demand methods, unlike its neighbours
''' before and after.
''' </summary>
Friend Class wBDRS_CJ_D62_04_CBoxCrkWth
    Inherits cWrapper(Of cBDRS_CJ_D62_04_CBoxCrkWth)
    Implements cBDRS_CJ_D62_04_CBoxCrkWth

    ''' <summary>
    ''' The ByRef Value lets ObjInner's result reach the caller; the wrapper reads nothing itself.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CJ_D62_04_CBoxCrkWth.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Passes all three arguments on and returns ObjInner's result.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_CJ_D62_04_CBoxCrkWth.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' channelName goes to the base constructor.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Four-method wrapper covering capacity and demand parameters, each forwarded without change.
''' </summary>
Friend Class wBDRS_CJ_D62_04_CBoxFlex
    Inherits cWrapper(Of cBDRS_CJ_D62_04_CBoxFlex)
    Implements cBDRS_CJ_D62_04_CBoxFlex

    ''' <summary>
    ''' Capacity read forwarded as is; Item carries no range check here.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CJ_D62_04_CBoxFlex.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' The demand read uses the three keys RequestName, DemandName and Item in that order, matching
    ''' the interface declaration.
    ''' </summary>
    Private Function GetDemandParam(RequestName As String, DemandName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CJ_D62_04_CBoxFlex.GetDemandParam
        Return ObjInner.GetDemandParam(RequestName, DemandName, Item, Value)
    End Function

    ''' <summary>
    ''' Capacity write; ObjInner's Integer result is returned unexamined.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_CJ_D62_04_CBoxFlex.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Keep the DemandName position in step with GetDemandParam if either signature is ever edited,
    ''' since both are String and a mismatch would compile.
    ''' </summary>
    Private Function SetDemandParam(RequestName As String, DemandName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_CJ_D62_04_CBoxFlex.SetDemandParam
        Return ObjInner.SetDemandParam(RequestName, DemandName, Item, Value)
    End Function


    ''' <summary>
    ''' Construction only hands channelName to cWrapper.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity and demand pass-through with no added logic.
''' </summary>
Friend Class wBDRS_CJ_D62_04_CBoxPrin
    Inherits cWrapper(Of cBDRS_CJ_D62_04_CBoxPrin)
    Implements cBDRS_CJ_D62_04_CBoxPrin

    ''' <summary>
    ''' Value is filled in by ObjInner through the ByRef parameter.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CJ_D62_04_CBoxPrin.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' DemandName is forwarded as given, so a name ObjInner does not know surfaces only through its
    ''' return value or its own behaviour.
    ''' </summary>
    Private Function GetDemandParam(RequestName As String, DemandName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CJ_D62_04_CBoxPrin.GetDemandParam
        Return ObjInner.GetDemandParam(RequestName, DemandName, Item, Value)
    End Function

    ''' <summary>
    ''' Forwards the capacity Double by value.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_CJ_D62_04_CBoxPrin.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' All four arguments go across in declaration order.
    ''' </summary>
    Private Function SetDemandParam(RequestName As String, DemandName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_CJ_D62_04_CBoxPrin.SetDemandParam
        Return ObjInner.SetDemandParam(RequestName, DemandName, Item, Value)
    End Function


    ''' <summary>
    ''' channelName passed to the base; nothing stored.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' This wrapper adds String-valued capacity methods beside the Double ones rather than demand
''' methods.
''' </summary>
Friend Class wBDRS_CJ_D62_04_CBoxShear
    Inherits cWrapper(Of cBDRS_CJ_D62_04_CBoxShear)
    Implements cBDRS_CJ_D62_04_CBoxShear

    ''' <summary>
    ''' The Double capacity read, forwarded as in every other class here.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CJ_D62_04_CBoxShear.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' The ByRef String lets ObjInner hand back a new string reference to the caller; a Nothing
    ''' passed in goes to ObjInner as Nothing.
    ''' </summary>
    Private Function GetCapacityParamString(RequestName As String, Item As Integer, ByRef Value As String) As Integer Implements cBDRS_CJ_D62_04_CBoxShear.GetCapacityParamString
        Return ObjInner.GetCapacityParamString(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' The Double and String setters share RequestName and Item but differ in Value's type, so
    ''' overload mix-ups are caught at compile time.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_CJ_D62_04_CBoxShear.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Forwards the String Value as is, with no trimming, length check or null handling here.
    ''' </summary>
    Private Function SetCapacityParamString(RequestName As String, Item As Integer, Value As String) As Integer Implements cBDRS_CJ_D62_04_CBoxShear.SetCapacityParamString
        Return ObjInner.SetCapacityParamString(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Only channelName is passed up.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity and demand forwarding with four one-line methods.
''' </summary>
Friend Class wBDRS_CJ_D62_04_CBoxStress
    Inherits cWrapper(Of cBDRS_CJ_D62_04_CBoxStress)
    Implements cBDRS_CJ_D62_04_CBoxStress

    ''' <summary>
    ''' ObjInner writes the capacity Double through the ByRef Value.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CJ_D62_04_CBoxStress.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Demand read keyed by three values; the wrapper does not check that DemandName is non-empty.
    ''' </summary>
    Private Function GetDemandParam(RequestName As String, DemandName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CJ_D62_04_CBoxStress.GetDemandParam
        Return ObjInner.GetDemandParam(RequestName, DemandName, Item, Value)
    End Function

    ''' <summary>
    ''' Capacity write forwarded and its Integer result returned.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_CJ_D62_04_CBoxStress.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Demand write in the same argument order as the read.
    ''' </summary>
    Private Function SetDemandParam(RequestName As String, DemandName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_CJ_D62_04_CBoxStress.SetDemandParam
        Return ObjInner.SetDemandParam(RequestName, DemandName, Item, Value)
    End Function


    ''' <summary>
    ''' Defers to cWrapper with channelName.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity-only wrapper with a get and a set.
''' </summary>
Friend Class wBDRS_CJ_D62_04_CBoxTdnStr
    Inherits cWrapper(Of cBDRS_CJ_D62_04_CBoxTdnStr)
    Implements cBDRS_CJ_D62_04_CBoxTdnStr

    ''' <summary>
    ''' The Integer result and the written Value both come straight from ObjInner.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CJ_D62_04_CBoxTdnStr.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Value reaches ObjInner unmodified.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_CJ_D62_04_CBoxTdnStr.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' channelName passed to the base constructor.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity-only pass-through, structured the same as the other two-method classes.
''' </summary>
Friend Class wBDRS_EUROCODE_CBox2Flex
    Inherits cWrapper(Of cBDRS_EUROCODE_CBox2Flex)
    Implements cBDRS_EUROCODE_CBox2Flex

    ''' <summary>
    ''' No state is touched here; the read is entirely ObjInner's.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_EUROCODE_CBox2Flex.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' RequestName, Item and Value reach ObjInner in that order.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_EUROCODE_CBox2Flex.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Passes channelName up.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Double and String capacity parameters, forwarded through four methods.
''' </summary>
Friend Class wBDRS_EUROCODE_CBox2Shr
    Inherits cWrapper(Of cBDRS_EUROCODE_CBox2Shr)
    Implements cBDRS_EUROCODE_CBox2Shr

    ''' <summary>
    ''' Double capacity read through ObjInner.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_EUROCODE_CBox2Shr.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' String counterpart of the read; the caller's String variable is overwritten only if ObjInner
    ''' assigns it.
    ''' </summary>
    Private Function GetCapacityParamString(RequestName As String, Item As Integer, ByRef Value As String) As Integer Implements cBDRS_EUROCODE_CBox2Shr.GetCapacityParamString
        Return ObjInner.GetCapacityParamString(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Double capacity write forwarded unchanged.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_EUROCODE_CBox2Shr.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' String capacity write; Value is ByVal, so the caller's reference is not replaced.
    ''' </summary>
    Private Function SetCapacityParamString(RequestName As String, Item As Integer, Value As String) As Integer Implements cBDRS_EUROCODE_CBox2Shr.SetCapacityParamString
        Return ObjInner.SetCapacityParamString(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Construction defers to cWrapper.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity get and set only.
''' </summary>
Friend Class wBDRS_EUROCODE_CBox2Str
    Inherits cWrapper(Of cBDRS_EUROCODE_CBox2Str)
    Implements cBDRS_EUROCODE_CBox2Str

    ''' <summary>
    ''' Forwards and returns ObjInner's Integer, with Value written ByRef.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_EUROCODE_CBox2Str.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' No checks precede the call.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_EUROCODE_CBox2Str.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' channelName to the base, nothing more.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Two-method capacity wrapper.
''' </summary>
Friend Class wBDRS_EUROCODE_CBoxFlex
    Inherits cWrapper(Of cBDRS_EUROCODE_CBoxFlex)
    Implements cBDRS_EUROCODE_CBoxFlex

    ''' <summary>
    ''' The ByRef Double receives whatever ObjInner assigns.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_EUROCODE_CBoxFlex.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' The set is forwarded by value.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_EUROCODE_CBoxFlex.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Only passes channelName up.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Offers String capacity parameters in addition to the Double ones.
''' </summary>
Friend Class wBDRS_EUROCODE_CBoxShr
    Inherits cWrapper(Of cBDRS_EUROCODE_CBoxShr)
    Implements cBDRS_EUROCODE_CBoxShr

    ''' <summary>
    ''' Double read forwarded unchanged.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_EUROCODE_CBoxShr.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' The String read shares RequestName and Item with the Double read; which one a caller uses
    ''' depends on the parameter's type in ObjInner.
    ''' </summary>
    Private Function GetCapacityParamString(RequestName As String, Item As Integer, ByRef Value As String) As Integer Implements cBDRS_EUROCODE_CBoxShr.GetCapacityParamString
        Return ObjInner.GetCapacityParamString(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Double write, result returned directly.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_EUROCODE_CBoxShr.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' String write forwarded with no null or empty-string handling.
    ''' </summary>
    Private Function SetCapacityParamString(RequestName As String, Item As Integer, Value As String) As Integer Implements cBDRS_EUROCODE_CBoxShr.SetCapacityParamString
        Return ObjInner.SetCapacityParamString(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' channelName passed to cWrapper.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity-only forwarding.
''' </summary>
Friend Class wBDRS_EUROCODE_CBoxStr
    Inherits cWrapper(Of cBDRS_EUROCODE_CBoxStr)
    Implements cBDRS_EUROCODE_CBoxStr

    ''' <summary>
    ''' Reads through ObjInner; ObjInner's Integer is returned.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_EUROCODE_CBoxStr.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Forwards the Double unchanged.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_EUROCODE_CBoxStr.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Base construction only.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity get and set, no other members.
''' </summary>
Friend Class wBDRS_EUROCODE_PCCompFlex
    Inherits cWrapper(Of cBDRS_EUROCODE_PCCompFlex)
    Implements cBDRS_EUROCODE_PCCompFlex

    ''' <summary>
    ''' ObjInner fills Value; no copy is kept.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_EUROCODE_PCCompFlex.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Value is sent on as given.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_EUROCODE_PCCompFlex.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' channelName to the base.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' String and Double capacity methods, four forwards in all.
''' </summary>
Friend Class wBDRS_EUROCODE_PCCompShr
    Inherits cWrapper(Of cBDRS_EUROCODE_PCCompShr)
    Implements cBDRS_EUROCODE_PCCompShr

    ''' <summary>
    ''' Double capacity read forwarded.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_EUROCODE_PCCompShr.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' ByRef String read; whatever reference ObjInner assigns becomes the caller's.
    ''' </summary>
    Private Function GetCapacityParamString(RequestName As String, Item As Integer, ByRef Value As String) As Integer Implements cBDRS_EUROCODE_PCCompShr.GetCapacityParamString
        Return ObjInner.GetCapacityParamString(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Double capacity write forwarded.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_EUROCODE_PCCompShr.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' String capacity write forwarded unchanged.
    ''' </summary>
    Private Function SetCapacityParamString(RequestName As String, Item As Integer, Value As String) As Integer Implements cBDRS_EUROCODE_PCCompShr.SetCapacityParamString
        Return ObjInner.SetCapacityParamString(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Passes channelName to cWrapper.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity-only pass-through.
''' </summary>
Friend Class wBDRS_EUROCODE_PCCompStr
    Inherits cWrapper(Of cBDRS_EUROCODE_PCCompStr)
    Implements cBDRS_EUROCODE_PCCompStr

    ''' <summary>
    ''' Result and Value both originate in ObjInner.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_EUROCODE_PCCompStr.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' No range or sign check on Value.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_EUROCODE_PCCompStr.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' channelName goes to the base.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity get and set only, without the demand methods that its sibling class with the NS suffix
''' carries.
''' </summary>
Friend Class wBDRS_EUROCODE_SICmpCnstr
    Inherits cWrapper(Of cBDRS_EUROCODE_SICmpCnstr)
    Implements cBDRS_EUROCODE_SICmpCnstr

    ''' <summary>
    ''' Capacity read forwarded as is.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_EUROCODE_SICmpCnstr.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Capacity write forwarded as is.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_EUROCODE_SICmpCnstr.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Base construction with channelName.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Adds demand get and set beside capacity, keyed by DemandName as well as RequestName and Item.
''' </summary>
Friend Class wBDRS_EUROCODE_SICmpCnstNS
    Inherits cWrapper(Of cBDRS_EUROCODE_SICmpCnstNS)
    Implements cBDRS_EUROCODE_SICmpCnstNS

    ''' <summary>
    ''' Capacity read; Value written by ObjInner through ByRef.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_EUROCODE_SICmpCnstNS.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' The two String keys are positional, so keep RequestName first and DemandName second in line
    ''' with the interface.
    ''' </summary>
    Private Function GetDemandParam(RequestName As String, DemandName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_EUROCODE_SICmpCnstNS.GetDemandParam
        Return ObjInner.GetDemandParam(RequestName, DemandName, Item, Value)
    End Function

    ''' <summary>
    ''' Capacity write with no demand key.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_EUROCODE_SICmpCnstNS.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Demand write mirrors GetDemandParam's key order so that values round-trip through ObjInner
    ''' under the same keys.
    ''' </summary>
    Private Function SetDemandParam(RequestName As String, DemandName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_EUROCODE_SICmpCnstNS.SetDemandParam
        Return ObjInner.SetDemandParam(RequestName, DemandName, Item, Value)
    End Function


    ''' <summary>
    ''' channelName passed up, no other setup.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity-only wrapper.
''' </summary>
Friend Class wBDRS_EUROCODE_SICompServ
    Inherits cWrapper(Of cBDRS_EUROCODE_SICompServ)
    Implements cBDRS_EUROCODE_SICompServ

    ''' <summary>
    ''' ObjInner's Integer result is returned, with Value written through ByRef.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_EUROCODE_SICompServ.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Forwards the Double by value.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_EUROCODE_SICompServ.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Defers to cWrapper.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity get and set only, forwarded without change.
''' </summary>
Friend Class wBDRS_EUROCODE_SICompSrvRb
    Inherits cWrapper(Of cBDRS_EUROCODE_SICompSrvRb)
    Implements cBDRS_EUROCODE_SICompSrvRb

    ''' <summary>
    ''' The read is fully delegated; the wrapper supplies no fallback value.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_EUROCODE_SICompSrvRb.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Arguments pass in declaration order.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_EUROCODE_SICompSrvRb.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' channelName handed to the base.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Two-method capacity pass-through.
''' </summary>
Friend Class wBDRS_EUROCODE_SICompUlt
    Inherits cWrapper(Of cBDRS_EUROCODE_SICompUlt)
    Implements cBDRS_EUROCODE_SICompUlt

    ''' <summary>
    ''' ByRef Value is filled by ObjInner.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_EUROCODE_SICompUlt.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Value passed on by value.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_EUROCODE_SICompUlt.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Base construction only.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity get and set only; demand access sits in the NonStgd sibling.
''' </summary>
Friend Class wBDRS_EUROCODE_SteelUCompConstructibility
    Inherits cWrapper(Of cBDRS_EUROCODE_SteelUCompConstructibility)
    Implements cBDRS_EUROCODE_SteelUCompConstructibility

    ''' <summary>
    ''' Forwarded read, result unchanged.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_EUROCODE_SteelUCompConstructibility.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Forwarded write, result unchanged.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_EUROCODE_SteelUCompConstructibility.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' channelName to cWrapper.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity plus demand forwarding, four one-line methods.
''' </summary>
Friend Class wBDRS_EUROCODE_SteelUCompConstructibilityNonStgd
    Inherits cWrapper(Of cBDRS_EUROCODE_SteelUCompConstructibilityNonStgd)
    Implements cBDRS_EUROCODE_SteelUCompConstructibilityNonStgd

    ''' <summary>
    ''' Capacity read delegated to ObjInner.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_EUROCODE_SteelUCompConstructibilityNonStgd.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' DemandName is the second argument; a transposed pair of Strings would compile and silently
    ''' mis-key the request.
    ''' </summary>
    Private Function GetDemandParam(RequestName As String, DemandName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_EUROCODE_SteelUCompConstructibilityNonStgd.GetDemandParam
        Return ObjInner.GetDemandParam(RequestName, DemandName, Item, Value)
    End Function

    ''' <summary>
    ''' Capacity write delegated.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_EUROCODE_SteelUCompConstructibilityNonStgd.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Demand write keeps the same key order as the demand read.
    ''' </summary>
    Private Function SetDemandParam(RequestName As String, DemandName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_EUROCODE_SteelUCompConstructibilityNonStgd.SetDemandParam
        Return ObjInner.SetDemandParam(RequestName, DemandName, Item, Value)
    End Function


    ''' <summary>
    ''' Passes channelName up.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity-only forwarding.
''' </summary>
Friend Class wBDRS_EUROCODE_SteelUCompService
    Inherits cWrapper(Of cBDRS_EUROCODE_SteelUCompService)
    Implements cBDRS_EUROCODE_SteelUCompService

    ''' <summary>
    ''' Value returned through ByRef from ObjInner.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_EUROCODE_SteelUCompService.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' No validation before forwarding.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_EUROCODE_SteelUCompService.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Base constructor call only.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity get and set only.
''' </summary>
Friend Class wBDRS_EUROCODE_SteelUCompServiceRebar
    Inherits cWrapper(Of cBDRS_EUROCODE_SteelUCompServiceRebar)
    Implements cBDRS_EUROCODE_SteelUCompServiceRebar

    ''' <summary>
    ''' Read fully delegated to ObjInner.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_EUROCODE_SteelUCompServiceRebar.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Write fully delegated to ObjInner.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_EUROCODE_SteelUCompServiceRebar.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' channelName to the base.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Two-method capacity wrapper.
''' </summary>
Friend Class wBDRS_EUROCODE_SteelUCompUltimate
    Inherits cWrapper(Of cBDRS_EUROCODE_SteelUCompUltimate)
    Implements cBDRS_EUROCODE_SteelUCompUltimate

    ''' <summary>
    ''' ObjInner writes Value and supplies the Integer result.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_EUROCODE_SteelUCompUltimate.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Forwards the Double unchanged.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_EUROCODE_SteelUCompUltimate.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Construction defers to cWrapper.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity get and set only; demand access lives in the NonStgd variant.
''' </summary>
Friend Class wBDRS_IRC2010_SteelICompConstructibility
    Inherits cWrapper(Of cBDRS_IRC2010_SteelICompConstructibility)
    Implements cBDRS_IRC2010_SteelICompConstructibility

    ''' <summary>
    ''' Capacity read forwarded.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_IRC2010_SteelICompConstructibility.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Capacity write forwarded.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_IRC2010_SteelICompConstructibility.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' channelName to the base.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity and demand forwarding.
''' </summary>
Friend Class wBDRS_IRC2010_SteelICompConstructibilityNonStgd
    Inherits cWrapper(Of cBDRS_IRC2010_SteelICompConstructibilityNonStgd)
    Implements cBDRS_IRC2010_SteelICompConstructibilityNonStgd

    ''' <summary>
    ''' Capacity read with Value written ByRef.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_IRC2010_SteelICompConstructibilityNonStgd.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' The three-part demand key goes across unchanged and in order.
    ''' </summary>
    Private Function GetDemandParam(RequestName As String, DemandName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_IRC2010_SteelICompConstructibilityNonStgd.GetDemandParam
        Return ObjInner.GetDemandParam(RequestName, DemandName, Item, Value)
    End Function

    ''' <summary>
    ''' Capacity write, result unchanged.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_IRC2010_SteelICompConstructibilityNonStgd.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Demand write with the same key order as the read, so one key set addresses one value in
    ''' ObjInner.
    ''' </summary>
    Private Function SetDemandParam(RequestName As String, DemandName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_IRC2010_SteelICompConstructibilityNonStgd.SetDemandParam
        Return ObjInner.SetDemandParam(RequestName, DemandName, Item, Value)
    End Function


    ''' <summary>
    ''' Passes channelName up.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity-only wrapper.
''' </summary>
Friend Class wBDRS_IRC2010_SteelICompRebar
    Inherits cWrapper(Of cBDRS_IRC2010_SteelICompRebar)
    Implements cBDRS_IRC2010_SteelICompRebar

    ''' <summary>
    ''' Read delegated; Value filled by ObjInner.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_IRC2010_SteelICompRebar.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Write delegated; Value passed by value.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_IRC2010_SteelICompRebar.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Base construction only.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity get and set only.
''' </summary>
Friend Class wBDRS_IRC2010_SteelICompService
    Inherits cWrapper(Of cBDRS_IRC2010_SteelICompService)
    Implements cBDRS_IRC2010_SteelICompService

    ''' <summary>
    ''' ObjInner's Integer returned as is.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_IRC2010_SteelICompService.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Value forwarded without checks.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_IRC2010_SteelICompService.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' channelName to cWrapper.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Two-method capacity pass-through.
''' </summary>
Friend Class wBDRS_IRC2010_SteelICompStrength
    Inherits cWrapper(Of cBDRS_IRC2010_SteelICompStrength)
    Implements cBDRS_IRC2010_SteelICompStrength

    ''' <summary>
    ''' The read goes straight to ObjInner.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_IRC2010_SteelICompStrength.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' The write goes straight to ObjInner.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_IRC2010_SteelICompStrength.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Defers to the base constructor.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity get and set only; demand methods are in the NonStgd sibling that follows.
''' </summary>
Friend Class wBDRS_IRC2010_SteelUCompConstructibility
    Inherits cWrapper(Of cBDRS_IRC2010_SteelUCompConstructibility)
    Implements cBDRS_IRC2010_SteelUCompConstructibility

    ''' <summary>
    ''' Capacity read forwarded.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_IRC2010_SteelUCompConstructibility.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Capacity write forwarded.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_IRC2010_SteelUCompConstructibility.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' channelName passed up.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Forwards capacity and demand parameters.
''' </summary>
Friend Class wBDRS_IRC2010_SteelUCompConstructibilityNonStgd
    Inherits cWrapper(Of cBDRS_IRC2010_SteelUCompConstructibilityNonStgd)
    Implements cBDRS_IRC2010_SteelUCompConstructibilityNonStgd

    ''' <summary>
    ''' Capacity read with ByRef Value.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_IRC2010_SteelUCompConstructibilityNonStgd.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' The demand read passes RequestName, DemandName and Item in that order; keep them aligned
    ''' with the interface.
    ''' </summary>
    Private Function GetDemandParam(RequestName As String, DemandName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_IRC2010_SteelUCompConstructibilityNonStgd.GetDemandParam
        Return ObjInner.GetDemandParam(RequestName, DemandName, Item, Value)
    End Function

    ''' <summary>
    ''' Capacity write forwarded.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_IRC2010_SteelUCompConstructibilityNonStgd.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Demand write in the same order as the read.
    ''' </summary>
    Private Function SetDemandParam(RequestName As String, DemandName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_IRC2010_SteelUCompConstructibilityNonStgd.SetDemandParam
        Return ObjInner.SetDemandParam(RequestName, DemandName, Item, Value)
    End Function


    ''' <summary>
    ''' Only channelName is passed to the base.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity get and set only, forwarded without change.
''' </summary>
Friend Class wBDRS_IRC2010_SteelUCompRebar
    Inherits cWrapper(Of cBDRS_IRC2010_SteelUCompRebar)
    Implements cBDRS_IRC2010_SteelUCompRebar

    ''' <summary>
    ''' Value is ByRef, so ObjInner's write reaches the caller directly.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_IRC2010_SteelUCompRebar.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' No check on Item or Value is made before the call.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_IRC2010_SteelUCompRebar.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' channelName goes to cWrapper unchanged.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity get and set only, forwarded without change.
''' </summary>
Friend Class wBDRS_IRC2010_SteelUCompService
    Inherits cWrapper(Of cBDRS_IRC2010_SteelUCompService)
    Implements cBDRS_IRC2010_SteelUCompService

    ''' <summary>
    ''' ObjInner's Integer comes back uninterpreted.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_IRC2010_SteelUCompService.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Value is passed ByVal and cannot be changed for the caller.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_IRC2010_SteelUCompService.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Base construction with channelName.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity get and set only, forwarded without change.
''' </summary>
Friend Class wBDRS_IRC2010_SteelUCompStrength
    Inherits cWrapper(Of cBDRS_IRC2010_SteelUCompStrength)
    Implements cBDRS_IRC2010_SteelUCompStrength

    ''' <summary>
    ''' Read delegated, with Value filled by ObjInner.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_IRC2010_SteelUCompStrength.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Arguments go across in declaration order.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_IRC2010_SteelUCompStrength.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Passes channelName up.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity get and set only, forwarded without change.
''' </summary>
Friend Class wBDRS_IRC2011_CBox2Flex
    Inherits cWrapper(Of cBDRS_IRC2011_CBox2Flex)
    Implements cBDRS_IRC2011_CBox2Flex

    ''' <summary>
    ''' The caller sees ObjInner's write through the ByRef Double.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_IRC2011_CBox2Flex.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' A null RequestName reaches ObjInner as Nothing.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_IRC2011_CBox2Flex.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' channelName to the base.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Offers String-valued capacity parameters beside the Double ones, all four forwarded without
''' change.
''' </summary>
Friend Class wBDRS_IRC2011_CBox2Shr
    Inherits cWrapper(Of cBDRS_IRC2011_CBox2Shr)
    Implements cBDRS_IRC2011_CBox2Shr

    ''' <summary>
    ''' The Double read shares its keys with the String read below.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_IRC2011_CBox2Shr.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' The ByRef String can come back replaced by ObjInner.
    ''' </summary>
    Private Function GetCapacityParamString(RequestName As String, Item As Integer, ByRef Value As String) As Integer Implements cBDRS_IRC2011_CBox2Shr.GetCapacityParamString
        Return ObjInner.GetCapacityParamString(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Double write, result unchanged.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_IRC2011_CBox2Shr.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' String write with no trimming or null handling.
    ''' </summary>
    Private Function SetCapacityParamString(RequestName As String, Item As Integer, Value As String) As Integer Implements cBDRS_IRC2011_CBox2Shr.SetCapacityParamString
        Return ObjInner.SetCapacityParamString(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Base construction only.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity get and set only, forwarded without change.
''' </summary>
Friend Class wBDRS_IRC2011_CBox2Str
    Inherits cWrapper(Of cBDRS_IRC2011_CBox2Str)
    Implements cBDRS_IRC2011_CBox2Str

    ''' <summary>
    ''' Read delegated to ObjInner.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_IRC2011_CBox2Str.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Write delegated to ObjInner.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_IRC2011_CBox2Str.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' channelName passed up.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity get and set only, forwarded without change.
''' </summary>
Friend Class wBDRS_IRC2011_CBoxFlex
    Inherits cWrapper(Of cBDRS_IRC2011_CBoxFlex)
    Implements cBDRS_IRC2011_CBoxFlex

    ''' <summary>
    ''' ObjInner fills the ByRef Value.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_IRC2011_CBoxFlex.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' The Double is sent on unchanged.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_IRC2011_CBoxFlex.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Defers to cWrapper.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Offers String-valued capacity parameters beside the Double ones, all four forwarded without
''' change.
''' </summary>
Friend Class wBDRS_IRC2011_CBoxShr
    Inherits cWrapper(Of cBDRS_IRC2011_CBoxShr)
    Implements cBDRS_IRC2011_CBoxShr

    ''' <summary>
    ''' Double read forwarded.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_IRC2011_CBoxShr.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' String read; the caller's variable takes whatever ObjInner assigns.
    ''' </summary>
    Private Function GetCapacityParamString(RequestName As String, Item As Integer, ByRef Value As String) As Integer Implements cBDRS_IRC2011_CBoxShr.GetCapacityParamString
        Return ObjInner.GetCapacityParamString(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Double write forwarded.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_IRC2011_CBoxShr.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' String write forwarded by value.
    ''' </summary>
    Private Function SetCapacityParamString(RequestName As String, Item As Integer, Value As String) As Integer Implements cBDRS_IRC2011_CBoxShr.SetCapacityParamString
        Return ObjInner.SetCapacityParamString(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' channelName to the base.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity get and set only, forwarded without change.
''' </summary>
Friend Class wBDRS_IRC2011_CBoxStr
    Inherits cWrapper(Of cBDRS_IRC2011_CBoxStr)
    Implements cBDRS_IRC2011_CBoxStr

    ''' <summary>
    ''' Result and Value both come from ObjInner.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_IRC2011_CBoxStr.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' No range check on Item.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_IRC2011_CBoxStr.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Passes channelName up.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity get and set only, forwarded without change.
''' </summary>
Friend Class wBDRS_IRC2011_PCCompFlex
    Inherits cWrapper(Of cBDRS_IRC2011_PCCompFlex)
    Implements cBDRS_IRC2011_PCCompFlex

    ''' <summary>
    ''' Read forwarded with ByRef Value.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_IRC2011_PCCompFlex.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Write forwarded with ByVal Value.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_IRC2011_PCCompFlex.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Base constructor only.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Offers String-valued capacity parameters beside the Double ones, all four forwarded without
''' change.
''' </summary>
Friend Class wBDRS_IRC2011_PCCompShr
    Inherits cWrapper(Of cBDRS_IRC2011_PCCompShr)
    Implements cBDRS_IRC2011_PCCompShr

    ''' <summary>
    ''' The Double read keeps the same RequestName and Item keys as the String read.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_IRC2011_PCCompShr.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' ByRef String returned through from ObjInner.
    ''' </summary>
    Private Function GetCapacityParamString(RequestName As String, Item As Integer, ByRef Value As String) As Integer Implements cBDRS_IRC2011_PCCompShr.GetCapacityParamString
        Return ObjInner.GetCapacityParamString(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Double write, Integer result returned unexamined.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_IRC2011_PCCompShr.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' String write passed on unchanged.
    ''' </summary>
    Private Function SetCapacityParamString(RequestName As String, Item As Integer, Value As String) As Integer Implements cBDRS_IRC2011_PCCompShr.SetCapacityParamString
        Return ObjInner.SetCapacityParamString(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' channelName to cWrapper.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity get and set only, forwarded without change.
''' </summary>
Friend Class wBDRS_IRC2011_PCCompStr
    Inherits cWrapper(Of cBDRS_IRC2011_PCCompStr)
    Implements cBDRS_IRC2011_PCCompStr

    ''' <summary>
    ''' Read fully delegated.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_IRC2011_PCCompStr.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Write fully delegated.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_IRC2011_PCCompStr.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Passes channelName up.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity get and set only, forwarded without change.
''' </summary>
Friend Class wBDRS_RussianSNiP_CBox2Flexure
    Inherits cWrapper(Of cBDRS_RussianSNiP_CBox2Flexure)
    Implements cBDRS_RussianSNiP_CBox2Flexure

    ''' <summary>
    ''' ObjInner writes Value through ByRef.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_RussianSNiP_CBox2Flexure.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' The Double goes across with no clamping.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_RussianSNiP_CBox2Flexure.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Base construction only.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Offers String-valued capacity parameters beside the Double ones, all four forwarded without
''' change.
''' </summary>
Friend Class wBDRS_RussianSNiP_CBox2Shear
    Inherits cWrapper(Of cBDRS_RussianSNiP_CBox2Shear)
    Implements cBDRS_RussianSNiP_CBox2Shear

    ''' <summary>
    ''' Double read forwarded.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_RussianSNiP_CBox2Shear.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' String read; a Nothing passed in reaches ObjInner as Nothing.
    ''' </summary>
    Private Function GetCapacityParamString(RequestName As String, Item As Integer, ByRef Value As String) As Integer Implements cBDRS_RussianSNiP_CBox2Shear.GetCapacityParamString
        Return ObjInner.GetCapacityParamString(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Double write forwarded.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_RussianSNiP_CBox2Shear.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' String write forwarded.
    ''' </summary>
    Private Function SetCapacityParamString(RequestName As String, Item As Integer, Value As String) As Integer Implements cBDRS_RussianSNiP_CBox2Shear.SetCapacityParamString
        Return ObjInner.SetCapacityParamString(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' channelName to the base.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity get and set only, forwarded without change.
''' </summary>
Friend Class wBDRS_RussianSNiP_CBox2Stress
    Inherits cWrapper(Of cBDRS_RussianSNiP_CBox2Stress)
    Implements cBDRS_RussianSNiP_CBox2Stress

    ''' <summary>
    ''' ObjInner's Integer result returned directly.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_RussianSNiP_CBox2Stress.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' No validation before forwarding.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_RussianSNiP_CBox2Stress.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Defers to cWrapper.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity get and set only, forwarded without change.
''' </summary>
Friend Class wBDRS_RussianSNiP_CBoxFlexure
    Inherits cWrapper(Of cBDRS_RussianSNiP_CBoxFlexure)
    Implements cBDRS_RussianSNiP_CBoxFlexure

    ''' <summary>
    ''' Read delegated; Value filled by ObjInner.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_RussianSNiP_CBoxFlexure.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Write delegated.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_RussianSNiP_CBoxFlexure.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' channelName passed up.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Offers String-valued capacity parameters beside the Double ones, all four forwarded without
''' change.
''' </summary>
Friend Class wBDRS_RussianSNiP_CBoxShear
    Inherits cWrapper(Of cBDRS_RussianSNiP_CBoxShear)
    Implements cBDRS_RussianSNiP_CBoxShear

    ''' <summary>
    ''' Double read; its keys match the String read below.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_RussianSNiP_CBoxShear.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' The ByRef String lets ObjInner replace the caller's reference.
    ''' </summary>
    Private Function GetCapacityParamString(RequestName As String, Item As Integer, ByRef Value As String) As Integer Implements cBDRS_RussianSNiP_CBoxShear.GetCapacityParamString
        Return ObjInner.GetCapacityParamString(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Double write, result unchanged.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_RussianSNiP_CBoxShear.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' String write, Value passed by value.
    ''' </summary>
    Private Function SetCapacityParamString(RequestName As String, Item As Integer, Value As String) As Integer Implements cBDRS_RussianSNiP_CBoxShear.SetCapacityParamString
        Return ObjInner.SetCapacityParamString(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Base construction only.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity get and set only, forwarded without change.
''' </summary>
Friend Class wBDRS_RussianSNiP_CBoxStress
    Inherits cWrapper(Of cBDRS_RussianSNiP_CBoxStress)
    Implements cBDRS_RussianSNiP_CBoxStress

    ''' <summary>
    ''' ObjInner fills Value.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_RussianSNiP_CBoxStress.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Arguments pass in declaration order.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_RussianSNiP_CBoxStress.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' channelName to cWrapper.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity get and set only, forwarded without change.
''' </summary>
Friend Class wBDRS_RussianSNiP_PCCompFlexure
    Inherits cWrapper(Of cBDRS_RussianSNiP_PCCompFlexure)
    Implements cBDRS_RussianSNiP_PCCompFlexure

    ''' <summary>
    ''' Read forwarded, with the Integer returned as is.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_RussianSNiP_PCCompFlexure.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Write forwarded with no checks.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_RussianSNiP_PCCompFlexure.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Passes channelName up.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Offers String-valued capacity parameters beside the Double ones, all four forwarded without
''' change.
''' </summary>
Friend Class wBDRS_RussianSNiP_PCCompShear
    Inherits cWrapper(Of cBDRS_RussianSNiP_PCCompShear)
    Implements cBDRS_RussianSNiP_PCCompShear

    ''' <summary>
    ''' Double read forwarded.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_RussianSNiP_PCCompShear.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' String read through ByRef.
    ''' </summary>
    Private Function GetCapacityParamString(RequestName As String, Item As Integer, ByRef Value As String) As Integer Implements cBDRS_RussianSNiP_PCCompShear.GetCapacityParamString
        Return ObjInner.GetCapacityParamString(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Double write forwarded.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_RussianSNiP_PCCompShear.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' String write forwarded unchanged.
    ''' </summary>
    Private Function SetCapacityParamString(RequestName As String, Item As Integer, Value As String) As Integer Implements cBDRS_RussianSNiP_PCCompShear.SetCapacityParamString
        Return ObjInner.SetCapacityParamString(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' Base construction only.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Capacity get and set only, forwarded without change.
''' </summary>
Friend Class wBDRS_RussianSNiP_PCCompStress
    Inherits cWrapper(Of cBDRS_RussianSNiP_PCCompStress)
    Implements cBDRS_RussianSNiP_PCCompStress

    ''' <summary>
    ''' ObjInner supplies both Value and the Integer result.
    ''' </summary>
    Private Function GetCapacityParam(RequestName As String, Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_RussianSNiP_PCCompStress.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Value reaches ObjInner as given.
    ''' </summary>
    Private Function SetCapacityParam(RequestName As String, Item As Integer, Value As Double) As Integer Implements cBDRS_RussianSNiP_PCCompStress.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function


    ''' <summary>
    ''' channelName goes to the cWrapper base constructor, and nothing else is set up.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
