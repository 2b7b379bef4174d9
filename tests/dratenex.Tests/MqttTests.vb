Imports System.Collections.Concurrent
Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

' dratenex's MqTTSubscriber (with the MQTTnet stand-in under it) against a real broker: Debian's
' mosquitto, started here on a free 127.0.0.1 port and killed at the end of each test.
Public Class MqttTests

    <Fact>
    Public Async Function MessageOnSubscribedTopicReachesHandler() As Task
        Using broker As New MosquittoBroker()
            Dim subscriber As New MqTTSubscriber(7, "127.0.0.1", broker.Port, "", "", "plant/+/counter", "", "default")
            Dim received As New BlockingCollection(Of MqTTMessageReceived)
            AddHandler subscriber.ValueChanged, Sub(e) received.Add(e)

            Await subscriber.Subscribe()
            broker.Publish("plant/m7/status", "ignored")
            broker.Publish("plant/m7/counter", "{""di1"":42}")

            Dim message As MqTTMessageReceived = Nothing
            Assert.True(received.TryTake(message, 10000), "no message reached the handler")
            Assert.Same(subscriber.Broker, message.Broker)
            Assert.Equal("plant/m7/counter", message.Subject)
            Assert.Equal("{""di1"":42}", message.Value)
            Assert.False(received.TryTake(message, 500), "a message on a topic not subscribed to reached the handler")
        End Using
    End Function

    <Fact>
    Public Async Function CredentialsAreCheckedByBroker() As Task
        Using broker As New MosquittoBroker("operator", "s3cret")
            Dim refused As New MqTTSubscriber(8, "127.0.0.1", broker.Port, "operator", "wrong", "line/1", "", "default")
            Await Assert.ThrowsAnyAsync(Of Exception)(Function() refused.Subscribe())

            Dim accepted As New MqTTSubscriber(9, "127.0.0.1", broker.Port, "operator", "s3cret", "line/1", "", "default")
            Dim received As New BlockingCollection(Of MqTTMessageReceived)
            AddHandler accepted.ValueChanged, Sub(e) received.Add(e)
            Await accepted.Subscribe()
            broker.Publish("line/1", "21.5")

            Dim message As MqTTMessageReceived = Nothing
            Assert.True(received.TryTake(message, 10000), "no message reached the handler")
            Assert.Equal("21.5", message.Value)
        End Using
    End Function

    ''' <summary>
    ''' A topic subscribed through the manager while its broker is not yet listening: once the
    ''' broker is up, the subscriber's reconnect subscribes and the topic's values arrive.
    ''' </summary>
    <Fact>
    Public Sub A_topic_subscribed_while_its_broker_is_down_delivers_once_the_broker_is_up()
        UiThread.UseThisThread()
        ' The client's shared module is set up before a message reaches the manager, as in the program.
        GetType(MqTTSubscriptionManager).Assembly.GetType("dratenex.modShared", True).GetField("LoggLevel").GetValue(Nothing)
        Dim port As Integer = FreePort()
        Dim manager As New MqTTSubscriptionManager()
        Dim values As New List(Of String)
        AddHandler manager.ProcessValueChange, Sub(e) values.Add(CStr(e.VTQ.Value))
        manager.SubscribeValue(3, "127.0.0.1", port, "", "", "line/2/count", "", "default")
        manager.StartManager()
        Using broker As New MosquittoBroker(onPort:=port)
            Dim deadline As Date = Date.Now.AddSeconds(20)
            Do Until values.Count > 0 OrElse Date.Now > deadline
                broker.Publish("line/2/count", "5")
                For i As Integer = 1 To 50
                    Application.DoEvents()
                    Thread.Sleep(10)
                Next
            Loop
        End Using
        manager.StopManager()
        Assert.Equal({"5"}, values.Distinct())
    End Sub

    ''' <summary>A mosquitto process on a free loopback port (or the one given); its own publisher speaks raw MQTT 3.1.1.</summary>
    Private NotInheritable Class MosquittoBroker
        Implements IDisposable

        Public ReadOnly Port As Integer
        Private ReadOnly folder As String
        Private ReadOnly process As Process
        Private ReadOnly username As String
        Private ReadOnly password As String

        Public Sub New(Optional username As String = Nothing, Optional password As String = Nothing, Optional onPort As Integer = 0)
            Me.username = username
            Me.password = password
            folder = Path.Combine(Path.GetTempPath(), "dratenex-mqtt-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(folder)
            Port = If(onPort = 0, FreePort(), onPort)

            Dim config As New StringBuilder()
            config.AppendLine("listener " & Port & " 127.0.0.1")
            config.AppendLine("log_type error")
            config.AppendLine("log_type warning")
            If username Is Nothing Then
                config.AppendLine("allow_anonymous true")
            Else
                Dim passwordFile As String = Path.Combine(folder, "passwords")
                Run(Tool("mosquitto_passwd"), "-b -c """ & passwordFile & """ " & username & " " & password)
                config.AppendLine("allow_anonymous false")
                config.AppendLine("password_file " & passwordFile)
            End If
            Dim configFile As String = Path.Combine(folder, "mosquitto.conf")
            File.WriteAllText(configFile, config.ToString())

            process = Process.Start(New ProcessStartInfo(Tool("mosquitto"), "-c """ & configFile & """") With {
                .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
            Dim deadline As DateTime = DateTime.Now.AddSeconds(10)
            Do
                Try
                    Using probe As New TcpClient("127.0.0.1", Port)
                    End Using
                    Exit Do
                Catch ex As SocketException
                    If DateTime.Now > deadline OrElse process.HasExited Then Throw New InvalidOperationException("mosquitto did not start: " & process.StandardError.ReadToEnd())
                    Thread.Sleep(50)
                End Try
            Loop
        End Sub

        Private Shared Function Tool(name As String) As String
            For Each folderName As String In {"/usr/sbin", "/usr/bin", "/usr/local/sbin", "/usr/local/bin"}
                Dim candidate As String = Path.Combine(folderName, name)
                If File.Exists(candidate) Then Return candidate
            Next
            Return name
        End Function

        Private Shared Sub Run(fileName As String, arguments As String)
            Using p As Process = Process.Start(New ProcessStartInfo(fileName, arguments) With {.UseShellExecute = False})
                p.WaitForExit()
                If p.ExitCode <> 0 Then Throw New InvalidOperationException(fileName & " failed")
            End Using
        End Sub

        ' CONNECT, PUBLISH at QoS 0, DISCONNECT.
        Public Sub Publish(topic As String, payload As String)
            Using client As New TcpClient("127.0.0.1", Port)
                Dim stream As NetworkStream = client.GetStream()
                Dim connect As New MemoryStream()
                WriteString(connect, "MQTT")
                connect.WriteByte(4)
                connect.WriteByte(CByte(If(username Is Nothing, &H2, &HC2)))
                connect.WriteByte(0) : connect.WriteByte(30)
                WriteString(connect, "test-publisher-" & Guid.NewGuid().ToString("N").Substring(0, 8))
                If username IsNot Nothing Then WriteString(connect, username) : WriteString(connect, password)
                Send(stream, &H10, connect.ToArray())
                Dim connack(3) As Byte
                Dim read As Integer = 0
                While read < 4
                    Dim n As Integer = stream.Read(connack, read, 4 - read)
                    If n <= 0 Then Throw New IOException("broker closed the publisher's connection")
                    read += n
                End While
                If connack(0) <> &H20 OrElse connack(3) <> 0 Then Throw New IOException("broker refused the publisher")

                Dim publish As New MemoryStream()
                WriteString(publish, topic)
                Dim body As Byte() = Encoding.UTF8.GetBytes(payload)
                publish.Write(body, 0, body.Length)
                Send(stream, &H30, publish.ToArray())
                Send(stream, &HE0, New Byte() {})
            End Using
        End Sub

        Private Shared Sub WriteString(target As Stream, text As String)
            Dim bytes As Byte() = Encoding.UTF8.GetBytes(text)
            target.WriteByte(CByte(bytes.Length >> 8)) : target.WriteByte(CByte(bytes.Length And &HFF))
            target.Write(bytes, 0, bytes.Length)
        End Sub

        Private Shared Sub Send(stream As Stream, header As Byte, body As Byte())
            Dim packet As New MemoryStream()
            packet.WriteByte(header)
            Dim length As Integer = body.Length
            Do
                Dim digit As Integer = length Mod 128
                length \= 128
                If length > 0 Then digit = digit Or &H80
                packet.WriteByte(CByte(digit))
            Loop While length > 0
            packet.Write(body, 0, body.Length)
            stream.Write(packet.ToArray(), 0, CInt(packet.Length))
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Try
                If Not process.HasExited Then process.Kill()
                process.WaitForExit(5000)
            Finally
                process.Dispose()
                Try
                    Directory.Delete(folder, True)
                Catch ex As IOException
                End Try
            End Try
        End Sub
    End Class

End Class
