''' <summary>
''' Asks for a date (with time unless date_only) and the user to record it under. Selected is True
''' only after OK; SelectedDate and SelectedUser then hold what was chosen.
''' </summary>
Public Class frmDate_picker
    Public Property Selected As Boolean = False
    Public Property SelectedDate As DateTime
    Public Property SelectedUser As String
    Private bolDate_only As Boolean

    Public Sub New(dtDate As DateTime, bolDate_only As Boolean)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.bolDate_only = bolDate_only
        dtpDate.Format = DateTimePickerFormat.Custom
        dtpDate.CustomFormat = If(bolDate_only, "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss")
        dtpDate.Value = dtDate
        txtUser.Text = usFensavo.Username
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        SelectedDate = If(bolDate_only, dtpDate.Value.Date, dtpDate.Value)
        SelectedUser = txtUser.Text
        Selected = True
        Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Selected = False
        Close()
    End Sub
End Class
