' Stand-in for the host program, which this project does not rebuild. It serves over .NET Remoting
' IPC one object for each interface that a w* wrapper of the library forwards to, and keeps what a
' client sets. It computes no design or rating.

''' <summary>
''' One object of this class is served for each interface. Each keeps its own values: a Set stores
''' the value and returns 0; a Get of what was set writes it to the output and returns 0; a Get of
''' what was never set returns 1 and leaves the output as it was.
''' </summary>
Public Class cHostStandIn
    Inherits MarshalByRefObject
    Implements cBDRS_AA_L_07_CBox2Flex,
        cBDRS_AA_L_07_CBox2FlexRt,
        cBDRS_AA_L_07_CBox2MinBarRt,
        cBDRS_AA_L_07_CBox2Shear,
        cBDRS_AA_L_07_CBox2ShearRt,
        cBDRS_AA_L_07_CBox2Stress,
        cBDRS_AA_L_07_CBoxFlex,
        cBDRS_AA_L_07_CBoxFlexRt,
        cBDRS_AA_L_07_CBoxMinBarRt,
        cBDRS_AA_L_07_CBoxPrin,
        cBDRS_AA_L_07_CBoxShear,
        cBDRS_AA_L_07_CBoxShearRt,
        cBDRS_AA_L_07_CBoxStress,
        cBDRS_AA_L_07_PCCFlexRt,
        cBDRS_AA_L_07_PCCMinBarRt,
        cBDRS_AA_L_07_PCCompFlex,
        cBDRS_AA_L_07_PCCompShear,
        cBDRS_AA_L_07_PCCompStress,
        cBDRS_AA_L_07_PCCShearRt,
        cBDRS_AA_L_07_SICompConstNS,
        cBDRS_AA_L_07_SICompConstr,
        cBDRS_AA_L_07_SICompServ,
        cBDRS_AA_L_07_SICompServRt,
        cBDRS_AA_L_07_SICompStr,
        cBDRS_AA_L_07_SICompStrRt,
        cBDRS_AA_L_07_SINCompServRt,
        cBDRS_AA_L_07_SINCompStrRt,
        cBDRS_AA_L_07_SUCompConstNS,
        cBDRS_AA_L_07_SUCompConstr,
        cBDRS_AA_L_07_SUCompServ,
        cBDRS_AA_L_07_SUCompStr,
        cBDRS_AA_S_02_CBoxFlex,
        cBDRS_AA_S_02_CBoxPrin,
        cBDRS_AA_S_02_CBoxShear,
        cBDRS_AA_S_02_CBoxStress,
        cBDRS_AASHTO_LRFD_2007,
        cBDRS_AASHTO_STD_2002,
        cBDRS_CAN_CSA_S6_06,
        cBDRS_CANCSA_S6_06_SteelUCompConstructibility,
        cBDRS_CANCSA_S6_06_SteelUCompConstructibilityNonStgd,
        cBDRS_CANCSA_S6_06_SteelUCompService,
        cBDRS_CANCSA_S6_06_SteelUCompStrength,
        cBDRS_CANCSAS606_CBox2Flex,
        cBDRS_CANCSAS606_CBox2Shr,
        cBDRS_CANCSAS606_CBox2Str,
        cBDRS_CANCSAS606_CBoxFlex,
        cBDRS_CANCSAS606_CBoxShr,
        cBDRS_CANCSAS606_CBoxStr,
        cBDRS_CANCSAS606_PCCompFlex,
        cBDRS_CANCSAS606_PCCompShr,
        cBDRS_CANCSAS606_PCCompStr,
        cBDRS_CJ_D62_04_CBoxCrkPrin,
        cBDRS_CJ_D62_04_CBoxCrkStr,
        cBDRS_CJ_D62_04_CBoxCrkWth,
        cBDRS_CJ_D62_04_CBoxFlex,
        cBDRS_CJ_D62_04_CBoxPrin,
        cBDRS_CJ_D62_04_CBoxShear,
        cBDRS_CJ_D62_04_CBoxStress,
        cBDRS_CJ_D62_04_CBoxTdnStr,
        cBDRS_CSAS606_SICompCnstNS,
        cBDRS_CSAS606_SICompCnstr,
        cBDRS_CSAS606_SICompServ,
        cBDRS_CSAS606_SICompStr,
        cBDRS_EUROCODE,
        cBDRS_EUROCODE_CBox2Flex,
        cBDRS_EUROCODE_CBox2Shr,
        cBDRS_EUROCODE_CBox2Str,
        cBDRS_EUROCODE_CBoxFlex,
        cBDRS_EUROCODE_CBoxShr,
        cBDRS_EUROCODE_CBoxStr,
        cBDRS_EUROCODE_PCCompFlex,
        cBDRS_EUROCODE_PCCompShr,
        cBDRS_EUROCODE_PCCompStr,
        cBDRS_EUROCODE_SICmpCnstNS,
        cBDRS_EUROCODE_SICmpCnstr,
        cBDRS_EUROCODE_SICompServ,
        cBDRS_EUROCODE_SICompSrvRb,
        cBDRS_EUROCODE_SICompUlt,
        cBDRS_EUROCODE_SteelUCompConstructibility,
        cBDRS_EUROCODE_SteelUCompConstructibilityNonStgd,
        cBDRS_EUROCODE_SteelUCompService,
        cBDRS_EUROCODE_SteelUCompServiceRebar,
        cBDRS_EUROCODE_SteelUCompUltimate,
        cBDRS_IRC2010_SteelICompConstructibility,
        cBDRS_IRC2010_SteelICompConstructibilityNonStgd,
        cBDRS_IRC2010_SteelICompRebar,
        cBDRS_IRC2010_SteelICompService,
        cBDRS_IRC2010_SteelICompStrength,
        cBDRS_IRC2010_SteelUCompConstructibility,
        cBDRS_IRC2010_SteelUCompConstructibilityNonStgd,
        cBDRS_IRC2010_SteelUCompRebar,
        cBDRS_IRC2010_SteelUCompService,
        cBDRS_IRC2010_SteelUCompStrength,
        cBDRS_IRC2011,
        cBDRS_IRC2011_CBox2Flex,
        cBDRS_IRC2011_CBox2Shr,
        cBDRS_IRC2011_CBox2Str,
        cBDRS_IRC2011_CBoxFlex,
        cBDRS_IRC2011_CBoxShr,
        cBDRS_IRC2011_CBoxStr,
        cBDRS_IRC2011_PCCompFlex,
        cBDRS_IRC2011_PCCompShr,
        cBDRS_IRC2011_PCCompStr,
        cBDRS_JTG_D62_2004,
        cBDRS_RussianSNiP,
        cBDRS_RussianSNiP_CBox2Flexure,
        cBDRS_RussianSNiP_CBox2Shear,
        cBDRS_RussianSNiP_CBox2Stress,
        cBDRS_RussianSNiP_CBoxFlexure,
        cBDRS_RussianSNiP_CBoxShear,
        cBDRS_RussianSNiP_CBoxStress,
        cBDRS_RussianSNiP_PCCompFlexure,
        cBDRS_RussianSNiP_PCCompShear,
        cBDRS_RussianSNiP_PCCompStress,
        cDCoAASHTO_07,
        cDCoAASHTO_12,
        cDCoAASHTO_14,
        cDCoACI318_05_IBC2003,
        cDCoACI318_08_IBC2009,
        cDCoACI318_11,
        cDCoChinese_2002,
        cDCoChinese_2010,
        cDCoCSA_A23_3_04,
        cDCoEurocode_2_2004

    Private ReadOnly m_Capacity As New Dictionary(Of Tuple(Of String, Integer), Double)
    Private ReadOnly m_CapacityString As New Dictionary(Of Tuple(Of String, Integer), String)
    Private ReadOnly m_Demand As New Dictionary(Of Tuple(Of String, String, Integer), Double)
    Private ReadOnly m_CheckType As New Dictionary(Of String, Integer)
    Private ReadOnly m_LiveLoadDistrib As New Dictionary(Of Tuple(Of String, Integer), Double)
    Private ReadOnly m_Overwrite As New Dictionary(Of Tuple(Of String, Integer), Double)
    Private ReadOnly m_Preference As New Dictionary(Of Integer, Double)

    ''' <summary>
    ''' Serves on the channel name given as the first argument until the process is stopped.
    ''' </summary>
    Public Shared Sub Main(ByVal args() As String)
        Serve(args(0))
        Console.WriteLine("Host stand-in serving on channel " & args(0))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>
    ''' Registers an IPC channel named channelName and marshals one new object for each interface
    ''' that this class implements, at the interface's name, the URL that cWrapper asks for.
    ''' </summary>
    Public Shared Sub Serve(ByVal channelName As String)
        ChannelServices.RegisterChannel(New IpcChannel(channelName), False)
        For Each Iface As Type In GetType(cHostStandIn).GetInterfaces()
            RemotingServices.Marshal(New cHostStandIn(), Iface.Name, Iface)
        Next
    End Sub

    ''' <summary>
    ''' Nothing: the served objects never expire.
    ''' </summary>
    Public Overrides Function InitializeLifetimeService() As Object
        Return Nothing
    End Function

    Private Shared Function GetValue(Of TKey, TValue)(ByVal Store As Dictionary(Of TKey, TValue), ByVal Key As TKey, ByRef Value As TValue) As Integer
        SyncLock Store
            Dim Found As TValue
            If Not Store.TryGetValue(Key, Found) Then Return 1
            Value = Found
            Return 0
        End SyncLock
    End Function

    ''' <summary>
    ''' Any key is accepted and stored, so a Set on a request or frame name that was never defined
    ''' succeeds here, where the host returns a nonzero status for a name it does not know.
    ''' </summary>
    Private Shared Function SetValue(Of TKey, TValue)(ByVal Store As Dictionary(Of TKey, TValue), ByVal Key As TKey, ByVal Value As TValue) As Integer
        SyncLock Store
            Store(Key) = Value
        End SyncLock
        Return 0
    End Function

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_CBox2Flex.GetCapacityParam,
        cBDRS_AA_L_07_CBox2FlexRt.GetCapacityParam,
        cBDRS_AA_L_07_CBox2MinBarRt.GetCapacityParam,
        cBDRS_AA_L_07_CBox2Shear.GetCapacityParam,
        cBDRS_AA_L_07_CBox2ShearRt.GetCapacityParam,
        cBDRS_AA_L_07_CBox2Stress.GetCapacityParam,
        cBDRS_AA_L_07_CBoxFlex.GetCapacityParam,
        cBDRS_AA_L_07_CBoxFlexRt.GetCapacityParam,
        cBDRS_AA_L_07_CBoxMinBarRt.GetCapacityParam,
        cBDRS_AA_L_07_CBoxPrin.GetCapacityParam,
        cBDRS_AA_L_07_CBoxShear.GetCapacityParam,
        cBDRS_AA_L_07_CBoxShearRt.GetCapacityParam,
        cBDRS_AA_L_07_CBoxStress.GetCapacityParam,
        cBDRS_AA_L_07_PCCFlexRt.GetCapacityParam,
        cBDRS_AA_L_07_PCCMinBarRt.GetCapacityParam,
        cBDRS_AA_L_07_PCCompFlex.GetCapacityParam,
        cBDRS_AA_L_07_PCCompShear.GetCapacityParam,
        cBDRS_AA_L_07_PCCompStress.GetCapacityParam,
        cBDRS_AA_L_07_PCCShearRt.GetCapacityParam,
        cBDRS_AA_L_07_SICompConstNS.GetCapacityParam,
        cBDRS_AA_L_07_SICompConstr.GetCapacityParam,
        cBDRS_AA_L_07_SICompServ.GetCapacityParam,
        cBDRS_AA_L_07_SICompServRt.GetCapacityParam,
        cBDRS_AA_L_07_SICompStr.GetCapacityParam,
        cBDRS_AA_L_07_SICompStrRt.GetCapacityParam,
        cBDRS_AA_L_07_SINCompServRt.GetCapacityParam,
        cBDRS_AA_L_07_SINCompStrRt.GetCapacityParam,
        cBDRS_AA_L_07_SUCompConstNS.GetCapacityParam,
        cBDRS_AA_L_07_SUCompConstr.GetCapacityParam,
        cBDRS_AA_L_07_SUCompServ.GetCapacityParam,
        cBDRS_AA_L_07_SUCompStr.GetCapacityParam,
        cBDRS_AA_S_02_CBoxFlex.GetCapacityParam,
        cBDRS_AA_S_02_CBoxPrin.GetCapacityParam,
        cBDRS_AA_S_02_CBoxShear.GetCapacityParam,
        cBDRS_AA_S_02_CBoxStress.GetCapacityParam,
        cBDRS_CANCSA_S6_06_SteelUCompConstructibility.GetCapacityParam,
        cBDRS_CANCSA_S6_06_SteelUCompConstructibilityNonStgd.GetCapacityParam,
        cBDRS_CANCSA_S6_06_SteelUCompService.GetCapacityParam,
        cBDRS_CANCSA_S6_06_SteelUCompStrength.GetCapacityParam,
        cBDRS_CANCSAS606_CBox2Flex.GetCapacityParam,
        cBDRS_CANCSAS606_CBox2Shr.GetCapacityParam,
        cBDRS_CANCSAS606_CBox2Str.GetCapacityParam,
        cBDRS_CANCSAS606_CBoxFlex.GetCapacityParam,
        cBDRS_CANCSAS606_CBoxShr.GetCapacityParam,
        cBDRS_CANCSAS606_CBoxStr.GetCapacityParam,
        cBDRS_CANCSAS606_PCCompFlex.GetCapacityParam,
        cBDRS_CANCSAS606_PCCompShr.GetCapacityParam,
        cBDRS_CANCSAS606_PCCompStr.GetCapacityParam,
        cBDRS_CJ_D62_04_CBoxCrkPrin.GetCapacityParam,
        cBDRS_CJ_D62_04_CBoxCrkStr.GetCapacityParam,
        cBDRS_CJ_D62_04_CBoxCrkWth.GetCapacityParam,
        cBDRS_CJ_D62_04_CBoxFlex.GetCapacityParam,
        cBDRS_CJ_D62_04_CBoxPrin.GetCapacityParam,
        cBDRS_CJ_D62_04_CBoxShear.GetCapacityParam,
        cBDRS_CJ_D62_04_CBoxStress.GetCapacityParam,
        cBDRS_CJ_D62_04_CBoxTdnStr.GetCapacityParam,
        cBDRS_CSAS606_SICompCnstNS.GetCapacityParam,
        cBDRS_CSAS606_SICompCnstr.GetCapacityParam,
        cBDRS_CSAS606_SICompServ.GetCapacityParam,
        cBDRS_CSAS606_SICompStr.GetCapacityParam,
        cBDRS_EUROCODE_CBox2Flex.GetCapacityParam,
        cBDRS_EUROCODE_CBox2Shr.GetCapacityParam,
        cBDRS_EUROCODE_CBox2Str.GetCapacityParam,
        cBDRS_EUROCODE_CBoxFlex.GetCapacityParam,
        cBDRS_EUROCODE_CBoxShr.GetCapacityParam,
        cBDRS_EUROCODE_CBoxStr.GetCapacityParam,
        cBDRS_EUROCODE_PCCompFlex.GetCapacityParam,
        cBDRS_EUROCODE_PCCompShr.GetCapacityParam,
        cBDRS_EUROCODE_PCCompStr.GetCapacityParam,
        cBDRS_EUROCODE_SICmpCnstNS.GetCapacityParam,
        cBDRS_EUROCODE_SICmpCnstr.GetCapacityParam,
        cBDRS_EUROCODE_SICompServ.GetCapacityParam,
        cBDRS_EUROCODE_SICompSrvRb.GetCapacityParam,
        cBDRS_EUROCODE_SICompUlt.GetCapacityParam,
        cBDRS_EUROCODE_SteelUCompConstructibility.GetCapacityParam,
        cBDRS_EUROCODE_SteelUCompConstructibilityNonStgd.GetCapacityParam,
        cBDRS_EUROCODE_SteelUCompService.GetCapacityParam,
        cBDRS_EUROCODE_SteelUCompServiceRebar.GetCapacityParam,
        cBDRS_EUROCODE_SteelUCompUltimate.GetCapacityParam,
        cBDRS_IRC2010_SteelICompConstructibility.GetCapacityParam,
        cBDRS_IRC2010_SteelICompConstructibilityNonStgd.GetCapacityParam,
        cBDRS_IRC2010_SteelICompRebar.GetCapacityParam,
        cBDRS_IRC2010_SteelICompService.GetCapacityParam,
        cBDRS_IRC2010_SteelICompStrength.GetCapacityParam,
        cBDRS_IRC2010_SteelUCompConstructibility.GetCapacityParam,
        cBDRS_IRC2010_SteelUCompConstructibilityNonStgd.GetCapacityParam,
        cBDRS_IRC2010_SteelUCompRebar.GetCapacityParam,
        cBDRS_IRC2010_SteelUCompService.GetCapacityParam,
        cBDRS_IRC2010_SteelUCompStrength.GetCapacityParam,
        cBDRS_IRC2011_CBox2Flex.GetCapacityParam,
        cBDRS_IRC2011_CBox2Shr.GetCapacityParam,
        cBDRS_IRC2011_CBox2Str.GetCapacityParam,
        cBDRS_IRC2011_CBoxFlex.GetCapacityParam,
        cBDRS_IRC2011_CBoxShr.GetCapacityParam,
        cBDRS_IRC2011_CBoxStr.GetCapacityParam,
        cBDRS_IRC2011_PCCompFlex.GetCapacityParam,
        cBDRS_IRC2011_PCCompShr.GetCapacityParam,
        cBDRS_IRC2011_PCCompStr.GetCapacityParam,
        cBDRS_RussianSNiP_CBox2Flexure.GetCapacityParam,
        cBDRS_RussianSNiP_CBox2Shear.GetCapacityParam,
        cBDRS_RussianSNiP_CBox2Stress.GetCapacityParam,
        cBDRS_RussianSNiP_CBoxFlexure.GetCapacityParam,
        cBDRS_RussianSNiP_CBoxShear.GetCapacityParam,
        cBDRS_RussianSNiP_CBoxStress.GetCapacityParam,
        cBDRS_RussianSNiP_PCCompFlexure.GetCapacityParam,
        cBDRS_RussianSNiP_PCCompShear.GetCapacityParam,
        cBDRS_RussianSNiP_PCCompStress.GetCapacityParam
        Return GetValue(m_Capacity, Tuple.Create(RequestName, Item), Value)
    End Function

    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_CBox2Flex.SetCapacityParam,
        cBDRS_AA_L_07_CBox2FlexRt.SetCapacityParam,
        cBDRS_AA_L_07_CBox2MinBarRt.SetCapacityParam,
        cBDRS_AA_L_07_CBox2Shear.SetCapacityParam,
        cBDRS_AA_L_07_CBox2ShearRt.SetCapacityParam,
        cBDRS_AA_L_07_CBox2Stress.SetCapacityParam,
        cBDRS_AA_L_07_CBoxFlex.SetCapacityParam,
        cBDRS_AA_L_07_CBoxFlexRt.SetCapacityParam,
        cBDRS_AA_L_07_CBoxMinBarRt.SetCapacityParam,
        cBDRS_AA_L_07_CBoxPrin.SetCapacityParam,
        cBDRS_AA_L_07_CBoxShear.SetCapacityParam,
        cBDRS_AA_L_07_CBoxShearRt.SetCapacityParam,
        cBDRS_AA_L_07_CBoxStress.SetCapacityParam,
        cBDRS_AA_L_07_PCCFlexRt.SetCapacityParam,
        cBDRS_AA_L_07_PCCMinBarRt.SetCapacityParam,
        cBDRS_AA_L_07_PCCompFlex.SetCapacityParam,
        cBDRS_AA_L_07_PCCompShear.SetCapacityParam,
        cBDRS_AA_L_07_PCCompStress.SetCapacityParam,
        cBDRS_AA_L_07_PCCShearRt.SetCapacityParam,
        cBDRS_AA_L_07_SICompConstNS.SetCapacityParam,
        cBDRS_AA_L_07_SICompConstr.SetCapacityParam,
        cBDRS_AA_L_07_SICompServ.SetCapacityParam,
        cBDRS_AA_L_07_SICompServRt.SetCapacityParam,
        cBDRS_AA_L_07_SICompStr.SetCapacityParam,
        cBDRS_AA_L_07_SICompStrRt.SetCapacityParam,
        cBDRS_AA_L_07_SINCompServRt.SetCapacityParam,
        cBDRS_AA_L_07_SINCompStrRt.SetCapacityParam,
        cBDRS_AA_L_07_SUCompConstNS.SetCapacityParam,
        cBDRS_AA_L_07_SUCompConstr.SetCapacityParam,
        cBDRS_AA_L_07_SUCompServ.SetCapacityParam,
        cBDRS_AA_L_07_SUCompStr.SetCapacityParam,
        cBDRS_AA_S_02_CBoxFlex.SetCapacityParam,
        cBDRS_AA_S_02_CBoxPrin.SetCapacityParam,
        cBDRS_AA_S_02_CBoxShear.SetCapacityParam,
        cBDRS_AA_S_02_CBoxStress.SetCapacityParam,
        cBDRS_CANCSA_S6_06_SteelUCompConstructibility.SetCapacityParam,
        cBDRS_CANCSA_S6_06_SteelUCompConstructibilityNonStgd.SetCapacityParam,
        cBDRS_CANCSA_S6_06_SteelUCompService.SetCapacityParam,
        cBDRS_CANCSA_S6_06_SteelUCompStrength.SetCapacityParam,
        cBDRS_CANCSAS606_CBox2Flex.SetCapacityParam,
        cBDRS_CANCSAS606_CBox2Shr.SetCapacityParam,
        cBDRS_CANCSAS606_CBox2Str.SetCapacityParam,
        cBDRS_CANCSAS606_CBoxFlex.SetCapacityParam,
        cBDRS_CANCSAS606_CBoxShr.SetCapacityParam,
        cBDRS_CANCSAS606_CBoxStr.SetCapacityParam,
        cBDRS_CANCSAS606_PCCompFlex.SetCapacityParam,
        cBDRS_CANCSAS606_PCCompShr.SetCapacityParam,
        cBDRS_CANCSAS606_PCCompStr.SetCapacityParam,
        cBDRS_CJ_D62_04_CBoxCrkPrin.SetCapacityParam,
        cBDRS_CJ_D62_04_CBoxCrkStr.SetCapacityParam,
        cBDRS_CJ_D62_04_CBoxCrkWth.SetCapacityParam,
        cBDRS_CJ_D62_04_CBoxFlex.SetCapacityParam,
        cBDRS_CJ_D62_04_CBoxPrin.SetCapacityParam,
        cBDRS_CJ_D62_04_CBoxShear.SetCapacityParam,
        cBDRS_CJ_D62_04_CBoxStress.SetCapacityParam,
        cBDRS_CJ_D62_04_CBoxTdnStr.SetCapacityParam,
        cBDRS_CSAS606_SICompCnstNS.SetCapacityParam,
        cBDRS_CSAS606_SICompCnstr.SetCapacityParam,
        cBDRS_CSAS606_SICompServ.SetCapacityParam,
        cBDRS_CSAS606_SICompStr.SetCapacityParam,
        cBDRS_EUROCODE_CBox2Flex.SetCapacityParam,
        cBDRS_EUROCODE_CBox2Shr.SetCapacityParam,
        cBDRS_EUROCODE_CBox2Str.SetCapacityParam,
        cBDRS_EUROCODE_CBoxFlex.SetCapacityParam,
        cBDRS_EUROCODE_CBoxShr.SetCapacityParam,
        cBDRS_EUROCODE_CBoxStr.SetCapacityParam,
        cBDRS_EUROCODE_PCCompFlex.SetCapacityParam,
        cBDRS_EUROCODE_PCCompShr.SetCapacityParam,
        cBDRS_EUROCODE_PCCompStr.SetCapacityParam,
        cBDRS_EUROCODE_SICmpCnstNS.SetCapacityParam,
        cBDRS_EUROCODE_SICmpCnstr.SetCapacityParam,
        cBDRS_EUROCODE_SICompServ.SetCapacityParam,
        cBDRS_EUROCODE_SICompSrvRb.SetCapacityParam,
        cBDRS_EUROCODE_SICompUlt.SetCapacityParam,
        cBDRS_EUROCODE_SteelUCompConstructibility.SetCapacityParam,
        cBDRS_EUROCODE_SteelUCompConstructibilityNonStgd.SetCapacityParam,
        cBDRS_EUROCODE_SteelUCompService.SetCapacityParam,
        cBDRS_EUROCODE_SteelUCompServiceRebar.SetCapacityParam,
        cBDRS_EUROCODE_SteelUCompUltimate.SetCapacityParam,
        cBDRS_IRC2010_SteelICompConstructibility.SetCapacityParam,
        cBDRS_IRC2010_SteelICompConstructibilityNonStgd.SetCapacityParam,
        cBDRS_IRC2010_SteelICompRebar.SetCapacityParam,
        cBDRS_IRC2010_SteelICompService.SetCapacityParam,
        cBDRS_IRC2010_SteelICompStrength.SetCapacityParam,
        cBDRS_IRC2010_SteelUCompConstructibility.SetCapacityParam,
        cBDRS_IRC2010_SteelUCompConstructibilityNonStgd.SetCapacityParam,
        cBDRS_IRC2010_SteelUCompRebar.SetCapacityParam,
        cBDRS_IRC2010_SteelUCompService.SetCapacityParam,
        cBDRS_IRC2010_SteelUCompStrength.SetCapacityParam,
        cBDRS_IRC2011_CBox2Flex.SetCapacityParam,
        cBDRS_IRC2011_CBox2Shr.SetCapacityParam,
        cBDRS_IRC2011_CBox2Str.SetCapacityParam,
        cBDRS_IRC2011_CBoxFlex.SetCapacityParam,
        cBDRS_IRC2011_CBoxShr.SetCapacityParam,
        cBDRS_IRC2011_CBoxStr.SetCapacityParam,
        cBDRS_IRC2011_PCCompFlex.SetCapacityParam,
        cBDRS_IRC2011_PCCompShr.SetCapacityParam,
        cBDRS_IRC2011_PCCompStr.SetCapacityParam,
        cBDRS_RussianSNiP_CBox2Flexure.SetCapacityParam,
        cBDRS_RussianSNiP_CBox2Shear.SetCapacityParam,
        cBDRS_RussianSNiP_CBox2Stress.SetCapacityParam,
        cBDRS_RussianSNiP_CBoxFlexure.SetCapacityParam,
        cBDRS_RussianSNiP_CBoxShear.SetCapacityParam,
        cBDRS_RussianSNiP_CBoxStress.SetCapacityParam,
        cBDRS_RussianSNiP_PCCompFlexure.SetCapacityParam,
        cBDRS_RussianSNiP_PCCompShear.SetCapacityParam,
        cBDRS_RussianSNiP_PCCompStress.SetCapacityParam
        Return SetValue(m_Capacity, Tuple.Create(RequestName, Item), Value)
    End Function

    Private Function GetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As String) As Integer Implements cBDRS_AA_L_07_CBox2Shear.GetCapacityParamString,
        cBDRS_AA_L_07_CBox2ShearRt.GetCapacityParamString,
        cBDRS_AA_L_07_CBoxShear.GetCapacityParamString,
        cBDRS_AA_L_07_CBoxShearRt.GetCapacityParamString,
        cBDRS_AA_L_07_PCCompShear.GetCapacityParamString,
        cBDRS_AA_L_07_PCCShearRt.GetCapacityParamString,
        cBDRS_AA_S_02_CBoxShear.GetCapacityParamString,
        cBDRS_CANCSAS606_CBox2Shr.GetCapacityParamString,
        cBDRS_CANCSAS606_CBoxShr.GetCapacityParamString,
        cBDRS_CANCSAS606_PCCompShr.GetCapacityParamString,
        cBDRS_CJ_D62_04_CBoxShear.GetCapacityParamString,
        cBDRS_EUROCODE_CBox2Shr.GetCapacityParamString,
        cBDRS_EUROCODE_CBoxShr.GetCapacityParamString,
        cBDRS_EUROCODE_PCCompShr.GetCapacityParamString,
        cBDRS_IRC2011_CBox2Shr.GetCapacityParamString,
        cBDRS_IRC2011_CBoxShr.GetCapacityParamString,
        cBDRS_IRC2011_PCCompShr.GetCapacityParamString,
        cBDRS_RussianSNiP_CBox2Shear.GetCapacityParamString,
        cBDRS_RussianSNiP_CBoxShear.GetCapacityParamString,
        cBDRS_RussianSNiP_PCCompShear.GetCapacityParamString
        Return GetValue(m_CapacityString, Tuple.Create(RequestName, Item), Value)
    End Function

    Private Function SetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As String) As Integer Implements cBDRS_AA_L_07_CBox2Shear.SetCapacityParamString,
        cBDRS_AA_L_07_CBox2ShearRt.SetCapacityParamString,
        cBDRS_AA_L_07_CBoxShear.SetCapacityParamString,
        cBDRS_AA_L_07_CBoxShearRt.SetCapacityParamString,
        cBDRS_AA_L_07_PCCompShear.SetCapacityParamString,
        cBDRS_AA_L_07_PCCShearRt.SetCapacityParamString,
        cBDRS_AA_S_02_CBoxShear.SetCapacityParamString,
        cBDRS_CANCSAS606_CBox2Shr.SetCapacityParamString,
        cBDRS_CANCSAS606_CBoxShr.SetCapacityParamString,
        cBDRS_CANCSAS606_PCCompShr.SetCapacityParamString,
        cBDRS_CJ_D62_04_CBoxShear.SetCapacityParamString,
        cBDRS_EUROCODE_CBox2Shr.SetCapacityParamString,
        cBDRS_EUROCODE_CBoxShr.SetCapacityParamString,
        cBDRS_EUROCODE_PCCompShr.SetCapacityParamString,
        cBDRS_IRC2011_CBox2Shr.SetCapacityParamString,
        cBDRS_IRC2011_CBoxShr.SetCapacityParamString,
        cBDRS_IRC2011_PCCompShr.SetCapacityParamString,
        cBDRS_RussianSNiP_CBox2Shear.SetCapacityParamString,
        cBDRS_RussianSNiP_CBoxShear.SetCapacityParamString,
        cBDRS_RussianSNiP_PCCompShear.SetCapacityParamString
        Return SetValue(m_CapacityString, Tuple.Create(RequestName, Item), Value)
    End Function

    Private Function GetDemandParam(ByVal RequestName As String, ByVal DemandName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_SICompConstNS.GetDemandParam,
        cBDRS_AA_L_07_SUCompConstNS.GetDemandParam,
        cBDRS_AA_S_02_CBoxPrin.GetDemandParam,
        cBDRS_AA_S_02_CBoxStress.GetDemandParam,
        cBDRS_CANCSA_S6_06_SteelUCompConstructibilityNonStgd.GetDemandParam,
        cBDRS_CJ_D62_04_CBoxCrkPrin.GetDemandParam,
        cBDRS_CJ_D62_04_CBoxCrkStr.GetDemandParam,
        cBDRS_CJ_D62_04_CBoxFlex.GetDemandParam,
        cBDRS_CJ_D62_04_CBoxPrin.GetDemandParam,
        cBDRS_CJ_D62_04_CBoxStress.GetDemandParam,
        cBDRS_CSAS606_SICompCnstNS.GetDemandParam,
        cBDRS_EUROCODE_SICmpCnstNS.GetDemandParam,
        cBDRS_EUROCODE_SteelUCompConstructibilityNonStgd.GetDemandParam,
        cBDRS_IRC2010_SteelICompConstructibilityNonStgd.GetDemandParam,
        cBDRS_IRC2010_SteelUCompConstructibilityNonStgd.GetDemandParam
        Return GetValue(m_Demand, Tuple.Create(RequestName, DemandName, Item), Value)
    End Function

    Private Function SetDemandParam(ByVal RequestName As String, ByVal DemandName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_SICompConstNS.SetDemandParam,
        cBDRS_AA_L_07_SUCompConstNS.SetDemandParam,
        cBDRS_AA_S_02_CBoxPrin.SetDemandParam,
        cBDRS_AA_S_02_CBoxStress.SetDemandParam,
        cBDRS_CANCSA_S6_06_SteelUCompConstructibilityNonStgd.SetDemandParam,
        cBDRS_CJ_D62_04_CBoxCrkPrin.SetDemandParam,
        cBDRS_CJ_D62_04_CBoxCrkStr.SetDemandParam,
        cBDRS_CJ_D62_04_CBoxFlex.SetDemandParam,
        cBDRS_CJ_D62_04_CBoxPrin.SetDemandParam,
        cBDRS_CJ_D62_04_CBoxStress.SetDemandParam,
        cBDRS_CSAS606_SICompCnstNS.SetDemandParam,
        cBDRS_EUROCODE_SICmpCnstNS.SetDemandParam,
        cBDRS_EUROCODE_SteelUCompConstructibilityNonStgd.SetDemandParam,
        cBDRS_IRC2010_SteelICompConstructibilityNonStgd.SetDemandParam,
        cBDRS_IRC2010_SteelUCompConstructibilityNonStgd.SetDemandParam
        Return SetValue(m_Demand, Tuple.Create(RequestName, DemandName, Item), Value)
    End Function

    Private Function GetCheckType(ByVal RequestName As String, ByRef CheckType As Integer) As Integer Implements cBDRS_AASHTO_LRFD_2007.GetCheckType,
        cBDRS_AASHTO_STD_2002.GetCheckType,
        cBDRS_CAN_CSA_S6_06.GetCheckType,
        cBDRS_EUROCODE.GetCheckType,
        cBDRS_IRC2011.GetCheckType,
        cBDRS_JTG_D62_2004.GetCheckType,
        cBDRS_RussianSNiP.GetCheckType
        Return GetValue(m_CheckType, RequestName, CheckType)
    End Function

    Private Function SetCheckType(ByVal RequestName As String, ByVal CheckType As Integer) As Integer Implements cBDRS_AASHTO_LRFD_2007.SetCheckType,
        cBDRS_AASHTO_STD_2002.SetCheckType,
        cBDRS_CAN_CSA_S6_06.SetCheckType,
        cBDRS_EUROCODE.SetCheckType,
        cBDRS_IRC2011.SetCheckType,
        cBDRS_JTG_D62_2004.SetCheckType,
        cBDRS_RussianSNiP.SetCheckType
        Return SetValue(m_CheckType, RequestName, CheckType)
    End Function

    Private Function GetLiveLoadDistrib(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AASHTO_LRFD_2007.GetLiveLoadDistrib,
        cBDRS_CAN_CSA_S6_06.GetLiveLoadDistrib,
        cBDRS_EUROCODE.GetLiveLoadDistrib,
        cBDRS_IRC2011.GetLiveLoadDistrib,
        cBDRS_RussianSNiP.GetLiveLoadDistrib
        Return GetValue(m_LiveLoadDistrib, Tuple.Create(RequestName, Item), Value)
    End Function

    Private Function SetLiveLoadDistrib(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AASHTO_LRFD_2007.SetLiveLoadDistrib,
        cBDRS_CAN_CSA_S6_06.SetLiveLoadDistrib,
        cBDRS_EUROCODE.SetLiveLoadDistrib,
        cBDRS_IRC2011.SetLiveLoadDistrib,
        cBDRS_RussianSNiP.SetLiveLoadDistrib
        Return SetValue(m_LiveLoadDistrib, Tuple.Create(RequestName, Item), Value)
    End Function

    ''' <summary>
    ''' An item never set returns 1 here and leaves Value and ProgDet untouched, where the host
    ''' returns its program-determined value with ProgDet True; a stored item always reports ProgDet
    ''' False.
    ''' </summary>
    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoAASHTO_07.GetOverwrite,
        cDCoAASHTO_12.GetOverwrite,
        cDCoAASHTO_14.GetOverwrite,
        cDCoACI318_05_IBC2003.GetOverwrite,
        cDCoACI318_08_IBC2009.GetOverwrite,
        cDCoACI318_11.GetOverwrite,
        cDCoChinese_2002.GetOverwrite,
        cDCoChinese_2010.GetOverwrite,
        cDCoCSA_A23_3_04.GetOverwrite,
        cDCoEurocode_2_2004.GetOverwrite
        Dim Status As Integer = GetValue(m_Overwrite, Tuple.Create(Name, Item), Value)
        If Status = 0 Then ProgDet = False
        Return Status
    End Function

    ''' <summary>
    ''' ItemType is ignored here, and the value is stored under Name as given, whereas the host
    ''' applies it to each object of the named group, or to the selected objects, when ItemType is
    ''' Group or SelectedObjects.
    ''' </summary>
    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoAASHTO_07.SetOverwrite,
        cDCoAASHTO_12.SetOverwrite,
        cDCoAASHTO_14.SetOverwrite,
        cDCoACI318_05_IBC2003.SetOverwrite,
        cDCoACI318_08_IBC2009.SetOverwrite,
        cDCoACI318_11.SetOverwrite,
        cDCoChinese_2002.SetOverwrite,
        cDCoChinese_2010.SetOverwrite,
        cDCoCSA_A23_3_04.SetOverwrite,
        cDCoEurocode_2_2004.SetOverwrite
        Return SetValue(m_Overwrite, Tuple.Create(Name, Item), Value)
    End Function

    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoAASHTO_07.GetPreference,
        cDCoAASHTO_12.GetPreference,
        cDCoAASHTO_14.GetPreference,
        cDCoACI318_05_IBC2003.GetPreference,
        cDCoACI318_08_IBC2009.GetPreference,
        cDCoACI318_11.GetPreference,
        cDCoChinese_2002.GetPreference,
        cDCoChinese_2010.GetPreference,
        cDCoCSA_A23_3_04.GetPreference,
        cDCoEurocode_2_2004.GetPreference
        Return GetValue(m_Preference, Item, Value)
    End Function

    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoAASHTO_07.SetPreference,
        cDCoAASHTO_12.SetPreference,
        cDCoAASHTO_14.SetPreference,
        cDCoACI318_05_IBC2003.SetPreference,
        cDCoACI318_08_IBC2009.SetPreference,
        cDCoACI318_11.SetPreference,
        cDCoChinese_2002.SetPreference,
        cDCoChinese_2010.SetPreference,
        cDCoCSA_A23_3_04.SetPreference,
        cDCoEurocode_2_2004.SetPreference
        Return SetValue(m_Preference, Item, Value)
    End Function

    ' The sub-objects of the rating groups: the client's own wrappers build the children, so the
    ' host hands out none.
    Private ReadOnly Property AASHTO_LRFD_2007_ConcBoxFlexure As cBDRS_AA_L_07_CBoxFlex Implements cBDRS_AASHTO_LRFD_2007.ConcBoxFlexure
    Private ReadOnly Property AASHTO_LRFD_2007_ConcBoxFlexureRating As cBDRS_AA_L_07_CBoxFlexRt Implements cBDRS_AASHTO_LRFD_2007.ConcBoxFlexureRating
    Private ReadOnly Property AASHTO_LRFD_2007_ConcBoxMinBarRating As cBDRS_AA_L_07_CBoxMinBarRt Implements cBDRS_AASHTO_LRFD_2007.ConcBoxMinBarRating
    Private ReadOnly Property AASHTO_LRFD_2007_ConcBoxPrincipal As cBDRS_AA_L_07_CBoxPrin Implements cBDRS_AASHTO_LRFD_2007.ConcBoxPrincipal
    Private ReadOnly Property AASHTO_LRFD_2007_ConcBoxShear As cBDRS_AA_L_07_CBoxShear Implements cBDRS_AASHTO_LRFD_2007.ConcBoxShear
    Private ReadOnly Property AASHTO_LRFD_2007_ConcBoxShearRating As cBDRS_AA_L_07_CBoxShearRt Implements cBDRS_AASHTO_LRFD_2007.ConcBoxShearRating
    Private ReadOnly Property AASHTO_LRFD_2007_ConcBoxStress As cBDRS_AA_L_07_CBoxStress Implements cBDRS_AASHTO_LRFD_2007.ConcBoxStress
    Private ReadOnly Property AASHTO_LRFD_2007_ConcBox2Flexure As cBDRS_AA_L_07_CBox2Flex Implements cBDRS_AASHTO_LRFD_2007.ConcBox2Flexure
    Private ReadOnly Property AASHTO_LRFD_2007_ConcBox2FlexureRating As cBDRS_AA_L_07_CBox2FlexRt Implements cBDRS_AASHTO_LRFD_2007.ConcBox2FlexureRating
    Private ReadOnly Property AASHTO_LRFD_2007_ConcBox2MinBarRating As cBDRS_AA_L_07_CBox2MinBarRt Implements cBDRS_AASHTO_LRFD_2007.ConcBox2MinBarRating
    Private ReadOnly Property AASHTO_LRFD_2007_ConcBox2Shear As cBDRS_AA_L_07_CBox2Shear Implements cBDRS_AASHTO_LRFD_2007.ConcBox2Shear
    Private ReadOnly Property AASHTO_LRFD_2007_ConcBox2ShearRating As cBDRS_AA_L_07_CBox2ShearRt Implements cBDRS_AASHTO_LRFD_2007.ConcBox2ShearRating
    Private ReadOnly Property AASHTO_LRFD_2007_ConcBox2Stress As cBDRS_AA_L_07_CBox2Stress Implements cBDRS_AASHTO_LRFD_2007.ConcBox2Stress
    Private ReadOnly Property AASHTO_LRFD_2007_PrecastCompFlexure As cBDRS_AA_L_07_PCCompFlex Implements cBDRS_AASHTO_LRFD_2007.PrecastCompFlexure
    Private ReadOnly Property AASHTO_LRFD_2007_PrecastCompFlexureRating As cBDRS_AA_L_07_PCCFlexRt Implements cBDRS_AASHTO_LRFD_2007.PrecastCompFlexureRating
    Private ReadOnly Property AASHTO_LRFD_2007_PrecastCompMinBarRating As cBDRS_AA_L_07_PCCMinBarRt Implements cBDRS_AASHTO_LRFD_2007.PrecastCompMinBarRating
    Private ReadOnly Property AASHTO_LRFD_2007_PrecastCompShear As cBDRS_AA_L_07_PCCompShear Implements cBDRS_AASHTO_LRFD_2007.PrecastCompShear
    Private ReadOnly Property AASHTO_LRFD_2007_PrecastCompShearRating As cBDRS_AA_L_07_PCCShearRt Implements cBDRS_AASHTO_LRFD_2007.PrecastCompShearRating
    Private ReadOnly Property AASHTO_LRFD_2007_PrecastCompStress As cBDRS_AA_L_07_PCCompStress Implements cBDRS_AASHTO_LRFD_2007.PrecastCompStress
    Private ReadOnly Property AASHTO_LRFD_2007_SteelICompConstruct As cBDRS_AA_L_07_SICompConstr Implements cBDRS_AASHTO_LRFD_2007.SteelICompConstruct
    Private ReadOnly Property AASHTO_LRFD_2007_SteelICompConstructNonStgd As cBDRS_AA_L_07_SICompConstNS Implements cBDRS_AASHTO_LRFD_2007.SteelICompConstructNonStgd
    Private ReadOnly Property AASHTO_LRFD_2007_SteelICompService As cBDRS_AA_L_07_SICompServ Implements cBDRS_AASHTO_LRFD_2007.SteelICompService
    Private ReadOnly Property AASHTO_LRFD_2007_SteelICompServiceRating As cBDRS_AA_L_07_SICompServRt Implements cBDRS_AASHTO_LRFD_2007.SteelICompServiceRating
    Private ReadOnly Property AASHTO_LRFD_2007_SteelICompStrength As cBDRS_AA_L_07_SICompStr Implements cBDRS_AASHTO_LRFD_2007.SteelICompStrength
    Private ReadOnly Property AASHTO_LRFD_2007_SteelICompStrengthRating As cBDRS_AA_L_07_SICompStrRt Implements cBDRS_AASHTO_LRFD_2007.SteelICompStrengthRating
    Private ReadOnly Property AASHTO_LRFD_2007_SteelINonCompServiceRating As cBDRS_AA_L_07_SINCompServRt Implements cBDRS_AASHTO_LRFD_2007.SteelINonCompServiceRating
    Private ReadOnly Property AASHTO_LRFD_2007_SteelINonCompStrengthRating As cBDRS_AA_L_07_SINCompStrRt Implements cBDRS_AASHTO_LRFD_2007.SteelINonCompStrengthRating
    Private ReadOnly Property AASHTO_LRFD_2007_SteelUCompConstruct As cBDRS_AA_L_07_SUCompConstr Implements cBDRS_AASHTO_LRFD_2007.SteelUCompConstruct
    Private ReadOnly Property AASHTO_LRFD_2007_SteelUCompConstructNonStgd As cBDRS_AA_L_07_SUCompConstNS Implements cBDRS_AASHTO_LRFD_2007.SteelUCompConstructNonStgd
    Private ReadOnly Property AASHTO_LRFD_2007_SteelUCompService As cBDRS_AA_L_07_SUCompServ Implements cBDRS_AASHTO_LRFD_2007.SteelUCompService
    Private ReadOnly Property AASHTO_LRFD_2007_SteelUCompStrength As cBDRS_AA_L_07_SUCompStr Implements cBDRS_AASHTO_LRFD_2007.SteelUCompStrength
    Private ReadOnly Property AASHTO_STD_2002_ConcBoxFlexure As cBDRS_AA_S_02_CBoxFlex Implements cBDRS_AASHTO_STD_2002.ConcBoxFlexure
    Private ReadOnly Property AASHTO_STD_2002_ConcBoxPrincipal As cBDRS_AA_S_02_CBoxPrin Implements cBDRS_AASHTO_STD_2002.ConcBoxPrincipal
    Private ReadOnly Property AASHTO_STD_2002_ConcBoxShear As cBDRS_AA_S_02_CBoxShear Implements cBDRS_AASHTO_STD_2002.ConcBoxShear
    Private ReadOnly Property AASHTO_STD_2002_ConcBoxStress As cBDRS_AA_S_02_CBoxStress Implements cBDRS_AASHTO_STD_2002.ConcBoxStress
    Private ReadOnly Property CAN_CSA_S6_06_SteelICompConstruct As cBDRS_CSAS606_SICompCnstr Implements cBDRS_CAN_CSA_S6_06.SteelICompConstruct
    Private ReadOnly Property CAN_CSA_S6_06_SteelICompConstructNonStgd As cBDRS_CSAS606_SICompCnstNS Implements cBDRS_CAN_CSA_S6_06.SteelICompConstructNonStgd
    Private ReadOnly Property CAN_CSA_S6_06_SteelICompService As cBDRS_CSAS606_SICompServ Implements cBDRS_CAN_CSA_S6_06.SteelICompService
    Private ReadOnly Property CAN_CSA_S6_06_SteelICompStrength As cBDRS_CSAS606_SICompStr Implements cBDRS_CAN_CSA_S6_06.SteelICompStrength
    Private ReadOnly Property CAN_CSA_S6_06_PrecastCompFlexure As cBDRS_CANCSAS606_PCCompFlex Implements cBDRS_CAN_CSA_S6_06.PrecastCompFlexure
    Private ReadOnly Property CAN_CSA_S6_06_PrecastCompShear As cBDRS_CANCSAS606_PCCompShr Implements cBDRS_CAN_CSA_S6_06.PrecastCompShear
    Private ReadOnly Property CAN_CSA_S6_06_PrecastCompStress As cBDRS_CANCSAS606_PCCompStr Implements cBDRS_CAN_CSA_S6_06.PrecastCompStress
    Private ReadOnly Property CAN_CSA_S6_06_ConcBoxFlexure As cBDRS_CANCSAS606_CBoxFlex Implements cBDRS_CAN_CSA_S6_06.ConcBoxFlexure
    Private ReadOnly Property CAN_CSA_S6_06_ConcBoxShear As cBDRS_CANCSAS606_CBoxShr Implements cBDRS_CAN_CSA_S6_06.ConcBoxShear
    Private ReadOnly Property CAN_CSA_S6_06_ConcBoxStress As cBDRS_CANCSAS606_CBoxStr Implements cBDRS_CAN_CSA_S6_06.ConcBoxStress
    Private ReadOnly Property CAN_CSA_S6_06_ConcBox2Flexure As cBDRS_CANCSAS606_CBox2Flex Implements cBDRS_CAN_CSA_S6_06.ConcBox2Flexure
    Private ReadOnly Property CAN_CSA_S6_06_ConcBox2Shear As cBDRS_CANCSAS606_CBox2Shr Implements cBDRS_CAN_CSA_S6_06.ConcBox2Shear
    Private ReadOnly Property CAN_CSA_S6_06_ConcBox2Stress As cBDRS_CANCSAS606_CBox2Str Implements cBDRS_CAN_CSA_S6_06.ConcBox2Stress
    Private ReadOnly Property CAN_CSA_S6_06_SteelUCompConstruct As cBDRS_CANCSA_S6_06_SteelUCompConstructibility Implements cBDRS_CAN_CSA_S6_06.SteelUCompConstruct
    Private ReadOnly Property CAN_CSA_S6_06_SteelUCompConstructNonStgd As cBDRS_CANCSA_S6_06_SteelUCompConstructibilityNonStgd Implements cBDRS_CAN_CSA_S6_06.SteelUCompConstructNonStgd
    Private ReadOnly Property CAN_CSA_S6_06_SteelUCompService As cBDRS_CANCSA_S6_06_SteelUCompService Implements cBDRS_CAN_CSA_S6_06.SteelUCompService
    Private ReadOnly Property CAN_CSA_S6_06_SteelUCompStrength As cBDRS_CANCSA_S6_06_SteelUCompStrength Implements cBDRS_CAN_CSA_S6_06.SteelUCompStrength
    Private ReadOnly Property EUROCODE_SteelICompConstruct As cBDRS_EUROCODE_SICmpCnstr Implements cBDRS_EUROCODE.SteelICompConstruct
    Private ReadOnly Property EUROCODE_SteelICompConstructNonStgd As cBDRS_EUROCODE_SICmpCnstNS Implements cBDRS_EUROCODE.SteelICompConstructNonStgd
    Private ReadOnly Property EUROCODE_SteelICompRebar As cBDRS_EUROCODE_SICompSrvRb Implements cBDRS_EUROCODE.SteelICompRebar
    Private ReadOnly Property EUROCODE_SteelICompService As cBDRS_EUROCODE_SICompServ Implements cBDRS_EUROCODE.SteelICompService
    Private ReadOnly Property EUROCODE_SteelICompStrength As cBDRS_EUROCODE_SICompUlt Implements cBDRS_EUROCODE.SteelICompStrength
    Private ReadOnly Property EUROCODE_PrecastCompFlexure As cBDRS_EUROCODE_PCCompFlex Implements cBDRS_EUROCODE.PrecastCompFlexure
    Private ReadOnly Property EUROCODE_PrecastCompShear As cBDRS_EUROCODE_PCCompShr Implements cBDRS_EUROCODE.PrecastCompShear
    Private ReadOnly Property EUROCODE_PrecastCompStress As cBDRS_EUROCODE_PCCompStr Implements cBDRS_EUROCODE.PrecastCompStress
    Private ReadOnly Property EUROCODE_ConcBoxFlexure As cBDRS_EUROCODE_CBoxFlex Implements cBDRS_EUROCODE.ConcBoxFlexure
    Private ReadOnly Property EUROCODE_ConcBoxShear As cBDRS_EUROCODE_CBoxShr Implements cBDRS_EUROCODE.ConcBoxShear
    Private ReadOnly Property EUROCODE_ConcBoxStress As cBDRS_EUROCODE_CBoxStr Implements cBDRS_EUROCODE.ConcBoxStress
    Private ReadOnly Property EUROCODE_ConcBox2Flexure As cBDRS_EUROCODE_CBox2Flex Implements cBDRS_EUROCODE.ConcBox2Flexure
    Private ReadOnly Property EUROCODE_ConcBox2Shear As cBDRS_EUROCODE_CBox2Shr Implements cBDRS_EUROCODE.ConcBox2Shear
    Private ReadOnly Property EUROCODE_ConcBox2Stress As cBDRS_EUROCODE_CBox2Str Implements cBDRS_EUROCODE.ConcBox2Stress
    Private ReadOnly Property EUROCODE_SteelUCompConstruct As cBDRS_EUROCODE_SteelUCompConstructibility Implements cBDRS_EUROCODE.SteelUCompConstruct
    Private ReadOnly Property EUROCODE_SteelUCompConstructNonStgd As cBDRS_EUROCODE_SteelUCompConstructibilityNonStgd Implements cBDRS_EUROCODE.SteelUCompConstructNonStgd
    Private ReadOnly Property EUROCODE_SteelUCompRebar As cBDRS_EUROCODE_SteelUCompServiceRebar Implements cBDRS_EUROCODE.SteelUCompRebar
    Private ReadOnly Property EUROCODE_SteelUCompService As cBDRS_EUROCODE_SteelUCompService Implements cBDRS_EUROCODE.SteelUCompService
    Private ReadOnly Property EUROCODE_SteelUCompStrength As cBDRS_EUROCODE_SteelUCompUltimate Implements cBDRS_EUROCODE.SteelUCompStrength
    Private ReadOnly Property IRC2011_ConcBoxFlexure As cBDRS_IRC2011_CBoxFlex Implements cBDRS_IRC2011.ConcBoxFlexure
    Private ReadOnly Property IRC2011_ConcBoxShear As cBDRS_IRC2011_CBoxShr Implements cBDRS_IRC2011.ConcBoxShear
    Private ReadOnly Property IRC2011_ConcBoxStress As cBDRS_IRC2011_CBoxStr Implements cBDRS_IRC2011.ConcBoxStress
    Private ReadOnly Property IRC2011_ConcBox2Flexure As cBDRS_IRC2011_CBox2Flex Implements cBDRS_IRC2011.ConcBox2Flexure
    Private ReadOnly Property IRC2011_ConcBox2Shear As cBDRS_IRC2011_CBox2Shr Implements cBDRS_IRC2011.ConcBox2Shear
    Private ReadOnly Property IRC2011_ConcBox2Stress As cBDRS_IRC2011_CBox2Str Implements cBDRS_IRC2011.ConcBox2Stress
    Private ReadOnly Property IRC2011_PrecastCompFlexure As cBDRS_IRC2011_PCCompFlex Implements cBDRS_IRC2011.PrecastCompFlexure
    Private ReadOnly Property IRC2011_PrecastCompShear As cBDRS_IRC2011_PCCompShr Implements cBDRS_IRC2011.PrecastCompShear
    Private ReadOnly Property IRC2011_PrecastCompStress As cBDRS_IRC2011_PCCompStr Implements cBDRS_IRC2011.PrecastCompStress
    Private ReadOnly Property IRC2011_SteelICompConstruct As cBDRS_IRC2010_SteelICompConstructibility Implements cBDRS_IRC2011.SteelICompConstruct
    Private ReadOnly Property IRC2011_SteelICompConstructNonStgd As cBDRS_IRC2010_SteelICompConstructibilityNonStgd Implements cBDRS_IRC2011.SteelICompConstructNonStgd
    Private ReadOnly Property IRC2011_SteelICompRebar As cBDRS_IRC2010_SteelICompRebar Implements cBDRS_IRC2011.SteelICompRebar
    Private ReadOnly Property IRC2011_SteelICompService As cBDRS_IRC2010_SteelICompService Implements cBDRS_IRC2011.SteelICompService
    Private ReadOnly Property IRC2011_SteelICompStrength As cBDRS_IRC2010_SteelICompStrength Implements cBDRS_IRC2011.SteelICompStrength
    Private ReadOnly Property IRC2011_SteelUCompConstruct As cBDRS_IRC2010_SteelUCompConstructibility Implements cBDRS_IRC2011.SteelUCompConstruct
    Private ReadOnly Property IRC2011_SteelUCompConstructNonStgd As cBDRS_IRC2010_SteelUCompConstructibilityNonStgd Implements cBDRS_IRC2011.SteelUCompConstructNonStgd
    Private ReadOnly Property IRC2011_SteelUCompRebar As cBDRS_IRC2010_SteelUCompRebar Implements cBDRS_IRC2011.SteelUCompRebar
    Private ReadOnly Property IRC2011_SteelUCompService As cBDRS_IRC2010_SteelUCompService Implements cBDRS_IRC2011.SteelUCompService
    Private ReadOnly Property IRC2011_SteelUCompStrength As cBDRS_IRC2010_SteelUCompStrength Implements cBDRS_IRC2011.SteelUCompStrength
    Private ReadOnly Property JTG_D62_2004_ConcBoxCrackPrincipal As cBDRS_CJ_D62_04_CBoxCrkPrin Implements cBDRS_JTG_D62_2004.ConcBoxCrackPrincipal
    Private ReadOnly Property JTG_D62_2004_ConcBoxCrackStress As cBDRS_CJ_D62_04_CBoxCrkStr Implements cBDRS_JTG_D62_2004.ConcBoxCrackStress
    Private ReadOnly Property JTG_D62_2004_ConcBoxCrackWidth As cBDRS_CJ_D62_04_CBoxCrkWth Implements cBDRS_JTG_D62_2004.ConcBoxCrackWidth
    Private ReadOnly Property JTG_D62_2004_ConcBoxFlexure As cBDRS_CJ_D62_04_CBoxFlex Implements cBDRS_JTG_D62_2004.ConcBoxFlexure
    Private ReadOnly Property JTG_D62_2004_ConcBoxPrincipal As cBDRS_CJ_D62_04_CBoxPrin Implements cBDRS_JTG_D62_2004.ConcBoxPrincipal
    Private ReadOnly Property JTG_D62_2004_ConcBoxShear As cBDRS_CJ_D62_04_CBoxShear Implements cBDRS_JTG_D62_2004.ConcBoxShear
    Private ReadOnly Property JTG_D62_2004_ConcBoxStress As cBDRS_CJ_D62_04_CBoxStress Implements cBDRS_JTG_D62_2004.ConcBoxStress
    Private ReadOnly Property JTG_D62_2004_ConcBoxTendonStress As cBDRS_CJ_D62_04_CBoxTdnStr Implements cBDRS_JTG_D62_2004.ConcBoxTendonStress
    Private ReadOnly Property RussianSNiP_ConcBoxFlexure As cBDRS_RussianSNiP_CBoxFlexure Implements cBDRS_RussianSNiP.ConcBoxFlexure
    Private ReadOnly Property RussianSNiP_ConcBoxShear As cBDRS_RussianSNiP_CBoxShear Implements cBDRS_RussianSNiP.ConcBoxShear
    Private ReadOnly Property RussianSNiP_ConcBoxStress As cBDRS_RussianSNiP_CBoxStress Implements cBDRS_RussianSNiP.ConcBoxStress
    Private ReadOnly Property RussianSNiP_ConcBox2Flexure As cBDRS_RussianSNiP_CBox2Flexure Implements cBDRS_RussianSNiP.ConcBox2Flexure
    Private ReadOnly Property RussianSNiP_ConcBox2Shear As cBDRS_RussianSNiP_CBox2Shear Implements cBDRS_RussianSNiP.ConcBox2Shear
    Private ReadOnly Property RussianSNiP_ConcBox2Stress As cBDRS_RussianSNiP_CBox2Stress Implements cBDRS_RussianSNiP.ConcBox2Stress
    Private ReadOnly Property RussianSNiP_PrecastCompFlexure As cBDRS_RussianSNiP_PCCompFlexure Implements cBDRS_RussianSNiP.PrecastCompFlexure
    Private ReadOnly Property RussianSNiP_PrecastCompShear As cBDRS_RussianSNiP_PCCompShear Implements cBDRS_RussianSNiP.PrecastCompShear
    Private ReadOnly Property RussianSNiP_PrecastCompStress As cBDRS_RussianSNiP_PCCompStress Implements cBDRS_RussianSNiP.PrecastCompStress
End Class
