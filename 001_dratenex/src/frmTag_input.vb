''' <summary>
''' Wraps a ucTag_input as a dialog: Load docks it to fill the form, and either its OkPressed or its
''' CancelPressed event closes the form.
''' </summary>
Public Class frmTag_input

    Public WithEvents Tag_input As New ucTag_input

    Private Sub frmTag_input_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Tag_input.Dock = DockStyle.Fill
        Me.Controls.Add(Tag_input)

    End Sub

    Private Sub ucTac_input_OkPressed(message As String) Handles Tag_input.OkPressed
        Me.Close()
    End Sub

    Private Sub ucTac_input_CancelPressed(message As String) Handles Tag_input.CancelPressed
        Me.Close()
    End Sub
End Class
