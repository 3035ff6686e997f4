''' <summary>
''' Every test goes through cApi, the wrappers and the IPC channel to the host stand-in, which this
''' process serves once, on a channel name of its own.
''' </summary>
Public Class ApiTests
    Private Shared ReadOnly m_ChannelName As String = Serve()

    Private Const RequestName As String = "Request1"
    Private Const DemandName As String = "Demand1"
    Private Const Item As Integer = 3

    Private ReadOnly m_Api As New cApi(m_ChannelName)

    Private Shared Function Serve() As String
        Dim Name As String = "nortatia-tests-" & Guid.NewGuid().ToString("N")
        cHostStandIn.Serve(Name)
        Return Name
    End Function

    ''' <summary>
    ''' Calls member Name of interface Iface on Target. ByRef outputs come back in Args.
    ''' </summary>
    Private Shared Function CallOn(ByVal Target As Object, ByVal Iface As Type, ByVal Name As String, ByVal ParamArray Args() As Object) As Object
        Return Iface.GetMethod(Name).Invoke(Target, Args)
    End Function

    ''' <summary>
    ''' Check type and live-load distribution round trips on the group, then a capacity, string
    ''' capacity and demand round trip on every child that has them. All children get the same
    ''' RequestName and Item but their own value, and every value is read back only after all are
    ''' set, so two children served by one host object, or a property that hands out the wrong child,
    ''' fail.
    ''' </summary>
    Private Sub CheckGroup(Of T)(ByVal Group As T, ByVal Seed As Integer)
        Dim Iface As Type = GetType(T)
        Dim Children = Iface.GetProperties()
        For Pass As Integer = 0 To 1
            RoundTrip(Pass, Group, Iface, "CheckType", New Object() {RequestName}, Seed * 11, -1)
            If Iface.GetMethod("SetLiveLoadDistrib") IsNot Nothing Then
                RoundTrip(Pass, Group, Iface, "LiveLoadDistrib", New Object() {RequestName, Item}, Seed + 0.5, -1.0)
            End If
            For Index As Integer = 0 To Children.Length - 1
                Dim Child As Object = Children(Index).GetValue(Group)
                Dim ChildType As Type = Children(Index).PropertyType
                Dim Value As Double = Seed * 1000 + Index
                RoundTrip(Pass, Child, ChildType, "CapacityParam", New Object() {RequestName, Item}, Value, -1.0)
                If ChildType.GetMethod("SetCapacityParamString") IsNot Nothing Then
                    RoundTrip(Pass, Child, ChildType, "CapacityParamString", New Object() {RequestName, Item}, "Text" & Value, "")
                End If
                If ChildType.GetMethod("SetDemandParam") IsNot Nothing Then
                    RoundTrip(Pass, Child, ChildType, "DemandParam", New Object() {RequestName, DemandName, Item}, Value + 0.25, -1.0)
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Pass 0 calls Set with Keys and Value; pass 1 calls Get with Keys and an output that starts
    ''' at Initial, and expects Value back.
    ''' </summary>
    Private Shared Sub RoundTrip(ByVal Pass As Integer, ByVal Target As Object, ByVal Iface As Type, ByVal Name As String, ByVal Keys() As Object, ByVal Value As Object, ByVal Initial As Object)
        Dim Args() As Object = Keys.Concat({If(Pass = 0, Value, Initial)}).ToArray()
        Assert.Equal(0, CallOn(Target, Iface, If(Pass = 0, "Set", "Get") & Name, Args))
        Assert.Equal(Value, Args(Args.Length - 1))
    End Sub

    <Fact> Public Sub AASHTO_LRFD_2007()
        CheckGroup(m_Api.AASHTO_LRFD_2007, 1)
    End Sub

    <Fact> Public Sub AASHTO_STD_2002()
        CheckGroup(m_Api.AASHTO_STD_2002, 2)
    End Sub

    <Fact> Public Sub CAN_CSA_S6_06()
        CheckGroup(m_Api.CANCSAS606, 3)
    End Sub

    <Fact> Public Sub EUROCODE()
        CheckGroup(m_Api.EUROCODE, 4)
    End Sub

    <Fact> Public Sub IRC2011()
        CheckGroup(m_Api.IRC2011, 5)
    End Sub

    <Fact> Public Sub JTG_D62_2004()
        CheckGroup(m_Api.JTG_D62_2004, 6)
    End Sub

    <Fact> Public Sub RussianSNiP()
        CheckGroup(m_Api.RussianSNiP, 7)
    End Sub

    ''' <summary>
    ''' A preference and an overwrite round trip on each of the ten concrete design codes, with
    ''' ItemType omitted, values that differ from code to code, and reads only after all are set.
    ''' </summary>
    <Fact> Public Sub ConcreteDesignCodes()
        Dim Codes = GetType(cApi).GetProperties().Where(Function(P) P.PropertyType.Name.StartsWith("cDCo")).ToArray()
        Assert.Equal(10, Codes.Length)
        For Pass As Integer = 0 To 1
            For Index As Integer = 0 To Codes.Length - 1
                Dim Code As Object = Codes(Index).GetValue(m_Api)
                Dim CodeType As Type = Codes(Index).PropertyType
                RoundTrip(Pass, Code, CodeType, "Preference", New Object() {Item}, Index + 0.5, -1.0)
                If Pass = 0 Then
                    Assert.Equal(0, CallOn(Code, CodeType, "SetOverwrite", "Frame1", Item, Index + 0.25, Type.Missing))
                Else
                    Dim Args() As Object = {"Frame1", Item, -1.0, True}
                    Assert.Equal(0, CallOn(Code, CodeType, "GetOverwrite", Args))
                    Assert.Equal(Index + 0.25, Args(2))
                    Assert.Equal(False, Args(3))
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' A Get of what was never set returns a nonzero status and leaves the caller's variable as it
    ''' was, for each kind of value.
    ''' </summary>
    <Fact> Public Sub GetOfValueNeverSetFails()
        Dim CheckType As Integer = 42
        Dim Value As Double = 4.5
        Dim Text As String = "kept"
        Dim ProgDet As Boolean = True
        Assert.NotEqual(0, m_Api.IRC2011.GetCheckType("Never set", CheckType))
        Assert.NotEqual(0, m_Api.RussianSNiP.GetLiveLoadDistrib("Never set", Item, Value))
        Assert.NotEqual(0, m_Api.IRC2011.ConcBoxShear.GetCapacityParam("Never set", Item, Value))
        Assert.NotEqual(0, m_Api.IRC2011.ConcBoxShear.GetCapacityParamString("Never set", Item, Text))
        Assert.NotEqual(0, m_Api.JTG_D62_2004.ConcBoxFlexure.GetDemandParam("Never set", DemandName, Item, Value))
        Assert.NotEqual(0, m_Api.ACI318_11.GetPreference(99, Value))
        Assert.NotEqual(0, m_Api.ACI318_11.GetOverwrite("Never set", Item, Value, ProgDet))
        Assert.Equal(42, CheckType)
        Assert.Equal(4.5, Value)
        Assert.Equal("kept", Text)
        Assert.True(ProgDet)
    End Sub

    ''' <summary>
    ''' With no host on the channel, cApi is still built, and the first call raises the remoting
    ''' error.
    ''' </summary>
    <Fact> Public Sub NoHostRaisesRemotingException()
        Dim Api As New cApi("nortatia-nohost-" & Guid.NewGuid().ToString("N"))
        Assert.Throws(Of Runtime.Remoting.RemotingException)(Function() Api.IRC2011.SetCheckType(RequestName, 1))
    End Sub
End Class
