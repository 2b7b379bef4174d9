' Fills the process-value admin controls and handles the update button for process values. The SQL
' data source combo gets two fixed choices. The value group combo gets a placeholder entry, then
' one entry per group row that has both a code and a description. The update handler saves, clears
' the form and reloads the grid, then puts the grid's focus and scroll position back. Each method
' catches exceptions from its body, logs the message, leaves a breadcrumb and notifies Bugsnag
' instead of passing the exception to the caller.
Imports System.Collections.Concurrent
Imports System.Data
Imports System.ComponentModel
Imports System.Drawing.Imaging
Imports Microsoft.Office.Interop.Excel
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub process_values_load_sql_data_sources()
        Try
            cbxProcess_value_sql_data_source.Items.Clear()
            cbxProcess_value_sql_data_source.Items.Add("Fensavo")
            cbxProcess_value_sql_data_source.Items.Add("ODBC")
            ' Setting SelectedItem to the string just added makes Fensavo the default source.
            cbxProcess_value_sql_data_source.SelectedItem = "Fensavo"
        Catch ex As Exception
            Dim errJalvonor As String = "Exception in frmAdmin - process_values_load_sql_data_sources, message: " + ex.Message
            logg(errJalvonor, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            modBugsnag.LeaveBreadCrumbs("Errors occurred " + "frmAdmin - process_values_load_sql_data_sources", Bugsnag.BreadcrumbType.Log, Nothing)
            modBugsnag.bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub process_values_load_value_group()
        Dim dsValue_group As DataSet
        Dim drValue_group As DataRow
        Dim strCode As String
        Dim strDescription As String
        Dim intRecord_no As Integer
        Try
            cbxProcess_values_value_group.Items.Clear()
            dsValue_group = objwsAdmin.fensavo_get_process_value_group(StrCompany_id, StrCompany_key)
            strCode = Nothing
            strDescription = Nothing

            ' The placeholder's value is -1 so it can be told apart from real record numbers; its
            ' text is a translated prompt in angle brackets.
            cbxProcess_values_value_group.Items.Add(New TextToValue(-1, "<" + tlFensavo.Tl(580) + ">")) ' select a process value group

            If ds_is_valid(dsValue_group) Then
                For Each drValue_group In dsValue_group.Tables(0).Rows
                    ' A DBNull field becomes Nothing, which for the Integer record number means 0.
                    intRecord_no = IIf(IsDBNull(drValue_group("record_no")), Nothing, drValue_group("record_no"))
                    strCode = IIf(IsDBNull(drValue_group("code")), Nothing, drValue_group("code"))
                    strDescription = IIf(IsDBNull(drValue_group("description")), Nothing, drValue_group("description"))
                    ' Rows missing a code or a description are skipped; code "A1" with description
                    ' "Main" is shown as "A1 - Main".
                    If (strCode IsNot Nothing) And (strDescription IsNot Nothing) Then
                        cbxProcess_values_value_group.Items.Add(New TextToValue(intRecord_no, strCode + " - " + strDescription))
                    End If
                Next
            End If

            ' The placeholder is added first, so this normally selects it rather than a real
            ' group.
            If cbxProcess_values_value_group.Items.Count > 0 Then
                cbxProcess_values_value_group.SelectedIndex = 0
            End If

        Catch ex As Exception
            Dim errJalvonor As String = "Exception in frmAdmin - process_values_load_value_group, message: " + ex.Message
            logg(errJalvonor, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            modBugsnag.LeaveBreadCrumbs("Errors occurred " + "frmAdmin - process_values_load_value_group", Bugsnag.BreadcrumbType.Log, Nothing)
            modBugsnag.bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnProcess_values_update_Click(sender As Object, e As EventArgs) Handles btnProcess_values_update.Click
        Try
            ' The position is captured before the save so it can be reapplied after the grid is
            ' reloaded.
            Dim intFocusedRowHandleNow As Integer = gvProcess_values.FocusedRowHandle  ' save focused row handle
            Dim intTopRowIndexNow As Integer = gvProcess_values.TopRowIndex            ' save top row index

            ' Only a successful save clears the form and reloads; otherwise the entered values
            ' stay on screen.
            If save_process_values("update") = True Then
                empty_process_values_form()
                load_process_values_grid() ' load the grid
                ' The restore works by position, so it lands on the same record only if the
                ' reloaded rows keep their order.
                gvProcess_values.FocusedRowHandle = intFocusedRowHandleNow ' restore focused row handle
                gvProcess_values.TopRowIndex = intTopRowIndexNow ' restore top row index
            End If
        Catch ex As Exception
            Dim errJalvonor As String = "Exception in frmAdmin - btnProcess_values_update_Click, message: " + ex.Message
            logg(errJalvonor, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            modBugsnag.LeaveBreadCrumbs("Errors occurred " + "frmAdmin - btnProcess_values_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            modBugsnag.bugsnagClient.Notify(ex)
        End Try
    End Sub

End Class
