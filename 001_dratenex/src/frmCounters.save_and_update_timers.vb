' Part of the frmCounters form that labels the five coil slots, loads the connection and OPC
' settings, and keeps counters moving between the machine, the screen and the object_coils table.
' Two timers drive two background workers with the same pattern: each tick pauses its timer,
' starts the worker only if it is idle, then re-enables the timer. The save worker writes the
' in-memory counters and coil data using the connection_string that read_coil_ini loads. The
' update worker reads physical counters off the UI thread, then refreshes stored values and the
' screen when it completes. Coil buttons toggle a coil's state based on their colour.
Imports System.IO
Imports eltevik.FensavoService
Imports OpcLabs.EasyOpc.DataAccess
Imports OpcLabs.EasyOpc.DataAccess.OpcDataAccessEnums
Imports System.ComponentModel
Imports System
Imports DevExpress.XtraPivotGrid.PivotGridGroupInterval
Imports Newtonsoft.Json
Partial Public Class frmCounters
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds every caption from tlFensavo.Tl text numbers. The reset and edit-quantity buttons
    ''' combine two texts, with the second lowercased. btnCoil_1_1 ends up with the coil-number
    ''' caption because its later assignment replaces the order text.
    ''' </summary>
    Private Sub translate_form()
        Try
            Me.Text = "Fensavo - " & tlFensavo.Tl(1584)  'counter console
            btnReset_order_1.Text = tlFensavo.Tl(495) & " " & LCase(tlFensavo.Tl(24)) 'reset order
            btnReset_order_2.Text = tlFensavo.Tl(495) & " " & LCase(tlFensavo.Tl(24)) 'reset order
            btnReset_order_3.Text = tlFensavo.Tl(495) & " " & LCase(tlFensavo.Tl(24)) 'reset order
            btnReset_order_4.Text = tlFensavo.Tl(495) & " " & LCase(tlFensavo.Tl(24)) 'reset order
            btnReset_order_5.Text = tlFensavo.Tl(495) & " " & LCase(tlFensavo.Tl(24)) 'reset order
            btnCoil_1_wo_qty.Text = tlFensavo.Tl(611) & " " & LCase(tlFensavo.Tl(24)) 'edit order qty
            btnCoil_2_wo_qty.Text = tlFensavo.Tl(611) & " " & LCase(tlFensavo.Tl(24)) 'edit order qty
            btnCoil_3_wo_qty.Text = tlFensavo.Tl(611) & " " & LCase(tlFensavo.Tl(24)) 'edit order qty
            btnCoil_4_wo_qty.Text = tlFensavo.Tl(611) & " " & LCase(tlFensavo.Tl(24)) 'edit order qty
            btnCoil_5_wo_qty.Text = tlFensavo.Tl(611) & " " & LCase(tlFensavo.Tl(24)) 'edit order qty
            btnCoil_1_1.Text = tlFensavo.Tl(24) 'order
            lblCurrent_counter_value_header_1.Text = tlFensavo.Tl(1785) ' current value 
            lblCounter_header.Text = tlFensavo.Tl(1584) ' counters
            btnCoil_1_1.Text = tlFensavo.Tl(1789) & "  1" ' coil no
            btnCoil_2_1.Text = tlFensavo.Tl(1789) & "  1" ' coil no
            btnCoil_3_1.Text = tlFensavo.Tl(1789) & "  1" ' coil no
            btnCoil_4_1.Text = tlFensavo.Tl(1789) & "  1" ' coil no
            btnCoil_5_1.Text = tlFensavo.Tl(1789) & "  1" ' coil no
            btnCoil_1_2.Text = tlFensavo.Tl(1789) & "  2" ' coil no
            btnCoil_2_2.Text = tlFensavo.Tl(1789) & "  2" ' coil no
            btnCoil_3_2.Text = tlFensavo.Tl(1789) & "  2" ' coil no
            btnCoil_4_2.Text = tlFensavo.Tl(1789) & "  2" ' coil no
            btnCoil_5_2.Text = tlFensavo.Tl(1789) & "  2" ' coil no
            btnCoil_1_3.Text = tlFensavo.Tl(1789) & "  3" ' coil no
            btnCoil_2_3.Text = tlFensavo.Tl(1789) & "  3" ' coil no
            btnCoil_3_3.Text = tlFensavo.Tl(1789) & "  3" ' coil no
            btnCoil_4_3.Text = tlFensavo.Tl(1789) & "  3" ' coil no
            btnCoil_5_3.Text = tlFensavo.Tl(1789) & "  3" ' coil no
            btnCoil_1_4.Text = tlFensavo.Tl(1789) & "  4" ' coil no
            btnCoil_2_4.Text = tlFensavo.Tl(1789) & "  4" ' coil no
            btnCoil_3_4.Text = tlFensavo.Tl(1789) & "  4" ' coil no
            btnCoil_4_4.Text = tlFensavo.Tl(1789) & "  4" ' coil no
            btnCoil_5_4.Text = tlFensavo.Tl(1789) & "  4" ' coil no
            btnCoil_1_5.Text = tlFensavo.Tl(1789) & "  5" ' coil no
            btnCoil_2_5.Text = tlFensavo.Tl(1789) & "  5" ' coil no
            btnCoil_3_5.Text = tlFensavo.Tl(1789) & "  5" ' coil no
            btnCoil_4_5.Text = tlFensavo.Tl(1789) & "  5" ' coil no
            btnCoil_5_5.Text = tlFensavo.Tl(1789) & "  5" ' coil no
            btnCancel.Text = tlFensavo.Tl(484) ' cancel
        Catch ex As Exception
            ' One exception stops the remaining assignments, so controls set before the failure
            ' keep their translated text and the rest keep their designer text.
            logg("Errors occurred in frmCounters translate_form, message : " & ex.Message)
        End Try
    End Sub
    Private Function read_coil_ini() As Boolean
        Try
            ' The path depends on the process working directory, so starting the program from
            ' another folder means the file is not found.
            Dim path As String = Directory.GetCurrentDirectory & "\fensavo_coil_ini.txt"
            If Not File.Exists(path) Then
                read_coil_ini = False
                Exit Function
            End If
            Using fsReadStream As New FileStream(path, FileMode.Open, FileAccess.Read)
            Using sr As New StreamReader(fsReadStream)

            connection_string = sr.ReadLine()
            dblRecalc_factor(1) = sr.ReadLine()
            dblRecalc_factor(2) = sr.ReadLine()
            dblRecalc_factor(3) = sr.ReadLine()
            dblRecalc_factor(4) = sr.ReadLine()
            dblRecalc_factor(5) = sr.ReadLine()
            ' ReadLine yields Nothing once the file is exhausted, so missing trailing lines are
            ' assigned Nothing instead of raising an error.
            strOpc_server_name = sr.ReadLine
            stropc_item1 = sr.ReadLine()
            stropc_item2 = sr.ReadLine()
            stropc_item3 = sr.ReadLine()
            stropc_item4 = sr.ReadLine()
            stropc_item5 = sr.ReadLine()
            ' Len of Nothing is 0 in VB, so an empty file and a blank first line both give False.
            If Len(connection_string) > 0 Then read_coil_ini = True Else read_coil_ini = False
            End Using
            End Using
            ' Leaving here keeps the result set above; only the exception path falls through to
            ' the final False.
            Exit Function
        Catch ex As Exception
            logg("Errors occurred in read_coil_ini, message : " & ex.Message)
        End Try
        read_coil_ini = False
    End Function
    ''' <summary>
    ''' Because of the IsBusy check, a save that is still running makes this tick skip its save
    ''' rather than queue another. The timer is re-enabled even after an exception, and nothing new
    ''' starts once bolClose_in_progress is set.
    ''' </summary>
    Private Sub tmrSave_values_Tick(sender As Object, e As EventArgs) Handles tmrSave_values.Tick
        If bolClose_in_progress Then Exit Sub
        Try
            tmrSave_values.Enabled = False
            If Not bgwSave_counter_values.IsBusy Then bgwSave_counter_values.RunWorkerAsync()
        Catch ex As Exception
            logg("Errors occurred in tmrSave_values_Tick, message : " & ex.Message)
        End Try
        tmrSave_values.Enabled = True
    End Sub
    ''' <summary>
    ''' Runs on a worker thread. save_counter_values catches its own exceptions, so a failed counter
    ''' save still lets save_coil_counter_values run.
    ''' </summary>
    Private Sub bgwSave_counter_values_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwSave_counter_values.DoWork
        Try
            save_counter_values()
            save_coil_counter_values()
        Catch ex As Exception
            logg("Errors occurred in bgwSave_counter_values_DoWork, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Writes all five slots in one UPDATE, so the counters, texts and work orders of a machine
    ''' change together. Slots 1 to 5 map to columns _1 to _5, and index 0 is never read.
    ''' </summary>
    Private Sub save_counter_values()
        Dim strSql As String = ""
        Try
            logg("frmCounters, save_counter_values was run ...")
            ' Str always formats with a period and adds a leading space for non-negative values,
            ' so 1234 becomes " 1234". The space is harmless inside the SQL.
            Dim dblTmp As String = Replace(Str(iWorkorder_counter_values(1)), ",", ".")
            strSql = "update object_coils set wo_counter_value_1 = " & dblTmp & ", "
            dblTmp = Replace(Str(iWorkorder_counter_values(2)), ",", ".")
            strSql = strSql & " wo_counter_value_2 = " & dblTmp & ", "
            dblTmp = Replace(Str(iWorkorder_counter_values(3)), ",", ".")
            strSql = strSql & " wo_counter_value_3 = " & dblTmp & ", "
            dblTmp = Replace(Str(iWorkorder_counter_values(4)), ",", ".")
            strSql = strSql & " wo_counter_value_4 = " & dblTmp & ", "
            dblTmp = Replace(Str(iWorkorder_counter_values(5)), ",", ".")
            strSql = strSql & " wo_counter_value_5 = " & dblTmp & ", "

            ' The same array feeds counter_n, so after each save counter_n equals
            ' wo_counter_value_n.
            dblTmp = Replace(Str(iWorkorder_counter_values(1)), ",", ".")
            strSql = strSql & " counter_1 = " & dblTmp & ", "
            dblTmp = Replace(Str(iWorkorder_counter_values(2)), ",", ".")
            strSql = strSql & " counter_2 = " & dblTmp & ", "
            dblTmp = Replace(Str(iWorkorder_counter_values(3)), ",", ".")
            strSql = strSql & " counter_3 = " & dblTmp & ", "
            dblTmp = Replace(Str(iWorkorder_counter_values(4)), ",", ".")
            strSql = strSql & " counter_4 = " & dblTmp & ", "
            dblTmp = Replace(Str(iWorkorder_counter_values(5)), ",", ".")
            strSql = strSql & " counter_5 = " & dblTmp & ", "

            ' A Nothing text is stored as an empty string, and single quotes are doubled so the
            ' value stays one SQL literal: a'b is written as 'a''b'.
            strSql = strSql & " wo_text_1 = '" & Replace(IIf(IsNothing(arlCoils(1).CoilText), "", arlCoils(1).CoilText), "'", "''") & "', "
            strSql = strSql & " wo_text_2 = '" & Replace(IIf(IsNothing(arlCoils(2).CoilText), "", arlCoils(2).CoilText), "'", "''") & "', "
            strSql = strSql & " wo_text_3 = '" & Replace(IIf(IsNothing(arlCoils(3).CoilText), "", arlCoils(3).CoilText), "'", "''") & "', "
            strSql = strSql & " wo_text_4 = '" & Replace(IIf(IsNothing(arlCoils(4).CoilText), "", arlCoils(4).CoilText), "'", "''") & "', "
            strSql = strSql & " wo_text_5 = '" & Replace(IIf(IsNothing(arlCoils(5).CoilText), "", arlCoils(5).CoilText), "'", "''") & "', "

            ' A missing work order is stored as '0' rather than an empty string.
            strSql = strSql & " coil_wo_1 = '" & Replace(IIf(IsNothing(arlCoils(1).CoilWorkOrder), "0", arlCoils(1).CoilWorkOrder), "'", "''") & "', "
            strSql = strSql & " coil_wo_2 = '" & Replace(IIf(IsNothing(arlCoils(2).CoilWorkOrder), "0", arlCoils(2).CoilWorkOrder), "'", "''") & "', "
            strSql = strSql & " coil_wo_3 = '" & Replace(IIf(IsNothing(arlCoils(3).CoilWorkOrder), "0", arlCoils(3).CoilWorkOrder), "'", "''") & "', "
            strSql = strSql & " coil_wo_4 = '" & Replace(IIf(IsNothing(arlCoils(4).CoilWorkOrder), "0", arlCoils(4).CoilWorkOrder), "'", "''") & "', "
            strSql = strSql & " coil_wo_5 = '" & Replace(IIf(IsNothing(arlCoils(5).CoilWorkOrder), "0", arlCoils(5).CoilWorkOrder), "'", "''") & "', "

            ' These values are quoted but not quote-escaped, and a missing value is stored as '0'.
            ' The fifth one has no trailing comma because the WHERE clause follows.
            strSql = strSql & " last_known_counter_1 = '" & (IIf(IsNothing(arlCoils(1).LastKnownCoilCounter), "0", arlCoils(1).LastKnownCoilCounter)) & "', "
            strSql = strSql & " last_known_counter_2 = '" & (IIf(IsNothing(arlCoils(2).LastKnownCoilCounter), "0", arlCoils(2).LastKnownCoilCounter)) & "', "
            strSql = strSql & " last_known_counter_3 = '" & (IIf(IsNothing(arlCoils(3).LastKnownCoilCounter), "0", arlCoils(3).LastKnownCoilCounter)) & "', "
            strSql = strSql & " last_known_counter_4 = '" & (IIf(IsNothing(arlCoils(4).LastKnownCoilCounter), "0", arlCoils(4).LastKnownCoilCounter)) & "', "
            strSql = strSql & " last_known_counter_5 = '" & (IIf(IsNothing(arlCoils(5).LastKnownCoilCounter), "0", arlCoils(5).LastKnownCoilCounter)) & "' "

            ' Only this machine's row of the company is updated.
            strSql = strSql & " where company_id = '" & Replace(StrCompany_id, "'", "''") & "' and machine_id = @machine_id"
            ' Logs the whole statement, including coil texts, on every save.
            logg("..." & strSql)
            ' machine_id is bound as a parameter, and Nothing becomes an empty string, so an unset
            ' machine id matches only rows whose machine_id is empty.
            Fensavo_ExecSql_NoReturn(strSql, connection_string, "bgwSave_counter_values_DoWork", 15, {New SqlClient.SqlParameter("@machine_id", If(strMachine_id, ""))})
        Catch ex As Exception
            ' The statement is rebuilt from current values on the next tick, so a failed save is
            ' simply retried then.
            logg("Errors occurred in save_counter_values, message : " & ex.Message)
        End Try
    End Sub
#Region "Background worker code"
    ''' <summary>
    ''' Uses the same pause, start-if-idle and resume pattern as tmrSave_values_Tick, so overlapping
    ''' reads are skipped, not queued.
    ''' </summary>
    Private Sub tmrUpdate_counters_Tick(sender As Object, e As EventArgs) Handles tmrUpdate_counters.Tick
        If bolClose_in_progress Then Exit Sub

        Try
            tmrUpdate_counters.Enabled = False
            If Not bgwUpdate_counters.IsBusy Then bgwUpdate_counters.RunWorkerAsync()
        Catch ex As Exception
            logg("Errors occurred in tmrUpdate_counters_Tick, message : " & ex.Message)
        End Try
        tmrUpdate_counters.Enabled = True
    End Sub
    ''' <summary>
    ''' Only the read of physical values happens here, off the UI thread. Everything that touches
    ''' controls waits for RunWorkerCompleted.
    ''' </summary>
    Private Sub bgwUpdate_counters_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwUpdate_counters.DoWork
        Try
            read_physical_counter_values()
        Catch ex As Exception
            logg("Errors occurred in bgwUpdate_counters_DoWork, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Raised on the UI thread, so update_screen_values can set controls directly. Stored values
    ''' are updated before the screen so the display shows the new figures. Because DoWork swallows
    ''' its own errors, this runs even after a failed read and then works with the previous values.
    ''' </summary>
    Private Sub bgwUpdate_counters_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwUpdate_counters.RunWorkerCompleted
        Try
            update_counter_values()
            update_screen_values()
        Catch ex As Exception
            logg("Errors occurred in bgwUpdate_counters_RunWorkerCompleted, message : " & ex.Message)
        End Try
    End Sub

#End Region


    ''' <summary>
    ''' One handler serves all 25 coil buttons (five slots with five coils each). The clicked button
    ''' itself identifies the slot and coil.
    ''' </summary>
    Private Sub btnCoil_Click(sender As Object, e As EventArgs) Handles btnCoil_1_5.Click, btnCoil_1_4.Click, btnCoil_1_3.Click, btnCoil_1_2.Click, btnCoil_1_1.Click, btnCoil_2_5.Click, btnCoil_2_4.Click, btnCoil_2_3.Click, btnCoil_2_2.Click, btnCoil_2_1.Click, btnCoil_5_1.Click, btnCoil_5_2.Click, btnCoil_5_3.Click, btnCoil_5_4.Click, btnCoil_5_5.Click, btnCoil_4_1.Click, btnCoil_4_2.Click, btnCoil_4_3.Click, btnCoil_4_4.Click, btnCoil_4_5.Click, btnCoil_3_1.Click, btnCoil_3_2.Click, btnCoil_3_3.Click, btnCoil_3_4.Click, btnCoil_3_5.Click
        Try
            Dim btnCtl As Button
            btnCtl = CType(sender, Button)

            ' A green button passes False and any other colour passes True, so each click flips
            ' the coil's state. The BackColor read on sender is late-bound.
            change_state_of_coil(btnCtl, IIf(sender.backcolor = Color.Green, False, True))
        Catch ex As Exception
            logg("Errors occurred in btnCoil_Click, message : " & ex.Message)
        End Try
    End Sub

End Class
