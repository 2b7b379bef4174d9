' Loads and saves the machine's scrap-reason list as a text file of alternating code and
' description lines. It also drives the operator steps that close a first piece control and
' register startup scrap on the touch form. The first piece handler runs a fixed sequence of
' service calls: an activity-block check and an SF257 check that may end the click early, and an
' SF29 employee prompt that may exit. After those come setup type, setup note, cycle-time reset,
' status flags, setup time, operation texts, card history and priority. Most steps sit in their
' own Try block, so a failing call is logged and the next step still runs.
Imports System.Security.Cryptography
Imports Advantech.Adam
Imports Bugsnag
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPdfViewer.Localization
Imports System.Xml.Serialization
Imports System.Data
Imports System.IO.StringReader
Imports System.Security
Imports System.Web
Imports Newtonsoft.Json
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Order numbers that have already had their SF257 dialog shown; a number is added after its
    ''' dialog closes, so each order prompts at most once while it stays in the list.
    ''' </summary>
    Dim strSF257_verified_firstpiece As ArrayList
    ''' <summary>
    ''' Each special_functionNN_Status field is compared with the exact lowercase string "active" to
    ''' switch its step on; any other value, including Nothing, leaves the step off.
    ''' </summary>
    Dim special_function23_Status As String
    Dim special_function24_Status As String
    Dim special_function29_Status As String
    Dim special_function44_Status As String
    Dim special_function103_Status As String
    Dim special_function114_Status As String
    Dim special_function125_Status As String
    Dim special_function257_Status As String
    ''' <summary>
    ''' Part numbers read by the same counter that walks r_porder, so index n here must belong to
    ''' order n there.
    ''' </summary>
    Dim r_part() As String

    ''' <summary>
    ''' Rebuilds scrap_code and scrap_description from the per-machine text file, reading lines in
    ''' pairs: even index is a code, the following odd index its description.
    ''' </summary>
    Private Sub read_scrap_reason_from_file()
        Dim fs As System.IO.FileStream
        Dim strValue As System.IO.StreamReader
        Dim i As Integer
        Dim strData() As String
        Dim intMax_level As Integer
        Dim intPos As Integer
        Dim strFile As String

        ' The file name ends with the machine id and sits in the process's current directory, so a
        ' change of working directory makes the saved list invisible to this reader.
        strFile = IO.Directory.GetCurrentDirectory & "\fensavo_touch_scrap_reason_" & strMachine_id & ".txt"

        Try
            fs = New System.IO.FileStream(strFile, IO.FileMode.OpenOrCreate, IO.FileAccess.Read)
            strValue = New System.IO.StreamReader(fs)

            ' Slot 0 is left untouched by these clears, but the ReDim statements below replace all
            ' three arrays anyway.
            If Not IsNothing(scrap_code) Then Array.Clear(scrap_code, 1, UBound(scrap_code, 1))
            If Not IsNothing(scrap_description) Then Array.Clear(scrap_description, 1, UBound(scrap_description, 1))
            If Not IsNothing(scrap_text_flag) Then Array.Clear(scrap_text_flag, 1, UBound(scrap_text_flag, 1))

            ' Any failure from here on, such as a locked file, jumps to the catch, which only
            ' logs; the arrays then keep whatever state they reached.
            strData = divide(strValue.ReadToEnd, vbCrLf)

            intMax_level = UBound(strData, 1)
            ' The bound is a Double quotient converted to an Integer with round-to-even. If
            ' strData ends at index 5, then 5 / 2 = 2.5 becomes 2 and the slots run 0..2. If it
            ' ends at index 4, the slots also run 0..2.
            ReDim scrap_code((intMax_level / 2))
            ReDim scrap_description((intMax_level / 2))
            ReDim scrap_text_flag((intMax_level / 2))

            ' Each pass consumes one code line and one description line. For five lines (upper
            ' bound 4), i takes 0, 2 and 4 and fills slots 0, 1 and 2.
            For i = 0 To intMax_level Step 2
                scrap_code(intPos) = strData(i)
                ' When the last line has no partner, for example i = 4 with upper bound 4, only
                ' the code is stored and the loop stops before reading past the end.
                If i = intMax_level Then Exit For
                scrap_description(intPos) = strData(i + 1)
                intPos += 1
            Next i

            strValue.Close()
            strValue = Nothing
            fs = Nothing
        Catch ex As Exception
            logg("Error read_scrap_reason_from_file(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' Logged whenever logging is on, even after the catch above has reported a failure.
        If bolLog_enable Then logg("Stopreason reading completed", Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Sub

    ''' <summary>
    ''' Writes the in-memory scrap list back to the same per-machine file, so
    ''' read_scrap_reason_from_file can rebuild the code/description pairing later.
    ''' </summary>
    Private Sub save_scrap_reason_to_file()
        Dim fs As System.IO.FileStream
        Dim strValue As System.IO.StreamWriter
        Dim i As Integer
        Dim strFile As String

        strFile = IO.Directory.GetCurrentDirectory & "\fensavo_touch_scrap_reason_" & strMachine_id & ".txt"

        Try
            ' FileMode.Create truncates any existing file, so the written pairs fully replace the
            ' previous list.
            fs = New System.IO.FileStream(strFile, IO.FileMode.Create, IO.FileAccess.ReadWrite)
            strValue = New System.IO.StreamWriter(fs)

            ' Slot 0 is written too (empty when the reasons came from the service), since
            ' read_scrap_reason_from_file fills from slot 0 and the reasons are read from slot 1.
            For i = 0 To UBound(scrap_code, 1)
                ' A Nothing entry is written as an empty line, which keeps the even/odd alignment
                ' intact. scrap_description must have at least as many slots as scrap_code, or the
                ' index throws and the catch logs it.
                strValue.WriteLine(scrap_code(i))
                strValue.WriteLine(scrap_description(i))
            Next i

            strValue.Close()
            strValue = Nothing
            fs = Nothing
        Catch ex As Exception
            logg("Error save_scrap_reason_to_file(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' The background parameter check starts only after startup has finished and never while a
    ''' previous run is still busy. RunWorkerAsync on a busy BackgroundWorker would throw.
    ''' </summary>
    Private Sub tmrCheck_parameters_Tick(sender As Object, e As EventArgs) Handles tmrCheck_parameters.Tick
        If bolApp_StArted Then
            If bgwCheck_parameters.IsBusy = False Then
                bgwCheck_parameters.RunWorkerAsync()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Finishes a first piece control. Each step is gated by its special function, the order of
    ''' steps matters because early checks can Return or Exit Sub, and later steps use card and
    ''' order arrays filled elsewhere on the form.
    ''' </summary>
    Private Sub btnFirst_piece_control_ready_Click(sender As Object, e As EventArgs) Handles btnFirst_piece_control_ready.Click
        Dim strSetup_note As String = ""
        Dim strMsg As String = ""
        Dim frmLong_text As New frmKeyboard
        Dim bolTMP As Boolean = False
        Dim frmSign_in As New frmKeyboard
        Dim strStopreason_text As String = ""
        Dim strCurrent_employee_no As String = ""
        Dim dsUSer As New DataSet
        Dim mcounter As Integer = 1
        Dim bolSF257_active As Boolean = False

#Region "Check for internal activity-block"
        Dim ds_Check_int_activity_block_first_piece As New DataSet
        Try

            ' A valid dataset here means the machine is blocked by an internal activity. The first
            ' row's description is shown, and the click ends without marking the first piece as
            ' ready.
            ds_Check_int_activity_block_first_piece = objws.fensavo_internal_activity_block_first_piece(StrCompany_id, StrCompany_key, strMachine_id)
            If (ds_is_valid(ds_Check_int_activity_block_first_piece)) Then
                MsgBox(tlFensavo.Tl(5787).Replace("[1]", vbCrLf & ds_Check_int_activity_block_first_piece.Tables(0).Rows(0)("description")).Replace("[X]", vbCrLf), MsgBoxStyle.Critical, tlFensavo.Tl(5758))

                If special_function32_Status = "active" Then
                    tsbtnInternal_activities.PerformClick()
                End If
                ' Returning here skips every later step, including setting
                ' bolFirst_piece_control_ready.
                Return 'Break Up
            End If
        Catch ex As Exception
            logg("btnFirst_piece_control_ready : Exception occurred when performing check for internal activity-block, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
#End Region

#Region "special function 257"
        'If SF257 is active then secondary first piece control must be performed on every 
        'first piece whithin the machine. If all secondary first piece controls that i required are not      
        'verified, frmSelect_input_group is shown.
        'If you select all or empty all orders that required secondary first piece-control has been passed.
        'If you select some of the orders in frmSelect_input_group and press OK, any order selected has passed the secondary first piece control, the others not.
        Try
            ' The service check is made once per click. If it reports True, no order gets the
            ' dialog and the handler carries on with the normal sequence.
            If special_function257_Status = "active" Then
                bolSF257_active = objws.fensavo_check_SF257(StrCompany_id, StrCompany_key, strMachine_id)

                Dim rCounter As Integer = 0

                ' rCounter follows the position in r_porder so r_part and r_tool_id are read at
                ' the same index as the order.
                For Each porder As String In r_porder
                    ' If strSF257_verified_firstpiece has not been created, Contains throws and
                    ' the catch below logs it, after which the rest of the handler still runs.
                    If porder IsNot Nothing AndAlso strSF257_verified_firstpiece.Contains(porder) = False AndAlso bolSF257_active = False Then
                        frmSelect_input_group = New frmSelect_input_group(r_part(rCounter), strMachine_id, r_tool_id(rCounter), True)
                        frmSelect_input_group.ShowDialog(Me)
                        ' The order is recorded after the dialog closes regardless of what was
                        ' selected in it, so the next click moves on to the next unverified order.
                        If (strSF257_verified_firstpiece.Contains(porder) = False) Then
                            strSF257_verified_firstpiece.Add(porder)
                        End If
                        ' Only one dialog is shown per click. With three unverified orders, the
                        ' operator presses the button three times, and the fourth press goes on to
                        ' the normal sequence.
                        Return
                    End If
                    rCounter = rCounter + 1
                Next
            End If
        Catch ex As Exception
            logg("Errors occurred in frmeTouch, btnFirst_piece_control_ready_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
#End Region

        Try
            ' Any exception while building this warning is swallowed without logging.
            If bolShow_SF174_warning = True Then MsgBox(tlFensavo.Tl(5673).Replace(" [X] ", vbCrLf), MsgBoxStyle.Critical, tlFensavo.Tl(5674))
        Catch ex As Exception
            'SF174 not found, we just ignore this.
        End Try

        Try
            intOverride_machine_stopped_warning_counter = 5

            If BolProxy Then objws = webservicelocal_proxy() 'Reassign WS, ugly hack

#Region "SF29"
            'If SF29 is active an employee number must be entered
            Try
                ' The machine status reset runs on every click that gets this far, whether SF29 is
                ' on or not.
                objws.fensavo_set_SF212_status(StrCompany_id, StrCompany_key, strMachine_id, False) 'Reset machine-status

                If special_function29_Status = "active" Then
                    ' The prompt repeats until the entered employee number is accepted. A blank
                    ' entry shows a message and leaves the whole handler.
                    While bolTMP = False
                        frmSign_in.show_input_form(strCurrent_employee_no, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 10, tlFensavo.Tl(582) & " " & LCase(tlFensavo.Tl(763)), tlFensavo.Tl(582) & " " & LCase(tlFensavo.Tl(763)) & ":", 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, IIf(special_function209_Status = "active", True, False), 0, "", False)
                        ' Connection type "1" and "3" validate the number against the service by
                        ' different calls. Any other type accepts any non-blank entry without a
                        ' lookup.
                        If strErp_connection_type = "1" Then
                            dsUSer = objws.fensavo_get_employee_signed_in_Monitor(StrCompany_id, StrCompany_key, strCurrent_employee_no)
                            If Not IsNothing(dsUSer) AndAlso dsUSer.Tables(0).Rows.Count > 0 Then
                                bolTMP = True
                            Else
                                MsgBox(tlFensavo.Tl(3563).Replace("[-]", "[" & strCurrent_employee_no & "]"), MsgBoxStyle.Exclamation, tlFensavo.Tl(3564))
                                bolTMP = False
                            End If
                        ElseIf strErp_connection_type = "3" Then
                            dsUSer = objws.fensavo_get_employee_signed_in_15_2_164(StrCompany_id, StrCompany_key, strCurrent_employee_no, 3)
                            If ds_is_valid(dsUSer) Then
                                bolTMP = True
                            Else
                                MsgBox(tlFensavo.Tl(3563).Replace("[-]", "[" & strCurrent_employee_no & "]"), MsgBoxStyle.Exclamation, tlFensavo.Tl(3564))
                                bolTMP = False
                            End If
                        Else
                            If Len(Trim(strCurrent_employee_no)) > 0 Then
                                'No check on employee_no.
                                bolTMP = True
                            End If
                        End If

                        ' This check runs after the lookup, so a blank entry on type "1" or "3"
                        ' can show the not-found message and then this one before the handler
                        ' exits.
                        If Len(Trim(strCurrent_employee_no)) = 0 Then
                            MsgBox(tlFensavo.Tl(3565), MsgBoxStyle.Exclamation, tlFensavo.Tl(3565))
                            bolTMP = False
                            ' Exit Sub here means the setup type, note, cycle-time reset and first
                            ' piece ready flags below are all skipped.
                            Exit Sub
                        End If
                    End While
                End If
            Catch ex As Exception
                logg("Errors occurred in btnFirstPiece_control_ready_click, evaluating SF29, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
#End Region

#Region "SF24"
            'If SF24 is active a setuptype must be selected
            'setypetypes should be retrived from the connected erp-system
            Try
                If special_function24_Status = "active" Then
                    Dim rows_setup As ArrayList
                    Dim row_names_setup As ArrayList
                    Dim key_columns As New ArrayList
                    Dim grid_columns As New ArrayList
                    strStopreason_text = ""
                    ' Setup types come from the JSON call. If it does not return NoError, dsUSer
                    ' keeps its earlier value, which may be the SF29 employee lookup or the empty
                    ' DataSet created at the start.
                    Dim getSetupTypes As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_setup_types)
                    Dim datareturned As FensavoReturnData = getSetupTypes.Execute()
                    If datareturned.call_code = FensavoReturnData.Errors.NoError Then
                        dsUSer = datareturned.GetReturnValue()
                    End If
                    rows_setup = dataset_to_arraylist(dsUSer, 1)
                    row_names_setup = dataset_to_arraylist(dsUSer, 2)

                    key_columns.Add("code")
                    grid_columns.Add("code")
                    grid_columns.Add("description")
                    grid_columns.Add("notes")

                    ' The grid prompt repeats until a code is chosen. strStopreason_text is reused
                    ' to hold the selected setup code.
                    While strStopreason_text = ""
                        Dim frmkeyboard1 As New frmKeyboard
                        frmkeyboard1.show_input_form(strStopreason_text, "tabpInput_choose_by_grid", tlFensavo, row_names_setup, rows_setup, 0, "Fensavo eTouch", "Ange ställtyp", 0, 0, dsUSer, "", key_columns, grid_columns, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)
                        If strStopreason_text = "" Then MsgBox(tlFensavo.Tl(1442) & " " & tlFensavo.Tl(1350), MsgBoxStyle.Exclamation, "Fensavo eTouch")
                    End While

                    ' The service must answer exactly lowercase "ok". Anything else is turned into
                    ' an exception so the catch logs it, and the handler carries on.
                    If objws.fensavo_set_setup_code(StrCompany_id, StrCompany_key, strMachine_id, strStopreason_text) <> "ok" Then
                        Throw New Exception("Errors occurred in eTouch when running btnForst_piece_control_ready.click, calling ws function fensavo_set_setup_code, check ws-log for further details.")
                    End If
                End If
            Catch ex As Exception
                logg("Errors occurred in btnFirst_piece_control_ready, evaluating SF24, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
#End Region
#Region "SF23"
            Try
                If special_function23_Status = "active" Then

                    ' The note sent to the service is the form's Result, not strSetup_note. A
                    ' reply other than "OK" in any letter case is logged as an error.
                    frmLong_text.show_input_form(strSetup_note, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 250, "Fensavo eTouch", "Ange ställnotering", 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)
                    strStopreason_text = objws.fensavo_update_setup_note(StrCompany_id, StrCompany_key, strMachine_id, frmLong_text.Result)
                    frmLong_text.Dispose()

                    If UCase(strStopreason_text) <> "OK" Then Throw New Exception("Errors occurred in btnFirst_piece_control_ready_click when calling ws-function fensavo_update_setup_note, check ws-log for further details.")
                End If

                ' The ERP transfer flag is set whether or not SF23 is on, but it is skipped if the
                ' SF23 part above threw.
                strStopreason_text = objws.fensavo_update_erp_transfer_flag(StrCompany_id, StrCompany_key, strMachine_id, "yes")

            Catch ex As Exception
                logg("Error , btnFirst_piece_control_ready_Click, evaluating SF23, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
#End Region
            'Reset cycletime-calculation
            Try
                If BolProxy Then objws = webservicelocal_proxy() 'Reassign WS, ugly hack
                ' Only an exact "OK" reply counts as success. Other replies are logged but do not
                ' stop the handler.
                If objws.fensavo_reset_cycle_time(StrCompany_id, StrCompany_key, strMachine_id) = "OK" Then
                    logg("Reset of cycletime calculation ordered from btnFirst_piece_control_ready_click.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Else
                    logg("Errors occurred trying to reset cycletime calculation ordered from btnFirst_piece_control_ready_click.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If
            Catch ex As Exception
                logg("Errors occurred in btnFirst_piece_control_ready, trying to reset cycletime, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try

            '***************************************************************************************
            '!!!!!!!Finished first piece control!!!!!!!!!
            '***************************************************************************************
            Try
                ' From here on, the first piece counts as finished: the flags and the "R" status
                ' are set before the mode-specific steps.
                bolFirst_piece_control_ready = True 'Global flaggvariabel
                bolManual_machine_status = True
                m_Status = "R"

                reset_all_running_timers()

                ' Single-order mode hands the rest to second_first_piece_control. Multi-order mode
                ' does the stop-reason, prepare-status and ini steps inline.
                If Not bolMulti_orders Then  'Single mode
                    second_first_piece_control()
                Else
                    'Multi-mode
                    If bolFirst_piece_control Then 'Do we use a first piece control?
                        ' bolFirst_piece_control_ready was set to True just above, so only a code
                        ' longer than one character decides whether the stop reason is sent.
                        If Len(strFirst_piece_code) > 1 And bolFirst_piece_control_ready Then
                            send_stop_reason_webservice(strFirst_piece_code, tlFensavo.Tl(5872))
                        End If

                        If bolFirst_piece_control_ready Then
                            update_prepare_status("off", "first_piece_control_ready")
                            empty_first_piece_information()
                            save_ini_to_machine_file()
                        End If
                    End If
                    If special_function114_Status = "active" Then
                        Me.tabeTouch.SelectTab("tabpOrder")
                        Me.tabeTouch.SelectedTab.Refresh()
                    Else
                        show_tab(False)
                    End If 'special_function 114
                End If

                If Len(strCurrent_employee_no) > 0 Then
                    'Set employee no on object
                    If Not objws.fensavo_set_employee_first_piece(StrCompany_id, StrCompany_key, r_cardNo(UBound(r_cardNo, 1)), strCurrent_employee_no) Then
                        logg("Couldnt set employee responsible for first_piece_control, check ws-log for further details." & vbCrLf & "Employee [" & strCurrent_employee_no & "] should be set on card_no [" & r_cardNo(UBound(r_cardNo, 1)).ToString & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If
                    strCurrent_employee_no = ""
                End If
            Catch ex As Exception
                logg("Errors occurred in btnFirst_piece_control_ready, FirstPiece finished-section, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try

#Region "Update Setup-time+employee no"
            Try
                ' The setup time is stamped for p_Order_No. A False reply shows a message but does
                ' not stop the later steps.
                If objws.fensavo_update_setup_time_now_3_0_S(StrCompany_id, StrCompany_key, p_Order_No) = False Then
                    MsgBox(tlFensavo.Tl(1497) & " " & LCase(tlFensavo.Tl(145)) & " " & LCase(tlFensavo.Tl(661)), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                End If
            Catch ex As Exception
                logg("Errors occurred in btnFirst_piece_control_ready, trying to update setup-time, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
#End Region

#Region "SF 298"
            'If SF44 is active we must retrieve plantexts and show these in a html-window
            Try
                If special_function44_Status = "active" Then
                    Dim get_operation_texts_cmd As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_operation_texts)
                    Dim datasetreturned As FensavoReturnData = New FensavoReturnData
                    Dim dataset_plan_instructions As New DataSet
                    ' Operation texts are requested for the last card number together with the ERP
                    ' system name.
                    get_operation_texts_cmd.AddValue("card_no", r_cardNo(UBound(r_cardNo, 1)))
                    get_operation_texts_cmd.AddValue("erp_system", strErp_system_used)
                    datasetreturned = get_operation_texts_cmd.Execute()
                    ' The return value is read before call_code is checked. Only when the call
                    ' succeeded and the dataset is valid is the first cell of the first row used.
                    dataset_plan_instructions = datasetreturned.GetReturnValue()

                    If datasetreturned.call_code = FensavoReturnData.Errors.NoError AndAlso ds_is_valid(dataset_plan_instructions) Then
                        strMsg = CType(dataset_plan_instructions.Tables(0).Rows(0)(0), String)
                    Else
                        strMsg = ""
                    End If

                    ' A blank text shows nothing. SF298 chooses between the HTML window, sized to
                    ' this form, and a plain message box.
                    If Trim(strMsg) <> "" Then
                        If special_function298_Status = "active" Then
                            show_HTML_msgbox(strMsg, Size)
                        Else
                            MsgBox(strMsg, MsgBoxStyle.OkOnly, "Fensavo - eTouch")
                        End If
                    End If
                End If
            Catch ex As Exception
                logg("Errors occurred in btnFirst_piece_control_ready, evaluating SF44, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
#End Region

#Region "SF103"
            'If SF103 is active we must check if theres any opertn.text that should be shown et the first
            Try
                If special_function103_Status = "active" Then
                    'First position in r_porder is Parent-porder, we must pick the network first op1 porder!
                    Dim strText As String = objws.fensavo_get_Monitor_TO_text(StrCompany_id, StrCompany_key, r_porder(1))
                    If Trim(strText) <> "" Then
                        MsgBox(strText, MsgBoxStyle.Information, "Fensavo - eTouch")
                    End If
                End If
            Catch ex As Exception
                logg("Errors occurred in btnFirst_piece_control_ready, evaluating SF103, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
#End Region

#Region "Create Card_history Record"
            Try
                If Not IsNothing(r_cardNo) Then
                    ' Card history starts at index 1, so slot 0 of r_cardNo is never sent, and
                    ' empty slots are skipped.
                    While mcounter <= UBound(r_cardNo, 1)
                        If Not IsNothing(r_cardNo(mcounter)) Then
                            ' Company "1001" goes through the queued call object with an extra
                            ' argument of 1. Other companies use the asynchronous service call
                            ' directly.
                            If StrCompany_id = "1001" Then
                                objWs_queue.add_call(New fensavo_create_card_history_record(StrCompany_id, StrCompany_key, strMachine_id, r_cardNo(mcounter), 1))
                            Else
                                objws.fensavo_create_card_history_recordAsync(StrCompany_id, StrCompany_key, r_cardNo(mcounter), strMachine_id)
                            End If
                        End If
                        mcounter += 1
                    End While
                End If
            Catch ex As Exception
                logg("Errors occurred in btnFirst_piece_control_ready_Click, trying to create card_history-record, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
#End Region
#Region "SF125"
            Try
                ' A False reply from the service shows message 2777 but is not logged.
                If special_function125_Status = "active" Then ' Prioritized orders are active
                    If Not objws.fensavo_empty_priority_by_machine_id(StrCompany_id, StrCompany_key, strMachine_id) Then MsgBox(tlFensavo.Tl(2777), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                End If
            Catch ex As Exception
                logg("Errors occurred in btnFirst_piece_control_ready, trying to empty machine priority, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
#End Region

        Catch ex As Exception
            logg("Generic catch-clause caught an exception in btnFirst_piece_control_ready (*** This should never occur! ***), message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub btnSave_scrap_Click(sender As Object, e As EventArgs) Handles btnSave_scrap.Click
        Dim intProd_qty As Double = 0

        Try
            ' The label text is compared with a Double, so it is converted to a number.
            ' Non-numeric text throws, which the catch turns into a three-second message and a log
            ' entry.
            If Val(txtScrap_qty.Text) > lblprod_qty.Text Then
                MsgBox(tlFensavo.Tl(1063) & " " & lblprod_qty.Text, vbOKOnly, tlFensavo.Tl(1064))
            Else
                Dim bolStartup_scrap_ok As Boolean = check_startup_scrap()

                ' For a produced quantity of 120 and a scrap entry of 10, the quantity shown for
                ' confirmation is 110.
                intProd_qty = Val(lblprod_qty.Text) - Val(txtScrap_qty.Text)
                tabeTouch.SelectTab(tabpEnter_start_up_scarp_confirm)
                ' The confirm button is enabled only when check_startup_scrap passes. Otherwise
                ' the label explains the limit and shows the plan quantity from r_planQty(1).
                If bolStartup_scrap_ok Then
                    lblStart_up_scrap_confirm.Text = tlFensavo.Tl(1065) & " " & intProd_qty & " " & tlFensavo.Tl(1066)
                    btnStart_up_scrap_confirm.Enabled = True
                Else
                    lblStart_up_scrap_confirm.Text = tlFensavo.Tl(1067) & " " & intMax_startup_scrap & "%. " & tlFensavo.Tl(1068) & " " & tlFensavo.Tl(318) & vbCrLf & tlFensavo.Tl(596) & intProd_qty & " " & tlFensavo.Tl(1069) & " " & r_planQty(1)
                    btnStart_up_scrap_confirm.Enabled = False
                End If
            End If
        Catch ex As Exception
            show_three_second_message(tlFensavo.Tl(5116), Me, Nothing, 3)
            logg("Errors occurred in btnSave_scrap_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Computes produced minus scrap as a percentage of r_planQty(1) and fails when it is above
    ''' intMax_startup_scrap. For example, with 120 produced, 10 scrap and a plan of 100, the result
    ''' is 110, which fails against a limit of 105.
    ''' </summary>
    Private Function check_startup_scrap() As Boolean
        ' Val returns 0 for empty text. A plan of 0 gives Infinity for a positive numerator, which
        ' fails the check, while 0/0 gives NaN, whose comparison is False, so the check passes.
        Dim pScrapCalc As Double = ((Val(lblprod_qty.Text) - Val(txtScrap_qty.Text)) / r_planQty(1)) * 100
        If pScrapCalc > intMax_startup_scrap Then
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' The keypad buttons append one character to txtScrap_qty. Nothing here limits length or
    ''' repeated dots, and Val later reads only the leading number, so "1.2.3" counts as 1.2.
    ''' </summary>
    Private Sub btn7_Click(sender As Object, e As EventArgs)
        txtScrap_qty.Text = txtScrap_qty.Text & "7"
    End Sub

    Private Sub btn8_Click(sender As Object, e As EventArgs)
        txtScrap_qty.Text = txtScrap_qty.Text & "8"
    End Sub

    Private Sub btn9_Click(sender As Object, e As EventArgs)
        txtScrap_qty.Text = txtScrap_qty.Text & "9"
    End Sub

    Private Sub btn4_Click(sender As Object, e As EventArgs)
        txtScrap_qty.Text = txtScrap_qty.Text & "4"
    End Sub

    Private Sub btn5_Click(sender As Object, e As EventArgs)
        txtScrap_qty.Text = txtScrap_qty.Text & "5"
    End Sub

    Private Sub btn6_Click(sender As Object, e As EventArgs)
        txtScrap_qty.Text = txtScrap_qty.Text & "6"
    End Sub

    Private Sub btn1_Click(sender As Object, e As EventArgs)
        txtScrap_qty.Text = txtScrap_qty.Text & "1"
    End Sub

    Private Sub btn2_Click(sender As Object, e As EventArgs)
        txtScrap_qty.Text = txtScrap_qty.Text & "2"
    End Sub

    Private Sub btn3_Click(sender As Object, e As EventArgs)
        txtScrap_qty.Text = txtScrap_qty.Text & "3"
    End Sub
    Private Sub btn0_Click(sender As Object, e As EventArgs)
        txtScrap_qty.Text = txtScrap_qty.Text & "0"
    End Sub

    Private Sub btnDot_Click(sender As Object, e As EventArgs)
        txtScrap_qty.Text = txtScrap_qty.Text & "."
    End Sub
    ''' <summary>
    ''' Clears the scrap entry, which Val then reads as 0.
    ''' </summary>
    Private Sub btnC_Click(sender As Object, e As EventArgs)
        txtScrap_qty.Text = ""
    End Sub
    ''' <summary>
    ''' Leaves the scrap entry by calling show_tab(False), the same call the multi-order path uses
    ''' when SF114 is off.
    ''' </summary>
    Private Sub btnMachine_Abort_Click(sender As Object, e As EventArgs)
        show_tab(False)
    End Sub

End Class
