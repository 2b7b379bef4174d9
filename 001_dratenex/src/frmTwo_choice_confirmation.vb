''' <summary>
''' Asks the user to pick one of two labelled options and reports the choice in Selected as 1 or 2.
''' Empty or omitted option labels fall back to translated defaults in the constructor. The stored
''' title, message and labels are applied to the controls when the form is first shown, and each
''' button stores its number and closes the form.
''' </summary>
Public Class frmTwo_choice_confirmation
    Dim strMessage As String
    Dim strTitle As String
    Dim strOption_one As String
    Dim strOption_two As String
    ''' <summary>
    ''' Stays -1 if the form closes without either button being clicked.
    ''' </summary>
    Public Selected As Integer = -1

    Public Sub New(ByVal strMessage As String, ByVal strTitle As String, Optional ByVal strOption_one As String = "", Optional ByVal strOption_two As String = "")
        InitializeComponent()
        Me.strMessage = strMessage
        Me.strTitle = strTitle
        Me.strOption_one = strOption_one
        Me.strOption_two = strOption_two
        ' Null and empty both count as missing and use a translated default.
        If String.IsNullOrEmpty(strOption_one) Then
            Me.strOption_one = tlFensavo.Tl(2996)
        End If
        If String.IsNullOrEmpty(strOption_two) Then
            Me.strOption_two = tlFensavo.Tl(2997)
        End If
    End Sub

    Private Sub btnChoice_one_Click(sender As Object, e As EventArgs) Handles btnChoice_one.Click
        Selected = 1
        Me.Close()
    End Sub

    Private Sub btnChoice_two_Click(sender As Object, e As EventArgs) Handles btnChoice_two.Click
        Selected = 2
        Me.Close()
    End Sub

    ''' <summary>
    ''' Texts are applied here, after Load, so the controls show the values set in the constructor.
    ''' </summary>
    Private Sub frmTwo_choice_confirmation_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Me.Text = strTitle
        lblMessage.Text = strMessage
        btnChoice_one.Text = strOption_one
        btnChoice_two.Text = strOption_two
    End Sub

    Private Sub frmTwo_choice_confirmation_Load(sender As Object, e As EventArgs) Handles Me.Load
        CenterForm(Me, Me.Owner)
    End Sub
End Class
