''' <summary>
''' The touch-sized yes/no question of YesNoPromptTouch. Result is True only when Yes was pressed; empty
''' prompts keep the buttons' own texts.
''' </summary>
Public Class frmJalvonorBoxTouchYesNo

    Public Property Result As Boolean = False

    Public Sub New(ByVal strMessage As String, ByVal strTitle As String, ByVal strYes_prompt As String, ByVal strNo_prompt As String)
        InitializeComponent()
        Me.lblMessage.Text = strMessage
        Me.Text = strTitle
        If Not String.IsNullOrEmpty(strYes_prompt) Then Me.btnYes.Text = strYes_prompt
        If Not String.IsNullOrEmpty(strNo_prompt) Then Me.btnNo.Text = strNo_prompt
    End Sub

    Private Sub btnYes_Click(sender As Object, e As EventArgs) Handles btnYes.Click
        Result = True
        Me.Close()
    End Sub

    Private Sub btnNo_Click(sender As Object, e As EventArgs) Handles btnNo.Click
        Result = False
        Me.Close()
    End Sub
End Class
