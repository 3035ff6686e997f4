''' <summary>
''' Non-generic part of the wrapper base. It holds what must exist once per process rather than once
''' for each interface type: the lock and the client channel registration.
''' </summary>
Friend MustInherit Class cWrapper
    Private Shared ReadOnly m_ChannelLock As New Object

    ''' <summary>
    ''' Registers an IPC client channel unless the process already has a channel that can send, such
    ''' as an IpcChannel that a host serving in the same process registered. Mono refuses a second
    ''' IPC channel beside one already there.
    ''' </summary>
    Protected Shared Sub RegisterClientChannel()
        SyncLock m_ChannelLock
            For Each Channel As IChannel In ChannelServices.RegisteredChannels
                If TypeOf Channel Is IChannelSender Then Return
            Next
            ChannelServices.RegisterChannel(New IpcClientChannel(), False)
        End SyncLock
    End Sub
End Class

''' <summary>
''' Base of every w* wrapper. ObjInner is the host program's object for interface T, served over .NET
''' Remoting IPC at "ipc://" &amp; channelName &amp; "/" &amp; the name of T.
''' </summary>
Friend MustInherit Class cWrapper(Of T)
    Inherits cWrapper

    Private m_ObjInner As T

    ''' <summary>
    ''' The proxy to the host's object. Getting the proxy makes no connection, so a missing host shows
    ''' only at the first call, as a RemotingException.
    ''' </summary>
    Protected ReadOnly Property ObjInner() As T
        Get
            Return m_ObjInner
        End Get
    End Property

    Public Sub New(ByVal channelName As String)
        RegisterClientChannel()
        m_ObjInner = CType(Activator.GetObject(GetType(T), "ipc://" & channelName & "/" & GetType(T).Name), T)
    End Sub
End Class
