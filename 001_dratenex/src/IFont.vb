Imports System.Drawing.Font
Public Interface IFont
    'Interface containing the different font sizes used in different parts of the main form
    Property FontName As String
    ''' <summary>
    ''' Sizes are Integer, so fractional point sizes cannot be stored.
    ''' </summary>
    Property FontSizeSmall As Integer
    Property FontSizeMedium As Integer
    Property FontSizeLarge As Integer
    Sub updateFontSizeSmall()
    Sub updateFontSizeMedium()
    Sub updateFontSizeLarge()
End Interface
