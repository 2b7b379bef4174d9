''' <summary>
''' Seen as a textfield but more intuitive for the user. This entes text into the system when requird.
''' </summary>
Public Class ucUser_input_reader
    ''' <summary>
    ''' Raised only after Input_entered has been set to True, so a handler can read Input_entered
    ''' and User_text right away.
    ''' </summary>
    Public Event EnterPressed()             'Is entto connected with input_entered

    Private bolInput_entered As Boolean = False       'To be checked by frmAssembly_instructor - showInput. if true, done. and everything gets checked against tbxInput
    Private strInput_message As String = ""
    Private strError_message As String = ""
    Private strCorrect_message As String = ""

    ''' <summary>
    ''' To be checked when waiting for an input from user. If true, text entered. There for checking User_text ;)
    ''' </summary>
    ''' <returns></returns>
    Public Property Input_entered() As Boolean
        Get
            Return bolInput_entered
        End Get
        Set(ByVal value As Boolean)
            bolInput_entered = value
        End Set
    End Property

    ''' <summary>
    ''' Getter and setter for tbxInput, containing the input from user, or the start of my comparison.
    ''' </summary>
    ''' <returns></returns>
    Public Property User_text() As String
        Get
            Return tbxUser_input.Text
        End Get
        Set(ByVal value As String)
            tbxUser_input.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Shown at start, like: scan barcode to start...
    ''' </summary>
    ''' <returns></returns>
    Public Property Input_Message() As String
        Get
            ' An empty stored value falls back to tlFensavo text, so the getter never returns an
            ' empty prompt.
            If String.IsNullOrEmpty(strInput_message) Then
                Return tlFensavo.Tl(2411)
            Else
                Return strInput_message
            End If
        End Get
        Set(value As String)
            If String.IsNullOrEmpty(value) Then
                strInput_message = tlFensavo.Tl(2411)
            Else
                strInput_message = value
            End If
            lblMessage.Text = strInput_message
        End Set
    End Property

    ''' <summary>
    ''' text shown after wrong input. Default: "wrong input!"
    ''' </summary>
    ''' <returns></returns>
    Public Property Error_Message() As String
        Get
            If String.IsNullOrEmpty(strError_message) Then
                Return tlFensavo.Tl(2412)
            Else
                Return strError_message
            End If
        End Get
        Set(value As String)
            If String.IsNullOrEmpty(value) Then
                strError_message = tlFensavo.Tl(2412)
            Else
                strError_message = value
            End If
            ' Setting a message also shows it at once, replacing whatever the label showed before.
            lblMessage.Text = strError_message
        End Set
    End Property
    ''' <summary>
    ''' text shown after correct input. Default: "input correct"
    ''' </summary>
    ''' <returns></returns>
    Public Property Correct_message() As String
        Get
            If String.IsNullOrEmpty(strCorrect_message) Then
                Return tlFensavo.Tl(2413)
            Else
                Return strCorrect_message
            End If
        End Get
        Set(value As String)
            If String.IsNullOrEmpty(value) Then
                strCorrect_message = tlFensavo.Tl(2413)
            Else
                strCorrect_message = value
            End If
            lblMessage.Text = strCorrect_message
        End Set
    End Property

    ''' <summary>
    ''' Acts as .focus() I hate this!
    ''' </summary>
    Public Overloads Sub Focus()
        tbxUser_input.Focus()
        ' Puts the prompt back in the label, replacing any error or correct text left from the
        ' last check.
        lblMessage.Text = Input_Message
    End Sub

    ''' <summary>
    ''' Restarts the color reset timer and signals when Enter is pressed.
    ''' </summary>
    Private Sub tbxUser_input_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tbxUser_input.KeyPress
        Try
            tmrSelect_text.Enabled = True
            ' Stop then Start restarts the 2000 ms countdown, so the color resets 2 s after the
            ' last keystroke. For keys at 0 and 1500 ms, the reset comes at 3500 ms.
            tmrSelect_text.Stop()
            tmrSelect_text.Start()


            If e.KeyChar = ChrW(Keys.Enter) Then            'First save input text
                ' Set before raising EnterPressed so handlers see True. Nothing in this control
                ' sets it back to False, so the caller must.
                Input_entered = True            'Confirm that input is done!
                RaiseEvent EnterPressed()
                ' Selecting all lets the next scan or typed entry overwrite the previous input
                ' instead of appending to it.
                tbxUser_input.SelectAll()
                tbxUser_input.Focus()
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - tbxText_input_KeyPress, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Timer that resets the back color.
    ''' </summary>
    Private Sub tmrSelect_text_Tick(sender As Object, e As EventArgs) Handles tmrSelect_text.Tick
        Try
            ' Tick does not stop the timer, so once started this reapplies the default color every
            ' 2000 ms.
            setBackgroundColor(SystemColors.Control)
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - tmrSelect_text_Tick, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' In case input needs to change color! System.Drawing.SystemColors.Control has the standard back color!
    ''' </summary>
    ''' <param name="col">color!</param>
    Private Sub setBackgroundColor(ByVal col As Color)
        Try
            'Set color on user_input_reader.
            Me.BackColor = col
            lblMessage.BackColor = col
        Catch ex As Exception
            logg("Exception in ucUser_input_reader - setBackgroundColor, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    Public Sub wrongInput()
        Try
            ' The red stays until the next timer tick, at most 2000 ms after the last keystroke.
            setBackgroundColor(Color.Red)
            lblMessage.Text = Error_Message
        Catch ex As Exception
            logg("Exception in ucUser_input_reader - wrongInput, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Public Sub correctInput()
        Try
            setBackgroundColor(Color.Green)
            lblMessage.Text = Correct_message
        Catch ex As Exception
            logg("Exception in ucUser_input_reader - errorInput, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

End Class
