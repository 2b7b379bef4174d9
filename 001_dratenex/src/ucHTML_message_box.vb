''' <summary>
''' Shows an HTML message. OK closes the form that holds the control (show_HTML_msgbox opens it in
''' a form without a close button).
''' </summary>
Public Class ucHTML_message_box

    Public Sub New(strHtml As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        wbrMessage.DocumentText = strHtml
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If ParentForm IsNot Nothing Then ParentForm.Close()
    End Sub
End Class
