' Keeps the running-orders tab in step with the main order view and handles several toolbar, timer
' and special-function actions. Most handlers copy a label, group box or button text or colour
' from the main view to its running-orders twin, and the twin's click forwards to the main
' handler. A row click in the running-orders banded grid stores the chosen order in shared
' strLast_* fields and selected_running; the quick-report launcher and the SF217 quantity buttons
' read them later. Timers start the SF214 reset on a background worker and poll SF230 for a new
' standard machine, which leads to switch_machine. Most errors are caught and written through
' logg.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Threading.Thread
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports dratenex.My
Imports Okuma.ToolDataSystem.ToolInventorySystem

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''local variables
#Region "local variables"

    ''' <summary>
    ''' Reset to False by switch_machine each time the active machine changes.
    ''' </summary>
    Dim bolRunning_orders_settings_loaded As Boolean
    ''' <summary>
    ''' Set to 1 in the Finally block of switch_machine, so it is set after every switch, whether or
    ''' not the switch succeeded.
    ''' </summary>
    Dim iSwitch_machine_countdown As Integer

    'bgwSF214 - this background worker class clears the OPC variables on the server SF214/ 230
    'so that new values can be copied by the machine. This should happen even if 214 functionality 
    'is disabled or the operator is on vacation/ holiday.

    ''public variables /properties
#End Region

#Region "order reporting /order search"
#End Region

#Region "read running orders"
#End Region

#Region "running order filter"
#End Region

#Region "reading running order card"
#End Region
#Region "part search"
#End Region


    ''' <summary>
    ''' Sends False for the SF212 status of the current machine through the web service. A failed
    ''' call is only logged; the continue-first-piece action runs either way.
    ''' </summary>
    Private Sub tsbtnResume_setup_Click(sender As Object, e As EventArgs) Handles tsbtnResume_setup.Click
        Try
            If objws.fensavo_set_SF212_status(StrCompany_id, StrCompany_key, strMachine_id, False) = False Then
                logg("Failed setting setup_aborted-flag for machine [" & strMachine_id & "] at " & Format(Now(), "yyyy-MM-dd HH:mm:ss").ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If
            ' PerformClick runs that menu item's Click handler at once, so resuming setup goes
            ' through the same path as continuing the first piece.
            other_menu_continue_first_piece.PerformClick()
        Catch ex As Exception
            logg("Errors occurred in tsbtnResume_setup_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Passes Nothing for sender and e, so the main search handler must not depend on either
    ''' argument.
    ''' </summary>
    Private Sub btnStart_order_by_search_RO_Click(sender As Object, e As EventArgs) Handles btnStart_order_by_search_RO.Click
        Try
            btnStart_order_by_search_Click(Nothing, Nothing)
        Catch ex As Exception
            logg("Errors occurred in btnStart_order_by_search_RO_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Stores the clicked running order in the shared last-selection fields. The quick-report form
    ''' and the SF217 buttons read these fields. selected_running is one-based: focusing the first
    ''' grid row (handle 0) gives 1, which matches the index-from-1 use of r_cardno in
    ''' btnSF217_qty_Click.
    ''' </summary>
    Public Sub banded_running_order_row_clicked(ByVal e As Object,
        ByVal args As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs)

        ' The view created here is replaced by the TryCast below. If e is not an
        ' AdvBandedGridView, view becomes Nothing, GetRow throws, and the Catch logs it while the
        ' previous selection stays as it was.
        Dim view As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView = New AdvBandedGridView
        Dim row As System.Data.DataRowView
        Try
            view = TryCast(e, DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView)
            ' With no row selected, the (0) index on the empty array throws and the error is
            ' logged.
            row = TryCast(view.GetRow(view.GetSelectedRows()(0)), System.Data.DataRowView)
            If row IsNot Nothing Then
                selected_running = view.FocusedRowHandle + 1
                bolChoose_running_orders = True
                intChoose_running_orders = selected_running
                ' card_no goes through ToString, so a DBNull gives an empty string. The fields
                ' below are converted directly, so a DBNull there throws, and the fields already
                ' assigned for this row keep their new values.
                strLast_card_no_selected = row.Item("card_no").ToString
                strLast_part_no_selected = row.Item("part_no")
                strLast_part_desc_selected = row.Item("part_description")
                strLast_wo_selected = row.Item("work_order_no")
                strLast_op_selected = row.Item("op_number")
                ' Cleared on every row click instead of being read from the row.
                strLast_part_type_id_selected = ""
                strLast_ManufactOrderLineNo = row.Item("manufactorderlineno")

            End If
        Catch ex As Exception
            logg("Errors occurred in banded_running_order_row_clicked, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub p_today_TextChanged(sender As Object, e As EventArgs) Handles p_today.TextChanged

    End Sub

    Private Sub Lbl_order_scrap_TextChanged(sender As Object, e As EventArgs) Handles Lbl_order_scrap.TextChanged

    End Sub

    Private Sub lbl_m_order_TextChanged(sender As Object, e As EventArgs) Handles lbl_m_order.TextChanged
        ' Any error while copying is swallowed without a log entry.
        Try
            lblRO_TAK.Text = lbl_m_order.Text
        Catch ex As Exception

        End Try
    End Sub


    Private Sub lblcvt_TextChanged(sender As Object, e As EventArgs) Handles lblcvt.TextChanged

    End Sub

    Private Sub lbl_real_cycle_TextChanged(sender As Object, e As EventArgs) Handles lbl_real_cycle.TextChanged

    End Sub

    Private Sub lbl_calc_order_ready_Validated(sender As Object, e As EventArgs) Handles lbl_calc_order_ready.Validated

    End Sub

    Private Sub lblPlan_ctime_TextChanged(sender As Object, e As EventArgs) Handles lblPlan_ctime.TextChanged

    End Sub

    Private Sub lbl_m_order_Click(sender As Object, e As EventArgs) Handles lbl_m_order.Click
        ' A click repeats the same copy as TextChanged.
        lblRO_TAK.Text = lbl_m_order.Text
    End Sub

    Private Sub reload_running_orders()

    End Sub
    ''read running orders from table
    Private Sub force_reload_running_orders()
        ' Reads fresh data (second argument True), then empties the list screen before refilling
        ' it, so rows from the old list do not remain. DoEvents lets the form repaint before the
        ' handler returns.
        Try
            Dim cnt As Integer = 0

            read_running_orders(cnt, True)
            empty_running_orders_list_screen()
            fill_running_order_screen()
            System.Windows.Forms.Application.DoEvents()
        Catch ex As Exception
            logg("force_reload_running_orders : Failed running read_running_orders, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub tsbtnSF213_Click(sender As Object, e As EventArgs) Handles tsbtnSF213.Click
        Try
            ' Only switches to the running-orders tab; errors are ignored.
            tabeTouch.SelectTab(tabpRunning_orders)

        Catch ex As Exception

        End Try
    End Sub

    ''new interface 
    Private Sub lblSuo_TextChanged(sender As Object, e As EventArgs) Handles lblSuo.TextChanged
        ' Copies the text so the running-orders twin always shows the same value as the main
        ' label.
        lblRO_SuO.Text = lblSuo.Text
    End Sub


    Private Sub lbl_stop_today_Click(sender As Object, e As EventArgs) Handles lbl_stop_today.Click

    End Sub

    Private Sub gpbOrder_stop_today_Enter(sender As Object, e As EventArgs) Handles gpbOrder_stop_today.Enter

    End Sub

    Private Sub gpbOrder_stop_today_TextChanged(sender As Object, e As EventArgs) Handles gpbOrder_stop_today.TextChanged

    End Sub

    Private Sub lblRO_SuO_Click(sender As Object, e As EventArgs) Handles lblRO_SuO.Click
        Try
            ' Forwards the click to the main label handler with Nothing arguments, so both labels
            ' act the same.
            lblSuo_Click(Nothing, Nothing)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lblRO_last_stop_reason_Click(sender As Object, e As EventArgs) Handles lblRO_last_stop_reason.Click
        Try
            ' Clicking the running-orders copy runs the main last-stop-reason handler.
            last_stop_reason_Click(Nothing, Nothing)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub txtRO_last_stop_reason_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub gpbOrder_stop_reason_Enter(sender As Object, e As EventArgs) Handles gpbOrder_stop_reason.Enter

    End Sub

    Private Sub gpbOrder_stop_reason_TextChanged(sender As Object, e As EventArgs) Handles gpbOrder_stop_reason.TextChanged
        ' Copies the group caption so the running-orders stop-reason box always has the same
        ' title.
        gbpRunning_orders_stop_reason.Text = gpbOrder_stop_reason.Text
    End Sub


    Private Sub gpbOrder_prod_order_Enter(sender As Object, e As EventArgs) Handles gpbOrder_prod_order.Enter

    End Sub

    Private Sub gpbOrder_prod_order_TextChanged(sender As Object, e As EventArgs) Handles gpbOrder_prod_order.TextChanged

    End Sub

    Private Sub gpbOrder_scrap_Enter(sender As Object, e As EventArgs) Handles gpbOrder_scrap.Enter

    End Sub

    Private Sub gpbOrder_scrap_TextChanged(sender As Object, e As EventArgs) Handles gpbOrder_scrap.TextChanged

    End Sub

    Private Sub gpbOrder_rest_time_Enter(sender As Object, e As EventArgs) Handles gpbOrder_rest_time.Enter

    End Sub

    Private Sub gpbOrder_rest_time_TextChanged(sender As Object, e As EventArgs) Handles gpbOrder_rest_time.TextChanged

    End Sub


    Private Sub gpbOrder_suo_TextChanged(sender As Object, e As EventArgs) Handles gpbOrder_suo.TextChanged
        ' The same caption mirroring as above, for the SuO group.
        gbpRO_SUO.Text = gpbOrder_suo.Text
    End Sub

    Private Sub gpbOrder_Muo_TextChanged(sender As Object, e As EventArgs) Handles gpbOrder_Muo.TextChanged
        ' Copies the main order group caption into the running-orders TAK group.
        gbpRO_TAK.Text = gpbOrder_Muo.Text
    End Sub

    Private Sub gpbCavities_TextChanged(sender As Object, e As EventArgs) Handles gpbCavities.TextChanged

    End Sub

    Private Sub gpbOrder_real_ctime_TextChanged(sender As Object, e As EventArgs) Handles gpbOrder_real_ctime.TextChanged

    End Sub

    Private Sub gpbOrder_plan_ctime_TextChanged(sender As Object, e As EventArgs) Handles gpbOrder_plan_ctime.TextChanged

    End Sub

    Private Sub gpbCVT_TextChanged(sender As Object, e As EventArgs) Handles gpbCVT.TextChanged

    End Sub


    Private Sub btnOrder_function_TextChanged(sender As Object, e As EventArgs) Handles btnOrder_function.TextChanged
        ' Copies the caption so both setup buttons show the same label.
        btnRO_setup.Text = btnOrder_function.Text
    End Sub

    Private Sub btnRO_setup_Click(sender As Object, e As EventArgs) Handles btnRO_setup.Click
        ' Forwards to btnOrder_function_Click, so both buttons start the same action.
        btnOrder_function_Click(Nothing, Nothing)
    End Sub

    Private Sub gpbOrder_suo_Enter(sender As Object, e As EventArgs) Handles gpbOrder_suo.Enter

    End Sub

    Private Sub txtRO_SuO_TextChanged(sender As Object, e As EventArgs)

    End Sub


    Private Sub gbpOrder_machine_status_TextChanged(sender As Object, e As EventArgs) Handles gbpOrder_machine_status.TextChanged

    End Sub

    Private Sub gbpMachine_id_TextChanged(sender As Object, e As EventArgs) Handles gbpMachine_id.TextChanged
        ' Copies the machine group caption into the running-orders resource group.
        gpbRO_resource.Text = gbpMachine_id.Text
    End Sub
    Private Sub m_status_sign_ForeColorChanged(sender As Object, e As EventArgs) Handles m_status_sign.ForeColorChanged
        ' Copies the colour along with the text below, so the status colour on the running-orders
        ' tab matches the main sign.
        btnRO_resource_status_current_machine.ForeColor = m_status_sign.ForeColor
    End Sub
    Private Sub m_status_sign_TextChanged(sender As Object, e As EventArgs) Handles m_status_sign.TextChanged
        btnRO_resource_status_current_machine.Text = m_status_sign.Text
    End Sub

    Private Sub btnMachine_running_TextChanged(sender As Object, e As EventArgs) Handles btnMachine_running.TextChanged
        ' Copies the text so the running-orders status buttons show the same values as the main
        ' machine buttons.
        btnRO_resource_status_running.Text = btnMachine_running.Text
    End Sub

    Private Sub btnMachine_suo_Click(sender As Object, e As EventArgs) Handles btnMachine_suo.Click

    End Sub

    Private Sub btnMachine_suo_TextChanged(sender As Object, e As EventArgs) Handles btnMachine_suo.TextChanged
        btnRO_resource_status_uncoded_stops.Text = btnMachine_suo.Text
    End Sub

    Private Sub btnMachine_s_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnMachine_s_TextChanged(sender As Object, e As EventArgs) Handles btnMachine_s.TextChanged
        btnRO_resource_status_stopped.Text = btnMachine_s.Text
    End Sub

    Private Sub txtRO_TAK_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnRO_resource_status_current_machine_Click(sender As Object, e As EventArgs) Handles btnRO_resource_status_current_machine.Click

    End Sub

    Private Sub btnMachine_running_Click(sender As Object, e As EventArgs) Handles btnMachine_running.Click

    End Sub

    Private Sub btnMachine_s_Click_1(sender As Object, e As EventArgs) Handles btnMachine_s.Click

    End Sub
    ''gbpDepartment
    Private Sub gbpDepartment_Enter(sender As Object, e As EventArgs) Handles gbpDepartment.Enter

    End Sub

    Private Sub gbpDepartment_TextChanged(sender As Object, e As EventArgs) Handles gbpDepartment.TextChanged
        ' Copies the department caption into the running-orders machine-grouping box.
        gpbRO_status_machine_grouping.Text = gbpDepartment.Text
    End Sub

    ''new interface

    ''change in ws-server
    Private Sub ws_changed(strOld_server As String, strNew_server As String, strMsg As String)
        ' The old and new server names only go to the log. strWS_used takes the strMsg argument.
        Try
            logg("WS_change detected, change from [" & strOld_server & "] to [" & strNew_server & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            strWS_used = strMsg

        Catch ex As Exception

        End Try
    End Sub

    Private Sub statistics_menu_quick_report_Click(sender As Object, e As EventArgs) Handles tsbtnQuick_reports.Click
        Try
            ' Reads the setting and uppercases it. Values 1, X, Y or J turn on a three-second
            ' warning when no work order has been selected. Any other value, including empty,
            ' skips the warning.
            Dim setting As String = UCase(objws.fensavo_get_multitable_value(StrCompany_id, StrCompany_key, "QOL", "eTouch_warn_missing_selection"))
            If setting = "1" OrElse setting = "X" OrElse setting = "Y" OrElse setting = "J" Then
                If strLast_wo_selected = "" Then
                    ' The message says no running order is marked, so some reports may not run as
                    ' intended.
                    Dim missing_last_selection_text As String = "Markering av pågående order saknas, eventuellt kan inte alla rapporter köras som avsett."
                    show_three_second_message(missing_last_selection_text, Me.ParentForm, Nothing, 3)

                End If
            End If
            ' Builds prefill values keyed by names that the report form reads through
            ' Custom_settings. Dictionary.Add throws on a repeated key, so each key must appear
            ' once. Machine and part entries use "id : description"; for example, machine M7 with
            ' description Lathe gives "M7 : Lathe".
            Dim cs As Dictionary(Of String, String) = New Dictionary(Of String, String)
            cs.Add("cmbMachine", strMachine_id & " : " & strMachine_description)
            cs.Add("cmbMachine_to", strMachine_id & " : " & strMachine_description)
            cs.Add("txtWork_order_no", strLast_wo_selected)
            cs.Add("txtOp_number", strLast_op_selected)
            ' Gives "True" once a running-order row has been clicked (selected_running > 0),
            ' otherwise "False".
            cs.Add("cbxOrder_started", (selected_running > 0).ToString)
            cs.Add("cmbPart_from", strLast_part_no_selected & " : " & strLast_part_desc_selected)
            cs.Add("cmbPart_to", strLast_part_no_selected & " : " & strLast_part_desc_selected)
            cs.Add("txtCard_no", strLast_card_no_selected)
            Dim frmQuick_reports_ As frmQuick_reports = New frmQuick_reports(True, machine_id)
            ' The handler is attached before Show, so closing the report form always reaches
            ' enable_focustimer. The bring-to-front timer is stopped meanwhile so it does not
            ' cover the new form.
            AddHandler frmQuick_reports_.evtQuick_reports_form_closed, AddressOf enable_focustimer
            tmrBring_to_front.Enabled = False
            frmQuick_reports_.Printer = document_printer
            frmQuick_reports_.Custom_settings = cs
            ' For this company id only, the report form closes itself after the report is shown.
            If StrCompany_id = "5054" Then
                frmQuick_reports_.Close_after_report_shown = True
            End If

            ' Non-modal and owned by this form, so eTouch keeps running behind it.
            frmQuick_reports_.Show(Me)
        Catch ex As Exception
            logg("exception in frmetouch - statistics_menu_quick_report_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub tmrSF214_Tick(sender As Object, e As EventArgs) Handles tmrSF214.Tick
        'sets special function id 214 that is an output to the machine

        ' here we shall instead start a background worker that won't affect the UI thread
        Try

            ' The web-service call runs on a worker thread, so a slow server does not freeze the
            ' UI. If the worker is still busy from an earlier tick, RunWorkerAsync throws
            ' InvalidOperationException, which is logged.
            bgwSF214.RunWorkerAsync()

        Catch ex As Exception
            logg("Errors occurred in tmrSF214_Tick, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' Disables the timer after every tick, even a failed one, so each enable gives at most
            ' one reset.
            tmrSF214.Enabled = False
        End Try

    End Sub

    Private Sub bgwSF214_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwSF214.DoWork
        ' DoWork runs off the UI thread, so it only calls the web service and logs; it touches no
        ' controls. bolbgwLogging controls the trace lines.
        If bolbgwLogging Then logg("***** bgwSF214_DoWork", Nothing, "yyyy-MM-dd HH:mm:ss", "")

        Try
            ' Passes False for the current machine. Failures are logged and not retried here.
            objws.fensavo_set_reset_SF214_OPC_value(StrCompany_id, StrCompany_key, strMachine_id, False)
        Catch ex As Exception
            logg("Errors occurred in bgwSF214_DoWork, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        If bolbgwLogging Then logg("***** bgwSF214_DoWork done", Nothing, "yyyy-MM-dd HH:mm:ss", "")

    End Sub

    'only to correct condition on frmetouch
    Private Sub frmetouch_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Applies the default sort first. With special function 3 active, it opens the department
        ' overview and forces a repaint. Then it clears the last selection so no stale order is
        ' prefilled.
        Try
            pb_SortOrderDefault_Click(Nothing, Nothing)
            If special_function3_status = "active" Then
                btnOverview_dep.PerformClick()
                Me.Refresh()
                System.Windows.Forms.Application.DoEvents()
            End If
            clear_last_selected()
        Catch ex As Exception

        Finally
            ' In Finally, so the machine status is checked once after showing, even if an earlier
            ' step threw.
            verify_machine_status_Tick(Nothing, Nothing)
        End Try
    End Sub

    'update qty
#Region "self-service reporting of qty"

#End Region
    ''' <summary>
    ''' One handler serves both buttons. When dblSF217_qty is 0, the first click only loads the step
    ''' quantity through assign_SF217_qty and reports nothing. Later clicks report that quantity
    ''' against a running card.
    ''' </summary>
    Private Sub btnSF217_qty_Click(sender As Object, e As EventArgs) Handles btnSF217_add_qty.Click, btnSF217_subtract_qty.Click
        Try


            If dblSF217_qty = 0 Then
                assign_SF217_qty(strMachine_id)


            Else

                ' r_cardno is used from index 1. UBound 1 means exactly one card, which is taken
                ' without a selection. When UBound is 0, neither branch runs and
                ' strManual_machine_card_no keeps its earlier value.
                If UBound(r_cardno) = 1 Then
                    strManual_machine_card_no = r_cardno(1)
                ElseIf UBound(r_cardno) > 1 Then
                    ' With several cards, the one-based selected_running picks the card. For
                    ' example, UBound 3 with selected_running 2 uses r_cardno(2). A value of 0 or
                    ' 4 shows the warning and reports nothing.
                    If selected_running = 0 Then
                        MsgBox(tlFensavo.Tl(1231) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(880))
                        Return
                    ElseIf selected_running <= UBound(r_cardno) Then
                        strManual_machine_card_no = r_cardno(selected_running)
                    Else
                        MsgBox(tlFensavo.Tl(1231) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(880))
                        Return
                    End If
                End If

                ' The sign comes from the late-bound sender name: quantity 5 on the subtract
                ' button reports -5, on the add button +5.
                report_good_qty(strManual_machine_card_no, dblSF217_qty * IIf(sender.name = "btnSF217_subtract_qty", -1, 1), "", "btnSF217_subtract_qty")
                ' The total is reloaded before it is redrawn, so the screen shows the quantity
                ' just reported.
                load_card_total(Nothing)
                fill_card_total()
            End If
        Catch ex As Exception
            logg("Errors occurred in btnSF217_qty_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub tsbtnPerformance_deviations_click(sender As Object, e As EventArgs) Handles tsbtnPerformance_deviations.Click
        Try
            ' Hosts a reason coder in performance mode that lists uncoded deviations for the
            ' current machine and shift, in a non-modal window.
            Dim eTouchForm_ As frmEmpty_user_control_form = New frmEmpty_user_control_form With {.Text = tlFensavo.Tl(5020)}

            Dim rc As ucReason_coder = New ucReason_coder(strMachine_id, ucReason_coder.ModeEnum.Performance, ucReason_coder.ShowReasonEnum.Uncoded, True, intShift)
            ' The control is added to the form before initialize and then docked to fill it.
            eTouchForm_.Controls.Add(rc)
            rc.initialize()
            rc.Dock = DockStyle.Fill
            eTouchForm_.Show(Me)

        Catch ex As Exception
            logg("exception in frmetouch - tsbtnPerformance_deviations_click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub btnSF220_Click(sender As Object, e As EventArgs) Handles btnSF220.Click

        Try
            ' Clears the overview file name before the material-usage dialog opens.
            usFensavo.Overview_xml_filename = ""

            ' Nothing opens unless at least one material row is selected. The first selected row's
            ' material_no is passed to ucSF220.
            If ucMaterials.get_selected_row_count = 0 Then
                MsgBox(tlFensavo.Tl(1595) & " " & tlFensavo.Tl(1596) & ".", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Fensavo - eTouch")
                Return
            End If
            Dim selRow As DataRowView = ucMaterials.gvGrid_view.GetRow(ucMaterials.gvGrid_view.GetSelectedRows(0))


            Dim ufrmImport_material_usage As New frmEmpty_user_control_form
            ufrmImport_material_usage.Size = New Point(836, 547)
            ufrmImport_material_usage.Text = tlFensavo.Tl(5064)
            Dim ucSF220_ As New ucSF220(selRow("material_no"))
            ucSF220_.Location = New Point(0, 0)
            ucSF220_.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right

            ufrmImport_material_usage.Controls.Add(ucSF220_)

            ' Modal, so this handler waits until the dialog closes.
            ufrmImport_material_usage.ShowDialog()

        Catch ex As Exception
            logg("Errors occurred in btnSF220_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally

        End Try


    End Sub

    Private Sub btnPallet_flag_change_printer_Click(sender As Object, e As EventArgs) Handles btnPallet_flag_change_printer.Click
        Try
            ' When get_printer_name returns a non-empty name, the caption is rebuilt from
            ' strPallet_flag_printer. The size and br tags put the printer name on a smaller
            ' second line.
            If get_printer_name() <> "" Then
                btnPallet_flag_change_printer.Text = tlFensavo.Tl(5074) & "<size=10><br>[" & strPallet_flag_printer & "]"
            End If
        Catch ex As Exception
            logg("Errors occurred in frmeTouch, btnPallet_flag_change_printer_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub tmrSF230_Tick(sender As Object, e As EventArgs) Handles tmrSF230.Tick
        Dim new_std_machine As String = ""
        Try
            ' A machine switch needs three things: a non-blank standard machine, one that differs
            ' from the current machine, and the default page being the selected tab. On any other
            ' tab the switch waits, and a later tick checks again.
            new_std_machine = get_SF230_standard_machine()
            If Not String.IsNullOrWhiteSpace(new_std_machine) Then
                ''check if it is the active machine or not
                If new_std_machine <> strMachine_id Then
                    If tabeTouch.SelectedTab.Name = default_page Then
                        switch_machine(new_std_machine)
                        System.Windows.Forms.Application.DoEvents()
                    End If
                End If
            End If
        Catch ex As Exception
            ' new_std_machine is declared outside the Try so it can be used here. The title shows
            ' the translated text with [x] replaced by the bracketed id, for example "[M7]", or
            ' "[]" if the lookup itself failed.
            Me.Text = tlFensavo.Tl(5114).Replace("[x]", "[" & new_std_machine & "]")
        End Try
    End Sub
    Private Sub switch_machine(ByVal new_machine_id As String)
        ' Stops the refresh timers before clearing anything, so no tick reads half-reset order
        ' data. Clears the old machine's state, loads the new machine's settings, then rebuilds
        ' the screens. The Finally re-enables the five timers even after an exception. The elapsed
        ' time in seconds is logged at the end.
        System.Windows.Forms.Application.DoEvents()
        Dim start_timer As DateTime = Now()
        Dim dtEnd As DateTime
        Try
            ' Clears the SF292 flags so the previous machine's value is not carried over.
            objSF292_state.SF292_value = False
            objSF292_state.SF292_status_updated = False

            bolRunning_orders_settings_loaded = False

            tmrUpdate_prod_header_info.Enabled = False
            tmrUpdate_planned_running_orders.Enabled = False
            verify_machine_status.Enabled = False

            tmrVerify_orders.Enabled = False
            tmrControl.Enabled = False

            bolWarning_uncoded_stops = False
            intNumber_of_uncoded_stops24h_by_settings = 0

            ' Drops the order datasets along with the arrays and screens below, before the new
            ' machine id is set.
            dsP_order = Nothing
            dsOrders = Nothing


            empty_planned_orders_array()
            empty_running_orders_array()
            empty_running_order_variables()
            empty_planned_order_screen()
            empty_running_orders_list_screen()
            ' Set after the old screens are emptied and before read_ini_from_machine_file,
            ' save_ini and start_eTouch run.
            strMachine_id = new_machine_id
            strLast_part_no_selected = ""
            strLast_card_no_selected = ""
            strSF99_selected_card = ""
            strLast_wo_selected = ""
            strLast_op_selected = ""

            lblOrder_coming_torder.Font = New Font(lblOrder_coming_torder.Font, FontStyle.Underline)
            lblOrder_coming_part.Font = New Font(lblOrder_coming_part.Font, FontStyle.Underline)
            lblOrder_coming_plan_start.Font = New Font(lblOrder_coming_plan_start.Font, FontStyle.Underline)
            Dim strLanguage As String = modShared.strLanguage

            read_ini_from_machine_file()

            save_ini()
            ' Warns when the machine id is empty, then carries on with the switch.
            If strMachine_id = "" Then
                MsgBox(tlFensavo.Tl(1070) & " " & strMachine_id)
            End If


            ' Resets planned-order sorting to the default descending order and marks the
            ' default-sort picture green.
            strAscDesc = "desc"
            strPlannedOrderSorting = ""

            pb_SortOrderDefault.BackColor = Color.Green
            ''------ new interface 2019-12-04
            lblOrder_coming_torder.Font = New Font(lblOrder_coming_torder.Font, FontStyle.Bold + FontStyle.Underline)
            lblOrder_coming_part.Font = New Font(lblOrder_coming_part.Font, FontStyle.Underline)
            lblOrder_coming_plan_start.Font = New Font(lblOrder_coming_plan_start.Font, FontStyle.Underline)

            ' Empties the running-order variables a second time, after the ini reload and just
            ' before start_eTouch.
            empty_running_order_variables()
            start_eTouch()

            translate_form_eTouch()
            bolSF3_first_load = True
            update_card_total()

            show_tab(False)

            gpbOrder_running_torder.Text = tlFensavo.Tl(1195)

            Dim fontFamily_ As FontFamily = FontFamily.GenericSansSerif
            Dim font_ As Font
            ' With special function 36 active, the top-left label shows the machine description in
            ' 14 pt. Otherwise it shows the machine id in 18 pt.
            If special_function36_status = "active" Then
                font_ = New Font(fontFamily_, 14, FontStyle.Bold)
                set_machine_info_upper_left(strMachine_description)
            Else
                font_ = New Font(fontFamily_, 18, FontStyle.Bold)
                lblMachineTopLeft.Text = strMachine_id
            End If
            lblMachineTopLeft.Font = font_
            ''end of new interface 2019-12-04

            start_verify_machine_status_bgw()


            ' Reads running orders with False as the second argument, whereas
            ' force_reload_running_orders passes True, then fills the screen.
            Dim cnt As Integer = 0
            read_running_orders(cnt, False)
            fill_running_order_screen()

        Catch ex As Exception
            logg("Exception occurred in switch_machine, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' Runs even when the switch threw, so the refresh timers never stay stopped. Special
            ' functions are checked again for the new machine.
            verify_machine_status.Enabled = True
            tmrVerify_orders.Enabled = True
            tmrUpdate_prod_header_info.Enabled = True
            tmrUpdate_planned_running_orders.Enabled = True
            tmrControl.Enabled = True
            iSwitch_machine_countdown = 1

            check_special_functions()

        End Try


        dtEnd = Now()

        ' DateDiff gives whole seconds between the start time and the end of the switch, Finally
        ' work included.
        logg("switch_machine to [" & new_machine_id & "] took " & DateDiff(DateInterval.Second, start_timer, dtEnd).ToString & " seconds.", Nothing, "yyyy-MM-dd HH:mm:ss", "")

    End Sub


End Class
