''' <summary>
''' Monitors a set of web service endpoints and server health from a user control, showing the
''' results in a grid and in status buttons and sounding an alert on failures. The constructor reads
''' the company id, key and service address from a start file, builds one status row per configured
''' endpoint plus a row marked "*" for the endpoint objws uses, and then starts three timers. Each
''' 30-second tick runs a background worker that probes every unmarked row with ws_test, folds the
''' changes of the row matching objws into the "*" row, and asks ssServer_status to switch endpoints
''' when that probe fails. The 5-minute worker reads queue and disk figures into shared fields,
''' which its completion handler colours and alerts on, while play_ws_down_sound throttles every
''' alert through dtNext_sound_can_be_played.
''' </summary>
Public Class ucServer_status

#Region "Properties ---------------------------------------------------------------------------------------------------------------------------------------------------------------- "

    ''' <summary>
    ''' Folder that holds server_watch.txt; read_ini and create_ini_file build the file path from
    ''' it, and create_company_settings creates the folder when it is missing.
    ''' </summary>
    Dim strServer_watch_dir As String = System.IO.Directory.GetCurrentDirectory & "\server_watch\"
    ''' <summary>
    ''' Built once at construction, so the start time shown never changes; tmr30_sec_Tick puts this
    ''' text back over any sound or pause message left in the header.
    ''' </summary>
    Dim strDefault_header As String = "Fensavo server watch - Starttime : " & Format(Now, "yyyy-MM-dd HH:mm:ss")

    ''' <summary>
    ''' Toggled by clicking the status header; only tmr30_sec_Tick checks it, so the 5- and
    ''' 10-minute timers keep running while it is set.
    ''' </summary>
    Dim bolTimers_pause As Boolean = False
    Dim tsTotal_uptime As New TimeSpan
    Dim tsTotal_downtime As New TimeSpan
    ''' <summary>
    ''' Reference point for the running time in update_summary_info.
    ''' </summary>
    Dim dtStart_time As DateTime = Now

    'Variables from fensavo_status db 
    Dim iStatus_queue As Integer = -1
    ''' <summary>
    ''' Together with iStatus_queue, -1 means the 5-minute call returned no usable data;
    ''' bgw5_min_RunWorkerCompleted shows a value of -1 as red.
    ''' </summary>
    Dim iMail_queue As Integer = -1

    Dim strWs_disk_space As String = ""
    Dim intAvailable_diskspace As Long = 0
    Dim strVersion As String = ""
    Dim intFailed_ws_count As Integer = 0
    Dim intFailed_ws_count_since_start As Integer = 0
    Dim intSuccesful_ws_count As Integer = 0
    Dim intSuccesful_ws_count_since_start As Integer = 0
    Dim strWs_to_use As String = ""
    Dim strWS_Res As String = ""
    ''' <summary>
    ''' Starts one minute in the past, so the first failure after start can sound at once instead of
    ''' being suppressed.
    ''' </summary>
    Dim dtNext_sound_can_be_played As DateTime = DateAdd(DateInterval.Minute, -1, Now)
    ''' <summary>
    ''' Written by bgw5_min_DoWork on the worker thread; the scalar fields above carry its values to
    ''' the completion handler.
    ''' </summary>
    Dim ds5_min_data As New DataSet
    Dim ds10_min_data As New DataSet
    'Variables for infos to be logged and read from database

    Dim tsTable As New Translate_Tables
    Dim lhLayout_handler As Layout_Handler
    Dim dtData_source_status As DataTable
    ''' <summary>
    ''' Receives the Service1 instance of each row that initialize_data_row adds, in the same order
    ''' as the rows of dtData_source_status.
    ''' </summary>
    Dim arlServers As New ArrayList

    ''' <summary>
    ''' ws_test is shared by every probe; test_and_update_row sets its address to the row being
    ''' tested before each call.
    ''' </summary>
    Dim ws_1 As New Service1, ws_2 As New Service1
    Public ws_test As New Service1
    Dim strObjWs_status_info As String = ""
    ''' <summary>
    ''' Created in New only after init, because the first 30-second round may call
    ''' switch_to_best_ws_by_priority on it.
    ''' </summary>
    Dim ssServer_status As clsServer_switch

#End Region


#Region "Sub & Functions"
    Public Sub New()
        InitializeComponent()
        Try
            ' read_ini must run before init, because init copies strWs_to_use into objws. When no
            ' start file exists, read_ini shows the settings dialog and returns False, and the
            ' application restarts so that it comes up with the file that was just written.
            If Not read_ini() Then
                Application.Restart()
            End If
            init()
            ' Timers are enabled before the first manual ticks; each tick handler switches its own
            ' timer off and back on around its body.
            tmr30_sec.Enabled = True
            tmr5_min.Enabled = True
            tmr10_min.Enabled = True
            ' update_datasource calls ssServer_status; it runs in bgw30_sec's worker, which the
            ' first tick call below starts.
            ssServer_status = New clsServer_switch(False)
            ssServer_status.enable_server_switch(True, 120)
            ' Running each tick at once starts the first round of probes and status reads without
            ' waiting a full interval.
            tmr30_sec_Tick(Nothing, Nothing)
            tmr5_min_Tick(Nothing, Nothing)
            tmr10_min_Tick(Nothing, Nothing)
        Catch ex As Exception
            logg("Errors occurred in ucServer_status, New(), message : " & ex.Message)
            ' The inner exception is logged as well, because an error raised during construction
            ' often carries its cause there.
            If Not IsNothing(ex.InnerException) Then
                logg("Errors occurred in ucServer_status, New(), inner exception message : " & ex.InnerException.Message)
            End If
        End Try

    End Sub

    Private Sub restore_xml_settings(ByRef gcTable As DevExpress.XtraGrid.GridControl, ByRef lhLayout_handler As Layout_Handler)

    End Sub

    Private Sub init()
        Try

            ' The address from the start file becomes the endpoint objws calls, so
            ' build_data_table and the translation below both use it.
            objws.url = strWs_to_use
            build_data_table()
            clear_info_buttons()
            tlFensavo.Lang_code = "ENG"
            ' The timeout is raised to 60 seconds only for the translation call and then restored,
            ' so later objws calls keep whatever timeout they had before.
            Dim intCurr_timeout As Integer = objws.Timeout
            objws.Timeout = 60000
            tlFensavo.translate_texts(strCompany_id, strCompany_key, False)
            objws.Timeout = intCurr_timeout
            ' If tlFensavo.Tl(1) is still Nothing after the translate call, the parent form is
            ' closed and disposed and End stops the whole process.
            If IsNothing(tlFensavo.Tl(1)) Then
                ParentForm.Close()
                ParentForm.Dispose()
                End
            End If

            tsTable.load_translation()
            init_grid()

            ' The layout handler is bound to the status grid and keyed by company id; its standard
            ' settings file sits under user_files with the company id as prefix.
            lhLayout_handler = New Layout_Handler(gcServer_status)
            lhLayout_handler.Owner = strCompany_id
            lhLayout_handler.function_name = "server_watch_table"
            lhLayout_handler.custom_overview_menu_name = "table"

            lhLayout_handler.alternative_standard_settings_file = System.IO.Directory.GetCurrentDirectory & "\user_files\" & strCompany_id & "_server_watch.xml"

        Catch ex As Exception
            logg("Errors occurred in ucServer_status, message : " & ex.Message)
        End Try

    End Sub

    Private Sub init_grid()
        Try


            ' Binds the grid to the table that build_data_table created; later row changes reach
            ' the grid through this binding.
            gcServer_status.DataSource = dtData_source_status
        Catch ex As Exception
            logg("Errors occurred in init_grid, message : " & ex.Message)
        End Try
    End Sub

    Private Sub build_data_table()
        Try

            ' A fresh table replaces any earlier one, so a second call to init (from btnSettings)
            ' rebinds the grid to newly built rows.
            dtData_source_status = New DataTable("status")
            dtData_source_status.Columns.Add("currently_used_ws", Type.GetType("System.String")).AllowDBNull = False
            dtData_source_status.Columns.Add("version", Type.GetType("System.String")).AllowDBNull = True
            dtData_source_status.Columns.Add("server_adress", Type.GetType("System.String")).AllowDBNull = False
            dtData_source_status.Columns.Add("good_calls_total", Type.GetType("System.Int32")).AllowDBNull = False
            dtData_source_status.Columns.Add("consecutive_good_calls", Type.GetType("System.Int32")).AllowDBNull = False
            dtData_source_status.Columns.Add("consecutive_bad_calls", Type.GetType("System.Int32")).AllowDBNull = False
            dtData_source_status.Columns.Add("bad_calls_total", Type.GetType("System.Int32")).AllowDBNull = False
            dtData_source_status.Columns.Add("uptime", Type.GetType("System.String")).AllowDBNull = False
            dtData_source_status.Columns.Add("uptime_percentage", Type.GetType("System.Double")).AllowDBNull = False
            dtData_source_status.Columns.Add("downtime", Type.GetType("System.String")).AllowDBNull = False
            dtData_source_status.Columns.Add("downtime_percentage", Type.GetType("System.Double")).AllowDBNull = False
            dtData_source_status.Columns.Add("total_calls", Type.GetType("System.Int32")).AllowDBNull = False

            Dim ds_temp As New DataSet
            ' Company settings provide up to two extra endpoint addresses. If no valid data set
            ' comes back, the application restarts after a short message, because no rows can be
            ' built.
            ds_temp = objws.fensavo_get_all_company_settings(strCompany_id, strCompany_key)
            If ds_is_valid(ds_temp) Then
                Dim dr_settings As DataRow
                dr_settings = ds_temp.Tables(0).Rows(0)
                ' Rows are added in a fixed order: objws, then ws_1 and ws_2 when their address is
                ' set, then objws again marked "*". With both addresses set, the table holds four
                ' rows and arlServers four references.
                initialize_data_row(objws)
                ' DBNull and an empty address are both treated as "not configured", and no row is
                ' added for that endpoint.
                If IIf(IsDBNull(ds_temp.Tables(0).Rows(0).Item("ws_adress1")), "", ds_temp.Tables(0).Rows(0).Item("ws_adress1")) <> "" Then
                    ws_1.url = ds_temp.Tables(0).Rows(0).Item("ws_adress1")
                    initialize_data_row(ws_1)
                End If

                If IIf(IsDBNull(ds_temp.Tables(0).Rows(0).Item("ws_adress2")), "", ds_temp.Tables(0).Rows(0).Item("ws_adress2")) <> "" Then
                    ws_2.url = ds_temp.Tables(0).Rows(0).Item("ws_adress2")
                    initialize_data_row(ws_2)
                End If
                ' Second row for the same objws address, marked "*": update_datasource never
                ' probes it directly and instead adds to it the changes measured on the unmarked
                ' objws row.
                initialize_data_row(objws, True)
            Else
                show_three_second_message("Could not retrieve startup information, restarting application", ParentForm)
                Application.Restart()
                End
            End If
        Catch ex As Exception
            logg("Exception in ucServer_status, build_data_table, message: " & ex.Message)
        End Try

    End Sub


    Private Sub initialize_data_row(ByVal ws As Service1, Optional ByVal bolRunning_ws As Boolean = False)
        Try


            Dim row As DataRow
            row = dtData_source_status.NewRow
            row.Item("server_adress") = ws.Url

            ' Every endpoint that gets a row is left with a 10-second timeout.
            ws.Timeout = 10000
            Try
                Dim json_data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_compiled_version)
                Dim rtn_data As New FensavoReturnData
                json_data.AddValue("company_id", "<bypass")
                json_data.AddValue("company_key", "validation>")
                rtn_data = json_data.Execute
                ' Only a call_code of 0 fills the version; any other code leaves the column
                ' DBNull, which the column allows, while an exception writes "---".
                If rtn_data.call_code = 0 Then
                    row.Item("version") = rtn_data.GetReturnValue.Tables(0).Rows(0).Item(0)
                End If
            Catch ex As Exception
                row.Item("version") = "---"

            End Try

            ' All counters start at zero and the time texts at "---", so the first probe result
            ' starts from a known base.
            row.Item("good_calls_total") = 0
            row.Item("consecutive_good_calls") = 0
            row.Item("bad_calls_total") = 0
            row.Item("consecutive_bad_calls") = 0
            row.Item("uptime") = "---"
            row.Item("uptime_percentage") = 0
            row.Item("downtime") = "---"
            row.Item("downtime_percentage") = 0
            row.Item("total_calls") = 0
            If bolRunning_ws Then
                row.Item("currently_used_ws") = "*"
            Else
                row.Item("currently_used_ws") = ""
            End If
            ' Row and server reference are added together; if anything above throws, the outer
            ' Catch drops both, and the endpoint then has no row.
            dtData_source_status.Rows.Add(row)
            arlServers.Add(ws)
        Catch ex As Exception
            'Do nothing
        End Try
    End Sub

    Private Sub clear_info_buttons()
        Try
            btnStatus_queue.Text = ""
            btnWS_diskspace_free.Text = ""
            btnIA_queue.Text = ""
            btnReport_queue.Text = ""
        Catch ex As Exception

        End Try
    End Sub

    Private Function read_ini() As Boolean
        Dim fs As System.IO.FileStream = Nothing
        Dim sr As System.IO.StreamReader = Nothing
        Read_ini = False
        ' The folder path already ends in a backslash, so the joined path contains a doubled
        ' separator, which Windows path handling accepts.
        Dim strFile_name As String = strServer_watch_dir & "\server_watch.txt"

        Try
            If System.IO.File.Exists(strFile_name) Then
                fs = New System.IO.FileStream(strFile_name, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                sr = New System.IO.StreamReader(fs)
                ' Line order in the file is key, then id, then address. create_company_settings
                ' stores the dialog's company_key in strCompany_ID, which create_ini_file writes
                ' first, so after this read each value is back in the variable named like its
                ' dialog field.
                strCompany_Key = sr.ReadLine
                'read second line
                strCompany_ID = sr.ReadLine
                strws_to_use = sr.ReadLine
                Read_ini = True
            Else
                create_company_settings()
                ' Returns False after showing the dialog, even when it was confirmed, so every
                ' caller restarts or reloads instead of using values from memory.
                Read_ini = False

            End If
        Catch ex As Exception
            logg("Errors occurred in ucServer_status, read_ini, message : " & ex.Message)
        Finally
            ' Closing the reader also closes the underlying FileStream, so fs needs no separate
            ' cleanup.
            If sr IsNot Nothing Then
                sr.Close()
                sr.Dispose()
            End If
        End Try

    End Function

    Private Sub create_ini_file(ByVal company_id As String, ByVal company_key As String, ByVal ws_adress As String)
        Try
            Dim inistream As IO.FileStream
            ' File.Create overwrites any existing start file; the three WriteLine calls fix the
            ' line order that read_ini expects.
            inistream = IO.File.Create(strServer_watch_dir & "\server_watch.txt")
            Dim objWriter As New IO.StreamWriter(inistream)
            objWriter.WriteLine(company_id)
            objWriter.WriteLine(company_key)
            objWriter.WriteLine(ws_adress)
            ' Closing the writer flushes the text and closes inistream as well.
            objWriter.Close()
            inistream = Nothing
        Catch ex As Exception
            logg("Exception in ucServer_status - create_ini_file, message: " & ex.Message & vbNewLine & ex.Source)
        End Try
    End Sub

    Private Sub create_company_settings()
        Try
            If Not System.IO.Directory.Exists(strServer_watch_dir) Then
                System.IO.Directory.CreateDirectory(strServer_watch_dir)
            End If
            Dim settings As New dratenex.frmCompany_settings
            ' The dialog is modal; when it is cancelled (ok False), the variables and the file are
            ' left unchanged.
            settings.ShowDialog()
            If settings.ok Then
                strCompany_ID = settings.company_key
                strCompany_key = settings.company_id
                strws_to_use = settings.Address
                create_ini_file(strCompany_ID, strCompany_key, strws_to_use)

            End If
        Catch ex As Exception
            logg("Exception in frmDashboard_edit - create_company_settings, message: " & ex.Message & vbNewLine & ex.Source)
        End Try

    End Sub

    Private Sub tmr30_sec_Tick(sender As Object, e As EventArgs) Handles tmr30_sec.Tick
        ' While paused, ticks return at once and no probe round starts.
        If bolTimers_pause = True Then Exit Sub
        ' The timer is disabled for the body and re-enabled in Finally, so re-entrant ticks are
        ' avoided even when starting the worker throws.
        tmr30_sec.Enabled = False
        Try
            ' A tick that finds the previous probe round still running starts no second round; it
            ' only calls CancelAsync on the worker.
            If Not bgw30_sec.IsBusy Then
                bgw30_sec.RunWorkerAsync()
            Else
                bgw30_sec.CancelAsync()
            End If

            ' Restores the default header after play_ws_down_sound or a pause toggle has written a
            ' message into it.
            If Not lblStatus_header.Text = strDefault_header Then
                lblStatus_header.Text = strDefault_header
            End If
        Catch ex As Exception
            logg("Errors occurred in tmr30sec_Tick, message : " & ex.Message)
        Finally
            tmr30_sec.Enabled = True
        End Try
    End Sub

    Private Sub bgw30_sec_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgw30_sec.DoWork
        ' Runs on the worker thread; all probing and row updates happen here, so the UI thread is
        ' not blocked by service timeouts.
        update_datasource()
    End Sub

    Private Sub update_datasource()
        ' Nothing happens until build_data_table has created the table.
        If Not IsNothing(dtData_source_status) Then
            Dim dtTemp As New DataTable
            Dim rowCurrent As DataRow
            Dim rowUpdated As DataRow
            Dim rowOrg As DataRow
            Dim bolSwitch_ws As Boolean = False
            Dim bol_test_and_update_row_result As Boolean = False
            Try
                ' Looked up once per round; if no row is marked "*", rowCurrent is Nothing and the
                ' update into it fails and is logged inside update_current_row.
                rowCurrent = get_currently_used_row()
                For Each row As DataRow In dtData_source_status.Rows
                    ' Snapshot taken before the probe, so update_current_row can measure what this
                    ' probe changed by comparing the snapshot with the updated row.
                    rowOrg = copy_data_row(row)
                    ' Only unmarked rows are probed; the "*" row is updated only through the
                    ' unmarked row that has objws's address.
                    If row.Item("currently_used_ws") = "" Then
                        bol_test_and_update_row_result = test_and_update_row(row)
                        ' The probe result counts toward a switch only for the endpoint objws is
                        ' currently using; failures of other endpoints only update their own rows.
                        If objws.Url = row.Item("server_adress") Then
                            If Not bol_test_and_update_row_result Then
                                bolSwitch_ws = True
                            End If

                            update_current_row(rowCurrent, row, rowOrg)
                        End If
                    End If

                Next
                ' At most one switch is requested per round, after every row has been probed.
                If bolSwitch_ws Then
                    ssServer_status.switch_to_best_ws_by_priority(True)
                End If

            Catch ex As Exception
                logg("Errors occurred in ucServer_status, update_row_status, message : " & ex.Message)
            End Try

        End If
    End Sub


    Private Sub update_current_row(ByRef current_row As DataRow, ByVal updated_row As DataRow, ByVal org_row As DataRow)
        Dim lngSum_total_calls_good As Long = 0
        Dim lngSum_total_calls_bad As Long = 0
        Try

            current_row.Item("version") = updated_row.Item("version")
            current_row.Item("server_adress") = updated_row.Item("server_adress")
            ' Adds the delta of this probe to the running totals. Example: the snapshot had 4 good
            ' and the probed row now has 5, so the "*" row's good_calls_total grows by 1.
            current_row.Item("good_calls_total") += (updated_row.Item("good_calls_total") - org_row.Item("good_calls_total"))
            current_row.Item("bad_calls_total") += (updated_row.Item("bad_calls_total") - org_row.Item("bad_calls_total"))
            ' A bad delta resets the consecutive good count, otherwise it grows; the next test
            ' works the same way for the consecutive bad count. After a success, good delta 1 and
            ' bad delta 0, consecutive good goes up by one and consecutive bad returns to 0.
            If updated_row.Item("bad_calls_total") - org_row.Item("bad_calls_total") > 0 Then
                current_row.Item("consecutive_good_calls") = 0
            Else
                current_row.Item("consecutive_good_calls") += 1
            End If
            If updated_row.Item("good_calls_total") - org_row.Item("good_calls_total") > 0 Then
                current_row.Item("consecutive_bad_calls") = 0
            Else
                current_row.Item("consecutive_bad_calls") += 1
            End If

            lngSum_total_calls_good = current_row.Item("good_calls_total")
            lngSum_total_calls_bad = current_row.Item("bad_calls_total")
            ' Example with 9 good and 1 bad: 90 and 10 percent, uptime "4 minutes 30 seconds " and
            ' downtime "30 seconds ", because each call is counted as 30 seconds.
            current_row.Item("uptime_percentage") = (lngSum_total_calls_good / (lngSum_total_calls_good + lngSum_total_calls_bad)) * 100
            current_row.Item("downtime_percentage") = (lngSum_total_calls_bad / (lngSum_total_calls_good + lngSum_total_calls_bad)) * 100
            current_row.Item("downtime") = get_time_string(lngSum_total_calls_bad * 30)
            current_row.Item("uptime") = get_time_string(lngSum_total_calls_good * 30)
            current_row.Item("total_calls") = lngSum_total_calls_good + lngSum_total_calls_bad
            ' Refreshes the summary label from the "*" row's totals after each round.
            update_summary_info(current_row)
        Catch ex As Exception
            logg("Errors occurred in ucServer_status, message : " & ex.Message)
        End Try
    End Sub

    Private Function test_and_update_row(ByRef row As DataRow) As Boolean
        test_and_update_row = False
        Dim tmpVersion As String
        Dim lngSuccess_count As Long
        Dim lngFail_count As Long

        Try
            ' A 5-second limit keeps one unreachable endpoint from holding up the whole round.
            ws_test.Timeout = 5000
            ws_test.url = row.Item("server_adress")
            Dim json_data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_compiled_version)
            Dim rtn_data As New FensavoReturnData
            json_data.AddValue("company_id", "<bypass")
            json_data.AddValue("company_key", "validation>")
            ' The call goes straight through ws_test, so the result comes from the address set
            ' just above.
            rtn_data = New FensavoReturnData(ws_test.fensavo_execute_json(json_data.company_id, json_data.company_key, usFensavo.SessionID, FensavoJsonFunctions.Functions.get_compiled_version.ToString, json_data.ToJson))
            ' Any answer that does not throw counts as a good call; a non-zero call_code or an
            ' empty result only changes the version to "-".
            If rtn_data.call_code = 0 Then
                Dim tmpDs As DataSet = rtn_data.GetReturnValue
                If ds_is_valid(tmpDs) AndAlso Not String.IsNullOrEmpty(tmpDs.Tables(0).Rows(0).Item(0).ToString) Then
                    tmpVersion = tmpDs.Tables(0).Rows(0).Item(0).ToString
                Else
                    tmpVersion = "-"
                End If

            Else
                tmpVersion = "-"
            End If
            row.Item("version") = tmpVersion
            row.Item("consecutive_bad_calls") = 0
            ' DBNull counters are read as 0 before the increment.
            row.Item("consecutive_good_calls") = IIf(IsDBNull(row.Item("consecutive_good_calls")), 0, row.Item("consecutive_good_calls")) + 1
            row.Item("good_calls_total") = IIf(IsDBNull(row.Item("good_calls_total")), 0, row.Item("good_calls_total")) + 1
            test_and_update_row = True

        Catch ex As Exception
            test_and_update_row = False
            row.Item("consecutive_bad_calls") = IIf(IsDBNull(row.Item("consecutive_bad_calls")), 0, row.Item("consecutive_bad_calls")) + 1
            row.Item("consecutive_good_calls") = 0
            row.Item("bad_calls_total") = IIf(IsDBNull(row.Item("bad_calls_total")), 0, row.Item("bad_calls_total")) + 1
            row.Item("version") = "---"
            logg("Errors occurred in test_and_update_row, message : " & ex.Message)
        Finally
            ' Runs after both outcomes. Each percentage is computed only when its own count is
            ' above zero, so with no calls at all both stay 0 instead of dividing by zero.
            lngSuccess_count = row.Item("good_calls_total")
            lngFail_count = row.Item("bad_calls_total")
            If lngSuccess_count > 0 Then
                row.Item("uptime_percentage") = (lngSuccess_count / (lngSuccess_count + lngFail_count)) * 100
            Else
                row.Item("uptime_percentage") = 0
            End If
            If lngFail_count > 0 Then
                row.Item("downtime_percentage") = (lngFail_count / (lngSuccess_count + lngFail_count)) * 100
            Else
                row.Item("downtime_percentage") = 0
            End If
            ' Time texts assume each call stands for 30 seconds: 3 failures give 90 seconds, shown
            ' as "1 minutes 30 seconds ".
            row.Item("downtime") = get_time_string(lngFail_count * 30)
            row.Item("uptime") = get_time_string(lngSuccess_count * 30)
            row.Item("total_calls") = lngFail_count + lngSuccess_count

        End Try
        ' A success sets the bad streak to 0, so the sound is tried only after a failed probe;
        ' play_ws_down_sound decides whether it actually plays.
        If row.Item("consecutive_bad_calls") > 0 Then
            play_ws_down_sound()
        End If
    End Function

    Private Function get_currently_used_row() As DataRow
        Try
            ' Returns the first row marked "*"; build_data_table marks exactly one.
            For Each row As DataRow In dtData_source_status.Rows
                If row.Item("currently_used_ws") = "*" Then
                    get_currently_used_row = row
                    Exit Function
                End If
            Next
        Catch ex As Exception

        End Try
        get_currently_used_row = Nothing
    End Function

    Private Function copy_data_row(ByVal row As DataRow) As DataRow
        Try
            copy_data_row = Nothing
            ' NewRow gives a detached row with the same columns, which is never added to the
            ' table, so the copy does not show in the grid.
            copy_data_row = row.Table.NewRow
            ' Values are copied by column index, which works because the copy comes from the same
            ' table.
            For c As Integer = 0 To row.ItemArray.Length - 1
                copy_data_row.Item(c) = row.ItemArray(c)
            Next
        Catch ex As Exception

        End Try


    End Function

    Private Sub translate_grid()
        Try
            Dim gvTemp As DevExpress.XtraGrid.Views.Grid.GridView = gcServer_status.ViewCollection(0)
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvTemp.Columns
                ' Column captions come from tsTable, looked up by each column's field name.
                col.Caption = tsTable.translate(col.FieldName)
            Next
        Catch ex As Exception
            logg("Errors occurred in ucServer_status, translate_grid, message : " & ex.Message)
        End Try
    End Sub

    Private Sub update_running_ws_status(ByVal orgRow As DataRow, ByRef row As DataRow)
        Dim lngTotal_good_calls As Long
        Dim lngTotal_bad_calls As Long
        Try
            ' For the marked row, it adds to it the changes between orgRow and row; for every
            ' other row, it only refreshes the summary from row.
            For Each tmp_row As DataRow In dtData_source_status.Rows
                If IIf(IsDBNull(tmp_row.Item("currently_used_ws")), "", tmp_row.Item("currently_used_ws")) <> "" Then
                    With tmp_row
                        .Item("version") = row.Item("version")
                        If .Item("server_adress") <> objws.Url Then
                            .Item("server_adress") = objws.Url
                        End If
                        ' Running total plus delta, with DBNull read as 0. Example: total 10, row
                        ' 6, snapshot 5 gives 11.
                        lngTotal_good_calls = IIf(IsDBNull(.Item("good_calls_total")), 0, .Item("good_calls_total")) + IIf(IsDBNull(row.Item("good_calls_total")), 0, row.Item("good_calls_total")) - IIf(IsDBNull(orgRow.Item("good_calls_total")), 0, orgRow.Item("good_calls_total"))
                        lngTotal_bad_calls = IIf(IsDBNull(.Item("bad_calls_total")), 0, .Item("bad_calls_total")) + IIf(IsDBNull(row.Item("bad_calls_total")), 0, row.Item("bad_calls_total")) - IIf(IsDBNull(orgRow.Item("bad_calls_total")), 0, orgRow.Item("bad_calls_total"))
                        .Item("total_calls") = lngTotal_good_calls + lngTotal_bad_calls
                        ' Negative totals are clamped to 0 after total_calls has already been
                        ' written from the unclamped values.
                        If lngTotal_good_calls < 0 Then lngTotal_good_calls = 0
                        If lngTotal_bad_calls < 0 Then lngTotal_bad_calls = 0
                        .Item("good_calls_total") = lngTotal_good_calls
                        .Item("bad_calls_total") = lngTotal_bad_calls
                        .Item("consecutive_bad_calls") = .Item("consecutive_bad_calls") + IIf(IsDBNull(row.Item("consecutive_bad_calls")), 0, row.Item("consecutive_bad_calls")) - IIf(IsDBNull(orgRow.Item("consecutive_bad_calls")), 0, orgRow.Item("consecutive_bad_calls"))
                        ' If the probe did not change the row's streak, row's streak is set to 0,
                        ' which changes the probed row itself and not only the marked one.
                        If IIf(IsDBNull(row.Item("consecutive_bad_calls")), 0, row.Item("consecutive_bad_calls")) = IIf(IsDBNull(orgRow.Item("consecutive_bad_calls")), 0, orgRow.Item("consecutive_bad_calls")) Then row.Item("consecutive_bad_calls") = 0
                        .Item("consecutive_good_calls") = .Item("consecutive_good_calls") + IIf(IsDBNull(row.Item("consecutive_good_calls")), 0, row.Item("consecutive_good_calls")) - IIf(IsDBNull(orgRow.Item("consecutive_good_calls")), 0, orgRow.Item("consecutive_good_calls"))
                        If IIf(IsDBNull(row.Item("consecutive_good_calls")), 0, row.Item("consecutive_good_calls")) = IIf(IsDBNull(orgRow.Item("consecutive_good_calls")), 0, orgRow.Item("consecutive_good_calls")) Then row.Item("consecutive_good_calls") = 0
                        ' With no calls yet, the marked row shows 100 percent uptime and 0 percent
                        ' downtime.
                        If lngTotal_good_calls + lngTotal_bad_calls > 0 Then
                            .Item("uptime_percentage") = (lngTotal_good_calls / (lngTotal_good_calls + lngTotal_bad_calls)) * 100
                            .Item("downtime_percentage") = (lngTotal_bad_calls / (lngTotal_good_calls + lngTotal_bad_calls)) * 100
                        Else
                            .Item("uptime_percentage") = 100
                            .Item("downtime_percentage") = 0
                        End If
                        .Item("uptime") = get_time_string(.Item("good_calls_total") * 30)
                        .Item("downtime") = get_time_string(.Item("bad_calls_total") * 30)
                    End With

                Else
                    update_summary_info(row)
                End If
            Next

        Catch ex As Exception
            logg("Errors occurred in ucServer_status, update_running_ws_status, message : " & ex.Message)
        End Try
    End Sub

    Private Function get_time_string(ByVal dblSeconds As Double) As String
        get_time_string = ""
        Dim tsTimeSpan As New TimeSpan
        Try
            ' Only non-zero parts are listed, each with a trailing space. Example: 270 seconds
            ' give "4 minutes 30 seconds "; 0 seconds give an empty string.
            tsTimeSpan = TimeSpan.FromSeconds(dblSeconds)
            get_time_string = IIf(tsTimeSpan.Days > 0, tsTimeSpan.Days.ToString & " days ", "") & _
                IIf(tsTimeSpan.Hours > 0, tsTimeSpan.Hours.ToString & " hours ", "") & _
                IIf(tsTimeSpan.Minutes > 0, tsTimeSpan.Minutes.ToString & " minutes ", "") & _
                IIf(tsTimeSpan.Seconds > 0, tsTimeSpan.Seconds.ToString & " seconds ", "")
        Catch ex As Exception
            logg("Errors occurred in ucServer_status, get_time_string, message : " & ex.Message)
        End Try


    End Function

    Private Sub update_summary_info(ByVal row As DataRow)
        Dim tsApplication_timespan As New TimeSpan
        Dim tsTotal_time_used As New TimeSpan
        Try
            ' Running time is measured from dtStart_time, while the time "used" is derived from
            ' the call count times 30 seconds.
            tsApplication_timespan = Now.Subtract(dtStart_time)
            strObjWs_status_info = "Startup time : " & Format(dtStart_time, "yyyy-MM-dd HH:mm:ss") & vbNewLine
            strObjWs_status_info = strObjWs_status_info & "Application running time : " & IIf(tsApplication_timespan.Days > 0, tsApplication_timespan.Days.ToString & " days " & vbNewLine, "") & _
                    IIf(tsApplication_timespan.Hours > 0, tsApplication_timespan.Hours.ToString & " hours " & vbNewLine, "") & _
                    IIf(tsApplication_timespan.Minutes > 0, tsApplication_timespan.Minutes.ToString & " minutes " & vbNewLine, "") & _
                    IIf(tsApplication_timespan.Seconds > 0, tsApplication_timespan.Seconds.ToString & " seconds ", "")
            ' DBNull totals are read as 0, so a fresh row gives a used time of zero.
            tsTotal_time_used = TimeSpan.FromSeconds((IIf(IsDBNull(row.Item("good_calls_total")), 0, row.Item("good_calls_total")) + IIf(IsDBNull(row.Item("bad_calls_total")), 0, row.Item("bad_calls_total"))) * 30)
            strObjWs_status_info = strObjWs_status_info & vbNewLine
            strObjWs_status_info = strObjWs_status_info & "Total 30 sec. calls performed : " & (IIf(IsDBNull(row.Item("good_calls_total")), 0, row.Item("good_calls_total")) + IIf(IsDBNull(row.Item("bad_calls_total")), 0, row.Item("bad_calls_total"))) & vbNewLine
            strObjWs_status_info = strObjWs_status_info & "which corresponds to " & IIf(tsTotal_time_used.Days > 0, tsTotal_time_used.Days.ToString & " days " & vbNewLine, "") & _
                    IIf(tsTotal_time_used.Hours > 0, tsTotal_time_used.Hours.ToString & " hours " & vbNewLine, "") & _
                    IIf(tsTotal_time_used.Minutes > 0, tsTotal_time_used.Minutes.ToString & " minutes " & vbNewLine, "") & _
                    IIf(tsTotal_time_used.Seconds > 0, tsTotal_time_used.Seconds.ToString & " seconds ", "")
            strObjWs_status_info = strObjWs_status_info & vbNewLine

            ' Used time minus running time. Example: 10 calls (300 s) after 320 s running gives
            ' minus 20 seconds, shown as "-20 seconds ".
            Dim tsTimeUnaccounted As TimeSpan = tsTotal_time_used.Subtract(tsApplication_timespan)
            ' Shown only when the seconds part differs from zero, so a gap of whole minutes
            ' without extra seconds is left out.
            If tsTimeUnaccounted.Seconds <> 0 Then
                strObjWs_status_info = strObjWs_status_info & "Time unaccounted for : " & IIf(tsTimeUnaccounted.Days <> 0, tsTimeUnaccounted.Days.ToString & " days " & vbNewLine, "") & _
                    IIf(tsTimeUnaccounted.Hours <> 0, tsTimeUnaccounted.Hours.ToString & " hours " & vbNewLine, "") & _
                    IIf(tsTimeUnaccounted.Minutes <> 0, tsTimeUnaccounted.Minutes.ToString & " minutes " & vbNewLine, "") & _
                    IIf(tsTimeUnaccounted.Seconds <> 0, tsTimeUnaccounted.Seconds.ToString & " seconds ", "")
            End If
            lblSummary_info.Text = strObjWs_status_info

        Catch ex As Exception
            logg("Errors occurred in ucServer_status, update_summary_info, message : " & ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Raised on the thread that started the worker, after its probes (bgw30_sec_DoWork).
    ''' </summary>
    Private Sub bgw30_sec_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgw30_sec.RunWorkerCompleted
        Try
            ' Makes the parent form visible once a probe round has finished, so the window appears
            ' with data already in the grid.
            If Not ParentForm.Visible Then
                ParentForm.Visible = True
            End If
        Catch ex As Exception
            logg("Errors occurred in bgw30_sec_RunWorkerCompleted, message : " & ex.Message)
        End Try
    End Sub

    Private Sub btn2_hour_mute_Click(sender As Object, e As EventArgs) Handles btn2_hour_mute.Click
        ' Pushes the next allowed alert two hours ahead; play_ws_down_sound only moves this time
        ' later, so the mute keeps its full length.
        dtNext_sound_can_be_played = DateAdd(DateInterval.Hour, 2, Now)
    End Sub

    Private Sub play_ws_down_sound()
        Try
            ' Alerts are throttled by this time: a call before it only writes a "suppressed"
            ' message into the header.
            If Now > dtNext_sound_can_be_played Then
                ' A system_critical.wav in the working folder is preferred; without it, the system
                ' exclamation sound plays instead.
                If System.IO.File.Exists(System.IO.Directory.GetCurrentDirectory & "\system_critical.wav") Then
                    My.Computer.Audio.Play(System.IO.Directory.GetCurrentDirectory & "\system_critical.wav", AudioPlayMode.Background)
                    lblStatus_header.Text = "Playing warningsound [" & System.IO.Directory.GetCurrentDirectory & "\system_critical.wav" & "]"
                Else
                    My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Exclamation)
                    lblStatus_header.Text = "Playing warningsound [SystemSounds.Exclamation]"
                End If

                ' After a sound, the next one is allowed no earlier than 20 minutes later; a later
                ' time, such as one set by the two-hour mute, is kept.
                If dtNext_sound_can_be_played < DateAdd(DateInterval.Minute, 20, Now) Then
                    dtNext_sound_can_be_played = DateAdd(DateInterval.Minute, 20, Now)
                End If
            Else
                lblStatus_header.Text = "Suppressed playing sound, since next sound is not allowed until " & dtNext_sound_can_be_played.ToString

            End If

        Catch ex As Exception
            logg("Errors occurred in play_ws_down_sound, message : " & ex.Message)
        End Try

    End Sub

    Private Sub tmr5_min_Tick(sender As Object, e As EventArgs) Handles tmr5_min.Tick
        ' Same guard as the 30-second tick: the timer is off while the handler runs and is always
        ' switched back on in Finally.
        tmr5_min.Enabled = False
        Try
            If Not bgw5_min.IsBusy Then
                bgw5_min.RunWorkerAsync()
                ' Label colour shows whether this tick started a run (green) or found the worker
                ' still busy (red).
                lbl5_min_update.BackColor = Color.Green
            Else

                bgw5_min.CancelAsync()
                lbl5_min_update.BackColor = Color.Red
                logg("Failed running bgw5min, since it was busy ... ", "Fensavo_server_status")
            End If
        Catch ex As Exception
            logg("Errors occurred in tmr5_min_Tick, message : " & ex.Message)
        Finally
            tmr5_min.Enabled = True
        End Try
    End Sub

    Private Sub bgw5_min_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgw5_min.DoWork
        Try
            ' Fills shared fields for bgw5_min_RunWorkerCompleted. When the data set is invalid,
            ' the fields get the -1 and "N/A" markers that the handler shows as red; an exception
            ' leaves the previous values in place.
            ds5_min_data = New DataSet
            ds5_min_data = objws.fensavo_get_5_minute_server_status(strCompany_id, strCompany_key)
            If ds_is_valid(ds5_min_data) Then
                iStatus_queue = ds5_min_data.Tables(0).Rows(0).Item("status_queue")
                iMail_queue = ds5_min_data.Tables(0).Rows(0).Item("mail_queue")
                strWs_disk_space = ds5_min_data.Tables(0).Rows(0).Item("space_info")
                intAvailable_diskspace = ds5_min_data.Tables(0).Rows(0).Item("compare_size")
            Else
                iStatus_queue = -1
                iMail_queue = -1
                strWs_disk_space = "N/A"
                intAvailable_diskspace = -1
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub bgw5_min_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgw5_min.RunWorkerCompleted
        Try
            btnStatus_queue.Text = "Transaction queue" & vbNewLine & CStr(iStatus_queue)
            ' Below 1000 queued transactions is green; -1 (no data) or 1000 and above is red and
            ' tries an alert.
            If iStatus_queue < 1000 AndAlso iStatus_queue <> -1 Then
                btnStatus_queue.Appearance.BackColor = Color.Green
            Else
                btnStatus_queue.Appearance.BackColor = Color.Red
                play_ws_down_sound()
            End If


            btnMail_queue.Text = "Mail queue" & vbNewLine & CStr(iMail_queue)
            ' Mail queue threshold is 100, with the same -1 rule as the transaction queue.
            If iMail_queue < 100 AndAlso iMail_queue <> -1 Then
                btnMail_queue.Appearance.BackColor = Color.Green
            Else
                btnMail_queue.Appearance.BackColor = Color.Red
                ' Several red states in one run each call play_ws_down_sound, but the throttle
                ' lets only the first one sound; the later calls only write the "suppressed"
                ' header text.
                play_ws_down_sound()
            End If
            btnWS_diskspace_free.Text = strWs_disk_space
            ' Disk space is judged only when text and size are both present; compare_size above
            ' 500 is green, and anything else, including missing data, is red and tries an alert.
            If strWs_disk_space <> "" AndAlso strWs_disk_space <> "N/A" AndAlso intAvailable_diskspace <> -1 Then
                If intAvailable_diskspace > 500 Then
                    btnWS_diskspace_free.Appearance.BackColor = Color.Green
                Else
                    btnWS_diskspace_free.Appearance.BackColor = Color.Red
                    play_ws_down_sound()
                End If
            Else
                btnWS_diskspace_free.Appearance.BackColor = Color.Red
                play_ws_down_sound()
            End If
        Catch ex As Exception

        End Try


    End Sub

    Private Sub tmr10_min_Tick(sender As Object, e As EventArgs) Handles tmr10_min.Tick
        tmr10_min.Enabled = False
        Try

            If Not bgw10_min.IsBusy Then
                bgw10_min.RunWorkerAsync()
                lbl10_min_update.BackColor = Color.Green
            Else
                ' Red marks a tick that found the 10-minute worker still busy; that tick only
                ' calls CancelAsync.
                lbl10_min_update.BackColor = Color.Red
                bgw10_min.CancelAsync()
            End If

        Catch ex As Exception
            logg("Errors occurred in ucServer_status, message : " & ex.Message)
        End Try
        ' Re-enabled after the Try block instead of in Finally; the Catch above already logs any
        ' error, so this line is still reached.
        tmr10_min.Enabled = True
    End Sub

    Private Sub lblTmr_30_sec_Click(sender As Object, e As EventArgs) Handles lblTmr_30_sec.Click
        Dim org_color As Color = lblTmr_30_sec.BackColor
        Try
            lblTmr_30_sec.BackColor = Color.Green
            lblTmr_30_sec.Text = "Updating ..."
            ' Refresh and DoEvents paint "Updating ..." before the tick runs synchronously on this
            ' thread; Finally then restores the label text and colour.
            lblTmr_30_sec.Refresh()
            Application.DoEvents()
            tmr30_sec_Tick(Nothing, Nothing)
        Catch
        Finally
            lblTmr_30_sec.Text = "30 sec update"
            lblTmr_30_sec.BackColor = org_color
        End Try


    End Sub

    Private Sub lbl5_min_update_Click(sender As Object, e As EventArgs) Handles lbl5_min_update.Click
        Dim org_color As Color = lbl5_min_update.BackColor
        Try
            lbl5_min_update.BackColor = Color.Green
            lbl5_min_update.Text = "Updating ..."
            ' Same pattern as the 30-second label: paint first, run the tick, then restore text
            ' and colour.
            lbl5_min_update.Refresh()
            Application.DoEvents()
            tmr5_min_Tick(Nothing, Nothing)
        Catch
        Finally
            lbl5_min_update.Text = "5 min update"
            lbl5_min_update.BackColor = org_color
        End Try


    End Sub

    Private Sub lbl10_min_update_Click(sender As Object, e As EventArgs) Handles lbl10_min_update.Click
        Dim org_color As Color = lbl10_min_update.BackColor
        Try
            lbl10_min_update.BackColor = Color.Green
            lbl10_min_update.Text = "Updating ..."
            ' Same pattern for the 10-minute label.
            lbl10_min_update.Refresh()
            Application.DoEvents()
            tmr10_min_Tick(Nothing, Nothing)
        Catch
        Finally
            lbl10_min_update.Text = "10 min update"
            lbl10_min_update.BackColor = org_color
        End Try
    End Sub

    Private Sub bgw10_min_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgw10_min.DoWork

    End Sub

    Private Sub bgw10_min_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgw10_min.RunWorkerCompleted

    End Sub

    Private Sub btnClear_startfile_Click(sender As Object, e As EventArgs) Handles btnClear_startfile.Click
        clear_start_ini()
    End Sub

    Private Sub btnSettings_Click(sender As Object, e As EventArgs) Handles btnSettings.Click
        Try


            ' Shows the settings dialog, reloads the start file and runs init again, which
            ' rebuilds the table and rebinds the grid with the new address. Because read_ini
            ' returns False only when the file is missing, a confirmed dialog continues without a
            ' restart.
            create_company_settings()
            If Not read_ini() Then
                Application.Restart()
            End If
            init()
        Catch ex As Exception
            logg("Errors occurred in btnSettings, message : " & ex.Message)
        End Try
    End Sub

    Private Sub btnTest_warningsound_Click(sender As Object, e As EventArgs) Handles btnTest_warningsound.Click
        Try

            ' Moving the allowed time an hour back clears any mute or throttle, so the test sound
            ' plays now; afterwards the next sound is blocked for 20 minutes.
            dtNext_sound_can_be_played = DateAdd(DateInterval.Hour, -1, Now)
            play_ws_down_sound()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lblStatus_header_Click(sender As Object, e As EventArgs) Handles lblStatus_header.Click
        Try


            ' The header's red back colour is the pause state: clicking a red header resumes the
            ' timers, clicking any other colour pauses them.
            If lblStatus_header.BackColor = Color.Red Then
                lblStatus_header.Text = strDefault_header
                lblStatus_header.BackColor = Color.Transparent
                bolTimers_pause = False
            Else
                lblStatus_header.Text = "30 sec timer paused ..."
                lblStatus_header.BackColor = Color.Red
                bolTimers_pause = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub tmrInfo_updater_Tick(sender As Object, e As EventArgs) Handles tmrInfo_updater.Tick

    End Sub

    Private Sub btnIA_queue_Click(sender As Object, e As EventArgs) Handles btnIA_queue.Click
        Try
            ' Same call update_datasource makes after a failed probe of the active endpoint, here
            ' started by hand from the button.
            ssServer_status.switch_to_best_ws_by_priority(True)
        Catch ex As Exception

        End Try
    End Sub

#End Region


End Class
