''' <summary>
''' Dialog for picking a machine from the rgMain radio group and reporting whether the user
''' confirmed the choice. A caller presets the choice through Machine_id, which pushes it into
''' rgMain, then reads Machine_id and Ok afterwards. The booked_machine_id field is kept in step
''' both by that setter and by rgMain_SelectedIndexChanged. Ok turns True only when btnOk is
''' clicked, so closing any other way leaves it False. On load the caption and cancel text are
''' translated, any item labelled exactly "&lt;Ingen&gt;" gets translated text in angle brackets,
''' and the form is centred on its owner.
''' </summary>
Public Class frmDetail_planning_machine_booking
    Dim booked_machine_id As String
    Dim confirmed_by_user As Boolean = False
    Public Property Machine_id As String
        Get
            Return booked_machine_id
        End Get
        Set(value As String)
            rgMain.EditValue = value
            booked_machine_id = rgMain.EditValue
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
            booked_machine_id = rgMain.EditValue
        Catch ex As Exception
            logg("Exception in frmDetail_planning_machine_booking - rgMain_SelectedIndexChanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub frmDetail_planning_machine_booking_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Me.Text = tlFensavo.Tl(5649)
            btnCancel.Text = tlFensavo.Tl(484)
            For Each itm As DevExpress.XtraEditors.Controls.RadioGroupItem In rgMain.Properties.Items
                If itm.Description = "<Ingen>" Then
                    itm.Description = "<" & tlFensavo.Tl(580) & ">"
                End If
            Next
            modShared.CenterForm(Me, Me.Owner)
        Catch ex As Exception
            logg("Exception in frmDetail_planning_machine_booking - frmDetail_planning_machine_booking_Load, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
