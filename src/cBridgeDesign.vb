''' <summary>
''' Selects the design codes used for bridge work and reaches per-code preference objects. Four
''' Get/Set pairs hold code names as strings: Code, CodeRating, CodeSeismic and CodeSuper.
''' Properties such as AASHTO_LRFD_2007 return cBD interfaces whose Get/SetPreference work by
''' integer Item. Request hands out a cBridgeDesignRequest.
''' </summary>
<System.Runtime.InteropServices.Guid("47b74231-779a-44e9-ba5c-7384c0d2cf40")> _
Public Interface cBridgeDesign

    <System.Runtime.InteropServices.DispId(1)> _
    ReadOnly Property AASHTO_LRFD_2007() As cBD_AASHTO_LRFD_2007

    <System.Runtime.InteropServices.DispId(2)> _
    ReadOnly Property AASHTO_STD_2002() As cBD_AASHTO_STD_2002

    <System.Runtime.InteropServices.DispId(3)> _
    ReadOnly Property CANCSAS606() As cBD_CAN_CSA_S6_06

    <System.Runtime.InteropServices.DispId(4)> _
    ReadOnly Property EUROCODE() As cBD_EUROCODE

    ''' <summary>
    ''' Each code getter returns the name through its ByRef argument, and its setter, at a DispId 7
    ''' higher, takes that name ByVal.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(5)> _
    Function GetCode(ByRef CodeName As String) As Integer

    <System.Runtime.InteropServices.DispId(6)> _
    Function GetCodeRating(ByRef CodeName As String) As Integer

    <System.Runtime.InteropServices.DispId(7)> _
    Function GetCodeSeismic(ByRef CodeName As String) As Integer

    <System.Runtime.InteropServices.DispId(8)> _
    Function GetCodeSuper(ByRef CodeName As String) As Integer

    <System.Runtime.InteropServices.DispId(9)> _
    ReadOnly Property IRC2011() As cBD_IRC2011

    <System.Runtime.InteropServices.DispId(10)> _
    ReadOnly Property JTG_D62_2004() As cBD_JTG_D62_2004

    <System.Runtime.InteropServices.DispId(11)> _
    ReadOnly Property Request() As cBridgeDesignRequest

    <System.Runtime.InteropServices.DispId(12)> _
    Function SetCode(ByVal CodeName As String) As Integer

    <System.Runtime.InteropServices.DispId(13)> _
    Function SetCodeRating(ByVal CodeName As String) As Integer

    <System.Runtime.InteropServices.DispId(14)> _
    Function SetCodeSeismic(ByVal CodeName As String) As Integer

    <System.Runtime.InteropServices.DispId(15)> _
    Function SetCodeSuper(ByVal CodeName As String) As Integer

    ''' <summary>
    ''' RussianSNiP sits at DispId 16, after the code setters, so dispatch numbers here don't follow
    ''' the order of the code properties.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(16)> _
    ReadOnly Property RussianSNiP() As cBD_RussianSNiP

End Interface

''' <summary>
''' Reached through cBridgeDesign.Request. No member is called yet.
''' </summary>
<System.Runtime.InteropServices.Guid("0a5fa6a7-aabb-48b4-bb61-939cb3efa92e")> _
Public Interface cBridgeDesignRequest
End Interface
