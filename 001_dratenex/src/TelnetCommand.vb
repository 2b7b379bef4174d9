Imports System.Threading
Imports PrimS.Telnet

''' <summary>
''' Base for one text command sent to a device over Telnet; a subclass can override GetCommand to
''' build the command text.
''' </summary>
Public MustInherit Class TelnetCommand
    Protected ipAddress As String
    Protected port As Integer
    Protected commandLine As String
    Protected ReadTimeout As Integer = 10

    Protected Sub New(ipAddress As String, port As Integer, commandLine As String)
        Me.ipAddress = ipAddress
        Me.port = port
        Me.commandLine = commandLine
    End Sub

    Public Overridable Function GetCommand() As String
        Return commandLine
    End Function

    ''' <summary>
    ''' The reply counts as done once either marker appears anywhere in it, so partial reads are
    ''' added together until one shows up.
    ''' </summary>
    Private Function IsFinished(serverResponse As String) As Boolean
        Return serverResponse.Contains("#OK") OrElse serverResponse.Contains("#ERR")
    End Function

    Protected Async Function SendCommand() As Task(Of String)
        Dim timeoutMs As Integer = 5000

        Using t As Client = New Client(ipAddress, port, New CancellationToken())
            'After a successful connection it should return PRIMARY
            If Not t.IsConnected Then
                Throw New Exception("Unable to connect to " & ipAddress & ":" & port)
            End If

            ' The greeting sent after connecting is read and discarded before the command is
            ' written, so it is not part of the returned result.
            Await t.ReadAsync(TimeSpan.FromMilliseconds(timeoutMs))
            Await t.WriteLineAsync(GetCommand() & vbCrLf)

            Dim s As String = ""
            ' ReadTimeout is in seconds and limits the whole loop. The check runs only after each
            ' read, so a call can run over by up to one read wait (5 s).
            Dim maxReadTime As Date = Now.AddSeconds(ReadTimeout)
            Do Until IsFinished(s)
                s &= Await t.ReadAsync(TimeSpan.FromMilliseconds(timeoutMs))
                If Now > maxReadTime Then
                    Throw New TimeoutException("Read has timed out. Time out set to " & ReadTimeout & " seconds.")
                End If
            Loop

            Return s.ToString()
        End Using
    End Function

End Class
