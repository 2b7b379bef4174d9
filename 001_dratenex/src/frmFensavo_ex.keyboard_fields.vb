' Declares, as one part of a partial Form class, the fields for an on-screen keyboard: one group
' box and 43 key buttons, covering digits, letters, four punctuation and shift keys. Every field
' is WithEvents, so Handles clauses in any part of this class can bind to them. Each field stays
' Nothing until a Button is assigned to it.
Partial Public Class frmFensavo_ex
    Inherits System.Windows.Forms.Form

#Region "Fields"
    ''' <summary>
    ''' The keyboard keys are Private, so only this class can wire their clicks. Handles clauses
    ''' name fields, so each key needs its own WithEvents field.
    ''' </summary>
    Private WithEvents gpbKeyboard As GroupBox
    ''' <summary>
    ''' The digit keys 0 to 9 come first, one field per digit.
    ''' </summary>
    Private WithEvents btnKeyboard0 As Button
    Private WithEvents btnKeyboard1 As Button
    Private WithEvents btnKeyboard2 As Button
    Private WithEvents btnKeyboard3 As Button
    Private WithEvents btnKeyboard4 As Button
    Private WithEvents btnKeyboard5 As Button
    Private WithEvents btnKeyboard6 As Button
    Private WithEvents btnKeyboard7 As Button
    Private WithEvents btnKeyboard8 As Button
    Private WithEvents btnKeyboard9 As Button
    ''' <summary>
    ''' There is one field per letter A to Z. Assigning a new Button to a WithEvents field moves its
    ''' Handles wiring from the old instance to the new one.
    ''' </summary>
    Private WithEvents btnKeyboardA As Button
    Private WithEvents btnKeyboardB As Button
    Private WithEvents btnKeyboardC As Button
    Private WithEvents btnKeyboardD As Button
    Private WithEvents btnKeyboardE As Button
    Private WithEvents btnKeyboardF As Button
    Private WithEvents btnKeyboardG As Button
    Private WithEvents btnKeyboardH As Button
    Private WithEvents btnKeyboardI As Button
    Private WithEvents btnKeyboardJ As Button
    Private WithEvents btnKeyboardK As Button
    Private WithEvents btnKeyboardL As Button
    Private WithEvents btnKeyboardM As Button
    Private WithEvents btnKeyboardN As Button
    Private WithEvents btnKeyboardO As Button
    Private WithEvents btnKeyboardP As Button
    Private WithEvents btnKeyboardQ As Button
    Private WithEvents btnKeyboardR As Button
    Private WithEvents btnKeyboardS As Button
    Private WithEvents btnKeyboardT As Button
    Private WithEvents btnKeyboardU As Button
    Private WithEvents btnKeyboardV As Button
    Private WithEvents btnKeyboardW As Button
    Private WithEvents btnKeyboardX As Button
    Private WithEvents btnKeyboardY As Button
    Private WithEvents btnKeyboardZ As Button
    ''' <summary>
    ''' Three further letter keys use the names AA, AE and OO and are declared like the rest.
    ''' </summary>
    Private WithEvents btnKeyboardAA As Button
    Private WithEvents btnKeyboardAE As Button
    Private WithEvents btnKeyboardOO As Button
    Private WithEvents btnKeyboard_dot As Button
    Private WithEvents btnKeyboard_komma As Button
    Private WithEvents btnKeyboard_line As Button
    ''' <summary>
    ''' Shift is declared like the character keys; these fields hold only Button references, not any
    ''' shift state.
    ''' </summary>
    Private WithEvents btnKeyboard_shift As Button
#End Region

End Class
