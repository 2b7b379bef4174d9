''' <summary>
''' Shows a message in a label whose font is rebuilt from a stored family and size; setting
''' Font_type or Font_size or loading the control makes update_font apply both stored values
''' together, starting at 15 points.
''' </summary>
Public Class ucUser_viewer
    Private strUser_text As String          'Message shown to user.
    Private sngFont_size As Single = 15
    Private strFont_type As String = "Microsoft Sans Serif"

    Public Property Font_type() As String
        Get
            Return strFont_type
        End Get
        Set(value As String)
            strFont_type = value
            lblText.Font = New Font(strFont_type, sngFont_size)
            update_font()
        End Set
    End Property
    Public Property User_Text() As String
        Get
            Return strUser_text
        End Get
        Set(ByVal value As String)
            strUser_text = value
            lblText.Text = strUser_text
        End Set
    End Property

    Public Property Font_size() As Single
        Get
            Return sngFont_size
        End Get
        Set(value As Single)
            sngFont_size = value
            ' The stored size is clamped to 5..40 before the font is built, so setting 50 stores
            ' and applies 40, and setting 2 gives 5.
            If sngFont_size > 40 Then sngFont_size = 40
            If sngFont_size < 5 Then sngFont_size = 5
            update_font()
        End Set
    End Property
    Private Sub update_font()
        lblText.Font = New Font(strFont_type, sngFont_size)
    End Sub

    Private Sub ucUser_viewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        update_font()
    End Sub
End Class
