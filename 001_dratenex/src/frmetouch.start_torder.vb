' Starts a planned work order from the touch form and runs the follow-up steps once it has
' started. The click handler checks the special-function status flags in a fixed order. Several of
' them send the user to another tab for more input and end the click there: cavities, location,
' meter quantity or melt batch. Otherwise the handler calls start_work_order and then
' after_start_work_order. The selected planned order is always addressed as first_planned_order +
' selected_planned - 1 in the p_* arrays, and the started order is read from the last element of
' the r_* arrays. Option Strict Off allows the implicit conversions used here, such as assigning 0
' to a label's Text.
Option Strict Off
Imports Dorvario.global_constants1
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports System.Web.Script.Serialization
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports System.Threading
Imports Eltevik
Imports System.Diagnostics
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

#Region "order_handling"
    ''' <summary>
    ''' Decides whether the start may go on for the planned order at this index by asking the web
    ''' service for rows tied to its tool. If real rows come back, they are listed and the user
    ''' answers Yes or No. If nothing is found, it returns True without asking. If the call fails,
    ''' the user is asked whether to continue anyway.
    ''' </summary>
    Private Function check_sf363(ByVal planned_order_index As Integer) As Boolean
        Try

            Dim objds As New DataSet
            Dim objFensavoJsonSend As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_tool_by_tool_id)
            Dim objFensavoJsonSendReturn As FensavoReturnData
            objFensavoJsonSend.company_id = modShared.StrCompany_id
            objFensavoJsonSend.company_key = modShared.StrCompany_key
            ' An empty tool id is sent as "-", so the service always receives a value.
            objFensavoJsonSend.AddValue("tool_id", IIf(p_tool_id(planned_order_index) = "", "-", p_tool_id(planned_order_index)))

            objFensavoJsonSendReturn = objFensavoJsonSend.Execute()
            If objFensavoJsonSendReturn.call_code = 0 Then
                objds = objFensavoJsonSendReturn.GetReturnValue()
                ' A reply whose first table is named call_status counts as no matching rows, so
                ' the start goes on without a prompt.
                If ds_is_valid(objds) AndAlso objds.Tables(0).TableName <> "call_status" Then
                    ' The message template has [X] replaced by the tool id and [Y] by a line
                    ' break, followed by a blank line and a tab-separated header.
                    Dim message As String = tlFensavo.Tl(6805).Replace("[X]", p_tool_id(planned_order_index)).Replace("[Y]", vbCrLf) & vbCrLf
                    message += vbCrLf
                    message += tlFensavo.Tl(573) & vbTab & tlFensavo.Tl(6807) & vbCrLf
                    ' Each returned row adds one line to the message: insert_location, a tab, then
                    ' insert_id.
                    For Each dr As DataRow In objds.Tables(0).Rows
                        message = message & dr.Item("insert_location") & vbTab & dr.Item("insert_id") & vbCrLf
                    Next
                    If MsgBox(message, MsgBoxStyle.YesNo + MsgBoxStyle.Question, modStart.StrApp) = MsgBoxResult.Yes Then
                        Return True
                    Else
                        Return False
                    End If
                Else
                    Return True
                End If
            Else
                ' A non-zero call_code means the lookup itself failed, so the user decides whether
                ' to start without the check.
                If MsgBox(tlFensavo.Tl(6806), MsgBoxStyle.YesNo, modStart.StrApp) = MsgBoxResult.Yes Then
                    Return True
                Else
                    Return False
                End If
            End If


        Catch ex As Exception
            logg("Execption in frmEtouch, checkSF362, message : " & ex.Message)
            ' An exception is logged and returns True, so a failure inside this check never blocks
            ' the order start.
            Return True
        End Try

    End Function

    'Klickhantering för Orderstart-knappen
    '
    Private Sub start_torder_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles start_torder.Click
        ' Checks run in a fixed order, and any check that needs more user input ends the handler
        ' early. The Finally block re-enables only start_torder and back_to_main_tab.
        ' clear_selectio is turned back on only on the paths that enable it explicitly.
        Try
            Dim strstatus As String
            Dim z As Integer
            Dim bolGo As Boolean = False

            If special_function363_status = "active" Then
                ' Index example: with first_planned_order = 5 and selected_planned = 2, element 6
                ' of the p_* arrays is checked. This check runs before any button is disabled.
                If Not check_sf363(first_planned_order + selected_planned - 1) Then
                    Exit Sub
                End If
            End If

            ' Locations are loaded here, ahead of the intLocations test further down in this
            ' handler.
            load_locations()

            If special_function14_status = "active" Then
                tmrBarCode.Enabled = True
            End If

            ' Disabling these buttons stops a second start or a tab change while the start is
            ' being processed.
            start_torder.Enabled = False

            back_to_main_tab.Enabled = False

            clear_selectio.Enabled = False

            strstatus = "OK"

            ' The selected index is kept in z because later steps can change selected_planned.
            z = selected_planned

            bolSF7 = False
            selected_planned = z

            ' With SF111, only the first entry in the planned list (z = 1) may be started. Any
            ' other choice shows a warning and ends the click.
            If special_function111_status = "active" And Not z = 1 Then 'Kolla så att det är första operationen i sviten som startas
                MsgBox(tlFensavo.Tl(2635), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                start_torder.Enabled = True
                Exit Sub
            End If

            If special_function112_status = "active" Then
                If Not IsNothing(r_porder) Then
                    ' Stopping the running order can move first_planned_order and
                    ' selected_planned. Both are saved and put back, so the start still targets
                    ' the entry the user picked.
                    Dim intTemp As Integer = first_planned_order
                    set_running_order_Click(r_partno_1, Nothing)
                    stop_torder_Click(Nothing, Nothing)
                    first_planned_order = intTemp
                    selected_planned = z
                End If
            End If

            ' z = 0 means nothing is selected. The status is set to "error" and nothing else
            ' happens; Finally re-enables the buttons.
            If z = 0 Then
                MsgBox("Du måste välja order att starta!")
                strstatus = "error"

            Else
                ' With cavity control on and SF39 off, the planned cavity count is pre-filled, the
                ' cavities tab is shown, and this click ends there.
                If bolCavity_control And Not special_function39_status = "active" Then
                    txtCavities.Text = ""
                    txtCavities.Text = get_planned_cavities()
                    tabeTouch.SelectTab(tabpCavities)
                    start_torder.Enabled = True
                    Exit Sub
                Else 'Om SF39 är aktiv...
                    If bolCavity_control And special_function39_status = "active" Then

                        'Om SF39 är aktiv så kolla upp vilket verktygsid som är inlagt på planerad order.
                        Dim strTool_id_from_planned_order As String 'Strängen med verktygsid från planerad order
                        If special_function39_status = "active" And selected_planned > 0 Then
                            ' When bolProxy is set, objws is fetched again before web service
                            ' calls, here and in the other methods of this class.
                            If bolProxy Then
                                objws = webservicelocal_proxy()
                            End If
                            'Nu hämtar vi in vad som är registrerat som verktygsID på den planerade ordern!
                            strTool_id_from_planned_order = objws.fensavo_get_tool_id_planned_work_order(StrCompany_id, StrCompany_key, p_cardno(first_planned_order + selected_planned - 1))
                            'Kollar om "-" anges som ID.
                            strTool_id_from_planned_order = Trim(strTool_id_from_planned_order)
                            ' A stored "-" means no tool id, so it is cleared to force the prompt
                            ' below.
                            If strTool_id_from_planned_order = "-" Then
                                strTool_id_from_planned_order = ""
                            End If

                            'Om planerad order saknar verktygsID maste vi få det via INDATA -> inputbox
                            If strTool_id_from_planned_order = "" Then

                                '#### VERKTYGSID_START ####

                                Dim bolVERKTYGSID_DO_STOP As Boolean 'Loopstopp från inputsboxen
                                bolVERKTYGSID_DO_STOP = False 'Initiering så att vi ska fortsätta i loopen.
                                ' The prompt repeats until the service verifies the entered tool
                                ' id. Empty input cancels the start and sets strPrepare_status to
                                ' "off". A non-empty invalid id shows a message and prompts again.
                                Do Until bolVERKTYGSID_DO_STOP

                                    'Användaren anger verktygsID. Sparar värdet i strTool_id_from_planned_order!
                                    'SHOW_INPUT_FORM Start
                                    Dim frmKeyboard1 As New frmKeyboard()
                                    frmKeyboard1.show_input_form(strTool_id_from_planned_order, _
                                        "tabpInput_long_text", _
                                        tlFensavo, _
                                        Nothing, Nothing, 50, _
                                        tlFensavo.Tl(1519), _
                                        tlFensavo.Tl(1519), _
                                        0, 0, Nothing)

                                    If objws.fensavo_verify_tool_id(StrCompany_id, StrCompany_key, strTool_id_from_planned_order, strErp_connection_type) Then

                                        bolVERKTYGSID_DO_STOP = True

                                    End If

                                    ' This test comes after verification, so empty input cancels
                                    ' the start even if the service accepted it.
                                    If Trim(strTool_id_from_planned_order) = "" Then
                                        MsgBox("VerktygsID har ej angivits, orderstart avbryts.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Fensavo - eTouch")
                                        strPrepare_status = "off"
                                        start_torder.Enabled = True
                                        Exit Sub
                                    End If

                                    If Len(Trim(strTool_id_from_planned_order)) > 0 And Not bolVERKTYGSID_DO_STOP Then
                                        MsgBox("Ej giltigt verktygsID [" & strTool_id_from_planned_order & "] har angivits, försök igen.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Fensavo - eTouch")
                                    End If

                                Loop

                                '#### VERKTYGSID_END ####

                            End If

                            ' A cavity count of 0 means the tool is not set up in the system. The
                            ' user then enters cavities manually on the cavities tab, pre-filled
                            ' with the count stored on the planned order.
                            Dim intCavities As Integer = objws.fensavo_get_tool_cavities_2(StrCompany_id, StrCompany_key, strTool_id_from_planned_order, strErp_connection_type) 'Vi hämtar antal hålrum för det registrerade verktyget.
                            If intCavities = 0 Then
                                txtCavities.Text = get_planned_cavities_planned_order(p_cardno(first_planned_order + selected_planned - 1)) 'Retunerar antal hålrum från planerad order
                                tabeTouch.SelectTab(tabpCavities)
                                start_torder.Enabled = True
                                MsgBox("Planerad order har ett verktyg som ej finns upplagt i Fensavo." & vbNewLine & "Ange antal insatser manuellt.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, modStart.StrApp)
                                Exit Sub 'Användaren anger antal hålrum manuellt
                            End If
                        End If
                    Else 'Om SF39 INTE är aktiv skall vi "pricka" automatiskt för verktyg inloggat med "Hantera verktyg"
                        ' bolGo is set True on every path that reaches the SF6 check. It can
                        ' become False only in the SF10 melt-batch step, so at the final start
                        ' test False means the melt batch was not confirmed.
                        bolGo = True
                    End If

                    'Orderstart loggik gällande att vald operation kräver sluttidsregistrering.
                    If bolStart_order_stop_reason Then
                        'Kollar om bolStart_order_stop_reason = TRUE 
                        If strCurrent_stop_reason = "-" And m_status = "S" And Not intShift = 0 And Not intShift = 999 Then     ' "Y" = StoppKod, "S" = Orderstart.
                            MsgBox(tlFensavo.Tl(1016), MsgBoxStyle.Exclamation, tlFensavo.Tl(611) & " " & tlFensavo.Tl(24))
                            stop_reason_menu.PerformClick()
                            start_torder.Enabled = True

                            Exit Sub
                        End If
                    Else
                        bolGo = True
                    End If

                    ' With two or more locations, the user must choose one on the location tab.
                    ' The label shows the porder of the selected planned entry.
                    If intLocations >= 2 Then
                        enable_locations()
                        lblStart_order_location.Text = tlFensavo.Tl(1017) & " : " & p_porder(first_planned_order + selected_planned - 1) 'Plats:
                        tabeTouch.SelectTab(tabpStart_order_location)
                        start_torder.Enabled = True
                        Exit Sub
                    Else
                        bolGo = True
                    End If

                    ' The SF6 path takes a meter quantity from the planned order. A value of 0
                    ' sends the user to the SF6 entry tab. A non-zero value starts the order with
                    ' that quantity, and the handler ends without reaching the SF9, SF10 or bolGo
                    ' steps.
                    If special_function6_status = "active" Then
                        Dim dblSF6_meter As Double = 0
                        ' strstatus is cleared before start_work_order, and its value is read
                        ' after the call to choose what happens next.
                        strstatus = ""
                        If bolProxy Then
                            objws = webservicelocal_proxy()
                        End If
                        dblSF6_meter = objws.fensavo_get_unit_qty_planned_order(StrCompany_id, StrCompany_key, p_cardno(first_planned_order + selected_planned - 1))
                        If dblSF6_meter = 0 Then
                            txtSF6_meter.Text = ""
                            tabeTouch.SelectTab(tabpSF6)
                            txtSF6_meter.Focus()
                            Exit Sub
                        Else
                            If special_function194_status = "active" Then
                                check_SF194_warning(first_planned_order + selected_planned - 1)
                            End If
                            start_work_order(strstatus, 0, True, dblSF6_meter)
                            ' On CANCELLED, the cavity save button is re-enabled and
                            ' show_tab(False) is called before returning.
                            If strstatus = "CANCELLED" Then
                                If Not btnCavities_save.Enabled Then
                                    btnCavities_save.Enabled = True
                                End If
                                show_tab(False)
                                Exit Sub
                            Else
                                ' Only the first five characters are compared, so any status
                                ' beginning with "error" skips the follow-up steps.
                                If Not Mid(strstatus, 1, 5) = "error" Then
                                    If after_start_work_order() Then
                                        clear_selectio.Enabled = True
                                        tabeTouch.SelectTab(tabpOrder)
                                    End If
                                End If
                            End If

                            start_torder.Enabled = True
                            clear_selectio.Enabled = True

                            Exit Sub
                        End If ' If dblSF6_meter = 0 Then    
                    End If

                    ' With SF9 active, the order is not started from this handler; it returns with
                    ' the start button enabled.
                    If special_function9_status = "active" Then 'Visa inmatningsfält för återstående material när ordern startas/inte startas
                        start_torder.Enabled = True
                        Exit Sub

                    Else
                        If special_function10_status = "active" Then
                            strMelt_batch_no = ""
                            ' The melt batch dialog receives the palett type of the chosen entry.
                            ' Its bolMeltbatch result decides whether the order is started.
                            Dim meltF As New frmMelt_batch With {.StrPalett_type_raw = p_palett_type_raw(first_planned_order + z - 1)}
                            meltF.ShowDialog()
                            meltF.Dispose()
                            If meltF.bolMeltbatch Then
                                bolGo = True
                            Else
                                bolGo = False
                            End If
                        End If
                    End If


                    If bolGo Then
                        '« Start Order, Start Order, Start Order »

                        If special_function194_status = "active" Then
                            check_SF194_warning(first_planned_order + z - 1)
                        End If
                        ' Without SF6, the order is started with quantity 1, whereas the SF6 path
                        ' passes the meter value.
                        start_work_order(strstatus, 0, True, 1)
                        If strstatus = "CANCELLED" Then
                            Exit Sub
                        Else
                            If Not Mid(strstatus, 1, 5) = "error" Then

                                ' after_start_work_order returns False when SF1 took over the
                                ' screen. In that case clear_selectio is not enabled here,
                                ' although it is set again a few lines below.
                                If after_start_work_order() Then
                                    clear_selectio.Enabled = True
                                End If

                                ' Both prints use strCard_no_started_order, which identifies the
                                ' order that has just been started.
                                If bolAutomatic_print_op_card Then 'Automisk utskrift
                                    print_op_card(strCard_no_started_order, "", "", "", "", 0, "")

                                End If

                                If special_function54_status = "active" Then 'Utskrift av  alla operationer i kommande lista
                                    print_op_card_all(strCard_no_started_order)
                                End If

                            End If

                            clear_selectio.Enabled = True

                            Exit Sub
                        End If
                    End If
                End If 'If bolCavity_control Then

            End If

        Catch ex As Exception
            ' Exceptions are only logged. Finally still restores start_torder and
            ' back_to_main_tab.
            logg("Exception occurred in start_torder_click, message : " & ex.Message)
        Finally
            start_torder.Enabled = True
            back_to_main_tab.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Returns the cavity count stored on the planned order with this card number, or 0 if the web
    ''' service call throws. The SF39 path shows this value as the default for manual entry.
    ''' </summary>
    Private Function get_planned_cavities_planned_order(strCard_no As String) As Integer 'Denna retunerar antal hålrum från planerad order
        If bolProxy Then
            objws = webservicelocal_proxy()
        End If

        Try
            Return objws.fensavo_get_tool_cavities_planned_order(StrCompany_id, StrCompany_key, strCard_no)
        Catch ex As Exception
            logg("Errors occurred in get_planned_cavities_planned_order, message : " & ex.Message)
        End Try
        Return 0
    End Function

    'Funktioner som kan utföras då oktstart är utförd
    '
    Private Function after_start_work_order() As Boolean
        Dim bolManual_machine_timer_started As Boolean
        ' The return value starts as True and becomes False only when SF1 runs. The click handler
        ' uses it to decide whether to enable clear_selectio.
        Dim closed_application_on_start_order_complete As Boolean = True
        Dim strProgress As String = "0"
        Try
            ' The SF292 state is reset at every start, so a first-piece block from the previous
            ' order does not carry over.
            objSF292_state.SF292_value = False
            objSF292_state.SF292_status_updated = False
            ' activate_SF238 is called in both cases: with the started card number when SF238 is
            ' active, otherwise with an empty card and False.
            If special_function238_status = "active" Then
                activate_SF238(strCard_no_started_order, True, False)
            Else
                activate_SF238("", False, False)
            End If
        Catch ex As Exception
            logg("Exception occurred in after_start_work_order 1), message : " & ex.Message)
        End Try
        Try
            ' strProgress records the last step reached, and the exception log for this block
            ' includes it.
            strProgress = "1"
            If special_function145_status = "active" Then 'Öppna listan med verktyg & annan maskin utrustning "Toolbox"
                verify_machine_status_Tick(Nothing, Nothing) 'Uppdaterar p O No  (kometiken).
                ' The tool list is shown only when the status refresh started above has filled
                ' p_order_no. Messages are pumped while it runs, so that it can complete.
                While p_order_no = "" AndAlso bgwVerify_machine_status.IsBusy 'Väntar tills ordernumret är uppdaterat.
                    ' The loop polls every 100 ms. It ends when p_order_no is filled or the
                    ' background worker stops. If the worker stops first, the tool list is
                    ' skipped.
                    Application.DoEvents()
                    Thread.Sleep(100)
                End While
                If p_order_no <> "" Then
                    show_tool_list(True)
                End If
            End If

            strProgress = "2"
            If special_function1_status = "active" Then
                ' SF1 switches to its quantity tab, which makes this function return False.
                special_function1()
                closed_application_on_start_order_complete = False
            End If


        Catch ex As Exception
            logg("Exception occurred in after_start_work_order 2), progress [" & strProgress & "], message : " & ex.Message)
        End Try
        Try

            first_first_piece_control()

            ' The produced-quantity label is reset for the new order.
            lbl_prod_qty_order.Text = 0

            If bolManual_machine = True Then
                strProgress = "8"
                bolManual_machine_status = False
                btnManual_machine_add.Enabled = True
                btnManual_machine_run_time.Enabled = True

                ' Setting Enabled to False and then True restarts the Windows Forms timer, so its
                ' interval is counted again from now. The same pattern restarts tmrControl and
                ' tmrSF166 below.
                If bolManual_machine_timer_started = False Then
                    tmrManual_machine.Enabled = False
                    tmrManual_machine.Enabled = True
                End If

            End If

        Catch
        End Try

        If special_function26_status = "active" Then
            If bolProxy Then
                objws = webservicelocal_proxy()
            End If
            ' The employee who started the order is stored against the started card. A failure is
            ' only logged, and strLast_order_started_by is cleared either way.
            If Not objws.fensavo_set_order_started_by(StrCompany_id, StrCompany_key, strLast_order_started_by, strCard_no_started_order) Then
                'Use debug logging
                logg("Failed calling fensavo_set_order_started_by from after_start_work_order. EmployeeID : " & strLast_order_started_by & " should be set to have started card_no : " & strCard_no_started_order & " at " & Now.ToString)
            End If
            strLast_order_started_by = ""
        End If

        If special_function217_status = "active" Then
            ' When assign_SF217_qty fails, a three-second message is shown.
            ' special_function_modify_GUI runs in both cases.
            If assign_SF217_qty(strMachine_id) Then
            Else
                show_three_second_message(tlFensavo.Tl(5018), Me)
            End If
            special_function_modify_GUI()
        End If

        If StrCompany_id = "5053" Then 'SF16 - kan inte använda inställning i inställningar!

            Dim OBJ As New frmSF16
            ' Show is modeless, so this method continues without waiting for the form to close.
            OBJ.Show()
        End If

        ' First-piece handling applies only while special_function147_status is empty, not merely
        ' inactive. Any other value restarts tmrControl and calls show_tab(False) instead of
        ' opening the first-piece tab.
        If bolFirst_piece_control Then 'Är first piece aktivt?

            If special_function147_status = "" Then 'Använd ej firstpiece vid speciella tillfällen

                'SF292 - Blockerar firstpiece - START
                If special_function292_status = "active" Then
                    If objSF292_state.SF292_status_updated = False Then
                        ' sf292_prevents_first_piece runs only if the SF292 state was not already
                        ' updated during this start. SF292_value then decides whether the
                        ' first-piece tab is shown.
                        sf292_prevents_first_piece(False)
                    End If
                End If 'If special_function292_status = "active" Then
                'SF292 - Blockerar firstpiece - END

                If objSF292_state.SF292_value = False Then 'Om firstpiece ej ska läggas först efter det att SF292 aktiverats via "Block first piece" 
                    tabeTouch.SelectTab(tabpFirst_piece)
                    Application.DoEvents()
                End If
            Else
                'Startar SF147 "Stoppar tidregistreringen för FP, har tidsmätning för inbussning." - START
                tmrControl.Enabled = False
                tmrControl.Enabled = True
                show_tab(False)
                'Startar SF147 "Stoppar tidregistreringen för FP, har tidsmätning för inbussning." - END
            End If
        End If

        Try
            If special_function82_status = "active" Then

                Dim dblPlanned_cycle_time As Double = 0
                Dim frmKeyboard1 As New frmKeyboard()
                Dim strPlanned_cycle_time As String = ""

                'SF82 - Spara planerad cykeltid - börjar

                'Hämtar nuvarande plannerad cykeltid från Fensavos fil för planerad operation.
                'Om planerad cykeltid är lika med noll så kommer det att särskilt utskrivas till användaren.
                'När användaren anger ett värde >0 kommer det att bli sparat.

                dblPlanned_cycle_time = objws.fensavo_get_planned_cycle_time_for_started_order(StrCompany_id, StrCompany_key, strMachine_id)
                If dblPlanned_cycle_time = 0 Then

                    If MsgBox(tlFensavo.Tl(2191) & vbNewLine & _
                              tlFensavo.Tl(2192) & " " & _
                              tlFensavo.Tl(2193) & vbNewLine & _
                              tlFensavo.Tl(2194), MsgBoxStyle.YesNo + MsgBoxStyle.Critical + Microsoft.VisualBasic.MsgBoxStyle.Question, "Fensavo eTouch") = MsgBoxResult.Yes Then
                        'SHOW_INPUT_FORM Start
                        frmKeyboard1.show_input_form(strPlanned_cycle_time, _
                            "tabpInput_numeric_only", _
                            tlFensavo, _
                            Nothing, Nothing, 200, _
                            "Fensavo - eTouch", _
                            tlFensavo.Tl(582) & " " & LCase(tlFensavo.Tl(966) & " " & tlFensavo.Tl(188)), _
                            0, 0, Nothing)
                        ' Only numeric input is used. A comma is replaced by a dot, so "12,5"
                        ' becomes "12.5" before CDbl. Values of 0 or below are not saved.
                        If IsNumeric(strPlanned_cycle_time) Then
                            strPlanned_cycle_time = Replace(strPlanned_cycle_time, ",", ".")
                            dblPlanned_cycle_time = CDbl(strPlanned_cycle_time)
                            If dblPlanned_cycle_time > 0 Then
                                If Not objws.fensavo_set_plan_cycle_time_for_started_card_no(StrCompany_id, StrCompany_key, dblPlanned_cycle_time, strMachine_id) Then
                                    MsgBox("Planerad cykeltid kunde inte uppdateras, vänligen försök att starta ordern igen alternativt kontakta Evrovo.", MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                                End If
                            End If
                        End If
                    End If
                End If
                'SF82 - Spara planerad cykeltid - slutar
            End If

            If special_function122_status = "active" Then

                ' The pallet flag request is a semicolon-separated record. The started order's
                ' porder, part and description come from the last element of each r_* array. The
                ' batch counter is written as "*counter/flag*".
                Dim strTemp As String = "PRINT_PALLET_FLAG" & ";" & _
                strMachine_id & ";" & _
                strCard_no_started_order & ";" & _
                strPallet_flag_printer & ";" & _
                0 & ";" & _
                0 & ";" & _
                0 & ";" & _
                intPallet_flag.ToString & ";" & _
                r_porder(UBound(r_porder)) & ";" & _
                r_part(UBound(r_part)) & ";" & _
                r_part_description(UBound(r_part_description)) & ";" & _
                StrCompany_id & ";" & _
                "*" & intBatch_counter.ToString & "/" & intPallet_flag.ToString & "*;" & _
                strPallet_flag_good_machine_resp & ";"

                ' For the PYRAMID ERP, a shorter record replaces the default one. Its copy count
                ' falls back to "1" when txtNoOfCopies is blank.
                If strErp_system_used = "PYRAMID" Then
                    strTemp = "PALLET_FLAG_PYRAMID" & ";" & _
                    strMachine_id & ";" & _
                    strPallet_flag_printer & ";" & _
                    IIf(Trim(txtNoOfCopies.Text) = "", "1", Trim(txtNoOfCopies.Text)) & ";" & _
                    intPallet_flag.ToString & ";" & _
                    txtPallet_flag_good_machine_responsible.Text
                End If

                Dim strResult As String = objws.fensavo_save_pallet_flag_16_1_87(StrCompany_id, StrCompany_key, _
                                                                                  strTemp, Now, _
                                                                                  r_porder(UBound(r_porder)), _
                                                                                  strCard_no_started_order, _
                                                                                  0, _
                                                                                  dtSF140_dates, _
                                                                                  strErp_system_used, _
                                                                                  strMachine_id, _
                                                                                  strLast_op_selected, _
                                                                                  strPallet_flag_good_machine_resp, _
                                                                                  r_part(UBound(r_part)), _
                                                                                  "", _
                                                                                  "", _
                                                                                  "")

                ' The result is upper-cased first, so "ok" in any letter case counts as success.
                ' Anything else shows a warning.
                If UCase(strResult) = "OK" Then
                Else
                    MsgBox(tlFensavo.Tl(2727) & ", " & tlFensavo.Tl(1354), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Fensavo - eTouch")
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in after_start_work_order, message : " & ex.Message)

        End Try

        If special_function129_status = "active" Then 'Buntband
            lblSF129_text.Text = ""
            update_sf129_texts()
        End If

        If StrCompany_id = "5036" And other_menu_loadlabel.Visible Then
            load_label_quanera(True)
        End If

        ' Cached materials are dropped, so no material data from the previous order remains.
        dsMaterials = Nothing

        tmrSF166.Enabled = False
        tmrSF166.Enabled = True

        tmrControl.Enabled = False  'start snapshot control
        tmrControl.Enabled = True


        Try
            Dim valid_revision As Boolean = True


            'Eftersom revision inte alltid är ifyllt kan det bli problem.
            'Se check nedan...
            If UBound(r_revision) > 0 Then

                If Trim(r_revision(UBound(r_revision))) = "" Then

                    valid_revision = False

                    logg("after_start_work_order : SF189 Revision on started order was empty, no verification made.")

                End If

            End If


            If special_function189_status = "active" And valid_revision Then

                Dim strResult As String = ""
                Dim strWarning_status_code As String

                strWarning_status_code = objws.fensavo_new_revision_warning(StrCompany_id, StrCompany_key, r_part_no(UBound(r_part_no)), r_op_number(UBound(r_op_number)), r_revision(UBound(r_revision)))

                ' The first field of the status code selects the outcome. "2" shows a warning with
                ' the third field next to the order's revision. "3" or "4" shows nothing. Any
                ' other code shows a general warning in a modal dialog.
                Select Case divide(strWarning_status_code, ";")(0)
                    Case = "2"
                        strResult = tlFensavo.Tl(4381) & vbNewLine & tlFensavo.Tl(823) & " : [" & divide(strWarning_status_code, ";")(2).ToString & "], " & LCase(tlFensavo.Tl(727)) & " : [" & r_revision(UBound(r_revision)) & "]"
                    Case = "3", "4"
                        strResult = "OK"
                    Case Else
                        strResult = tlFensavo.Tl(4380)
                End Select

                If strResult = "OK" Then
                Else
                    Dim warning_frmMsgBoxTouch As New frmJalvonorBoxTouch(strResult, tlFensavo.Tl(756), frmJalvonorBoxTouch.Type.Warning, -1)
                    warning_frmMsgBoxTouch.ShowDialog()
                End If

            End If
        Catch ex As Exception

            logg("Errors occurred when trying to perform SF189 in sub after_start_work_order, message : " & ex.Message)

        Finally
            ' bolSF266_skip_prepare is cleared whether or not the revision check succeeds.
            bolSF266_skip_prepare = False
        End Try

        Try
            ' The machine status is refreshed again after all start steps, and any error is
            ' ignored.
            verify_machine_status_Tick(Nothing, Nothing)
        Catch
        End Try

        If special_function278_status = "active" Then

            Dim intX As Integer = 0

            read_running_orders(intX, True) 'Eftersom de körande ordrarna är inbördes beroende av varandra måste värdena läsas om. Se till att detta görs i sub.

            show_sf_278_form(True)

        End If

        ' The planned and running order lists are refreshed near the end, so they reflect the
        ' newly started order.
        update_planned_and_running_orders()

        Try
            If bolFirst_piece_control Then
                ' When first-piece control is on, the quick-jump flag is set for the first-piece
                ' step.
                bolQuick_jump_to_firstpiece = True
            End If
        Catch
        End Try

        Return closed_application_on_start_order_complete

    End Function

    ''' <summary>
    ''' Asks the web service whether SF278 is inherited for this machine. Any exception returns
    ''' False.
    ''' </summary>
    Private Function fensavo_sf278_check_inherited_setting() As Boolean
        Try
            Return objws.fensavo_check_sf278_inherited(StrCompany_id, StrCompany_key, strMachine_id)
        Catch ex As Exception
            Return False
        End Try
    End Function

#End Region 'Orderhanteringsfunktioner


    ''' <summary>
    ''' Puts the screen in SF1 mode: it marks SF1 active, clears the quantity field and shows the
    ''' SF1 tab. back_to_main_tab is disabled while the tab switch and DoEvents run, and Finally
    ''' enables it again right after.
    ''' </summary>
    Private Sub special_function1()

        Try
            special_function1_status = "active"
            txt_SF1_qty.Text = ""
            back_to_main_tab.Enabled = False
            tabeTouch.SelectTab(TabpSF1)
            Application.DoEvents()
        Catch ex As Exception
            logg("Errors occurred in special_function1(), message : " & ex.Message)

        Finally
            back_to_main_tab.Enabled = True

        End Try
    End Sub

End Class
