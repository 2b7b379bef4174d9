' Handles scanned or typed input and starts work orders chosen through a search dialog.
' evaluate_input_expression first lets any active special function (SF255, SF246, SF214) take the
' input. Otherwise, when the ERP system is Monitor, it treats the input as an employee card code
' or employee number. It then toggles that employee's sign-in at this machine through the web
' service and shows the result in a modal message. btnStart_order_by_search_Click either opens the
' SF302 factory form or starts each order picked in frmSearch_order through
' start_work_order_by_card_no. While a batch runs, screen updates are held back through
' bolSuppress_screen_updates_at_orderstart.
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Set to True when a batch of searched orders starts. It is cleared just before the last order
    ''' in the batch starts and again after the loop, so only the final start sees False.
    ''' </summary>
    Public bolSuppress_screen_updates_at_orderstart As Boolean


    ''' <summary>
    ''' A status string turns its special function on only when it equals "active" exactly; Nothing
    ''' or any other value means off. SF302 routes the search button to the factory form, and SF305
    ''' is passed into that form as a flag.
    ''' </summary>
    Dim special_function302_status As String
    Dim special_function305_status As String




    ''' <summary>
    ''' While active, SF246 and SF255 each take over all input in evaluate_input_expression. The
    ''' SF255 status is also handed to the search dialog.
    ''' </summary>
    Dim special_function246_status As String
    Dim special_function255_status As String


    ''' <summary>
    ''' Returns "" when a special function consumed the input or a handler failed. Returns "OK"
    ''' after SF214 or when the ERP system is not Monitor. Otherwise it returns strhelp, the last
    ''' web-service reply from the sign-in or sign-out, which stays Nothing if neither employee
    ''' lookup matches.
    ''' </summary>
    Private Function evaluate_input_expression(strCommand As String) As String

        Dim frmThree_second_message_form As frmThree_second_message


        Dim ds_employee As New DataSet

        Dim dstmp As DataSet

        Dim strMessage As String = ""
        Dim employee_name As String = ""
        Dim employee_no As String = ""
        Dim strError As String = ""

        Dim strhelp As String

        Dim bolEmployee_signed_out_at_current_machine As Boolean = False

        Dim strMessage_header As String = ""

        Dim bolDisplay_replies_to_user As Boolean = False

        Dim bolSF214_flag_set As Boolean = False

        Try

            ' Scanners may append line breaks, so both are removed before any lookup. For example,
            ' "1234" followed by CR LF becomes "1234".
            strCommand = strCommand.Replace(vbCr, "")
            strCommand = strCommand.Replace(vbLf, "")

            Try

                ' SF255 is checked first and returns at once, so SF246, SF214 and the employee
                ' lookups never see the input while it is active.
                If special_function255_status = "active" Then

                    show_SF255_form(strCommand)

                    Return ""

                End If


                If special_function255_status = "active" Then

                    show_three_second_message(tlFensavo.Tl(5513) + "  " + tlFensavo.Tl(3232) + "[" + strCommand + "]", ParentForm, Nothing, 3)

                    Application.DoEvents()

                    txtSF7.Text = strCommand
                    Dim e As New System.Windows.Forms.KeyEventArgs(Keys.Enter)
                    txtSF7_KeyDown(Nothing, e)
                    picRefresh_all_running_orders_Click_1(Nothing, Nothing)

                    Application.DoEvents()

                    Return ""

                End If

            Catch ex As Exception

                Dim stack_frame As New StackFrame

                logg("evaluate_input_expression : Failed starting order when trying to evaluate [" + strCommand + "], message : " + ex.Message + vbNewLine + "StackFrame : " + stack_frame.GetMethod().DeclaringType.FullName.ToString())

                Return ""


            Finally

                ' Finally runs on every exit from this block, including the SF255 Return. This
                ' puts the control timer and the machine-status timer back on even when SF255
                ' handled the input.
                If Not tmrControl.Enabled Then tmrControl.Enabled = True
                If Not verify_machine_status.Enabled Then verify_machine_status.Enabled = True
            End Try


            Try

                ' SF246 consumes the input when active. An exception is only logged, and the input
                ' is not passed on to the later branches.
                If special_function246_status = "active" Then

                    run_SF246_routine(strCommand)

                    Return ""

                End If

            Catch ex As Exception

                logg("Errorrs occurred in eavluate_input_expression, message : " + ex.Message)

                Return ""

            End Try


            Try

                ' SF214 reports quantities only on the planned-orders tab and only when no
                ' evaluation is in progress. The flag it sets is cleared in Finally on every path out of
                ' this block.
                If special_function214_status = "active" AndAlso tabeTouch.SelectedTab.Name = "tabpSF99_planned_orders" AndAlso Not bolEvaluation_in_progress Then

                    bolEvaluation_in_progress = True
                    ' Records that this call took the in-progress flag, so Finally clears
                    ' bolEvaluation_in_progress only when this call set it and leaves a flag held
                    ' by another evaluation alone.
                    bolSF214_flag_set = True

                    run_sf214_report_qty(strCommand, strMachine_id)

                    ' The SF214 timer is switched on only after run_sf214_report_qty returns
                    ' without throwing.
                    tmrSF214.Enabled = True

                Return "OK"

            End If

            Catch ex As Exception

                logg("Errors occurred in evaluate_input_expression (SF214), message : " + ex.Message)

                Return ""

            Finally

            If bolSF214_flag_set Then bolEvaluation_in_progress = False

            End Try

            ' The ERP name is trimmed and upper-cased before comparing, so " monitor " also
            ' continues. Any other ERP skips the employee handling below and returns "OK" without
            ' clearing the input boxes.
            If Trim(UCase(strErp_system_used)) <> "MONITOR" Then
                Return "OK"

            End If



            ' Förmodligen har en kortkod använts ..

            ' Kolla om detta är en kortkod
            ds_employee = objws.fensavo_get_employee_info_by_verification_code(StrCompany_id, StrCompany_key, strCommand)

            ' Spara i loggfil
            logg("evaluate_input_expression : Card was used, read charactersequence : " + strCommand)


            ' Card-code path: the reply only counts when its per_kortnr equals the trimmed input,
            ' so a valid dataset for a different card falls through to the Monitor lookup.
            If ds_is_valid(ds_employee) Then

                logg("evaluate_input_expression : fensavo_get_employee_info_by_verification_code returned a valid dataset ...")

                ' Är kortkoden giltig ..
                If Trim(strCommand) = Trim(ds_employee.Tables(0).Rows(0).Item("per_kortnr")) Then

                    ' Hämta ut anställningsnummer och förnamn och efternamn
                    employee_no = ds_employee.Tables(0).Rows(0).Item("per_anstnr")
                    ' DBNull name parts become "", so a missing first name gives a name that
                    ' starts with a space.
                    employee_name = IIf(IsDBNull(ds_employee.Tables(0).Rows(0).Item("per_namn_fore")), "", ds_employee.Tables(0).Rows(0).Item("per_namn_fore")) & " " & IIf(IsDBNull(ds_employee.Tables(0).Rows(0).Item("per_namn_efter")), "", ds_employee.Tables(0).Rows(0).Item("per_namn_efter"))

                    ' Spara i loggfil
                    logg("evaluate_input_expression : Card character-sequence matched employee_no : " + employee_no + ", name : " + employee_name)

                    ' Kolla om denna medarbetare är inloggad på någon maskin 
                    strhelp = objws.fensavo_get_employee_signed_in_Fensavo(StrCompany_id, StrCompany_key, employee_no)

                    ' Skilt om employee-Signed in at another machine ..
                    If Len(strhelp) > 0 And strhelp <> strMachine_id Then

                        ' Reached when the employee is signed in at a machine other than this one.
                        ' The employee is signed out there, and the reset of strhelp at the end of
                        ' this branch then leads to a sign-in here below.
                        logg("evaluate_input_expression : Employee was found to be signed in at machine : " + strhelp + ", and needed to be signed out ...")

                        Dim FensavoReturnData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.sign_out_employee_at_machine)

                        Dim ReturnValue As New FensavoReturnData

                        FensavoReturnData.AddValue("machine_id", strhelp)
                        FensavoReturnData.AddValue("employee_id", employee_no)
                        FensavoReturnData.AddValue("logg_message", "Signed out in eTouch at machine" + strMachine_id)
                        FensavoReturnData.AddValue("dbg", IIf(StrCompany_id = "1001", True, False))
                        ReturnValue = FensavoReturnData.Execute()
                        ' A call_code of 0 is taken as success and becomes "OK". Any other code
                        ' leaves the service's message in strhelp for the user text.
                        If ReturnValue.call_code = 0 Then
                        strhelp = "OK"
                    Else
                        strhelp = ReturnValue.call_message
                    End If


                    logg("evaluate_input_expression : Call to sign_out_employee_at_machine returned " + strhelp + ", [strEmployee_no : " + StrEmployee + "]")

                        If UCase(strhelp) = "OK" Then

                            strMessage = tlFensavo.Tl(578) + " " + employee_no + ", " + employee_name + " " + tlFensavo.Tl(1820) + " " + LCase(tlFensavo.Tl(1015)) + " " + tlFensavo.Tl(1) + "." + strhelp

                            strMessage_header = tlFensavo.Tl(1821)

                            ' With this flag set, the sign-in message below is appended to this
                            ' sign-out text instead of replacing it, so the user sees both steps.
                            bolDisplay_replies_to_user = True

                        Else

                            strMessage = tlFensavo.Tl(1353) + " : " + tlFensavo.Tl(578) + " " + employee_no + ", " + employee_name + " " + tlFensavo.Tl(1822) + strhelp

                        End If

                        ' Clearing strhelp keeps the same-machine check below false and routes the
                        ' flow into the sign-in block.
                        strhelp = ""

                    End If



                    ' Scanning a card at the machine where the employee is already signed in signs
                    ' them out. This makes repeated scans toggle the sign-in.
                    If strhelp = strMachine_id Then

                    Dim FensavoReturnData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.sign_out_employee_at_machine)

                    Dim ReturnValue As New FensavoReturnData

                        FensavoReturnData.AddValue("machine_id", strMachine_id)
                        FensavoReturnData.AddValue("employee_id", employee_no)
                        FensavoReturnData.AddValue("logg_message", "Caller : eTouch, already signed in, signing out...")
                    FensavoReturnData.AddValue("dbg", IIf(StrCompany_id = "1001", True, False))
                    ReturnValue = FensavoReturnData.Execute()
                    ' After this, strhelp holds "OK" or the service message, so the sign-in block
                    ' below is skipped for a sign-out here.
                    If ReturnValue.call_code = 0 Then
                            strhelp = "OK"
                        Else
                            strhelp = ReturnValue.call_message
                        End If

                        logg("evaluate_input_expression : Employee was found to be signed in at current machine : " + strMachine_id + ", call was made to sign out employee " + StrEmployee + " was made, which returned " + strhelp.ToString() + "...")

                        If UCase(strhelp) = UCase("ok") Then

                            strMessage = tlFensavo.Tl(578) + " " + employee_no + ", " + employee_name + " " + tlFensavo.Tl(1820) + " "

                        strMessage_header = tlFensavo.Tl(1821)

                        Else

                        strMessage = tlFensavo.Tl(1172) + " " + tlFensavo.Tl(1823) + " " + employee_no

                        End If

                    End If

                    ' An empty strhelp means the employee was signed in nowhere, or was just
                    ' signed out elsewhere. In both cases the employee is signed in at this
                    ' machine.
                    If strhelp = "" Then

                        strhelp = objws.fensavo_sign_in_employee_at_machine(StrCompany_id, StrCompany_key, employee_no, strMachine_id, employee_name)

                        logg("evaluate_input_expression : Employee was not found to be signed in at all, call was made to sign in employee " + StrEmployee + ", which returned " + strhelp.ToString() + "...")

                        If bolDisplay_replies_to_user Then

                            strMessage = strMessage + vbNewLine + tlFensavo.Tl(578) + " " + employee_no + ", " + employee_name + " " + tlFensavo.Tl(1824) + "."

                            strMessage_header = tlFensavo.Tl(1825)

                        Else

                            strMessage = tlFensavo.Tl(578) + " " + employee_no + ", " + employee_name + " " + tlFensavo.Tl(1824) + "."

                            strMessage_header = tlFensavo.Tl(1825)

                        End If
                    End If

                    ' Set for every matched card, whether it signed in or out. This skips the
                    ' Monitor employee-number lookup and makes the message dialog appear.
                    bolEmployee_signed_out_at_current_machine = True


                End If

            Else

                logg("evaluate_input_expression : fensavo_get_employee_info_by_verification_code DID NOT return a valid dataset ...")

            End If

            ' Fallback for input that was not a valid card code: it is looked up as a Monitor
            ' employee number. Here the input itself is the employee id for the later calls.
            If Not bolEmployee_signed_out_at_current_machine Then

                ' Om det inte var ett giltig kortkod så slå upp mot vanliga anställningsnummer för inloggning i Monitor

                dstmp = objws.fensavo_get_employee_info_Monitor(StrCompany_id, StrCompany_key, strCommand)

                If ds_is_valid(dstmp) Then

                    logg("evaluate_input_expression : Call was made to fensavo_get_employee_info_Monitor, with strCommand : " + strCommand + ", VALID ds returned ...")


                    ' Mha Fensavo sign in ..
                    strhelp = objws.fensavo_get_employee_signed_in_Fensavo(StrCompany_id, StrCompany_key, strCommand)
                    ' Not signed in anywhere: the sign-in goes through the man-at-machine button
                    ' handler, which reads the employee number from txtMan_at_machine_id.
                    If strhelp = "" Then
                        logg("evaluate_input_expression : Call was made to fensavo_get_employee_signed_in_Fensavo, with strCommand : " + strCommand + ", resulting in call to btnManAtMachine_sign_in_Click (signing IN employee)...")
                        txtMan_at_machine_id.Text = strCommand
                        btnManAtMachine_sign_in_Click(Nothing, Nothing)

                        ' Lets the form process pending events from the button handler before the
                        ' message text is built.
                        Application.DoEvents()

                        strMessage_header = tlFensavo.Tl(1825)

                    strMessage = tlFensavo.Tl(578) + " " & dstmp.Tables(0).Rows(0).Item("fornamn") & " " & dstmp.Tables(0).Rows(0).Item("efternamn") & " [" & strCommand & "], " & tlFensavo.Tl(1824)

                Else

                    ' Otherwise the employee is signed out at the machine the lookup returned.

                    Dim FensavoReturnData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.sign_out_employee_at_machine)

                    Dim ReturnValue As New FensavoReturnData

                    FensavoReturnData.AddValue("machine_id", strhelp)
                    FensavoReturnData.AddValue("employee_id", strCommand)
                    FensavoReturnData.AddValue("logg_message", "Signed out in eTouch at machine" + strMachine_id)
                    FensavoReturnData.AddValue("dbg", IIf(StrCompany_id = "1001", True, False))
                    ReturnValue = FensavoReturnData.Execute()
                    ' As in the card path, call_code 0 becomes "OK". Here the result only reaches
                    ' the log, not the user message.
                    If ReturnValue.call_code = 0 Then
                        strhelp = "OK"
                    Else
                        strhelp = ReturnValue.call_message
                    End If

                    logg("evaluate_input_expression : Call was made to fensavo_sign_out_employee_at_machine_3_0, with strCommand : " + strCommand + ", machine_id :" + strMachine_id + " resulting in call to btnManAtMachine_sign_in_Click (signing IN employee)...")

                    strMessage = tlFensavo.Tl(578) + " " & dstmp.Tables(0).Rows(0).Item("fornamn") & " " & dstmp.Tables(0).Rows(0).Item("efternamn") & " [" & strCommand & "], " & tlFensavo.Tl(1820) & " "
                    strMessage_header = tlFensavo.Tl(1821)

                End If

                ' Set for both sign-in and sign-out, so the dialog below shows the matching header
                ' and text.
                bolEmployee_signed_out_at_current_machine = True

                Else

                    logg("evaluate_input_expression : Call was made to fensavo_get_employee_info_Monitor, with strCommand : " + strCommand + ", INVALID ds returned ...")

                End If

            End If

            ' Visa eventuella meddelande till användaren om personen lyckades signera PÅ eller inte ..
            If bolEmployee_signed_out_at_current_machine Then

                txtMan_at_machine_id.Text = ""

                ' The message form is shown modally and disposed once the user or its own timing
                ' closes it.
                frmThree_second_message_form = New frmThree_second_message()
                frmThree_second_message_form.header = strMessage_header
                frmThree_second_message_form.message = strMessage

                Application.DoEvents()

                frmThree_second_message_form.ShowDialog()
                frmThree_second_message_form.Dispose()

            End If

        Catch ex As Exception

            logg("Errors occurred in evaluate_input_expression, message : " + ex.Message)

        End Try

        ' Runs after the outer Try on the Monitor path, including after a logged exception. The
        ' early Returns above skip this clearing.
        txtExternal_input.Text = ""
        txtMan_at_machine_id.Text = ""

        ' The signed-in list is refreshed only when its tab is visible, so a sign-in made from
        ' another tab shows when that tab is next refreshed elsewhere.
        If tabeTouch.SelectedTab.Name = "tabpMan_at_machine" Then
            show_signed_in_at_machine(strMachine_id)
        End If

        Return strhelp

    End Function


    ''' <summary>
    ''' Opens the on-screen keyboard form on its push-over selection tab, filled with the machine
    ''' list from the web service. Any exception is discarded without logging.
    ''' </summary>
    Private Sub btnPush_over_test_Click(sender As Object, e As EventArgs) Handles btnPush_over_test.Click


        Dim FRMKey As New frmKeyboard

        Dim DSKeysearch As New DataSet

        Try



            FRMKey.username = strMachine_id
            FRMKey.routine_name = "test"

            DSKeysearch = objws.fensavo_get_push_over_list_machines(StrCompany_id, StrCompany_key)

            FRMKey.show_input_form("", "tabpPush_over_selection", tlFensavo, Nothing, Nothing, 200, "Push-over-test", "Tab-header Push-over-test", 0, 0, DSKeysearch, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)


        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnStart_order_by_search_Click(sender As Object, e As EventArgs) Handles btnStart_order_by_search.Click

        Dim frmKeyboard_search As New frmKeyboard

        Dim ds_porder As New DataSet

        Dim strTable_name As String

        Dim al_helparray As New ArrayList
        Dim al_order_list As New ArrayList

        Dim al_orders_to_start As New ArrayList

        Dim i As Integer = 0


        Dim strTimeStamp_before_start As String
        Dim strTimeStamp_after_start As String

        Dim j As Integer = 1

        Dim bolStart_ok As Boolean = True

        Try

            ' SF302 replaces the whole search flow with the factory form. This branch always ends
            ' with Exit Sub, so the code after it runs only when SF302 is off.
            If special_function302_status = "active" Then

                ' Without loaded planned orders, a non-modal message is shown and nothing starts.
                If dsP_order Is Nothing Then
                    Dim f1 As New frmThree_second_message()
                    f1.message = tlFensavo.Tl(6341)
                    f1.Size = New Point(250, 125)
                    f1.message_font = lblOrder.Font
                    f1.text_align = "middlecenter"
                    f1.StartPosition = FormStartPosition.CenterScreen
                    f1.Show()
                    f1.Refresh()

                    Application.DoEvents()
                    Exit Sub
                End If


                ' The override setting counts as on for "1", "X", "Y", "YES", "J" or "JA" in any
                ' case, since it is upper-cased first. For example, "ja" matches, while an empty
                ' or unknown value leaves it off.
                Dim str As String = get_multitable_value("SF302", "override_UI_setting")
                Dim Overrride_UI As Boolean = False
                Select Case UCase(str)
                    Case "1", "X", "Y", "YES", "J", "JA"
                        Overrride_UI = True
                End Select

                Dim f2 As Form = FormFactory.Create(New FensavoFactorySF302Creator(dsP_order, True, CType(IIf(special_function305_status = "active", True, False), Boolean), Overrride_UI))
                f2.Size = New Size(1000, 1000)
                f2.StartPosition = FormStartPosition.CenterParent
                ' The control is kept so its start_orders result can be read after the modal
                ' dialog closes.
                Dim ucWorking_order As ucSF302 = CType(CType(f2, frmFactory_form).FensavoUserControl, ucSF302)

                f2.ShowDialog(Me)

                ' Only when the SF302 control reports started orders are the running and planned
                ' orders reloaded, both screens refilled and after_start_work_order run.
                If ucWorking_order.start_orders Then
                    Dim iHelp As Integer = 0
                    read_running_orders(iHelp, True)
                    read_planned_orders(True, False)
                    fill_running_order_screen()
                    fill_planned_order_screen()

                    after_start_work_order()
                End If

                Exit Sub

            End If

            If BolProxy Then objws = webservicelocal_proxy()

            ' Picks the location view when locations are counted or the machine is manual. Only
            ' the string's type is used below, so the new column is typed String.
            If intLocations = 0 Then
                strTable_name = "object_planned_work_order_view"
            Else
                strTable_name = "object_planned_work_order_location_view"
            End If

            If bolManual_machine Then strTable_name = "object_planned_work_order_location_view"


            ' With ERP connection type "1", a missing Monitor machine name raises an exception.
            ' The outer Catch logs it and nothing starts.
            If strErp_connection_type = "1" Then

                If strMachine_name_Monitor = "" Then
                    Throw New Exception("Couldn't get planned orders from ERP-system, machine_name doesn't exists. [read_planned_orders, eTouch]")
                End If

            End If

            ' Works on a copy, so the added search column does not change the shared dsP_order.
            ds_porder = dsP_order.Copy()

            ' The expression joins order number, part number and description with '£' into one
            ' searchable string per row.
            Dim dcex_fields As New DataColumn("search_field", strTable_name.GetType, "work_order_no + '£' + part_no + '£' + part_description")

            ds_porder.Tables(0).Columns.Add(dcex_fields)

            al_helparray.Add("card_no")

            al_order_list.Add("work_order_no")
            al_order_list.Add("op_number")
            al_order_list.Add("priority")
            al_order_list.Add("part_no")
            al_order_list.Add("part_description")
            al_order_list.Add("planned_start_time")
            al_order_list.Add("planned_end_time")

            frmKeyboard_search.show_multiple_choice = True

            ' The dialog shows the listed order fields. Its result_list holds the entries that are
            ' later passed to start_work_order_by_card_no one at a time.
            Dim f_SO As New frmSearch_order
            f_SO.SF255_active = IIf(special_function255_status = "active", True, False)
            f_SO.fields_to_show = al_order_list

            f_SO.BringToFront()
            f_SO.ShowDialog()


            al_orders_to_start = f_SO.result_list
            f_SO.Dispose()

            ' A Nothing result (for example, a cancelled dialog) leaves the Sub at once, so
            ' neither the failure message nor after_start_work_order runs.
            If Not IsNothing(al_orders_to_start) Then

            ' The start and end times are kept as strings from Now and turned back with CDate.
            ' DateDiff then reports whole seconds for the log line.
            strTimeStamp_before_start = Now

            If al_orders_to_start.Count > 0 Then

                bolSuppress_screen_updates_at_orderstart = True

                For Each item As String In al_orders_to_start


                    ' Varning, dubbelkolla om man startat ANDRA order numera ... 

                    Dim frmThree_second_message_ As New frmThree_second_message()

                    If Not IsNothing(item) Then

                        first_planned_order = i
                        selected_planned = 1
                        ' Progress text built from the running position j and the batch size, for
                        ' example 2 and 3 for the second of three orders.
                        frmThree_second_message_.message = tlFensavo.Tl(3511) + " " + CStr(j) + " " + tlFensavo.Tl(3512) + " " + CStr(al_orders_to_start.Count)

                        ' The message form is shown non-modally and refreshed with DoEvents so it
                        ' appears while the order starts on this thread.
                        frmThree_second_message_.wait_until_done = True

                        frmThree_second_message_.Size = New Point(250, 125)
                        frmThree_second_message_.message_font = lblOrder.Font
                        frmThree_second_message_.text_align = "middlecenter"
                        frmThree_second_message_.StartPosition = FormStartPosition.CenterScreen

                        frmThree_second_message_.Show()
                        frmThree_second_message_.Refresh()
                        Application.DoEvents()

                        Try

                            ' The last order starts with screen updates allowed, so it alone
                            ' refreshes the screens. With three orders, j=1 and j=2 run suppressed
                            ' and j=3 does not. Nothing items do not advance j, so if one is
                            ' present the flag is only reset after the loop.
                            If j = al_orders_to_start.Count Then
                                bolSuppress_screen_updates_at_orderstart = False
                            End If

                            ' A False result marks the batch as failed. An exception is only
                            ' logged and leaves bolStart_ok unchanged.
                            If Not start_work_order_by_card_no(item) Then

                                bolStart_ok = False

                            End If

                        Catch ex As Exception

                            logg("Errors occurred in btnSearch_order_by_search (multiple start section), message : " + ex.Message)

                        End Try


                        ' Each progress form is disposed right after its order's start attempt, so
                        ' only one is on screen at a time.
                        frmThree_second_message_.Dispose()

                        j = j + 1

                    End If

                Next

            End If

            strTimeStamp_after_start = Now

            logg("Workorder start of " + CStr(al_orders_to_start.Count) + " orders took " + DateDiff(DateInterval.Second, CDate(strTimeStamp_before_start), CDate(strTimeStamp_after_start)).ToString() + " seconds.")

        Else

            Exit Sub

        End If

            ' One message covers the whole batch when at least one start returned False.
            If Not bolStart_ok Then

                show_three_second_message(tlFensavo.Tl(6940), ParentForm, Nothing, 3)

            End If

            ' Reset again here, since a Nothing item can leave the flag set after the loop.
            bolSuppress_screen_updates_at_orderstart = False

            frmKeyboard_search.Dispose()
            ds_porder.Dispose()
            al_helparray = Nothing
            al_order_list = Nothing

        Catch ex As Exception

            logg("Errors occurred in btnStart_order_by_search_Click, message : " + ex.Message)

        End Try


        Try

            ' bolStart_ok starts as True, so after_start_work_order also runs when the list was
            ' empty or when an exception was logged before any start failed.
            If bolStart_ok Then
                after_start_work_order()
            End If


        Catch ex As Exception

            logg("Errors occurred in btnStart_order_by_search, message : " + ex.Message)

        End Try

    End Sub


    ''' <summary>
    ''' Starts one planned order by its card number. The card's position in p_cardno becomes
    ''' first_planned_order, and start_torder_Click then does the start.
    ''' </summary>
    Public Sub start_planned_work_order_from_card_no(strCard_no As String)

        Dim f As New frmThree_second_message

        Dim index As Integer

        index = Array.IndexOf(p_cardno, strCard_no)

        Dim i As Integer = 1

        ' A card number missing from p_cardno gives -1 and raises an exception to the caller.
        If index > 0 Then

            first_planned_order = index
            selected_planned = 1
            f.message = tlFensavo.Tl(3511)

            f.wait_until_done = True

            f.Size = New Point(250, 125)
            f.message_font = lblOrder.Font
            f.text_align = "middlecenter"
            f.StartPosition = FormStartPosition.CenterScreen

            f.Show()
            f.Refresh()
            Application.DoEvents()

            Try

                ' An exception from the start is logged and not rethrown, so the caller cannot
                ' tell a failed start from a successful one.
                start_torder_Click(Nothing, Nothing)

            Catch ex As Exception

                logg("Errors occurred in btnSearch_order_by_search (multiple start section), message : " + ex.Message)

            End Try

            f.Dispose()

            i = i + 1

        Else
            Throw New Exception("Could not locate selected card_no : " + strCard_no)
        End If


    End Sub


    ''' <summary>
    ''' Has no body; calling it has no effect.
    ''' </summary>
    Public Sub SF78_pause()



    End Sub


    ''' <summary>
    ''' Opens the process-value dialog for this machine and the current order. If p_order_no is not
    ''' numeric, CInt throws, the exception is swallowed and the dialog does not open.
    ''' </summary>
    Private Sub tsbtnRegulate_process_values_Click(sender As Object, e As EventArgs) Handles tsbtnRegulate_process_values.Click

        Dim f As New frmRegulate_process_values

        Try
            f.machine_id = strMachine_id
            f.p_order = CInt(p_order_no)
            f.ShowDialog()
        Catch ex As Exception
        End Try

    End Sub

End Class
