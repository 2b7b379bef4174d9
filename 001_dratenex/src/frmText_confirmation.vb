''' <summary>
''' Shows a message and title, collects free text in a rich text box, and hands it back through
''' Input after the form closes. The window's close button is hidden, and Input stays empty unless
''' Confirm_and_exit runs, either from OK or from Enter. A timer repeatedly refocuses the box and
''' selects all its text. Typing restarts that timer, and the on-screen keyboard pauses it while
''' that form is in use.
''' </summary>
Public Class frmText_confirmation
    ''' <summary>
    ''' Win32 class style bit that removes the close button. CreateParams ORs it into the class
    ''' style.
    ''' </summary>
    Const CP_NOCLOSE_BUTTON As Integer = &H200
    Dim strInput As String = ""
    Dim strMessage As String
    Dim strTitle As String

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    ''' <summary>
    ''' Holds the text only after Confirm_and_exit has run, and is empty otherwise, so callers
    ''' should read it once the form has closed.
    ''' </summary>
    Public ReadOnly Property Input()
        Get
            Return strInput
        End Get
    End Property

    Public Sub New(ByVal strMessage As String, ByVal strTitle As String)
        InitializeComponent()
        Me.strMessage = strMessage
        Me.strTitle = strTitle
    End Sub

    Private Sub translate_form()
        Try
            btnClear.Text = tlFensavo.Tl(836)
            btnOk.Text = tlFensavo.Tl(644)
            btnKeyboard.Text = tlFensavo.Tl(1459)
        Catch ex As Exception
            logg("Exception in frmText_confirmation - translate_form, message: " & ex.Message)
        End Try
    End Sub
    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        Dim strOutput As String
        Try
            ' Stopped so the timer does not grab focus or select the text while the keyboard form
            ' is in use.
            tmrFocus_input.Enabled = False

            Dim keyboard As New frmKeyboard
            Dim strInput_method As String = "tabpInput_long_text"

            keyboard.show_input_form(strOutput, strInput_method, tlFensavo, Nothing, Nothing, 200, Me.Text, "", 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)
            rtbInput.Text = strOutput
            rtbInput.Focus()

            tmrFocus_input.Enabled = True
        Catch ex As Exception
            logg("Exception in frmText_confirmation - btnKeyboard_click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub rtbInput_TextChanged(sender As Object, e As EventArgs) Handles rtbInput.TextChanged
        ' Turning the timer off and on restarts its interval, so the select-all waits for a full
        ' pause in typing.
        tmrFocus_input.Enabled = False
        tmrFocus_input.Enabled = True
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' Non-empty text is accepted at once. Empty text is accepted only if the user answers yes
        ' to the prompt.
        If Not String.IsNullOrEmpty(rtbInput.Text) OrElse YesNoPromptTouch(tlFensavo.Tl(2926) & ". " & tlFensavo.Tl(2927) & "?", Me.Text) Then
            Confirm_and_exit()
        End If
    End Sub

    Private Sub Confirm_and_exit()
        Try
            strInput = rtbInput.Text
            Me.Close()
        Catch ex As Exception
            logg("Exception in frmText_confirmation - Confrim_and_exit, message: " & ex.Message)
        End Try
    End Sub

    Private Sub frmText_confirmation_Load(sender As Object, e As EventArgs) Handles Me.Load
        rtbInput.Focus()
        tmrFocus_input.Enabled = True
        Me.Text = strTitle
        lblMessage.Text = strMessage
        translate_form()

        ' Centering happens after the title, message and button texts are set.
        CenterForm(Me, Parent)
    End Sub

    Private Sub tmrFocus_input_Tick(sender As Object, e As EventArgs) Handles tmrFocus_input.Tick
        rtbInput.Focus()
        ' Selecting everything makes the next keystroke replace the whole entry.
        rtbInput.SelectAll()
    End Sub

    Private Sub rtbInput_KeyUp(sender As Object, e As KeyEventArgs) Handles rtbInput.KeyUp
        ' Enter confirms only when the text has at least two characters. Shorter input must go
        ' through OK.
        If e.KeyCode = Keys.Enter AndAlso
            Not String.IsNullOrEmpty(rtbInput.Text) AndAlso
            rtbInput.Text.Length > 1 Then
            Confirm_and_exit()
        End If
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        rtbInput.Text = ""
        rtbInput.Focus()
    End Sub
End Class
