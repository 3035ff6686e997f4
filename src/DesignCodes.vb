''' <summary>
''' AASHTO LRFD 2007 check group. Every child is built once, right after the base, on this object's
''' channel, so a property returns the same instance on every read.
''' </summary>
Friend Class wBDRS_AASHTO_LRFD_2007
    Inherits cWrapper(Of cBDRS_AASHTO_LRFD_2007)
    Implements cBDRS_AASHTO_LRFD_2007

    ''' <summary>
    ''' The 31 fields below are typed as the concrete wrapper classes, while each property hands its
    ''' field back as the matching c-interface. Only New assigns them, so a caller never gets the
    ''' w-class type through a property.
    ''' </summary>
    Private m_ConcBoxFlexure As wBDRS_AA_L_07_CBoxFlex
    Private m_ConcBoxFlexureRating As wBDRS_AA_L_07_CBoxFlexRt
    Private m_ConcBoxMinBarRating As wBDRS_AA_L_07_CBoxMinBarRt
    Private m_ConcBoxPrincipal As wBDRS_AA_L_07_CBoxPrin
    Private m_ConcBoxShear As wBDRS_AA_L_07_CBoxShear
    Private m_ConcBoxShearRating As wBDRS_AA_L_07_CBoxShearRt
    Private m_ConcBoxStress As wBDRS_AA_L_07_CBoxStress
    ''' <summary>
    ''' The ConcBox2 fields repeat the ConcBox set of flexure, flexure rating, MinBar rating, shear,
    ''' shear rating and stress. There is no ConcBox2 counterpart to m_ConcBoxPrincipal, so the two
    ''' box families do not match member for member.
    ''' </summary>
    Private m_ConcBox2Flexure As wBDRS_AA_L_07_CBox2Flex
    Private m_ConcBox2FlexureRating As wBDRS_AA_L_07_CBox2FlexRt
    Private m_ConcBox2MinBarRating As wBDRS_AA_L_07_CBox2MinBarRt
    Private m_ConcBox2Shear As wBDRS_AA_L_07_CBox2Shear
    Private m_ConcBox2ShearRating As wBDRS_AA_L_07_CBox2ShearRt
    Private m_ConcBox2Stress As wBDRS_AA_L_07_CBox2Stress
    ''' <summary>
    ''' Six precast composite children, one for one with the ConcBox2 set: flexure, flexure rating,
    ''' MinBar rating, shear, shear rating and stress.
    ''' </summary>
    Private m_PrecastCompFlexure As wBDRS_AA_L_07_PCCompFlex
    Private m_PrecastCompFlexureRating As wBDRS_AA_L_07_PCCFlexRt
    Private m_PrecastCompMinBarRating As wBDRS_AA_L_07_PCCMinBarRt
    Private m_PrecastCompShear As wBDRS_AA_L_07_PCCompShear
    Private m_PrecastCompShearRating As wBDRS_AA_L_07_PCCShearRt
    Private m_PrecastCompStress As wBDRS_AA_L_07_PCCompStress
    Private m_SteelICompConstruct As wBDRS_AA_L_07_SICompConstr
    Private m_SteelICompConstructNonStgd As wBDRS_AA_L_07_SICompConstNS
    Private m_SteelICompService As wBDRS_AA_L_07_SICompServ
    Private m_SteelICompServiceRating As wBDRS_AA_L_07_SICompServRt
    Private m_SteelICompStrength As wBDRS_AA_L_07_SICompStr
    Private m_SteelICompStrengthRating As wBDRS_AA_L_07_SICompStrRt
    Private m_SteelINonCompServiceRating As wBDRS_AA_L_07_SINCompServRt
    Private m_SteelINonCompStrengthRating As wBDRS_AA_L_07_SINCompStrRt
    Private m_SteelUCompConstruct As wBDRS_AA_L_07_SUCompConstr
    Private m_SteelUCompConstructNonStgd As wBDRS_AA_L_07_SUCompConstNS
    Private m_SteelUCompService As wBDRS_AA_L_07_SUCompServ
    Private m_SteelUCompStrength As wBDRS_AA_L_07_SUCompStr

    Private ReadOnly Property ConcBoxFlexure() As cBDRS_AA_L_07_CBoxFlex Implements cBDRS_AASHTO_LRFD_2007.ConcBoxFlexure
        Get
            ' The getter only reads the field and returns it: it makes no call through ObjInner
            ' and builds no object. Being Private, it can be reached only by code that holds this
            ' object as a cBDRS_AASHTO_LRFD_2007, not as a wBDRS_AASHTO_LRFD_2007.
            Return m_ConcBoxFlexure
        End Get
    End Property

    ''' <summary>
    ''' Flexure and flexure rating are two distinct child objects. This class keeps no values of its
    ''' own, so whether a value set through one is seen through the other is decided by the inner
    ''' objects.
    ''' </summary>
    Private ReadOnly Property ConcBoxFlexureRating() As cBDRS_AA_L_07_CBoxFlexRt Implements cBDRS_AASHTO_LRFD_2007.ConcBoxFlexureRating
        Get
            Return m_ConcBoxFlexureRating
        End Get
    End Property

    Private ReadOnly Property ConcBoxMinBarRating() As cBDRS_AA_L_07_CBoxMinBarRt Implements cBDRS_AASHTO_LRFD_2007.ConcBoxMinBarRating
        Get
            Return m_ConcBoxMinBarRating
        End Get
    End Property

    ''' <summary>
    ''' ConcBoxPrincipal has no ConcBox2 twin in this class. Code that walks both box families
    ''' member by member has to treat this one as the odd one out.
    ''' </summary>
    Private ReadOnly Property ConcBoxPrincipal() As cBDRS_AA_L_07_CBoxPrin Implements cBDRS_AASHTO_LRFD_2007.ConcBoxPrincipal
        Get
            Return m_ConcBoxPrincipal
        End Get
    End Property

    Private ReadOnly Property ConcBoxShear() As cBDRS_AA_L_07_CBoxShear Implements cBDRS_AASHTO_LRFD_2007.ConcBoxShear
        Get
            Return m_ConcBoxShear
        End Get
    End Property

    Private ReadOnly Property ConcBoxShearRating() As cBDRS_AA_L_07_CBoxShearRt Implements cBDRS_AASHTO_LRFD_2007.ConcBoxShearRating
        Get
            Return m_ConcBoxShearRating
        End Get
    End Property

    Private ReadOnly Property ConcBoxStress() As cBDRS_AA_L_07_CBoxStress Implements cBDRS_AASHTO_LRFD_2007.ConcBoxStress
        Get
            Return m_ConcBoxStress
        End Get
    End Property

    ''' <summary>
    ''' ConcBox2Flexure returns a different wrapper object from ConcBoxFlexure, even though both
    ''' were built with the same channel name. Keep the two apart when reading back results.
    ''' </summary>
    Private ReadOnly Property ConcBox2Flexure() As cBDRS_AA_L_07_CBox2Flex Implements cBDRS_AASHTO_LRFD_2007.ConcBox2Flexure
        Get
            Return m_ConcBox2Flexure
        End Get
    End Property

    Private ReadOnly Property ConcBox2FlexureRating() As cBDRS_AA_L_07_CBox2FlexRt Implements cBDRS_AASHTO_LRFD_2007.ConcBox2FlexureRating
        Get
            Return m_ConcBox2FlexureRating
        End Get
    End Property

    Private ReadOnly Property ConcBox2MinBarRating() As cBDRS_AA_L_07_CBox2MinBarRt Implements cBDRS_AASHTO_LRFD_2007.ConcBox2MinBarRating
        Get
            Return m_ConcBox2MinBarRating
        End Get
    End Property

    Private ReadOnly Property ConcBox2Shear() As cBDRS_AA_L_07_CBox2Shear Implements cBDRS_AASHTO_LRFD_2007.ConcBox2Shear
        Get
            Return m_ConcBox2Shear
        End Get
    End Property

    Private ReadOnly Property ConcBox2ShearRating() As cBDRS_AA_L_07_CBox2ShearRt Implements cBDRS_AASHTO_LRFD_2007.ConcBox2ShearRating
        Get
            Return m_ConcBox2ShearRating
        End Get
    End Property

    Private ReadOnly Property ConcBox2Stress() As cBDRS_AA_L_07_CBox2Stress Implements cBDRS_AASHTO_LRFD_2007.ConcBox2Stress
        Get
            Return m_ConcBox2Stress
        End Get
    End Property

    ''' <summary>
    ''' This wrapper makes no local copy of CheckType: the caller's variable is handed to the inner
    ''' call as it stands. RequestName is not checked first, and the Integer status from the inner
    ''' call comes back unchanged.
    ''' </summary>
    Private Function GetCheckType(ByVal RequestName As String, ByRef CheckType As Integer) As Integer Implements cBDRS_AASHTO_LRFD_2007.GetCheckType
        Return ObjInner.GetCheckType(RequestName, CheckType)
    End Function

    ''' <summary>
    ''' Item is forwarded with no range test, and Value ends up holding whatever the inner call
    ''' leaves in it. wBDRS_AASHTO_STD_2002 has no such method, so code shared across groups cannot
    ''' count on this member.
    ''' </summary>
    Private Function GetLiveLoadDistrib(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AASHTO_LRFD_2007.GetLiveLoadDistrib
        Return ObjInner.GetLiveLoadDistrib(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' The precast properties follow the same pattern as the box ones. Each returns its field from
    ''' New without touching ObjInner.
    ''' </summary>
    Private ReadOnly Property PrecastCompFlexure() As cBDRS_AA_L_07_PCCompFlex Implements cBDRS_AASHTO_LRFD_2007.PrecastCompFlexure
        Get
            Return m_PrecastCompFlexure
        End Get
    End Property

    Private ReadOnly Property PrecastCompFlexureRating() As cBDRS_AA_L_07_PCCFlexRt Implements cBDRS_AASHTO_LRFD_2007.PrecastCompFlexureRating
        Get
            Return m_PrecastCompFlexureRating
        End Get
    End Property

    Private ReadOnly Property PrecastCompMinBarRating() As cBDRS_AA_L_07_PCCMinBarRt Implements cBDRS_AASHTO_LRFD_2007.PrecastCompMinBarRating
        Get
            Return m_PrecastCompMinBarRating
        End Get
    End Property

    Private ReadOnly Property PrecastCompShear() As cBDRS_AA_L_07_PCCompShear Implements cBDRS_AASHTO_LRFD_2007.PrecastCompShear
        Get
            Return m_PrecastCompShear
        End Get
    End Property

    Private ReadOnly Property PrecastCompShearRating() As cBDRS_AA_L_07_PCCShearRt Implements cBDRS_AASHTO_LRFD_2007.PrecastCompShearRating
        Get
            Return m_PrecastCompShearRating
        End Get
    End Property

    Private ReadOnly Property PrecastCompStress() As cBDRS_AA_L_07_PCCompStress Implements cBDRS_AASHTO_LRFD_2007.PrecastCompStress
        Get
            Return m_PrecastCompStress
        End Get
    End Property

    ''' <summary>
    ''' This class stores nothing, so writing a value here and reading it back through GetCheckType
    ''' with the same RequestName means two separate inner calls. Each call has its own status to
    ''' test.
    ''' </summary>
    Private Function SetCheckType(ByVal RequestName As String, ByVal CheckType As Integer) As Integer Implements cBDRS_AASHTO_LRFD_2007.SetCheckType
        Return ObjInner.SetCheckType(RequestName, CheckType)
    End Function

    ''' <summary>
    ''' Value is a ByVal Double, so the caller's variable cannot be changed by this call, whatever
    ''' the inner object does with its copy.
    ''' </summary>
    Private Function SetLiveLoadDistrib(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AASHTO_LRFD_2007.SetLiveLoadDistrib
        Return ObjInner.SetLiveLoadDistrib(RequestName, Item, Value)
    End Function

    Private ReadOnly Property SteelICompConstruct() As cBDRS_AA_L_07_SICompConstr Implements cBDRS_AASHTO_LRFD_2007.SteelICompConstruct
        Get
            Return m_SteelICompConstruct
        End Get
    End Property

    ''' <summary>
    ''' The NonStgd construct property returns a different child from SteelICompConstruct. A request
    ''' configured through one is not seen by this wrapper through the other.
    ''' </summary>
    Private ReadOnly Property SteelICompConstructNonStgd() As cBDRS_AA_L_07_SICompConstNS Implements cBDRS_AASHTO_LRFD_2007.SteelICompConstructNonStgd
        Get
            Return m_SteelICompConstructNonStgd
        End Get
    End Property

    Private ReadOnly Property SteelICompService() As cBDRS_AA_L_07_SICompServ Implements cBDRS_AASHTO_LRFD_2007.SteelICompService
        Get
            Return m_SteelICompService
        End Get
    End Property

    Private ReadOnly Property SteelICompServiceRating() As cBDRS_AA_L_07_SICompServRt Implements cBDRS_AASHTO_LRFD_2007.SteelICompServiceRating
        Get
            Return m_SteelICompServiceRating
        End Get
    End Property

    Private ReadOnly Property SteelICompStrength() As cBDRS_AA_L_07_SICompStr Implements cBDRS_AASHTO_LRFD_2007.SteelICompStrength
        Get
            Return m_SteelICompStrength
        End Get
    End Property

    Private ReadOnly Property SteelICompStrengthRating() As cBDRS_AA_L_07_SICompStrRt Implements cBDRS_AASHTO_LRFD_2007.SteelICompStrengthRating
        Get
            Return m_SteelICompStrengthRating
        End Get
    End Property

    Private ReadOnly Property SteelINonCompServiceRating() As cBDRS_AA_L_07_SINCompServRt Implements cBDRS_AASHTO_LRFD_2007.SteelINonCompServiceRating
        Get
            Return m_SteelINonCompServiceRating
        End Get
    End Property

    Private ReadOnly Property SteelINonCompStrengthRating() As cBDRS_AA_L_07_SINCompStrRt Implements cBDRS_AASHTO_LRFD_2007.SteelINonCompStrengthRating
        Get
            Return m_SteelINonCompStrengthRating
        End Get
    End Property

    ''' <summary>
    ''' The steel U properties close the list. Like all the others they return the field set in New
    ''' and make no inner call.
    ''' </summary>
    Private ReadOnly Property SteelUCompConstruct() As cBDRS_AA_L_07_SUCompConstr Implements cBDRS_AASHTO_LRFD_2007.SteelUCompConstruct
        Get
            Return m_SteelUCompConstruct
        End Get
    End Property

    Private ReadOnly Property SteelUCompConstructNonStgd() As cBDRS_AA_L_07_SUCompConstNS Implements cBDRS_AASHTO_LRFD_2007.SteelUCompConstructNonStgd
        Get
            Return m_SteelUCompConstructNonStgd
        End Get
    End Property

    Private ReadOnly Property SteelUCompService() As cBDRS_AA_L_07_SUCompServ Implements cBDRS_AASHTO_LRFD_2007.SteelUCompService
        Get
            Return m_SteelUCompService
        End Get
    End Property

    Private ReadOnly Property SteelUCompStrength() As cBDRS_AA_L_07_SUCompStr Implements cBDRS_AASHTO_LRFD_2007.SteelUCompStrength
        Get
            Return m_SteelUCompStrength
        End Get
    End Property

    ''' <summary>
    ''' channelName is not checked here. The same string goes to MyBase.New and to each of the 31
    ''' children, so all 32 wrappers in this group agree on it.
    ''' </summary>
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
        ' Each assignment depends only on channelName and on no other child. Reordering these
        ' lines changes the order of creation but not which object ends up in which field.
        m_ConcBoxFlexure = New wBDRS_AA_L_07_CBoxFlex(channelName)
        m_ConcBoxFlexureRating = New wBDRS_AA_L_07_CBoxFlexRt(channelName)
        m_ConcBoxMinBarRating = New wBDRS_AA_L_07_CBoxMinBarRt(channelName)
        m_ConcBoxPrincipal = New wBDRS_AA_L_07_CBoxPrin(channelName)
        m_ConcBoxShear = New wBDRS_AA_L_07_CBoxShear(channelName)
        m_ConcBoxShearRating = New wBDRS_AA_L_07_CBoxShearRt(channelName)
        m_ConcBoxStress = New wBDRS_AA_L_07_CBoxStress(channelName)
        m_ConcBox2Flexure = New wBDRS_AA_L_07_CBox2Flex(channelName)
        m_ConcBox2FlexureRating = New wBDRS_AA_L_07_CBox2FlexRt(channelName)
        m_ConcBox2MinBarRating = New wBDRS_AA_L_07_CBox2MinBarRt(channelName)
        m_ConcBox2Shear = New wBDRS_AA_L_07_CBox2Shear(channelName)
        m_ConcBox2ShearRating = New wBDRS_AA_L_07_CBox2ShearRt(channelName)
        m_ConcBox2Stress = New wBDRS_AA_L_07_CBox2Stress(channelName)
        m_PrecastCompFlexure = New wBDRS_AA_L_07_PCCompFlex(channelName)
        m_PrecastCompFlexureRating = New wBDRS_AA_L_07_PCCFlexRt(channelName)
        m_PrecastCompMinBarRating = New wBDRS_AA_L_07_PCCMinBarRt(channelName)
        m_PrecastCompShear = New wBDRS_AA_L_07_PCCompShear(channelName)
        m_PrecastCompShearRating = New wBDRS_AA_L_07_PCCShearRt(channelName)
        m_PrecastCompStress = New wBDRS_AA_L_07_PCCompStress(channelName)
        m_SteelICompConstruct = New wBDRS_AA_L_07_SICompConstr(channelName)
        m_SteelICompConstructNonStgd = New wBDRS_AA_L_07_SICompConstNS(channelName)
        m_SteelICompService = New wBDRS_AA_L_07_SICompServ(channelName)
        m_SteelICompServiceRating = New wBDRS_AA_L_07_SICompServRt(channelName)
        m_SteelICompStrength = New wBDRS_AA_L_07_SICompStr(channelName)
        m_SteelICompStrengthRating = New wBDRS_AA_L_07_SICompStrRt(channelName)
        m_SteelINonCompServiceRating = New wBDRS_AA_L_07_SINCompServRt(channelName)
        m_SteelINonCompStrengthRating = New wBDRS_AA_L_07_SINCompStrRt(channelName)
        m_SteelUCompConstruct = New wBDRS_AA_L_07_SUCompConstr(channelName)
        m_SteelUCompConstructNonStgd = New wBDRS_AA_L_07_SUCompConstNS(channelName)
        m_SteelUCompService = New wBDRS_AA_L_07_SUCompServ(channelName)
        m_SteelUCompStrength = New wBDRS_AA_L_07_SUCompStr(channelName)
    End Sub
End Class


''' <summary>
''' AASHTO STD 2002 check group. Like the JTG group it has check type only, with no live load
''' distribution calls.
''' </summary>
Friend Class wBDRS_AASHTO_STD_2002
    Inherits cWrapper(Of cBDRS_AASHTO_STD_2002)
    Implements cBDRS_AASHTO_STD_2002

    ''' <summary>
    ''' Four children only, all in one box family. There are no rating, ConcBox2 or steel fields, so
    ''' a caller porting code from the LRFD 2007 group finds most properties absent here.
    ''' </summary>
    Private m_ConcBoxFlexure As wBDRS_AA_S_02_CBoxFlex
    Private m_ConcBoxPrincipal As wBDRS_AA_S_02_CBoxPrin
    Private m_ConcBoxShear As wBDRS_AA_S_02_CBoxShear
    Private m_ConcBoxStress As wBDRS_AA_S_02_CBoxStress

    ''' <summary>
    ''' ConcBoxFlexure returns the wBDRS_AA_S_02_CBoxFlex child, which offers capacity calls only.
    ''' </summary>
    Private ReadOnly Property ConcBoxFlexure() As cBDRS_AA_S_02_CBoxFlex Implements cBDRS_AASHTO_STD_2002.ConcBoxFlexure
        Get
            Return m_ConcBoxFlexure
        End Get
    End Property

    ''' <summary>
    ''' The principal child takes demand calls addressed by DemandName as well as capacity calls. A
    ''' caller needs a request name and a demand name to reach its demand values.
    ''' </summary>
    Private ReadOnly Property ConcBoxPrincipal() As cBDRS_AA_S_02_CBoxPrin Implements cBDRS_AASHTO_STD_2002.ConcBoxPrincipal
        Get
            Return m_ConcBoxPrincipal
        End Get
    End Property

    ''' <summary>
    ''' The shear child is the only one in this group that has string capacity calls next to the
    ''' numeric ones.
    ''' </summary>
    Private ReadOnly Property ConcBoxShear() As cBDRS_AA_S_02_CBoxShear Implements cBDRS_AASHTO_STD_2002.ConcBoxShear
        Get
            Return m_ConcBoxShear
        End Get
    End Property

    ''' <summary>
    ''' The stress child exposes the same four calls as the principal child, with capacity and
    ''' demand in numeric form only.
    ''' </summary>
    Private ReadOnly Property ConcBoxStress() As cBDRS_AA_S_02_CBoxStress Implements cBDRS_AASHTO_STD_2002.ConcBoxStress
        Get
            Return m_ConcBoxStress
        End Get
    End Property

    ''' <summary>
    ''' CheckType is handed to the inner call as the caller's own variable, and the status is
    ''' returned as is.
    ''' </summary>
    Private Function GetCheckType(ByVal RequestName As String, ByRef CheckType As Integer) As Integer Implements cBDRS_AASHTO_STD_2002.GetCheckType
        Return ObjInner.GetCheckType(RequestName, CheckType)
    End Function

    ''' <summary>
    ''' GetCheckType and SetCheckType are the only group-level calls on this class. Everything else
    ''' goes through one of the four children.
    ''' </summary>
    Private Function SetCheckType(ByVal RequestName As String, ByVal CheckType As Integer) As Integer Implements cBDRS_AASHTO_STD_2002.SetCheckType
        Return ObjInner.SetCheckType(RequestName, CheckType)
    End Function

    ''' <summary>
    ''' The base is set up first, then the four children in field order, each bound to this object's
    ''' channelName.
    ''' </summary>
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
        m_ConcBoxFlexure = New wBDRS_AA_S_02_CBoxFlex(channelName)
        m_ConcBoxPrincipal = New wBDRS_AA_S_02_CBoxPrin(channelName)
        m_ConcBoxShear = New wBDRS_AA_S_02_CBoxShear(channelName)
        m_ConcBoxStress = New wBDRS_AA_S_02_CBoxStress(channelName)
    End Sub
End Class


''' <summary>
''' CAN/CSA S6-06 check group. Its children mix the CANCSAS606, CSAS606 and CANCSA_S6_06 wrapper
''' types because the interface declares its properties with those interfaces.
''' </summary>
Friend Class wBDRS_CAN_CSA_S6_06
    Inherits cWrapper(Of cBDRS_CAN_CSA_S6_06)
    Implements cBDRS_CAN_CSA_S6_06

    Private m_SteelICompConstruct As wBDRS_CSAS606_SICompCnstr
    Private m_SteelICompConstructNonStgd As wBDRS_CSAS606_SICompCnstNS
    Private m_SteelICompService As wBDRS_CSAS606_SICompServ
    Private m_SteelICompStrength As wBDRS_CSAS606_SICompStr
    ''' <summary>
    ''' The Shr and Str suffixes on the precast and box types belong to the shear and stress
    ''' members, as the property bindings further down show.
    ''' </summary>
    Private m_PrecastCompFlexure As wBDRS_CANCSAS606_PCCompFlex
    Private m_PrecastCompShear As wBDRS_CANCSAS606_PCCompShr
    Private m_PrecastCompStress As wBDRS_CANCSAS606_PCCompStr
    Private m_ConcBoxFlexure As wBDRS_CANCSAS606_CBoxFlex
    Private m_ConcBoxShear As wBDRS_CANCSAS606_CBoxShr
    Private m_ConcBoxStress As wBDRS_CANCSAS606_CBoxStr
    Private m_ConcBox2Flexure As wBDRS_CANCSAS606_CBox2Flex
    Private m_ConcBox2Shear As wBDRS_CANCSAS606_CBox2Shr
    Private m_ConcBox2Stress As wBDRS_CANCSAS606_CBox2Str
    ''' <summary>
    ''' No field in this group is a rating check. All 17 children cover construct, service,
    ''' strength, flexure, shear or stress.
    ''' </summary>
    Private m_SteelUCompConstruct As wBDRS_CANCSA_S6_06_SteelUCompConstructibility
    Private m_SteelUCompConstructNonStgd As wBDRS_CANCSA_S6_06_SteelUCompConstructibilityNonStgd
    Private m_SteelUCompService As wBDRS_CANCSA_S6_06_SteelUCompService
    Private m_SteelUCompStrength As wBDRS_CANCSA_S6_06_SteelUCompStrength

    ''' <summary>
    ''' Same pass-through as the other groups: no check on RequestName, the caller's CheckType is
    ''' handed on directly, and the status is unchanged.
    ''' </summary>
    Private Function GetCheckType(ByVal RequestName As String, ByRef CheckType As Integer) As Integer Implements cBDRS_CAN_CSA_S6_06.GetCheckType
        Return ObjInner.GetCheckType(RequestName, CheckType)
    End Function

    ''' <summary>
    ''' This group has live load distribution calls, as LRFD 2007, Eurocode, IRC2011 and SNiP do,
    ''' but AASHTO STD 2002 and JTG do not.
    ''' </summary>
    Private Function GetLiveLoadDistrib(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CAN_CSA_S6_06.GetLiveLoadDistrib
        Return ObjInner.GetLiveLoadDistrib(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' CheckType is ByVal here, so only the inner object can act on it. This wrapper neither keeps
    ''' nor compares the value.
    ''' </summary>
    Private Function SetCheckType(ByVal RequestName As String, ByVal CheckType As Integer) As Integer Implements cBDRS_CAN_CSA_S6_06.SetCheckType
        Return ObjInner.SetCheckType(RequestName, CheckType)
    End Function

    ''' <summary>
    ''' Item and Value go through without range checks or rounding. The status code is the only sign
    ''' of a rejected write.
    ''' </summary>
    Private Function SetLiveLoadDistrib(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_CAN_CSA_S6_06.SetLiveLoadDistrib
        Return ObjInner.SetLiveLoadDistrib(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' The property is typed with the CSAS606 interface, not a CAN_CSA_S6_06 one. A caller receives
    ''' that interface.
    ''' </summary>
    Private ReadOnly Property SteelICompConstruct() As cBDRS_CSAS606_SICompCnstr Implements cBDRS_CAN_CSA_S6_06.SteelICompConstruct
        Get
            Return m_SteelICompConstruct
        End Get
    End Property

    Private ReadOnly Property SteelICompConstructNonStgd() As cBDRS_CSAS606_SICompCnstNS Implements cBDRS_CAN_CSA_S6_06.SteelICompConstructNonStgd
        Get
            Return m_SteelICompConstructNonStgd
        End Get
    End Property

    Private ReadOnly Property SteelICompService() As cBDRS_CSAS606_SICompServ Implements cBDRS_CAN_CSA_S6_06.SteelICompService
        Get
            Return m_SteelICompService
        End Get
    End Property

    Private ReadOnly Property SteelICompStrength() As cBDRS_CSAS606_SICompStr Implements cBDRS_CAN_CSA_S6_06.SteelICompStrength
        Get
            Return m_SteelICompStrength
        End Get
    End Property

    ''' <summary>
    ''' The precast properties return CANCSAS606-typed children, the naming family shared with both
    ''' box sets.
    ''' </summary>
    Private ReadOnly Property PrecastCompFlexure() As cBDRS_CANCSAS606_PCCompFlex Implements cBDRS_CAN_CSA_S6_06.PrecastCompFlexure
        Get
            Return m_PrecastCompFlexure
        End Get
    End Property

    Private ReadOnly Property PrecastCompShear() As cBDRS_CANCSAS606_PCCompShr Implements cBDRS_CAN_CSA_S6_06.PrecastCompShear
        Get
            Return m_PrecastCompShear
        End Get
    End Property

    Private ReadOnly Property PrecastCompStress() As cBDRS_CANCSAS606_PCCompStr Implements cBDRS_CAN_CSA_S6_06.PrecastCompStress
        Get
            Return m_PrecastCompStress
        End Get
    End Property

    Private ReadOnly Property ConcBoxFlexure() As cBDRS_CANCSAS606_CBoxFlex Implements cBDRS_CAN_CSA_S6_06.ConcBoxFlexure
        Get
            Return m_ConcBoxFlexure
        End Get
    End Property

    Private ReadOnly Property ConcBoxShear() As cBDRS_CANCSAS606_CBoxShr Implements cBDRS_CAN_CSA_S6_06.ConcBoxShear
        Get
            Return m_ConcBoxShear
        End Get
    End Property

    Private ReadOnly Property ConcBoxStress() As cBDRS_CANCSAS606_CBoxStr Implements cBDRS_CAN_CSA_S6_06.ConcBoxStress
        Get
            Return m_ConcBoxStress
        End Get
    End Property

    Private ReadOnly Property ConcBox2Flexure() As cBDRS_CANCSAS606_CBox2Flex Implements cBDRS_CAN_CSA_S6_06.ConcBox2Flexure
        Get
            Return m_ConcBox2Flexure
        End Get
    End Property

    Private ReadOnly Property ConcBox2Shear() As cBDRS_CANCSAS606_CBox2Shr Implements cBDRS_CAN_CSA_S6_06.ConcBox2Shear
        Get
            Return m_ConcBox2Shear
        End Get
    End Property

    Private ReadOnly Property ConcBox2Stress() As cBDRS_CANCSAS606_CBox2Str Implements cBDRS_CAN_CSA_S6_06.ConcBox2Stress
        Get
            Return m_ConcBox2Stress
        End Get
    End Property

    ''' <summary>
    ''' The steel U properties return the long CANCSA_S6_06 types. The construct and NonStgd members
    ''' are two separate children.
    ''' </summary>
    Private ReadOnly Property SteelUCompConstruct() As cBDRS_CANCSA_S6_06_SteelUCompConstructibility Implements cBDRS_CAN_CSA_S6_06.SteelUCompConstruct
        Get
            Return m_SteelUCompConstruct
        End Get
    End Property

    Private ReadOnly Property SteelUCompConstructNonStgd() As cBDRS_CANCSA_S6_06_SteelUCompConstructibilityNonStgd Implements cBDRS_CAN_CSA_S6_06.SteelUCompConstructNonStgd
        Get
            Return m_SteelUCompConstructNonStgd
        End Get
    End Property

    Private ReadOnly Property SteelUCompService() As cBDRS_CANCSA_S6_06_SteelUCompService Implements cBDRS_CAN_CSA_S6_06.SteelUCompService
        Get
            Return m_SteelUCompService
        End Get
    End Property

    Private ReadOnly Property SteelUCompStrength() As cBDRS_CANCSA_S6_06_SteelUCompStrength Implements cBDRS_CAN_CSA_S6_06.SteelUCompStrength
        Get
            Return m_SteelUCompStrength
        End Get
    End Property

    ''' <summary>
    ''' Seventeen children are built here after the base, each with this object's channelName.
    ''' </summary>
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
        ' Creation follows field order: steel I, precast, both box families, then steel U. No
        ' child receives another child or this object, only the channel name.
        m_SteelICompConstruct = New wBDRS_CSAS606_SICompCnstr(channelName)
        m_SteelICompConstructNonStgd = New wBDRS_CSAS606_SICompCnstNS(channelName)
        m_SteelICompService = New wBDRS_CSAS606_SICompServ(channelName)
        m_SteelICompStrength = New wBDRS_CSAS606_SICompStr(channelName)
        m_PrecastCompFlexure = New wBDRS_CANCSAS606_PCCompFlex(channelName)
        m_PrecastCompShear = New wBDRS_CANCSAS606_PCCompShr(channelName)
        m_PrecastCompStress = New wBDRS_CANCSAS606_PCCompStr(channelName)
        m_ConcBoxFlexure = New wBDRS_CANCSAS606_CBoxFlex(channelName)
        m_ConcBoxShear = New wBDRS_CANCSAS606_CBoxShr(channelName)
        m_ConcBoxStress = New wBDRS_CANCSAS606_CBoxStr(channelName)
        m_ConcBox2Flexure = New wBDRS_CANCSAS606_CBox2Flex(channelName)
        m_ConcBox2Shear = New wBDRS_CANCSAS606_CBox2Shr(channelName)
        m_ConcBox2Stress = New wBDRS_CANCSAS606_CBox2Str(channelName)
        m_SteelUCompConstruct = New wBDRS_CANCSA_S6_06_SteelUCompConstructibility(channelName)
        m_SteelUCompConstructNonStgd = New wBDRS_CANCSA_S6_06_SteelUCompConstructibilityNonStgd(channelName)
        m_SteelUCompService = New wBDRS_CANCSA_S6_06_SteelUCompService(channelName)
        m_SteelUCompStrength = New wBDRS_CANCSA_S6_06_SteelUCompStrength(channelName)
    End Sub
End Class


''' <summary>
''' Eurocode check group, with check type, live load distribution and one child per property.
''' </summary>
Friend Class wBDRS_EUROCODE
    Inherits cWrapper(Of cBDRS_EUROCODE)
    Implements cBDRS_EUROCODE

    ''' <summary>
    ''' Nineteen children. Both steel families gain a Rebar member that the LRFD 2007 and CAN/CSA
    ''' groups lack.
    ''' </summary>
    Private m_SteelICompConstruct As wBDRS_EUROCODE_SICmpCnstr
    Private m_SteelICompConstructNonStgd As wBDRS_EUROCODE_SICmpCnstNS
    Private m_SteelICompRebar As wBDRS_EUROCODE_SICompSrvRb
    Private m_SteelICompService As wBDRS_EUROCODE_SICompServ
    ''' <summary>
    ''' SteelICompStrength is stored in the SICompUlt wrapper type. Searching for a type named after
    ''' the Strength member will not find it.
    ''' </summary>
    Private m_SteelICompStrength As wBDRS_EUROCODE_SICompUlt
    Private m_PrecastCompFlexure As wBDRS_EUROCODE_PCCompFlex
    Private m_PrecastCompShear As wBDRS_EUROCODE_PCCompShr
    Private m_PrecastCompStress As wBDRS_EUROCODE_PCCompStr
    Private m_ConcBoxFlexure As wBDRS_EUROCODE_CBoxFlex
    Private m_ConcBoxShear As wBDRS_EUROCODE_CBoxShr
    Private m_ConcBoxStress As wBDRS_EUROCODE_CBoxStr
    Private m_ConcBox2Flexure As wBDRS_EUROCODE_CBox2Flex
    Private m_ConcBox2Shear As wBDRS_EUROCODE_CBox2Shr
    Private m_ConcBox2Stress As wBDRS_EUROCODE_CBox2Str
    Private m_SteelUCompConstruct As wBDRS_EUROCODE_SteelUCompConstructibility
    Private m_SteelUCompConstructNonStgd As wBDRS_EUROCODE_SteelUCompConstructibilityNonStgd
    ''' <summary>
    ''' The steel U rebar child is the SteelUCompServiceRebar type, and the steel U strength child a
    ''' few fields below is SteelUCompUltimate. The member names do not match the type names.
    ''' </summary>
    Private m_SteelUCompRebar As wBDRS_EUROCODE_SteelUCompServiceRebar
    Private m_SteelUCompService As wBDRS_EUROCODE_SteelUCompService
    Private m_SteelUCompStrength As wBDRS_EUROCODE_SteelUCompUltimate

    ''' <summary>
    ''' The status and the caller's CheckType variable are handed through as they are. Nothing is
    ''' cached between calls.
    ''' </summary>
    Private Function GetCheckType(ByVal RequestName As String, ByRef CheckType As Integer) As Integer Implements cBDRS_EUROCODE.GetCheckType
        Return ObjInner.GetCheckType(RequestName, CheckType)
    End Function

    ''' <summary>
    ''' Item is not range-checked, and Value holds whatever the inner call leaves in it.
    ''' </summary>
    Private Function GetLiveLoadDistrib(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_EUROCODE.GetLiveLoadDistrib
        Return ObjInner.GetLiveLoadDistrib(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' SetCheckType forwards both arguments unchanged. Any rule about which check types a request
    ''' accepts belongs to the inner object.
    ''' </summary>
    Private Function SetCheckType(ByVal RequestName As String, ByVal CheckType As Integer) As Integer Implements cBDRS_EUROCODE.SetCheckType
        Return ObjInner.SetCheckType(RequestName, CheckType)
    End Function

    ''' <summary>
    ''' Value is passed by value and forwarded as given, including zero or negative numbers.
    ''' </summary>
    Private Function SetLiveLoadDistrib(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_EUROCODE.SetLiveLoadDistrib
        Return ObjInner.SetLiveLoadDistrib(RequestName, Item, Value)
    End Function

    Private ReadOnly Property SteelICompConstruct() As cBDRS_EUROCODE_SICmpCnstr Implements cBDRS_EUROCODE.SteelICompConstruct
        Get
            Return m_SteelICompConstruct
        End Get
    End Property

    Private ReadOnly Property SteelICompConstructNonStgd() As cBDRS_EUROCODE_SICmpCnstNS Implements cBDRS_EUROCODE.SteelICompConstructNonStgd
        Get
            Return m_SteelICompConstructNonStgd
        End Get
    End Property

    ''' <summary>
    ''' SteelICompRebar hands back the SICompSrvRb child through the cBDRS_EUROCODE_SICompSrvRb
    ''' interface.
    ''' </summary>
    Private ReadOnly Property SteelICompRebar() As cBDRS_EUROCODE_SICompSrvRb Implements cBDRS_EUROCODE.SteelICompRebar
        Get
            Return m_SteelICompRebar
        End Get
    End Property

    Private ReadOnly Property SteelICompService() As cBDRS_EUROCODE_SICompServ Implements cBDRS_EUROCODE.SteelICompService
        Get
            Return m_SteelICompService
        End Get
    End Property

    ''' <summary>
    ''' The interface member is named Strength, but the object returned is the SICompUlt child.
    ''' </summary>
    Private ReadOnly Property SteelICompStrength() As cBDRS_EUROCODE_SICompUlt Implements cBDRS_EUROCODE.SteelICompStrength
        Get
            Return m_SteelICompStrength
        End Get
    End Property

    Private ReadOnly Property PrecastCompFlexure() As cBDRS_EUROCODE_PCCompFlex Implements cBDRS_EUROCODE.PrecastCompFlexure
        Get
            Return m_PrecastCompFlexure
        End Get
    End Property

    Private ReadOnly Property PrecastCompShear() As cBDRS_EUROCODE_PCCompShr Implements cBDRS_EUROCODE.PrecastCompShear
        Get
            Return m_PrecastCompShear
        End Get
    End Property

    Private ReadOnly Property PrecastCompStress() As cBDRS_EUROCODE_PCCompStr Implements cBDRS_EUROCODE.PrecastCompStress
        Get
            Return m_PrecastCompStress
        End Get
    End Property

    Private ReadOnly Property ConcBoxFlexure() As cBDRS_EUROCODE_CBoxFlex Implements cBDRS_EUROCODE.ConcBoxFlexure
        Get
            Return m_ConcBoxFlexure
        End Get
    End Property

    Private ReadOnly Property ConcBoxShear() As cBDRS_EUROCODE_CBoxShr Implements cBDRS_EUROCODE.ConcBoxShear
        Get
            Return m_ConcBoxShear
        End Get
    End Property

    Private ReadOnly Property ConcBoxStress() As cBDRS_EUROCODE_CBoxStr Implements cBDRS_EUROCODE.ConcBoxStress
        Get
            Return m_ConcBoxStress
        End Get
    End Property

    Private ReadOnly Property ConcBox2Flexure() As cBDRS_EUROCODE_CBox2Flex Implements cBDRS_EUROCODE.ConcBox2Flexure
        Get
            Return m_ConcBox2Flexure
        End Get
    End Property

    Private ReadOnly Property ConcBox2Shear() As cBDRS_EUROCODE_CBox2Shr Implements cBDRS_EUROCODE.ConcBox2Shear
        Get
            Return m_ConcBox2Shear
        End Get
    End Property

    Private ReadOnly Property ConcBox2Stress() As cBDRS_EUROCODE_CBox2Str Implements cBDRS_EUROCODE.ConcBox2Stress
        Get
            Return m_ConcBox2Stress
        End Get
    End Property

    Private ReadOnly Property SteelUCompConstruct() As cBDRS_EUROCODE_SteelUCompConstructibility Implements cBDRS_EUROCODE.SteelUCompConstruct
        Get
            Return m_SteelUCompConstruct
        End Get
    End Property

    Private ReadOnly Property SteelUCompConstructNonStgd() As cBDRS_EUROCODE_SteelUCompConstructibilityNonStgd Implements cBDRS_EUROCODE.SteelUCompConstructNonStgd
        Get
            Return m_SteelUCompConstructNonStgd
        End Get
    End Property

    ''' <summary>
    ''' SteelUCompRebar returns the SteelUCompServiceRebar child, the steel U counterpart of
    ''' SteelICompRebar.
    ''' </summary>
    Private ReadOnly Property SteelUCompRebar() As cBDRS_EUROCODE_SteelUCompServiceRebar Implements cBDRS_EUROCODE.SteelUCompRebar
        Get
            Return m_SteelUCompRebar
        End Get
    End Property

    Private ReadOnly Property SteelUCompService() As cBDRS_EUROCODE_SteelUCompService Implements cBDRS_EUROCODE.SteelUCompService
        Get
            Return m_SteelUCompService
        End Get
    End Property

    Private ReadOnly Property SteelUCompStrength() As cBDRS_EUROCODE_SteelUCompUltimate Implements cBDRS_EUROCODE.SteelUCompStrength
        Get
            Return m_SteelUCompStrength
        End Get
    End Property

    ''' <summary>
    ''' The base is set up first, then all 19 children in field order, each given this object's
    ''' channelName.
    ''' </summary>
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
        m_SteelICompConstruct = New wBDRS_EUROCODE_SICmpCnstr(channelName)
        m_SteelICompConstructNonStgd = New wBDRS_EUROCODE_SICmpCnstNS(channelName)
        ' The rebar child is created between the construct and service children, as in the field
        ' list. No assignment depends on an earlier one.
        m_SteelICompRebar = New wBDRS_EUROCODE_SICompSrvRb(channelName)
        m_SteelICompService = New wBDRS_EUROCODE_SICompServ(channelName)
        m_SteelICompStrength = New wBDRS_EUROCODE_SICompUlt(channelName)
        m_PrecastCompFlexure = New wBDRS_EUROCODE_PCCompFlex(channelName)
        m_PrecastCompShear = New wBDRS_EUROCODE_PCCompShr(channelName)
        m_PrecastCompStress = New wBDRS_EUROCODE_PCCompStr(channelName)
        m_ConcBoxFlexure = New wBDRS_EUROCODE_CBoxFlex(channelName)
        m_ConcBoxShear = New wBDRS_EUROCODE_CBoxShr(channelName)
        m_ConcBoxStress = New wBDRS_EUROCODE_CBoxStr(channelName)
        m_ConcBox2Flexure = New wBDRS_EUROCODE_CBox2Flex(channelName)
        m_ConcBox2Shear = New wBDRS_EUROCODE_CBox2Shr(channelName)
        m_ConcBox2Stress = New wBDRS_EUROCODE_CBox2Str(channelName)
        m_SteelUCompConstruct = New wBDRS_EUROCODE_SteelUCompConstructibility(channelName)
        m_SteelUCompConstructNonStgd = New wBDRS_EUROCODE_SteelUCompConstructibilityNonStgd(channelName)
        m_SteelUCompRebar = New wBDRS_EUROCODE_SteelUCompServiceRebar(channelName)
        m_SteelUCompService = New wBDRS_EUROCODE_SteelUCompService(channelName)
        m_SteelUCompStrength = New wBDRS_EUROCODE_SteelUCompUltimate(channelName)
    End Sub
End Class


Friend Class wBDRS_IRC2011
    Inherits cWrapper(Of cBDRS_IRC2011)
    Implements cBDRS_IRC2011

    ''' <summary>
    ''' The nine IRC2011-typed fields cover ConcBox, ConcBox2 and precast composite, each with
    ''' flexure, shear and stress. Like the CAN/CSA group, there are no rating members.
    ''' </summary>
    Private m_ConcBoxFlexure As wBDRS_IRC2011_CBoxFlex
    Private m_ConcBoxShear As wBDRS_IRC2011_CBoxShr
    Private m_ConcBoxStress As wBDRS_IRC2011_CBoxStr
    Private m_ConcBox2Flexure As wBDRS_IRC2011_CBox2Flex
    Private m_ConcBox2Shear As wBDRS_IRC2011_CBox2Shr
    Private m_ConcBox2Stress As wBDRS_IRC2011_CBox2Str
    Private m_PrecastCompFlexure As wBDRS_IRC2011_PCCompFlex
    Private m_PrecastCompShear As wBDRS_IRC2011_PCCompShr
    Private m_PrecastCompStress As wBDRS_IRC2011_PCCompStr
    ''' <summary>
    ''' The steel girder checks use the IRC2010 wrapper types because the interface declares these
    ''' properties with the IRC2010 interfaces. Changing a field type here alone breaks the match
    ''' with the property that returns it.
    ''' </summary>
    Private m_SteelICompConstruct As wBDRS_IRC2010_SteelICompConstructibility
    Private m_SteelICompConstructNonStgd As wBDRS_IRC2010_SteelICompConstructibilityNonStgd
    Private m_SteelICompRebar As wBDRS_IRC2010_SteelICompRebar
    Private m_SteelICompService As wBDRS_IRC2010_SteelICompService
    Private m_SteelICompStrength As wBDRS_IRC2010_SteelICompStrength
    Private m_SteelUCompConstruct As wBDRS_IRC2010_SteelUCompConstructibility
    Private m_SteelUCompConstructNonStgd As wBDRS_IRC2010_SteelUCompConstructibilityNonStgd
    Private m_SteelUCompRebar As wBDRS_IRC2010_SteelUCompRebar
    Private m_SteelUCompService As wBDRS_IRC2010_SteelUCompService
    Private m_SteelUCompStrength As wBDRS_IRC2010_SteelUCompStrength

    ''' <summary>
    ''' Being Private does not hide this from callers: Implements binds it to the interface member,
    ''' and that is the only way in.
    ''' </summary>
    Private ReadOnly Property ConcBoxFlexure() As cBDRS_IRC2011_CBoxFlex Implements cBDRS_IRC2011.ConcBoxFlexure
        Get
            Return m_ConcBoxFlexure
        End Get
    End Property

    ''' <summary>
    ''' ConcBoxShear returns its field unchanged. Only the first box family's shear goes through
    ''' this member; ConcBox2Shear is a separate child.
    ''' </summary>
    Private ReadOnly Property ConcBoxShear() As cBDRS_IRC2011_CBoxShr Implements cBDRS_IRC2011.ConcBoxShear
        Get
            Return m_ConcBoxShear
        End Get
    End Property

    Private ReadOnly Property ConcBoxStress() As cBDRS_IRC2011_CBoxStr Implements cBDRS_IRC2011.ConcBoxStress
        Get
            Return m_ConcBoxStress
        End Get
    End Property

    Private ReadOnly Property ConcBox2Flexure() As cBDRS_IRC2011_CBox2Flex Implements cBDRS_IRC2011.ConcBox2Flexure
        Get
            Return m_ConcBox2Flexure
        End Get
    End Property

    Private ReadOnly Property ConcBox2Shear() As cBDRS_IRC2011_CBox2Shr Implements cBDRS_IRC2011.ConcBox2Shear
        Get
            Return m_ConcBox2Shear
        End Get
    End Property

    Private ReadOnly Property ConcBox2Stress() As cBDRS_IRC2011_CBox2Str Implements cBDRS_IRC2011.ConcBox2Stress
        Get
            Return m_ConcBox2Stress
        End Get
    End Property

    ''' <summary>
    ''' The status from the inner object is returned unchanged. This wrapper reads neither the
    ''' status nor CheckType, so a caller must test the status before trusting the value written
    ''' back.
    ''' </summary>
    Private Function GetCheckType(ByVal RequestName As String, ByRef CheckType As Integer) As Integer Implements cBDRS_IRC2011.GetCheckType
        Return ObjInner.GetCheckType(RequestName, CheckType)
    End Function

    ''' <summary>
    ''' Item is forwarded with no range check. Whatever limits exist are applied by the inner
    ''' object, and its status code is the only sign of a bad index.
    ''' </summary>
    Private Function GetLiveLoadDistrib(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_IRC2011.GetLiveLoadDistrib
        Return ObjInner.GetLiveLoadDistrib(RequestName, Item, Value)
    End Function

    Private ReadOnly Property PrecastCompFlexure() As cBDRS_IRC2011_PCCompFlex Implements cBDRS_IRC2011.PrecastCompFlexure
        Get
            Return m_PrecastCompFlexure
        End Get
    End Property

    Private ReadOnly Property PrecastCompShear() As cBDRS_IRC2011_PCCompShr Implements cBDRS_IRC2011.PrecastCompShear
        Get
            Return m_PrecastCompShear
        End Get
    End Property

    Private ReadOnly Property PrecastCompStress() As cBDRS_IRC2011_PCCompStr Implements cBDRS_IRC2011.PrecastCompStress
        Get
            Return m_PrecastCompStress
        End Get
    End Property

    ''' <summary>
    ''' Same pass-through contract as GetCheckType: no check on RequestName or CheckType here, and
    ''' an empty or unknown name is reported only through the returned status.
    ''' </summary>
    Private Function SetCheckType(ByVal RequestName As String, ByVal CheckType As Integer) As Integer Implements cBDRS_IRC2011.SetCheckType
        Return ObjInner.SetCheckType(RequestName, CheckType)
    End Function

    ''' <summary>
    ''' Value goes through as given, including zero or negative numbers. Nothing is clamped or
    ''' rounded here.
    ''' </summary>
    Private Function SetLiveLoadDistrib(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_IRC2011.SetLiveLoadDistrib
        Return ObjInner.SetLiveLoadDistrib(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' A caller reading SteelICompConstruct through cBDRS_IRC2011 receives a
    ''' cBDRS_IRC2010_SteelICompConstructibility. Code written against that IRC2010 interface
    ''' accepts the object unchanged.
    ''' </summary>
    Private ReadOnly Property SteelICompConstruct() As cBDRS_IRC2010_SteelICompConstructibility Implements cBDRS_IRC2011.SteelICompConstruct
        Get
            Return m_SteelICompConstruct
        End Get
    End Property

    Private ReadOnly Property SteelICompConstructNonStgd() As cBDRS_IRC2010_SteelICompConstructibilityNonStgd Implements cBDRS_IRC2011.SteelICompConstructNonStgd
        Get
            Return m_SteelICompConstructNonStgd
        End Get
    End Property

    ''' <summary>
    ''' SteelICompRebar returns the IRC2010 rebar child. IRC2011 has no rebar type of its own among
    ''' these fields.
    ''' </summary>
    Private ReadOnly Property SteelICompRebar() As cBDRS_IRC2010_SteelICompRebar Implements cBDRS_IRC2011.SteelICompRebar
        Get
            Return m_SteelICompRebar
        End Get
    End Property

    Private ReadOnly Property SteelICompService() As cBDRS_IRC2010_SteelICompService Implements cBDRS_IRC2011.SteelICompService
        Get
            Return m_SteelICompService
        End Get
    End Property

    Private ReadOnly Property SteelICompStrength() As cBDRS_IRC2010_SteelICompStrength Implements cBDRS_IRC2011.SteelICompStrength
        Get
            Return m_SteelICompStrength
        End Get
    End Property

    Private ReadOnly Property SteelUCompConstruct() As cBDRS_IRC2010_SteelUCompConstructibility Implements cBDRS_IRC2011.SteelUCompConstruct
        Get
            Return m_SteelUCompConstruct
        End Get
    End Property

    Private ReadOnly Property SteelUCompConstructNonStgd() As cBDRS_IRC2010_SteelUCompConstructibilityNonStgd Implements cBDRS_IRC2011.SteelUCompConstructNonStgd
        Get
            Return m_SteelUCompConstructNonStgd
        End Get
    End Property

    Private ReadOnly Property SteelUCompRebar() As cBDRS_IRC2010_SteelUCompRebar Implements cBDRS_IRC2011.SteelUCompRebar
        Get
            Return m_SteelUCompRebar
        End Get
    End Property

    Private ReadOnly Property SteelUCompService() As cBDRS_IRC2010_SteelUCompService Implements cBDRS_IRC2011.SteelUCompService
        Get
            Return m_SteelUCompService
        End Get
    End Property

    Private ReadOnly Property SteelUCompStrength() As cBDRS_IRC2010_SteelUCompStrength Implements cBDRS_IRC2011.SteelUCompStrength
        Get
            Return m_SteelUCompStrength
        End Get
    End Property

    ''' <summary>
    ''' Every child wrapper gets the same channel name as this object, so each rating check reached
    ''' through a property talks to the same far end as this object's own calls. Each child is built
    ''' once here and no field is reassigned in this class, so a property returns the same instance
    ''' on every read.
    ''' </summary>
    Public Sub New(ByVal channelName As String)
        ' MyBase.New has to stay the first statement in the constructor, so the base wrapper is
        ' always set up before any child. If a child constructor throws, the whole object fails to
        ' construct and none of the children already built can be reached.
        MyBase.New(channelName)
        ' The IRC2011-typed children are created first, then the IRC2010-typed ones, following
        ' field order.
        m_ConcBoxFlexure = New wBDRS_IRC2011_CBoxFlex(channelName)
        m_ConcBoxShear = New wBDRS_IRC2011_CBoxShr(channelName)
        m_ConcBoxStress = New wBDRS_IRC2011_CBoxStr(channelName)
        m_ConcBox2Flexure = New wBDRS_IRC2011_CBox2Flex(channelName)
        m_ConcBox2Shear = New wBDRS_IRC2011_CBox2Shr(channelName)
        m_ConcBox2Stress = New wBDRS_IRC2011_CBox2Str(channelName)
        m_PrecastCompFlexure = New wBDRS_IRC2011_PCCompFlex(channelName)
        m_PrecastCompShear = New wBDRS_IRC2011_PCCompShr(channelName)
        m_PrecastCompStress = New wBDRS_IRC2011_PCCompStr(channelName)
        ' The IRC2010 wrappers get this IRC2011 object's channelName. They are bound to the same
        ' channel as the concrete box children, not to any separate IRC2010 group object.
        m_SteelICompConstruct = New wBDRS_IRC2010_SteelICompConstructibility(channelName)
        m_SteelICompConstructNonStgd = New wBDRS_IRC2010_SteelICompConstructibilityNonStgd(channelName)
        m_SteelICompRebar = New wBDRS_IRC2010_SteelICompRebar(channelName)
        m_SteelICompService = New wBDRS_IRC2010_SteelICompService(channelName)
        m_SteelICompStrength = New wBDRS_IRC2010_SteelICompStrength(channelName)
        m_SteelUCompConstruct = New wBDRS_IRC2010_SteelUCompConstructibility(channelName)
        m_SteelUCompConstructNonStgd = New wBDRS_IRC2010_SteelUCompConstructibilityNonStgd(channelName)
        m_SteelUCompRebar = New wBDRS_IRC2010_SteelUCompRebar(channelName)
        m_SteelUCompService = New wBDRS_IRC2010_SteelUCompService(channelName)
        m_SteelUCompStrength = New wBDRS_IRC2010_SteelUCompStrength(channelName)
    End Sub
End Class

''' <summary>
''' JTG D62 2004 check group. Its children are the CJ_D62_04 wrapper types. Unlike the IRC2011 and
''' SNiP groups it exposes check type only, with no live load distribution calls.
''' </summary>
Friend Class wBDRS_JTG_D62_2004
    Inherits cWrapper(Of cBDRS_JTG_D62_2004)
    Implements cBDRS_JTG_D62_2004

    ''' <summary>
    ''' Eight fields, all in one concrete box family. Crack principal, crack stress, crack width and
    ''' tendon stress appear in no other group in this file.
    ''' </summary>
    Private m_ConcBoxCrackPrincipal As wBDRS_CJ_D62_04_CBoxCrkPrin
    Private m_ConcBoxCrackStress As wBDRS_CJ_D62_04_CBoxCrkStr
    Private m_ConcBoxCrackWidth As wBDRS_CJ_D62_04_CBoxCrkWth
    Private m_ConcBoxFlexure As wBDRS_CJ_D62_04_CBoxFlex
    Private m_ConcBoxPrincipal As wBDRS_CJ_D62_04_CBoxPrin
    Private m_ConcBoxShear As wBDRS_CJ_D62_04_CBoxShear
    Private m_ConcBoxStress As wBDRS_CJ_D62_04_CBoxStress
    Private m_ConcBoxTendonStress As wBDRS_CJ_D62_04_CBoxTdnStr

    ''' <summary>
    ''' ConcBoxCrackPrincipal is a different child from ConcBoxPrincipal, typed with its own
    ''' interface. Results for one are not read through the other.
    ''' </summary>
    Private ReadOnly Property ConcBoxCrackPrincipal() As cBDRS_CJ_D62_04_CBoxCrkPrin Implements cBDRS_JTG_D62_2004.ConcBoxCrackPrincipal
        Get
            Return m_ConcBoxCrackPrincipal
        End Get
    End Property

    Private ReadOnly Property ConcBoxCrackStress() As cBDRS_CJ_D62_04_CBoxCrkStr Implements cBDRS_JTG_D62_2004.ConcBoxCrackStress
        Get
            Return m_ConcBoxCrackStress
        End Get
    End Property

    ''' <summary>
    ''' ConcBoxCrackWidth returns the CrkWth child, the only crack width check reached in this file.
    ''' </summary>
    Private ReadOnly Property ConcBoxCrackWidth() As cBDRS_CJ_D62_04_CBoxCrkWth Implements cBDRS_JTG_D62_2004.ConcBoxCrackWidth
        Get
            Return m_ConcBoxCrackWidth
        End Get
    End Property

    Private ReadOnly Property ConcBoxFlexure() As cBDRS_CJ_D62_04_CBoxFlex Implements cBDRS_JTG_D62_2004.ConcBoxFlexure
        Get
            Return m_ConcBoxFlexure
        End Get
    End Property

    Private ReadOnly Property ConcBoxPrincipal() As cBDRS_CJ_D62_04_CBoxPrin Implements cBDRS_JTG_D62_2004.ConcBoxPrincipal
        Get
            Return m_ConcBoxPrincipal
        End Get
    End Property

    Private ReadOnly Property ConcBoxShear() As cBDRS_CJ_D62_04_CBoxShear Implements cBDRS_JTG_D62_2004.ConcBoxShear
        Get
            Return m_ConcBoxShear
        End Get
    End Property

    Private ReadOnly Property ConcBoxStress() As cBDRS_CJ_D62_04_CBoxStress Implements cBDRS_JTG_D62_2004.ConcBoxStress
        Get
            Return m_ConcBoxStress
        End Get
    End Property

    ''' <summary>
    ''' ConcBoxTendonStress returns the TdnStr child, separate from ConcBoxStress.
    ''' </summary>
    Private ReadOnly Property ConcBoxTendonStress() As cBDRS_CJ_D62_04_CBoxTdnStr Implements cBDRS_JTG_D62_2004.ConcBoxTendonStress
        Get
            Return m_ConcBoxTendonStress
        End Get
    End Property

    ''' <summary>
    ''' The caller's CheckType variable and the inner status pass through untouched. This wrapper
    ''' validates neither RequestName nor the result.
    ''' </summary>
    Private Function GetCheckType(ByVal RequestName As String, ByRef CheckType As Integer) As Integer Implements cBDRS_JTG_D62_2004.GetCheckType
        Return ObjInner.GetCheckType(RequestName, CheckType)
    End Function

    ''' <summary>
    ''' With no live load distribution calls on this class, SetCheckType and GetCheckType are the
    ''' only settings kept at group level.
    ''' </summary>
    Private Function SetCheckType(ByVal RequestName As String, ByVal CheckType As Integer) As Integer Implements cBDRS_JTG_D62_2004.SetCheckType
        Return ObjInner.SetCheckType(RequestName, CheckType)
    End Function

    ''' <summary>
    ''' All eight children share this object's channel name and are created once, right after the
    ''' base, so the properties never return Nothing once construction has finished.
    ''' </summary>
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
        ' The crack children are created first, then flexure, principal, shear and stress, and
        ' finally tendon stress, in field order.
        m_ConcBoxCrackPrincipal = New wBDRS_CJ_D62_04_CBoxCrkPrin(channelName)
        m_ConcBoxCrackStress = New wBDRS_CJ_D62_04_CBoxCrkStr(channelName)
        m_ConcBoxCrackWidth = New wBDRS_CJ_D62_04_CBoxCrkWth(channelName)
        m_ConcBoxFlexure = New wBDRS_CJ_D62_04_CBoxFlex(channelName)
        m_ConcBoxPrincipal = New wBDRS_CJ_D62_04_CBoxPrin(channelName)
        m_ConcBoxShear = New wBDRS_CJ_D62_04_CBoxShear(channelName)
        m_ConcBoxStress = New wBDRS_CJ_D62_04_CBoxStress(channelName)
        m_ConcBoxTendonStress = New wBDRS_CJ_D62_04_CBoxTdnStr(channelName)
    End Sub
End Class

''' <summary>
''' Russian SNiP check group. It has the same member set as the IRC2011 group minus the steel girder
''' checks: three concrete box families and precast composite, plus check type and live load
''' distribution.
''' </summary>
Friend Class wBDRS_RussianSNiP
    Inherits cWrapper(Of cBDRS_RussianSNiP)
    Implements cBDRS_RussianSNiP

    ''' <summary>
    ''' Nine fields whose type names spell Flexure, Shear and Stress in full, where the IRC2011
    ''' group abbreviates them.
    ''' </summary>
    Private m_ConcBoxFlexure As wBDRS_RussianSNiP_CBoxFlexure
    Private m_ConcBoxShear As wBDRS_RussianSNiP_CBoxShear
    Private m_ConcBoxStress As wBDRS_RussianSNiP_CBoxStress
    Private m_ConcBox2Flexure As wBDRS_RussianSNiP_CBox2Flexure
    Private m_ConcBox2Shear As wBDRS_RussianSNiP_CBox2Shear
    Private m_ConcBox2Stress As wBDRS_RussianSNiP_CBox2Stress
    Private m_PrecastCompFlexure As wBDRS_RussianSNiP_PCCompFlexure
    Private m_PrecastCompShear As wBDRS_RussianSNiP_PCCompShear
    Private m_PrecastCompStress As wBDRS_RussianSNiP_PCCompStress

    ''' <summary>
    ''' Returns the field assigned in New. The getter makes no inner call.
    ''' </summary>
    Private ReadOnly Property ConcBoxFlexure() As cBDRS_RussianSNiP_CBoxFlexure Implements cBDRS_RussianSNiP.ConcBoxFlexure
        Get
            Return m_ConcBoxFlexure
        End Get
    End Property

    Private ReadOnly Property ConcBoxShear() As cBDRS_RussianSNiP_CBoxShear Implements cBDRS_RussianSNiP.ConcBoxShear
        Get
            Return m_ConcBoxShear
        End Get
    End Property

    Private ReadOnly Property ConcBoxStress() As cBDRS_RussianSNiP_CBoxStress Implements cBDRS_RussianSNiP.ConcBoxStress
        Get
            Return m_ConcBoxStress
        End Get
    End Property

    Private ReadOnly Property ConcBox2Flexure() As cBDRS_RussianSNiP_CBox2Flexure Implements cBDRS_RussianSNiP.ConcBox2Flexure
        Get
            Return m_ConcBox2Flexure
        End Get
    End Property

    Private ReadOnly Property ConcBox2Shear() As cBDRS_RussianSNiP_CBox2Shear Implements cBDRS_RussianSNiP.ConcBox2Shear
        Get
            Return m_ConcBox2Shear
        End Get
    End Property

    Private ReadOnly Property ConcBox2Stress() As cBDRS_RussianSNiP_CBox2Stress Implements cBDRS_RussianSNiP.ConcBox2Stress
        Get
            Return m_ConcBox2Stress
        End Get
    End Property

    ''' <summary>
    ''' The status and the caller's CheckType variable are handed through. Nothing is checked or
    ''' cached here.
    ''' </summary>
    Private Function GetCheckType(ByVal RequestName As String, ByRef CheckType As Integer) As Integer Implements cBDRS_RussianSNiP.GetCheckType
        Return ObjInner.GetCheckType(RequestName, CheckType)
    End Function

    ''' <summary>
    ''' Forwards Item and Value as given. Range limits and the meaning of each Item come from the
    ''' inner object, not from this wrapper.
    ''' </summary>
    Private Function GetLiveLoadDistrib(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_RussianSNiP.GetLiveLoadDistrib
        Return ObjInner.GetLiveLoadDistrib(RequestName, Item, Value)
    End Function

    Private ReadOnly Property PrecastCompFlexure() As cBDRS_RussianSNiP_PCCompFlexure Implements cBDRS_RussianSNiP.PrecastCompFlexure
        Get
            Return m_PrecastCompFlexure
        End Get
    End Property

    Private ReadOnly Property PrecastCompShear() As cBDRS_RussianSNiP_PCCompShear Implements cBDRS_RussianSNiP.PrecastCompShear
        Get
            Return m_PrecastCompShear
        End Get
    End Property

    Private ReadOnly Property PrecastCompStress() As cBDRS_RussianSNiP_PCCompStress Implements cBDRS_RussianSNiP.PrecastCompStress
        Get
            Return m_PrecastCompStress
        End Get
    End Property

    ''' <summary>
    ''' CheckType is forwarded as given. Any limits on accepted values come from the inner object.
    ''' </summary>
    Private Function SetCheckType(ByVal RequestName As String, ByVal CheckType As Integer) As Integer Implements cBDRS_RussianSNiP.SetCheckType
        Return ObjInner.SetCheckType(RequestName, CheckType)
    End Function

    ''' <summary>
    ''' Value is ByVal and forwarded unchanged. Nothing is clamped, rounded or stored.
    ''' </summary>
    Private Function SetLiveLoadDistrib(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_RussianSNiP.SetLiveLoadDistrib
        Return ObjInner.SetLiveLoadDistrib(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Children are created after the base and bound to the same channel as this object, one
    ''' instance per property for the life of this object.
    ''' </summary>
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
        ' The concrete box children are created first, then ConcBox2, then precast, following
        ' field order.
        m_ConcBoxFlexure = New wBDRS_RussianSNiP_CBoxFlexure(channelName)
        m_ConcBoxShear = New wBDRS_RussianSNiP_CBoxShear(channelName)
        m_ConcBoxStress = New wBDRS_RussianSNiP_CBoxStress(channelName)
        m_ConcBox2Flexure = New wBDRS_RussianSNiP_CBox2Flexure(channelName)
        m_ConcBox2Shear = New wBDRS_RussianSNiP_CBox2Shear(channelName)
        m_ConcBox2Stress = New wBDRS_RussianSNiP_CBox2Stress(channelName)
        m_PrecastCompFlexure = New wBDRS_RussianSNiP_PCCompFlexure(channelName)
        m_PrecastCompShear = New wBDRS_RussianSNiP_PCCompShear(channelName)
        m_PrecastCompStress = New wBDRS_RussianSNiP_PCCompStress(channelName)
    End Sub
End Class

''' <summary>
''' Box flexure under AA_S_02 has capacity parameters only. There is no demand call, unlike the
''' principal and stress checks.
''' </summary>
Friend Class wBDRS_AA_S_02_CBoxFlex
    Inherits cWrapper(Of cBDRS_AA_S_02_CBoxFlex)
    Implements cBDRS_AA_S_02_CBoxFlex

    ''' <summary>
    ''' The returned status is the only failure signal. Value holds whatever the inner object left
    ''' in it.
    ''' </summary>
    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_S_02_CBoxFlex.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Item and Value are forwarded as given. A rejected write shows only in the returned status,
    ''' since the wrapper keeps no copy to compare.
    ''' </summary>
    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_S_02_CBoxFlex.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Leaf wrapper with no state of its own. Only the channel name reaches the base.
    ''' </summary>
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class

''' <summary>
''' Principal stress check under AA_S_02. Demand values are addressed by RequestName plus DemandName
''' and an Item index. Capacity values need no DemandName.
''' </summary>
Friend Class wBDRS_AA_S_02_CBoxPrin
    Inherits cWrapper(Of cBDRS_AA_S_02_CBoxPrin)
    Implements cBDRS_AA_S_02_CBoxPrin

    ''' <summary>
    ''' Capacity lookups take only RequestName and Item. The DemandName used by the demand calls
    ''' plays no part here.
    ''' </summary>
    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_S_02_CBoxPrin.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Both names are forwarded unchanged, with no trimming or case folding, so any matching rule
    ''' belongs to the inner object.
    ''' </summary>
    Private Function GetDemandParam(ByVal RequestName As String, ByVal DemandName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_S_02_CBoxPrin.GetDemandParam
        Return ObjInner.GetDemandParam(RequestName, DemandName, Item, Value)
    End Function

    ''' <summary>
    ''' Value is ByVal, so the caller's variable is never altered. The inner status is the only
    ''' result.
    ''' </summary>
    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_S_02_CBoxPrin.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' A demand value is written under the pair RequestName and DemandName plus Item. Writing with
    ''' a different DemandName addresses a different slot in the inner object, not this wrapper.
    ''' </summary>
    Private Function SetDemandParam(ByVal RequestName As String, ByVal DemandName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_S_02_CBoxPrin.SetDemandParam
        Return ObjInner.SetDemandParam(RequestName, DemandName, Item, Value)
    End Function

    ''' <summary>
    ''' No state beyond what the base holds. The channel name is the only thing passed on.
    ''' </summary>
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class

''' <summary>
''' Box shear under AA_S_02. Capacity items come as numbers or as strings through separate calls,
''' and this wrapper never converts one form into the other.
''' </summary>
Friend Class wBDRS_AA_S_02_CBoxShear
    Inherits cWrapper(Of cBDRS_AA_S_02_CBoxShear)
    Implements cBDRS_AA_S_02_CBoxShear

    ''' <summary>
    ''' This is the numeric form. A string capacity item is read through GetCapacityParamString
    ''' instead, and neither call falls back to the other.
    ''' </summary>
    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_S_02_CBoxShear.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Value is a ByRef string. Test the status before use, since the wrapper does not reset Value
    ''' on failure.
    ''' </summary>
    Private Function GetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As String) As Integer Implements cBDRS_AA_S_02_CBoxShear.GetCapacityParamString
        Return ObjInner.GetCapacityParamString(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' The numeric setter touches only the Double form. A string item for the same Item index is
    ''' set through SetCapacityParamString.
    ''' </summary>
    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_S_02_CBoxShear.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' A Nothing or empty string is passed on as is. Any rejection shows up only in the returned
    ''' status.
    ''' </summary>
    Private Function SetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As String) As Integer Implements cBDRS_AA_S_02_CBoxShear.SetCapacityParamString
        Return ObjInner.SetCapacityParamString(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' No fields of its own. The base receives the channel name.
    ''' </summary>
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class

''' <summary>
''' Stress check under AA_S_02, with the same capacity and demand call shape as the principal check.
''' </summary>
Friend Class wBDRS_AA_S_02_CBoxStress
    Inherits cWrapper(Of cBDRS_AA_S_02_CBoxStress)
    Implements cBDRS_AA_S_02_CBoxStress

    ''' <summary>
    ''' Same capacity read as the principal check: RequestName and Item only, with Value left as the
    ''' inner call writes it.
    ''' </summary>
    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_S_02_CBoxStress.GetCapacityParam
        Return ObjInner.GetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' DemandName is forwarded with no trimming or case folding. Any matching rule belongs to the
    ''' inner object.
    ''' </summary>
    Private Function GetDemandParam(ByVal RequestName As String, ByVal DemandName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_S_02_CBoxStress.GetDemandParam
        Return ObjInner.GetDemandParam(RequestName, DemandName, Item, Value)
    End Function

    ''' <summary>
    ''' Value is ByVal and forwarded unchanged. The status is the only failure signal.
    ''' </summary>
    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_S_02_CBoxStress.SetCapacityParam
        Return ObjInner.SetCapacityParam(RequestName, Item, Value)
    End Function

    ''' <summary>
    ''' Writes a demand value under RequestName, DemandName and Item. Nothing is stored in this
    ''' wrapper.
    ''' </summary>
    Private Function SetDemandParam(ByVal RequestName As String, ByVal DemandName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_S_02_CBoxStress.SetDemandParam
        Return ObjInner.SetDemandParam(RequestName, DemandName, Item, Value)
    End Function

    ''' <summary>
    ''' The constructor only passes the channel name to the base.
    ''' </summary>
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class

''' <summary>
''' AASHTO 07 design settings. Overwrites are addressed by a Name plus Item. Preferences take an
''' Item alone and are not tied to a named object.
''' </summary>
Friend Class wDCoAASHTO_07
    Inherits cWrapper(Of cDCoAASHTO_07)
    Implements cDCoAASHTO_07

    ''' <summary>
    ''' ProgDet is a second ByRef output, filled by the inner object alongside Value. Both are
    ''' returned to the caller untouched.
    ''' </summary>
    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoAASHTO_07.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    ''' <summary>
    ''' Callers reach this method only through the interface, so the default ItemType they get is
    ''' the one declared there. The default written here takes effect only if it matches that
    ''' declaration. The value is forwarded as given.
    ''' </summary>
    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoAASHTO_07.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    ''' <summary>
    ''' There is no name argument, so a preference set here applies to every object designed under
    ''' this code.
    ''' </summary>
    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoAASHTO_07.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' Value is ByVal and forwarded unchanged. Like GetPreference, it names no object, so the write
    ''' is not tied to a Name.
    ''' </summary>
    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoAASHTO_07.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' Leaf wrapper. The channel name goes to the base and nothing else is set up.
    ''' </summary>
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class

''' <summary>
''' AASHTO 12 settings, with the same four calls and the same pass-through contract as the AASHTO 07
''' wrapper.
''' </summary>
Friend Class wDCoAASHTO_12
    Inherits cWrapper(Of cDCoAASHTO_12)
    Implements cDCoAASHTO_12

    ''' <summary>
    ''' Value and ProgDet are both ByRef outputs, handed to the inner call as the caller's own
    ''' variables. The status comes back unchanged.
    ''' </summary>
    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoAASHTO_12.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    ''' <summary>
    ''' ItemType is forwarded whatever its value. This wrapper does not decide how eItemType.Objects
    ''' or any other value widens or narrows the write.
    ''' </summary>
    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoAASHTO_12.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    ''' <summary>
    ''' No Name argument, so the preference read here is not tied to any named object.
    ''' </summary>
    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoAASHTO_12.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' Item and Value go through unchecked. The status is the only sign of a rejected write.
    ''' </summary>
    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoAASHTO_12.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' Leaf wrapper with no state of its own.
    ''' </summary>
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class

''' <summary>
''' AASHTO 14 settings, with the same contract as the other AASHTO wrappers.
''' </summary>
Friend Class wDCoAASHTO_14
    Inherits cWrapper(Of cDCoAASHTO_14)
    Implements cDCoAASHTO_14

    ''' <summary>
    ''' ProgDet is filled alongside Value by the inner call. Neither is reset here if the call
    ''' fails.
    ''' </summary>
    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoAASHTO_14.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    ''' <summary>
    ''' The ItemType default declared on the interface governs callers, and the value is forwarded
    ''' as given.
    ''' </summary>
    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoAASHTO_14.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    ''' <summary>
    ''' A preference read takes only Item. No object name is involved.
    ''' </summary>
    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoAASHTO_14.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' Value is ByVal. The caller's variable is never changed by this call.
    ''' </summary>
    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoAASHTO_14.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' Leaf wrapper. Only the channel name reaches the base.
    ''' </summary>
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class

''' <summary>
''' ACI 318-05 with IBC 2003 settings. The members are listed in a different order from the AASHTO
''' wrappers. That order does not matter, because each one binds to the interface through Implements
''' by name, not by position.
''' </summary>
Friend Class wDCoACI318_05_IBC2003
    Inherits cWrapper(Of cDCoACI318_05_IBC2003)
    Implements cDCoACI318_05_IBC2003

    ''' <summary>
    ''' Both outputs are handed through as the caller's variables. Test the status before using
    ''' Value or ProgDet.
    ''' </summary>
    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoACI318_05_IBC2003.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    ''' <summary>
    ''' A preference read names no object, only an Item index, which is forwarded unchecked.
    ''' </summary>
    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoACI318_05_IBC2003.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' The same Optional default rule applies as in the AASHTO wrappers: callers reach this through
    ''' the interface, so its declared default governs.
    ''' </summary>
    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoACI318_05_IBC2003.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    ''' <summary>
    ''' Item and Value go to the inner call unchanged. Nothing is kept here to compare against later
    ''' reads.
    ''' </summary>
    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoACI318_05_IBC2003.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' Leaf wrapper with no fields.
    ''' </summary>
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class

''' <summary>
''' ACI 318-08 with IBC 2009 settings, with the same contract as the ACI 318-05 wrapper.
''' </summary>
Friend Class wDCoACI318_08_IBC2009
    Inherits cWrapper(Of cDCoACI318_08_IBC2009)
    Implements cDCoACI318_08_IBC2009

    ''' <summary>
    ''' Value and ProgDet come back as the inner call leaves them, along with its status.
    ''' </summary>
    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoACI318_08_IBC2009.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    ''' <summary>
    ''' Only Item addresses the preference. There is no Name argument.
    ''' </summary>
    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoACI318_08_IBC2009.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' ItemType is forwarded as given, and the interface's declared default governs callers.
    ''' </summary>
    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoACI318_08_IBC2009.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    ''' <summary>
    ''' Value is forwarded without clamping or rounding.
    ''' </summary>
    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoACI318_08_IBC2009.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' The channel name is passed to the base and nothing else is set up.
    ''' </summary>
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class

''' <summary>
''' ACI 318-11 settings, with the same four pass-through calls.
''' </summary>
Friend Class wDCoACI318_11
    Inherits cWrapper(Of cDCoACI318_11)
    Implements cDCoACI318_11

    ''' <summary>
    ''' Both ByRef outputs are passed on as the caller's variables, and the status is returned
    ''' unchanged.
    ''' </summary>
    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoACI318_11.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    ''' <summary>
    ''' The Item index is forwarded unchecked. Any range rule lives in the inner object.
    ''' </summary>
    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoACI318_11.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' Name, Item, Value and ItemType all go through as given.
    ''' </summary>
    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoACI318_11.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    ''' <summary>
    ''' A preference write names no object, so it is not scoped to a Name.
    ''' </summary>
    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoACI318_11.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' Leaf wrapper with no state of its own.
    ''' </summary>
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class

''' <summary>
''' Chinese 2002 settings, with overwrites by name and preferences by item, all forwarded unchanged.
''' </summary>
Friend Class wDCoChinese_2002
    Inherits cWrapper(Of cDCoChinese_2002)
    Implements cDCoChinese_2002

    ''' <summary>
    ''' Value and ProgDet are handed through as the caller's variables. Test the status first.
    ''' </summary>
    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoChinese_2002.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    ''' <summary>
    ''' Item alone selects the preference.
    ''' </summary>
    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoChinese_2002.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' ItemType is forwarded unchanged. The interface's declared default is what callers get.
    ''' </summary>
    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoChinese_2002.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    ''' <summary>
    ''' Value is ByVal and forwarded as given.
    ''' </summary>
    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoChinese_2002.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' Leaf wrapper. The channel name goes to the base.
    ''' </summary>
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class

''' <summary>
''' Chinese 2010 settings, with the same contract as the 2002 wrapper.
''' </summary>
Friend Class wDCoChinese_2010
    Inherits cWrapper(Of cDCoChinese_2010)
    Implements cDCoChinese_2010

    ''' <summary>
    ''' Same shape as the 2002 wrapper: both outputs come back as the inner call leaves them.
    ''' </summary>
    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoChinese_2010.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoChinese_2010.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' Name, Item, Value and ItemType are forwarded without checks.
    ''' </summary>
    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoChinese_2010.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    ''' <summary>
    ''' Item and Value go through unchanged. The status is the only result.
    ''' </summary>
    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoChinese_2010.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' Only the channel name reaches the base.
    ''' </summary>
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class

''' <summary>
''' CSA A23.3-04 settings. Every call returns the inner status unchanged.
''' </summary>
Friend Class wDCoCSA_A23_3_04
    Inherits cWrapper(Of cDCoCSA_A23_3_04)
    Implements cDCoCSA_A23_3_04

    ''' <summary>
    ''' Value and ProgDet are filled by the inner call, not by this wrapper.
    ''' </summary>
    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoCSA_A23_3_04.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoCSA_A23_3_04.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' ItemType is forwarded as given. What it selects is decided by the inner object.
    ''' </summary>
    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoCSA_A23_3_04.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    ''' <summary>
    ''' Value is ByVal, so the caller's variable cannot change.
    ''' </summary>
    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoCSA_A23_3_04.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' Leaf wrapper with no fields.
    ''' </summary>
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class

''' <summary>
''' Eurocode 2 2004 settings. Every call returns the inner status unchanged.
''' </summary>
Friend Class wDCoEurocode_2_2004
    Inherits cWrapper(Of cDCoEurocode_2_2004)
    Implements cDCoEurocode_2_2004

    ''' <summary>
    ''' Value and ProgDet are handed through. Neither is reset if the status reports a failure.
    ''' </summary>
    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoEurocode_2_2004.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    ''' <summary>
    ''' Item alone selects the preference. There is no object name.
    ''' </summary>
    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoEurocode_2_2004.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' Name, Item, Value and ItemType all pass through unchecked.
    ''' </summary>
    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoEurocode_2_2004.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    ''' <summary>
    ''' Value is forwarded without clamping. A rejected write shows only in the status.
    ''' </summary>
    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoEurocode_2_2004.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' The constructor passes the channel name to the base and does nothing else.
    ''' </summary>
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
