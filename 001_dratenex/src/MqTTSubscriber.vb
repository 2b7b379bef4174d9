' Connects to the MQTT broker described by a MqTTBroker, subscribes to its subject, and reports
' each incoming message through ValueChanged as the topic and the payload text. The client is
' created on first use by the mqttClient property, which also wires its event handlers. Subscribe
' connects if needed, starts a 5-second Windows Forms timer, then subscribes. Each timer tick
' pings the broker and, on failure, reconnects and resubscribes. Tick failures are reported
' through OnLogg, while failures inside Subscribe reach its caller.
Imports System.Threading
Imports MQTTnet
Imports MQTTnet.Client
Imports System.Net.Security
Imports System.Linq
Imports MQTTnet.Protocol

Public Class MqTTSubscriber
    Public Broker As MqTTBroker
    Private factory As New MqttFactory
    Private disconeccted As Boolean = False

    Private _mqttClient As MqttClient
    Public Event ValueChanged(e As MqTTMessageReceived)

    Sub New(Broker As MqTTBroker)
        Me.Broker = Broker
    End Sub
    Sub New(recordNo As Integer, Address As String, Port As Integer, Username As String, Password As String, subject As String, regex As String, requestedDataType As String)
        Me.Broker = New MqTTBroker(recordNo, Address, Port, Username, Password, subject, regex, requestedDataType)
    End Sub

    Private ReadOnly Property tlsOptions() As MqttClientOptionsBuilderTlsParameters
        Get
            Return New MqttClientOptionsBuilderTlsParameters() With {.UseTls = False, .AllowUntrustedCertificates = True, .IgnoreCertificateChainErrors = True, .IgnoreCertificateRevocationErrors = True}
        End Get
    End Property
    Private ReadOnly Property mqttOptions() As MqttClientOptions
        Get
            ' The options are rebuilt from the current Broker fields on every read, so changes to
            ' Broker take effect on the next connect or reconnect.
            Return New MqttClientOptionsBuilder().WithTcpServer(Broker.Address, Broker.Port).WithTls(tlsOptions).WithCredentials(Broker.Username, Broker.Password).Build()
        End Get
    End Property

    ''' <summary>
    ''' Creates the client once and attaches the four handlers only at that moment, so they are
    ''' never added twice to the same client.
    ''' </summary>
    Private ReadOnly Property mqttClient() As MqttClient
        Get
            If _mqttClient Is Nothing Then
                _mqttClient = factory.CreateMqttClient()
                AddHandler _mqttClient.ApplicationMessageReceivedAsync, AddressOf ApplicationMessageReceived
                AddHandler _mqttClient.ConnectingAsync, AddressOf Connecting
                AddHandler _mqttClient.ConnectedAsync, AddressOf Connected
                AddHandler _mqttClient.DisconnectedAsync, AddressOf Disconnected
            End If
            Return _mqttClient
        End Get

    End Property

    Private Function ApplicationMessageReceived(e As MqttApplicationMessageReceivedEventArgs)
        ' The payload is decoded to a string before the event is raised, so listeners get text
        ' with the Broker that produced it.
        RaiseEvent ValueChanged(New MqTTMessageReceived(Broker, e.ApplicationMessage.Topic, e.ApplicationMessage.ConvertPayloadToString))
        Return Task.CompletedTask

    End Function

    Private Function Disconnected(e As MqttClientDisconnectedEventArgs) As Task
        Logg("Disconnected from MQTT. reason: " & e.Reason)
        Return Task.CompletedTask
    End Function

    Private Function Connected()
        Return Task.CompletedTask
    End Function

    Private Function Connecting(e As MqttClientConnectingEventArgs)
        Return Task.CompletedTask
    End Function

    Private ConnectingLock As New Object

    Event OnLogg(message As String)
    Private Sub Logg(message As String)
        RaiseEvent OnLogg(message)
    End Sub

    ''' <summary>
    ''' A Windows Forms timer raises Tick through the message loop, so ticks need a running UI
    ''' thread.
    ''' </summary>
    Friend WithEvents tmrPingMqtt As New System.Windows.Forms.Timer
    Public Async Function Subscribe() As Task
        If Not mqttClient.IsConnected Then
            ' The ping timer starts before the connect, so a broker that can't be reached yet is
            ' connected and subscribed to by the timer's reconnect once it can.
            tmrPingMqtt.Interval = 5000
            tmrPingMqtt.Start()
            Await mqttClient.ConnectAsync(mqttOptions, CancellationToken.None)
        End If

        ' This runs on every call, including when the client is already connected.
        Await mqttClient.SubscribeAsync(Broker.Subject)
    End Function

    Private Async Sub tmrPingMqttTick() Handles tmrPingMqtt.Tick
        Try
            ' Stop the timer and let async code finish before starting again
            tmrPingMqtt.Stop()
            'ping
            Dim fisk = Await mqttClient.TryPingAsync()
            ' TryPingAsync reports failure as False instead of throwing, so a lost connection
            ' takes this branch.
            If Not fisk Then
                Logg("could not ping mqtt, attempting reconnect")
                Await mqttClient.ConnectAsync(mqttOptions, CancellationToken.None)

                'resubscribe
                Await mqttClient.SubscribeAsync(Broker.Subject)

            End If

        Catch ex As Exception
            Logg("Could not ping nor resubscribe to mqtt, message: " & ex.Message)
        Finally
            ' Restarting in Finally keeps the 5-second cycle going after successes and failures
            ' alike, with each attempt finishing before the next interval begins.
            tmrPingMqtt.Start()
        End Try
    End Sub

End Class
