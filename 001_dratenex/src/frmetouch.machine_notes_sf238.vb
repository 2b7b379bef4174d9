' Handles several eTouch form actions. Dashboard clicks lead to uncoded-stop reloads or the
' performance-deviation button. Machine-note menu items open a notes window, and closing it can
' clear an SF232 to SF236 warning. Several modal dialogs are built around user controls (SF240,
' SF244, SF90, input-group selection and a tool picker). The SF238 control is docked into
' tlpSF238, whose height follows the form height while that function is active. update_sf114_GUI
' moves the recent-alarm and active-alarm datasets, which are filled elsewhere, into a grid and a
' label.
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Windows
Imports System.Runtime.InteropServices
Imports System.Threading
Imports System.ComponentModel

Imports System.Web.Script.Serialization
Imports OpcLabs.EasyOpc
Imports DevExpress.XtraBars.Docking
Imports System.Globalization.CultureInfo
Imports System.Net.Security


Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Holds the last input-group dialog opened by tsbtnSF241_Click; a new instance replaces it on
    ''' each click.
    ''' </summary>
    Private frmSelect_input_group As frmSelect_input_group

    ''' <summary>
    ''' While True, the next update_sf114_GUI restores the recent-alarms grid layout from its XML
    ''' settings. The flag is cleared only when that whole grid step finishes without an exception,
    ''' so a failed pass retries the restore.
    ''' </summary>
    Private bolSF114_recent_alarms_xml_reload_needed As Boolean

    ''' <summary>
    ''' Zeroed by resetPerformanceDeviationWarning before check_warnings runs, so that warning is
    ''' evaluated as if no uncoded performance remains.
    ''' </summary>
    Public intUncoded_performance_24h As Integer

    Public intUncoded_performance_24h_shift As Integer

    ''' <summary>
    ''' Only the first row is read; its alarm_description, note and alarm_start_time columns build
    ''' the current-alarm label.
    ''' </summary>
    Private dsSF114_active_alarm As DataSet
    Private dsSF114_recent_alarms As DataSet
    Private objsf114_recent_alarms As ucOverviewTable
    Private bolSF114_hide_refresh_arrows As Boolean
    Private uncoded_stops_24h As Integer
    ''' <summary>
    ''' Compared with the literal "active"; only then does a form resize re-run reposition_ucSF238.
    ''' </summary>
    Private special_function238_status As String
    ''' <summary>
    ''' Copied into objSF238.SF298_active as True only when it equals "active", each time the SF238
    ''' control is shown.
    ''' </summary>
    Private special_function298_status As String

    Public WithEvents objSF238 As ucSF238

    ''' <summary>
    ''' The incoming name is lower-cased, so matching ignores case. Each group of names picks a
    ''' history interval for reload_uncoded_stops, and the performance names act by clicking the
    ''' performance-deviation toolbar button. The SF231 dashboard is closed before any case is
    ''' handled.
    ''' </summary>
    Private Sub eTouch_dashboard_object_clicked(strJalvonor As String)
        Try
            close_SF231_dashboard(True)


            Select Case LCase(strJalvonor)
                Case "uncoded_stops_24h", "uncoded_stops_24h_line", "uncoded_stops_24h_department"
                    reload_uncoded_stops(stop_reason_history_alternative_interval.twentyfour_hours)

                Case "uncoded_stops_24h1", "uncoded_stops_24h2", "uncoded_stops_shift24h_line"
                    reload_uncoded_stops(stop_reason_history_alternative_interval.shift_minus_one)

                Case "uncoded_stops_shift24h", "uncoded_stops_shift24h_department"
                    reload_uncoded_stops(stop_reason_history_alternative_interval.none)

                Case "calculate_uncoded_stops_shift_24h", "uncoded_stops_shift24h1"

                Case "uncoded_performance_24h", "uncoded_performance_24h_shift", "uncoded_performance_24h_line", "uncoded_performance_24h_shift_line"
                    tsbtnPerformance_deviations.PerformClick()
            End Select
        Catch ex As Exception
            ' The received name is logged with the error so the failing dashboard object can be
            ' identified.
            modShared.logg("Errors occurred in eTouch_dashboard_object_clicked, message : " & ex.Message & vbCrLf & "Received event-message : " & strJalvonor, , "yyyy-MM-dd HH:mm:ss")
        End Try
    End Sub

    ''' <summary>
    ''' Clears both performance counters, hides the tab with show_tab(False) and then re-evaluates
    ''' warnings. The order matters: check_warnings must see the zeroed counters.
    ''' </summary>
    Private Sub resetPerformanceDeviationWarning()
        intUncoded_performance_24h = 0
        intUncoded_performance_24h_shift = 0
        show_tab(False)
        check_warnings()
    End Sub

    ''' <summary>
    ''' One handler serves all five menu items. The item's Name selects the note enum, so renaming a
    ''' menu item without updating this Select leaves the enum at its default value.
    ''' </summary>
    Private Sub machine_note_clicked(sender As Object, e As EventArgs) Handles tsmiMachine_note1.Click, tsmiMachine_note2.Click, tsmiMachine_note3.Click, tsmiMachine_note4.Click, tsmiMachine_note5.Click
        Try
            Dim enuMachine_note As frmMachine_notes_eTouch.MachineNoteEnum
            Select Case DirectCast(sender, ToolStripMenuItem).Name
                Case "tsmiMachine_note1"
                    enuMachine_note = frmMachine_notes_eTouch.MachineNoteEnum.MachineNote1
                Case "tsmiMachine_note2"
                    enuMachine_note = frmMachine_notes_eTouch.MachineNoteEnum.MachineNote2
                Case "tsmiMachine_note3"
                    enuMachine_note = frmMachine_notes_eTouch.MachineNoteEnum.MachineNote3
                Case "tsmiMachine_note4"
                    enuMachine_note = frmMachine_notes_eTouch.MachineNoteEnum.MachineNote4
                Case "tsmiMachine_note5"
                    enuMachine_note = frmMachine_notes_eTouch.MachineNoteEnum.MachineNote5
            End Select
            open_machine_notes(enuMachine_note)
        Catch ex As Exception
            modShared.logg("Errors occurred in frmEtouch - machine_note_clicked, message : " & ex.Message, , "yyyy-MM-dd HH:mm:ss")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the notes window as an owned, non-modal form and centres it on this form.
    ''' close_machine_notes runs when it closes; VB's relaxed delegate conversion lets a
    ''' parameterless method handle FormClosed.
    ''' </summary>
    Private Sub open_machine_notes(machineNote As frmMachine_notes_eTouch.MachineNoteEnum)
        Try
            Dim objForm As Form = New frmMachine_notes_eTouch(machineNote, machine_id)
            AddHandler objForm.FormClosed, AddressOf close_machine_notes
            objForm.Show(Me)

            CenterForm(objForm, Me)
        Catch ex As Exception
            modShared.logg("Errors occurred in frmEtouch - open_machine_notes, message : " & ex.Message, , "yyyy-MM-dd HH:mm:ss")
        End Try
    End Sub

    ''' <summary>
    ''' Acts only if the current warning is one of SF232 to SF236. It clears the warning, fetches
    ''' the machine status again from the web service, applies it and re-checks warnings, so another
    ''' note-related warning can appear.
    ''' </summary>
    Private Sub close_machine_notes()
        Try
            Select Case strWarning
                Case "SF232", "SF233", "SF234", "SF235", "SF236"
                    strWarning = ""
                    update_machine_status(get_machine_status_WS(False))
                    check_warnings()
            End Select
        Catch ex As Exception
            modShared.logg("Errors occurred in frmEtouch - close_machine_notes, message : " & ex.Message, , "yyyy-MM-dd HH:mm:ss")
        End Try
    End Sub

    ''' <summary>
    ''' With bolShow the control is added to tlpSF238 once, filled to the panel, brought to the
    ''' front and given the card number, or empty text when bolClear is set. Hiding always clears
    ''' the text first, so a stale card number is not shown when the control comes back.
    ''' </summary>
    Private Sub activate_SF238(strCard_no As String, bolShow As Boolean, Optional bolClear As Boolean = False)
        Try
            If bolShow Then
                If Not tlpSF238.Controls.Contains(objSF238) Then tlpSF238.Controls.Add(objSF238)

                If special_function298_status = "active" Then
                    objSF238.SF298_active = True
                Else
                    objSF238.SF298_active = False
                End If
                objSF238.Parent = tlpSF238
                objSF238.Dock = DockStyle.Fill

                objSF238.Visible = True
                objSF238.BringToFront()
                If Not bolClear Then
                    objSF238.update_text(strCard_no)
                Else
                    objSF238.update_text("")
                End If
            Else
                objSF238.update_text("")
                objSF238.Visible = False
                objSF238.SendToBack()
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Does nothing until the window handle exists, which avoids touching layout during
    ''' construction.
    ''' </summary>
    Private Sub main_form_changed_size(e)
        Try
            If IsHandleCreated Then
                If special_function238_status = "active" Then
                    reposition_ucSF238()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Gives tlpSF238 every pixel of form height above 749 and never less than 1. For example,
    ''' height 1000 gives 251, height 750 gives 1 and height 700 also gives 1, so there is no jump
    ''' at the limit.
    ''' </summary>
    Private Sub reposition_ucSF238()
        Try
            If Me.Size.Height < 750 Then
                tlpSF238.Size = New Size(tlpSF238.Size.Width, 1)
            Else
                tlpSF238.Size = New Size(tlpSF238.Size.Width, Me.Size.Height - 749)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows a fixed 500 by 400 modal dialog holding a ucSF240 and returns that control's
    ''' return_value after the dialog closes. An exception returns "". Both the control and the
    ''' dialog are disposed in Finally whatever the outcome.
    ''' </summary>
    Private Function get_SF240_warehouselocation(company_id As String, machine_id As String) As String
        Dim strReturn As String

        Dim objdlgKeyboard As New frmEmpty_user_control_form

        Dim UcWarehouselocation As ucSF240 = New ucSF240(modShared.strMachine_id)

        ' The bring-to-front timer is stopped before the modal dialog opens.
        tmrBring_to_front.Enabled = False

        Try
            objdlgKeyboard.Text = modShared.tlFensavo.Tl(2581)
            objdlgKeyboard.Size = New Point(500, 400)
            ' Setting the minimum and maximum to the current size stops the user from resizing the
            ' dialog.
            objdlgKeyboard.MaximumSize = objdlgKeyboard.Size
            objdlgKeyboard.MinimumSize = objdlgKeyboard.Size
            modShared.CenterForm(objdlgKeyboard)

            ' Halves the centred Y position, so the dialog sits higher on screen; a centred Y of
            ' 300 becomes 150.
            objdlgKeyboard.Location = New Size(objdlgKeyboard.Location.X, objdlgKeyboard.Location.Y / 2)

            objdlgKeyboard.Controls.Add(UcWarehouselocation)

            UcWarehouselocation.keyboardLanguage = strLanguage

            objdlgKeyboard.BringToFront()

            objdlgKeyboard.ShowDialog(Me)

            strReturn = UcWarehouselocation.return_value
        Catch ex As Exception
            strReturn = ""
        Finally
            UcWarehouselocation.Dispose()
            objdlgKeyboard.Dispose()
        End Try

        Return strReturn
    End Function

    ''' <summary>
    ''' Requires a selected card number and then a selected tool id, showing a different translated
    ''' message for each gap. Only when both are present does it open the input-group dialog for the
    ''' last selected part, machine and tool.
    ''' </summary>
    Private Sub tsbtnSF241_Click(sender As Object, e As EventArgs) Handles tsbtnSF241.Click
        Try
            If strLast_card_no_selected = "" Then
                show_three_second_message(modShared.tlFensavo.Tl(3316), ParentForm, , 4)
                Exit Sub
            End If

            If String.IsNullOrEmpty(strlast_tool_id_selected) Then
                show_three_second_message(modShared.tlFensavo.Tl(6052), ParentForm, , 4)
                Exit Sub
            End If

            frmSelect_input_group = New frmSelect_input_group(strLast_part_no_selected, strMachine_id, strlast_tool_id_selected, True)

            frmSelect_input_group.ShowDialog(Me)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs in three independently guarded stages: the recent-alarms grid, the current-alarm label,
    ''' then box colouring and DoEvents. A failure in one stage is logged and the later stages still
    ''' run. A missing dataset or table exits before any of them.
    ''' </summary>
    Private Sub update_sf114_GUI()
        Try
            If IsNothing(dsSF114_recent_alarms) Then Exit Sub
            If IsNothing(dsSF114_recent_alarms.Tables(0)) Then Exit Sub

            If bolExtended_logging_enabled Then logg("update_SF114_GUI 1")
            objsf114_recent_alarms.supress_eTouch_warning_logs = True
            ' Warning logs are suppressed before the data source is assigned.
            objsf114_recent_alarms.data_source = dsSF114_recent_alarms.Tables(0)
            If bolExtended_logging_enabled Then logg("update_SF114_GUI 2")
            ' The overview XML filename must be set before restore_xml_settings so that the
            ' settings are read for the SF114 recent-alarms layout.
            usFensavo.Overview_xml_filename = "SF114_recent_alarms"
            If bolSF114_recent_alarms_xml_reload_needed Then objsf114_recent_alarms.restore_xml_settings(True)
            If bolExtended_logging_enabled Then logg("update_SF114_GUI 3")

            objsf114_recent_alarms.gvGrid_view.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
            objsf114_recent_alarms.gvGrid_view.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
            objsf114_recent_alarms.translate()

            objsf114_recent_alarms.BringToFront()

            objsf114_recent_alarms.Visible = True


            If bolExtended_logging_enabled Then logg("update_SF114_GUI 4")
            ' These InvokeRequired checks only log. They record when the method is reached from a
            ' thread that does not own the controls, and the work continues anyway.
            If objsf114_recent_alarms.InvokeRequired Then logg("update_sf114_GUI, invoke required on objsf114_recent_alarms.")
            If objsf114_recent_alarms.Parent IsNot Nothing Then
                If objsf114_recent_alarms.Parent.InvokeRequired Then logg("update_sf114_GUI, invoke required on objsf114_recent_alarms.Parent.")
            End If


            If bolExtended_logging_enabled Then logg("update_SF114_GUI 5")
            If tlpSF114_alarms.InvokeRequired Then logg("update_sf114_GUI, invoke required on tlpSF114_alarms.")

            objsf114_recent_alarms.Parent = tlpSF114_alarms

            If bolExtended_logging_enabled Then logg("update_SF114_GUI 6")
            ' Places the grid at column 5, row 1, spanning four columns of the alarms panel, and
            ' anchors it on all sides so it stretches with those cells.
            tlpSF114_alarms.SetCellPosition(objsf114_recent_alarms, New TableLayoutPanelCellPosition(5, 1))
            tlpSF114_alarms.SetColumnSpan(objsf114_recent_alarms, 4)
            objsf114_recent_alarms.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Bottom Or AnchorStyles.Right

            If bolExtended_logging_enabled Then logg("update_SF114_GUI 7")
            bolSF114_recent_alarms_xml_reload_needed = False
        Catch ex As Exception
            logg("Errors occurred in update_sf114_GUI, 2 message : " & ex.Message)
            If ex.InnerException Is Nothing = False Then
                logg("InnerException message : " & ex.InnerException.Message)
            End If
        End Try

        Try
            If bolExtended_logging_enabled Then logg("update_SF114_GUI 8")
            If ds_is_valid(dsSF114_active_alarm) Then
                If bolExtended_logging_enabled Then logg("update_SF114_GUI 9")
                If bolExtended_logging_enabled Then logg("update_SF114_GUI 10")
                ' A null description falls back to translated text 2659. The note is appended
                ' directly with no separator, and the start time is added on a new line in
                ' yyyy-MM-dd HH:mm:ss format.
                Dim strAlarm_text As String = IIf(IsDBNull(dsSF114_active_alarm.Tables(0).Rows(0)("alarm_description")), modShared.tlFensavo.Tl(2659), dsSF114_active_alarm.Tables(0).Rows(0)("alarm_description"))
                If Not IsDBNull(dsSF114_active_alarm.Tables(0).Rows(0)("note")) Then
                    strAlarm_text &= dsSF114_active_alarm.Tables(0).Rows(0)("note")
                End If
                If bolExtended_logging_enabled Then logg("update_SF114_GUI 11")
                If Not IsDBNull(dsSF114_active_alarm.Tables(0).Rows(0)("alarm_start_time")) Then
                    strAlarm_text &= vbCrLf & modShared.tlFensavo.Tl(462) & ":" & Format(dsSF114_active_alarm.Tables(0).Rows(0)("alarm_start_time"), "yyyy-MM-dd HH:mm:ss")
                End If
                If bolExtended_logging_enabled Then logg("update_SF114_GUI 12")
                lblSF114_current_alarm.Text = strAlarm_text
                ' An active alarm is shown as white on red. With no valid active-alarm data, the
                ' label is emptied and reset to black on transparent.
                lblSF114_current_alarm.ForeColor = Color.White
                lblSF114_current_alarm.BackColor = Color.Red
                If bolExtended_logging_enabled Then logg("update_SF114_GUI 13")
            Else
                If bolExtended_logging_enabled Then logg("update_SF114_GUI 14")
                lblSF114_current_alarm.Text = ""
                If bolExtended_logging_enabled Then logg("update_SF114_GUI 15")
                lblSF114_current_alarm.ForeColor = Color.Black
                lblSF114_current_alarm.BackColor = Color.Transparent
                If bolExtended_logging_enabled Then logg("update_SF114_GUI 16")
            End If
        Catch ex As Exception
            logg("Errors occurred in bgwSF114, 25 message : " & ex.Message)
        End Try


        If bolSF114_hide_refresh_arrows Then bolSF114_hide_refresh_arrows = False

        Try
            If bolExtended_logging_enabled Then logg("update_SF114_GUI 17")
            color_background_of_boxes()
            If bolExtended_logging_enabled Then logg("update_SF114_GUI 18")
        Catch ex As Exception
            logg("Errors occurred in bgwSF114, 28, color_background_of_boxes, message : " & ex.Message)
        End Try


        Try
            If bolExtended_logging_enabled Then logg("update_SF114_GUI 19")
            ' Pumps pending window messages so the updated grid and label paint before the caller
            ' continues.
            Application.DoEvents()
            If bolExtended_logging_enabled Then logg("update_SF114_GUI 20")
        Catch ex As Exception
            logg("Errors occurred in bgwSF114, 31, trying to do Application.DoEvents() ?!?!?, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns "" for a blank part number, after an exception or when the picker leaves the id
    ''' empty. Returns "¤¤¤" when the web service gives no valid tool list, so callers can tell that
    ''' case apart from no selection.
    ''' </summary>
    Public Function get_sf242_tool_id(company_id As String, company_key As String, strPart_no As String) As String
        If Trim(strPart_no) = "" Then
            Return ""
        End If
        Dim strTool_id As String = ""

        Dim dsTool_ids As New DataSet

        Try
            dsTool_ids = modShared.objws.fensavo_get_SF242_tool_ID(company_id, company_key, strPart_no)

            If ds_is_valid(dsTool_ids) Then
                Dim frmkeyboard As New frmKeyboard

                Dim alEntered_ids As New ArrayList
                Dim alColumn_headers As New ArrayList
                Dim alDisplayed_ids As New ArrayList
                Dim alDisplayed_text As New ArrayList

                alColumn_headers.Add("verktyg_nr")
                alColumn_headers.Add("verktyg_ben")

                alEntered_ids.Add("verktyg_nr")

                ' Column 0 of the dataset provides the ids and column 1 the display texts. The
                ' grid picker is limited to the verktyg_nr and verktyg_ben headers and returns
                ' verktyg_nr.
                alDisplayed_ids = modShared.dataset_to_arraylist(dsTool_ids, 0)
                alDisplayed_text = modShared.dataset_to_arraylist(dsTool_ids, 1)

                ' strTool_id is handed to the grid input form and returned after it closes.
                frmkeyboard.show_input_form(strTool_id, "tabpInput_choose_by_grid", tlFensavo, alDisplayed_text, alDisplayed_ids, 200, "Fensavo eTouch", modShared.tlFensavo.Tl(1519), , , dsTool_ids, , alEntered_ids, alColumn_headers)
            Else
                Return "¤¤¤"
            End If
        Catch ex As Exception
            logg("Exception occurrd in get_sf242_tool_id, message : " & ex.Message)
            strTool_id = ""
        End Try

        Return strTool_id
    End Function

    ''' <summary>
    ''' Checks the web service by running its get_compiled_version function with fixed placeholder
    ''' credential values. Only a NoError call code counts as OK; any exception leaves the status
    ''' empty.
    ''' </summary>
    Private Sub lblWS_status_Click(sender As Object, e As EventArgs) Handles lblWS_status.Click
        Dim strWebService_status As String = ""
        Dim objex As Exception

        Try
            Dim bdsd As FensavoJsonSendData
            Dim brd As FensavoReturnData

            bdsd = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_compiled_version)
            brd = New FensavoReturnData

            bdsd.AddValue("company_id", "<bypass")
            bdsd.AddValue("company_key", "validation>")

            brd = bdsd.Execute

            If brd.call_code = FensavoReturnData.Errors.NoError Then
                strWebService_status = "OK"
            End If
        Catch ex As Exception
            strWebService_status = ""
            objex = ex
        End Try

        ' Both results use translated text 5284 and differ only in what replaces its [x]
        ' placeholder.
        If strWebService_status <> "" Then
            show_three_second_message(modShared.tlFensavo.Tl(5284).Replace("[x]", ""), ParentForm, , 3)
        Else
            show_three_second_message(modShared.tlFensavo.Tl(5284).Replace("[x]", modShared.tlFensavo.Tl(5284)), ParentForm, , 3)
        End If
    End Sub

    ''' <summary>
    ''' Exactly one selected historical-order row is required: more than one or none each shows its
    ''' own message and returns. The selected row is logged and then handed to the SF90 form.
    ''' </summary>
    Private Sub btnPrint_SF90_pallet_flag_Click(sender As Object, e As EventArgs) Handles btnPrint_SF90_pallet_flag.Click
        Dim alToMark_rows As New ArrayList

        Try
            alToMark_rows = ucHistorical_orders.get_selected_rows
            If alToMark_rows.Count > 1 Then
                show_three_second_message(modShared.tlFensavo.Tl(5445), ParentForm, , 3)
                Exit Sub
            ElseIf alToMark_rows.Count = 0 Then
                show_three_second_message(modShared.tlFensavo.Tl(2570), ParentForm, , 3)
                Exit Sub
            End If

            Dim dr As DataRow
            For Each dr In alToMark_rows
                logg("btnPrint_SF90_pallet_flag selected card_no : " & dr("card_no").ToString)
                logg("btnPrint_SF90_pallet_flag selected work_order_no : " & dr("work_order_no").ToString)
                logg("btnPrint_SF90_pallet_flag selected part_no : " & dr("part_no").ToString)
            Next

            Dim frmSF90 As New frmSF90
            frmSF90.batch_print_rows = alToMark_rows

            frmSF90.machine_id = strMachine_id
            ' The work order comes from the first selected row, which the count check guarantees
            ' is the only one.
            frmSF90.work_order_no = alToMark_rows(0)("work_order_no")


            frmSF90.pallet_flag_printer = strPallet_flag_printer

            ' Shown modally and disposed as soon as it closes.
            frmSF90.ShowDialog()
            frmSF90.Dispose()

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Covers this form with a borderless modal dialog of the same size and position, holding a
    ''' ucSF244 for the current machine and order. After it closes, the running-order buffer is
    ''' cleared, and Finally disposes both the control and the dialog.
    ''' </summary>
    Private Sub show_sf_244_scanning_form()
        Dim objdlgKeyboard As New frmEmpty_user_control_form

        Dim ucSF244 As New ucSF244(strMachine_id, p_order_no)

        Try
            objdlgKeyboard.Text = ""
            objdlgKeyboard.ControlBox = False


            objdlgKeyboard.Size = Me.Size
            objdlgKeyboard.FormBorderStyle = Windows.Forms.FormBorderStyle.None


            objdlgKeyboard.Location = Me.Location
            ucSF244.Dock = DockStyle.Fill
            objdlgKeyboard.Controls.Add(ucSF244)

            objdlgKeyboard.ShowDialog()

            ' Skipped if ShowDialog throws, because the exception jumps straight to Catch.
            clear_running_order_buffer()
        Catch ex As Exception
        Finally
            ucSF244.Dispose()
            objdlgKeyboard.Dispose()
        End Try
    End Sub
End Class
