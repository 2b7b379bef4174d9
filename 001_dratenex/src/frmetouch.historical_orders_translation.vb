' Handles a group of eTouch form events: showing finished orders in a grid, sending the SF1
' quantity, reporting scrap against the previous operation, resetting the machine's own counter,
' showing stop-code help text, and opening the article and quality dialogs. Most handlers call the
' web service object objws (replaced by a local proxy when BolProxy is set) with the company id,
' company key and machine id, then fill a grid or show a message box. They share form state:
' back_to_main_tab is disabled while a dialog or service call runs and is re-enabled afterwards,
' and special_functionNNN_status strings equal to "active" switch optional paths on. The scrap
' handler reads the running-order arrays r_cardno and r_prev_op_card_no at the selected order's
' index, and scrap_code/scrap_text_flag at the list selection plus one, so those arrays must
' already be filled. Most handlers catch errors and write them through logg instead of rethrowing.
Imports System.ComponentModel
Imports System.Threading
Imports System.IO
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Net.Mail
Imports Newtonsoft
Imports DrateNex.Fensavo_eTouch_Class
Imports Okuma.ToolDataSystem.ToolInventorySystem
Imports System.Net.Sockets
Imports FensavoServices
Imports System.Security.Cryptography
Imports DevExpress.XtraEditors
Imports System.Drawing.Imaging
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraScheduler
Imports System.Data.OleDb
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Columns
Imports dratenex.extension_classes
Imports System.Xml
Imports Newtonsoft.Json.Linq
Imports dratenex.fensavo_classes
Imports dratenex.MQTT_Subscription

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sent to the finished-orders query only while special_function196_status is "active";
    ''' otherwise False is sent.
    ''' </summary>
    Public bolSF196_clicked As Boolean
    ''' <summary>
    ''' Scroll position reapplied when historical orders are shown; zero leaves the grid's top row
    ''' as the grid sets it.
    ''' </summary>
    Private intHistorical_orders_last_top_row As Integer
    Dim special_function1_status As String
    Dim special_function196_status As String
    ''' <summary>
    ''' Set True when a scrap reason that needs text sends the operator to the stop-text tab from
    ''' the previous-operation scrap report.
    ''' </summary>
    Dim bolScrap_prev_op As Boolean
    ''' <summary>
    ''' Read at lstScrap_reason.SelectedIndex + 1, so list item 0 maps to array index 1.
    ''' </summary>
    Dim scrap_code() As String
    ''' <summary>
    ''' Parallel to scrap_code with the same +1 offset; True means the reason needs free text before
    ''' anything is sent.
    ''' </summary>
    Dim scrap_text_flag() As Boolean
    ''' <summary>
    ''' Reset at the start of each previous-operation scrap report and set True only when the
    ''' service reply for the previous card contains "&lt;Garronex&gt;".
    ''' </summary>
    Public bolGarronex_special As Boolean
    Public strGarronex_special_machine_id As String
    Public strGarronex_special_card_no As String
    ''' <summary>
    ''' Holds that reply split on ";"; index 1 is used as card number and index 2 as machine id.
    ''' </summary>
    Public strGarronex_special_tmp() As String


#Region "eTouch_v2"
    ''' <summary>
    ''' Docks the historical-orders control to fill tlpHistorical_orders; a failure is only logged.
    ''' </summary>
    Private Sub init_historical_orders()
        Try
            ucHistorical_orders.Dock = DockStyle.Fill
            ucHistorical_orders.Parent = tlpHistorical_orders
            ucHistorical_orders.Location = New System.Drawing.Point(0, 0)
            tlpHistorical_orders.Controls.Add(ucHistorical_orders)
            ucHistorical_orders.Visible = True
        Catch ex As Exception
            logg("Errors occurred in init_historical_orders, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
    Private Sub other_menu_show_order_Click(sender As Object, e As EventArgs) Handles other_menu_show_order.Click
        ' The current service timeout is saved so the 60 second value used for this query can be
        ' put back at the end, which runs whether or not the Try body fails, since the Catch
        ' swallows the error.
        Dim intUsed_timeout As Integer = objws.Timeout
        Try
            Dim dsHistorical_orders As New DataSet
            Dim RowHandle As Integer = 0
            RowHandle = 0
            objws.Timeout = 60000
            ' IIf picks bolSF196_clicked only when SF196 is active, otherwise False.
            dsHistorical_orders = objws.fensavo_get_prod_qty_finished_orders_16_1_64(StrCompany_id, StrCompany_key, strMachine_id, IIf(special_function196_status = "active", bolSF196_clicked, False))
            ucHistorical_orders.owner = strMachine_id
            ucHistorical_orders.function_name = "etHistorical_orders"
            ' Settings come from a shared default XML and a per-machine XML under the working
            ' directory; machine id M7 would use etHistorical_orders_M7.xml.
            ucHistorical_orders.alternative_standard_settings_file = Directory.GetCurrentDirectory() + "\user_files\eTouch_XML\etHistorical_orders_default.xml"
            ucHistorical_orders.functionspecific_settings_file = Directory.GetCurrentDirectory() + "\user_files\eTouch_XML\etHistorical_orders_" + strMachine_id + ".xml"
            ucHistorical_orders.forced_admin_rights = True
            ucHistorical_orders.supress_eTouch_warning_logs = True
            usFensavo.Overview_xml_filename = ""
            ' Only the first table of the returned DataSet is bound; a reply without tables throws
            ' here and ends in the Catch log.
            ucHistorical_orders.data_source = dsHistorical_orders.Tables(0)
            ucHistorical_orders.Dock = DockStyle.Fill
            ucHistorical_orders.Parent = tlpHistorical_orders
            ucHistorical_orders.Location = New System.Drawing.Point(0, 0)
            ucHistorical_orders.Visible = True
            ucHistorical_orders.translate()
            ucHistorical_orders.restore_xml_settings(True)

            ' The unbound status column is added after translation and restored settings, so it is
            ' placed on top of the saved layout.
            ucHistorical_orders.create_unbound_status_column_historical_orders_eTouch()
            tlpHistorical_orders.Controls.Add(ucHistorical_orders)
            ' Selection options are set more than once; the last assignments win: multiselect on,
            ' with checkbox row selection and green selected rows.
            ucHistorical_orders.gvGrid_view.OptionsSelection.MultiSelectMode = GridMultiSelectMode.RowSelect
            ucHistorical_orders.gvGrid_view.OptionsSelection.MultiSelect = False
            ucHistorical_orders.eTouch_multiselect = False
            ucHistorical_orders.gvGrid_view.OptionsSelection.MultiSelect = True
            ucHistorical_orders.eTouch_multiselect = True
            ucHistorical_orders.gvGrid_view.Appearance.SelectedRow.BackColor = System.Drawing.Color.Green
            ucHistorical_orders.gvGrid_view.OptionsSelection.MultiSelectMode = GridMultiSelectMode.CheckBoxRowSelect
            ucHistorical_orders.gvGrid_view.OptionsView.ShowIndicator = False
            ucHistorical_orders.gvGrid_view.OptionsSelection.EnableAppearanceFocusedCell = False
            ucHistorical_orders.gvGrid_view.OptionsSelection.EnableAppearanceHideSelection = False
            ' With at least one row, row 0 is selected, the row-selected handler is run directly
            ' with Nothing arguments, and strLast_card_no_selected takes that row's card_no, which
            ' requires a card_no column in the result.
            If ucHistorical_orders.gvGrid_view.RowCount > 0 Then
                ucHistorical_orders.gvGrid_view.Appearance.FocusedRow.BackColor = System.Drawing.Color.Green
                ucHistorical_orders.gvGrid_view.Appearance.FocusedCell.BackColor = System.Drawing.Color.Green
                ucHistorical_orders.gvGrid_view.SelectRow(0)
                Call ucHistorical_orders_RowSelected(Nothing, Nothing)
                strLast_card_no_selected = ucHistorical_orders.get_selected_row().Item("card_no").ToString
                ucHistorical_orders.gcGrid_control.BringToFront()
            End If
            tabeTouch.SelectTab("tabpHistorical_orders")
            ' Restores the scroll position kept in intHistorical_orders_last_top_row, if non-zero,
            ' after the tab is shown.
            If intHistorical_orders_last_top_row <> 0 Then
                ucHistorical_orders.gvGrid_view.TopRowIndex = intHistorical_orders_last_top_row
            End If
            If RowHandle <> 0 Then
                ucHistorical_orders.gvGrid_view.FocusedRowHandle = RowHandle
            End If
        Catch ex As Exception
            logg("Errors occurred in other_menu_show_order.click, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ucHistorical_orders.Refresh()
        ' DoEvents lets pending paint and layout messages run before focus is moved to the grid.
        Application.DoEvents()
        ucHistorical_orders.Focus()
        ' Row 0's checkbox is cleared again after its handler has run, so the grid opens with
        ' nothing checked while strLast_card_no_selected still holds row 0's card.
        If ucHistorical_orders.gvGrid_view.RowCount > 0 Then
            ucHistorical_orders.gvGrid_view.UnselectRow(0)
        End If
        objws.Timeout = intUsed_timeout
    End Sub

    ''' <summary>
    ''' Adds a read-only "status_description" column taken from the data source (UnboundType Bound).
    ''' VisibleIndex is set to the column count after the add, which places it after every existing
    ''' column; errors are logged only.
    ''' </summary>
    Private Sub add_unbound_status_column(ByRef gvGrid_view As GridView)
        Try
            Dim col_order_status As GridColumn
            col_order_status = gvGrid_view.Columns.AddField("status_description")
            col_order_status.VisibleIndex = gvGrid_view.Columns.Count
            col_order_status.UnboundType = DevExpress.Data.UnboundColumnType.Bound
            col_order_status.OptionsColumn.AllowEdit = False
            col_order_status.DisplayFormat.FormatType = DevExpress.Utils.FormatType.None
        Catch ex As Exception
            logg("Exception in frmeTouch - add_unbound_status_column, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Sends the SF1 quantity through send_special_function1_collector_TCP, with different rules
    ''' for company 5043 and for every other company; non-numeric input is first replaced by "0".
    ''' </summary>
    Private Sub btnSF1_save_Click(sender As Object, e As EventArgs) Handles btnSF1_save.Click
        Dim intQty As Integer
        Dim intQty_product_25 As Integer
        Dim bolquit As Boolean = True
        If IsNumeric(txt_SF1_qty.Text) = False Then txt_SF1_qty.Text = "0"

        If IsNumeric(txt_SF1_qty.Text) Then

            ' Val then CInt rounds to even, so "2.5" becomes 2 and "3.5" becomes 4.
            intQty = CInt(Val(txt_SF1_qty.Text))
            ' For other companies, 0 is rejected with a message, 1 is sent as 0 and any other
            ' value is sent unchanged, e.g. 3 sends 3. bolquit starts True and the tab is closed
            ' only if it is still True after the send.
            If StrCompany_id <> "5043" Then
                If intQty = 0 Then
                    MsgBox(tlFensavo.Tl(1077) + ", > 0", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, tlFensavo.Tl(1292))
                Else
                    If intQty = 1 Then
                        intQty = 0
                    End If
                    send_special_function1_collector_TCP(intQty, bolquit)
                    If bolquit Then
                        logg("SF1 function used, value:" + intQty.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        special_function1_status = "not active"
                        back_to_main_tab.Enabled = True
                        show_tab(False)
                    End If
                End If
            End If
            ' For 5043, values above 5 are rejected. Entries 1 to 4 map to 6, 3, 2 and 1; 0, 5 and
            ' negative values leave intQty_product_25 at 0, so 0 is sent. Unlike the other branch,
            ' 0 is not rejected here.
            If StrCompany_id = "5043" Then
                If intQty > 5 Then
                    MsgBox(tlFensavo.Tl(1077) + ", > 0", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, tlFensavo.Tl(1288))
                    Exit Sub
                Else
                    Try
                        If intQty = 1 Then intQty_product_25 = 6
                        If intQty = 2 Then intQty_product_25 = 3
                        If intQty = 3 Then intQty_product_25 = 2
                        If intQty = 4 Then intQty_product_25 = 1
                        send_special_function1_collector_TCP(intQty_product_25, bolquit)
                        If bolquit Then
                            logg("SF1 function used 5043, value:" + intQty_product_25.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                            special_function1_status = "not active"
                            show_tab(False)
                        End If
                    Catch ex As Exception
                        logg("Errors occurred in btnSF1_save, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    Finally
                        ' Re-enabled in Finally so a failed send still returns control of the main
                        ' tab.
                        back_to_main_tab.Enabled = True
                    End Try

                End If
            End If

        End If
    End Sub

    Private Sub other_menu_quality_Click(sender As Object, e As EventArgs) Handles other_menu_quality.Click
        Dim frm_quality As frmQuality
        ' The quality dialog is modal; the back button stays disabled until it closes and the form
        ' is disposed.
        frm_quality = New frmQuality
        back_to_main_tab.Enabled = False
        frm_quality.ShowDialog()
        frm_quality.Dispose()
        back_to_main_tab.Enabled = True
    End Sub

    ''' <summary>
    ''' Runs once bolApp_started is True; the timer turns itself off before starting the worker, so
    ''' later ticks cannot call RunWorkerAsync while the worker is busy.
    ''' </summary>
    Private Sub tmrGet_translation_Tick(sender As Object, e As EventArgs) Handles tmrGet_translation.Tick
        If bolApp_started = True Then
            tmrGet_translation.Enabled = False
            bgwGet_translation.RunWorkerAsync()
        End If
    End Sub

    Private Sub bgwGet_translation_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwGet_translation.DoWork
    End Sub

    Private Sub bgwGet_translation_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwGet_translation.RunWorkerCompleted

    End Sub
    ''' <summary>
    ''' Reports scrap against the operation before the current one. Phase one asks the service for
    ''' the previous card's machine; phase two may run the SF37 dialog loop, checks reason and
    ''' quantity, then either opens the text tab or sends scrap through send_scrap_reason_WS.
    ''' </summary>
    Private Sub btnScrap_save_prev_op_card_no_Click(sender As Object, e As EventArgs) Handles btnScrap_save_prev_op_card_no.Click
        Dim bolOK As Boolean
        Dim strScrap_reason As String
        Dim strPP_card_no As String = ""
        Dim dblScrap_qty As Double
        Dim intScrap_qty_with_sign As Integer
        Dim strScrap_time As String
        Dim datScrap_time As Date
        Dim strr_prev_op_card_no As String = ""
        Dim bolquit As Boolean = False
        ' Despite the prefix this is a String holding the raw service reply, which may carry the
        ' Garronex marker.
        Dim intPrevious_machine_id As String = ""
        Dim end_reason_nr As Integer
        Dim bolScrap_text_pending As Boolean = False
        Try
            back_to_main_tab.Enabled = False
            bolGarronex_special = False
            strGarronex_special_machine_id = ""
            strGarronex_special_card_no = ""
            ' selected_running is saved here and written back after the SF37 loop.
            end_reason_nr = selected_running

            '--------- Scrap report on previous operation

            If IsNothing(r_prev_op_card_no) = False Then
                ' Check if previous operation is a Garronex special, ie. part of the machine group skipped PG 60.
                intPrevious_machine_id = objws.fensavo_get_machine_id_from_card_no_16_1_20(StrCompany_id, StrCompany_key, r_prev_op_card_no(1), strErp_connection_type)
                ' A reply containing "<Garronex>" is split on ";". Field 1 is used as the card
                ' number and field 2 as the machine id for the report below.
                If intPrevious_machine_id.Contains("<Garronex>") Then
                    bolGarronex_special = True
                    strGarronex_special_tmp = divide(intPrevious_machine_id, ";")
                    strGarronex_special_card_no = strGarronex_special_tmp(1)
                    strGarronex_special_machine_id = strGarronex_special_tmp(2)
                End If
            Else
                logg("r_prev_op_card_no was nothing when trying to report on previous operation, which was stopped...", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                MsgBox(tlFensavo.Tl(2776), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                Exit Sub
            End If
        Catch ex As Exception
            logg("Errors occurred in btnScrap_save_prev_op_card_no (section 1), message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1172) & ". " & tlFensavo.Tl(1173), MsgBoxStyle.Exclamation, tlFensavo.Tl(65))   '1172 = Scrap report failed due to, 1173 = connection failure, 65 = Error
            Exit Sub
        Finally
            ' Finally re-enables the back button on every exit from phase one, including the two
            ' Exit Sub paths.
            back_to_main_tab.Enabled = True
        End Try

        Try

            ' A blank reply without the Garronex marker ends the report; a Garronex reply is never
            ' blank because it contains the marker.
            If Trim(intPrevious_machine_id) = "" And bolGarronex_special = False Then
                ' No previous operation found.
                MsgBox(tlFensavo.Tl(2819) + vbNewLine + tlFensavo.Tl(1374) + " " + tlFensavo.Tl(2821), MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Fensavo - eTouch")
                '2821 = Kassationsregistrering är inte tillåten här
                Exit Sub
            End If

            logg("btnScrap_save_pre_op_card_no_click, 1)", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ''' LC124 - Check if scrap is to be started on previous operation first.
            If special_function37_status = "active" And IsNothing(r_prev_op_card_no) = False Then
                If UBound(r_prev_op_card_no) > 0 Then
                    If r_prev_op_card_no(1) <> "0" Then  'this check important, as some orders might not have any previous card, ie. first operation of a manufacturing/assembly order.
                        dblSF37_remaining_scrap_qty = -1
                        Do While dblSF37_remaining_scrap_qty <> 0

                            If bolquit = True Then Exit Do
                            Dim frmSF37Scrap_to_previous_op As New frmSF37Scrap_to_previous_op
                            frmSF37Scrap_to_previous_op.company_key = StrCompany_key
                            frmSF37Scrap_to_previous_op.company_id = StrCompany_id
                            frmSF37Scrap_to_previous_op.current_card_no = r_cardno(1)
                            frmSF37Scrap_to_previous_op.previous_card_no = r_prev_op_card_no(1)
                            frmSF37Scrap_to_previous_op.translation = tlFensavo
                            frmSF37Scrap_to_previous_op.machine_id = strMachine_id
                            frmSF37Scrap_to_previous_op.scrap_reason_category = strMachine_scrap_reason_category
                            frmSF37Scrap_to_previous_op.ShowDialog()
                            If dblSF37_remaining_scrap_qty <> 0 And frmSF37Scrap_to_previous_op.close_with_no_question = False Then
                                If MsgBox("All kassationsdifferens [" & dblSF37_remaining_scrap_qty & "] är ej redovisad." + vbNewLine + "Vill du avsluta kassationsrapporteringen trots detta?.", vbQuestion + vbYesNo, "Fensavo - eTouch") = vbYes Then
                                    bolquit = True
                                End If
                            ElseIf frmSF37Scrap_to_previous_op.close_with_no_question = True Then
                                bolquit = True
                            End If
                        Loop
                        selected_running = end_reason_nr
                    End If
                End If
            End If
            logg("btnScrap_save_pre_op_card_no_click, 2)", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' Quitting the SF37 loop ends the whole report, so the normal reason and quantity
            ' entry below is skipped.
            If bolquit = True Then logg("btnScrap_save_prev_op_card_no_Click 4)", Nothing, "yyyy-MM-dd HH:mm:ss", "") : Exit Sub

            ' These two checks only warn; the If below is what decides whether anything is sent.
            If lstScrap_reason.SelectedIndex = -1 Then MsgBox(tlFensavo.Tl(613) + "!", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, tlFensavo.Tl(65))
            If scrap_qty.Text = "" Then MsgBox(tlFensavo.Tl(864) + " !", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, tlFensavo.Tl(65))

            ' Val turns text like "abc" into 0, so such input sends nothing; a negative number
            ' passes.
            If lstScrap_reason.SelectedIndex > -1 And Val(scrap_qty.Text) <> 0 Then
                logg("btnScrap_save_prev_op_card_no_Click 6)", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                bolScrap_new = True

                ' Get scrap_reason
                strScrap_reason = scrap_code(lstScrap_reason.SelectedIndex + 1)

                ' Get scrap qty , with respect to sign.
                dblScrap_qty = Val(scrap_qty.Text)
                intScrap_qty_with_sign = -dblScrap_qty ''scrap negativ quantity - remove nonoperating qty

                ' Get scrap reason time(adjusted)
                datScrap_time = DateAdd(DateInterval.Second, -intTime_diff, Now)
                strScrap_time = datScrap_time.ToString("yyyy-MM-dd HH:mm:ss")


                ' A reason that needs text is not sent here: the stop-text tab opens and
                ' bolScrap_text_pending keeps the Finally from re-enabling the back button.
                If scrap_text_flag(lstScrap_reason.SelectedIndex + 1) = True Then                 ' LC98
                    ' Prepare for text
                    back_to_main_tab.Enabled = False
                    bolScrap_text_pending = True
                    bolText = False
                    lblStop_text.Text = tlFensavo.Tl(739)
                    gpbStop_text.Text = tlFensavo.Tl(366) & " " & tlFensavo.Tl(65)
                    txtStop_reason_text.Text = ""
                    bolScrap_prev_op = True
                    tabeTouch.SelectTab(tabpStop_text)
                    txtStop_reason_text.Focus()
                Else
                    logg("btnScrap_save_prev_op_card_no_Click 7)", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    ' selected_running wins over intChoose_running_orders. If both are 0,
                    ' strr_prev_op_card_no stays "", nothing is sent, bolOK stays False and the
                    ' failure message is shown.
                    If selected_running > 0 Or intChoose_running_orders > 0 Then
                        logg("btnScrap_save_prev_op_card_no_Click 8)", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        If selected_running > 0 Then
                            logg("btnScrap_save_prev_op_card_no_Click 9)", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                            strr_prev_op_card_no = r_prev_op_card_no(selected_running)
                            strPP_card_no = r_cardno(selected_running)
                        Else
                            logg("btnScrap_save_prev_op_card_no_Click 10)", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                            strr_prev_op_card_no = r_prev_op_card_no(intChoose_running_orders)
                            strPP_card_no = r_cardno(intChoose_running_orders)
                        End If

                    End If
                    ' A Garronex reply sends scrap to the card and machine parsed from it;
                    ' otherwise to the previous card from the array and the machine id reply.
                    If strr_prev_op_card_no <> "" Then
                        If bolGarronex_special = False Then
                            bolOK = send_scrap_reason_WS(strr_prev_op_card_no, strScrap_reason, dblScrap_qty, strScrap_time, "--- Scrap reported by next operation, card_no : " + strPP_card_no + " from machine : " + strMachine_id, intPrevious_machine_id, True, "", "", "", "", "btnScrap_save_prev_op_card_no")
                        Else
                            ' PG 60 was skipped, report scrap on the previous card.
                            bolOK = send_scrap_reason_WS(strGarronex_special_card_no, strScrap_reason, dblScrap_qty, strScrap_time, "--- Scrap reported by next operation (skipped PG. 60), card_no : " + strPP_card_no + " from machine : " + strMachine_id, strGarronex_special_machine_id, True, "", "", "", "", "btnScrap_save_prev_op_card_no")
                        End If
                        ' The log line shows the array card and the plain text even when the
                        ' Garronex card and machine were used.
                        logg("btnScrap_save_prev_op_card_no : send_scrap_reason_WS was called with strr_prev_op_card_no: " + strr_prev_op_card_no.ToString + ", strScrap_reason : " + strScrap_reason.ToString + ", scrap_qty :" + dblScrap_qty.ToString + ", time : " + strScrap_time.ToString + ", text : " + "--- Scrap reported by next operation, card_no : " + strPP_card_no.ToString + " from machine : " + strMachine_id.ToString + ", previous_machine_id : " + intPrevious_machine_id.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If
                    If bolOK = True Then  ' If scrap registration was ok, proceed with empty, else leave screen to correct issue.
                        scrap_qty.Text = ""
                        lstScrap_reason.SelectedIndex = -1
                    Else
                        ' With SF124 active a fixed message replaces the generic failure text.
                        If special_function124_status = "active" Then
                            MsgBox("Kassationsregistrering misslyckades. Order är inte startad på föregående operation.", MsgBoxStyle.Information, "Fensavo - eTouch")
                        Else
                            MsgBox(tlFensavo.Tl(1172) & ". " & tlFensavo.Tl(1173), MsgBoxStyle.Exclamation, tlFensavo.Tl(65))   '1172 = Scrap report failed due to, 1173 = connection failure, 65 = Error
                        End If
                    End If

                End If


            End If
        Catch ex As Exception
            logg("Errors occurred in btnScrap_save_prev_op_card_no (section 2), message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1172) & ". " & tlFensavo.Tl(1173), MsgBoxStyle.Exclamation, tlFensavo.Tl(65))   '1172 = Scrap report failed due to, 1173 = connection failure, 65 = Error
        Finally
            If Not bolScrap_text_pending Then back_to_main_tab.Enabled = True
        End Try

        ' Turning the timer off and on restarts its interval. This is reached only when no Exit
        ' Sub was taken.
        tmrControl.Enabled = False
        tmrControl.Enabled = True

    End Sub

    Private Sub TabpSF1_Click(sender As Object, e As EventArgs) Handles TabpSF1.Click

    End Sub

    Private Sub btnShowAllScrapReasons_Click(sender As Object, e As EventArgs) Handles btnShowAllScrapReasons.Click
        ' The "All" category widens the list; the category is then used to reload and refill it.
        strMachine_scrap_reason_category = "All"
        load_scrap_reasons(True)
        fill_scrap_reasons()
    End Sub

    Private Sub btnShowOrgScrapReasons_Click(sender As Object, e As EventArgs) Handles btnShowOrgScrapReasons.Click
        ' Reading parameters from the database restores the machine's own scrap reason category
        ' before the reload.
        read_parameters_from_db()
        load_scrap_reasons(False)
        fill_scrap_reasons()
    End Sub

    ''' <summary>
    ''' Asks the service to reset the machine's own counter; only the reply "ok" counts as success,
    ''' and a failure is logged without telling the operator. There is no Try, so a service
    ''' exception reaches the event caller.
    ''' </summary>
    Private Sub other_menu_own_qty_is_0_Click(sender As Object, e As EventArgs) Handles other_menu_own_qty_is_0.Click
        If BolProxy = True Then
            objws = webservicelocal_proxy()
        End If
        Dim input_str As String
        input_str = objws.fensavo_reset_own_counter_at_Machine(StrCompany_id, StrCompany_key, strMachine_id)
        If input_str <> "ok" Then
            logg("Error occurred at other_menu_own_qty_is_0_Click", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End If
    End Sub

    Private Sub GroupBox3_Enter(sender As Object, e As EventArgs) Handles GroupBox3.Enter

    End Sub
    Private Sub other_menu_Product_question_Click(sender As Object, e As EventArgs) Handles other_menu_Product_question.Click
        Dim frmArticleQuery As frmArticleQuery
        Dim strPart_no As String = ""
        Dim dsRunning_orders As New DataSet
        If BolProxy = True Then
            objws = webservicelocal_proxy()
        End If
        ' The part number is the last selected part, else the first running order's part_no, else
        ' "".
        If strLast_part_no_selected = "" Then
            dsRunning_orders = objws.fensavo_get_running_orders_on_machine(StrCompany_id, StrCompany_key, strMachine_id)
            If dsRunning_orders.IsInitialized And dsRunning_orders.Tables(0).Rows.Count > 0 Then
                strPart_no = dsRunning_orders.Tables(0).Rows(0).Item("part_no")
            End If
        Else
            strPart_no = strLast_part_no_selected
        End If
        frmArticleQuery = New frmArticleQuery(strMachine_id, StrCompany_id, StrCompany_key, strPart_no, strLanguage, "eTouch", "")
        frmArticleQuery.ShowDialog()
        frmArticleQuery.Dispose()
    End Sub
    ''' <summary>
    ''' Shows the help text for the selected stop reason. A missing selection is thrown as an
    ''' exception so the Catch shows its translated message; the Finally re-enables the back button
    ''' on both paths.
    ''' </summary>
    Private Sub btnInfo_Click(sender As Object, e As EventArgs) Handles btnInfo.Click
        Dim ds_Comments As New DataSet
        Dim strComSCode As String = ""
        If BolProxy = True Then
            objws = webservicelocal_proxy()
        End If
        Try
            back_to_main_tab.Enabled = False
            ' The Catch shows this message, or any service error, to the operator before
            ' returning.
            If lstSelect_stop_reason.SelectedIndex = -1 Then
                Throw New Exception(tlFensavo.Tl(1367)) 'no stop reason selected
            End If
            strComSCode = get_stop_code_by_selection(lstSelect_stop_reason)
            ds_Comments = objws.fensavo_get_StopCode_HelpText(StrCompany_id, StrCompany_key, strComSCode)
            ' When the reply has no rows, nothing is shown.
            If Not IsNothing(ds_Comments) And ds_Comments.Tables(0).Rows.Count > 0 Then
                If ds_Comments.Tables(0).Rows(0).Item(0) <> "" Then
                    MsgBox(ds_Comments.Tables(0).Rows(0).Item(0), MsgBoxStyle.Information, tlFensavo.Tl(91)) 'Current stop reason comment
                Else
                    MsgBox(tlFensavo.Tl(1335), MsgBoxStyle.Information, tlFensavo.Tl(91)) ' There is no information available at the moment
                End If
            End If
            Return
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, tlFensavo.Tl(65))
            Return
        Finally
            back_to_main_tab.Enabled = True
        End Try
    End Sub
    ''' <summary>
    ''' With SF99 active, a planned order must be selected and the first visible cell of its first
    ''' selected row must be colored green; otherwise a message is shown and the method ends. Any
    ''' exception in that check, such as having no selected rows, shows the same message.
    ''' </summary>
    Private Sub article_question_menu_Click(sender As Object, e As EventArgs) Handles article_question_menu.Click
        Dim strPart_no As String = ""
        Dim frmArticleQuery As frmArticleQuery
        Dim dsRunning_orders As New DataSet
        If BolProxy = True Then
            objws = webservicelocal_proxy()
        End If
        Try
            If special_function99_status = "active" Then
                lblScrap_good_qty.Text = ""
                Dim r As DataRow = ucPlanned_orders.get_selected_row

                If IsNothing(r) Then MsgBox(tlFensavo.Tl(2570), vbExclamation, "Fensavo - eTouch") : Exit Sub '2570 = "Du måste välja planerad order för att välja alt. artikel!"
                If CType(ucPlanned_orders.gvGrid_view.GetViewInfo, DevExpress.XtraGrid.Views.Grid.ViewInfo.GridViewInfo).GetGridCellInfo(ucPlanned_orders.gvGrid_view.GetSelectedRows(0), ucPlanned_orders.gvGrid_view.VisibleColumns(0)).Appearance.BackColor <> Color.Green Then MsgBox(tlFensavo.Tl(2570), vbExclamation, "Fensavo - eTouch") : Exit Sub
                ' Stores the chosen card for SF99 and sets strLast_part_no_selected, which decides
                ' the part number below.
                strSF99_selected_card = r.Item("card_no")
                strLast_part_no_selected = r.Item("part_no")
            End If
        Catch ex As Exception
            MsgBox(tlFensavo.Tl(2570), vbExclamation, "Fensavo - eTouch") : Exit Sub '2570 = "Du måste välja planerad order för att välja alt. artikel!"
        Finally
            ' Finally runs even after Exit Sub and leaves the back button enabled on every path.
            back_to_main_tab.Enabled = False
            back_to_main_tab.Enabled = True
        End Try
        ' Same part-number choice as the product question menu: last selected part, else first
        ' running order, else "".
        If strLast_part_no_selected = "" Then
            dsRunning_orders = objws.fensavo_get_running_orders_on_machine(StrCompany_id, StrCompany_key, strMachine_id)
            If dsRunning_orders.IsInitialized And dsRunning_orders.Tables(0).Rows.Count > 0 Then
                strPart_no = dsRunning_orders.Tables(0).Rows(0).Item("part_no")
            End If
        Else
            strPart_no = strLast_part_no_selected
        End If
        frmArticleQuery = New frmArticleQuery(strMachine_id, StrCompany_id, StrCompany_key, strPart_no, strLanguage, "eTouch", "")
        frmArticleQuery.ShowDialog()
        frmArticleQuery.Dispose()

    End Sub
#End Region

End Class
