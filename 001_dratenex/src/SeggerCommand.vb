''' <summary>
''' Base for device commands sent through the inherited TelnetCommand connection. Execute awaits
''' SendCommand, keeps the raw reply and hands it to the subclass's ParseResponse, which builds the
''' typed response.
''' </summary>
Public MustInherit Class SeggerCommand
    Inherits dratenex.TelnetCommand

    Public Class SeggerCommandException
        Inherits Exception
        Sub New(ByVal Message As String, Optional InnerException As Exception = Nothing)
            MyBase.New(Message, InnerException)
        End Sub
    End Class

    Public ReadOnly Property Command As String
        Get
            Return commandLine
        End Get
    End Property

    Public ResponseString As String
    Sub New(ByVal ipAddress As String, ByVal port As Integer, ByVal commandLine As String)
        MyBase.New(ipAddress, port, commandLine)
    End Sub

    ''' <summary>
    ''' ResponseString is set before parsing, so the raw reply survives a parse failure. Every
    ''' failure, including the FormatException for an empty reply, is rethrown as
    ''' SeggerCommandException naming GetCommand(), address and port.
    ''' </summary>
    Public Async Function Execute() As Task(Of SeggerResponse)
        Dim response As String
        Try
            response = Await SendCommand()
            ResponseString = response
            Return ParseResponse(response)
        Catch ex As Exception
            Throw New SeggerCommandException("Exception when performing command " & GetCommand() & " on address: " & ipAddress & " and port: " & port, ex)
        End Try
    End Function


    Protected MustOverride Function ParseResponse(ByVal response As String) As SeggerResponse


End Class
