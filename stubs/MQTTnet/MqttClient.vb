' Stand-in for MQTTnet 4 (MqttFactory, MqttClient, the options builder and the event args that
' dratenex's MqTTSubscriber uses): a small MQTT 3.1.1 client over TcpClient, written from the
' MQTT 3.1.1 wire format. Plain TCP only, subscriptions at QoS 0.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Namespace MQTTnet

    Public Class MqttFactory
        Public Function CreateMqttClient() As Client.MqttClient
            Return New Client.MqttClient()
        End Function
    End Class

    Public Class MqttApplicationMessage
        Public Property Topic As String
        Public Property PayloadSegment As ArraySegment(Of Byte)

        Public Function ConvertPayloadToString() As String
            If PayloadSegment.Array Is Nothing Then Return ""
            Return Encoding.UTF8.GetString(PayloadSegment.Array, PayloadSegment.Offset, PayloadSegment.Count)
        End Function
    End Class

End Namespace

Namespace MQTTnet.Client

    Public Class MqttClientOptionsBuilderTlsParameters
        Public Property UseTls As Boolean
        Public Property AllowUntrustedCertificates As Boolean
        Public Property IgnoreCertificateChainErrors As Boolean
        Public Property IgnoreCertificateRevocationErrors As Boolean
    End Class

    Public Class MqttClientOptions
        ' Defaults of a client whose options set no client id, session or keep alive.
        Public Property ClientId As String = Guid.NewGuid().ToString("N")
        Public Property CleanSession As Boolean = True
        Public Property KeepAlivePeriod As TimeSpan = TimeSpan.FromSeconds(15)
        Public Property Timeout As TimeSpan = TimeSpan.FromSeconds(10)
        Public Property Host As String
        Public Property Port As Integer = 1883
        Public Property UseTls As Boolean
        Public Property Username As String
        Public Property Password As String
    End Class

    Public Class MqttClientOptionsBuilder
        Private ReadOnly options As New MqttClientOptions()

        Public Function WithTcpServer(host As String, Optional port As Integer? = Nothing) As MqttClientOptionsBuilder
            options.Host = host
            If port.HasValue Then options.Port = port.Value
            Return Me
        End Function

        Public Function WithTls(parameters As MqttClientOptionsBuilderTlsParameters) As MqttClientOptionsBuilder
            options.UseTls = parameters IsNot Nothing AndAlso parameters.UseTls
            Return Me
        End Function

        Public Function WithCredentials(username As String, password As String) As MqttClientOptionsBuilder
            options.Username = username
            options.Password = password
            Return Me
        End Function

        Public Function Build() As MqttClientOptions
            Return options
        End Function
    End Class

    Public Enum MqttClientDisconnectReason
        NormalDisconnection = 0
        UnspecifiedError = 128
    End Enum

    Public Class MqttClientConnectingEventArgs
        Inherits EventArgs
        Public ReadOnly Property ClientOptions As MqttClientOptions
        Public Sub New(options As MqttClientOptions)
            ClientOptions = options
        End Sub
    End Class

    Public Class MqttClientConnectedEventArgs
        Inherits EventArgs
    End Class

    Public Class MqttClientDisconnectedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Reason As MqttClientDisconnectReason
        Public ReadOnly Property Exception As Exception
        Public Sub New(reason As MqttClientDisconnectReason, exception As Exception)
            Me.Reason = reason
            Me.Exception = exception
        End Sub
    End Class

    Public Class MqttApplicationMessageReceivedEventArgs
        Inherits EventArgs
        Public ReadOnly Property ApplicationMessage As MqttApplicationMessage
        Public Sub New(message As MqttApplicationMessage)
            ApplicationMessage = message
        End Sub
    End Class

    Public Class MqttClient
        ' Handlers return a Task in the library; a VB event can't carry a return type, so the
        ' handlers' Tasks are dropped (relaxed delegates) and the handlers run synchronously.
        Public Event ApplicationMessageReceivedAsync(e As MqttApplicationMessageReceivedEventArgs)
        Public Event ConnectingAsync(e As MqttClientConnectingEventArgs)
        Public Event ConnectedAsync(e As MqttClientConnectedEventArgs)
        Public Event DisconnectedAsync(e As MqttClientDisconnectedEventArgs)

        Private tcp As TcpClient
        Private stream As NetworkStream
        Private options As MqttClientOptions
        Private ReadOnly writeLock As New Object
        ' SUBACK and PINGRESP waiters, completed by the reader thread. Their continuations run on the
        ' thread pool, so code awaiting them never runs on (and blocks) the reader thread.
        Private ReadOnly pending As New Dictionary(Of Integer, TaskCompletionSource(Of Byte()))
        Private pingWaiter As TaskCompletionSource(Of Boolean)
        Private nextPacketId As Integer = 0
        Private lastSent As DateTime
        Private connected As Boolean
        Private keepAliveTimer As Threading.Timer

        Public ReadOnly Property IsConnected As Boolean
            Get
                Return connected
            End Get
        End Property

        Public Async Function ConnectAsync(options As MqttClientOptions, cancellationToken As CancellationToken) As Task
            If options.UseTls Then Throw New NotSupportedException("TLS is not supported by this MQTT stand-in.")
            CloseSocket()
            Me.options = options
            RaiseEvent ConnectingAsync(New MqttClientConnectingEventArgs(options))

            Dim client As New TcpClient()
            Try
                Await client.ConnectAsync(options.Host, options.Port)
                tcp = client
                stream = client.GetStream()
                stream.ReadTimeout = CInt(options.Timeout.TotalMilliseconds)
                Send(BuildConnect(options))

                Dim header As Byte = ReadByteOrThrow()
                Dim body As Byte() = ReadBody()
                If header <> &H20 OrElse body.Length < 2 Then Throw New IOException("The broker did not answer CONNECT with CONNACK.")
                If body(1) <> 0 Then Throw New IOException("The broker refused the connection, return code " & body(1) & ".")
                stream.ReadTimeout = Timeout.Infinite
            Catch
                client.Close()
                tcp = Nothing
                stream = Nothing
                Throw
            End Try

            connected = True
            Dim reader As New Thread(AddressOf ReadLoop) With {.IsBackground = True, .Name = "MQTT reader"}
            reader.Start(stream)
            Dim keepAliveMs As Integer = CInt(options.KeepAlivePeriod.TotalMilliseconds)
            If keepAliveMs > 0 Then keepAliveTimer = New Threading.Timer(AddressOf KeepAlive, Nothing, keepAliveMs \ 2, keepAliveMs \ 2)
            RaiseEvent ConnectedAsync(New MqttClientConnectedEventArgs())
        End Function

        Public Async Function SubscribeAsync(topic As String) As Task
            If Not connected Then Throw New InvalidOperationException("The MQTT client is not connected.")
            Dim id As Integer = Interlocked.Increment(nextPacketId) Mod 65535 + 1
            Dim waiter As New TaskCompletionSource(Of Byte())(TaskCreationOptions.RunContinuationsAsynchronously)
            SyncLock pending
                pending(id) = waiter
            End SyncLock

            Dim body As New MemoryStream()
            body.WriteByte(CByte(id >> 8)) : body.WriteByte(CByte(id And &HFF))
            WriteString(body, topic)
            body.WriteByte(0) ' requested QoS 0
            Send(Packet(&H82, body.ToArray()))

            Dim done = Await Task.WhenAny(waiter.Task, Task.Delay(options.Timeout))
            SyncLock pending
                pending.Remove(id)
            End SyncLock
            If done IsNot waiter.Task Then Throw New TimeoutException("No SUBACK for topic " & topic & ".")
            Dim codes As Byte() = Await waiter.Task
            If codes.Length > 0 AndAlso codes(0) = &H80 Then Throw New IOException("The broker refused the subscription to " & topic & ".")
        End Function

        Public Async Function TryPingAsync() As Task(Of Boolean)
            If Not connected Then Return False
            Dim waiter As New TaskCompletionSource(Of Boolean)(TaskCreationOptions.RunContinuationsAsynchronously)
            pingWaiter = waiter
            Try
                Send(New Byte() {&HC0, 0})
            Catch
                Return False
            End Try
            Dim done = Await Task.WhenAny(waiter.Task, Task.Delay(options.Timeout))
            Return done Is waiter.Task AndAlso waiter.Task.Result
        End Function

        Private Sub KeepAlive(state As Object)
            If connected AndAlso (DateTime.UtcNow - lastSent).TotalMilliseconds >= options.KeepAlivePeriod.TotalMilliseconds / 2 Then
                Try
                    Send(New Byte() {&HC0, 0})
                Catch
                End Try
            End If
        End Sub

        Private Sub ReadLoop(state As Object)
            Dim s As NetworkStream = CType(state, NetworkStream)
            Dim failure As Exception = Nothing
            Try
                Do
                    Dim header As Integer = s.ReadByte()
                    If header < 0 Then Exit Do
                    Dim body As Byte() = ReadBody(s)
                    Select Case header >> 4
                        Case 3 ' PUBLISH
                            OnPublish(header, body)
                        Case 9 ' SUBACK
                            Dim id As Integer = (CInt(body(0)) << 8) Or body(1)
                            Dim waiter As TaskCompletionSource(Of Byte()) = Nothing
                            SyncLock pending
                                pending.TryGetValue(id, waiter)
                            End SyncLock
                            If waiter IsNot Nothing Then waiter.TrySetResult(body.Skip(2).ToArray())
                        Case 13 ' PINGRESP
                            Dim waiter = pingWaiter
                            If waiter IsNot Nothing Then waiter.TrySetResult(True)
                    End Select
                Loop
            Catch ex As Exception
                failure = ex
            End Try

            If s IsNot stream Then Return ' closed by a new ConnectAsync
            CloseSocket()
            Dim waiterOnClose = pingWaiter
            If waiterOnClose IsNot Nothing Then waiterOnClose.TrySetResult(False)
            RaiseEvent DisconnectedAsync(New MqttClientDisconnectedEventArgs(If(failure Is Nothing, MqttClientDisconnectReason.NormalDisconnection, MqttClientDisconnectReason.UnspecifiedError), failure))
        End Sub

        Private Sub OnPublish(header As Integer, body As Byte())
            Dim topicLength As Integer = (CInt(body(0)) << 8) Or body(1)
            Dim topic As String = Encoding.UTF8.GetString(body, 2, topicLength)
            Dim offset As Integer = 2 + topicLength
            If ((header >> 1) And 3) > 0 Then offset += 2 ' packet identifier (QoS 1 and 2)
            Dim message As New MqttApplicationMessage() With {.Topic = topic, .PayloadSegment = New ArraySegment(Of Byte)(body, offset, body.Length - offset)}
            Try
                RaiseEvent ApplicationMessageReceivedAsync(New MqttApplicationMessageReceivedEventArgs(message))
            Catch ex As Exception
                ' A handler that fails on one message does not end the connection.
            End Try
        End Sub

        Private Shared Function BuildConnect(o As MqttClientOptions) As Byte()
            Dim hasUser As Boolean = Not String.IsNullOrEmpty(o.Username)
            Dim flags As Integer = If(o.CleanSession, &H2, 0)
            If hasUser Then flags = flags Or &H80
            If hasUser AndAlso o.Password IsNot Nothing Then flags = flags Or &H40
            Dim keepAlive As Integer = CInt(o.KeepAlivePeriod.TotalSeconds)

            Dim body As New MemoryStream()
            WriteString(body, "MQTT")
            body.WriteByte(4) ' protocol level 3.1.1
            body.WriteByte(CByte(flags))
            body.WriteByte(CByte(keepAlive >> 8)) : body.WriteByte(CByte(keepAlive And &HFF))
            WriteString(body, o.ClientId)
            If hasUser Then WriteString(body, o.Username)
            If hasUser AndAlso o.Password IsNot Nothing Then WriteString(body, o.Password)
            Return Packet(&H10, body.ToArray())
        End Function

        Private Shared Function Packet(header As Byte, body As Byte()) As Byte()
            Dim result As New MemoryStream()
            result.WriteByte(header)
            Dim length As Integer = body.Length
            Do ' remaining length: 7 bits a byte, high bit says another byte follows
                Dim digit As Integer = length Mod 128
                length \= 128
                If length > 0 Then digit = digit Or &H80
                result.WriteByte(CByte(digit))
            Loop While length > 0
            result.Write(body, 0, body.Length)
            Return result.ToArray()
        End Function

        Private Shared Sub WriteString(target As Stream, text As String)
            Dim bytes As Byte() = Encoding.UTF8.GetBytes(If(text, ""))
            target.WriteByte(CByte(bytes.Length >> 8)) : target.WriteByte(CByte(bytes.Length And &HFF))
            target.Write(bytes, 0, bytes.Length)
        End Sub

        Private Sub Send(data As Byte())
            Dim s = stream
            If s Is Nothing Then Throw New InvalidOperationException("The MQTT client is not connected.")
            SyncLock writeLock
                s.Write(data, 0, data.Length)
                lastSent = DateTime.UtcNow
            End SyncLock
        End Sub

        Private Function ReadByteOrThrow() As Byte
            Dim b As Integer = stream.ReadByte()
            If b < 0 Then Throw New IOException("The broker closed the connection.")
            Return CByte(b)
        End Function

        Private Function ReadBody() As Byte()
            Return ReadBody(stream)
        End Function

        Private Shared Function ReadBody(s As Stream) As Byte()
            Dim length As Integer = 0
            Dim multiplier As Integer = 1
            Do
                Dim b As Integer = s.ReadByte()
                If b < 0 Then Throw New IOException("The broker closed the connection.")
                length += (b And &H7F) * multiplier
                multiplier *= 128
                If (b And &H80) = 0 Then Exit Do
            Loop
            Dim body(length - 1) As Byte
            Dim read As Integer = 0
            While read < length
                Dim n As Integer = s.Read(body, read, length - read)
                If n <= 0 Then Throw New IOException("The broker closed the connection.")
                read += n
            End While
            Return body
        End Function

        Private Sub CloseSocket()
            connected = False
            If keepAliveTimer IsNot Nothing Then keepAliveTimer.Dispose() : keepAliveTimer = Nothing
            Dim old = tcp
            stream = Nothing
            tcp = Nothing
            If old IsNot Nothing Then old.Close()
        End Sub
    End Class

End Namespace
