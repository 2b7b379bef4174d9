' Machine-selection dialog with the same contract as the booking dialog: preset Machine_id, show
' the form, then read Machine_id and Ok, which is True only after btnOk. Here the radio items are
' rebuilt on each load from StrCompany_id, so the selectable ids depend on the company.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Public Class frmDetail_planning_machine_selection
    Dim selected_machine_id As String
    Dim confirmed_by_user As Boolean = False
    Public Property Machine_id As String
        Get
            Return selected_machine_id
        End Get
        Set(value As String)
            rgMain.EditValue = value
            ' Reading the id back from rgMain instead of storing value keeps the field equal to
            ' whatever the control ends up holding.
            selected_machine_id = rgMain.EditValue
        End Set
    End Property
    Public ReadOnly Property Ok As Boolean
        Get
            Return confirmed_by_user
        End Get
    End Property
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        confirmed_by_user = False
        Me.Close()
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        confirmed_by_user = True
        Me.Close()
    End Sub

    Private Sub rgMain_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgMain.SelectedIndexChanged
        Try
            ' Each pick stores the item's value, not its caption.
            selected_machine_id = rgMain.EditValue
        Catch ex As Exception
            logg("Exception in frmDetail_planning_machine - rgMain_SelectedIndexChanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub frmDetail_planning_machine_booking_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = tlFensavo.Tl(5636)
        btnCancel.Text = tlFensavo.Tl(484)
        CenterForm(Me, Me.Owner)
        ' Clearing drops any designer items, so only the company-specific list below is offered; a
        ' company id matching neither branch leaves the group with no items.
        rgMain.Properties.Items.Clear()
        If StrCompany_id = "1001" Or StrCompany_id = "5007" Then
            ' Value and caption differ: picking the item shown as "M50/M51" stores "M50" as the
            ' id.
            rgMain.Properties.Items.Add(New RadioGroupItem("M50", "M50/M51"))
            rgMain.Properties.Items.Add(New RadioGroupItem("M53", "M53"))
            rgMain.Properties.Items.Add(New RadioGroupItem("M54", "M54"))
            rgMain.Properties.Items.Add(New RadioGroupItem("M60", "M60"))
            rgMain.Properties.Items.Add(New RadioGroupItem("M61", "M61"))
            rgMain.Properties.Items.Add(New RadioGroupItem("M520", "M520"))
        ElseIf StrCompany_id = "5119" Then
            ' As with M50, the caption names two machines but the stored id is only "84003A".
            rgMain.Properties.Items.Add(New RadioGroupItem("84003A", "84003A/84003B"))
            rgMain.Properties.Items.Add(New RadioGroupItem("84002A", "84002A"))
            rgMain.Properties.Items.Add(New RadioGroupItem("84002B", "84002B"))
            rgMain.Properties.Items.Add(New RadioGroupItem("84001A", "84001A"))
            rgMain.Properties.Items.Add(New RadioGroupItem("84001B", "84001B"))
            rgMain.Properties.Items.Add(New RadioGroupItem("84001C", "84001C"))
        End If
    End Sub
End Class
