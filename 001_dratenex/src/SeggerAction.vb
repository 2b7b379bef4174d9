' Runs a sequence of device commands as one timed operation. A subclass supplies the commands by
' calling Add from its AddActions override. Perform rebuilds that list and executes the commands
' in turn. It keeps the most recent command and response in public fields, so callers can see
' where a run stopped. StartTime and StopTime bracket the command loop and feed Duration.
Imports dratenex.SeggerCommand

Public MustInherit Class SeggerAction
    ''' <summary>
    ''' Carries the command that was running and the last response received. When Execute itself
    ''' throws, Response still holds an earlier command's response rather than one for Command.
    ''' </summary>
    Public Class SeggerActionException
        Inherits Exception
        Public Command As SeggerCommand
        Public Response As SeggerResponse
        Public Sub New(ByVal Message As String, ByVal Command As SeggerCommand, ByVal Response As SeggerResponse, Optional InnerException As Exception = Nothing)
            MyBase.New(Message, InnerException)
            Me.Command = Command
            Me.Response = Response
        End Sub
    End Class
    Protected Commands As New List(Of SeggerCommand)
    Public LastPerformedCommand As SeggerCommand
    Public LastResponse As SeggerResponse
    Protected IpAddress As String
    Protected Port As Integer

    Public StartTime As DateTime
    Public StopTime As DateTime
    ''' <summary>
    ''' Milliseconds from StartTime to StopTime, or 0 while StopTime still holds the default
    ''' DateTime, that is, before any run has finished.
    ''' </summary>
    Public ReadOnly Property Duration As Double
        Get
            If StopTime = Nothing Or StopTime = Nothing Then
                Return 0.0
            End If
            Return (StopTime - StartTime).TotalMilliseconds
        End Get
    End Property
    Public Sub New(IpAddress As String, Port As Integer)
        Me.IpAddress = IpAddress
        Me.Port = Port
    End Sub

    Protected MustOverride Sub AddActions()
    Protected Sub Add(ByVal command As SeggerCommand)
        Commands.Add(command)
    End Sub


    ''' <summary>
    ''' Sends commands in order and stops at the first reply that is not Ok, returning False without
    ''' sending the rest. Commands is cleared first, so each call runs the actions once.
    ''' </summary>
    Public Overridable Async Function Perform() As Task(Of Boolean)
        Commands.Clear()
        AddActions()
        Try
            StartTime = Now
            For Each command As SeggerCommand In Commands
                LastPerformedCommand = command
                LastResponse = Await command.Execute()
                If Not LastResponse.Ok Then
                    StopTime = Now
                    Return False
                End If
            Next
            StopTime = Now
        Catch ex As Exception
            StopTime = Now
            Throw New SeggerActionException("Exception when executing command.", LastPerformedCommand, LastResponse, ex)
        End Try
        Return True
    End Function

End Class
