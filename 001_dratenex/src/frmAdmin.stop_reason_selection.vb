' Fills the stop-reason editors on the admin form from web service datasets and shared helpers,
' clears those editors back to defaults, and turns the checked machines of a multi-select combo
' into a conditions DataSet. load_stopreason_selection fills each list in turn and then calls
' Load_stop_images, so both depend on objws, which may first be swapped for a proxy client.
' empty_stopreason and the pager group field share state: clearing the form also empties
' strPager_group and the pager id list. Three combos are registered with DataManager before their
' data is loaded, and each registration happens only once per control name.
Option Strict Off
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing.Printing


Imports eltevik
Imports DevExpress.Utils
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json
Imports OpcLabs.EasyOpc.DataAccess

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Pager group text for the record being edited; empty_stopreason sets it to an empty string
    ''' together with clearing the pager id combo.
    ''' </summary>
    Private strPager_group As String

#Region "PRODUCTION_ORDERS_ROUTE_OPERATIONS"

#Region "STOPREASON"

#Region "load controls"
    ''' <summary>
    ''' Fills every stop-reason list control in a fixed order. A failing list shows a message naming
    ''' the control and calls disable_form, but loading goes on with the next control. Only an
    ''' exception outside those inner handlers ends the remaining steps early.
    ''' </summary>
    Private Sub load_stopreason_selection()
        Dim ds_stopreason_group_list As DataSet

        Dim ds_category_list As DataSet
        Dim ds_log_book_category_list As DataSet
        Dim intloop As Integer = 0


        Try
            ' Kept in its own Try so that a failure while loading the machine multi-select is
            ' swallowed without a message and the rest of the form still loads.
            modShared.get_machine_list_to_devexpress(Me.ccbeAdmin_stopreasons_machine_multi, "", False, False, True)

        Catch ex As Exception

        End Try

        Try
            ' Every later web service call in this method and in Load_stop_images goes through
            ' objws, so the proxy swap must happen before the first call.
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If

            ds_stopreason_group_list = objws.fensavo_get_stop_reason_group_list(StrCompany_id, StrCompany_key)

            cmbStopreason_group.Items.Clear()

            logg("load_stopreason 2")

            Try
                ' intloop tracks the same row as dr because it starts at 0 and goes up once per
                ' pass. Each entry reads "code : description", so code A1 with description Jam
                ' becomes "A1 : Jam". A missing table makes Tables(...) return Nothing, which
                ' lands in the Catch below.
                For Each dr As DataRow In ds_stopreason_group_list.Tables("object_stop_reason_groups").Rows
                    cmbStopreason_group.Items.Add(ds_stopreason_group_list.Tables("object_stop_reason_groups").Rows(intloop).Item("code") & " : " & ds_stopreason_group_list.Tables("object_stop_reason_groups").Rows(intloop).Item("description"))
                    intloop += 1
                Next
            Catch ex As Exception
                ' After disable_form, execution continues with the code type list rather than
                ' returning.
                MsgBox(tlFensavo.Tl(2188) + "[cmbStopreason_group]." + vbCrLf + tlFensavo.Tl(2189), MsgBoxStyle.Critical, tlFensavo.Tl(2188))
                disable_form()
            End Try


            logg("load_stopreason 3")
            cmbStopreason_code_type.Items.Clear()

            ' A fixed set of code types; SelectedIndex 0 selects "1".
            cmbStopreason_code_type.Items.Add("1")
            cmbStopreason_code_type.Items.Add("2")
            cmbStopreason_code_type.Items.Add("9")

            cmbStopreason_code_type.SelectedIndex = 0

            cmbStop_reason_category.Items.Clear()

            ds_category_list = objws.fensavo_get_stop_reason_category_list(StrCompany_id, StrCompany_key)

            ' intloop still holds the row count of the group list, so it must be reset or the
            ' category loop would read past the end.
            intloop = 0
            Try
                For Each dr As DataRow In ds_category_list.Tables("object_stop_reason_categories").Rows
                    cmbStop_reason_category.Items.Add(ds_category_list.Tables("object_stop_reason_categories").Rows(intloop).Item("stop_category") & " : " & ds_category_list.Tables("object_stop_reason_categories").Rows(intloop).Item("description"))
                    intloop += 1
                Next
            Catch ex As Exception
                MsgBox(tlFensavo.Tl(2188) + "[cmbStop_reason_category]." + vbCrLf + tlFensavo.Tl(2189), MsgBoxStyle.Critical, tlFensavo.Tl(2188))
                disable_form()
            End Try
            logg("load_stopreason 4")

            ' "All" is added after the categories, so it is always the last entry, and it is
            ' selected by matching its text.
            cmbStop_reason_category.Items.Add("All")
            cmbStop_reason_category.SelectedItem = "All"

            cmbStopreason_log_book_category.Items.Clear()

            ds_log_book_category_list = objws.fensavo_get_log_book_category(StrCompany_id, StrCompany_key)

            ' Reset again for the same reason as before the category loop.
            intloop = 0
            Try
                For Each dr As DataRow In ds_log_book_category_list.Tables("object_log_book_category").Rows
                    cmbStopreason_log_book_category.Items.Add(ds_log_book_category_list.Tables("object_log_book_category").Rows(intloop).Item("code") & " : " & ds_log_book_category_list.Tables("object_log_book_category").Rows(intloop).Item("description"))
                    intloop += 1
                Next
            Catch ex As Exception
                MsgBox(tlFensavo.Tl(2188) + "[cmbStopreason_log_book_category]." + vbCrLf + tlFensavo.Tl(2189), MsgBoxStyle.Critical, tlFensavo.Tl(2188))
                disable_form()
            End Try

            ' The log book category starts with nothing selected.
            cmbStopreason_log_book_category.SelectedIndex = -1


            ' The helper reports success as a Boolean; False gives the same message and
            ' disable_form as the lists above.
            If Not get_pager_group_list(cmbStopreason_pager_group_message) Then
                MsgBox(tlFensavo.Tl(2188) + "[cmbStopreason_pager_group_message]." + vbCrLf + tlFensavo.Tl(2189), MsgBoxStyle.Critical, tlFensavo.Tl(2188))
                disable_form()
            End If


            If Not load_KPI_color(cmbStopreason_color) Then
                MsgBox(tlFensavo.Tl(2188) + "[cmbStopreason_color]." + vbCrLf + tlFensavo.Tl(2189), MsgBoxStyle.Critical, tlFensavo.Tl(2188))
                disable_form()
            End If
            ' One more translated entry is appended after the loaded colors, even when
            ' load_KPI_color reported failure.
            cmbStopreason_color.Items.Add(tlFensavo.Tl(1167))

            If Not load_KPI_color(cmbStop_text_color) Then
                MsgBox(tlFensavo.Tl(2188) + "[cmbStop_text_color]." + vbCrLf + tlFensavo.Tl(2189), MsgBoxStyle.Critical, tlFensavo.Tl(2188))
                disable_form()
            End If
            cmbStop_text_color.Items.Add(tlFensavo.Tl(1167))


            If Not get_scrapreason_list_etouch(cmbStopreason_auto_scrap_code) Then
                MsgBox(tlFensavo.Tl(2188) + "[cmbStopreason_auto_scrap_code]." + vbCrLf + tlFensavo.Tl(2189), MsgBoxStyle.Critical, tlFensavo.Tl(2188))
                disable_form()
            End If

            ' On failure the list is cleared first so partial results are dropped, then refilled
            ' with the fixed levels 2 through 6.
            If Not get_availability_levels(cmbStopreason_availibility_level) Then
                cmbStopreason_availibility_level.Items.Clear()
                cmbStopreason_availibility_level.Items.Add("2")
                cmbStopreason_availibility_level.Items.Add("3")
                cmbStopreason_availibility_level.Items.Add("4")
                cmbStopreason_availibility_level.Items.Add("5")
                cmbStopreason_availibility_level.Items.Add("6")
            End If

            btnStopreason_cancel.Focus()

            intRecord_no = -1

            Load_stop_images()

            logg("load_stopreason 5")

            load_cmb_actions(cmbStopreason_opc_actions)

            load_cmb_reset_events(Me.cmbStopreason_reset_event)
            load_cmb_reset_codes(Me.cmbStopreason_reset_code)

            ' Keyed by the control name; the ContainsKey check means calling this method again
            ' does not add a second container for the same combo, while loadData still runs on
            ' every call.
            If Not dictDataManagerObjects.ContainsKey(cmbStopreason_stop_statistic_group.Name) Then

                Dim doStop_stat_group = New clsDataObjectContainer(cmbStopreason_stop_statistic_group.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.StopStatisticGroup)
                doStop_stat_group.setContainer(cmbStopreason_stop_statistic_group)
                doStop_stat_group.AddNone = True
                doStop_stat_group.skipSelection = True
                dictDataManagerObjects.Add(cmbStopreason_stop_statistic_group.Name, doStop_stat_group)

            End If

            DataManager.loadData(clsData.enmDataType.StopStatisticGroup)

            ' Matching is done on the translated caption, so the pinned column follows whatever
            ' text Tl(1951) returns in the current language.
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In Me.gvStop_reasons.Columns
                If (column.Caption = tlFensavo.Tl(1951)) Then
                    column.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
                End If
            Next


            'machine_id handling
            If Not dictDataManagerObjects.ContainsKey(cmbStop_reason_machine_id.Name) Then

                ' Unlike the message group below, the machine combo is given an All entry, with an
                ' empty string as its value.
                Dim doMachine = New clsDataObjectContainer(cmbStop_reason_machine_id.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Machine)
                doMachine.setContainer(cmbStop_reason_machine_id)
                doMachine.AddAll = True
                doMachine.AllValue = ""
                doMachine.skipSelection = True
                dictDataManagerObjects.Add(cmbStop_reason_machine_id.Name, doMachine)

            End If

            DataManager.loadData(clsData.enmDataType.Machine)

            'stop message group
            If Not dictDataManagerObjects.ContainsKey(cmbStop_reason_message_group.Name) Then

                ' The message group gets a None entry and no All entry, the reverse of the machine
                ' combo.
                Dim doMessageGroup = New clsDataObjectContainer(cmbStop_reason_message_group.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.MessageGroup)
                doMessageGroup.setContainer(cmbStop_reason_message_group)
                doMessageGroup.AddAll = False
                doMessageGroup.AddNone = True
                doMessageGroup.skipSelection = True
                dictDataManagerObjects.Add(cmbStop_reason_message_group.Name, doMessageGroup)

            End If

            DataManager.loadData(clsData.enmDataType.MessageGroup)

        Catch ex As Exception
            ' The approximate line number is taken from the first frame of the exception's stack
            ' trace before the error is logged and sent to Bugsnag.
            logg("Error load_stopreason, " + ex.Message + vbCrLf + "Approximated LineNo : " + New StackTrace(ex, True).GetFrame(0).GetFileLineNumber().ToString() + vbCrLf + "StackTrace : " + ex.StackTrace)
            modBugsnag.LeaveBreadCrumbs("Errors occurred frmAdmin - load_stopreason")
            modBugsnag.bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Both image combos get the same list. When the dataset is valid, the first entry is the
    ''' translated Tl(580) text with id -1, followed by one entry per stored image.
    ''' </summary>
    Private Sub Load_stop_images()
        Try

            cmbStop_image1.Items.Clear()
            cmbStop_image2.Items.Clear()

            Dim ds_stopimages As DataSet = objws.fensavo_get_list_of_stored_images_information(StrCompany_id, StrCompany_key)
            ' If the dataset fails the check, both combos stay empty and the selection code below
            ' leaves them unselected.
            If ds_is_valid(ds_stopimages) Then
                cmbStop_image1.Items.Add(New TextToID(-1, tlFensavo.Tl(580)))
                cmbStop_image2.Items.Add(New TextToID(-1, tlFensavo.Tl(580)))
                For Each dr As DataRow In ds_stopimages.Tables(0).Rows


                    ' IIf evaluates both branches, but a null record_no or name is replaced before
                    ' the assignment, so a null becomes -1 or an empty name.
                    Dim recno As Integer = IIf(IsDBNull(dr.Item("record_no")), -1, dr.Item("record_no"))
                    Dim image_name As String = IIf(IsDBNull(dr.Item("name")), "", dr.Item("name"))

                    ' Rows with no record number, no name, or a stored record number of -1 are
                    ' skipped, so the -1 id belongs only to the leading entry.
                    If recno <> -1 And image_name <> "" Then
                        cmbStop_image1.Items.Add(New TextToID(recno, image_name))
                        cmbStop_image2.Items.Add(New TextToID(recno, image_name))
                    End If

                Next
            End If

            ' When the list loaded, index 0 is the Tl(580) entry, not a real image.
            If cmbStop_image1.Items.Count > 0 Then
                cmbStop_image1.SelectedIndex = 0
            End If
            If cmbStop_image2.Items.Count > 0 Then
                cmbStop_image2.SelectedIndex = 0
            End If

        Catch ex As Exception
            logg("Exception in frmAdmin - load_stop_images, Message: " + ex.Message)
            modBugsnag.LeaveBreadCrumbs("Errors occurred frmAdmin - load_stop_images")
            modBugsnag.bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the at-reset combo through get_stopreason_and_codes_list with True and selects its
    ''' first entry; any exception from either step is logged and sent to Bugsnag.
    ''' </summary>
    Private Sub load_stopreason_at_reset()
        Try
            get_stopreason_and_codes_list(cmbStopreason_at_reset, True)
            Me.cmbStopreason_at_reset.SelectedIndex = 0
        Catch ex As Exception
            logg("Exception in frmAdmin - load_stopreason_at_reset, Message: " + ex.Message)
            modBugsnag.LeaveBreadCrumbs("Errors occurred frmAdmin - load_stopreason_at_reset")
            modBugsnag.bugsnagClient.Notify(ex)
        End Try
    End Sub
#End Region

#Region "functions"
    ''' <summary>
    ''' Puts every stop-reason editor back to its blank state for a new record. Most fields are
    ''' cleared or unchecked, but a few controls get a different default, noted below.
    ''' </summary>
    Private Sub empty_stopreason()
        txtStopreason_description.Text = ""
        txtStopreason_note.Text = ""
        txtStopreason_scrap_percentage.Text = ""
        txtStopreason_stopreason.Text = ""
        txtStopreason_stop_code_reuse_time.Text = ""
        txtStopreason_vieworder.Text = ""

        cmbStop_reason_message_group.SelectedIndex = -1

        cmbStopreason_group.SelectedIndex = -1
        cmbStopreason_code_type.SelectedIndex = -1

        cbxStopreason_disable_forced_stop.Checked = False
        cbxStopreason_forced_stop.Checked = False
        cbxStopreason_part_unique.Checked = False
        cbxStopreason_prod_time.Checked = False
        cbxStopreason_stop_text_flag.Checked = False
        cbxStopreason_reset_stop_code.Checked = False
        cbxStopreason_trigger_ort.Checked = False
        cbxStopreason_order_time.Checked = False
        cbxStopreason_setup_time.Checked = False
        cbxStopreason_log_book.Checked = False


        cbxStopreason_include_in_mdt.Checked = False
        cbxStopreason_include_in_mtbf.Checked = False
        cbxStopreason_consumption_tool_list.Checked = False
        cmbStopreason_log_book_category.SelectedIndex = -1

        cbxStopreason_count_on_force_stop.Checked = False
        cbxSet_reason_to_whole_line.Checked = False
        cbxStopreason_disable_cycle_count.Checked = False
        cbxStopreason_enable_cycle_count.Checked = False
        ' Active is the only check box that defaults to checked.
        cbxStopreason_active.Checked = True

        txtStopreason_stop_help_text.Text = ""

        cmbStopreason_pager_group_message.SelectedIndex = -1
        ' The pager id list is emptied rather than deselected, so it has to be refilled before it
        ' can be used again.
        cmbStopreason_pager_id_message.Items.Clear()
        strPager_group = ""


        txtStopreason_pager_message_text.Text = ""


        cmbStopreason_auto_scrap_code.SelectedIndex = -1
        cbxStopreason_auto_scrap_code_enabled.Checked = False

        cmbStopreason_availibility_level.SelectedIndex = -1
        txtStopreason_view_order_statistics.Text = ""
        txtStopreason_stop_max_duration_seconds.Text = ""
        txtMax_time_before_reset_ASR.Text = ""
        chkRemove_stop_reason_on_reset_value.CheckState = CheckState.Unchecked
        'countdown_time_seconds
        Me.txtCountdown_time_seconds.Text = ""
        Me.txtExternal_command.Text = ""

        cxSetup_down_time.Checked = False
        cxSetup_up_time.Checked = False

        'work with the reset_code component

        Me.cmbStopreason_reset_code.SelectedIndex = -1
        Me.cmbStopreason_reset_event.SelectedIndex = -1
        ' The reset time is set from a string, which relies on Option Strict Off to convert it to
        ' the picker's value type.
        Me.dtpStopreason_reset_time.Value = "1900-01-01 00:00:00"
        Me.cmbStopreason_opc_actions.SelectedIndex = -1
        Me.cmbStop_image1.SelectedIndex = -1
        Me.cmbStop_image2.SelectedIndex = -1
        cmbStopreason_at_reset.SelectedIndex = -1
        Me.chkCancel_setup.CheckState = CheckState.Unchecked
        Me.txtCode_reference.Text = ""
        txtAdmin_stopreasons_machines_condition_link.Text = ""
        ' The statistic group and machine combos select their first entry when they have items,
        ' and only fall back to -1 when empty.
        If Me.cmbStopreason_stop_statistic_group.Items.Count > 0 Then
            Me.cmbStopreason_stop_statistic_group.SelectedIndex = 0
        Else
            Me.cmbStopreason_stop_statistic_group.SelectedIndex = -1
        End If

        Me.cbxPerformance_loss.Checked = False

        If Me.cmbStop_reason_machine_id.Items.Count > 0 Then
            Me.cmbStop_reason_machine_id.SelectedIndex = 0
        Else
            Me.cmbStop_reason_machine_id.SelectedIndex = -1
        End If

    End Sub

    ''' <summary>
    ''' Returns a DataSet with one condition row (tag = machine_id, type equals) for each item of the control whose check state is checked.
    ''' </summary>
    Private Function getMulti_conditions(ByVal ctrl As CheckedComboBoxEdit) As DataSet
        ' Always returns a DataSet. When nothing is checked it holds one empty table. If an
        ' exception is thrown before the table is added, it holds no tables at all, so callers
        ' should check Tables.Count.
        Dim ds As New DataSet
        Try
            Dim dt As New DataTable
            dt.Columns.Add("company_id", GetType(String))
            dt.Columns.Add("type", GetType(String))
            dt.Columns.Add("value_1", GetType(String))
            dt.Columns.Add("value_2", GetType(String))
            dt.Columns.Add("inclusive", GetType(Boolean))
            dt.Columns.Add("tag", GetType(String))
            For Each itm As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ctrl.Properties.Items
                If itm.CheckState = CheckState.Checked Then
                    ' Each item's Value is expected to be a TextToValue; any other type throws
                    ' here, and the Catch then returns the DataSet without the table.
                    Dim tv As TextToValue = itm.Value
                    Dim dr As DataRow = dt.NewRow
                    dr("company_id") = modShared.StrCompany_id
                    dr("type") = "equals"
                    dr("value_1") = tv.value
                    dr("value_2") = DBNull.Value
                    dr("inclusive") = True
                    ' Each row is an inclusive equals condition on machine_id with no second
                    ' value, so three checked machines give three rows that differ only in
                    ' value_1.
                    dr("tag") = "machine_id"
                    dt.Rows.Add(dr)
                End If
            Next
            ds.Tables.Add(dt)

        Catch ex As Exception
            logg("Errors occurred in frmAdmin, getMulti_conditions, message : " + ex.Message)
            modBugsnag.LeaveBreadCrumbs("Errors occurred frmAdmin - getMulti_conditions")
            modBugsnag.bugsnagClient.Notify(ex)
        End Try
        ' Reached on both the success and the error path.
        Return ds
    End Function


#End Region

#End Region

#End Region

End Class
