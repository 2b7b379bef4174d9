' Stand-in for PrimS.Telnet's Client (not served by any registry): a small Telnet client on
' TcpClient with the members dratenex's TelnetCommand calls. Option negotiation is refused
' (WILL -> DONT, DO -> WONT) and stripped from the text that is handed back.
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Namespace PrimS.Telnet

    Public Class Client
        Implements IDisposable

        Private Const IAC As Byte = 255
        Private Const DONT As Byte = 254
        Private Const [DO] As Byte = 253
        Private Const WONT As Byte = 252
        Private Const WILL As Byte = 251
        Private Const SB As Byte = 250
        Private Const SE As Byte = 240
        ' After the first bytes of an answer, reading goes on while more arrive within this gap.
        Private Const QuietGapMs As Integer = 100

        Private ReadOnly tcp As New TcpClient()
        Private ReadOnly stream As NetworkStream
        Private ReadOnly token As CancellationToken

        Public Sub New(hostName As String, port As Integer, token As CancellationToken)
            Me.token = token
            tcp.Connect(hostName, port)
            stream = tcp.GetStream()
        End Sub

        Public ReadOnly Property IsConnected As Boolean
            Get
                Return tcp.Connected
            End Get
        End Property

        Public Async Function WriteLineAsync(command As String) As Task
            Dim bytes As Byte() = Encoding.ASCII.GetBytes(command & vbLf)
            Await stream.WriteAsync(bytes, 0, bytes.Length, token)
        End Function

        ' Waits up to timeout for the first bytes, then reads until the line stays quiet.
        Public Async Function ReadAsync(timeout As TimeSpan) As Task(Of String)
            Dim text As New StringBuilder()
            Dim waitMs As Integer = CInt(timeout.TotalMilliseconds)
            Do
                ' One read is outstanding at a time; one left over by an earlier timeout is reused,
                ' so no bytes go to a buffer nobody reads.
                If pendingRead Is Nothing Then pendingRead = stream.ReadAsync(buffer, 0, buffer.Length, token)
                Dim done As Task = Await Task.WhenAny(pendingRead, Task.Delay(waitMs, token))
                If done IsNot pendingRead Then Exit Do
                Dim n As Integer = Await pendingRead
                pendingRead = Nothing
                If n <= 0 Then Exit Do
                text.Append(Decode(buffer, n))
                waitMs = QuietGapMs
            Loop
            Return text.ToString()
        End Function

        Private ReadOnly buffer(4095) As Byte
        Private pendingRead As Task(Of Integer)

        Private Function Decode(buffer As Byte(), count As Integer) As String
            Dim text As New StringBuilder()
            Dim i As Integer = 0
            While i < count
                Dim b As Byte = buffer(i)
                If b = IAC AndAlso i + 1 < count Then
                    Dim command As Byte = buffer(i + 1)
                    If (command = WILL OrElse command = [DO] OrElse command = WONT OrElse command = DONT) AndAlso i + 2 < count Then
                        Dim answer As Byte = If(command = WILL, DONT, If(command = [DO], WONT, CByte(0)))
                        If answer <> 0 Then stream.Write({IAC, answer, buffer(i + 2)}, 0, 3)
                        i += 3
                    ElseIf command = SB Then
                        i += 2
                        While i < count AndAlso Not (buffer(i) = IAC AndAlso i + 1 < count AndAlso buffer(i + 1) = SE)
                            i += 1
                        End While
                        i += 2
                    ElseIf command = IAC Then
                        text.Append(ChrW(IAC))
                        i += 2
                    Else
                        i += 2
                    End If
                Else
                    text.Append(ChrW(b))
                    i += 1
                End If
            End While
            Return text.ToString()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            tcp.Close()
        End Sub
    End Class

End Namespace
