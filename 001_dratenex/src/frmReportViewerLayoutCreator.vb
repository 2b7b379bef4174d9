''' <summary>
''' Asks for the name of a new viewer layout. After OK, rvlLayout is a new, not yet stored layout
''' with that name; after Cancel, or with an empty name, it stays Nothing.
''' </summary>
Public Class frmReportViewerLayoutCreator
    Public rvlLayout As ReportViewerLayout = Nothing

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If txtName.Text.Trim <> "" Then
            rvlLayout = New ReportViewerLayout(txtName.Text.Trim)
        End If
        Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        rvlLayout = Nothing
        Close()
    End Sub
End Class
