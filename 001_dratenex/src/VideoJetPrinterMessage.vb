''' <summary>
''' Keeps private STX and ETX characters and one printer command reference.
''' </summary>
Public Class VideoJetPrinterMessage
    Private STX As Char = Chr(&H2) ' //0x02
    Private ETX As Char = Chr(&H3) ' //0x03
    Private COMMAND As VideoJetPrinterCommand
End Class
