' Deletes the chosen checklist line, saves the current data as a new line, and turns the four
' multi-condition checked lists into a DataSet. Deleting asks for confirmation, removes the line
' through the admin web service, then clears and reloads the grid and resets Checklist_line_id.
' Saving as new hands off to save_data with True. getMulti_conditions puts one row in a single
' table for every checked item, and the tag column records which list the item came from.
Imports System.Data.SqlClient
Imports System.Web.Script.Serialization
Imports DevExpress.XtraGrid
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraEditors.Controls
Imports OpcLabs.EasyOpc.UA.Service
Imports DevExpress.XtraDialogs.Native
Imports System.Drawing
Imports DevExpress.XtraDialogs

Partial Public Class ucInternal_activity_checklist_admin
    Inherits System.Windows.Forms.UserControl

#Region "Savings"
    ''' <summary>
    ''' Does nothing when no grid row is selected, and the record_no is read from the first selected
    ''' row only.
    ''' </summary>
    Private Sub btDelete_Click(sender As Object, e As EventArgs) Handles btDelete.Click
        Try
            Dim rows As Integer() = gvLines.GetSelectedRows()
            If rows.Length >= 1 Then
                Dim title As String = tlFensavo.Tl(4322)
                Dim VbStyle_tl As Object = tlFensavo.Tl(281)
                ' DefaultButton2 puts the focus on No, so pressing Enter on the prompt leaves the
                ' line in place.
                Dim VbStyle As Object = MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2
                Dim response As Object = MsgBox(title, VbStyle, VbStyle_tl)

                ' Any answer other than Yes, including closing the box, skips the delete.
                If response = MsgBoxResult.Yes Then
                    Dim recordNo As Integer = gvLines.GetRowCellValue(rows(0), "record_no")
                    objwsAdmin.fensavo_delete_checklist_line(StrCompany_id, StrCompany_key, recordNo)

                    ' The grid is cleared and then reloaded from the service, so it shows the
                    ' lines as they stand after the delete.
                    clear_lines()
                    load_checklist_lines()

                    ' Resetting to -1 after the reload means the id of the deleted line is not
                    ' kept as the current line.
                    Checklist_line_id = -1
                End If
            End If

        Catch ex As Exception
            ' Errors from the service call or the reload are logged and then shown to the user,
            ' and the grid is left as it was at the moment of failure.
            logg("Exception in ucInternal_activity_checklist_admin - btnDelete_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, tlFensavo.Tl(281))
        End Try
    End Sub

    Private Sub btnSave_new_Click(sender As Object, e As EventArgs) Handles btnSave_new.Click
        save_data(True)
    End Sub

    ''' <summary>
    ''' Every row has type "equals", an empty value_2 and inclusive True, and only tag and value_1
    ''' differ between rows. For example, two checked machines and one checked tool give three rows
    ''' with tags machine_id, machine_id and tool_id.
    ''' </summary>
    Private Function getMulti_conditions() As DataSet
        Dim ds As New DataSet

        Try
            If True Then
                Dim dt As New DataTable
                dt.Columns.Add("company_id", GetType(String))
                dt.Columns.Add("type", GetType(String))
                dt.Columns.Add("value_1", GetType(String))
                dt.Columns.Add("value_2", GetType(String))
                dt.Columns.Add("inclusive", GetType(Boolean))
                dt.Columns.Add("tag", GetType(String))

                For Each chk As DevExpress.XtraEditors.Controls.CheckedListBoxItem In cmbMulti_condition_machines.Properties.Items
                    If chk.CheckState = CheckState.Checked Then
                        ' The item's Value must be a TextToValue; any other object throws here and
                        ' ends up in the Catch below.
                        Dim tt As TextToValue = chk.Value
                        Dim row As DataRow = dt.NewRow
                        row("company_id") = StrCompany_id
                        row("type") = "equals"
                        row("value_1") = tt.value
                        row("value_2") = DBNull.Value
                        row("inclusive") = True
                        row("tag") = "machine_id"
                        dt.Rows.Add(row)
                    End If
                Next

                For Each chk As DevExpress.XtraEditors.Controls.CheckedListBoxItem In cmbMulti_condition_part_no.Properties.Items
                    If chk.CheckState = CheckState.Checked Then
                        Dim tt As TextToValue = chk.Value
                        Dim row As DataRow = dt.NewRow
                        row("company_id") = StrCompany_id
                        row("type") = "equals"
                        row("value_1") = tt.value
                        row("value_2") = DBNull.Value
                        row("inclusive") = True
                        row("tag") = "part_no"
                        dt.Rows.Add(row)
                    End If
                Next

                For Each chk As DevExpress.XtraEditors.Controls.CheckedListBoxItem In cmbMulti_condition_part_type.Properties.Items
                    If chk.CheckState = CheckState.Checked Then
                        Dim tt As TextToValue = chk.Value
                        Dim row As DataRow = dt.NewRow
                        row("company_id") = StrCompany_id
                        row("type") = "equals"
                        row("value_1") = tt.value
                        row("value_2") = DBNull.Value
                        row("inclusive") = True
                        row("tag") = "part_type_id"
                        dt.Rows.Add(row)
                    End If
                Next

                For Each chk As DevExpress.XtraEditors.Controls.CheckedListBoxItem In cmbMulti_condition_tool_id.Properties.Items
                    If chk.CheckState = CheckState.Checked Then
                        Dim tt As TextToValue = chk.Value
                        Dim row As DataRow = dt.NewRow
                        row("company_id") = StrCompany_id
                        row("type") = "equals"
                        row("value_1") = tt.value
                        row("value_2") = DBNull.Value
                        row("inclusive") = True
                        row("tag") = "tool_id"
                        dt.Rows.Add(row)
                    End If
                Next


                ' The table is added even when nothing is checked, so callers get a table with
                ' zero rows in that case.
                ds.Tables.Add(dt)


            End If

        Catch ex As Exception
            ' If an exception happens before the table is added, the caller gets an empty DataSet
            ' with no tables rather than an error.
            logg("Exception in ucInternal_activity_checklist_admin - getMulti_conditions, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        Return ds
    End Function

#End Region

End Class
