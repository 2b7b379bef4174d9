''' <summary>
''' Builds the bare M command, and the base class adds the STX and ETX framing.
''' </summary>
Public Class VideoJetDeleteMessageTextCommand
    Inherits VideoJetPrinterCommand

    Public Sub New()
        TYPE = "M"
    End Sub

    Protected Overrides Function GenerateCommandText() As String
        'Command Text// Example :[STX]M[ETX]

        Return TYPE
    End Function
End Class
