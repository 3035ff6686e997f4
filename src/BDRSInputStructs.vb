''' <summary>
''' Returned by SteelUCompConstruct on cBDRS_AASHTO_LRFD_2007. It is the steel U counterpart of
''' cBDRS_AA_L_07_SICompConstr, with the same member layout under a different Guid.
''' </summary>
<System.Runtime.InteropServices.Guid("611210f0-f36e-4101-bbd6-9b0e38460779")> _
Public Interface cBDRS_AA_L_07_SUCompConstr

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
''' Returned by SteelUCompConstructNonStgd. The demand members need DemandName as well as
''' RequestName and Item, and the capacity members do not take it. Getter and setter of each kind
''' share the argument order, so a value read can be written back with the same arguments.
''' </summary>
<System.Runtime.InteropServices.Guid("e2cb719d-b1c9-4684-a7a9-ed6d30b2b02d")> _
Public Interface cBDRS_AA_L_07_SUCompConstNS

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
''' Returned by SteelUCompService. It has the numeric capacity pair only.
''' </summary>
<System.Runtime.InteropServices.Guid("889109dc-7f90-4b16-9789-d94da4e180cc")> _
Public Interface cBDRS_AA_L_07_SUCompServ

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
''' Returned by SteelUCompStrength. It has the same two-member numeric capacity layout as the other
''' strength checks, at DispIds 1 and 2.
''' </summary>
<System.Runtime.InteropServices.Guid("04979fa4-3d1c-44d9-b4f2-09cac144e367")> _
Public Interface cBDRS_AA_L_07_SUCompStr
    ''' <summary>
    ''' Reads one numeric capacity parameter of the named request into Value. The Integer return is
    ''' the status, as on the other capacity getters.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer
    ''' <summary>
    ''' Writes one numeric capacity parameter of the named request. Value is passed by value, so
    ''' only the returned Integer reports the outcome.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(2)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer
End Interface


''' <summary>
''' Capacity accessor for a CAN/CSA-S6-06 concrete box flexure check. It has the numeric pair only,
''' numbered 1 and 2 as on the LRFD flexure interfaces.
''' </summary>
<System.Runtime.InteropServices.Guid("03f0e498-5432-436a-895c-816542ab7256")> _
Public Interface cBDRS_CANCSAS606_CBox2Flex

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
''' Shear variant with string parameters. DispIds 1 to 4 run get number, get string, set number, set
''' string. Keep that order, because both DispId calls and the dual-interface vtable depend on it.
''' </summary>
<System.Runtime.InteropServices.Guid("bc1ac664-056a-4a69-b860-6ac74da9c17e")> _
Public Interface cBDRS_CANCSAS606_CBox2Shr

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
''' Stress check accessor with the numeric capacity pair only.
''' </summary>
<System.Runtime.InteropServices.Guid("1ffb5d09-ad46-4756-8468-dad37f1e4457")> _
Public Interface cBDRS_CANCSAS606_CBox2Str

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
''' Flexure accessor with the numeric pair only. Its layout matches cBDRS_CANCSAS606_CBox2Flex, but
''' the Guid differs, so the two are distinct contracts.
''' </summary>
<System.Runtime.InteropServices.Guid("C0C5C4DB-83E5-4a84-AFEC-82D1D2DCEDFD")> _
Public Interface cBDRS_CANCSAS606_CBoxFlex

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
''' Shear accessor with numeric and string capacity members. The setters take the string at DispId 4
''' and the number at DispId 3.
''' </summary>
<System.Runtime.InteropServices.Guid("09bb9466-ab7b-43c6-9e7f-b710a7c23adf")> _
Public Interface cBDRS_CANCSAS606_CBoxShr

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
''' Beam diaphragm properties, keyed by Name. The three diaphragm interfaces all use DispId 1 for
''' the getter and 2 for the setter, but their argument lists differ, so a call by DispId must match
''' the interface actually held.
''' </summary>
<System.Runtime.InteropServices.Guid("65835547-a641-4fe3-8034-8de1f5f2818d")> _
Public Interface cBCD_Beam

    'Gets the beam properties if the Diaphragm input type is regular
    <System.Runtime.InteropServices.DispId(1)> Function GetDiaphragmProp(ByVal Name As String, ByRef SectBeam As String, ByRef WorkPointTop As Double) As Integer

    'Sets the beam properties if the Diaphragm input type is regular
    <System.Runtime.InteropServices.DispId(2)> Function SetDiaphragmProp(ByVal Name As String, ByVal SectBeam As String, ByVal WorkPointTop As Double) As Integer

End Interface


''' <summary>
''' Brace diaphragm properties. Getter and setter take the same ten arguments in the same order. The
''' getter receives them by reference, so the caller's variables must have the declared types
''' (Integer, String, Double) for COM to write back into them.
''' </summary>
<System.Runtime.InteropServices.Guid("ab152b7f-6970-4970-9c56-222b7ebdd18b")> _
Public Interface cBCD_Brace

    'Gets the properties of a Brace type diaphragm
    '0 indicates a successful retrieval of the data
    <System.Runtime.InteropServices.DispId(1)> Function GetDiaphragmProp(ByVal Name As String, ByRef BraceType As Integer, ByRef IncludeTopChord As Integer, ByRef SectTopChord As String, ByRef IncludeBrace As Integer, ByRef SectBrace As String, ByRef IncludeBotChord As Integer, ByRef SectBotChord As String, ByRef WorkPointTop As Double, ByRef WorkPointBot As Double) As Integer

    'Sets the properties of a Brace type diaphragm
    '0 indicates that the diaphragm was successfully set
    <System.Runtime.InteropServices.DispId(2)> Function SetDiaphragmProp(ByVal Name As String, ByVal BraceType As Integer, ByVal IncludeTopChord As Integer, ByVal SectTopChord As String, ByVal IncludeBrace As Integer, ByVal SectBrace As String, ByVal IncludeBotChord As Integer, ByVal SectBotChord As String, ByVal WorkPointTop As Double, ByVal WorkPointBot As Double) As Integer

End Interface


''' <summary>
''' Solid diaphragm properties. Thickness is the only property besides Name.
''' </summary>
<System.Runtime.InteropServices.Guid("b55ddbfb-be8d-4beb-b93d-17776a5a7f73")> _
Public Interface cBCD_Solid

    'Gets the solid diaphragm section properties
    <System.Runtime.InteropServices.DispId(1)> Function GetDiaphragmProp(ByVal Name As String, ByRef Thickness As Double) As Integer

    'Sets the solid diaphragm section properties
    <System.Runtime.InteropServices.DispId(2)> Function SetDiaphragmProp(ByVal Name As String, ByVal Thickness As Double) As Integer

End Interface
