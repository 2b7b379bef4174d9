' Lets the user rebuild per-day history for a range of dates and a range of machines through the
' web service. On load it translates the captions, fills both machine lists from one service
' result and sets the dates to the last seven days. OK checks the inputs, sends the chosen machine
' numbers and date text to the service, and shows a timed message based on the reply. Cancel
' closes the hosting form.
Imports System.Windows.Forms
Public Class ucReCreate_history

    Private Sub ucReCreate_history_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call translate_form()
        Call load_comboboxes()
        ' The default range starts seven days back: if today is the 10th, the from-date is the
        ' 3rd.
        Me.deDate_from.Text = DateAdd(DateInterval.Day, -7.0, Today)
        Me.deDate_to.Text = Date.Today
    End Sub

    Private Sub translate_form()
        ' Captions after a failing lookup keep their designer text.
        Try
            lblHeading.Text = tlFensavo.Tl(6003)
            lblDate_from_to.Text = tlFensavo.Tl(6001)
            lblMachine_from_to.Text = tlFensavo.Tl(6002)
            btnCancel.Text = tlFensavo.Tl(484)
            btnOK.Text = tlFensavo.Tl(1514)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub load_comboboxes()
        Dim ds As New DataSet

        Try

            cbxMachine_from.Properties.Items.Clear()
            cbxMachine_to.Properties.Items.Clear()

            ds = objws.fensavo_get_all_machine_buffered(StrCompany_id, StrCompany_key, False)
            If ds_is_valid(ds) Then
                For Each row As DataRow In ds.Tables(0).Rows
                    ' Each item keeps object_no as its value, which btnOK_Click reads back, and
                    ' shows "number:description".
                    cbxMachine_from.Properties.Items.Add(New TextToValue(row("object_no"), row("object_no") & ":" & row("object_description")))
                    cbxMachine_to.Properties.Items.Add(New TextToValue(row("object_no"), row("object_no") & ":" & row("object_description")))
                Next
            End If
            ' The last entry for "to" and the first for "from" make the default range cover the
            ' whole list.
            cbxMachine_to.SelectedIndex = cbxMachine_to.Properties.Items.Count - 1
            cbxMachine_from.SelectedIndex = 0
        Catch ex As Exception
            logg("Exception in ucReCreate_history, failed loading machine-components in load_comboboxes, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.ParentForm.Close()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Dim ret As String = "", machine_from As String = "", machine_to As String = ""
        Dim d1 As String, d2 As String
        Dim OK As Boolean = True
        Try
            If Not IsDate(Me.deDate_from.Text) Then OK = False
            If Not IsDate(Me.deDate_to.Text) Then OK = False
            ' If nothing is selected, ToString on Nothing throws, and the catch marks the input
            ' invalid.
            If cbxMachine_from.SelectedItem.ToString = "" Then OK = False
            If cbxMachine_to.SelectedItem.ToString = "" Then OK = False
        Catch ex As Exception
            OK = False
        End Try

        If Not OK Then
            Call show_three_second_message(tlFensavo.Tl(6007), Me.ParentForm, Nothing, 3)
            Exit Sub
        End If

        Try
            d1 = Me.deDate_from.Text
            d2 = Me.deDate_to.Text

            machine_from = CType(cbxMachine_from.SelectedItem, TextToValue).value
            machine_to = CType(cbxMachine_to.SelectedItem, TextToValue).value

            ret = objws.fensavo_update_historical_history_per_day_interval(StrCompany_id, StrCompany_key, machine_from, machine_to, d1, d2, usFensavo.Signature)

        Catch ex As Exception
            logg("Errors in ucReCreate_history, btnOK_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        ' If the service call threw, ret is still empty, so the failure message is shown.
        If UCase(ret) = "OK" Then
            Call show_three_second_message(tlFensavo.Tl(6005), Me.ParentForm, Nothing, 3)
        Else
            Call show_three_second_message(tlFensavo.Tl(6004), Me.ParentForm, Nothing, 3)
        End If

        Exit Sub
    End Sub

End Class
