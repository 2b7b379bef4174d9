' Lets an operator edit work-order details for five coil positions and pushes those values, with
' their counters, to a remote statistics service. The edit handler stores the values in shared
' per-position arrays indexed 1 to 5, writes all five positions back to one object_coils row, and
' then starts the background statistics worker. Timers start the same worker periodically, keep
' this form or the eTouch form in front, write test counter values to a file for two company ids,
' and restart the moxa collector process when it is missing. Every path that starts the worker
' checks IsBusy first, because a BackgroundWorker cannot be started while it is running.
Imports System.IO
Imports System.Threading.Thread

Partial Public Class frmCounters
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal, e.g. it's
    ''' becomes it''s; it is applied to every string concatenated into this file's SQL, but not to
    ''' the numeric quantities.
    ''' </summary>
    Private Function sql_escape(ByVal strValue As String) As String
        Return Replace(strValue, "'", "''")
    End Function

    ''' <summary>
    ''' One handler serves all five position buttons, and sender.name selects which slot's arrays
    ''' and text box are used.
    ''' </summary>
    Private Sub btnCoil_wo_qty_Click(sender As Object, e As EventArgs) Handles btnCoil_1_wo_qty.Click, btnCoil_2_wo_qty.Click, btnCoil_3_wo_qty.Click, btnCoil_4_wo_qty.Click, btnCoil_5_wo_qty.Click
        Dim objEnter_wo_qty As New frmCounters_enter_wo_info()
        Dim strFrmreturn(3) As String
        ' A new card number is fetched from the web service on every click, but it only reaches
        ' the dialog when that slot has no work order number yet.
        Dim strNewCardNo As String = objws.fensavo_get_next_card_no_belleren(StrCompany_id, StrCompany_key)
        Dim strSql As String = ""
        logg("btnCoil_wo_qty_Click : Generated card_no = " & strNewCardNo.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Select Case sender.name
            Case "btnCoil_1_wo_qty"
                ' IIf evaluates both branches, which is harmless here because both are plain array
                ' reads.
                objEnter_wo_qty.card_no = IIf(work_order_no(1) = "", strNewCardNo, work_order_no(1))
                objEnter_wo_qty.wo_text = txtCoil_wo_text_1.Text
                objEnter_wo_qty.wo_part = strParts_running(1)
                objEnter_wo_qty.wo_qty = coil_wo_qty(1)
            Case "btnCoil_2_wo_qty"
                objEnter_wo_qty.card_no = IIf(work_order_no(2) = "", strNewCardNo, work_order_no(2))
                objEnter_wo_qty.wo_text = txtCoil_wo_text_2.Text
                objEnter_wo_qty.wo_part = strParts_running(2)
                objEnter_wo_qty.wo_qty = coil_wo_qty(2)
            Case "btnCoil_3_wo_qty"
                objEnter_wo_qty.card_no = IIf(work_order_no(3) = "", strNewCardNo, work_order_no(3))
                objEnter_wo_qty.wo_text = txtCoil_wo_text_3.Text
                objEnter_wo_qty.wo_part = strParts_running(3)
                objEnter_wo_qty.wo_qty = coil_wo_qty(3)
            Case "btnCoil_4_wo_qty"
                objEnter_wo_qty.card_no = IIf(work_order_no(4) = "", strNewCardNo, work_order_no(4))
                objEnter_wo_qty.wo_text = txtCoil_wo_text_4.Text
                objEnter_wo_qty.wo_part = strParts_running(4)
                objEnter_wo_qty.wo_qty = coil_wo_qty(4)
            Case "btnCoil_5_wo_qty"
                objEnter_wo_qty.card_no = IIf(work_order_no(5) = "", strNewCardNo, work_order_no(5))
                objEnter_wo_qty.wo_text = txtCoil_wo_text_5.Text
                objEnter_wo_qty.wo_part = strParts_running(5)
                objEnter_wo_qty.wo_qty = coil_wo_qty(5)
        End Select
        ' get_wo_data replaces the local array; the code reads elements 1 to 5 as text, part,
        ' quantity, card number and work order number, and treats Nothing as a cancelled dialog
        ' with nothing to save.
        strFrmreturn = objEnter_wo_qty.get_wo_data()
        If Not IsNothing(strFrmreturn) Then
            Select Case sender.name
                Case "btnCoil_1_wo_qty"
                    txtCoil_wo_text_1.Text = strFrmreturn(1)
                    arlCoils(1).CoilText = strFrmreturn(1)
                    strParts_running(1) = strFrmreturn(2)
                    ' CLng throws if the dialog returns a quantity that is not numeric; no Try
                    ' block surrounds this handler.
                    coil_wo_qty(1) = CLng(strFrmreturn(3))
                    card_no(1) = strFrmreturn(4)
                    work_order_no(1) = strFrmreturn(5)
                Case "btnCoil_2_wo_qty"
                    txtCoil_wo_text_2.Text = strFrmreturn(1)
                    arlCoils(2).CoilText = strFrmreturn(1)
                    strParts_running(2) = strFrmreturn(2)
                    coil_wo_qty(2) = CLng(strFrmreturn(3))
                    card_no(2) = strFrmreturn(4)
                    work_order_no(2) = strFrmreturn(5)
                Case "btnCoil_3_wo_qty"
                    txtCoil_wo_text_3.Text = strFrmreturn(1)
                    arlCoils(3).CoilText = strFrmreturn(1)
                    strParts_running(3) = strFrmreturn(2)
                    lblCounters_wo3_wo_qty_value.Text = strFrmreturn(3)
                    coil_wo_qty(3) = CLng(strFrmreturn(3))
                    card_no(3) = strFrmreturn(4)
                    work_order_no(3) = strFrmreturn(5)
                Case "btnCoil_4_wo_qty"
                    txtCoil_wo_text_4.Text = strFrmreturn(1)
                    arlCoils(4).CoilText = strFrmreturn(1)
                    strParts_running(4) = strFrmreturn(2)
                    coil_wo_qty(4) = CLng(strFrmreturn(3))
                    card_no(4) = strFrmreturn(4)
                    work_order_no(4) = strFrmreturn(5)
                Case "btnCoil_5_wo_qty"
                    txtCoil_wo_text_5.Text = strFrmreturn(1)
                    arlCoils(5).CoilText = strFrmreturn(1)
                    strParts_running(5) = strFrmreturn(2)
                    coil_wo_qty(5) = CLng(strFrmreturn(3))
                    card_no(5) = strFrmreturn(4)
                    work_order_no(5) = strFrmreturn(5)
            End Select
            ' Counter values are saved first, and then the whole row is rewritten with all five
            ' positions, so unchanged slots are written back with their current values.
            save_counter_values()
            ' The row is keyed by company_id and machine_id, and text values are escaped; the
            ' quantities are Long values concatenated without quotes.
            strSql = "update object_coils set work_order_no_pos_1 = '" & sql_escape(work_order_no(1)) & "', work_order_no_pos_2 = '" & sql_escape(work_order_no(2)) & "', work_order_no_pos_3 = '" & sql_escape(work_order_no(3))
            strSql &= "', work_order_no_pos_4 = '" & sql_escape(work_order_no(4)) & "', work_order_no_pos_5 = '" & sql_escape(work_order_no(5)) & "', part_no_pos_1 = '" & sql_escape(strParts_running(1)) & "', "
            strSql &= "part_no_pos_2 = '" & sql_escape(strParts_running(2)) & "', part_no_pos_3 = '" & sql_escape(strParts_running(3)) & "', part_no_pos_4 = '" & sql_escape(strParts_running(4)) & "', "
            strSql &= "part_no_pos_5 = '" & sql_escape(strParts_running(5)) & "', wo_text_1 = '" & sql_escape(txtCoil_wo_text_1.Text) & "', wo_text_2 = '" & sql_escape(txtCoil_wo_text_2.Text) & "', "
            strSql &= "wo_text_3 = '" & sql_escape(txtCoil_wo_text_3.Text) & "', wo_text_4 = '" & sql_escape(txtCoil_wo_text_4.Text) & "', wo_text_5 = '" & sql_escape(txtCoil_wo_text_5.Text) & "', "
            strSql &= "coil_wo1_qty = " & coil_wo_qty(1) & ", coil_wo2_qty = " & coil_wo_qty(2) & ", coil_wo3_qty = " & coil_wo_qty(3) & ", "
            strSql &= "coil_wo4_qty = " & coil_wo_qty(4) & ", coil_wo5_qty = " & coil_wo_qty(5) & ", "
            strSql &= "card_no_pos1 = '" & sql_escape(card_no(1)) & "', card_no_pos2 = '" & sql_escape(card_no(2)) & "', card_no_pos3='" & sql_escape(card_no(3)) & "', card_no_pos4 = '" & sql_escape(card_no(4)) & "', card_no_pos5 = '" & sql_escape(card_no(5)) & "'"
            strSql &= " where company_id ='" & sql_escape(StrCompany_id) & "' and machine_id = '" & sql_escape(strMachine_id) & "'"
            logg("btnCoil_wo_qty_Click SQL : " & strSql, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' Runs with a 15 timeout argument and returns nothing, so an update that matches no
            ' row is not detected here.
            Fensavo_ExecSql_NoReturn(strSql, connection_string, "", 15)
        End If
        ' If the worker is still busy, this polls every 1.5 seconds on the UI thread until it is
        ' free. Every click, whether saved or cancelled, therefore ends with exactly one
        ' statistics upload, and the form handles pending messages only between polls while it waits.
        If Not bgwUpdate_Belleren_statistics.IsBusy Then
            bgwUpdate_Belleren_statistics.RunWorkerAsync()
        Else
            Dim bolWait As Boolean = False
            Do While bolWait = False
                If Not bgwUpdate_Belleren_statistics.IsBusy Then
                    bgwUpdate_Belleren_statistics.RunWorkerAsync()
                    bolWait = True
                Else
                    Sleep(1500)
                    Application.DoEvents()
                End If
            Loop
        End If
        ' Repaints so the new text values show at once, even though a wait loop above may have
        ' kept the UI thread busy.
        Me.Refresh()
    End Sub


    ''' <summary>
    ''' Loads the five stored work-order quantities from the first row of object_coils for this
    ''' company and machine at startup; only the quantities are read here.
    ''' </summary>
    Private Sub read_startup_wo_qty_values()
        Dim dsStartup_values As New DataSet
        Dim sql As String = ""
        Try
            ' This query filters on machine_id, while the save in the click handler uses
            ' strMachine_id.
            sql = "select * from object_coils where company_id = '" & sql_escape(StrCompany_id) & "' and machine_id = '" & sql_escape(machine_id) & "'"
            dsStartup_values = fensavo_execsql_ds(sql, connection_string, "", "NewDataTable", 15)
            If ds_is_valid(dsStartup_values) Then
                ' A NULL column becomes 0, so a slot that has never been saved starts with
                ' quantity 0 rather than throwing.
                coil_wo_qty(1) = IIf(IsDBNull(dsStartup_values.Tables(0).Rows(0).Item("coil_wo1_qty")), 0, dsStartup_values.Tables(0).Rows(0).Item("coil_wo1_qty"))
                coil_wo_qty(2) = IIf(IsDBNull(dsStartup_values.Tables(0).Rows(0).Item("coil_wo2_qty")), 0, dsStartup_values.Tables(0).Rows(0).Item("coil_wo2_qty"))
                coil_wo_qty(3) = IIf(IsDBNull(dsStartup_values.Tables(0).Rows(0).Item("coil_wo3_qty")), 0, dsStartup_values.Tables(0).Rows(0).Item("coil_wo3_qty"))
                coil_wo_qty(4) = IIf(IsDBNull(dsStartup_values.Tables(0).Rows(0).Item("coil_wo4_qty")), 0, dsStartup_values.Tables(0).Rows(0).Item("coil_wo4_qty"))
                coil_wo_qty(5) = IIf(IsDBNull(dsStartup_values.Tables(0).Rows(0).Item("coil_wo5_qty")), 0, dsStartup_values.Tables(0).Rows(0).Item("coil_wo5_qty"))
            Else
                ' When ds_is_valid rejects the result, the arrays keep whatever values they had
                ' before, and the only trace is this log line.
                logg("read_startup_values : No row returned???", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If

        Catch ex As Exception
            logg("Errors occurred in read_startup_wo_qty_values, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Starts a periodic statistics upload unless the form is closing.
    ''' </summary>
    Private Sub tmrUpdate_Belleren_statistics_Tick(sender As Object, e As EventArgs) Handles tmrUpdate_Belleren_statistics.Tick
        If Not bolClose_in_progress Then
            ' The timer is switched off while this runs and switched back on at the end, so a slow
            ' tick cannot overlap the next one.
            tmrUpdate_Belleren_statistics.Enabled = False
            Try
                If Not bgwUpdate_Belleren_statistics.IsBusy Then
                    ' The start time is recorded only when the worker is actually started, so it
                    ' measures how long the current run has been busy.
                    dtLast_call_to_create_statistics = Now()
                    bgwUpdate_Belleren_statistics.RunWorkerAsync()
                Else
                    ' DateDiff by minute counts minute boundaries crossed, so a run that started
                    ' 11 boundaries ago gives 11 and is logged. The reset only restarts the
                    ' 10-minute window; it does not stop the worker, and the worker starts again
                    ' on the first tick after it finishes.
                    If DateDiff(DateInterval.Minute, dtLast_call_to_create_statistics, Now) > 10 Then
                        logg("Last call to bgwUpdate_Belleren_statistics was done at " & dtLast_call_to_create_statistics.ToString & ", which was more than 10 mins ago. Seems like an error ..." & vbNewLine &
                                "Resetting dtLast_call_to_create_statistics to Now().", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        dtLast_call_to_create_statistics = Now()
                    End If
                End If
            Catch ex As Exception
                logg("Errors occurred in tmrUpdate_Belleren_statistics_Tick, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
            tmrUpdate_Belleren_statistics.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs on a worker thread, gathers a snapshot of all five positions and sends it to the web
    ''' service in a single call.
    ''' </summary>
    Private Sub bgwUpdate_Belleren_statistics_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwUpdate_Belleren_statistics.DoWork
        Dim str_wo_text(5) As String
        Dim str_wo_no(5) As String
        Dim iWO_qty(5) As Integer
        Dim i_wo_counts(5) As Integer

        Try
            ' Text boxes may only be read on the UI thread, so Invoke blocks the worker until the
            ' UI thread has copied the five texts. This is also why a UI-thread wait on IsBusy can
            ' only finish while the form keeps handling messages.
            Me.Invoke(New MethodInvoker(Sub()
                                            str_wo_text(1) = txtCoil_wo_text_1.Text
                                            str_wo_text(2) = txtCoil_wo_text_2.Text
                                            str_wo_text(3) = txtCoil_wo_text_3.Text
                                            str_wo_text(4) = txtCoil_wo_text_4.Text
                                            str_wo_text(5) = txtCoil_wo_text_5.Text
                                        End Sub))

            ' These arrays are read directly from the worker thread without locking, so a value
            ' changed on the UI thread at the same moment can be sent in either its old or its new
            ' state.
            str_wo_no(1) = work_order_no(1)
            str_wo_no(2) = work_order_no(2)
            str_wo_no(3) = work_order_no(3)
            str_wo_no(4) = work_order_no(4)
            str_wo_no(5) = work_order_no(5)

            iWO_qty(1) = coil_wo_qty(1)
            iWO_qty(2) = coil_wo_qty(2)
            iWO_qty(3) = coil_wo_qty(3)
            iWO_qty(4) = coil_wo_qty(4)
            iWO_qty(5) = coil_wo_qty(5)

            ' CInt throws OverflowException above Integer.MaxValue (2147483647); the Catch below
            ' then logs it, and nothing is sent for that run.
            i_wo_counts(1) = CInt(iWorkorder_counter_values(1))
            i_wo_counts(2) = CInt(iWorkorder_counter_values(2))
            i_wo_counts(3) = CInt(iWorkorder_counter_values(3))
            i_wo_counts(4) = CInt(iWorkorder_counter_values(4))
            i_wo_counts(5) = CInt(iWorkorder_counter_values(5))

            ' strParts_running and card_no are passed as the shared arrays, not as copies; index 0
            ' of every array is sent unset.
            objws.fensavo_update_belleren_statistics(StrCompany_id, StrCompany_key, strMachine_id, str_wo_text, str_wo_no, iWO_qty, strParts_running, i_wo_counts, card_no)
        Catch ex As Exception
            logg("Errors occurred in bgwUpdate_Belleren_statistics_DoWork, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Manual upload button: it starts the worker when idle and otherwise tells the user the system
    ''' is busy, instead of waiting as the coil handler does.
    ''' </summary>
    Private Sub btnInfo_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            If Not bgwUpdate_Belleren_statistics.IsBusy Then
                bgwUpdate_Belleren_statistics.RunWorkerAsync()
            Else
                MsgBox("Systemet upptaget med databasuppdatering, försök igen senare.", MsgBoxStyle.Information, "Fensavo - eTouch")
            End If
        Catch ex As Exception
            logg("Errors occurred in btnInfo_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnValidate_database_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Decides which form should be in front: the eTouch form while strEtouch_wants_attention is
    ''' non-empty, otherwise this one.
    ''' </summary>
    Private Sub tmrCheck_events_Tick(sender As Object, e As EventArgs) Handles tmrCheck_events.Tick
        Try
            ' Exiting here leaves the timer enabled, so the check repeats on every tick until
            ' closing completes.
            If bolClose_in_progress Then Exit Sub
            ' The timer is disabled before DoEvents below, so a Tick message handled inside
            ' DoEvents cannot re-enter this method.
            tmrCheck_events.Enabled = False
            If strEtouch_wants_attention <> "" Then
                My.Forms.frmetouch.BringToFront()
                ' force_status_validation is called on every tick for as long as the flag stays
                ' non-empty.
                My.Forms.frmetouch.force_status_validation()
            Else
                Me.BringToFront()
            End If
            Me.Refresh()
            Application.DoEvents()
        Catch ex As Exception
            logg("Errors occurrred in tmrCheck_events_Tick, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        tmrCheck_events.Enabled = True
    End Sub

    ''' <summary>
    ''' A test counter source that only runs for company ids 1001 and 1002; for any other company it
    ''' switches its own timer off on the first tick and never runs again.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles tmrTEST_Update_count.Tick
        If Not StrCompany_id = "1001" And Not StrCompany_id = "1002" Then
            tmrTEST_Update_count.Enabled = False
        Else
            ' Each tick adds one to all five test counts, and the plus and minus buttons below can
            ' shift them further between ticks.
            iTEST_Current_count(1) = iTEST_Current_count(1) + 1
            iTEST_Current_count(2) = iTEST_Current_count(2) + 1
            iTEST_Current_count(3) = iTEST_Current_count(3) + 1
            iTEST_Current_count(4) = iTEST_Current_count(4) + 1
            iTEST_Current_count(5) = iTEST_Current_count(5) + 1

            Dim testFILE As FileStream

            Dim strPathName As String = ""
            Try
                ' FileMode.Create truncates the file, so it always holds exactly five lines, the
                ' counts for positions 1 to 5, taken from the working directory, not from the
                ' executable's folder.
                strPathName = Directory.GetCurrentDirectory() & "\belleren_test.txt"
                testFILE = New FileStream(strPathName, FileMode.Create, FileAccess.Write)
                Dim strW As New StreamWriter(testFILE)
                strW.WriteLine(iTEST_Current_count(1))
                strW.WriteLine(iTEST_Current_count(2))
                strW.WriteLine(iTEST_Current_count(3))
                strW.WriteLine(iTEST_Current_count(4))
                strW.WriteLine(iTEST_Current_count(5))
                ' If WriteLine throws, these Close calls are skipped and the handle stays open
                ' until garbage collection; the next tick can then fail to create the file, and
                ' that failure is only logged.
                strW.Close()
                strW.Dispose()
                testFILE.Close()
                testFILE.Dispose()
            Catch ex As System.Security.SecurityException
                Dim strErr As String = "An error occured. Probably problems with your access." & vbNewLine & "Contact your Administor" & vbNewLine & ex.Message
                MsgBox(strErr, MsgBoxStyle.Exclamation, "Acces")
            Catch ex As Exception
                logg(ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Adjusts the test counts by plus or minus 1000 or by plus one billion for the chosen
    ''' position. The change is written to the file on the next test timer tick.
    ''' </summary>
    Private Sub btnCoil1_plus_1000_Click(sender As Object, e As EventArgs) Handles btnCoil1_plus_1000.Click, btnCoil2_plus_1000.Click, btnCoil3_plus_1000.Click, btnCoil4_plus_1000.Click, btnCoil5_plus_1000.Click,
        btnCoil1_minus_1000.Click, btnCoil2_minus_1000.Click, btnCoil3_minus_1000.Click, btnCoil4_minus_1000.Click, btnCoil5_minus_1000.Click,
        btnCoil1_plus_1billion.Click, btnCoil2_plus_1billion.Click, btnCoil3_plus_1billion.Click, btnCoil4_plus_1billion.Click, btnCoil5_plus_1billion.Click
        Select Case sender.name
            Case "btnCoil1_plus_1000"
                iTEST_Current_count(1) += 1000.0
            Case "btnCoil2_plus_1000"
                iTEST_Current_count(2) += 1000.0
            Case "btnCoil3_plus_1000"
                iTEST_Current_count(3) += 1000.0
            Case "btnCoil4_plus_1000"
                iTEST_Current_count(4) += 1000.0
            Case "btnCoil5_plus_1000"
                iTEST_Current_count(5) += 1000.0
            Case "btnCoil1_minus_1000"
                iTEST_Current_count(1) -= 1000.0
            Case "btnCoil2_minus_1000"
                iTEST_Current_count(2) -= 1000.0
            Case "btnCoil3_minus_1000"
                iTEST_Current_count(3) -= 1000.0
            Case "btnCoil4_minus_1000"
                iTEST_Current_count(4) -= 1000.0
            Case "btnCoil5_minus_1000"
                iTEST_Current_count(5) -= 1000.0
            Case "btnCoil1_plus_1billion"
                ' Two of these increments take a count past Integer.MaxValue, which CInt in the
                ' statistics worker cannot convert if the counters are fed from this file.
                iTEST_Current_count(1) += 1000000000.0
            Case "btnCoil2_plus_1billion"
                iTEST_Current_count(2) += 1000000000.0
            Case "btnCoil3_plus_1billion"
                iTEST_Current_count(3) += 1000000000.0
            Case "btnCoil4_plus_1billion"
                iTEST_Current_count(4) += 1000000000.0
            Case "btnCoil5_plus_1billion"
                iTEST_Current_count(5) += 1000000000.0
        End Select
    End Sub

    ''' <summary>
    ''' Watchdog: when no running process has the name fensavo_moxa_collector, it launches one.
    ''' </summary>
    Private Sub tmrWatchdog_Belleren_Tick(sender As Object, e As EventArgs) Handles tmrWatchdog.Tick
        Dim allRunningProcesses() As System.Diagnostics.Process
        allRunningProcesses = System.Diagnostics.Process.GetProcesses()

        Dim strProcess_running As String = "not running"
        Try
            ' The name is matched exactly without the .exe extension, and the loop does not stop
            ' at the first match; one match is enough to skip the restart.
            For Each p As System.Diagnostics.Process In allRunningProcesses
                If p.ProcessName = "fensavo_moxa_collector" Then
                    strProcess_running = "yes"
                End If
            Next

            If strProcess_running = "not running" Then
                ' The restart happens on the UI thread on every tick on which the process is
                ' absent, so a launch that keeps failing is retried and logged each time.
                start_application()
            End If

        Catch ex As Exception
            logg("Errors occurred in ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Starts the collector from a fixed path with its folder as the working directory, so any
    ''' relative paths it uses resolve there. The Process object is not kept, so the watchdog can
    ''' only find the new process again by name.
    ''' </summary>
    Private Sub start_application()
        Dim WorkingDirectory As String = "C:\fensavo\moxa_collector"
        Dim FileName As String = "C:\fensavo\moxa_collector\fensavo_moxa_collector.exe"
        Try
            Dim myProcess As New Process()
            With myProcess.StartInfo
                .FileName = FileName
                .WorkingDirectory = WorkingDirectory
                .WindowStyle = ProcessWindowStyle.Normal
            End With
            ' Start throws if the file is missing; the Catch logs the message and the next
            ' watchdog tick tries again.
            myProcess.Start()
            logg("fensavo_moxa_collector started by watchdog", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Catch ex As Exception
            logg("Error launching the fensavo_moxa_collector application " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
