' Sends one text command at a time to a TCP endpoint on a background worker and keeps the reply
' for the caller to collect. ExecuteCommand wraps the command as "CON_CVI <command>" plus a line
' feed, resets Completed and Answear, starts the worker and starts the timeout timer. The worker
' connects, writes the message, waits for an "ACK" line, then reads the reply into Answear and
' disconnects. RunWorkerCompleted sets Completed and stops the timer, while a timer Tick first
' requests cancellation. Callers poll Completed and then read Answear, where Nothing means no
' usable reply.
Imports System.Net.Sockets
Imports System.Text
Public Class DivisionConnector
    ''' <summary>
    ''' Client and Stream are created anew by connect for each command and released by disconnect,
    ''' so no connection stays open between commands.
    ''' </summary>
    Private Client As TcpClient
    Private Stream As NetworkStream
    Private Address As String = "127.0.0.1"
    Private Port As Integer = 2006
    ''' <summary>
    ''' Timeouts in milliseconds for each blocking Read or Write on the stream (5000 = 5 s). The
    ''' DataAvailable polling loops in SendMessage are not bounded by these and end only on data or
    ''' cancellation.
    ''' </summary>
    Private readTimeout As Integer = 5000
    Private writeTimeout As Integer = 5000
    Private WithEvents bgwNetworker As ComponentModel.BackgroundWorker
    Private Message As String
    ''' <summary>
    ''' Set to False by ExecuteCommand and to True only in RunWorkerCompleted, which covers success,
    ''' failure and cancellation alike.
    ''' </summary>
    Public Completed As Boolean
    ''' <summary>
    ''' Holds the raw reply text, including any trailing line feed the peer sends. It stays Nothing
    ''' when connecting fails, when the first reply is not exactly "ACK" plus a line feed, when an
    ''' exception occurs, or when cancellation arrives after the ACK.
    ''' </summary>
    Public Answear As String
    ''' <summary>
    ''' Bounds the whole command. Its Tick requests cancellation of the worker, and ExecuteCommand
    ''' sets its interval per call.
    ''' </summary>
    Private WithEvents tmrTimeout_timer As Timer
    Public Sub New(Optional Address As String = "127.0.0.1", Optional port As Integer = 2006)
        Me.Address = Address
        Me.Port = port
        Me.Message = Nothing
        Me.Completed = False
        Me.Answear = Nothing
        bgwNetworker = New ComponentModel.BackgroundWorker
        bgwNetworker.WorkerSupportsCancellation = True
        Me.tmrTimeout_timer = New Timer
        ' This constructor default is replaced by the timeout argument on every ExecuteCommand
        ' call.
        Me.tmrTimeout_timer.Interval = 60000
    End Sub
    ''' <summary>
    ''' Only requests cancellation. SendMessage checks CancellationPending between steps, so a Read
    ''' already blocked keeps going until data arrives or readTimeout expires.
    ''' </summary>
    Public Sub CancelCommand()
        If bgwNetworker IsNot Nothing Then
            bgwNetworker.CancelAsync()
        End If
    End Sub
    ''' <summary>
    ''' Ignored while the worker is busy, and then Completed and Answear keep the values of the
    ''' running command. For example, command "STATUS" becomes the ASCII bytes of "CON_CVI STATUS"
    ''' followed by Chr(10). The timeout is given in milliseconds.
    ''' </summary>
    Public Sub ExecuteCommand(command As String, Optional timeout As Integer = 60000)
        If Not bgwNetworker.IsBusy Then
            ' The timer is stopped before the worker starts and re-enabled after the interval is
            ' set, so the timeout counts from this command only.
            Me.tmrTimeout_timer.Enabled = False
            Me.Message = "CON_CVI " & command & Chr(10)
            Me.Completed = False
            Me.Answear = Nothing
            bgwNetworker.RunWorkerAsync()
            Me.tmrTimeout_timer.Interval = timeout
            Me.tmrTimeout_timer.Enabled = True
        End If

    End Sub

    Private Sub bgwNetworker_DoWork(sender As Object, e As ComponentModel.DoWorkEventArgs) Handles bgwNetworker.DoWork
        Try
            If Not bgwNetworker.CancellationPending Then
                ' Completed was just reset by ExecuteCommand, so in practice this guard only skips
                ' a Nothing or empty Message.
                If Not Me.Completed And Not String.IsNullOrEmpty(Me.Message) Then
                    SendMessage(Me.Message)
                End If
            End If
        Catch ex As Exception
            logg("Exception in DivisionConnector - bgwNetwork_DoWork, message: " & ex.Message)
        End Try


    End Sub
    ''' <summary>
    ''' DoWork catches its own exceptions, so this handler always sees a normal finish and marks the
    ''' command done without checking for errors.
    ''' </summary>
    Private Sub bgwNetworker_RunWorkerCompleted(sender As Object, e As ComponentModel.RunWorkerCompletedEventArgs) Handles bgwNetworker.RunWorkerCompleted
        Me.Completed = True
        Me.tmrTimeout_timer.Enabled = False
    End Sub
    ''' <summary>
    ''' Runs on the worker thread. The exchange is: write the message, wait for a first reply that
    ''' must equal "ACK" plus a line feed, then wait for and collect a second reply into Answear.
    ''' The connection is closed on every path.
    ''' </summary>
    Private Sub SendMessage(message As String)
        Try
            If connect() And Not bgwNetworker.CancellationPending Then
                ' Encoding.ASCII turns each non-ASCII character into '?', so the command text
                ' should stay within ASCII.
                Dim data As [Byte]() = System.Text.Encoding.ASCII.GetBytes(message)
                Stream.Write(data, 0, data.Length)
                ' Polls every 10 ms until the first reply byte arrives or cancellation is
                ' requested.
                Do Until Stream.DataAvailable Or bgwNetworker.CancellationPending
                    Threading.Thread.Sleep(10)
                Loop
                ' primitive ack check

                Dim bytedata(1024) As Byte
                Dim my_str As StringBuilder = New StringBuilder
                Dim numberOfBytesRead As Integer = 0
                ' bytedata(1024) has 1025 elements, so each Read takes up to 1025 bytes. The loop
                ' stops as soon as DataAvailable is False, so it gathers only bytes that have
                ' already arrived.
                Do
                    numberOfBytesRead = Stream.Read(bytedata, 0, bytedata.Length)
                    my_str.AppendFormat("{0}", Encoding.ASCII.GetString(bytedata, 0, numberOfBytesRead))

                Loop While Stream.DataAvailable And Not bgwNetworker.CancellationPending
                ' The comparison is exact. For example, "ACK\nOK\n" arriving in a single read does
                ' not match, and Answear becomes Nothing.
                If my_str.ToString.Equals("ACK" & Chr(10)) And Not bgwNetworker.CancellationPending Then
                    Do Until Stream.DataAvailable Or bgwNetworker.CancellationPending
                        Threading.Thread.Sleep(10)
                    Loop
                    ' The buffer and the builder are reset so the ACK text is not carried into the
                    ' answer.
                    Array.Clear(bytedata, 0, bytedata.Length)
                    my_str = New StringBuilder
                    numberOfBytesRead = 0
                    If Not bgwNetworker.CancellationPending Then
                        Do
                            numberOfBytesRead = Stream.Read(bytedata, 0, bytedata.Length)
                            my_str.AppendFormat("{0}", Encoding.ASCII.GetString(bytedata, 0, numberOfBytesRead))

                        Loop While Stream.DataAvailable And Not bgwNetworker.CancellationPending
                        Answear = my_str.ToString()
                    End If
                Else
                    Answear = Nothing
                End If
            Else
                Answear = Nothing
            End If
            ' The connection is closed after every command, whether or not an answer was received.
            disconnect()
        Catch ex As Exception
            logg("Exception in DivisionConnector - SendMessage, message: " & ex.Message)
            Answear = Nothing
            disconnect()
        End Try

    End Sub
    ''' <summary>
    ''' Returns True only when the connection succeeds and the stream can both read and write. A
    ''' connection failure is logged and returns False. Each call replaces Client with a new
    ''' TcpClient.
    ''' </summary>
    Private Function connect() As Boolean
        Try
            Client = New TcpClient
            Client.Connect(Me.Address, Me.Port)
            If Client.Connected Then
                Stream = Client.GetStream
                Stream.ReadTimeout = Me.readTimeout
                Stream.WriteTimeout = Me.writeTimeout
                Return Stream.CanWrite And Stream.CanRead

            End If
        Catch ex As Exception
            logg("Exception in DivisionConnector - connect, message: " & ex.Message)
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Both Stream and Client may already be Nothing. Each is closed and then cleared so the next
    ''' connect starts fresh.
    ''' </summary>
    Private Sub disconnect()
        Try
            If Stream IsNot Nothing Then
                Stream.Close()
                Stream.Dispose()
                Stream = Nothing
            End If
            If Client IsNot Nothing Then
                Client.Close()
                Client = Nothing
            End If
        Catch ex As Exception
            logg("Exception in DivisionConnector - disconnect, message: " & ex.Message)
        End Try


    End Sub
    ''' <summary>
    ''' The timer is disabled first so that each command gets at most one cancellation request from
    ''' it.
    ''' </summary>
    Private Sub TimeoutTick(ByVal myObject As Object, ByVal myEventArgs As EventArgs) Handles tmrTimeout_timer.Tick
        Me.tmrTimeout_timer.Enabled = False
        Me.CancelCommand()
    End Sub
End Class
