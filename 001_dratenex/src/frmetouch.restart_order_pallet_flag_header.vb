' Restarts a running order with new batch details through the web service, routes the warning
' button to the screen that matches the current warning, prepares the print tab, extends the
' pallet flag header label and decides which card a quantity report applies to. The restart reads
' the card's row, sends a stop record, and sends a start record only after a successful stop. The
' methods share form state: the r_ arrays indexed by running order, strLast_card_no_selected and
' the related strLast_ fields, and the objws client, which is replaced by webservicelocal_proxy()
' before each call when BolProxy is set. Several handlers end by switching tmrControl off and on
' again.
Imports System.Data
Imports DevExpress.XtraGrid.Views.Grid
Imports OpcLabs.EasyOpc
Imports OpcLabs.EasyOpc.DataAccess
Imports Newtonsoft.Json
Imports System.Threading
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.Base
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraTab.Controls
Imports System.Web.Services.Protocols
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Tab page that print_menu_card1_Click switches to.
    ''' </summary>
    Friend WithEvents tabpPrint As System.Windows.Forms.TabPage

    ''' <summary>
    ''' Set to True by quantity_report_selection_check when a historical order is picked and special
    ''' function 123 is active; nothing in this file sets it back.
    ''' </summary>
    Dim bolSF123_scrap_selected
    ''' <summary>
    ''' Compared with "active" to decide whether picking a historical order also sets
    ''' bolSF123_scrap_selected.
    ''' </summary>
    Dim special_function123_status As String

    ''' <summary>
    ''' This count and dblFull_D1_count are appended as the last two fields of the restart start
    ''' record; neither is assigned in this file.
    ''' </summary>
    Dim dblFull_D0_count As Double
    Dim dblFull_D1_count As Double

    'Grid array
    ''' <summary>
    ''' Restarts the running order on card r_cardno(running_order_no) with new batch details. It
    ''' reads the card's current data, sends a stop, and only after a successful stop sends a start
    ''' with the same data plus batch_no, batch_qty and batch_supplier. It returns the last web
    ''' service reply or an error text.
    ''' </summary>
    Private Function restart_order(batch_no As String, batch_qty As Double, batch_supplier As String, running_order_no As Integer) As String
        '
        Dim strStart_new_order As String = ""
        ' Becomes True only when the stop call replies "OK"; together with bol_restarted_from_db
        ' it decides whether the start record is sent.
        Dim boUpdate_for_restart As Boolean = False
        ' Starts as "OK", so when r_cardno is Nothing the function returns "OK" without calling
        ' the web service.
        Dim strWsrespons As String = "OK"
        ' Semicolon-separated stop record: company id, company key, machine, timestamp, card
        ' number, production order and locations, each followed by ";".
        Dim strEmpty_cards_return As String = ""
        Dim dsCard_info As DataSet
        'restart batch if existing

        Dim strcard_no As String
        Dim strWo_no As String = ""
        Dim strPart_no As String = ""
        Dim strPart_desc As String = ""
        Dim intOp_qty As Integer
        Dim dblCycle_time As Double
        Dim intNo_people As Integer
        Dim dblSetup_time As Double
        Dim dblRecalc_factor As Double
        Dim sr_c As String

        Dim strRevision As String = ""

        Dim intNoof_cavities As Integer

        Dim dblScrap_qty As Double
        Dim intOp_number As Integer
        ' A local Boolean starts False; it becomes True only after every column of the card row
        ' has been read.
        Dim bol_restarted_from_db As Boolean
        Dim sUnit_qty As String = ""

        Dim mydate As Date
        Dim strDate As String

        ' The timestamp is moved back by intTime_diff seconds, so intTime_diff = 3600 gives a time
        ' one hour before now. The same strDate goes into both the stop and the start record.
        mydate = DateAdd(DateInterval.Second, -intTime_diff, Now())
        strDate = mydate.ToString("yyyy-MM-dd HH:mm:ss")

        'En fungerande orde pausas pa vanligt satt
        ' Declare parameters to the webservice that should be coming from machine log
        If IsNothing(r_cardno) Then

        Else
            Try
                If BolProxy Then
                    ' The proxy client replaces objws before the lookup, just as it does before
                    ' the stop and start calls below.
                    objws = webservicelocal_proxy()
                End If

                ' Lookup errors are logged and returned as error text. They leave
                ' bol_restarted_from_db False, so no stop or start is attempted.
                dsCard_info = objws.fensavo_get_running_orders_machine_card_no_2_5(StrCompany_id, StrCompany_key, strMachine_id, r_cardno(running_order_no))
                ' Only the first row of the running-order view is used, even if the lookup returns
                ' more than one.
                If (dsCard_info.Tables("object_running_work_order_view").Rows.Count > 0) Then
                    ' Columns read without an IsDBNull check are converted directly, so a DBNull
                    ' in one of them throws, lands in the Catch and leaves bol_restarted_from_db
                    ' False.
                    strcard_no = dsCard_info.Tables("object_running_work_order_view").Rows(0).Item("card_no")
                    strWo_no = dsCard_info.Tables("object_running_work_order_view").Rows(0).Item("work_order_no")
                    strPart_no = dsCard_info.Tables("object_running_work_order_view").Rows(0).Item("part_no")
                    strPart_desc = dsCard_info.Tables("object_running_work_order_view").Rows(0).Item("part_description")
                    intOp_qty = dsCard_info.Tables("object_running_work_order_view").Rows(0).Item("planned_op_qty")
                    dblCycle_time = dsCard_info.Tables("object_running_work_order_view").Rows(0).Item("plan_cycle_time")
                    intNo_people = dsCard_info.Tables("object_running_work_order_view").Rows(0).Item("insatser")
                    dblSetup_time = dsCard_info.Tables("object_running_work_order_view").Rows(0).Item("planned_setup_time")
                    dblRecalc_factor = dsCard_info.Tables("object_running_work_order_view").Rows(0).Item("capacity_factor")
                    If Not (IsDBNull(dsCard_info.Tables("object_running_work_order_view").Rows(0).Item("op_number"))) Then
                        intOp_number = dsCard_info.Tables("object_running_work_order_view").Rows(0).Item("op_number")
                    Else
                        ' A missing operation number defaults to 10.
                        intOp_number = 10
                    End If
                    strRevision = dsCard_info.Tables("object_running_work_order_view").Rows(0).Item("revision")
                    If Not (IsDBNull(dsCard_info.Tables("object_running_work_order_view").Rows(0).Item("full_scrap_qty"))) Then
                        dblScrap_qty = dsCard_info.Tables("object_running_work_order_view").Rows(0).Item("full_scrap_qty")
                    Else
                        ' A missing scrap quantity is sent as 0.
                        dblScrap_qty = 0
                    End If
                    If Not (IsDBNull(dsCard_info.Tables("object_running_work_order_view").Rows(0).Item("locations"))) Then
                        intNoof_cavities = dsCard_info.Tables("object_running_work_order_view").Rows(0).Item("locations")
                    Else
                        ' A missing locations value gives 0 cavities, which later selects "0" for
                        ' Batch_only_pallets.
                        intNoof_cavities = 0
                    End If
                    If Not (IsDBNull(dsCard_info.Tables("object_running_work_order_view").Rows(0).Item("unit_qty"))) Then
                        sUnit_qty = dsCard_info.Tables("object_running_work_order_view").Rows(0).Item("unit_qty")
                        ' The decimal comma becomes a dot, so "2,5" is sent as "2.5".
                        sUnit_qty = sUnit_qty.Replace(",", ".")
                    Else
                        ' A missing unit quantity is sent as "1".
                        sUnit_qty = 1
                    End If

                    ' Set last, so a failure while reading any earlier column keeps the restart
                    ' from going ahead.
                    bol_restarted_from_db = True
                End If
            Catch ex As Exception
                logg(ex.Message)
                strWsrespons = "error " & ex.Message
            End Try


            ' The stop record is built from the r_ arrays at running_order_no rather than from the
            ' lookup row. It is built and logged even when the lookup failed, but it is only sent
            ' when bol_restarted_from_db is True.
            strEmpty_cards_return = StrCompany_id & ";"
            strEmpty_cards_return = strEmpty_cards_return & StrCompany_key & ";"
            strEmpty_cards_return = strEmpty_cards_return & strMachine_id & ";"

            strEmpty_cards_return = strEmpty_cards_return & strDate & ";"
            strEmpty_cards_return = strEmpty_cards_return & r_cardno(running_order_no) & ";"
            strEmpty_cards_return = strEmpty_cards_return & r_porder(running_order_no) & ";"

            strEmpty_cards_return = strEmpty_cards_return & r_locations(running_order_no) & ";"
            logg(strEmpty_cards_return)

        End If
        Try
            ' Nothing is sent unless the card lookup returned a row. A failed or empty lookup
            ' leaves bol_restarted_from_db False; an empty lookup returns the initial "OK" and a
            ' failed lookup returns its error text.
            If bol_restarted_from_db Then
                If BolProxy Then
                    objws = webservicelocal_proxy()
                End If
                ' The current timeout is saved and raised to 120000 ms for the stop call; the
                ' Finally restores it even if the call throws.
                iObj_ws_timeout = objws.Timeout
                objws.Timeout = 120000
                Try
                    strWsrespons = objws.fensavo_stop_work_order_16_1_70(StrCompany_id, StrCompany_key, strEmpty_cards_return, strMachine_id, "fensavo_eTouch", "A", True)
                Finally
                    objws.Timeout = iObj_ws_timeout
                End Try
                ' The reply must equal "OK" exactly, with the same case; the start reply below is
                ' compared without regard to case.
                If strWsrespons <> "OK" Then
                    MsgBox(tlFensavo.Tl(1197) & " 'Stop work order' - " & tlFensavo.Tl(1025) & tlFensavo.Tl(1022) & strWsrespons)
                    logg("Problem uppstod med webservice 'Stop work order' - " & strWsrespons)
                    boUpdate_for_restart = False
                Else '8
                    boUpdate_for_restart = True
                End If
            End If
        Catch ex As Exception
            ' An exception during the stop path returns its text and prevents the start call.
            strWsrespons = "error " & ex.Message
            boUpdate_for_restart = False
        End Try
        ' 8 OK pa 1 kall sa forsatter vi med restart av arbetsorder
        If boUpdate_for_restart And bol_restarted_from_db Then
            'Start new order
            strStart_new_order = StrCompany_id & ";"
            strStart_new_order = strStart_new_order & StrCompany_key & ";"
            strStart_new_order = strStart_new_order & strMachine_id & ";"
            strStart_new_order = strStart_new_order & strDate & ";"
            strStart_new_order = strStart_new_order & strcard_no & ";"
            strStart_new_order = strStart_new_order & strWo_no & ";"
            strStart_new_order = strStart_new_order & strPart_no & ";"
            strStart_new_order = strStart_new_order & strPart_desc & ";"

            strStart_new_order = strStart_new_order & intOp_qty & ";"
            ' CStr follows the current culture, so on a comma culture 1.5 gives "1,5" and the
            ' Replace turns it into "1.5"; the setup time, scrap and batch quantity are handled
            ' the same way.
            strStart_new_order = strStart_new_order & Replace(CStr(dblCycle_time), ",", ".") & ";"
            strStart_new_order = strStart_new_order & intNo_people & ";"
            strStart_new_order = strStart_new_order & Replace(CStr(dblSetup_time), ",", ".") & ";"
            ' The Double is converted implicitly to text so that its comma can be replaced like
            ' the other decimals.
            sr_c = dblRecalc_factor
            strStart_new_order = strStart_new_order & Replace(sr_c, ",", ".") & ";"

            strStart_new_order = strStart_new_order & intOp_number & ";"
            strStart_new_order = strStart_new_order & "0;" 'action_qty
            strStart_new_order = strStart_new_order & strRevision & ";"
            strStart_new_order = strStart_new_order & Replace(CStr(dblScrap_qty), ",", ".") & ";"
            strStart_new_order = strStart_new_order & intNoof_cavities & ";"
            strStart_new_order = strStart_new_order & "0;" 'Store_in_location
            strStart_new_order = strStart_new_order & ";"
            ' Batch number and supplier are inserted without escaping, so they must not contain
            ' ";" or every later field would shift.
            strStart_new_order = strStart_new_order & batch_no & ";"
            strStart_new_order = strStart_new_order & Replace(CStr(batch_qty), ",", ".") & ";"
            strStart_new_order = strStart_new_order & batch_supplier & ";"
            strStart_new_order = strStart_new_order & ";" 'Varunummer
            strStart_new_order = strStart_new_order & ";" 'Produktkod
            ' More than one cavity sends "1", so locations = 4 gives "1" while 1 or 0 gives "0".
            If intNoof_cavities > 1 Then
                strStart_new_order = strStart_new_order & "1;" 'Batch_only_pallets
            Else
                strStart_new_order = strStart_new_order & "0;" 'Batch_only_pallets
            End If


            ' The unit quantity comes from the lookup, already dot-formatted, or is "1" when the
            ' column was null.
            strStart_new_order = strStart_new_order & sUnit_qty & ";" ' unit_qty
            strStart_new_order = strStart_new_order & dblFull_D0_count & ";" '  d0 före SF 6 i autoaktivitetsinmatning
            strStart_new_order = strStart_new_order & dblFull_D1_count & ";" ' d1 före SF 6 i autoaktivitetsinmatning

            logg(strStart_new_order)

            Try
                If BolProxy Then
                    objws = webservicelocal_proxy()
                End If
                iObj_ws_timeout = objws.Timeout
                objws.Timeout = 120000
                Try
                ' The two calls differ only in the eighth argument, which is True only when
                ' special function 25 is active and r_prod_order exists.
                If special_function25_status = "active" And Not IsNothing(r_prod_order) Then
                    strWsrespons = objws.fensavo_start_work_order_21_4_0(StrCompany_id, StrCompany_key, strStart_new_order, strMachine_id, "fensavo_eTouch", False, "S", True, True, True)
                Else
                    strWsrespons = objws.fensavo_start_work_order_21_4_0(StrCompany_id, StrCompany_key, strStart_new_order, strMachine_id, "fensavo_eTouch", False, "S", False, True, True)
                End If
                ' The raw reply goes through handle_ws_start_order_result together with this form,
                ' and its return becomes the reply that is checked and returned.
                strWsrespons = handle_ws_start_order_result(strWsrespons, Me)
                Finally
                    ' Restores the timeout saved before the start call, whether or not the call
                    ' throws.
                    objws.Timeout = iObj_ws_timeout
                End Try
            Catch ex As Exception
                logg("error start_work_order 3), " & ex.Message)
                ' Any exception from the client or the result handler is reported as "error access
                ' ws".
                strWsrespons = "error access ws"
            End Try
            ' Any reply other than "ok" in any case shows a warning to the operator and is logged,
            ' but the reply is still returned.
            If UCase(strWsrespons) = "OK" Then
            Else
                MsgBox(tlFensavo.Tl(6130).Replace("[X]", vbNewLine), MsgBoxStyle.Exclamation, tlFensavo.Tl(6129))
                logg("Errors occurred when trying to restart order, check log for further info. Res : " & strWsrespons)
            End If
        End If
        ' Returns the lookup error, the stop reply, or the handled start reply, whichever was set
        ' last.
        Return strWsrespons
    End Function

    ''' <summary>
    ''' Acts on the pending warning held in strWarning. Most cases clear it, but SF119, SF173,
    ''' SF218/SF219, SF232 to SF236 and SF244 leave strWarning unchanged in this method.
    ''' </summary>
    Private Sub btnWarning_Click(sender As Object, e As EventArgs) Handles btnWarning.Click
        Try
            ' Cleared before any case runs, so every warning path starts with bolSUO False.
            bolSUO = False
            Select Case strWarning
                Case "SF330"
                    code_SF330_negative_shift()
                    strWarning = ""
                    show_tab(False)
                Case "Batch"
                    ' The batch inputs are emptied, and the labels show the batch at
                    ' intBatch_running, or only their captions when that batch has no number.
                    txtBatch_batch_no.Text = ""
                    txtBatch_batch_qty.Text = ""
                    txtBatch_batch_supplier.Text = ""
                    If r_batch_no(intBatch_running) <> "" Then
                        Me.lblBatch_no.Text = tlFensavo.Tl(1243) & ": " & r_batch_no(intBatch_running)
                        Me.lblBatch_qty.Text = tlFensavo.Tl(1244) & ": " & r_batch_qty(intBatch_running)
                        Me.lblBatch_lev.Text = tlFensavo.Tl(781) & ": " & r_batch_supplier(intBatch_running)
                        Me.lblBatch_rest_qty.Text = tlFensavo.Tl(1245) & ": " & r_batch_rest_qty(intBatch_running)
                    Else
                        lblBatch_no.Text = ""
                        Me.lblBatch_no.Text = tlFensavo.Tl(1243) & ": "
                        Me.lblBatch_qty.Text = tlFensavo.Tl(1244) & ": "
                        Me.lblBatch_lev.Text = tlFensavo.Tl(781) & ": "
                        Me.lblBatch_rest_qty.Text = tlFensavo.Tl(1245) & ": "
                    End If
                    ' selected_running is set to 1 before the batch menu click runs, then the
                    ' batch tab is shown and the batch number box gets focus.
                    selected_running = 1
                    batch_menu.PerformClick()
                    tabeTouch.SelectTab(tabpBatch)
                    txtBatch_batch_no.Focus()
                    strWarning = ""
                Case "Stop"
                    ' When the settings allow any uncoded stops in 24 hours, the stop coding view
                    ' opens and DoEvents lets the screen update; otherwise the tab is simply
                    ' reset.
                    If intNumber_of_uncoded_stops24h_by_settings > 0 Then
                        lblSuo_Click(Nothing, Nothing)
                        Application.DoEvents()
                    Else
                        show_tab(False)
                    End If
                    strWarning = ""
                Case "Calender"
                    show_tab(False)
                    strWarning = ""
                Case "order_done"
                    show_tab(False)
                    strWarning = ""
                Case "internal_activities"
                    tsbtnInternal_activities_Click(Nothing, Nothing)
                    show_tab(False)
                    strWarning = ""
                Case "no_man_at_machine"
                    man_at_machine.PerformClick()
                    strWarning = ""
                Case "SF119" 'Utloggning
                    ' The stop reason menu opens only when the machine is stopped and has no stop
                    ' reason yet, shown as "-".
                    If Not bolMachine_running And strCurrent_stop_reason = "-" Then
                        stop_reason_menu_Click(Nothing, Nothing)
                    Else
                        show_tab(False)
                    End If
                Case "SF133" 'Minutsinmatning
                    tsbtn133_Click(Nothing, Nothing)
                    strWarning = ""
                    show_tab(False)
                Case "SF173" 'Inmatning stopporsak
                    stop_reason_menu_Click(Nothing, Nothing)
                Case "SF218", "SF219"
                    'Performance deviation coding
                    Dim i_frm As New frmEmpty_user_control_form
                    AddHandler i_frm.FormClosed, AddressOf resetPerformanceDeviationWarning
                    i_frm.Text = tlFensavo.Tl(5020)
                    Dim i_ucPerformanceCoder As New ucReason_coder(strMachine_id, ucReason_coder.ModeEnum.Performance, ucReason_coder.ShowReasonEnum.Uncoded, True, intShift)
                    i_frm.Controls.Add(i_ucPerformanceCoder)
                    i_ucPerformanceCoder.initialize()
                    i_ucPerformanceCoder.Dock = DockStyle.Fill
                    ' ShowDialog blocks until the operator closes the form, and only then is the
                    ' form disposed.
                    i_frm.ShowDialog(Me)
                    i_frm.Dispose()
                Case "SF232"
                    open_machine_notes(frmMachine_notes_eTouch.MachineNoteEnum.MachineNote1)
                Case "SF233"
                    open_machine_notes(frmMachine_notes_eTouch.MachineNoteEnum.MachineNote2)
                Case "SF234"
                    open_machine_notes(frmMachine_notes_eTouch.MachineNoteEnum.MachineNote3)
                Case "SF235"
                    open_machine_notes(frmMachine_notes_eTouch.MachineNoteEnum.MachineNote4)
                Case "SF236"
                    open_machine_notes(frmMachine_notes_eTouch.MachineNoteEnum.MachineNote5)
                Case "SF244"
                    show_sf_244_scanning_form()
                    show_tab(False)
                Case Else
                    show_tab(False)
                    strWarning = ""
            End Select
        Catch ex As Exception
            logg("Errors occurred in btnWarning, message : " & ex.Message)
        Finally
            ' Runs after every case, including after an exception, switching tmrControl off and on
            ' to restart it.
            tmrControl.Enabled = False
            tmrControl.Enabled = True
        End Try


    End Sub


    ''' <summary>
    ''' Leaves the pallet, scrap, history and stop-reason-group modes and shows the green and red
    ''' card print buttons labelled with their default printers. It hides the operation card
    ''' buttons, restarts back_to_main_tab and tmrControl, and stops tmrUpdate_overview while the
    ''' print tab is open.
    ''' </summary>
    Private Sub print_menu_card1_Click(sender As Object, e As EventArgs) Handles print_menu_card.Click
        '
        bolPallet = False
        bolEnter_scrap = False
        bolScrap_history = False
        bolHistory = False
        bolStopreason_by_group_show = False

        btnGreen_card_print.Text = tlFensavo.Tl(629) & " - " & strDefault_green_printer
        btnRed_card_print.Text = tlFensavo.Tl(630) & " - " & strDefault_red_printer

        back_to_main_tab.Enabled = False
        back_to_main_tab.Enabled = True

        tmrControl.Enabled = False
        tmrControl.Enabled = True
        btnOp_card_print.Visible = False
        btnOp_card_print_all.Visible = False
        btnGreen_card_print.Visible = True
        btnRed_card_print.Visible = True
        btnChange_printer_tab_green.Visible = True
        btnChange_printer_tab_red.Visible = True
        tabeTouch.SelectTab(tabpPrint)
        tmrUpdate_overview.Enabled = False
    End Sub
    ''' <summary>
    ''' Adds a new line with the last selected work order and part to the current label text, so
    ''' each call appends again rather than replacing it.
    ''' </summary>
    Private Sub update_pallet_flag_header()
        '
        Try
            lblPallet_flag_head.Text = lblPallet_flag_head.Text & vbNewLine & tlFensavo.Tl(67) & " " & strLast_wo_selected & ", " & tlFensavo.Tl(1594) & " : " & strLast_part_no_selected & " " & strLast_part_desc_selected
        Catch ex As Exception
            logg("Errors occurred in update_pallet_flag_header, message : " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Same as the version above, but takes the values as arguments and appends them on the same
    ''' line after " - ".
    ''' </summary>
    Private Sub update_pallet_flag_header(strWo_no As String, strPart_no As String, strPart_description As String)
        '
        Try
            lblPallet_flag_head.Text = lblPallet_flag_head.Text & " - " & tlFensavo.Tl(67) & " " & strWo_no & ", " & tlFensavo.Tl(1594) & " : " & strPart_no & " " & strPart_description
        Catch ex As Exception
            logg("Errors occurred in update_pallet_flag_header (overload), message : " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Returns True when a card for quantity reporting is known, and sets strLast_card_no_selected
    ''' according to the selected tab. An exception is logged and returns whatever value was already
    ''' assigned, which is False unless a branch had already set True.
    ''' </summary>
    Private Function quantity_report_selection_check() As Boolean
        '
        quantity_report_selection_check = False
        Try
            If tabeTouch.SelectedTab.Name = "tabpOrder" Or tabeTouch.SelectedTab.Name = "tabpRunning_orders" Then
                ' With special function 245 active, only a card the operator has already chosen
                ' counts.
                If special_function245_status = "active" Then ' Cards will be filled in when the operator press buttons for app vintschaktivitet
                    If strLast_card_no_selected <> "" Then
                        quantity_report_selection_check = True
                    Else
                        quantity_report_selection_check = False
                    End If
                Else
                    ' Cards will be filled in automaticly if only one running order. Answere no will jump to new card_no selection
                    '************************************************************************************************************
                    bolOverride_clearing_scrap_card = False
                    If selected_running = 0 Then ' Of no zero there are more than one running order
                        quantity_report_selection_check = False
                    Else
                        ' The card is copied only when selected_running is inside r_cardno, but
                        ' the function still returns True when it is not.
                        If Not IsNothing(r_cardno) AndAlso selected_running < r_cardno.Length Then
                            strLast_card_no_selected = r_cardno(selected_running)
                        End If
                        quantity_report_selection_check = True
                    End If
                    '************************************************************************************************************
                End If
            ElseIf tabeTouch.SelectedTab.Name = "tabpSF99_planned_orders" Then
                ' On the planned orders tab the card chosen there becomes the selected card.
                strLast_card_no_selected = strSF99_selected_card
                quantity_report_selection_check = True
            ElseIf tabeTouch.SelectedTab.Name = "tabpHistorical_orders" Then
                ' The first selected historical row fills the card, the scrap card, work order,
                ' part, description and operation. A null alternative_unit2_recalc_factor gives a
                ' recalculation factor of 1.
                strLast_card_no_selected = ucHistorical_orders.get_selected_rows(0)("card_no")

                scrap_card = strLast_card_no_selected
                strLast_wo_selected = ucHistorical_orders.get_selected_rows(0)("work_order_no")
                strLast_part_no_selected = ucHistorical_orders.get_selected_rows(0)("part_no")
                strLast_part_desc_selected = ucHistorical_orders.get_selected_rows(0)("part_description")
                strLast_op_selected = ucHistorical_orders.get_selected_rows(0)("op_number")
                dblSF123_last_selected_recalc_factor = IIf(IsDBNull(ucHistorical_orders.get_selected_rows(0)("alternative_unit2_recalc_factor")), 1, ucHistorical_orders.get_selected_rows(0)("alternative_unit2_recalc_factor"))
                If special_function123_status = "active" Then
                    bolSF123_scrap_selected = True
                End If
                If strLast_card_no_selected <> "" Then
                    quantity_report_selection_check = True
                Else
                    quantity_report_selection_check = False
                End If
            ElseIf tabeTouch.SelectedTab.Name = "tabpRunning_orders" Then
                quantity_report_selection_check = True
            ElseIf tabeTouch.SelectedTab.Name = "tabpAlternative_startpage" Then
                ' On the alternative start page r_cardno(1) is used only when no card was chosen
                ' earlier; a missing r_cardno returns False.
                If r_cardno IsNot Nothing Then
                    If strLast_card_no_selected = "" Then
                        strLast_card_no_selected = r_cardno(1)
                    End If
                    quantity_report_selection_check = True
                Else
                    quantity_report_selection_check = False
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in quantity_report_seelction_check, message : " & ex.Message)
        End Try
    End Function

End Class
