Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Channels
Imports System.Runtime.Remoting.Channels.Tcp

Imports System.IO.Ports
Imports Okuma.ToolDataSystem.ToolInventorySystem


Public Class Cabin
#Region " Variables "

    Dim strConnection As String
    Dim strPort As String
    Dim strServer_id As String
    Dim strApplication_name As String
    Dim obj As IToolInventorySystem
    Dim tcpC As TcpChannel

#End Region

#Region " Methods "


    Public Sub set_server()
        Try
            ' A channel from an earlier call is unregistered first, because registering a second
            ' channel under the default name "tcp" throws.
            If tcpC IsNot Nothing Then
                Try
                    ChannelServices.UnregisterChannel(tcpC)
                Catch ex As Exception
                End Try
            End If

            tcpC = New TcpChannel()
            ChannelServices.RegisterChannel(tcpC, False)
            Dim url = $"tcp://{Server_id}:{Port}/{Application_name}"
            ' Connect only builds a proxy and does not contact the server, so the log below does
            ' not prove the service is reachable.
            obj = DirectCast(RemotingServices.Connect(GetType(IToolInventorySystem), url), IToolInventorySystem)


            logg("Connected to : " + url)

        Catch ex As Exception
            logg("Error set_server(), " + ex.Message)
        End Try


    End Sub

    Public Sub send()

    End Sub

#End Region

#Region " Properties "


    Public Property Connection() As String
        Get
            Return strConnection
        End Get
        Set(ByVal value As String)
            strConnection = value
        End Set
    End Property

    Public Property Port() As String
        Get
            Return strPort
        End Get
        Set(ByVal value As String)
            strPort = value
        End Set
    End Property


    Public Property Server_id() As String
        Get
            Return strServer_id
        End Get
        Set(ByVal value As String)
            strServer_id = value
        End Set
    End Property

    Public Property Application_name() As String
        Get
            Return strApplication_name
        End Get
        Set(ByVal value As String)
            strApplication_name = value
        End Set
    End Property
#End Region

End Class
