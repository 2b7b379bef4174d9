''' <summary>
''' Builds the M command followed by a message name, with framing added by the base class.
''' </summary>
Public Class VideoJetMessageSelectCommand
    Inherits VideoJetPrinterCommand

    Private MESSAGE_NAME As String


    Public Sub New(MESSAGE_NAME As String)
        TYPE = "M"
        ' Nothing or empty input becomes an empty name, and a name longer than 30 characters is
        ' cut to its first 30.
        If MESSAGE_NAME = Nothing Then
            Me.MESSAGE_NAME = ""
        Else
            Me.MESSAGE_NAME = MESSAGE_NAME
        End If
        If Me.MESSAGE_NAME.Length > 30 Then
            Me.MESSAGE_NAME = Me.MESSAGE_NAME.Substring(0, 30)
        End If
    End Sub


    Protected Overrides Function GenerateCommandText() As String
        'Command Text// Example :[STX]M<message name>[ETX]

        Return TYPE & MESSAGE_NAME
    End Function
End Class
