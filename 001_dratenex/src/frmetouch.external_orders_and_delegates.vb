' Gathers the frmetouch entry points that other code calls to drive the form, such as ending a
' chosen running order, starting by part, storing an order selection and opening the stop-reason
' menu. It also holds the special-feature handlers and a periodic SF429 check, together with the
' delegates, enums and structures the form uses. Every server exchange follows one pattern: build
' a FensavoJsonSendData, add values with AddValue, call Execute, require call_code = 0, then check
' the DataSet with ds_is_valid before reading any table. The SF429 timer, the SF429 menu item and
' show_SF429_form share bolSF429_form_is_loaded, so at most one SF429 dialog is open at a time.
Imports Okuma.ToolDataSystem.Fensavo.CustomSettings
Imports Okuma.ToolDataSystem.Fensavo.CRWebservice
Imports DevExpress.XtraPdfViewer
Imports dratenex.modPLC
Imports dratenex.modShared
Imports System.Threading
Imports DevExpress.DataAccess.Native.Excel
Imports Bugsnag
Imports DevExpress.XtraCharts

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Raised from the form's ResizeBegin handler with no arguments, so listeners learn only that a
    ''' resize has started and get no sizes.
    ''' </summary>
    Public Event evtEtouch_form_resize_begin As evtEtouch_form_resize_beginEventHandler
    ''' <summary>
    ''' Parallel to r_cardno: get_sf340_suggested_qty returns the element at the same index as the
    ''' matching card number.
    ''' </summary>
    Private r_dblsf340_suggested_qty() As Double
    ''' <summary>
    ''' True only while show_SF429_form has its modal dialog open; the timer tick and
    ''' show_SF429_form both test it so that a second dialog is not opened.
    ''' </summary>
    Private bolSF429_form_is_loaded As Boolean

    Private Sub txtGood_qty_number_TextChanged(sender As Object, e As EventArgs) Handles txtGood_qty_number.TextChanged
        ' Runs on every text change, so pasted or typed text is filtered as it arrives.
        allow_only_numbers(sender)
    End Sub
    Private Sub frmetouch_ResizeBegin(sender As Object, e As System.EventArgs) Handles Me.ResizeBegin
        RaiseEvent evtEtouch_form_resize_begin()
    End Sub
    ''' <summary>
    ''' Ends the running order selected through the parameter
    ''' </summary>
    ''' <param name="intSelected_order_to_end"></param>
    Public Sub external_end_order(intSelected_order_to_end As Integer)
        Try
            ' Both selection fields are set before the stop call, so stop_work_order(False) runs
            ' with them in place; its result goes straight to after_stop_work_order.
            intChoose_running_orders = intSelected_order_to_end
            bolChoose_running_orders = True
            after_stop_work_order(stop_work_order(False), False)
        Catch ex As Exception
            logg("Errors occurred in frmeTouch, external_end_order, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Public Sub external_start_order_by_part()
        Try
            ' Reuses the button's click handler with no sender or event args, so that handler must
            ' not depend on either of them.
            btnStart_order_parts_Click(Nothing, Nothing)
        Catch ex As Exception
            logg("Errors occurred in frmeTouch, external_start_order_by_part, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub tmrSF429_Tick(sender As Object, e As EventArgs) Handles tmrSF429.Tick
        If Not bolSF429_form_is_loaded Then
            Try
                ' Only queried while no SF429 dialog is open; the form's message loop keeps
                ' running during ShowDialog, so ticks still arrive then and are skipped by the
                ' flag.
                Dim clScheduledstate_from_server As New FensavoJsonSendData(FensavoJsonFunctions.Functions.sf429)
                Dim stReturn_value As New FensavoReturnData
                Dim dsResult As DataSet
                clScheduledstate_from_server.AddValue("feature", "get_status")
                clScheduledstate_from_server.AddValue("machine_id", strMachine_id)
                stReturn_value = clScheduledstate_from_server.Execute
                ' A failed call or an empty result counts as verified, and no dialog is shown.
                ' Only a first cell equal to False opens it. Exceptions are only logged.
                If stReturn_value.call_code = 0 Then
                    dsResult = stReturn_value.GetReturnValue
                    If ds_is_valid(dsResult) Then
                        ' A first cell of False does not open the dialog directly: show_SF429_form
                        ' queries the server again and decides from its "res" column.
                        If dsResult.Tables(0).Rows(0)(0) = False Then
                            show_SF429_form()
                        End If
                    Else
                        logg("tmrSF429_Tick : Succeeded checking status, but returnvalue was empty, assuming verification was done.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If
                Else
                    logg("tmrSF429_Tick : Could not verify status of SF429, assuming it was verified.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If
            Catch ex As Exception
                logg("Exception in frmeTouch.tmrSF429_Tick, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            End Try
        End If
    End Sub
    Public Sub show_SF429_form()
        ' Stays False when the call fails or returns no rows, so unlike the timer this method
        ' treats an unreachable server as not verified.
        Dim bolVerified_status As Boolean = False
        Dim stReturn_value As New FensavoReturnData
        Dim clScheduledstate_from_server As New FensavoJsonSendData(FensavoJsonFunctions.Functions.sf429)
        Dim dsResult As DataSet
        clScheduledstate_from_server.AddValue("feature", "get_status")
        clScheduledstate_from_server.AddValue("machine_id", strMachine_id)
        stReturn_value = clScheduledstate_from_server.Execute
        Dim frm As frmEmpty_user_control_form
        If stReturn_value.call_code = 0 Then
            dsResult = stReturn_value.GetReturnValue
            If ds_is_valid(dsResult) Then
                ' Only the string "1" in column "res" counts as verified; any other value leaves
                ' the dialog eligible to open.
                bolVerified_status = IIf(dsResult.Tables(0).Rows(0)("res") = "1", True, False)
            End If
        End If
        ' The dialog opens only when the EAN form is closed, no SF429 dialog is open and the
        ' server has not reported verification.
        If Not bolfrmEANisLoaded AndAlso Not bolSF429_form_is_loaded AndAlso Not bolVerified_status Then
            ' Both part arrays must exist because element 1 of each is read below; if either is
            ' missing, the method returns without a message.
            If IsNothing(r_part) OrElse IsNothing(r_part_type_id) Then
                Exit Sub
            End If
            Dim uc_sf429 As ucSF429
            'As long as the ean-form is not loaded and the verification has not been successfull we want to check if we should display the form at certain intervals
            If String.IsNullOrEmpty(r_part(1)) Then
                'If the back-end code hasn't been set, that's an error in the setup of the customer - please set a valid value
                MsgBox(tlFensavo.Tl(7597), MsgBoxStyle.Critical, StrApp)
                Exit Sub
            ElseIf r_part_type_id(1) <> "5" Then
                ' Only part type "5" may open the dialog. For any other type, the message has [X]
                ' replaced by the part code and [Y] by the type id.
                MsgBox(tlFensavo.Tl(7598).Replace("[X]", r_part(1)).Replace("[Y]", r_part_type_id(1).ToString), MsgBoxStyle.Information)
                Exit Sub
            End If
            Try

                frm = New frmEmpty_user_control_form
                uc_sf429 = New ucSF429(strMachine_id)
                frm.Controls.Add(uc_sf429)
                uc_sf429.Dock = DockStyle.Fill
                uc_sf429.Location = New Point(0, 0)
                uc_sf429.Visible = True
                ' Setting the minimum and maximum size equal to this size fixes the dialog at 1191
                ' by 500, so the user cannot resize it.
                frm.Size = New Point(1191, 500)
                frm.MaximumSize = frm.Size
                frm.MinimumSize = frm.Size
                frm.ControlBox = False
                frm.Text = ""
                frm.WindowState = FormWindowState.Normal
                frm.ControlBox = True
                frm.StartPosition = FormStartPosition.CenterScreen
                'Mark the form as loaded  - this will keep it from trying to open another instance until this one has been closed
                bolSF429_form_is_loaded = True
                ' ShowDialog blocks until the user closes the dialog, and the Finally block then
                ' clears the flag and disposes the form.
                frm.ShowDialog()
            Catch ex As Exception
                logg("Errors occurred in tsmiRecreate_calendar_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiRecreate_calendar_Click", BreadcrumbType.Log, Nothing)
                bugsnagClient.Notify(ex)
            Finally
                'Set form status to closed when closing
                bolSF429_form_is_loaded = False
                ' frm is declared outside the Try, so it is still Nothing if construction failed,
                ' and the check keeps Dispose from being called on Nothing.
                If Not IsNothing(frm) Then frm.Dispose()
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Sets what order to used to suggest the quantity when passing orders, using indicies from the other running orders
    ''' </summary>
    ''' <param name="strLast_card_no_selected_external"></param>
    ''' <param name="strLast_wo_selected_external"></param>
    ''' <param name="intLast_op_selected_external"></param>
    ''' <param name="intSelected_running_order_external"></param>
    ''' <param name="strLast_part_no_selected_external"></param>
    Public Sub external_selection_performed(strLast_card_no_selected_external As String, strLast_wo_selected_external As String,
                                            intLast_op_selected_external As Integer, intSelected_running_order_external As Integer,
                                            strLast_part_no_selected_external As String)
        Try
            strLast_card_no_selected = strLast_card_no_selected_external
            strLast_wo_selected = strLast_wo_selected_external
            strLast_part_no_selected = strLast_part_no_selected_external
            ' Stores the index of the chosen running order; the pallet-flag print handler reads it
            ' as an index into r_cardno.
            selected_running = intSelected_running_order_external
            ' The operation number arrives as an Integer but is kept as text.
            strLast_op_selected = intLast_op_selected_external.ToString
            bolChoose_running_orders = True

            intChoose_running_orders = 0 'Must be set, as the function become_active() always resets the value to zero

        Catch ex As Exception
            logg("Exception occurred in frmeTouch, external_selection_performed, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Simulates a tap of the stop reason menu through an external call
    ''' </summary>
    Public Sub external_code_stopreason()
        Try
            ' Any exception from the stop-reason menu is discarded without logging.
            stop_reason_menu_Click(Nothing, Nothing)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub tsbtnSF336_Click(sender As Object, e As EventArgs) Handles tsbtnSF336.Click
        Try
            ' Selects the page by its control name, so renaming that tab page would make this call
            ' fail, and the failure is silently swallowed.
            tabeTouch.SelectTab("tabpAlternative_startpage")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Walks r_cardno, counting positions until a match is found. For example, with r_cardno = {"",
    ''' "A1", "B2"} and card "B2", i reaches 2 and the result is r_dblsf340_suggested_qty(2).
    ''' </summary>
    Private Function get_sf340_suggested_qty(strCard_no As String) As Double
        Try
            Dim i As Integer = 0
            For Each strCard As String In r_cardno
                If strCard <> strCard_no Then
                    i += 1
                Else
                    Return r_dblsf340_suggested_qty(i)
                End If
            Next
            ' An unknown card gives 0. A missing array or a shorter quantity array raises an
            ' exception, which is logged and also gives 0.
            Return 0
        Catch ex As Exception
            logg("Exception occurred in get_sf340_suggested_qty, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return 0
    End Function

    Private Sub txtPallet_flag_prod_qty_Click(sender As Object, e As EventArgs) Handles txtPallet_flag_prod_qty.Click

    End Sub

    Private Sub txtPallet_flag_scrap_qty_Click(sender As Object, e As EventArgs) Handles txtPallet_flag_scrap_qty.Click

    End Sub

    Private Sub txtNoOfCopies_Click(sender As Object, e As EventArgs) Handles txtNoOfCopies.Click

    End Sub
    Public Function real_or_test_fenlenex() As Boolean
        ' Gives True only for company id 5054. For 1001 and for any other id it gives False,
        ' because a VB Boolean function that reaches its end without Return yields the default
        ' False.
        If StrCompany_id = "5054" Then
            Return True
        ElseIf StrCompany_id = "1001" Then
            Return False
        End If
    End Function

    ''' <summary>
    ''' Copies the size and the first 11 column styles (indices 0 to 10) from source to target.
    ''' </summary>
    Private Sub copy_row_settings_to_header(ByRef source As TableLayoutPanel, ByRef target As TableLayoutPanel)
        Try
            target.Size = source.Size
            ' Either panel having fewer than 11 column styles throws here, and the empty Catch
            ' stops the copy at that point.
            For i As Integer = 0 To 10
                target.ColumnStyles(i).SizeType = source.ColumnStyles(i).SizeType
                target.ColumnStyles(i).Width = source.ColumnStyles(i).Width
            Next
            ' Forms a chain. Calling with the heading as target also copies row 1 to row 2, which
            ' in turn copies row 2 to row 3, then 3 to 4, then 4 to 5.
            If target.Name = "tlpPlanned_order_heading" Then copy_row_settings_to_header(tlpPlanned_order_row_1, tlpPlanned_order_row_2)
            If target.Name = "tlpPlanned_order_row_2" Then copy_row_settings_to_header(tlpPlanned_order_row_2, tlpPlanned_order_row_3)
            If target.Name = "tlpPlanned_order_row_3" Then copy_row_settings_to_header(tlpPlanned_order_row_3, tlpPlanned_order_row_4)
            If target.Name = "tlpPlanned_order_row_4" Then copy_row_settings_to_header(tlpPlanned_order_row_4, tlpPlanned_order_row_5)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub tsmiSF374_Click(sender As Object, e As EventArgs) Handles tsmiSF374.Click
        Try
            Dim clSF374_data_from_server As New FensavoJsonSendData(FensavoJsonFunctions.Functions.sf374) 'Data from server
            Dim clReturned_value As FensavoReturnData
            clSF374_data_from_server.AddValue("machine_id", strMachine_id)
            clSF374_data_from_server.AddValue("p_order", p_order_no)
            clSF374_data_from_server.AddValue("card_no", strLast_card_no_selected)
            ' Raises the call timeout to 30000 in the library's timeout units for this request
            ' only.
            clSF374_data_from_server.Timeout = 30000
            clReturned_value = clSF374_data_from_server.Execute
            Dim ds As DataSet

            If clReturned_value.call_code = 0 Then
                ds = clReturned_value.GetReturnValue

                If ds_is_valid(ds) Then
                    Dim frm As New frmEmpty_user_control_form
                    Dim uc_sf374 As ucSF374 = New ucSF374(ds, strMachine_id)
                    uc_sf374.Dock = DockStyle.Fill
                    uc_sf374.Visible = True
                    frm.Size = New Point(600, 300)
                    frm.Controls.Add(uc_sf374)
                    ' Owned by this form with keep_owner set, and centred over it before being
                    ' shown modally.
                    frm.Owner = Me
                    frm.keep_owner = True
                    frm.Text = tlFensavo.Tl(2971)
                    CenterForm(frm, Me)
                    frm.ShowDialog()
                Else
                    ' Text 6925 means the call worked but returned no data, while text 6923 below
                    ' means the call itself failed.
                    show_three_second_message(tlFensavo.Tl(6925), ParentForm, Nothing, 3)
                End If
            Else
                show_three_second_message(tlFensavo.Tl(6923), ParentForm, Nothing, 3)
            End If
        Catch ex As Exception
            logg("Exception in frmeTouch.tsmiSF374_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Sub

    Private Sub adjust_update_check_frequency()
        Try
            ' Reads the interval in minutes from the multitable. An empty, non-numeric, zero or
            ' negative value gives the 30-minute default of 1,800,000 ms.
            Dim str_minutes As String = get_multitable_value("update_frequency", "minutes")
            If str_minutes = "" Then
                tmrSoftware_update.Interval = 30 * 60 * 1000
            ElseIf Not IsNumeric(str_minutes) Then
                tmrSoftware_update.Interval = 30 * 60 * 1000
            ElseIf IsNumeric(str_minutes) AndAlso CDbl(str_minutes) > 0 Then
                ' Whole and fractional minutes are both accepted: "5" gives 300000 ms and "0.5"
                ' gives 30000 ms. A value too large for the Integer Interval throws, and the empty
                ' Catch leaves the interval unchanged.
                tmrSoftware_update.Interval = (CDbl(str_minutes) * 1000 * 60)
            Else
                tmrSoftware_update.Interval = 30 * 60 * 1000
            End If

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Returns True when first-piece approval must be skipped and records the result in
    ''' objSF292_state for the web service. The optional message is shown only when the caller asks
    ''' for it.
    ''' </summary>
    Private Function sf292_prevents_first_piece(Optional show_message As Boolean = False) As Boolean
        Try
            'If the special feature is set as active we should skip the validation of first-piece/override for the time when a machine running a 292-part
            If special_function292_status = "active" Then
                If IsNothing(r_cardno) Then
                    ' With no running cards while the feature is active, returns True without
                    ' updating objSF292_state.
                    Return True
                End If
                ' When the feature is active but the web service says not to skip, control falls
                ' through to the final block, which sets SF292_status_updated to False rather than
                ' True.
                If objws.sf292_should_skip_FB(StrCompany_id, StrCompany_key, strMachine_id) Then
                    If show_message Then
                        show_three_second_message("Godkänn förstabit avaktiverad när SF292 - artikel körs.", ParentForm, Nothing, 3)
                    End If
                    'This is current state 
                    objSF292_state.SF292_value = True
                    'This tells the ws that we're aware of the status
                    objSF292_state.SF292_status_updated = True
                    Return True
                End If
            Else
                'This is current state 
                objSF292_state.SF292_value = False
                'This tells the ws that we're aware of the status
                objSF292_state.SF292_status_updated = True
                Return False
            End If
        Catch ex As Exception
            logg("btnFirst_piece_control_ready : Exception in SF292-block, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        'Return this if all fail
        objSF292_state.SF292_value = False
        'This tells the ws that we're aware of the status
        objSF292_state.SF292_status_updated = False
        Return False
    End Function

    Private Sub tsmiSF429_Click(sender As Object, e As EventArgs) Handles tsmiSF429.Click
        Try
            Dim clSendSF429ToServer As FensavoJsonSendData
            Dim clReturned_value As FensavoReturnData
            Dim ds_return_value As DataSet
            ' Resets the server-side verified status to False for this machine before the dialog
            ' is offered again.
            clSendSF429ToServer = New FensavoJsonSendData(FensavoJsonFunctions.Functions.sf429)
            ds_return_value = New DataSet
            clSendSF429ToServer.AddValue("feature", "set")
            clSendSF429ToServer.AddValue("verified_status", False)

            clSendSF429ToServer.AddValue("machine_id", strMachine_id)
            clReturned_value = clSendSF429ToServer.Execute

            If clReturned_value.call_code <> 0 Then
                show_three_second_message(tlFensavo.Tl(7623), ParentForm, Nothing, 3)
            Else
                ' Runs only after a successful reset, and show_SF429_form reads the status back
                ' itself before deciding whether to show the dialog.
                show_SF429_form()
            End If

        Catch ex As Exception
            logg("Exception in frmEtouch.vb.tsmiSF429_click message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub tsmiSF367_pallet_flag_Click(sender As Object, e As EventArgs) Handles tsmiSF367_pallet_flag.Click
        Dim i_copies As Integer = -1
        Try
            ' Element 0 of r_cardno holds no order, so a length above 2 means several orders are
            ' running. With none selected, the operator must pick one before printing.
            If (selected_running = 0) AndAlso (r_cardno.Length > 2) Then
                'This is not possible to print when multiple orders are running
                show_three_second_message(tlFensavo.Tl(6771), ParentForm, Nothing, 3)
                Exit Sub
            ElseIf r_cardno.Length = 2 Then
                'If just one order is running, we still may have to print out from the right one
                selected_running = 1
            End If

            If selected_running = 0 Then
                show_three_second_message(tlFensavo.Tl(6771), ParentForm, Nothing, 3)
                Exit Sub
            End If

            ' A missing r_porder stops the print; an r_cardno of Nothing instead throws at the
            ' Length check above and ends in the Catch.
            If IsNothing(r_porder) Then
                'If there's no porder to print (and there really needs to be as the arcitectcure is at the moment, than skip this call)
                show_three_second_message(tlFensavo.Tl(7349), ParentForm, Nothing, 3)
                Exit Sub
            End If

            Dim json_sf367 As New FensavoJsonSendData(FensavoJsonFunctions.Functions.sf367)
            Dim returned_value As New FensavoReturnData
            Dim ds_json_function As New DataSet
            ' Either branch of the IIf yields r_cardno(selected_running), so the card of the
            ' selected running order is sent.
            json_sf367.AddValue("card_no", IIf(selected_running <> 1, r_cardno(selected_running), r_cardno(selected_running)))

            json_sf367.AddValue("machine_id", machine_id)
            json_sf367.AddValue("feature", "GET_SUGGESTED_QTY")
            json_sf367.AddValue("record_no", 1)
            json_sf367.AddValue("debug", True)
            returned_value = json_sf367.Execute
            ds_json_function = returned_value.GetReturnValue
            ' The copy count starts at -1 and takes the server's suggestion only when table
            ' "tblRes" has a numeric first cell; this value pre-fills the numeric keyboard.
            If returned_value.call_code = 0 AndAlso ds_is_valid(ds_json_function) AndAlso ds_json_function.Tables.Contains("tblRes") AndAlso ds_json_function.Tables("tblRes").Rows.Count > 0 Then
                If IsNumeric(ds_json_function.Tables("tblRes").Rows(0).Item(0)) Then
                    i_copies = CInt(ds_json_function.Tables("tblRes").Rows(0).Item(0))
                End If
            End If
            'Show keyboard form
            Dim long_string As New frmKeyboard
            long_string.show_input_form(i_copies, "tabpInput_numeric_only", tlFensavo, Nothing, Nothing, 200, tlFensavo.Tl(7069), tlFensavo.Tl(7069), 0, 0, Nothing, "", Nothing, Nothing, i_copies.ToString, False, False, Nothing, Nothing, False, False, False, 0, "", False)
            'Check that there's someting to print
            If i_copies = -1 Then Exit Sub
            ' The print request is built from fresh objects, carrying the copy count and record_no
            ' 0 instead of the earlier query's record_no 1 and debug flag.
            json_sf367 = New FensavoJsonSendData(FensavoJsonFunctions.Functions.sf367)
            returned_value = New FensavoReturnData
            ds_json_function = New DataSet
            json_sf367.AddValue("card_no", IIf(selected_running <> 1, r_cardno(selected_running), r_cardno(selected_running)))
            json_sf367.AddValue("machine_id", machine_id)
            json_sf367.AddValue("copies", i_copies)
            json_sf367.AddValue("feature", "print")
            json_sf367.AddValue("record_no", 0)
            returned_value = json_sf367.Execute
            If returned_value.call_code <> 0 Then
                ' The logged card_no is the running order that was printed.
                logg("Returning from call to ExecuteJson-method SF367 using these parameters : card_no [" & r_cardno(selected_running).ToString & "], machine_id [" & machine_id.ToString & "], copies [" & i_copies.ToString & "], feature [print], record_no [0] (record_no is always 0 when called from eTouch).Returned with call_code = [" & returned_value.call_code.ToString & "] " & vbNewLine & "Callmessage : " & returned_value.call_message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                show_three_second_message(tlFensavo.Tl(7353), ParentForm, Nothing, 3)
                Exit Sub
            Else
                ' Text 5438 is shown on success and text 7353 on a failed print call; only the
                ' failure is logged.
                show_three_second_message(tlFensavo.Tl(5438), ParentForm, Nothing, 3)
            End If
        Catch ex As Exception
            logg("Exception in frmeTouch.tsmiSF367_pallet_flag.click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Public Delegate Sub SF88_values_updatedEventHandler(ByVal company_id As String, ByVal good_qty As String, ByVal target_qty As String, ByVal diff_qty As String, ByVal Current_target_time As String, ByVal dashboard_difference_time_value As String, ByVal diff_time As Integer)
    ''' <summary>
    ''' Only two distinct values exist: from_qty = 0 and from_request = 1. The aliases share them
    ''' (order_stopped = 1, done_scrap = 0, visma_236_Avbrott_serviceavbrott = 1), so a comparison
    ''' cannot tell an alias from its base value.
    ''' </summary>
    Public Enum cancellation_reasons
        from_qty
        from_request
        order_stopped = from_request
        done_scrap = from_qty
        visma_236_Avbrott_serviceavbrott = from_request
    End Enum
    Public Delegate Sub Historical_orders_reload_neededEventHandler(ByVal strCard_no As String)
    Public Delegate Sub Activitylist_reload_neededEventHandler()

    Private Structure SF137_previous_machine_state
        Dim bolActive As Boolean
        Dim strPrevious_machine As String
    End Structure
    Public Delegate Sub evteTouch_SF255_code_scannedEventHandler(ByVal strScanned_code As String)
#Region "ImportantDates"
    ''' <summary>
    ''' The eight Short fields follow the order of the Win32 SYSTEMTIME structure, so the order must
    ''' stay as it is if the structure is passed to native code.
    ''' </summary>
    Public Structure SYSTEMTIME
        Public Year As Short
        Public Month As Short
        Public DayOfWeek As Short
        Public Day As Short
        Public Hour As Short
        Public Minute As Short
        Public Second As Short
        Public Milliseconds As Short
    End Structure

#End Region
    Public Delegate Sub evteTouch_real_speed_updatedEventHandler(ByVal real_speed As Double, ByVal planned_speed As Double)
    Public Delegate Sub evteTouch_stopreason_text_changedEventHandler(ByVal strText As String)
    Public Delegate Sub eTouch_running_orders_refreshedEventHandler()
    Public Delegate Sub eTouch_resizedEventHandler()
    Private Delegate Sub eTouch_size_changedEventHandler(ByVal e As Object)
    Public Delegate Sub evtEtouch_form_resize_beginEventHandler()
    Public Delegate Sub evtEtouch_form_resize_endEventHandler()
    Public Delegate Sub evtEtouch_running_orders_updatedEventHandler(ByVal dsOrders As DataSet)
    Public Delegate Sub evtEtouch_machine_status_updatedEventHandler(ByVal dsStatus As DataSet)
    Private Delegate Sub update_dashboard_location_and_size_delegate()
    Public Delegate Sub del_planned_orders_reloaded(ByVal bolStatus As Boolean)
    Private Delegate Sub planned_orders_reloaded_with_statusEventHandler(ByVal bolStatus As Boolean)
    Private Delegate Sub evtRunning_orders_reload_requiredEventHandler()
    Public Enum employeeVerificationTypes
        currently_signed_in_at_machine
        is_signed_in_at_ERP_system
        is_valid_employee 'is currently logged in in su_mo table
    End Enum
    ''' <summary>
    ''' Values run from none = 0 to shift_minus_one = 3 in declaration order.
    ''' </summary>
    Public Enum stop_reason_history_alternative_interval
        none
        shift
        twentyfour_hours
        shift_minus_one
    End Enum
    Public Delegate Sub evtVerify_machine_status_triggeredEventHandler()
    Public Delegate Sub evtUpdate_planned_and_runnin_ordersEventHandler()
    ''' <summary>
    ''' The picture box is passed ByRef, so a handler can replace the caller's reference as well as
    ''' change the control.
    ''' </summary>
    Public Delegate Sub evtset_SF197_status_running_orderEventHandler(ByVal iStatus As Integer, ByRef pbPic_box As PictureBox)
    Public Delegate Sub evteTouch_shiftcode_updatedEventHandler(ByVal intShift As Integer)
    Public Delegate Sub evteTouch_enable_focus_timerEventHandler(ByVal boEnable As Boolean)
    ''' <summary>
    ''' Carries the red and yellow limits together with the current value, so a handler can classify
    ''' the value itself.
    ''' </summary>
    Public Delegate Sub evteTouch_OEE_value_changedEventHandler(ByVal intRed As Integer, ByVal intYellow As Integer, ByVal invtValue As Integer)
End Class
