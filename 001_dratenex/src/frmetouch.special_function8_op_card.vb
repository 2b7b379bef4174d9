' Handles several operator-panel workflows of the main touch form: machine counters read over
' Modbus, trace-file batch switching, and printing of operation cards and labels. Two
' timer/BackgroundWorker pairs drive the polling. The special-function-8 pair reads three 32-bit
' counters from an Advantech ADAM device, and its completion handler turns them into today's
' figures and opens the pallet tab when the pallet counter rises. The batch pair moves a trace
' file to a central folder under a batch number fetched from the web service, then reloads the
' running orders. Shared form fields carry state between handlers, such as the running-order
' arrays, the selected order indexes and the special-function status strings.
Imports Newtonsoft.Json
Imports System.IO
Imports OpcLabs.EasyOpc.DataAccess
Imports OpcLabs.EasyOpc.DataAccess.OperationModel
Imports Advantech.Adam
Imports System.Web.Services.Protocols
Imports System.Web.Script.Services
Imports System.Web.Services
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports DevExpress.XtraPdfViewer.Forms
Imports dratenex.dorvario
Imports System.DateTime
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Localization
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.Repository
Imports System.Media
Imports DevExpress.DXperience.Representation
Imports Google.Apis.Storage.v1
Imports System.Data.SqlClient
Imports MQTTnet
Imports MQTTnet.Client
Imports MQTTnet.Protocol
Imports MQTTnet.Server
Imports System.Security.Cryptography
Imports System.Xml.Serialization
Imports DevExpress.XtraCharts

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Marks special function 7 as done and refreshes the order and card-total data before
    ''' resetting the card numbers to "1". This way the next green/red card and pallet flag all
    ''' start from 1.
    ''' </summary>
    Private Sub btnSF7_ready_Click(sender As Object, e As EventArgs) Handles btnSF7_ready.Click
        bolSF7 = False
        update_planned_and_running_orders()
        update_card_total()
        strGreen_card_no = "1"
        strRed_card_no = "1"
        intPallet_flag = 1   'perform pallet sf will start with pallet 1
        Try
            ' Shows the first running order's planned setup time to two decimals. With SF57 active
            ' the value is scaled by 60, so 1.5 becomes 90. A missing or non-numeric value only
            ' gets logged, and the tab is still hidden afterwards.
            lblEnter_first_p_plan_setup.Text = Math.Round(CDbl(r_planned_setup_time(1)), 2)
            If (special_function57_status = "active") Then
                lblEnter_first_p_plan_setup.Text = Math.Round(CDbl(r_planned_setup_time(1)) * 60, 2)
            End If

        Catch ex As Exception
            logg("Errors occurred in btnSF7_ready_click, message : " + ex.Message)
        End Try
        show_tab(False)

    End Sub

    ''' <summary>
    ''' Polls the ADAM counters while SF8 is active. A run is started only when the worker is idle,
    ''' so a slow Modbus read is never overlapped.
    ''' </summary>
    Private Sub tmrSpecial_function8_Tick(sender As Object, e As EventArgs) Handles tmrSpecial_function8.Tick
        'Used for the purpose of updating pieces being in the positioner area
        If bolApp_started Then
            If special_function8_status = "active" Then
                tmrSpecial_function8.Enabled = False
                If bgwSpecial_function8.IsBusy = False Then
                    bgwSpecial_function8.RunWorkerAsync()
                End If
            End If
            ' The timer is re-enabled in the same tick, so polling goes on whether or not a new
            ' worker run was started.
            tmrSpecial_function8.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs on a worker thread and only fills the shared dblFull_D*_count fields. All UI updates
    ''' based on them happen in RunWorkerCompleted on the UI thread.
    ''' </summary>
    Private Sub bgwSpecial_function8_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwSpecial_function8.DoWork
        logg("***Special_function8_DoWork, doWork, start")
        read_adam_TCP()
        logg("bgwSpecial_function8_DoWork, doWork, stop")
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after each ADAM read. It updates the today and stop-today labels and
    ''' switches to the pallet tab when the D2 (pallet) counter has risen since the last run.
    ''' </summary>
    Private Sub bgwSpecial_function8_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwSpecial_function8.RunWorkerCompleted
        Try
            Dim dblCycles_today As Double
            Dim dblCurrent_prod_qty As Double

            'Hämta det faktiska värdet
            dblCurrent_prod_qty = dblGood_qty
            Try
                lbl_prod_qty_order.Text = SF58_format(lbl_prod_qty_order.Text, False)
            Catch ex As Exception
                logg("Errors occurred in bgwSpecial_function8.RunWorkerCompleted, trying to update lbl_prod_qty_order.text using SF58_format. Message : " + ex.Message)
            End Try
            'Read values from pallet, cycles and pieces made current shift
            If dblFull_D2_count_prev = 0 Then
                dblFull_D2_count_prev = dblFull_D2_count
            End If

            'Calculates qty today
            dblCycles_today = (dblFull_D0_count - dblFull_D0_count_prev) * dblCycle_recalc_factor

            ' Today's quantity is shown only when SF11 is off and order data is loaded.
            If special_function11_status <> "active" And IsNothing(r_porder) = False Then
                p_today.Text = Math.Round(dblCycles_today, 0)

            End If

            If IsNothing(r_planqty) = False Then
                ' Remaining quantity is planned minus good minus today's cycles. For example 1000
                ' - 300 - 400 gives 300.
                lbl_stop_today.Text = Math.Round(r_planqty(1) - dblCurrent_prod_qty - dblCycles_today, 0)
            Else
                lbl_stop_today.Text = "-"
            End If

            ' Any rise in D2 counts as one completed pallet event. The baseline is moved up first
            ' so the same count does not trigger again on the next poll.
            If dblFull_D2_count > dblFull_D2_count_prev Then

                logg("bgwSpecial_function8_RunWorkerCompleted : dblFull_D2_count was : " + dblFull_D2_count.ToString + ", dblFull_D2_count_prev was : " + dblFull_D2_count_prev.ToString)
                dblFull_D2_count_prev = dblFull_D2_count

                ' Switches the form into pallet mode and clears the other mode flags so only the
                ' pallet workflow is active. The control timer is restarted to reset its interval.
                bolPallet = True
                bolScrap_history = False
                bolHistory = False
                bolReg_scrap_manuell = False
                bolEnter_scrap = False
                bolEnter_good = False
                back_to_main_tab.Enabled = False
                tmrControl.Enabled = False
                tmrControl.Enabled = True
                bolStopreason_by_group_show = False
                logg("bgwSpecial_function8_RunWorkerCompleted : IsNothing(r_card_no) = " + IsNothing(r_cardno).ToString)
                If IsNothing(r_cardno) = False Then
                    ' Pallet handling always uses the first running order here.
                    intPallet_no = 1
                    If intPallet_no > 0 Then
                        logg("bgwSpecial_function8_RunWorkerCompleted : Before load_pallet_flag")
                        load_pallet_flag()
                        logg("bgwSpecial_function8_RunWorkerCompleted : After load_pallet_flag")
                        btnPallet_flag_print.Enabled = True
                        logg("bgwSpecial_function8_RunWorkerCompleted : Before switching tabpage")
                        tabeTouch.SelectTab(tabpPallet)
                        logg("bgwSpecial_function8_RunWorkerCompleted : After switching tabpage")
                        txtPallet_flag_scrap_qty.Focus()
                        StrEmployee = ""
                    End If
                End If
                ' Overview refresh stays off while the pallet tab is shown.
                tmrUpdate_overview.Enabled = False
                logg("bgwSpecial_function8_RunWorkerCompleted : Leaving after switching to tabpPallet")
            End If

        Catch ex As Exception
            logg("Errors occurred in bgwSpecial_function8.RunWorkerCompleted, message : " + ex.Message)
        Finally
            ' Returning to the main tab is re-enabled whether or not the update above failed.
            back_to_main_tab.Enabled = True
        End Try

    End Sub

    ''' <summary>
    ''' Sets up SF8. It opens the ADAM socket and labels the two group boxes, then starts the
    ''' polling timer. It has to run before the first tick, because read_adam_TCP uses the adamTCP
    ''' created here.
    ''' </summary>
    Private Sub special_function8()
        'Use for special functions - may need to be adjusted according to the specific needs of this function
        adamTCP = New AdamSocket
        ' Sets three socket timeouts of 1000 each, so a dead device fails the call instead of
        ' hanging the worker.
        adamTCP.SetTimeout(1000, 1000, 1000)
        adamTCP.Connect(strMachine_ip_address, System.Net.Sockets.ProtocolType.Tcp, intAdam_port)

        gpbOrder_number_today.Text = tlFensavo.Tl(1264)
        gpbOrder_stop_today.Text = tlFensavo.Tl(83)

        tmrSpecial_function8.Enabled = True
    End Sub

    ''' <summary>
    ''' Reads intAdam_length holding registers from intAdam_start. Each counter is built from two
    ''' 16-bit registers, low word first.
    ''' </summary>
    Private Sub read_adam_TCP()
        'Use for special functions - may need to be adjusted according to the specific needs of this function,
        '20180216, works for one running order only 
        Dim intData() As Integer
        Try
            If adamTCP.Modbus().ReadHoldingRegs(intAdam_start, intAdam_length, intData) Then
                ' Numerically this is low + high * 65536. For example, registers 10 and 2 give 10
                ' + 131072 = 131082. This relies on VB's late conversion of the strings, and the
                ' same pattern repeats for D1 and D2.
                dblFull_D0_count = CDbl(intData(0).ToString + intData(1).ToString * 65536)
                dblFull_D1_count = CDbl(intData(2).ToString + intData(3).ToString * 65536)
                dblFull_D2_count = CDbl(intData(4).ToString + intData(5).ToString * 65536)
            Else
                ' On a failed read the counters keep their last values, and the socket is
                ' reconnected so the next tick can try again.
                logg("Specialfunction8, adamTCP.Modbus().ReadHoldingRegs(intAdam_start, intAdam_length, intData) = False")

                adamTCP.Disconnect()
                adamTCP.Connect(strMachine_ip_address, System.Net.Sockets.ProtocolType.Tcp, intAdam_port)
            End If


        Catch ex As Exception
            logg("Error, frmetouch - read_adam_TCP(), message : " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Starts the batch check. The timer is switched off here and only switched back on in
    ''' bgwBatch_RunWorkerCompleted, so at most one batch run is pending at a time.
    ''' </summary>
    Private Sub tmrBatch_Tick(sender As Object, e As EventArgs) Handles tmrBatch.Tick
        If bolApp_started = True Then
            tmrBatch.Enabled = False
            If bgwBatch.IsBusy = False Then
                bgwBatch.RunWorkerAsync()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on a worker thread. If the machine's trace folder holds a file, it gets a new batch
    ''' number from the web service and attaches that number to the running order. The file is then
    ''' moved to the central trace folder under that number.
    ''' </summary>
    Private Sub bgwBatch_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwBatch.DoWork
        'Switch batch no        
        Dim bolFound As Boolean
        Dim d1 As Boolean
        Dim strBatch_file As String = ""
        Dim bolSame_batch_no As Boolean
        Dim strTrace_path As String
        Dim strFileExt As String = ""
        Dim strBatch_no As String = ""
        Dim dsCheck_batch_counter As DataSet
        If bolbgwLogging Then logg("***bgwBatch_DoWork, doWork, start")
        ' Only acts when a running order exists, and always works on running order 1.
        If IsNothing(r_cardno) = False Then
            selected_running = 1
            ' all updating should be done , if bolselected_running = 1...
            ' because it is not possible to start order without selecting it, only possible to stop it again...

            strTrace_path = strMachine_trace_folder & "\"
            If Directory.Exists(strTrace_path) Then
                ' Only the first file listed is considered. A name ending in "db" is replaced by
                ' "nofile", so that run ends at the File.Exists check and no batch is created.
                For Each f As String In Directory.GetFiles(strTrace_path)
                    strBatch_file = f
                    If Mid(strBatch_file, Len(strBatch_file) - 1, 2) = "db" Then
                        strBatch_file = "nofile"
                    End If
                    logg("found file in trace: " + strBatch_file)
                    Exit For
                Next
            End If

            bolFound = File.Exists(strBatch_file)

            d1 = Directory.Exists(strCentral_trace_folder)

            ' Both the trace file and the central folder must exist. Otherwise nothing changes,
            ' and bolBatch_updated stays False so the completion handler skips the reload.
            If bolFound = True And d1 = True Then
                bolBatch_updated = True
                ' If the running order already has a batch number, the order is restarted with the
                ' new one. Otherwise the number is just written onto the work order.
                If CStr(r_batch_no(1)) <> "" Then
                    bolSame_batch_no = True
                Else
                    bolSame_batch_no = False
                End If

                If BolProxy = True Then objws = webservicelocal_proxy()
                Try
                    dsCheck_batch_counter = objws.fensavo_update_batch_counter_26A(StrCompany_id, StrCompany_key)
                    logg("hämtar nytt batchnr")
                Catch
                    logg("failed getting batch no")
                    Return

                End Try

                'get unique batch number from webservice values
                If dsCheck_batch_counter IsNot Nothing Then

                    ' If the service returns no row, intBatch_counter keeps its previous value and
                    ' that value is reused as the batch number.
                    If dsCheck_batch_counter.Tables("object_company").Rows.Count > 0 Then
                        intBatch_counter = CInt(dsCheck_batch_counter.Tables("object_company").Rows(0).Item("batch_counter"))
                        logg("ny batch counter" + CStr(intBatch_counter))
                    End If

                End If


                'Convert to text instead of the integer
                strBatch_no = intBatch_counter.ToString

                'Find the order for this card and update the last_batch_no
                If bolSame_batch_no = True Then
                    'Stop and start order again
                    logg("Batchnr på order som körs finns, starta om ordern med nytt batchnr")
                    restart_order(strBatch_no, r_batch_qty(1), r_batch_supplier(1), 1)
                Else
                    If BolProxy = True Then objws = webservicelocal_proxy()
                    objws.fensavo_update_work_order_batch_no(StrCompany_id, StrCompany_key, strMachine_id, r_cardno(1), strBatch_no)
                End If

                Try
                    ' Keeps the last three characters of the path as the extension. For example,
                    ' trace.csv with counter 512 becomes 512.csv in the central folder.
                    strFileExt = Microsoft.VisualBasic.Right(strBatch_file, 3)
                    System.IO.File.Move(strBatch_file, strCentral_trace_folder + "\" + intBatch_counter.ToString + "." + strFileExt)
                    System.IO.File.Delete(strBatch_file)
                Catch
                    logg("failed moving batchfile " + strBatch_file + " " + strCentral_trace_folder)

                End Try

            End If
        End If


        If bolbgwLogging Then logg("***bgwBatch_DoWork, doWork, done")
    End Sub

    ''' <summary>
    ''' Runs on the UI thread. After a successful batch switch it rebuilds the running-order and
    ''' card-total screens in this order, then tells the operator the new batch number.
    ''' </summary>
    Private Sub bgwBatch_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwBatch.RunWorkerCompleted
        Dim i As Integer
        Try

            If bolBatch_updated = True Then
                'reload running orders
                i = 0
                read_running_orders(i)
                empty_running_orders_list_screen()
                fill_running_order_screen()
                empty_card_total_screen()
                load_card_total(Nothing)
                fill_card_total()
                back_to_main_tab.Enabled = False
                lblInformation.Text = tlFensavo.Tl(708) + " " + tlFensavo.Tl(944) + " " + intBatch_counter.ToString + " " + tlFensavo.Tl(1265) + " " + r_porder(1) '"Order" was created and started with orderno: 
                ' The message goes to the information tab when a warning may be shown over the
                ' current tab. Otherwise it appears in a message box.
                If show_warning_if_allowed(tabeTouch.SelectedTab) Then
                    tabeTouch.SelectTab(tabpInformation)
                Else
                    MsgBox(tlFensavo.Tl(708) + " " + tlFensavo.Tl(944) + " " + intBatch_counter.ToString + " " + tlFensavo.Tl(1265) + " " + r_porder(1), MsgBoxStyle.Information, "Fensavo eTouch")
                End If

                ' Clears the flag so the next tick starts from a clean state.
                bolBatch_updated = False
            End If
        Catch ex As Exception

        Finally
            ' Restarting the batch timer here, in Finally, keeps batch polling alive even if the
            ' reload throws.
            tmrBatch.Enabled = True
            back_to_main_tab.Enabled = True
        End Try
    End Sub

    Private Sub btnInformation_ok_Click(sender As Object, e As EventArgs) Handles btnInformation_ok.Click
        'Hide tab, after the create order and start production
        show_tab(False)

    End Sub

    ''' <summary>
    ''' Opens the My Day dialog modally for this machine. Return to the main tab is blocked until
    ''' the dialog closes.
    ''' </summary>
    Private Sub my_day_menu_Click(sender As Object, e As EventArgs) Handles my_day_menu.Click
        Dim frmMy_day As New frmMy_day
        back_to_main_tab.Enabled = False
        frmMy_day.strMachine_id = strMachine_id
        frmMy_day.strMachine_description = strMachine_description
        frmMy_day.bolStopreason_by_group = bolStopreason_by_group

        frmMy_day.ShowDialog()
        frmMy_day.Dispose()
        back_to_main_tab.Enabled = True
    End Sub

    ''' <summary>
    ''' Prepares the print tab for operation cards. It picks the card and part number from the
    ''' selected running order, or else from the selected planned order, and warns when neither is
    ''' selected.
    ''' </summary>
    Private Sub print_menu_operation_card_Click(sender As Object, e As EventArgs) Handles print_menu_operation_card.Click
        Dim tabActivated As Boolean = False
        Dim r As Integer

        bolPallet = False
        bolEnter_scrap = False
        bolScrap_history = False
        bolHistory = False
        bolStopreason_by_group_show = False
        back_to_main_tab.Enabled = False
        back_to_main_tab.Enabled = True
        tmrControl.Enabled = False
        tmrControl.Enabled = True

        btnOp_card_print.Visible = True
        btnOp_card_print_all.Visible = True
        btnGreen_card_print.Visible = False
        btnRed_card_print.Visible = False
        btnChange_printer_tab_green.Visible = False
        btnChange_printer_tab_red.Visible = False
        ' Running orders take priority over planned orders. Without multi-order support, the first
        ' running order is always used.
        If selected_running > 0 Then

            'a statement here, if multi_order = false
            If bolMulti_orders = False Then
                selected_running = 1
            End If

            If selected_running = 1 Then
                strDocument_card_no = r_cardno(1)
                strDocument_part_no = r_part_no(1)
            End If
            If selected_running = 2 Then
                strDocument_card_no = r_cardno(2)
                strDocument_part_no = r_part_no(2)
            End If
            ' An explicit running-order choice overrides the selected_running choice made above.
            If bolChoose_running_orders = True Then
                strDocument_card_no = r_cardno(intChoose_running_orders)
                strDocument_part_no = r_part_no(intChoose_running_orders)
            End If
            tabActivated = True
        ElseIf selected_planned > 0 Then

            ' Maps the on-screen planned slot (1 to 5) to an array index. For example, slot 3 with
            ' first_planned_order 7 gives index 9. Any other slot value leaves r at 0.
            Select Case selected_planned
                Case 1
                    r = first_planned_order
                Case 2
                    r = first_planned_order + 1
                Case 3
                    r = first_planned_order + 2
                Case 4
                    r = first_planned_order + 3
                Case 5
                    r = first_planned_order + 4
            End Select
            strDocument_card_no = p_cardno(r)
            strDocument_part_no = p_part_no(r)
            tabActivated = True

        Else
            MsgBox(tlFensavo.Tl(1234) + "!", MsgBoxStyle.Exclamation, "fensavo_eTouch")

        End If
        If tabActivated = True Then
            tabeTouch.SelectTab(tabpPrint)
        End If
        tmrUpdate_overview.Enabled = False

    End Sub

    ''' <summary>
    ''' Sends an operation-card print command. SF208 uses its own analysis-XML command through
    ''' fensavo_save_print_command. Otherwise the command is built here and passed to print_op_card.
    ''' </summary>
    Private Sub btnOp_card_print_Click(sender As Object, e As EventArgs) Handles btnOp_card_print.Click
        Dim cmdString As String
        Dim bolprint_op_card As Boolean = False

        Try
            If special_function208_status = "active" Then
                Try
                    generate_report_op_card_analysis_xml(strLast_wo_selected, strLast_op_selected)
                    ' With SF208 the command goes straight to fensavo_save_print_command. An empty
                    ' document_printer falls back to the pallet flag printer.
                    cmdString = "print_op_card_sf208;" + strLast_wo_selected + ";" + strLast_op_selected + ";" & IIf(document_printer = "", strPallet_flag_printer, document_printer) & ";"
                    bolprint_op_card = objws.fensavo_save_print_command(StrCompany_id, StrCompany_key, cmdString, Now(), "", "sf208")
                Catch ex As Exception
                    logg("Errors occurred in btnOp_card_print, print_op_card_5087 message : " + ex.Message)
                End Try
            Else
                If special_function304_status = "active" Then
                    ' SF304 sends a printer number looked up from the pallet flag printer name
                    ' instead of a printer name.
                    cmdString = "OPERATION_CARD_SF304" + ";" + strMachine_id + ";" + strDocument_card_no + ";" + get_printer_no_from_printer_name(get_safe_string(strPallet_flag_printer)).ToString + ";"

                Else
                    ' An empty op-card printer setting falls back to the pallet flag printer.
                    cmdString = "print_op_card;" + strMachine_id + ";" + strDocument_card_no + ";" & IIf(strOp_card_printer = "", strPallet_flag_printer, strOp_card_printer) & ";"
                End If
                bolprint_op_card = print_op_card(strDocument_card_no, cmdString, strMachine_id, strFirst_signed_in_employee, strLast_part_no_selected, strLast_op_selected, strLast_wo_selected)

            End If


            If bolprint_op_card = False Then
                MsgBox(tlFensavo.Tl(1071) + "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(629))
            Else
                'OK
                If bolSF168 = False Then
                    Dim my_frmThree_second_message As New frmThree_second_message
                    my_frmThree_second_message.StartPosition = FormStartPosition.CenterScreen
                    my_frmThree_second_message.text_align = "middlecenter"

                    my_frmThree_second_message.message = tlFensavo.Tl(1829)
                    my_frmThree_second_message.lblMessage.Font = New Font(my_frmThree_second_message.lblMessage.Font.FontFamily, 20)
                    my_frmThree_second_message.header = ""

                    my_frmThree_second_message.Show()
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in btnOp_card_print, message : " + ex.Message)
        End Try
        bolSF168 = False
    End Sub

    ''' <summary>
    ''' Stores a print command through the web service and returns whether it was accepted. Any
    ''' exception returns False, so the caller shows the print-failed message.
    ''' </summary>
    Private Function print_op_card(ByVal card_no As String, Optional cmdString As String = "", Optional machine_id As String = "", Optional employee As String = "", Optional part_no As String = "", Optional op_number As Integer = 0, Optional wo As String = "") As Boolean
        Dim cmdSub As String
        Dim bolReturn As Boolean = False
        Dim print_function As String
        Try
            logg("print_op_card : Entered")
            ' An empty cmdString gets the default command using the pallet flag printer.
            If (cmdString = "") Then
                cmdSub = "print_op_card;" + strMachine_id + ";" + card_no + ";" + strPallet_flag_printer + ";"
            Else
                cmdSub = cmdString
            End If
            ' The print function name follows SF304, matching the command prefixes built in
            ' btnOp_card_print_Click.
            If "active" = special_function304_status Then

                print_function = "OPERATION_CARD_SF304"
            Else
                print_function = "OP_CARD"
            End If
            bolReturn = objws.fensavo_save_print_command_20_0_27(StrCompany_id, StrCompany_key, cmdSub, Now(), wo, print_function, card_no, machine_id, employee, part_no, op_number)
            logg("print_op_card : Exited")
        Catch ex As Exception
            logg("Errors occurred in print_green_card, message : " + ex.Message)
            bolReturn = False
        End Try
        Return bolReturn
    End Function

    ''' <summary>
    ''' Has two roles. In prepare mode it opens the first-piece tab unless SF292 blocks it.
    ''' Otherwise, when a forced stop is enabled, it asks the service to cancel that stop.
    ''' </summary>
    Public Sub btnOrder_function_Click(sender As Object, e As EventArgs) Handles btnOrder_function.Click

        'need to go through the sf292 part here
        If strPrepare_status = "on" Then
            ' Runs the first-piece tick directly so its info is current before SF292 is evaluated.
            tmr_first_piece_info_Tick(Nothing, Nothing)

            If special_function292_status = "active" Then
                sf292_prevents_first_piece(False)
            End If
            If objSF292_state.SF292_value = False Then
                tabeTouch.SelectTab(tabpFirst_piece)
            Else
                show_three_second_message(tlFensavo.Tl(7125), Me.ParentForm)
            End If
        Else
            If strForce_stop_enabled = "yes" Then

                If BolProxy = True Then objws = webservicelocal_proxy()

                Dim root As New FensavoJsonSendData(FensavoJsonFunctions.Functions.cancel_forced_stop)
                root.AddValue("machine_id", strMachine_id)
                Dim rdata As FensavoReturnData = root.Execute()
                ' A call_code of 0 means the cancel succeeded. A message mentioning SF292 gets its
                ' own critical text, and every other failure gets a general one.
                If rdata.call_code = 0 Then
                    'nothing, just changing the order function back to ON for others
                ElseIf rdata.call_message.Contains("SF292") Then
                    MsgBox(tlFensavo.Tl(6245), MsgBoxStyle.Critical, StrApp)

                Else
                    MsgBox(tlFensavo.Tl(6246), MsgBoxStyle.Information, StrApp)
                End If
                bolShowbtnOrder_function = False
            End If
        End If


    End Sub

    ''' <summary>
    ''' Shows a non-modal message form with large text. delay is set to 5000 and flashing follows
    ''' the argument. Failures are only logged.
    ''' </summary>
    Private Sub big_warning(strText As String, Optional bolFlash As Boolean = False)
        'Display 3 second message to the operator

        Dim my_frmThree_second_message As New frmThree_second_message
        Try
            my_frmThree_second_message.message = strText
            my_frmThree_second_message.lblMessage.Font = New Font(my_frmThree_second_message.lblMessage.Font.FontFamily, 20)
            my_frmThree_second_message.header = ""
            my_frmThree_second_message.StartPosition = FormStartPosition.CenterScreen
            my_frmThree_second_message.delay = 5000
            my_frmThree_second_message.flash = bolFlash
            my_frmThree_second_message.Show()
        Catch ex As Exception
            logg("Errors occurred in frmeTouch, big_warning, message : " + ex.Message)
        End Try
    End Sub

    Private Sub txtBatch_batch_no_LostFocus(sender As Object, e As EventArgs) Handles txtBatch_batch_no.LostFocus
    End Sub

    ''' <summary>
    ''' Looks up stock for the typed batch number on every text change, with no Enter needed. A "-"
    ''' is stored as "/", so 12-34 is looked up as 12/34.
    ''' </summary>
    Private Sub txtBatch_batch_no_TextChanged(sender As Object, e As EventArgs) Handles txtBatch_batch_no.TextChanged
        Dim strBatch_no As String
        Dim dblCurrent_stock_qty As Double

        'Used in combination with sf17, after pressing virtual keyboard, no need to press enter
        'Downloads the batch information


        If bolApp_started Then
            'Replace "-" with "/"
            strBatch_no = txtBatch_batch_no.Text
            strBatch_no = Replace(strBatch_no, "-", "/")

            If strBatch_no <> "" Then

                If BolProxy = True Then objws = webservicelocal_proxy()
                'Use sf17 values
                If special_function17_status = "active" Then
                    ' SF17 selects a different service call for the same good-quantity lookup.
                    dblCurrent_stock_qty = objws.fensavo_get_good_qty_2_6_I(StrCompany_id, StrCompany_key, strBatch_no)
                Else
                    dblCurrent_stock_qty = objws.fensavo_get_good_qty(StrCompany_id, StrCompany_key, strBatch_no)
                End If

                ' With SF157, quantity and supplier are forced to 0 and "-" whatever the stock.
                ' Without it, a zero or negative stock clears both fields.
                If special_function157_status = "active" Then
                    'Current qty sys pick impossible
                    txtBatch_batch_qty.Text = 0
                    txtBatch_batch_supplier.Text = "-"
                ElseIf dblCurrent_stock_qty > 0 Then
                    txtBatch_batch_qty.Text = dblCurrent_stock_qty.ToString
                    txtBatch_batch_supplier.Text = "T1/T2/T3"
                Else
                    txtBatch_batch_qty.Text = ""
                    txtBatch_batch_supplier.Text = ""
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Opens batch history for this machine as a modal dialog. Return to the main tab is blocked
    ''' meanwhile.
    ''' </summary>
    Private Sub btnBatch_history_Click(sender As Object, e As EventArgs) Handles btnBatch_history.Click
        Dim my_frmHistory As New frmHistory()
        back_to_main_tab.Enabled = False
        my_frmHistory.StrHistory_machine_id = strMachine_id
        my_frmHistory.ShowDialog()
        my_frmHistory.Dispose()
        back_to_main_tab.Enabled = True
    End Sub

    ''' <summary>
    ''' Opens the label dialog for the selected running order's card. "0" marks that no card was
    ''' found and gets a warning.
    ''' </summary>
    Private Sub print_menu_label_Click(sender As Object, e As EventArgs) Handles print_menu_label.Click
        'Standard label
        bolPallet = False
        bolReg_scrap_manuell = False
        bolEnter_good = False
        bolEnter_scrap = False
        bolScrap_history = False
        bolHistory = False
        back_to_main_tab.Enabled = False

        tmrControl.Enabled = False
        bolStopreason_by_group_show = False

        strLabel_card = "0"
        ' Any failure here is swallowed. Finally still re-enables the control timer and the return
        ' to the main tab.
        Try
            If IsNothing(r_cardno) = False Then
                'a statement here, if multi_order = false
                If bolMulti_orders = False Then
                    selected_running = 1
                End If

                If selected_running = 1 Then
                    strLabel_card = r_cardno(1)
                End If

                If selected_running = 2 Then
                    strLabel_card = r_cardno(2)
                End If
                If bolChoose_running_orders = True Then
                    strLabel_card = r_cardno(intChoose_running_orders)
                End If
                If strLabel_card = "0" Then
                    MsgBox(tlFensavo.Tl(1267) + "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(1268))
                End If

                ' The dialog opens only with a valid card and some running order selected.
                If (selected_running > 0 Or intChoose_running_orders > 0) And strLabel_card <> "0" Then
                    Dim my_frmLabel As New frmLabel
                    my_frmLabel.StrCard_no = strLabel_card
                    my_frmLabel.ShowDialog()
                    my_frmLabel.Dispose()
                    tmrControl.Enabled = True
                End If
            End If
        Catch ex As Exception

        Finally
            tmrControl.Enabled = True
            back_to_main_tab.Enabled = True
        End Try

        tmrUpdate_overview.Enabled = False
    End Sub

    ''' <summary>
    ''' Switches the form to the configured friend machine. The menu is disabled during the switch
    ''' so a second tap cannot start another one.
    ''' </summary>
    Private Sub friend_menu_Click(sender As Object, e As EventArgs) Handles friend_menu.Click
        back_to_main_tab.Enabled = False
        Try
            friend_menu.Enabled = False
            ' An empty friend machine id shows a short message instead of switching.
            If strFriend_machine_id <> "" Then
                switch_machine(strFriend_machine_id)
            Else
                show_three_second_message(tlFensavo.Tl(6208), Me)
            End If
        Catch ex As Exception
            logg("Exception occurred in friend_menu_click, message : " + ex.Message)
        Finally
            friend_menu.Enabled = True
            back_to_main_tab.Enabled = True
        End Try
    End Sub
End Class
