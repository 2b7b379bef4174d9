''' <summary>
''' A form whose two buttons each only show a fixed message box, "Godkänt" or "Ej Godkänt", while
''' the cancel button closes the form.
''' </summary>
Public Class frmQuality
    Private Sub btnQuality_ok_Click(sender As Object, e As EventArgs) Handles btnQuality_ok.Click
        MsgBox("Godkänt")
    End Sub

    Private Sub btnQuality_not_ok_Click(sender As Object, e As EventArgs) Handles btnQuality_not_ok.Click
        MsgBox("Ej Godkänt")
    End Sub

    Private Sub btnQuality_cancel_Click(sender As Object, e As EventArgs) Handles btnQuality_cancel.Click
        Close
    End Sub
End Class
