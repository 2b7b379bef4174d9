''' <summary>
''' Base for printer commands: subclasses set TYPE and build the body, and GetCommandText wraps that
''' body between STX and ETX.
''' </summary>
Public MustInherit Class VideoJetPrinterCommand

    Protected Shared STX As Char = Chr(&H2)    ' //0x02
    Protected Shared ETX As Char = Chr(&H3)    ' //0x03


    Protected TYPE As Char

    Protected Sub New()

    End Sub


    Protected MustOverride Function GenerateCommandText() As String

    Public Function GetCommandText() As String
        Return STX & GenerateCommandText() & ETX
    End Function

End Class
