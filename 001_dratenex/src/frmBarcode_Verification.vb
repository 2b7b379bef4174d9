''' <summary>
''' SF14: the operator scans the EAN code of the article of the running work order. A scan equal
''' to the article's EAN sets BolBarcode_verified and closes the form; eTouch then reports the
''' verification to the service. Any other scan is cleared and has to be repeated.
''' </summary>
Public Class frmBarcode_Verification
    Private ReadOnly strEan As String

    Public ReadOnly Property article_no As String
    Public ReadOnly Property article_description As String
    Public ReadOnly Property SF401_active As Boolean
    Public ReadOnly Property work_order_no As String
    ''' <summary>Status of special function 108 on the machine ("active" or "").</summary>
    Public Property SF108 As String = ""

    Public Sub New(ByVal strArticle_no As String, ByVal strEan_code As String, ByVal strArticle_description As String, ByVal bolSF401_active As Boolean, ByVal strWork_order_no As String)
        InitializeComponent()
        article_no = strArticle_no
        strEan = strEan_code
        article_description = strArticle_description
        SF401_active = bolSF401_active
        work_order_no = strWork_order_no
        lblArticle.Text = strArticle_no
        lblArticle_description.Text = strArticle_description
        btnCancel.Text = tlFensavo.Tl(484)
    End Sub

    Private Sub frmBarcode_Verification_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        txtScanned_code.Focus()
    End Sub

    Private Sub txtScanned_code_KeyDown(sender As Object, e As KeyEventArgs) Handles txtScanned_code.KeyDown
        If e.KeyCode <> Keys.Enter Then Return
        e.SuppressKeyPress = True
        If Trim(txtScanned_code.Text) = Trim(strEan) Then
            BolBarcode_verified = True
            DialogResult = DialogResult.OK
            Close()
        Else
            txtScanned_code.BackColor = Color.LightCoral
            txtScanned_code.Text = ""
        End If
    End Sub
End Class
