''' <summary>
''' Shows a message with two choice buttons and a cancel button, and hands back the value tied to
''' whichever button was pressed. The caller assigns the message, both button captions and both
''' return values through the properties before showing the form. The Load handler copies them into
''' the controls once. Each button click writes into the shared result field and closes the form, so
''' the caller reads result after the dialog returns. Cancel yields an empty string.
''' </summary>
Public Class frmSF116
    Private strMessage As String                'informational text shown on the message box
    Private strOption1_text As String           'Option 1 text shown on the button
    Private strOption2_text As String           'Option 2 text shown on the button
    Private strOption1_return_value As String   'option 1 return value
    Private strOption2_return_value As String   'Option 2 return value

    ''' <summary>
    ''' Starts empty, so closing the window without pressing any button leaves result the same as a
    ''' cancel.
    ''' </summary>
    Private strRes As String = ""

#Region "Properties"

    Public Property option_1_return_value() As String
        Get
            Return strOption1_return_value
        End Get
        Set(ByVal value As String)
            strOption1_return_value = value
        End Set
    End Property

    Public Property option_2_return_value() As String
        Get
            Return strOption2_return_value
        End Get
        Set(ByVal value As String)
            strOption2_return_value = value
        End Set
    End Property

    Public Property message() As String
        Get
            Return strMessage
        End Get
        Set(ByVal value As String)
            strMessage = value
        End Set
    End Property

    Public Property option1_text() As String
        Get
            Return strOption1_text
        End Get
        Set(ByVal value As String)
            strOption1_text = value
        End Set
    End Property

    Public Property option2_text() As String
        Get
            Return strOption2_text
        End Get
        Set(ByVal value As String)
            strOption2_text = value
        End Set
    End Property

    ''' <summary>
    ''' A return value set to an empty string cannot be told apart from cancel, because cancel also
    ''' stores "".
    ''' </summary>
    Public Property result() As String
        Get
            Return strRes
        End Get
        Set(ByVal value As String)
            strRes = value
        End Set
    End Property
#End Region

    Private Sub frmSF116_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        setup_form()
    End Sub
#Region "Setup_form"
    ''' <summary>
    ''' Texts are copied only at load time, so property changes made after the form has loaded do
    ''' not reach the controls. The cancel caption comes from the translation table instead of a
    ''' property.
    ''' </summary>
    Private Sub setup_form()

        Try

            btnSF116_option_1.Text = strOption1_text
            btnSF116_option_2.Text = strOption2_text
            lblSF116_information.Text = strMessage

            btnSF116_cancel.Text = tlFensavo.Tl(484)

        Catch ex As Exception
            logg("Errors occurred in frmSF115, setup_form, message : " & ex.Message)
        End Try
    End Sub

#End Region

    Private Sub btnSF115_option_1_Click(sender As Object, e As EventArgs) Handles btnSF116_option_1.Click
        ' The caller receives the configured return value, not the visible caption, so captions
        ' can be translated without changing what callers compare against.
        strRes = strOption1_return_value
        Me.Close()
    End Sub

    Private Sub btnSF115_option_2_Click(sender As Object, e As EventArgs) Handles btnSF116_option_2.Click
        strRes = strOption2_return_value
        Me.Close()
    End Sub

    Private Sub btnSF115_cancel_Click(sender As Object, e As EventArgs) Handles btnSF116_cancel.Click
        strRes = ""
        Me.Close()
    End Sub
End Class
