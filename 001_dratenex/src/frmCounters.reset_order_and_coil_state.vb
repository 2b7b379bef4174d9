' Resets the per-work-order counters on a counter form and drives a timer that periodically starts
' a background worker. Five reset buttons share one handler that branches on the clicked button's
' name. Each branch runs the same sequence for slot N from 1 to 5: it zeroes the database column
' for that order, clears the in-memory arrays and coil records tied to that order, and then runs
' the read, update, display and save routines. The timer skips its work while a form close is in
' progress and never starts the worker while it is still busy.
Partial Public Class frmCounters
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Slot N is used as a direct index into iWorkorder_counter_values, strParts_running,
    ''' work_order_no, coil_wo_qty and arlCoils, so each array and arlCoils must reach index 5; a
    ''' shorter collection throws, and the Catch below logs it.
    ''' </summary>
    Private Sub btnReset_order_1_Click(sender As Object, e As EventArgs) Handles btnReset_order_1.Click, btnReset_order_2.Click, btnReset_order_3.Click, btnReset_order_4.Click, btnReset_order_5.Click
        Dim SQL_string As String = ""
        Try

            ' sender.name is resolved late-bound at run time, so the case strings must match the
            ' control names exactly; an unmatched name falls through to the screen refresh after
            ' End Select.
            Select Case sender.name
                Case "btnReset_order_1"
                    ' Nothing is changed unless the operator answers Yes; answering No still
                    ' reaches the screen refresh at the end.
                    If MsgBox("Ok att nollställa räknare?", vbQuestion + vbYesNo, "Fensavo - Ok att nollställa räknare?") = vbYes Then
                        ' Single quotes in the company and machine ids are doubled so each value
                        ' stays inside its quoted SQL literal. Only column coil_woN_qty is zeroed,
                        ' and only for this company and machine.
                        SQL_string = "update object_coils set coil_wo1_qty=0" & " where company_id = '" & Replace(StrCompany_id, "'", "''") & "'" & " and machine_id = '" & Replace(strMachine_id, "'", "''") & "'"
                        ' The database reset runs before any in-memory change, so an exception
                        ' later in this branch leaves the stored quantity at zero while local
                        ' state keeps its old values.
                        Fensavo_ExecSql_NoReturn(SQL_string, connection_string, "", 15)
                        iWorkorder_counter_values(1) = 0
                        txtCoil_wo_text_1.Text = ""
                        arlCoils.Item(1).CoilText = ""
                        ' This and the next four lines free every coil assigned to this order, not
                        ' only coil 1. For example, if coil 3 has CoilWorkOrder "1", resetting
                        ' order 1 sets it to "0", while a coil on order "2" is left unchanged.
                        If arlCoils.Item(1).CoilWorkOrder = "1" Then arlCoils.Item(1).CoilWorkOrder = "0"
                        If arlCoils.Item(2).CoilWorkOrder = "1" Then arlCoils.Item(2).CoilWorkOrder = "0"
                        If arlCoils.Item(3).CoilWorkOrder = "1" Then arlCoils.Item(3).CoilWorkOrder = "0"
                        If arlCoils.Item(4).CoilWorkOrder = "1" Then arlCoils.Item(4).CoilWorkOrder = "0"
                        If arlCoils.Item(5).CoilWorkOrder = "1" Then arlCoils.Item(5).CoilWorkOrder = "0"

                        ' These four calls run before strParts_running, work_order_no, coil_wo_qty
                        ' and CoilWorkOrderCounter for this slot are cleared, so they still see
                        ' the old values of those fields.
                        read_physical_counter_values()
                        update_counter_values()
                        update_screen_values()
                        save_counter_values()
                        ' The slot's part, order number, quantity and coil counter are cleared
                        ' only after save_counter_values has run.
                        strParts_running(1) = ""
                        work_order_no(1) = ""
                        coil_wo_qty(1) = 0
                        arlCoils.Item(1).CoilWorkOrderCounter = 0
                        lblWO_info_pos_1.Text = ""
                    End If
                ' This branch repeats the order 1 sequence for slot 2, using coil_wo2_qty, index
                ' 2, and coils whose CoilWorkOrder is "2".
                Case "btnReset_order_2"
                    If MsgBox("Ok att nollställa räknare ?", vbQuestion + vbYesNo, "Fensavo - Ok att nollställa räknare?") = vbYes Then
                        SQL_string = "update object_coils set coil_wo2_qty=0" & " where company_id = '" & Replace(StrCompany_id, "'", "''") & "'" & " and machine_id = '" & Replace(strMachine_id, "'", "''") & "'"
                        Fensavo_ExecSql_NoReturn(SQL_string, connection_string, "", 15)
                        iWorkorder_counter_values(2) = 0
                        txtCoil_wo_text_2.Text = ""
                        arlCoils.Item(2).CoilText = ""
                        If arlCoils.Item(1).CoilWorkOrder = "2" Then arlCoils.Item(1).CoilWorkOrder = "0"
                        If arlCoils.Item(2).CoilWorkOrder = "2" Then arlCoils.Item(2).CoilWorkOrder = "0"
                        If arlCoils.Item(3).CoilWorkOrder = "2" Then arlCoils.Item(3).CoilWorkOrder = "0"
                        If arlCoils.Item(4).CoilWorkOrder = "2" Then arlCoils.Item(4).CoilWorkOrder = "0"
                        If arlCoils.Item(5).CoilWorkOrder = "2" Then arlCoils.Item(5).CoilWorkOrder = "0"

                        read_physical_counter_values()
                        update_counter_values()
                        update_screen_values()
                        save_counter_values()
                        strParts_running(2) = ""
                        work_order_no(2) = ""
                        coil_wo_qty(2) = 0
                        arlCoils.Item(2).CoilWorkOrderCounter = 0
                        lblWO_info_pos_2.Text = ""
                    End If
                ' This branch repeats the same sequence for slot 3, using coil_wo3_qty and coils
                ' assigned to order "3".
                Case "btnReset_order_3"
                    If MsgBox("Ok att nollställa räknare?", vbQuestion + vbYesNo, "Fensavo - Ok att nollställa räknare?") = vbYes Then
                        SQL_string = "update object_coils set coil_wo3_qty=0" & " where company_id = '" & Replace(StrCompany_id, "'", "''") & "'" & " and machine_id = '" & Replace(strMachine_id, "'", "''") & "'"
                        Fensavo_ExecSql_NoReturn(SQL_string, connection_string, "", 15)
                        iWorkorder_counter_values(3) = 0
                        txtCoil_wo_text_3.Text = ""
                        arlCoils.Item(3).CoilText = ""
                        If arlCoils.Item(1).CoilWorkOrder = "3" Then arlCoils.Item(1).CoilWorkOrder = "0"
                        If arlCoils.Item(2).CoilWorkOrder = "3" Then arlCoils.Item(2).CoilWorkOrder = "0"
                        If arlCoils.Item(3).CoilWorkOrder = "3" Then arlCoils.Item(3).CoilWorkOrder = "0"
                        If arlCoils.Item(4).CoilWorkOrder = "3" Then arlCoils.Item(4).CoilWorkOrder = "0"
                        If arlCoils.Item(5).CoilWorkOrder = "3" Then arlCoils.Item(5).CoilWorkOrder = "0"

                        read_physical_counter_values()
                        update_counter_values()
                        update_screen_values()
                        save_counter_values()
                        strParts_running(3) = ""
                        work_order_no(3) = ""
                        coil_wo_qty(3) = 0
                        arlCoils.Item(3).CoilWorkOrderCounter = 0
                        lblWO_info_pos_3.Text = ""
                    End If
                ' This branch repeats the same sequence for slot 4, using coil_wo4_qty and coils
                ' assigned to order "4".
                Case "btnReset_order_4"
                    If MsgBox("Ok att nollställa räknare?", vbQuestion + vbYesNo, "Fensavo - Ok att nollställa räknare?") = vbYes Then
                        SQL_string = "update object_coils set coil_wo4_qty=0" & " where company_id = '" & Replace(StrCompany_id, "'", "''") & "'" & " and machine_id = '" & Replace(strMachine_id, "'", "''") & "'"
                        Fensavo_ExecSql_NoReturn(SQL_string, connection_string, "", 15)
                        iWorkorder_counter_values(4) = 0
                        txtCoil_wo_text_4.Text = ""
                        arlCoils.Item(4).CoilText = ""
                        If arlCoils.Item(1).CoilWorkOrder = "4" Then arlCoils.Item(1).CoilWorkOrder = "0"
                        If arlCoils.Item(2).CoilWorkOrder = "4" Then arlCoils.Item(2).CoilWorkOrder = "0"
                        If arlCoils.Item(3).CoilWorkOrder = "4" Then arlCoils.Item(3).CoilWorkOrder = "0"
                        If arlCoils.Item(4).CoilWorkOrder = "4" Then arlCoils.Item(4).CoilWorkOrder = "0"
                        If arlCoils.Item(5).CoilWorkOrder = "4" Then arlCoils.Item(5).CoilWorkOrder = "0"

                        read_physical_counter_values()
                        update_counter_values()
                        update_screen_values()
                        save_counter_values()
                        strParts_running(4) = ""
                        work_order_no(4) = ""
                        coil_wo_qty(4) = 0
                        arlCoils.Item(4).CoilWorkOrderCounter = 0
                        lblWO_info_pos_4.Text = ""
                    End If
                ' This branch repeats the same sequence for slot 5, using coil_wo5_qty and coils
                ' assigned to order "5".
                Case "btnReset_order_5"
                    If MsgBox("Ok att nollställa räknare?", vbQuestion + vbYesNo, "Fensavo - Ok att nollställa räknare?") = vbYes Then
                        SQL_string = "update object_coils set coil_wo5_qty=0" & " where company_id = '" & Replace(StrCompany_id, "'", "''") & "'" & " and machine_id = '" & Replace(strMachine_id, "'", "''") & "'"
                        Fensavo_ExecSql_NoReturn(SQL_string, connection_string, "", 15)
                        iWorkorder_counter_values(5) = 0
                        txtCoil_wo_text_5.Text = ""
                        arlCoils.Item(5).CoilText = ""
                        If arlCoils.Item(1).CoilWorkOrder = "5" Then arlCoils.Item(1).CoilWorkOrder = "0"
                        If arlCoils.Item(2).CoilWorkOrder = "5" Then arlCoils.Item(2).CoilWorkOrder = "0"
                        If arlCoils.Item(3).CoilWorkOrder = "5" Then arlCoils.Item(3).CoilWorkOrder = "0"
                        If arlCoils.Item(4).CoilWorkOrder = "5" Then arlCoils.Item(4).CoilWorkOrder = "0"
                        If arlCoils.Item(5).CoilWorkOrder = "5" Then arlCoils.Item(5).CoilWorkOrder = "0"

                        read_physical_counter_values()
                        update_counter_values()
                        update_screen_values()
                        save_counter_values()
                        strParts_running(5) = ""
                        work_order_no(5) = ""
                        coil_wo_qty(5) = 0
                        arlCoils.Item(5).CoilWorkOrderCounter = 0
                        lblWO_info_pos_5.Text = ""
                    End If
            End Select

            ' The screen is refreshed again after every click, whichever branch ran and whatever
            ' the operator answered, so the final display reflects the fields cleared after the
            ' save.
            update_screen_values()
        Catch ex As Exception
            ' The log text names btnReset_order_1_Click for a failure from any of the five
            ' buttons.
            logg("Errors occurred in btnReset_order_1_Click, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' No work is done once bolClose_in_progress is True, so the worker is not started while the
    ''' form is closing.
    ''' </summary>
    Private Sub tmrRed_green_coil_state_Tick(sender As Object, e As EventArgs) Handles tmrRed_green_coil_state.Tick 'Update status on counters
        If bolClose_in_progress = False Then
            ' The timer is disabled while the tick runs so that a slow tick cannot overlap the
            ' next one.
            tmrRed_green_coil_state.Enabled = False

            Try
                ' RunWorkerAsync throws when the worker is already running, so a tick that finds
                ' it busy simply skips starting it.
                If bgwRed_green_coil_state.IsBusy <> True Then 'If thread not is busy
                    ' Start the asynchronous operation.
                    bgwRed_green_coil_state.RunWorkerAsync()
                End If

            Catch ex As Exception
                logg("Errors occurred in tmrRed_green_coil_state_Tick, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try

            ' Re-enabling sits outside the Try, so the timer resumes even after a logged
            ' exception.
            tmrRed_green_coil_state.Enabled = True
        End If
    End Sub

    Private Sub bgwRed_green_coil_state_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwRed_green_coil_state.DoWork

    End Sub

End Class
