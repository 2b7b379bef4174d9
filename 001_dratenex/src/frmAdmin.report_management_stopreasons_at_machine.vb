' Handles admin-form actions: editing and deleting employees, setting per-company report
' availability, and linking stop reasons with machines. Each action calls the shared objws service
' with StrCompany_id and StrCompany_key. List and combo items carry an identifier before a ':'
' (or, in one tab, after a '|'), and handlers recover it with divide before calling the service.
' Report settings live in the shared dsReport_mangement dataset, which get_report_settings must
' load before init_grid_report_list_company_settings binds it. Most handlers log errors, leave a
' breadcrumb and notify Bugsnag instead of passing them on.
Imports Okuma.ToolDataSystem
Imports System.Resources
Imports System.Runtime.Remoting
Imports System.Web
Imports dratenex.frmOEE_execute_plugin
Imports dratenex.sqltest
Imports dorvario.fensavo_service
Imports System.ComponentModel
Imports System.Web.Services
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraTreeList
Imports System.Linq
Imports DevExpress.XtraGauges.Win.Gauges.Digital
Imports dotnetCHARTING
Imports DevExpress.XtraGrid
Imports DevExpress.Spreadsheet
Imports dratenex.frmReport.ReportKeeper
Imports DevExpress.Pdf.ContentGeneration.Interop
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Wizard
Imports DevExpress.XtraCharts.Native
Imports DevExpress.XtraCharts.Printing
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraRichEdit
Imports DevExpress.Charts.Native
Imports OpcLabs.EasyOpc.DataAccess
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports MQTTnet
Imports System.Net.Http
Imports DevExpress.XtraGauges.Core.Base
Imports DevExpress.DataAccess.Native.Json
Imports NCalc
Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Copies the grid's current employee row into the edit text boxes, turning DBNull cells into
    ''' empty strings. When no row is current nothing changes, and a missing column is caught and
    ''' logged.
    ''' </summary>
    Private Sub btnEmployee_edit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEmployee_edit.Click
        Try
            Dim dRow As System.Windows.Forms.DataGridViewRow
            dRow = dgvEmployee_info.CurrentRow
            If Not (IsNothing(dRow)) Then
                ' IIf evaluates both branches, so the cell is read even when it is DBNull; the
                ' empty string only replaces the value shown.
                txtEmployee_employee_id_value.Text = IIf(IsDBNull(dRow.Cells("employee_id").Value), "", dRow.Cells("employee_id").Value)
                txtEmployee_first_name_value.Text = IIf(IsDBNull(dRow.Cells("employee_first_name").Value), "", dRow.Cells("employee_first_name").Value)
                txtEmployee_last_name_value.Text = IIf(IsDBNull(dRow.Cells("employee_last_name").Value), "", dRow.Cells("employee_last_name").Value)
                txtEmployee_tag_id_value.Text = IIf(IsDBNull(dRow.Cells("employee_tag_id").Value), "", dRow.Cells("employee_tag_id").Value)
                txtEmployee_record_no.Text = IIf(IsDBNull(dRow.Cells("record_no").Value), "", dRow.Cells("record_no").Value)
            End If
        Catch ex As Exception
            logg("Errors occurred in btnEmployee_edit_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnEmployee_edit_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnEmployee_delete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEmployee_delete.Click

        Try
            ' Answering No ends the handler before anything is deleted. An exception from the
            ' prompt is swallowed, and the handler then continues to the delete step.
            Dim result As MsgBoxResult = MsgBox(tlFensavo.Tl(4563), MsgBoxStyle.Question + vbYesNo)
            If (result = MsgBoxResult.No) Then
                Exit Sub
            End If
        Catch ex As Exception

        End Try

        Try
            ' The delete is keyed on the hidden record_no cell. If no row is current, reading
            ' CurrentRow.Cells throws, and the error is logged rather than shown.
            If Not (IsNothing(dgvEmployee_info.CurrentRow.Cells("record_no").Value)) Then objws.fensavo_delete_employee_info(StrCompany_id, StrCompany_key, dgvEmployee_info.CurrentRow.Cells("record_no").Value)
        Catch ex As Exception
            logg("Errors occurred in btnEmployee_delete_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnEmployee_delete_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        ' Now refresh
        clear_employee_tab()
        ' The tab is cleared and reloaded whether or not the delete succeeded, so the grid always
        ' shows what the service returns afterwards.
        fill_employee_info()

    End Sub
    Private Sub btnEmployee_cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEmployee_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    ''' <summary>
    ''' Order matters: the settings dataset must be fetched before the grid is bound to it, and the
    ''' tab is shown only after both steps succeed.
    ''' </summary>
    Private Sub tsmiReport_management_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmiReport_management.Click
        Try
            get_report_settings()
            init_grid_report_list_company_settings()
            tabAdmin.SelectTab("tabpReport_management")
        Catch ex As Exception
            logg("Errors occurred in tsmiReport_management_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiReport_management_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub get_report_settings()
        Try
            ' Clearing the field first means a failed service call leaves it Nothing rather than
            ' holding the previous company's data. The following bind then fails on Tables(0) and
            ' is logged.
            dsReport_mangement = Nothing
            dsReport_mangement = objws.fensavo_get_reportlist_company_settings(StrCompany_id, StrCompany_key, usFensavo.Username)
        Catch ex As Exception
            logg("Errors occurred in get_report_settings, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - get_report_settings", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub init_grid_report_list_company_settings()
        Try
            ' The table is bound before the validity check, so an empty result still replaces the
            ' grid's contents. Column setup runs only when ds_is_valid accepts the dataset.
            dgvReport_management.DataSource = dsReport_mangement.Tables(0)
            If ds_is_valid(dsReport_mangement) Then
                dgvReport_management.Columns("report_name").Visible = True
                dgvReport_management.Columns("report_name").ReadOnly = True
                dgvReport_management.Columns("report_name").HeaderText = tlFensavo.Tl(34)
                dgvReport_management.Columns("record_no").Visible = False
                ' The text column gets the same caption as report_name but stays hidden and
                ' read-only.
                dgvReport_management.Columns("text").HeaderText = tlFensavo.Tl(34)
                dgvReport_management.Columns("text").Visible = False
                dgvReport_management.Columns("text").ReadOnly = True
                dgvReport_management.Columns("report_identity").Visible = False
                dgvReport_management.Columns("available").HeaderText = tlFensavo.Tl(786)
                ' available and archive are the only columns left editable, so they are the edits
                ' the update button sends back.
                dgvReport_management.Columns("available").ReadOnly = False
                dgvReport_management.Columns("archive").HeaderText = tlFensavo.Tl(6591)
                dgvReport_management.Columns("archive").ReadOnly = False
            End If

        Catch ex As Exception
            logg("Errors occurred in init_grid_report_list_company_settings, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - init_grid_report_list_company_settings", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnReport_mangement_update_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnReport_mangement_update.Click
        Dim ds As New DataSet
        Try
            ' GetChanges returns only the rows edited since the dataset was loaded. The dataset is
            ' replaced by a fresh load right after the save, so each save starts from the server's
            ' state.
            ds = dsReport_mangement.GetChanges()
            objws.fensavo_save_company_report_list(StrCompany_id, StrCompany_key, ds)
            get_report_settings()
            init_grid_report_list_company_settings()
            ' The confirmation shows for 3000 ms, and only when the save, reload and rebind all
            ' finish without throwing.
            set_timed_statusmessage(tlFensavo.Tl(1992), 3000)
        Catch ex As Exception
            logg("Errors occurred in btnReport_mangement_update_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnReport_mangement_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnReport_mangement_cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnReport_mangement_cancel.Click
        Try
            tabAdmin.SelectTab("tabpWelcome")
        Catch ex As Exception
            logg("Errors occurred in btnReport_mangement_cancel_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnReport_mangement_cancel_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ' Stopreason menu

    Private Sub tsmiStopreasons_at_machine_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Fills a combo box with "stop_code:stop_description" entries; callers later split off the
    ''' code before the ':'. The box is cleared before the validity check, so an invalid or empty
    ''' result leaves it empty.
    ''' </summary>
    Private Sub fill_stopreasons_list(ByRef cbxCombo_box As ComboBox)
        Dim ds As New DataSet
        Try
            ds = objws.fensavo_get_stopreason_list(StrCompany_id, StrCompany_key)
            cbxCombo_box.Items.Clear()
            If ds_is_valid(ds) Then
                For Each dRow As DataRow In ds.Tables(0).Rows
                    cbxCombo_box.Items.Add(dRow.Item("stop_code") & ":" & dRow.Item("stop_description"))
                Next
            End If
        Catch ex As Exception
            logg("Errors occurred in stopreasons_at_machine_fill_stopreasons, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - stopreasons_at_machine_fill_stopreasons", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Fills a list box with "object_no:object_description" entries. As with the stop-reason combo,
    ''' the number before the ':' is what the update handlers send to the service.
    ''' </summary>
    Private Sub fill_machine_list(ByRef lbxList_box As ListBox)
        Dim ds As New DataSet
        Try
            ds = objws.fensavo_get_machine_list_stopreason_at_machines(StrCompany_id, StrCompany_key)
            lbxList_box.Items.Clear()
            If ds_is_valid(ds) Then
                For Each dRow As DataRow In ds.Tables(0).Rows
                    lbxList_box.Items.Add(dRow.Item("object_no") & ":" & dRow.Item("object_description"))
                Next
            End If
        Catch ex As Exception
            logg("Errors occurred in fill_machine_list, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - fill_machine_list", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub lstStopreason_at_machines_available_stopreasons_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub lstStopreason_at_machines_available_stopreasons_MouseDown(sender As Object, e As MouseEventArgs)


    End Sub

    Private Sub lstStopreason_at_machines_available_stopreasons_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Selects every list item whose part before ':' equals a machine_id in ds. Matches are stored
    ''' as 1-based positions so that 0 can mark the end of the filled slots. Example: rows M2 and M5
    ''' against items M1, M2, M5 give dr = {2, 3, 0}, and indices 1 and 2 get selected.
    ''' </summary>
    Private Sub mark_machines_with_stop_reason(ByRef ds As DataSet)
        Dim den As Integer = 0
        Dim dr() As Integer
        Dim den2 As Integer = 0
        Dim ix As Integer = 0
        Try
            ' ReDim takes an upper bound, so dr holds Rows.Count + 1 slots. The slot after the
            ' last match stays 0, which stops the selection loop.
            ReDim dr(ds.Tables(0).Rows.Count)
            For Each dRow As DataRow In ds.Tables(0).Rows
                den = 0
                For Each ii In lstStopreason_at_machines_machines_having_selected_stopreason.Items
                    If divide(lstStopreason_at_machines_machines_having_selected_stopreason.Items(den).ToString, ":")(0) = dRow.Item("machine_id") Then
                        dr(den2) = den + 1
                        den2 = den2 + 1
                    End If
                    den = den + 1
                Next
            Next
            ' Clear selection
            lstStopreason_at_machines_machines_having_selected_stopreason.SelectedItems.Clear()
            ' The loop stops at the first 0 or at the last slot. With an empty ds, dr has one
            ' slot, the loop never runs, and the list only loses its selection.
            While ix < UBound(dr) And Not dr(ix) = 0
                lstStopreason_at_machines_machines_having_selected_stopreason.SetSelected(dr(ix) - 1, True)
                ix = ix + 1
            End While
            ' Refresh listbox
            lstStopreason_at_machines_machines_having_selected_stopreason.Refresh()
        Catch ex As Exception
            logg("Errors occurred in mark_machines_with_stop_reason, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - mark_machines_with_stop_reason", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub MachinespecificStopreasonsToolStripMenuItem1_Click(sender As Object, e As EventArgs)
        fill_machine_stopreason_list()
    End Sub

    ''' <summary>
    ''' Loads both stop-reason lists for the machine picked in the combo, then opens their tab. It
    ''' does nothing when the combo is blank. strSelected_machine_id is a form-level field, so other
    ''' code reading it sees the machine chosen here.
    ''' </summary>
    Private Sub fill_machine_stopreason_list()
        Dim dRow As DataRow
        Dim ds As New DataSet
        Dim str As String = ""
        Try
            If Trim(cbxAvailable_stop_reasons_machine_id.Text) = "" Then Exit Sub
            ' The machine id is the text before the first ':' of the combo entry.
            strSelected_machine_id = divide(cbxAvailable_stop_reasons_machine_id.Text, ":")(0)
            lblMachine_stop_reasons.Text = tlFensavo.Tl(1) & tlFensavo.Tl(1780) & " " & LCase(tlFensavo.Tl(614)) & " " & LCase(tlFensavo.Tl(1)) & " " & strSelected_machine_id & " " & txtMachine_description.Text
            lstStandard_stop_reasons.Items.Clear()
            ds = objws.fensavo_get_all_stop_reason_list_3_0_N(StrCompany_id, StrCompany_key, strSelected_machine_id)
            For Each dRow In ds.Tables(0).Rows
                str = dRow("stop_description")
                ' The 300 spaces push the code far to the right of the description, and the '|'
                ' marks where it starts, so it can be split off again later.
                str = str & Space(300) & "|"
                str = str & dRow("stop_code")
                lstStandard_stop_reasons.Items.Add(str)
            Next
            ' Selected stopreasons at machine
            lstSelected_stop_reasons.Items.Clear()
            ' The selected list takes its code from the stop_reason column, while the standard
            ' list above uses stop_code.
            ds = objws.fensavo_get_machine_stop_reason_list_selected_items(StrCompany_id, StrCompany_key, strSelected_machine_id)
            For Each dRow In ds.Tables(0).Rows
                str = dRow("stop_description")
                str = str & Space(300) & "|"
                str = str & dRow("stop_reason")
                lstSelected_stop_reasons.Items.Add(str)
            Next
            ' The tab switches only after both lists are filled; an error in either service call
            ' leaves the current tab showing.
            tabAdmin.SelectTab(tabpMachine_stop_reasons)
        Catch ex As Exception
            logg("Errors occurred in fill_machine_stopreason_list, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - fill_machine_stopreason_list", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' snd(0) is the stop code before the ':' in the chosen item. If nothing is selected, the
    ''' exception is logged and a failure status message appears.
    ''' </summary>
    Private Sub btnStopreason_at_machines_update_Click(sender As Object, e As EventArgs) Handles btnStopreason_at_machines_update.Click
        Dim snd() As String
        Try
            ' SelectedItem is the "code:description" text placed in the combo by
            ' fill_stopreasons_list.
            snd = divide(cbxStopreasons_at_machine_stopreasons.SelectedItem, ":")
            ' Get all selected machines in array
            Dim machine_id() As String = get_selected_machines_from_array(lstStopreason_at_machines_machines_having_selected_stopreason, ":")
            ' machine_id comes from get_selected_machines_from_array, so it has one more element
            ' than there are selected machines, and the last element is Nothing.
            objws.fensavo_update_machines_with_stopreason(StrCompany_id, StrCompany_key, snd(0), machine_id)
            ' Success is assumed whenever the call returns; the service's return value is not
            ' checked here.
            set_timed_statusmessage(tlFensavo.Tl(819), 3000)
        Catch ex As Exception
            logg("Errors occurred in btnStopreason_at_machines_update_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnStopreason_at_machines_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            set_timed_statusmessage(tlFensavo.Tl(465), 3000)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the part before divide_sign for each selected item, in selection order. The array is
    ''' declared with upper bound SelectedItems.Count, so it has one extra trailing element left as
    ''' Nothing. Example: selected "M1:a", "M4:b" give {"M1", "M4", Nothing}. If a split fails, the
    ''' array is returned with the slots filled so far.
    ''' </summary>
    Private Function get_selected_machines_from_array(ByVal items As ListBox, ByVal divide_sign As String) As String()
        Dim machine_id(items.SelectedItems.Count) As String
        Dim den As Integer
        Try
            For den = 0 To UBound(machine_id) - 1
                machine_id(den) = divide(items.SelectedItems(den).ToString, divide_sign)(0)
            Next
        Catch ex As Exception
            logg("Errors occurred in get_selected_machines_from_array, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - get_selected_machines_from_array", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
        Return machine_id
    End Function

    ''' <summary>
    ''' Errors here are swallowed without logging, so a failed load just leaves the combo as it was
    ''' while the tab still may not open.
    ''' </summary>
    Private Sub tsmiMachines_with_stopreason_Click(sender As Object, e As EventArgs)
        Try
            fill_stopreasons_list(cbxStopreasons_at_machine_stopreasons)
            tabAdmin.SelectTab("tabpMachines_having_stopreason")
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Works like mark_machines_with_stop_reason but matches list items against the stop_reason
    ''' column. dr has Rows.Count + 2 slots, so with two rows UBound is 3 and up to three stored
    ''' positions are read before the loop's bound stops it.
    ''' </summary>
    Private Sub mark_stopreasons_at_machine(ByRef ds As DataSet)
        Dim den As Integer = 0
        Dim dr() As Integer
        Dim den2 As Integer = 0
        Dim ix As Integer = 0
        Try
            ReDim dr(ds.Tables(0).Rows.Count + 1)
            For Each dRow As DataRow In ds.Tables(0).Rows
                den = 0
                For Each ii In lstMachine_having_stopreasons_available_stopreasons.Items
                    If divide(lstMachine_having_stopreasons_available_stopreasons.Items(den).ToString, ":")(0) = dRow.Item("stop_reason") Then
                        dr(den2) = den + 1
                        den2 = den2 + 1
                    End If
                    den = den + 1
                Next
            Next
            ' Clear selection
            lstMachine_having_stopreasons_available_stopreasons.SelectedItems.Clear()
            ' Positions are stored 1-based, so subtracting 1 gives the list index to select; a 0
            ' slot ends the loop.
            While ix < UBound(dr) And Not dr(ix) = 0
                lstMachine_having_stopreasons_available_stopreasons.SetSelected(dr(ix) - 1, True)
                ix = ix + 1
            End While
            ' Refresh listbox
            lstMachine_having_stopreasons_available_stopreasons.Refresh()
        Catch ex As Exception
            logg("Errors occurred in mark_stopreasons_at_machine, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - mark_stopreasons_at_machine", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub lstMachine_having_stopreasons_available_machines_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Sends the machine chosen in the combo together with the codes of the selected stop reasons.
    ''' The helper's name says machines, but here it collects stop-reason codes from the list.
    ''' </summary>
    Private Sub lstMachine_having_stopreasons_update_Click(sender As Object, e As EventArgs) Handles lstMachine_having_stopreasons_update.Click
        Dim snd() As String
        Try
            snd = divide(cbxMachine_having_stopreason_machines.SelectedItem, ":")
            ' Get all selected machines in array
            Dim machine_id() As String = get_selected_machines_from_array(lstMachine_having_stopreasons_available_stopreasons, ":")
            ' The service's reply is compared case-insensitively with "OK". Any other reply shows
            ' the failure text, framed by asterisks, for 6000 ms instead of the usual 3000.
            If UCase(objws.fensavo_update_stopreason_at_machine(StrCompany_id, StrCompany_key, snd(0), machine_id)) = "OK" Then
                set_timed_statusmessage(tlFensavo.Tl(2173) & " " & tlFensavo.Tl(2174), 3000)
            Else
                set_timed_statusmessage(" * * * " & tlFensavo.Tl(2173) & " " & tlFensavo.Tl(2175) & "* * *", 6000)
            End If
        Catch ex As Exception
            ' An exception shows the same failure message as a non-OK reply before it is logged.
            set_timed_statusmessage(" * * * " & tlFensavo.Tl(2173) & " " & tlFensavo.Tl(2175) & "* * *", 6000)
            logg("Errors occurred in lstMachine_having_stopreasons_update_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - lstMachine_having_stopreasons_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Reads a cell as a string, giving "" for DBNull. If the column is missing or the conversion
    ''' fails, a message box names the field and "" is returned.
    ''' </summary>
    Private Function assign_string_value(ByRef dr As System.Windows.Forms.DataGridViewRow, strField_name As String) As String
        Try
            Return IIf(IsDBNull(dr.Cells(strField_name).Value), "", dr.Cells(strField_name).Value)
        Catch ex As Exception
            MsgBox("Inläsning av värdet [" & strField_name & "] kunde inte göras.", MsgBoxStyle.OkOnly, "Fel vid inläsning av data")
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Reads a cell as an Integer, giving 0 for DBNull. The Object result is converted on return,
    ''' so a Double 7.6 becomes 8, and a value that cannot convert shows the field-name message and
    ''' returns 0.
    ''' </summary>
    Private Function assign_integer_value(ByRef dr As System.Windows.Forms.DataGridViewRow, strField_name As String) As Integer
        Try
            Return IIf(IsDBNull(dr.Cells(strField_name).Value), 0, dr.Cells(strField_name).Value)
        Catch ex As Exception
            MsgBox("Inläsning av värdet [" & strField_name & "] kunde inte göras.", MsgBoxStyle.OkOnly, "Fel vid inläsning av data")
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Same as assign_integer_value but returns a Double, so a cell value of 2.5 comes back as 2.5,
    ''' with 0 for DBNull or on failure.
    ''' </summary>
    Private Function assign_decimal_value(ByRef dr As System.Windows.Forms.DataGridViewRow, strField_name As String) As Double
        Try
            Return IIf(IsDBNull(dr.Cells(strField_name).Value), 0, dr.Cells(strField_name).Value)
        Catch ex As Exception
            MsgBox("Inläsning av värdet [" & strField_name & "] kunde inte göras.", MsgBoxStyle.OkOnly, "Fel vid inläsning av data")
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Chooses the conversion from the cell's ValueType. Only String and Int32 are converted; any
    ''' other type falls through to Nothing. A missing column or a failed conversion shows a message
    ''' box naming the field and also returns Nothing.
    ''' </summary>
    Private Function extract_value_from_datagrid_row(ByRef dr As System.Windows.Forms.DataGridViewRow, strField_name As String) As Object
        Try
            Select Case dr.Cells(strField_name).ValueType.FullName
                Case "System.String"
                    Return CStr(dr.Cells(strField_name).Value)
                Case "System.Int32"
                    Return CInt(dr.Cells(strField_name).Value)
            End Select
        Catch ex As Exception
            MsgBox("Fältet [" & strField_name & "]  kunde inte läsas in till formuläret.", MsgBoxStyle.OkOnly)
        End Try
        Return Nothing
    End Function


End Class
