' A partial form class that drives three touch-screen tabs: signing employees in and out at the
' current machine, recording deviation counts against the running order, and showing a picking
' list with its error log. Each action reads shared state such as strMachine_id, StrCompany_id and
' the special_function*_status strings, swaps objws for a proxy when BolProxy is set, then calls
' the server through either a FensavoJsonSendData request or an objws method. Sign-in and sign-out
' both finish by rebuilding the signed-in list through show_signed_in_at_machine and, when SF158
' is "active", by running its timer tick at once. Deviations are cached in AlDeviations in the
' same order as their list box, so the save handler can map a selected row back to its id.
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' When True, the sign-in handler skips the SF281 hand-off and suppresses its popups and the
    ''' sign-out-elsewhere prompt, and a failed sign-in then falls through to the list refresh
    ''' instead of exiting; it is public so code outside these handlers can set it.
    ''' </summary>
    Public bolSF281_sign_in_in_progress As Boolean
    ''' <summary>
    ''' Each element is a two-item String array holding deviation_id at index 0 and
    ''' deviation_description at index 1; position i matches row i of lstError_frequency_deviations.
    ''' </summary>
    Private AlDeviations As ArrayList
    ''' <summary>
    ''' Only the value "active" changes behaviour: a sign-in click is then handed to
    ''' sign_in_SF281_users unless bolSF281_sign_in_in_progress is set.
    ''' </summary>
    Private special_function281_status As String
    ''' <summary>
    ''' When "active", sign-in also requires validate_signed_in_at_ERP_system to accept the employee
    ''' data set, otherwise the click stops with a message.
    ''' </summary>
    Private special_function406_status As String

#Region "ManagementAtMachine"

    ''' <summary>
    ''' Sign-in runs in stages: optional SF281 hand-off, empty-id check, an optional check of where
    ''' the employee is already signed in, the sign_in_at_machine request, then a list refresh and
    ''' id reset; several stages exit early and leave the typed id in place for another try.
    ''' </summary>
    Private Sub btnManAtMachine_sign_in_Click(sender As Object, e As EventArgs) Handles btnManAtMachine_sign_in.Click

        Dim strResult As String = ""
        Dim strCurrently_signed_in_at_machine As String = ""

        ' If SF281 is active and no SF281 sign-in is running, nothing below executes; in every
        ' other case an id that trims to empty shows a short message and stops.
        If special_function281_status = "active" And bolSF281_sign_in_in_progress = False Then

            Call sign_in_SF281_users()
            Exit Sub

        Else

            If Trim(txtMan_at_machine_id.Text) = "" Then

                With New frmThree_second_message

                    .message = tlFensavo.Tl(763) & tlFensavo.Tl(1350)

                    .Font = New Font("Microsoft Sans Serif", 14.25, FontStyle.Bold)
                    .text_align = "middlecenter"
                    .Size = New Point(285, 100)
                    .parent_control = Me

                    .Show()

                End With

                Exit Sub

            End If

        End If

        If BolProxy Then
            objws = webservicelocal_proxy()
        End If

        ' The already-signed-in check runs only when SF239 status is the empty string; any other
        ' value goes straight to the sign-in request.
        If special_function239_status = "" Then

            Try
                'check if already signed in
                Dim dsResult As New DataSet

                ' The first row of the first table is read further down, so an empty result throws
                ' and the Catch below ends the click before any sign-in request.
                dsResult = verify_employee_eTouch(strMachine_id, txtMan_at_machine_id.Text).GetReturnValue

                If special_function406_status = "active" Then
                    'check if employee is signed in at ERP system, i.e. with time item type.
                    If Not validate_signed_in_at_ERP_system(dsResult) Then

                        show_three_second_message(tlFensavo.Tl(7245), ParentForm)

                        Exit Sub

                    End If

                End If
                ' DBNull is turned into an empty string, which the next test treats as not signed
                ' in anywhere, so the flow goes on to the sign-in request.
                strCurrently_signed_in_at_machine = IIf(IsDBNull(dsResult.Tables(0).Rows(0).Item("currently_signed_in_at_machine")), "", dsResult.Tables(0).Rows(0).Item("currently_signed_in_at_machine"))
                'Check if already signed in in this machine.
                If strCurrently_signed_in_at_machine <> "" Then

                    'User is already signed in, and logged to this machine
                    If Trim(strCurrently_signed_in_at_machine) = Trim(strMachine_id) Then

                        ' Outside an SF281 sign-in this stops with a notice; during one it
                        ' continues and the sign-in request is sent anyway.
                        If bolSF281_sign_in_in_progress = False Then

                            With New frmThree_second_message

                                .message = tlFensavo.Tl(4154)

                                .Font = New Font("Microsoft Sans Serif", 14.25, FontStyle.Bold)
                                .text_align = "middlecenter"
                                .Size = New Point(285, 100)
                                .parent_control = Me

                                .Show()

                            End With

                            Exit Sub

                        End If

                        'User is signed in, but to another machine
                    Else

                        ' Whatever the answer, control continues to the sign-in request below; the
                        ' answer only decides whether a sign-out request is sent first and what
                        ' gets logged.
                        If bolSF281_sign_in_in_progress = False Then

                            'Ask user if we should sign user out of the other machine
                            If MsgBox(txtMan_at_machine_id.Text & " " & tlFensavo.Tl(6196) & " [" & strCurrently_signed_in_at_machine & "]" & vbCrLf & tlFensavo.Tl(6195), vbYesNo + vbInformation) = vbYes Then

                                Dim jsWsCab As New FensavoJsonSendData(FensavoJsonFunctions.Functions.sign_out_employee_at_machine)
                                Dim jsWsCar As New FensavoReturnData

                                jsWsCab.AddValue("machine_id", strMachine_id)
                                jsWsCab.AddValue("employee_id", txtMan_at_machine_id.Text)
                                jsWsCab.AddValue("logg_message", "Signed out in eTouch at machine" & strMachine_id)
                                ' dbg is True only when StrCompany_id equals that one value and
                                ' False for every other company.
                                jsWsCab.AddValue("dbg", IIf(StrCompany_id = "1001", True, False))
                                jsWsCar = jsWsCab.Execute()

                                ' A call_code of 0 is treated as success; any other code keeps the
                                ' server's call_message for the log line.
                                If jsWsCar.call_code = 0 Then
                                    strResult = "OK"
                                Else
                                    strResult = jsWsCar.call_message
                                End If

                                Call logg("btnManAtMachine_sign_in_Click : User actively chose to sign out employee " & txtMan_at_machine_id.Text & " by pressing YES in dialogue-box. Call to objws.fensavo_sign_out_employee_at_machine resulted in " & strResult.ToString)

                            Else

                                Call logg("btnManAtMachine_sign_in_Click : User actively chose NOT to sign out employee " & txtMan_at_machine_id.Text & " by pressing NO in dialogue-box.")

                            End If

                        End If

                    End If

                End If

            Catch ex As Exception

                Call logg("Errors occurred in btnManAtMachine_sign_in, checking if employee is already signed in, message : " & ex.Message)
                ' The Catch covers the lookup, the ERP check and the optional sign-out, so any
                ' exception in them aborts the click before the sign-in request.
                MsgBox(tlFensavo.Tl(4340) & vbCrLf & tlFensavo.Tl(4141), vbCritical, StrApp)
                Exit Sub

            End Try

        End If

        'Sign in employee
        Dim jsWsCa As New FensavoJsonSendData(FensavoJsonFunctions.Functions.sign_in_at_machine)
        Dim jsWsCr As New FensavoReturnData

        jsWsCa.AddValue("machine_id", strMachine_id)
        jsWsCa.AddValue("employee", txtMan_at_machine_id.Text)

        ' The debug value is added only for that one company id; other companies send only
        ' machine_id and employee.
        If StrCompany_id = "5008" Then
            jsWsCa.AddValue("debug", True)
        End If

        jsWsCr = jsWsCa.Execute()

        ' The returned data set is fetched but only the popup text depends on success here; during
        ' an SF281 sign-in no popup appears.
        If jsWsCr.call_code = 0 Then

            If bolSF281_sign_in_in_progress = False Then

                Dim dmgr As New frmThree_second_message

                Dim ds As DataSet = jsWsCr.GetReturnValue()

                dmgr.message = tlFensavo.Tl(6973)

                dmgr.Font = New Font("Microsoft Sans Serif", 14.25, FontStyle.Bold)
                dmgr.text_align = "middlecenter"
                dmgr.Size = New Point(285, 100)
                dmgr.parent_control = Me
                dmgr.Show()

            End If

        Else

            ' During an SF281 sign-in a failure is silent and execution goes on to refresh the
            ' list and clear the id, so a batch of sign-ins is not interrupted.
            If bolSF281_sign_in_in_progress = False Then

                ' A failure with a translation id above zero shows that text and exits before the
                ' list refresh and before the id is cleared. A failure without one shows the
                ' returned message and exits the same way.
                If jsWsCr.call_message_translation > 0 Then
                    show_three_second_message(tlFensavo.Tl(jsWsCr.call_message_translation), ParentForm)
                    Exit Sub
                Else
                    show_three_second_message(jsWsCr.call_message, ParentForm)
                    Exit Sub
                End If
            End If

        End If

        'Show signed in at machine.
        Call show_signed_in_at_machine(strMachine_id)

        ' The SF158 timer handler is called directly with Nothing for sender and args so its work
        ' runs immediately after the sign-in instead of waiting for the next tick.
        If special_function158_status = "active" Then

            tmrSF158_Tick(Nothing, Nothing)

        End If

        ' Clearing the id last means it is reset only on paths that reach here; every early Exit
        ' Sub above leaves it in the box.
        txtMan_at_machine_id.Text = ""

    End Sub
    ''' <summary>
    ''' Rebuilds lstManAtMachine_signed_in from get_signed_in_at_machine; the list is cleared before
    ''' the request, so a failed or non-zero call_code leaves it empty and the error is only logged.
    ''' </summary>
    Private Sub show_signed_in_at_machine(ByVal strmachine_id As String)

        Dim ds As DataSet
        Dim ii As Integer = 0

        If BolProxy Then
            objws = webservicelocal_proxy()
        End If

        Try

            lstManAtMachine_signed_in.Items.Clear()

            Dim jsWsa As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_signed_in_at_machine)
            Dim jsWsr As FensavoReturnData

            jsWsa.AddValue("machine_id", strmachine_id)
            jsWsr = jsWsa.Execute()
            If jsWsr.call_code = 0 Then
                ds = jsWsr.GetReturnValue()
            End If

            ' ds is only filled when call_code is 0, and ds_is_valid gates the loop so an unusable
            ' result adds no rows.
            If ds_is_valid(ds) Then
                Do Until ii = ds.Tables(0).Rows.Count

                    ' Shows employee_name, falling back to employee_number when the name is empty;
                    ' for example a row with name "" and number "1234" appears as "1234". The
                    ' sign-out handler later sends this same text as employee_name.
                    lstManAtMachine_signed_in.Items.Add(IIf(ds.Tables(0).Rows(ii).Item("employee_name") = "", ds.Tables(0).Rows(ii).Item("employee_number"), ds.Tables(0).Rows(ii).Item("employee_name")))
                    ii += 1

                Loop
            End If

        Catch ex As Exception

            Call logg("errors occurred in show_signed_in_at_machine, message : " & ex.Message)

        End Try

    End Sub
    ''' <summary>
    ''' All ten digit buttons share this handler and append their late-bound Text, so each button's
    ''' caption must be exactly its digit.
    ''' </summary>
    Private Sub btnMan_at_machine_key_Click(sender As Object, e As EventArgs) Handles btnMan_at_machine_key_0.Click, btnMan_at_machine_key_3.Click, btnMan_at_machine_key_2.Click, btnMan_at_machine_key_1.Click, btnMan_at_machine_key_6.Click, btnMan_at_machine_key_5.Click, btnMan_at_machine_key_4.Click, btnMan_at_machine_key_9.Click, btnMan_at_machine_key_8.Click, btnMan_at_machine_key_7.Click

        txtMan_at_machine_id.Text = txtMan_at_machine_id.Text & sender.text

    End Sub
    Private Sub btnMan_at_machine_key_C_Click(sender As Object, e As EventArgs) Handles btnMan_at_machine_key_C.Click
        txtMan_at_machine_id.Text = ""
    End Sub
    ''' <summary>
    ''' Enter (CR or LF) with at least two characters typed hands the id, plus a trailing CrLf, to
    ''' txtExternal_input; a shorter id is ignored.
    ''' </summary>
    Private Sub txtMan_at_machine_id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMan_at_machine_id.KeyPress

        Try

            If Len(txtMan_at_machine_id.Text) > 1 AndAlso (e.KeyChar = vbCr Or e.KeyChar = vbLf) Then

                txtExternal_input.Text = txtMan_at_machine_id.Text & vbCrLf

            End If

        Catch ex As Exception

            Call logg("Errors occurred in txtMan_at_machine_id_TextChanged, message : " & ex.Message)

        End Try

    End Sub
    Private Sub txtMan_at_machine_id_TextChanged(sender As Object, e As EventArgs) Handles txtMan_at_machine_id.TextChanged
    End Sub
    ''' <summary>
    ''' Opens the sign-in tab with an empty id field and a freshly loaded list; the back button is
    ''' disabled during the load and the Finally turns it back on even if the load throws.
    ''' </summary>
    Private Sub man_at_machine_Click(sender As Object, e As EventArgs) Handles man_at_machine.Click

        Try

            txtMan_at_machine_id.Text = ""

            back_to_main_tab.Enabled = False
            Call show_signed_in_at_machine(strMachine_id)

            tabeTouch.SelectTab(tabpMan_at_machine)
            txtMan_at_machine_id.Focus()

        Catch ex As Exception

            Call logg("Errors occurred in man_at_machine_click, message : " & ex.Message)

        Finally

            back_to_main_tab.Enabled = True

        End Try

    End Sub
    ''' <summary>
    ''' Signs out employees picked in the list, or else the typed id, or shows a notice if neither
    ''' is given; bolShow_SF17_form starts True and is cleared for the notice, for a not-signed-in
    ''' result and on any exception, which decides whether the SF17 form opens at the end.
    ''' </summary>
    Private Sub btnManAtMachine_sign_out_Click(sender As Object, e As EventArgs) Handles btnManAtMachine_sign_out.Click

        Dim bolShow_SF17_form As Boolean = True
        Dim strResult As String = ""
        Dim idx As Integer
        Dim fm As DevExpress.Utils.WaitDialogForm = Nothing

        If BolProxy Then
            objws = webservicelocal_proxy()
        End If

        Try

            'Sign complete out employee
            Dim jsWsCb As New FensavoJsonSendData(FensavoJsonFunctions.Functions.sign_out_employee_at_machine)
            Dim jsWsCr As New FensavoReturnData
            ' A list selection takes priority, so any typed id is ignored while an entry is
            ' selected.
            If lstManAtMachine_signed_in.SelectedIndex >= 0 Then

                'User chose to sign out employee from list

                fm = New DevExpress.Utils.WaitDialogForm(tlFensavo.Tl(5983), tlFensavo.Tl(5982), New Size(300, 80), Me)

                ' Each selected entry is sent in turn by its displayed text as employee_name; each
                ' result is logged on its own and a failed call does not stop the loop.
                For Each idx In lstManAtMachine_signed_in.SelectedIndices
                    fm.Caption = tlFensavo.Tl(5984) & lstManAtMachine_signed_in.Items(idx).ToString

                    jsWsCb.AddValue("machine_id", strMachine_id)
                    jsWsCb.AddValue("employee_name", lstManAtMachine_signed_in.Items(idx).ToString)
                    jsWsCb.AddValue("logg_message", "Signed out in eTouch at machine" & strMachine_id)
                    jsWsCb.AddValue("dbg", IIf(StrCompany_id = "1001", True, False))
                    jsWsCr = jsWsCb.Execute()

                    If jsWsCr.call_code = 0 Then
                        strResult = "OK"
                    Else
                        strResult = jsWsCr.call_message
                    End If

                    Call logg("btnManAtMachine_sign_out_Click : [Index = " & idx.ToString & "] Employee " & lstManAtMachine_signed_in.Items(idx) & " was selected for signing out (selected in list) via objWs.fensavo_sign_out_employee_at_machine_by_name. Result was : [" & strResult & "]")

                Next

            ElseIf Len(Trim(txtMan_at_machine_id.Text)) > 0 Then

                'User enterered employee-number to sign out

                jsWsCb.AddValue("machine_id", strMachine_id)
                jsWsCb.AddValue("employee_id", txtMan_at_machine_id.Text)
                jsWsCb.AddValue("logg_message", "Signed out in eTouch at machine" & strMachine_id)
                jsWsCb.AddValue("dbg", IIf(StrCompany_id = "1001", True, False))
                jsWsCr = jsWsCb.Execute()

                If jsWsCr.call_code = 0 Then
                    strResult = "OK"
                Else
                    strResult = jsWsCr.call_message
                End If

                Call logg("btnManAtMachine_sign_out_Click : Employee " & txtMan_at_machine_id.Text & " was selected for signing out (entered employee-number) via objWs.fensavo_sign_out_employee_at_machine_by_name. Result was : [" & strResult & "]")

                ' The result is compared with an exact literal server message; a match means the
                ' employee was not signed in, shows a notice and suppresses the SF17 form.
                If strResult = "Ej instämplad" Then

                    'Employee was not signed in.

                    With New frmThree_second_message

                        .message = tlFensavo.Tl(1396)

                        .Font = New Font("Microsoft Sans Serif", 14.25, FontStyle.Bold)
                        .text_align = "middlecenter"
                        .Size = New Point(285, 100)
                        .parent_control = Me

                        .Show()

                    End With

                    bolShow_SF17_form = False

                ElseIf strResult = "error" Then
                    'Fensavo is having trouble contions, user should ask supervisor for advice.
                    MsgBox(tlFensavo.Tl(3734), vbOKOnly + vbInformation, tlFensavo.Tl(3735))
                End If

            Else

                'User pressed btnManAtMachine_sign_out without having selected any specific employee

                'nothing to sign out.

                With New frmThree_second_message

                    .message = tlFensavo.Tl(3737)

                    .Font = New Font("Microsoft Sans Serif", 14.25, FontStyle.Bold)
                    .text_align = "middlecenter"
                    .Size = New Point(285, 100)
                    .parent_control = Me

                    .Show()

                End With

                bolShow_SF17_form = False

            End If

        Catch ex As Exception

            Call logg("errors occurred in btnManAtMachine_sign_out_Click, message : " & ex.Message)
            bolShow_SF17_form = False

        Finally

            ' The wait dialog exists only in the list branch, so the Nothing check is needed
            ' before closing it.
            If Not IsNothing(fm) Then

                fm.Close()
                fm.Dispose()

            End If

        End Try

        ' The list is rebuilt on every path, including after an exception, so it always reflects
        ' the server after a sign-out attempt.
        Call show_signed_in_at_machine(strMachine_id)

        If special_function158_status = "active" Then

            tmrSF158_Tick(Nothing, Nothing)

        End If

        ' SF17 opens only when its status is "active" and none of the suppressing cases above
        ' occurred; an "error" result still opens it.
        If bolShow_SF17_form And special_function17_status = "active" Then
            show_SF17_form()
        End If

    End Sub
    Private Sub picTop_Click(sender As Object, e As EventArgs) Handles picTop.Click
    End Sub
    Private Sub lstManAtMachine_signed_in_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstManAtMachine_signed_in.SelectedIndexChanged
        Dim index As Integer = lstManAtMachine_signed_in.SelectedIndex
    End Sub

#End Region
    ''' <summary>
    ''' Refreshes the running-order data through read_running_orders with row 0 and False, then
    ''' returns the batch number at position intBatch_running, or an empty string when that slot is
    ''' Nothing.
    ''' </summary>
    Public Function get_running_batch() As String
        'Returns BATCH_NR if order has a batch id - Might be obsolete in future
        'Used in eRunning orders, error_frequency

        Dim Row As Integer = 0

        Call read_running_orders(Row, False)

        If Not IsNothing(r_batch_no(intBatch_running)) Then
            get_running_batch = r_batch_no(intBatch_running).ToString
        Else
            get_running_batch = ""
        End If

    End Function
    ''' <summary>
    ''' Unlike get_running_batch, this does not refresh the running-order data and always reads slot
    ''' 1 of r_cardno.
    ''' </summary>
    Public Function get_running_card_no() As String
        'Returns CARD_NO if order has a batch id - Might be obsolete in future
        'Used in eRunning orders, error_frequency

        If Not IsNothing(r_cardno(1)) Then
            get_running_card_no = r_cardno(1)
        Else
            get_running_card_no = ""
        End If

    End Function
    ''' <summary>
    ''' Returns the shared p_order_no as is, or an empty string when it has never been set.
    ''' </summary>
    Public Function get_running_p_order_no() As String
        'Returns p_order_no
        'Used in eRunning orders, error_frequency

        If Not IsNothing(p_order_no) Then
            get_running_p_order_no = p_order_no
        Else
            get_running_p_order_no = ""
        End If

    End Function

#Region "error_frequency"

    ''' <summary>
    ''' load_deviations must run before show_deviations, because the list box is filled only from
    ''' what AlDeviations holds.
    ''' </summary>
    Private Sub error_frequency_Click(sender As Object, e As EventArgs) Handles error_frequency.Click

        back_to_main_tab.Enabled = False
        back_to_main_tab.Enabled = True

        Call load_deviations()

        Call show_deviations()

        tabeTouch.SelectTab(tabpError_frequency)

    End Sub
    ''' <summary>
    ''' AlDeviations is cleared before the request, so after an exception it holds only the rows
    ''' copied before the failure.
    ''' </summary>
    Private Sub load_deviations()

        If BolProxy Then
            objws = webservicelocal_proxy()
        End If

        AlDeviations.Clear()

        Dim ds As DataSet
        Dim i As Integer

        Try

            ds = objws.fensavo_get_deviations_list_by_machine(StrCompany_id, StrCompany_key, strMachine_id)

            If Not IsNothing(ds) Then

                Do Until i = ds.Tables(0).Rows.Count

                    ' Both values are placed in a String array; a value that cannot become a
                    ' String throws and the Catch keeps the rows added so far.
                    Dim _deviation() As String = New String() {ds.Tables(0).Rows(i).Item("deviation_id"), ds.Tables(0).Rows(i).Item("deviation_description")}

                    AlDeviations.Add(_deviation)
                    i = i + 1

                Loop

            End If

        Catch ex As Exception

            Call logg("Errors occurred in load_deviations, message : " & ex.Message)

        End Try

    End Sub
    ''' <summary>
    ''' Rows are added in AlDeviations order and show only the description at index 1, keeping list
    ''' index and cache index aligned.
    ''' </summary>
    Private Sub show_deviations()

        Dim i As Integer = 0

        Call lstError_frequency_deviations.Items.Clear()

        Do Until i = AlDeviations.Count

            Call lstError_frequency_deviations.Items.Add(AlDeviations.Item(i)(1))
            i = i + 1

        Loop

    End Sub
    ''' <summary>
    ''' Saves a count for the selected deviation against the running order; the save button is
    ''' disabled during the call so a second press cannot send the count twice.
    ''' </summary>
    Private Sub btnError_frequency_save_Click(sender As Object, e As EventArgs) Handles btnError_frequency_save.Click

        Dim strResult As String = ""
        Dim index As String
        Dim p_order As Integer
        Dim shift As Integer
        Dim cQty As Integer = 1

        btnError_frequency_save.Enabled = False

        lblError_frequency_status.Text = ""

        If BolProxy Then
            objws = webservicelocal_proxy()
        End If

        Try

            back_to_main_tab.Enabled = False

            'Find what deviation the user choosed
            If lstError_frequency_deviations.SelectedIndex <> -1 Then

                ' The deviation id comes from index 0 of the cached pair at the selected row,
                ' relying on show_deviations having kept the same order.
                index = AlDeviations.Item(lstError_frequency_deviations.SelectedIndex)(0)

                ' With no running order, -1 is sent as the order number; a p_order_no that is not
                ' numeric makes CInt throw, which lands in the Catch.
                If IsNothing(p_order_no) Then
                    p_order = -1
                Else
                    p_order = CInt(p_order_no)
                End If

                If Not IsNothing(intShift) Then
                    shift = intShift
                End If

                ' A non-numeric quantity becomes 1; a numeric one is rounded by CInt using
                ' banker's rounding, so "3" gives 3 and "2.5" gives 2.
                If IsNumeric(txtError_frequency_qty.Text) Then
                    cQty = CInt(txtError_frequency_qty.Text)
                Else
                    cQty = 1
                End If

                strResult = objws.fensavo_save_deviation_qty_3_0_S(StrCompany_id, StrCompany_key, index, strMachine_id, p_order, intShift, cQty)

                ' Any result other than OK, in any letter case, is turned into an exception so the
                ' Catch logs it with the company, deviation and machine ids.
                If UCase(strResult) <> "OK" Then
                    Throw New Exception("Webservice function fensavo_save_deviation returned an error when called, check ws-log for further details." & vbCrLf & "Details: Company_id : " & StrCompany_id & vbCrLf & "Deviation_id:" & index & vbCrLf & "Machine_id:" & strMachine_id)
                End If

            Else

                ' Exit Sub here still runs the Finally, so the back button is re-enabled.
                MsgBox(tlFensavo.Tl(2524), vbInformation, "Fensavo eTouch")
                btnError_frequency_save.Enabled = True

                Exit Sub

            End If

        Catch ex As Exception

            Call logg("Errors occurred in btnError_frequency_save_Click, message : " & ex.Message)
            btnError_frequency_save.Enabled = True

        Finally

            back_to_main_tab.Enabled = True

        End Try

        ' strResult stays "" when an exception occurs before the call returns, so this shows the
        ' failure text; on success one text is used for exactly one unit and another for any other
        ' count.
        If UCase(strResult) <> "OK" Then
            lblError_frequency_status.Text = tlFensavo.Tl(2521)
        Else

            If cQty = 1 Then
                lblError_frequency_status.Text = cQty.ToString & tlFensavo.Tl(2522)
            Else
                lblError_frequency_status.Text = cQty.ToString & tlFensavo.Tl(2523)
            End If

            txtError_frequency_qty.Text = ""

        End If

        btnError_frequency_save.Enabled = True

    End Sub
    ''' <summary>
    ''' Returns to the running-orders tab when SF213 is active, otherwise to the tab named
    ''' "tabpOrder", and clears the quantity field in the Finally whatever happens.
    ''' </summary>
    Private Sub btnError_frequency_cancel_Click(sender As Object, e As EventArgs) Handles btnError_frequency_cancel.Click

        Try

            If special_function213_status = "active" Then
                tabeTouch.SelectTab(tabpRunning_orders)
            Else
                tabeTouch.SelectTab("tabpOrder")
            End If

        Catch ex As Exception

        Finally

            txtError_frequency_qty.Text = ""

        End Try

    End Sub

#End Region

#Region "other_menu"

    Private Sub other_menu_choose_production_variant_Click(sender As Object, e As EventArgs) Handles other_menu_choose_production_variant.Click

        ' A blank running order shows a fixed message and frmSF16 is not opened.
        If Trim(get_current_running_order_eTouch()) = "" Then
            MsgBox("Produktionsvariant kan inte väljas då ingen order körs.", vbCritical, "Fensavo - eTouch")
            Exit Sub
        End If

        frmSF16.Show()

    End Sub
    Private Sub other_menu_deviation_statistics_Click(sender As Object, e As EventArgs)
    End Sub

#End Region

#Region "functions_menu2"

    Private Sub functions_menu2_show_functions_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub functions_menu2_Click(sender As Object, e As EventArgs)
    End Sub

#End Region

#Region "eTouchLager"

    Private Sub functions_menu_show_warehouse_refill_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub tabpWarehouse_refill_Click(sender As Object, e As EventArgs) Handles tabpManage_pickinglist.Click
    End Sub

#End Region

#Region "eTouchManagePickingList"

    ''' <summary>
    ''' Both grids receive their data views before the tab is selected; each picking-list column is
    ''' then sized to its displayed cells, headers excluded.
    ''' </summary>
    Private Sub functions_menu_show_picking_list_Click(sender As Object, e As EventArgs)

        dgvManage_pickinglist_pickinglist.DataSource = load_picking_list()
        dgvManage_pickinglist_error_log.DataSource = load_picking_list_errors()

        tabeTouch.SelectTab(tabpManage_pickinglist)

        For Each col As DataGridViewColumn In dgvManage_pickinglist_pickinglist.Columns
            col.Width = col.GetPreferredWidth(DataGridViewAutoSizeColumnMode.DisplayedCells, False)
        Next


    End Sub
    ''' <summary>
    ''' Columns are cleared first so the grid builds its columns from the new view; the list is
    ''' fetched by strMachine_name_Monitor, and on an exception the function returns Nothing,
    ''' leaving the grid without data.
    ''' </summary>
    Private Function load_picking_list() As DataView

        If BolProxy Then
            objws = webservicelocal_proxy()
        End If

        Dim dv As DataView

        Try

            dgvManage_pickinglist_pickinglist.Columns.Clear()

            dv = objws.fensavo_get_pickinglist_Monitor(strMachine_name_Monitor).Tables(0).DefaultView

        Catch ex As Exception

            Call logg("Errors occurred in load_picking_list, message : " & ex.Message)

        End Try

        Return dv

    End Function
    ''' <summary>
    ''' The error log is fetched by company id and key, not by machine, and on an exception Nothing
    ''' is returned just as in load_picking_list.
    ''' </summary>
    Private Function load_picking_list_errors() As DataView

        If BolProxy Then
            objws = webservicelocal_proxy()
        End If

        Dim dv As DataView

        Try

            dgvManage_pickinglist_error_log.Columns.Clear()

            dv = objws.fensavo_get_pickinglist_errors(StrCompany_id, StrCompany_key).Tables(0).DefaultView

        Catch ex As Exception

            Call logg("Errors occurred in load_picking_list, message : " & ex.Message)

        End Try

        Return dv

    End Function
    ''' <summary>
    ''' Fills the picking-list grid by hand instead of binding: one column per data-set column,
    ''' named and headed by its column name, then one grid row per data row from its ItemArray; a
    ''' Nothing data set leaves the grid unchanged.
    ''' </summary>
    Private Sub fill_picking_list(ds As DataSet)

        If Not IsNothing(ds) Then

            Dim i As Integer

            dgvManage_pickinglist_pickinglist.Columns.Clear()
            dgvManage_pickinglist_pickinglist.ColumnCount = ds.Tables(0).Columns.Count

            Do Until i = ds.Tables(0).Columns.Count

                dgvManage_pickinglist_pickinglist.Columns(i).Name = ds.Tables(0).Columns(i).ColumnName
                dgvManage_pickinglist_pickinglist.Columns(i).HeaderText = ds.Tables(0).Columns(i).ColumnName
                i += 1

            Loop

            Dim row As New DataGridViewRow
            i = 0

            Do Until i = ds.Tables(0).Rows.Count

                Call dgvManage_pickinglist_pickinglist.Rows.Add(ds.Tables(0).Rows(i).ItemArray)

                i += 1

            Loop

        End If

    End Sub
    ''' <summary>
    ''' show_tab is called with False to leave the picking-list tab.
    ''' </summary>
    Private Sub btnManage_picking_list_back_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnManage_picking_list_back.Click
        Call show_tab(False)
    End Sub

#End Region

End Class
