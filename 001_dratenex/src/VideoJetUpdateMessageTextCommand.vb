''' <summary>
''' Builds the T command from one or more message fields, each added through AddMessage, in the
''' order they were added.
''' </summary>
Public Class VideoJetUpdateMessageTextCommand
    Inherits VideoJetPrinterCommand

    Private SEP As Char = Chr(&HA)     '//LineBreak
    Private lstMessage_data As New List(Of VideoJetUpdateMessageTextCommandMessage)

    Public Sub New()
        TYPE = "T"
    End Sub

    Public Sub AddMessage(message As VideoJetUpdateMessageTextCommandMessage)
        lstMessage_data.Add(message)
    End Sub

    Protected Overrides Function GenerateCommandText() As String
        'Command Text// Example :[STX]T<message data >[ETX]

        Dim Message As String = TYPE
        For i = 0 To lstMessage_data.Count - 1
            Message = Message & lstMessage_data(i).GetCommandMessage
            ' A line feed goes between fields but not after the last one, and with no fields added
            ' the body is only T.
            If i < lstMessage_data.Count - 1 Then Message = Message & SEP
        Next
        Return Message
    End Function
End Class
