' Drives the assembly form's step-by-step action list. It keeps the current action and cycle
' counters, rebuilds the action panel around the current action, and runs each action according to
' its item and type. init_counters must run after lstAction_list is filled, because the action
' count it stores is the divisor for every wrap-around index. next_action advances the counters
' through next_current_action, refills ctrList on both sides of the current action and adds it to
' tbpAction_panel. execute sends an action to its handler. The OPC and vision handlers block in
' polling loops that keep the form responsive, and the OPC, wait, end-loop and vision handlers
' finish by queueing an event record for the web service.
Imports OpcLabs.EasyOpc.DataAccess
Partial Public Class frmAssembly_instructor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Setter the MRU actions prior to the current action
    ''' </summary>
    Private Sub set_previous_actions()
        ' Fills the ctrList slots below the middle with the actions before the current one,
        ' nearest first, wrapping back past the start of the list. RowCount / 2 gives the middle
        ' slot, and the slot just below it is not written here. With RowCount 10, 8 actions and
        ' intCurrent_action 1, i runs from 0 to 3: slot 3 gets index 7, and slots 2, 1 and 0 get
        ' indices 6, 5 and 4.
        Dim intPrevious_action_index As Integer
        For i As Integer = 0 To (tbpAction_panel.RowCount / 2) - 2
            ' intCurrent_action counts from 1 while lstAction_list is zero-based, so subtracting i
            ' + 2 gives the action i + 1 steps back. VB's Mod keeps the sign of the left operand,
            ' so a negative result is shifted up by the count to wrap around.
            intPrevious_action_index = (intCurrent_action - (i + 2)) Mod intNumber_of_actions
            If intPrevious_action_index < 0 Then
                intPrevious_action_index += intNumber_of_actions
            End If
            ' Neighbouring actions are written with Is_Current_Action cleared, so these slots
            ' never display as current.
            lstAction_list(intPrevious_action_index).Is_Current_Action = False
            ctrList(CInt(tbpAction_panel.RowCount / 2) - (2 + i)) = lstAction_list(intPrevious_action_index)
        Next
    End Sub

    ''' <summary>
    ''' Adds range to panel, from ctrList
    ''' </summary>
    Private Sub add_control_range()
        Try
            ' Adds the ctrList slots in array order, so the slot layout chosen by the fill methods
            ' becomes the order the controls are added in. A failure is logged and not rethrown.
            tbpAction_panel.Controls.AddRange(ctrList)

        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - add_control_range, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Set future actions
    ''' </summary>
    Private Sub set_future_actions()
        Dim intNext_action_index As Integer
        ' Fills the middle slot and those after it. Because intCurrent_action is 1-based, index
        ' intCurrent_action + 0 is the action that follows the current one.
        For i As Integer = 0 To (tbpAction_panel.RowCount / 2) - 1
            ' Before the last cycle the indices wrap, so the panel shows the loop starting again.
            ' With RowCount 10, 8 actions and intCurrent_action 6, slots 5 to 9 get indices 6, 7,
            ' 0, 1 and 2.
            If intCurrent_cycle <> intCycles Then
                intNext_action_index = (intCurrent_action + i) Mod intNumber_of_actions
                lstAction_list(intNext_action_index).Is_Current_Action = False
                ctrList(CInt(tbpAction_panel.RowCount / 2) + i) = lstAction_list(intNext_action_index)
            Else
                ' When intCurrent_cycle equals intCycles nothing wraps: indices past the end of
                ' the list are skipped, and those slots keep whatever ctrList already held. In the
                ' example above, only slots 5 and 6 are assigned.
                intNext_action_index = (intCurrent_action + i)
                If intNext_action_index < lstAction_list.Count Then
                    lstAction_list(intNext_action_index).Is_Current_Action = False
                    ctrList(CInt(tbpAction_panel.RowCount / 2) + i) = lstAction_list(intNext_action_index)
                End If

            End If

        Next

    End Sub

    ''' <summary>
    ''' Initialize counters
    ''' </summary>
    ''' <param name="startAction">If starting point is other than 1</param>
    Private Sub init_counters(Optional startAction As Integer = 1)
        ' The cycle counter continues from the completed count stored on the order, not from zero.
        intCurrent_cycle = currentOrder.Completed_cycles
        intCycles = currentOrder.Planned_cycles
        ' startAction is 1-based, matching how the fill methods turn intCurrent_action into list
        ' indices.
        intCurrent_action = startAction
        ' Must run after lstAction_list is filled. This count is the Mod divisor in both fill
        ' methods; an empty list makes it zero, and integer Mod by zero throws.
        intNumber_of_actions = lstAction_list.Count
        lblArticle.Text = tlFensavo.Tl(107) & ": " & Order.Part_no.ToString
        lblOrder_no.Text = tlFensavo.Tl(24) & ": " & Order.Order_no.ToString
        ' A planned count of zero is shown as a dash, and next_current_action treats it as having
        ' no cycle limit.
        lblCycle.Text = tlFensavo.Tl(574) & ": " & intCurrent_cycle.ToString & "/" & IIf(intCycles = 0, "-", intCycles.ToString)
        currentOrder.commit()

    End Sub

    ''' <summary>
    ''' Set next current action
    ''' </summary>
    Private Sub next_current_action()
        ' Advances the 1-based action index and, at the end of a pass, chooses between looping
        ' back and stopping at the last action. While more than one planned cycle remains, when
        ' intCycles is 0, or when the cycle was scrapped, passing intLoop_end restarts at
        ' intLoop_start. For example, with a loop from 2 to 5, action 5 becomes 6 and then 2.
        intCurrent_action += 1
        If intCurrent_cycle < intCycles - 1 Or intCycles = 0 Or bolScrap_cycle Then
            If intCurrent_action > intLoop_end Then
                intCurrent_action = intLoop_start
                ' A scrapped cycle restarts the loop without being counted, so the scrapped unit
                ' is built again. The flag is cleared once that restart happens.
                If Not bolScrap_cycle Then
                    currentOrder.Completed_cycles += 1
                End If
                intCurrent_cycle = currentOrder.Completed_cycles
                bolScrap_cycle = False
            End If
        Else
            ' On the final planned cycle (Completed_cycles = intCycles - 1), the index runs to the
            ' end of the list instead of the loop end, is clamped to the last action, and the
            ' cycle is counted. With intCycles 3, finishing cycle 2 this way sets Completed_cycles
            ' to 3.
            If intCurrent_action > intNumber_of_actions Then
                intCurrent_action = intNumber_of_actions
                If Not bolScrap_cycle Then
                    currentOrder.Completed_cycles += 1
                End If

                intCurrent_cycle = currentOrder.Completed_cycles
                bolScrap_cycle = False
            End If

        End If

        ' The order's commit data is queued after every advance, not only when a cycle completes.
        add_to_webservice_queue(currentOrder.get_commit())

    End Sub

    ''' <summary>
    ''' Next action
    ''' </summary>
    Private Sub next_action()
        ' The counters are advanced first because the fill methods below read intCurrent_action
        ' and intCurrent_cycle.
        next_current_action()
        lblCycle.Text = tlFensavo.Tl(4883) & ": " & intCurrent_cycle.ToString & "/" & IIf(intCycles = 0, "-", intCycles.ToString)

        ' The panel is disabled while it is cleared and refilled. Clear detaches the action
        ' controls so that AddRange can add the same instances again in their new slots.
        tbpAction_panel.Enabled = False
        tbpAction_panel.Controls.Clear()

        set_current_action()
        set_previous_actions()
        set_future_actions()

        add_control_range()

        tbpAction_panel.Enabled = True
    End Sub

    ''' <summary>
    ''' Execute an action
    ''' </summary>
    ''' <param name="ucAction">Action to execute</param>
    Private Sub execute(ucAction As ucAssembly_action)
        Try

            ' Logs the item and type before dispatching. Action_item selects the handler by exact,
            ' case-sensitive match. An unknown item does nothing, and an exception that escapes a
            ' handler is logged here instead of reaching the caller.
            logg("Assembly Instructor: Execute " & ucAction.Action.Action_item & " - " & ucAction.Action.Action_type)
            Select Case ucAction.Action.Action_item
                Case "CYCLE_COUNTER" : execute_cycle_counter(ucAction)
                Case "SET" : execute_set(ucAction)
                Case "VALIDATE" : execute_validate(ucAction)
                Case "VIEW" : execute_view(ucAction)
                Case "WAIT" : execute_wait(ucAction)
                Case "END_LOOP" : execute_end_loop(ucAction)
                Case "NOTIFICATION" : execute_notification(ucAction)
                Case "VISION" : execute_vision(ucAction)

            End Select

        Catch ex As Exception
            logg("Exception in Assembly_action - execute, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Execute vision actions
    ''' </summary
    ''' <param name="ucAction">Action with optional type</param>
    Private Sub execute_vision(ucAction As ucAssembly_action)
        Try
            ' When SkipCurrentAction is set, no vision command is sent. Unknown types are ignored.
            If Not SkipCurrentAction Then
                Select Case ucAction.Action.Action_type
                    Case "RETRY_OR_SKIP" : execute_vision_retry_or_skip(ucAction)
                    Case "SUCCEED_OR_SCRAP" : execute_vision_succeed_or_scrap(ucAction)
                End Select
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - execute_notification, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Execute notification actions
    ''' </summary
    ''' <param name="ucAction">Action with optional type</param>
    Private Sub execute_notification(ucAction As ucAssembly_action)
        Try
            ' OPC_EQUALS and OPC_NOT_EQUALS differ only in which comparison keeps the notification
            ' coming back.
            If Not SkipCurrentAction Then
                Select Case ucAction.Action.Action_type
                    Case "OPC_EQUALS" : execute_opc_equals(ucAction)
                    Case "OPC_NOT_EQUALS" : execute_opc_not_equals(ucAction)
                End Select
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - execute_notification, message: " & ex.Message)
        End Try
    End Sub

    Private Sub execute_opc_equals(ucAction As ucAssembly_action)
        Try
            Dim assemblyAction = ucAction.Action
            ' Value holds the text compared with the OPC item, and Description is the message
            ' shown to the operator. With no value, nothing is read and no event is queued.
            Dim intValue As String = assemblyAction.Value
            Dim strMessage As String = assemblyAction.Description
            'if intValue is empty the user could not have entered a value in database
            If Not String.IsNullOrEmpty(intValue) Then
                Dim server As New OpcLabs.EasyOpc.ServerDescriptor(assemblyAction.Opc_machine_name, assemblyAction.Opc_server_class)
                Dim item As New DAItemDescriptor(assemblyAction.Opc_item)
                If server IsNot Nothing AndAlso item IsNot Nothing Then
                    ' The item is read once before the loop; each later read happens after the
                    ' operator closes the notification.
                    Dim readValue As DAVtq = EasyDA.ReadItem(server, item)
                    logg("execute_opc_equals comparing readValue: " & readValue.Value.ToString.ToLower() & " to value: " & intValue.ToLower())
                    ' The comparison is on text and ignores case, so an item reading TRUE matches
                    ' a value of true. While the item still equals the value the notification is
                    ' shown again, so the loop ends only when the item changes or
                    ' SkipCurrentAction becomes true.
                    While readValue IsNot Nothing AndAlso readValue.Value.ToString().ToLower() = intValue.ToLower() And Not SkipCurrentAction
                        okConfirmation = New frmOk_confirmation(strMessage, "Notification")
                        okConfirmation.Owner = Me
                        okConfirmation.Show()
                        ' The confirmation is modeless and polled through DoEventsTime(10), so
                        ' setting SkipCurrentAction also ends the wait. In either case the form is
                        ' then closed and disposed.
                        While okConfirmation.IsOpen AndAlso Not SkipCurrentAction
                            DoEventsTime(10)
                        End While
                        okConfirmation.Close()
                        okConfirmation.Dispose()
                        okConfirmation = Nothing
                        readValue = EasyDA.ReadItem(server, item)
                    End While
                    ' A pending stop or pause replaces the value in the queued event. Record_no is
                    ' sent as -1 when there is no Order.
                    If bolStop_pending Then
                        add_to_webservice_queue(assemblyAction.get_event_logg(Now, intCurrent_cycle, "STOP_PENDING", "EXECUTE", If(Order Is Nothing, -1, Order.Record_no)))
                    ElseIf bolPause_pending Then
                        add_to_webservice_queue(assemblyAction.get_event_logg(Now, intCurrent_cycle, "PAUSE_PENDING", "EXECUTE", If(Order Is Nothing, -1, Order.Record_no)))
                    Else
                        add_to_webservice_queue(assemblyAction.get_event_logg(Now, intCurrent_cycle, intValue, "EXECUTE", If(Order Is Nothing, -1, Order.Record_no)))
                    End If
                End If
            End If

        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - execute_opc_equals, message: " & ex.Message)
        End Try
    End Sub

    Private Sub execute_opc_not_equals(ucAction As ucAssembly_action)
        Try
            Dim assemblyAction = ucAction.Action
            Dim intValue As String = assemblyAction.Value
            Dim strMessage As String = assemblyAction.Description
            'if intValue is empty the user could not have entered a value in database
            If Not String.IsNullOrEmpty(intValue) Then
                Dim server As New OpcLabs.EasyOpc.ServerDescriptor(assemblyAction.Opc_machine_name, assemblyAction.Opc_server_class)
                Dim item As New DAItemDescriptor(assemblyAction.Opc_item)
                If server IsNot Nothing AndAlso item IsNot Nothing Then
                    Dim readValue As DAVtq = EasyDA.ReadItem(server, item)
                    ' The inverse of execute_opc_equals: the notification repeats while the item
                    ' differs from the value, so this step waits until the item reaches the value
                    ' or SkipCurrentAction is set.
                    While readValue IsNot Nothing AndAlso readValue.Value.ToString().ToLower() <> intValue.ToLower() AndAlso Not SkipCurrentAction
                        okConfirmation = New frmOk_confirmation(strMessage, "Notification")
                        okConfirmation.Owner = Me
                        okConfirmation.Show()
                        While okConfirmation.IsOpen AndAlso Not SkipCurrentAction
                            DoEventsTime(10)
                        End While
                        okConfirmation.Close()
                        okConfirmation.Dispose()
                        okConfirmation = Nothing
                        readValue = EasyDA.ReadItem(server, item)
                    End While
                    If bolStop_pending Then
                        add_to_webservice_queue(assemblyAction.get_event_logg(Now, intCurrent_cycle, "STOP_PENDING", "EXECUTE", If(Order Is Nothing, -1, Order.Record_no)))
                    ElseIf bolPause_pending Then
                        add_to_webservice_queue(assemblyAction.get_event_logg(Now, intCurrent_cycle, "PAUSE_PENDING", "EXECUTE", If(Order Is Nothing, -1, Order.Record_no)))
                    Else
                        add_to_webservice_queue(assemblyAction.get_event_logg(Now, intCurrent_cycle, intValue, "EXECUTE", If(Order Is Nothing, -1, Order.Record_no)))
                    End If
                End If
            End If

        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - execute_opc_not_equals, message: " & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Execute cycle counter action
    ''' </summary
    ''' <param name="ucAction">Action with optional type</param>
    Private Sub execute_cycle_counter(ucAction As ucAssembly_action)
        Try
            If Not SkipCurrentAction Then
                Select Case ucAction.Action.Action_type
                    Case "OK_CONFIRMATION" : execute_cycle_counter_ok_confirmation(ucAction)
                    Case "TEXT_CONFIRMATION" : execute_cycle_counter_text_confirmation(ucAction)
                End Select
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - execute_cycle_counter, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Execute end loop action
    ''' </summary
    ''' <param name="ucAction">Action with optional type</param>
    Private Sub execute_end_loop(ucAction As ucAssembly_action)

        Try
            Select Case ucAction.Action.Action_type
                ' Every type, including unknown ones, clears bolGo_to_end_loop. The event is
                ' queued without a value, and this handler does not check SkipCurrentAction.
                Case "ONLY_STOP" : bolGo_to_end_loop = False
                Case "STOP_AND_PAUSE" : bolGo_to_end_loop = False
                Case Else : bolGo_to_end_loop = False
            End Select
            add_to_webservice_queue(ucAction.Action.get_event_logg(Now, intCurrent_cycle, , "EXECUTE", If(Order Is Nothing, -1, Order.Record_no)))
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - execute_end_loop, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Execute wait actions
    ''' </summary
    ''' <param name="ucAction">Action with optional type</param>
    Private Sub execute_wait(ucAction As ucAssembly_action)
        Try
            If Not SkipCurrentAction Then
                Select Case ucAction.Action.Action_type
                    Case "MILLISECONDS" : execute_wait_millisecond(ucAction)
                End Select
                ' Queued for any type, including one that did nothing, as long as the action was
                ' not skipped.
                add_to_webservice_queue(ucAction.Action.get_event_logg(Now, intCurrent_cycle, , "EXECUTE", If(Order Is Nothing, -1, Order.Record_no)))
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - execute_wait, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Execute set actions
    ''' </summary
    ''' <param name="ucAction">Action with optional type</param>
    Private Sub execute_set(ucAction As ucAssembly_action)
        Try
            If Not SkipCurrentAction Then
                Select Case ucAction.Action.Action_type
                    Case "OPC" : execute_set_opc(ucAction)
                End Select
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - execute_set, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Execute validate actions
    ''' </summary
    ''' <param name="ucAction">Action with optional type</param>
    Private Sub execute_validate(ucAction As ucAssembly_action)
        Try
            ' Unlike the other dispatchers, this one dispatches even when SkipCurrentAction is
            ' set.
            Select Case ucAction.Action.Action_type
                Case "OPC" : execute_validate_opc(ucAction)
                Case "TEXT" : execute_validate_text(ucAction)
                Case "CONFIRMATION" : execute_validate_confirmation(ucAction)
            End Select

        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - execute_validate, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Execute vision actions (scrap cycle)
    ''' </summary
    ''' <param name="ucAction">Action with optional type</param>

    Private Sub execute_vision_succeed_or_scrap(ucAction As ucAssembly_action)
        Try
            ' A new connector is created on each call. Value is the command sent and Value2 is the
            ' expected answer; the two are compared trimmed and ignoring case.
            Dim connectorVision = New DivisionConnector(strDivision_address, intDivision_port)
            Dim assemblyAction = ucAction.Action
            Dim validation As Boolean = False
            Dim strReturnvalue As String
            Dim strExpected As String = assemblyAction.Value2
            Dim str_Command As String = assemblyAction.Value
            Do
                connectorVision.ExecuteCommand(str_Command, intDivision_timeout)
                ' Polls every 50 ms until the command completes. While SkipCurrentAction is set
                ' and an Order exists, CancelCommand is called on each poll.
                While Not connectorVision.Completed
                    If SkipCurrentAction And Not Order Is Nothing Then
                        connectorVision.CancelCommand()
                    End If
                    DoEventsTime(50)
                End While
                strReturnvalue = connectorVision.Answear
                ' An empty or missing answer counts as a failure. validation only ever changes
                ' from false to true, and once it is true the loop exits.
                If Not String.IsNullOrEmpty(strReturnvalue) Then
                    If strReturnvalue.Trim.ToLower.Equals(strExpected.Trim.ToLower) Then validation = True
                Else
                    validation = False
                End If
                ' On failure, and only when an order is loaded, the operator picks one of two
                ' options. Choice 2 sets bolScrap_cycle but does not leave the loop: the command
                ' is sent again until the answer matches or SkipCurrentAction is set. The flag
                ' later makes next_current_action restart the loop without counting the cycle.
                If Not validation And Not SkipCurrentAction And Not IsNothing(currentOrder) Then
                    Dim frmChoice As frmTwo_choice_confirmation
                    frmChoice = New frmTwo_choice_confirmation(tlFensavo.Tl(3261) & ".", tlFensavo.Tl(3262), tlFensavo.Tl(3263), tlFensavo.Tl(1515))
                    frmChoice.ShowDialog(Me)
                    Select Case frmChoice.Selected
                        Case 2
                            bolScrap_cycle = True
                    End Select
                    frmChoice.Dispose()
                End If
            Loop While Not validation And Not SkipCurrentAction
            ' The queued value is the expected answer, not the one received.
            If bolStop_pending Then
                add_to_webservice_queue(assemblyAction.get_event_logg(Now, intCurrent_cycle, "STOP_PENDING", "EXECUTE", If(Order Is Nothing, -1, Order.Record_no)))
            ElseIf bolPause_pending Then
                add_to_webservice_queue(assemblyAction.get_event_logg(Now, intCurrent_cycle, "PAUSE_PENDING", "EXECUTE", If(Order Is Nothing, -1, Order.Record_no)))
            Else
                add_to_webservice_queue(assemblyAction.get_event_logg(Now, intCurrent_cycle, strExpected, "EXECUTE", If(Order Is Nothing, -1, Order.Record_no)))
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - execute_vision_succeed_or_scrap, message: " & ex.Message)
        End Try
    End Sub

    Private Sub execute_vision_retry_or_skip(ucAction As ucAssembly_action)
        Try
            Dim connectorVision = New DivisionConnector(strDivision_address, intDivision_port)
            Dim assemblyAction = ucAction.Action
            Dim validation As Boolean = False
            ' bolCheck_vision controls this loop instead of validation, so the loop can end
            ' without a match.
            Dim bolCheck_vision As Boolean = True
            Dim strReturnvalue As String
            Dim strExpected As String = assemblyAction.Value2
            Dim str_Command As String = assemblyAction.Value
            Do
                connectorVision.ExecuteCommand(str_Command, intDivision_timeout)
                While Not connectorVision.Completed
                    If SkipCurrentAction And Not Order Is Nothing Then
                        connectorVision.CancelCommand()
                    End If
                    DoEventsTime(50)
                End While
                strReturnvalue = connectorVision.Answear
                If Not String.IsNullOrEmpty(strReturnvalue) Then
                    If strReturnvalue.Trim.ToLower.Equals(strExpected.Trim.ToLower) Then
                        validation = True
                        bolCheck_vision = False
                    End If
                Else
                    validation = False
                End If
                If Not validation And Not SkipCurrentAction And Not IsNothing(currentOrder) Then
                    Dim frmChoice As frmTwo_choice_confirmation
                    frmChoice = New frmTwo_choice_confirmation(tlFensavo.Tl(3261) & ".", tlFensavo.Tl(3262), tlFensavo.Tl(3263), tlFensavo.Tl(3264))
                    frmChoice.ShowDialog(Me)
                    ' Choice 2 ends the loop without a match; any other choice sends the command
                    ' again. If currentOrder is Nothing no dialog is shown, and the command
                    ' repeats until it matches or is skipped.
                    Select Case frmChoice.Selected
                        Case 2
                            bolCheck_vision = False
                    End Select
                    frmChoice.Dispose()
                End If
            Loop While bolCheck_vision And Not SkipCurrentAction
            If bolStop_pending Then
                add_to_webservice_queue(assemblyAction.get_event_logg(Now, intCurrent_cycle, "STOP_PENDING", "EXECUTE", If(Order Is Nothing, -1, Order.Record_no)))
            ElseIf bolPause_pending Then
                add_to_webservice_queue(assemblyAction.get_event_logg(Now, intCurrent_cycle, "PAUSE_PENDING", "EXECUTE", If(Order Is Nothing, -1, Order.Record_no)))
            Else
                ' strExpected is logged even when the operator chose to move past a failed check.
                add_to_webservice_queue(assemblyAction.get_event_logg(Now, intCurrent_cycle, strExpected, "EXECUTE", If(Order Is Nothing, -1, Order.Record_no)))
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - execute_vision_retry_or_skip, message: " & ex.Message)
        End Try
    End Sub

End Class
