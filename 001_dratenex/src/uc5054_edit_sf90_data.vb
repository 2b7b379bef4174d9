''' <summary>
''' A user control for editing one column of a given DataRow: the constructor keeps the row and an
''' update mode and fills the dropdown with the names of the row's table columns. Choosing a column
''' shows its current value. The update button sends the record_no, the column, the new value and
''' the mode through manage_sf90_table, then shows a three-second message with the result.
''' </summary>
Public Class uc5054_edit_sf90_data

    Dim drRow_to_edit As DataRow
    Private Property update_mode As String

    Public Sub New(drRow As DataRow, Optional pUpdate_mode As String = "")

        InitializeComponent()

        drRow_to_edit = drRow
        update_mode = pUpdate_mode

        ' This must run after drRow_to_edit is set, because the dropdown is read from that row's
        ' table.
        init_dropdown()

    End Sub

    Private Sub init_dropdown()
        Try

            cboColumns.Items.Clear()

            For Each colName As DataColumn In drRow_to_edit.Table.Columns
                cboColumns.Items.Add(colName.ColumnName)
            Next

        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboColumns_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboColumns.SelectedIndexChanged
        Try
            ' A column name not in the table throws, and the empty Catch leaves the label showing
            ' the previous value.
            lbl_current_value.Text = drRow_to_edit(cboColumns.Text).ToString
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            Dim call_data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.manage_sf90_table)
            call_data.company_id = StrCompany_id
            call_data.company_key = StrCompany_key
            call_data.AddValue("signature", usFensavo.Username)
            call_data.AddValue("action", "update")
            ' If the table has no record_no column, this throws and the exception is logged, so
            ' nothing is sent.
            call_data.AddValue("record_no", drRow_to_edit.Item("record_no"))
            call_data.AddValue("column_to_update", cboColumns.Text)
            call_data.AddValue("column_to_update_value", txtNew_value.Text)
            call_data.AddValue("update_mode", update_mode)
            ' The text value is still added above even when the NULL flag is sent.
            If chkAssign_NULL.Checked Then
                call_data.AddValue("assign_NULL_value", True)
            End If

            Dim ret_val As FensavoReturnData = call_data.Execute
            ' A call_code of 0 shows text 3960. Otherwise a nonzero call_message_translation is
            ' shown as translated text, and anything else falls back to text 4490.
            If ret_val.call_code = 0 Then
                show_three_second_message(tlFensavo.Tl(3960), Me.ParentForm)

            ElseIf ret_val.call_message_translation Then
                show_three_second_message(tlFensavo.Tl(ret_val.call_message_translation), Me.ParentForm)

            Else
                show_three_second_message(tlFensavo.Tl(4490), Me.ParentForm)
            End If

        Catch ex As Exception
            logg("Exception occurred in uc5054_edit_sf90_flag, message : " & ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Try

            Me.ParentForm.Close()
            Me.ParentForm.Dispose()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub chkAssign_NULL_CheckedChanged(sender As Object, e As EventArgs) Handles chkAssign_NULL.CheckedChanged
        ' Disabling the box keeps its text, which btnUpdate_Click still sends.
        If chkAssign_NULL.Checked Then
            txtNew_value.Enabled = False
        Else
            txtNew_value.Enabled = True
        End If
    End Sub
End Class
