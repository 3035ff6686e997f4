Imports System.Runtime.InteropServices

''' <summary>
''' Capacity accessor for one LRFD 2007 concrete box check. It is returned by ConcBox2Flexure on
''' cBDRS_AASHTO_LRFD_2007. The Guid is the COM identity that compiled clients bind to. Keep it
''' while the member list is unchanged, and give the interface a new one if members are added,
''' removed, reordered or retyped.
''' </summary>
<System.Runtime.InteropServices.Guid("8139315d-4d7f-40ab-bc18-bed9cb37cf3d")> _
Public Interface cBDRS_AA_L_07_CBox2Flex

    'Gets the value  of a capacity parameter in the specification check
    'Call GetDemandParam to get the capacity requirement, if required.
    'Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    'Sets the value  of a capacity parameter in the specification check
    'Call SetDemandParam to set the capacity requirement, if required.
    'Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(2)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface


''' <summary>
''' Returned by ConcBox2FlexureRating. It declares the same two members with the same DispIds as
''' cBDRS_AA_L_07_CBox2Flex, but its Guid differs, so at the COM level it is a separate contract
''' that clients must request by this Guid.
''' </summary>
<System.Runtime.InteropServices.Guid("ad37d005-f84c-42d1-aec5-16b04c7dc6b9")> _
Public Interface cBDRS_AA_L_07_CBox2FlexRt

    'Gets the value  of a capacity parameter in the specification check
    'Call GetDemandParam to get the capacity requirement, if required.
    'Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    'Sets the value  of a capacity parameter in the specification check
    'Call SetDemandParam to set the capacity requirement, if required.
    'Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(2)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface


''' <summary>
''' Returned by ConcBox2MinBarRating. Value is a Double only, with no string variant, so only
''' numeric capacity parameters can be reached through this interface.
''' </summary>
<System.Runtime.InteropServices.Guid("b3f6f55a-b559-433e-8270-fcc691e26bd9")> _
Public Interface cBDRS_AA_L_07_CBox2MinBarRt

    'Gets the value  of a capacity parameter in the specification check
    'Call GetDemandParam to get the capacity requirement, if required.
    'Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    'Sets the value  of a capacity parameter in the specification check
    'Call SetDemandParam to set the capacity requirement, if required.
    'Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(2)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface


''' <summary>
''' Returned by ConcBox2Stress. The Guid is written in upper case where most others here are lower
''' case; Guid parsing ignores case, so either form names the same identifier.
''' </summary>
<System.Runtime.InteropServices.Guid("B51E3170-D279-4de3-924F-E56D3C67D734")> _
Public Interface cBDRS_AA_L_07_CBox2Stress

    'Gets the value  of a capacity parameter in the specification check
    'Call GetDemandParam to get the capacity requirement, if required.
    'Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    'Sets the value  of a capacity parameter in the specification check
    'Call SetDemandParam to set the capacity requirement, if required.
    'Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(2)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface


''' <summary>
''' Returned by ConcBox2Shear. The string members take DispIds 2 and 4, which moves SetCapacityParam
''' to DispId 3. A caller that invokes by DispId cannot assume the numeric setter is 2 as it is on
''' the flexure interfaces.
''' </summary>
<System.Runtime.InteropServices.Guid("FA13DB8F-12FB-43a1-ABA5-4D871B097286")> _
Public Interface cBDRS_AA_L_07_CBox2Shear

    'Gets the value  of a capacity parameter in the specification check
    'Call GetDemandParam to get the capacity requirement, if required.
    'Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    'Gets the value  of a capacity parameter in the specification check
    'Call GetDemandParam to get the capacity requirement, if required.
    'Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(2)> Function GetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As String) As Integer

    'Sets the value  of a capacity parameter in the specification check
    'Call SetDemandParam to set the capacity requirement, if required.
    'Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(3)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

    'Sets the value  of a capacity parameter in the specification check
    'Call SetDemandParam to set the capacity requirement, if required.
    'Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(4)> Function SetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As String) As Integer

End Interface


''' <summary>
''' Returned by ConcBox2ShearRating. Its layout matches cBDRS_AA_L_07_CBox2Shear member for member,
''' but each Guid is its own contract, so a change to one does not carry over to the other.
''' </summary>
<System.Runtime.InteropServices.Guid("443f6435-81c8-441c-8544-04166122a953")> _
Public Interface cBDRS_AA_L_07_CBox2ShearRt

    'Gets the value  of a capacity parameter in the specification check
    'Call GetDemandParam to get the capacity requirement, if required.
    'Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    'Gets the value  of a capacity parameter in the specification check
    'Call GetDemandParam to get the capacity requirement, if required.
    'Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(2)> Function GetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As String) As Integer

    'Sets the value  of a capacity parameter in the specification check
    'Call SetDemandParam to set the capacity requirement, if required.
    'Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(3)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

    'Sets the value  of a capacity parameter in the specification check
    'Call SetDemandParam to set the capacity requirement, if required.
    'Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(4)> Function SetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As String) As Integer

End Interface


''' <summary>
''' Returned by SteelICompConstruct. Unlike the non-staged variant below, it has no demand members,
''' so demand values for this check cannot be read or written through it.
''' </summary>
<System.Runtime.InteropServices.Guid("9F1DB71C-1B6B-4bbd-A0BA-057A8CAFB7CE")> _
Public Interface cBDRS_AA_L_07_SICompConstr

    'Gets the value  of a capacity parameter in the specification check
    'Call GetDemandParam to get the capacity requirement, if required.
    'Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    'Sets the value  of a capacity parameter in the specification check
    'Call SetDemandParam to set the capacity requirement, if required.
    'Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(2)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface


''' <summary>
''' Returned by SteelICompConstructNonStgd. Members are numbered get capacity, get demand, set
''' capacity, set demand. Late-bound callers rely on these numbers, so a new member should take
''' DispId 5 or higher rather than being slotted in. Only the demand calls take DemandName.
''' </summary>
<System.Runtime.InteropServices.Guid("D5B8033C-4532-4930-9E30-03069B566CAC")> _
Public Interface cBDRS_AA_L_07_SICompConstNS

    'Gets the value  of a capacity parameter in the specification check
    'Call GetDemandParam to get the capacity requirement, if required.
    'Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    'Gets the value of a demand parameter in the specification check
    'Call GetCapacityParam to get the corresponding capacity requirement, if any.
    'Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(2)> Function GetDemandParam(ByVal RequestName As String, ByVal DemandName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    'Sets the value  of a capacity parameter in the specification check
    'Call SetDemandParam to set the capacity requirement, if required.
    'Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(3)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

    'Sets the value of a demand parameter in the specification check
    'Call SetCapacityParam to set the corresponding capacity requirement, if any.
    'Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(4)> Function SetDemandParam(ByVal RequestName As String, ByVal DemandName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface


''' <summary>
''' Returned by SteelICompService. With no InterfaceType attribute, COM interop exposes the
''' interface as dual, so both the declaration order (vtable slots) and the DispIds are part of what
''' clients depend on.
''' </summary>
<System.Runtime.InteropServices.Guid("7A66D7B4-63A7-4451-82B4-9B3E6436EB89")> _
Public Interface cBDRS_AA_L_07_SICompServ

    'Gets the value  of a capacity parameter in the specification check
    'Call GetDemandParam to get the capacity requirement, if required.
    'Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    'Sets the value  of a capacity parameter in the specification check
    'Call SetDemandParam to set the capacity requirement, if required.
    'Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(2)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface


''' <summary>
''' Returned by SteelICompStrength. It has the numeric capacity pair only, at DispIds 1 and 2.
''' </summary>
<System.Runtime.InteropServices.Guid("144D1667-CE7C-4dbf-B0A2-410019CED4D8")> _
Public Interface cBDRS_AA_L_07_SICompStr

    'Gets the value  of a capacity parameter in the specification check
    'Call GetDemandParam to get the capacity requirement, if required.
    'Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    'Sets the value  of a capacity parameter in the specification check
    'Call SetDemandParam to set the capacity requirement, if required.
    'Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(2)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface
