''' <summary>
''' Dialog that collects a typed or scanned code into the public ScannedCode field, which the caller
''' reads after the form closes. Focus goes to the text box both on load and once the form is shown.
''' </summary>
Public Class frm5036LoadLabelsScanneCode
    Public ScannedCode As String

    Private Sub frm5036LoadLabelsScanneCode_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtCode.Select()
        Me.CenterToParent()

    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        ScannedCode = txtCode.Text
        Me.Close()

    End Sub

    Private Sub frm5036LoadLabelsScanneCode_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing by any route, not only OK, leaves ScannedCode equal to the box's current text.
        If ScannedCode <> txtCode.Text Then
            ScannedCode = txtCode.Text

        End If

    End Sub

    Private Sub frm5036LoadLabelsScanneCode_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        txtCode.Select()

    End Sub
End Class
