''' <summary>
''' The library's one public start. It builds, once, a wrapper for each bridge rating group and each
''' concrete design code, all on the IPC channel that the host program serves its objects on. The
''' rating groups take the names that cBridgeDesign uses, the design codes those of cDesignConcrete.
''' </summary>
Public Class cApi

    ''' <summary>
    ''' The fields keep the concrete wrapper types, while each property below hands its wrapper out
    ''' as the matching interface type, so callers reach only the interface members.
    ''' </summary>
    Private m_AASHTO_LRFD_2007 As wBDRS_AASHTO_LRFD_2007
    Private m_AASHTO_STD_2002 As wBDRS_AASHTO_STD_2002
    Private m_CANCSAS606 As wBDRS_CAN_CSA_S6_06
    Private m_EUROCODE As wBDRS_EUROCODE
    Private m_IRC2011 As wBDRS_IRC2011
    Private m_JTG_D62_2004 As wBDRS_JTG_D62_2004
    Private m_RussianSNiP As wBDRS_RussianSNiP
    Private m_AASHTO_Concrete_07 As wDCoAASHTO_07
    Private m_AASHTO_Concrete_12 As wDCoAASHTO_12
    Private m_AASHTO_Concrete_14 As wDCoAASHTO_14
    Private m_ACI318_05_IBC2003 As wDCoACI318_05_IBC2003
    Private m_ACI318_08_IBC2009 As wDCoACI318_08_IBC2009
    Private m_ACI318_11 As wDCoACI318_11
    Private m_CSA_A23_3_04 As wDCoCSA_A23_3_04
    Private m_Eurocode_2_2004 As wDCoEurocode_2_2004
    Private m_Chinese_2002 As wDCoChinese_2002
    Private m_Chinese_2010 As wDCoChinese_2010

    ''' <summary>
    ''' Each getter returns the field that New set, so every read gives the same wrapper object and
    ''' all calls through one cApi share one proxy per group; with no setter, the set of wrappers is
    ''' fixed for the life of the object.
    ''' </summary>
    Public ReadOnly Property AASHTO_LRFD_2007() As cBDRS_AASHTO_LRFD_2007
        Get
            Return m_AASHTO_LRFD_2007
        End Get
    End Property

    Public ReadOnly Property AASHTO_STD_2002() As cBDRS_AASHTO_STD_2002
        Get
            Return m_AASHTO_STD_2002
        End Get
    End Property

    Public ReadOnly Property CANCSAS606() As cBDRS_CAN_CSA_S6_06
        Get
            Return m_CANCSAS606
        End Get
    End Property

    Public ReadOnly Property EUROCODE() As cBDRS_EUROCODE
        Get
            Return m_EUROCODE
        End Get
    End Property

    Public ReadOnly Property IRC2011() As cBDRS_IRC2011
        Get
            Return m_IRC2011
        End Get
    End Property

    Public ReadOnly Property JTG_D62_2004() As cBDRS_JTG_D62_2004
        Get
            Return m_JTG_D62_2004
        End Get
    End Property

    Public ReadOnly Property RussianSNiP() As cBDRS_RussianSNiP
        Get
            Return m_RussianSNiP
        End Get
    End Property

    Public ReadOnly Property AASHTO_Concrete_07() As cDCoAASHTO_07
        Get
            Return m_AASHTO_Concrete_07
        End Get
    End Property

    Public ReadOnly Property AASHTO_Concrete_12() As cDCoAASHTO_12
        Get
            Return m_AASHTO_Concrete_12
        End Get
    End Property

    Public ReadOnly Property AASHTO_Concrete_14() As cDCoAASHTO_14
        Get
            Return m_AASHTO_Concrete_14
        End Get
    End Property

    Public ReadOnly Property ACI318_05_IBC2003() As cDCoACI318_05_IBC2003
        Get
            Return m_ACI318_05_IBC2003
        End Get
    End Property

    Public ReadOnly Property ACI318_08_IBC2009() As cDCoACI318_08_IBC2009
        Get
            Return m_ACI318_08_IBC2009
        End Get
    End Property

    Public ReadOnly Property ACI318_11() As cDCoACI318_11
        Get
            Return m_ACI318_11
        End Get
    End Property

    Public ReadOnly Property CSA_A23_3_04() As cDCoCSA_A23_3_04
        Get
            Return m_CSA_A23_3_04
        End Get
    End Property

    Public ReadOnly Property Eurocode_2_2004() As cDCoEurocode_2_2004
        Get
            Return m_Eurocode_2_2004
        End Get
    End Property

    Public ReadOnly Property Chinese_2002() As cDCoChinese_2002
        Get
            Return m_Chinese_2002
        End Get
    End Property

    Public ReadOnly Property Chinese_2010() As cDCoChinese_2010
        Get
            Return m_Chinese_2010
        End Get
    End Property

    ''' <summary>
    ''' channelName is the name of the IPC channel that the host program serves on. No connection is
    ''' made here: a missing host shows at the first call, as a RemotingException.
    ''' </summary>
    Public Sub New(ByVal channelName As String)
        ' The wrappers are built in turn on the same channelName; a wrapper built on cWrapper(Of
        ' T) registers the IPC client channel only when no channel that can send exists yet, so
        ' after the first such constructor the rest reuse that channel.
        m_AASHTO_LRFD_2007 = New wBDRS_AASHTO_LRFD_2007(channelName)
        m_AASHTO_STD_2002 = New wBDRS_AASHTO_STD_2002(channelName)
        m_CANCSAS606 = New wBDRS_CAN_CSA_S6_06(channelName)
        m_EUROCODE = New wBDRS_EUROCODE(channelName)
        m_IRC2011 = New wBDRS_IRC2011(channelName)
        m_JTG_D62_2004 = New wBDRS_JTG_D62_2004(channelName)
        m_RussianSNiP = New wBDRS_RussianSNiP(channelName)
        ' From here on the wrappers are for the concrete design codes; they take the same
        ' channelName as the rating groups, so one host must serve both kinds on one channel.
        m_AASHTO_Concrete_07 = New wDCoAASHTO_07(channelName)
        m_AASHTO_Concrete_12 = New wDCoAASHTO_12(channelName)
        m_AASHTO_Concrete_14 = New wDCoAASHTO_14(channelName)
        m_ACI318_05_IBC2003 = New wDCoACI318_05_IBC2003(channelName)
        m_ACI318_08_IBC2009 = New wDCoACI318_08_IBC2009(channelName)
        m_ACI318_11 = New wDCoACI318_11(channelName)
        m_CSA_A23_3_04 = New wDCoCSA_A23_3_04(channelName)
        m_Eurocode_2_2004 = New wDCoEurocode_2_2004(channelName)
        m_Chinese_2002 = New wDCoChinese_2002(channelName)
        ' If any of these constructors throws, New ends with that exception and no cApi reaches
        ' the caller, so an instance never holds some wrappers and not others.
        m_Chinese_2010 = New wDCoChinese_2010(channelName)
    End Sub
End Class
