' Runs the operator side of an assembly-instruction form: starting, continuing, pausing and
' stopping work orders, caching OPC values, opening the admin window and keeping focus on the
' input field. A start takes an order either from a linked machine's single running order or from
' a dialog, then passes the part record, quantity and order number to start_new and hands the
' returned id to run. OPC subscription events fill dictValidate_values, which stop and pause
' clear. Stop and pause can first run the remaining end-loop actions, with bolStop_pending or
' bolPause_pending choosing the final step. tmrFocus_input is switched off while dialogs are open
' and back on afterwards.
Imports OpcLabs.EasyOpc.DataAccess
Imports OpcLabs.EasyOpc.DataAccess.OperationModel

Partial Public Class frmAssembly_instructor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps the latest value of each subscribed OPC item as a string, keyed by the item id from
    ''' the event's node descriptor. A first update adds the key and later updates overwrite it, so
    ''' only the newest value is kept. Any failure, such as a null Vtq value, is only logged.
    ''' </summary>
    Private Sub subscription_handler(ByVal sender As Object, ByVal updatedItem As EasyDAItemChangedEventArgs)
        Try
            logg("Assembly Instructor: Subscription occurred")
            If updatedItem IsNot Nothing Then
                logg("Assembly Instructor: Subscription with item_id: " & DirectCast(CType(updatedItem.Arguments, DAItemArguments).ItemDescriptor, DANodeDescriptor).ItemId & " value: " & updatedItem.Vtq.Value.ToString)
                If dictValidate_values.ContainsKey(DirectCast(CType(updatedItem.Arguments, DAItemArguments).ItemDescriptor, DANodeDescriptor).ItemId) Then
                    dictValidate_values.Item(DirectCast(CType(updatedItem.Arguments, DAItemArguments).ItemDescriptor, DANodeDescriptor).ItemId) = updatedItem.Vtq.Value.ToString
                Else
                    dictValidate_values.Add(DirectCast(CType(updatedItem.Arguments, DAItemArguments).ItemDescriptor, DANodeDescriptor).ItemId, updatedItem.Vtq.Value.ToString)
                End If
                ' Lets the form handle pending messages while updates keep arriving.
                Application.DoEvents()
            End If
        Catch ex As Exception
            logg("Exception in subscription_handler, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        ' Stops the focus timer so it cannot pull focus away from the dialogs shown during start;
        ' it is re-enabled at the end whichever path is taken.
        tmrFocus_input.Enabled = False
        logg("Assembly Instructor: Start pressed")
        Dim has_order As Boolean = False
        Dim has_instructions As Boolean = False
        Dim work_order_no As String = Nothing
        Dim part_no As String = Nothing
        Dim part_record_no As Integer
        Dim qty As Integer
        ' The linked-machine path is tried first; it counts as having an order only when the
        ' machine reports exactly one running order row, so zero or two rows both lead to the "no
        ' order" warning and then the dialog.
        If bolUse_linked_machine AndAlso Not String.IsNullOrEmpty(strLinked_machine) Then
            Dim ds As DataSet
            Try
                ds = objws.fensavo_get_machine_running_orders(StrCompany_id, StrCompany_key, strLinked_machine)
            Catch ex As Exception
                ds = Nothing
            End Try
            If ds_is_valid(ds) AndAlso ds.Tables(0).Rows.Count = 1 Then
                has_order = True
                work_order_no = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("work_order_no")), "", ds.Tables(0).Rows(0).Item("work_order_no"))
                part_no = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("part_no")), "", ds.Tables(0).Rows(0).Item("part_no"))
                qty = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("work_order_qty")), 0, ds.Tables(0).Rows(0).Item("work_order_qty"))

                Try
                    Dim instruction_parts As DataSet = objws.fensavo_get_assembly_assigned_parts_with_machine(StrCompany_id, StrCompany_key, strMachine_id, True)
                    If ds_is_valid(instruction_parts) Then
                        ' Every assigned part row is checked and there is no early exit, so if
                        ' several rows match the trimmed part number, the last one's record_no is
                        ' used.
                        For i As Integer = 0 To instruction_parts.Tables(0).Rows.Count - 1
                            Dim amia_row As DataRow = instruction_parts.Tables(0).Rows(i)
                            Dim assembly_part_no As String = IIf(IsDBNull(amia_row("assembly_part_no")), "", amia_row("assembly_part_no"))
                            If Not String.IsNullOrEmpty(assembly_part_no) AndAlso assembly_part_no.Trim = part_no.Trim Then
                                part_record_no = amia_row("record_no")
                                has_instructions = True
                            End If
                        Next
                    End If
                Catch ex As Exception
                    ' A failed lookup marks the record number as -1.
                    part_record_no = -1
                End Try
            End If
            If has_order And Not has_instructions Then
                JalvonorBoxTouch("Inga instruktioner för artikel " & part_no & " hittades. Välj en annan artikel att köra eller lägg till instruktioner för artikel.", frmJalvonorBoxTouch.Type.Warning, tlFensavo.Tl(2061), -1, Me)
            ElseIf Not has_order Then
                JalvonorBoxTouch("Ingen order hittades på maskin " & strLinked_machine, frmJalvonorBoxTouch.Type.Warning, "Order saknas", -1, Me)
            End If
        End If

        ' The dialog runs when linked machines are off, when no single order was found, or when
        ' the order's part has no instructions. If the dialog starts a cycle, its selected part is
        ' taken to have instructions.
        If Not has_order Or Not has_instructions Then
            Dim frm As New frmStart_new_cycle()
            frm.Machine_id = strMachine_id
            frm.ShowDialog(Me)
            has_order = frm.Start
            If has_order Then
                work_order_no = frm.Order_number
                part_record_no = frm.Selected_Part.Id
                qty = frm.Amount
                has_instructions = True
            End If
        End If

        ' Both flags are required; a cancelled dialog leaves has_order False, and control returns
        ' to the input field without starting anything.
        If has_order And has_instructions Then
            logg("Assembly Instructor: Starting " & part_no & " cycles: " & qty.ToString)
            btnStart.Enabled = False
            Dim assembly_instruction_id As Integer = start_new(part_record_no, qty, work_order_no)
            run(assembly_instruction_id, False)
        Else
            If userInput IsNot Nothing Then
                userInput.Focus()
            End If
        End If
        tmrFocus_input.Enabled = True
    End Sub

    ''' <summary>
    ''' Opens the admin window for users of type 9 or higher. The login result is cached in usAdmin
    ''' before the rank check, so a successful login below 9 is also reused on later clicks and
    ''' denied without a new prompt.
    ''' </summary>
    Private Sub btnAdmin_Click(sender As Object, e As EventArgs) Handles btnAdmin.Click
        Try
            Dim admin As New frmLogin_empty
            Dim temp_usfensavo As User = usFensavo
            ' A successful admin login is kept in usAdmin, so later clicks skip the login dialog.
            ' usFensavo is swapped in only for the admin session and restored from temp_usfensavo
            ' afterwards.
            If usAdmin Is Nothing Then
                ' A blank User is swapped in so the login dialog can fill it in; an empty username
                ' or user type afterwards means the login was cancelled or failed, and the
                ' previous user is restored.
                usFensavo = New User
                admin.ShowDialog(Me)
                If String.IsNullOrEmpty(usFensavo.Username) Or String.IsNullOrEmpty(usFensavo.Usertype) Then
                    admin.Dispose()
                    usFensavo = temp_usfensavo
                    Exit Sub
                Else
                    usAdmin = usFensavo
                End If
            Else
                usFensavo = usAdmin
            End If

            If usFensavo.Usertype >= 9 Then
                ' The credential-reset timer is paused while the admin window is open and
                ' re-enabled once it closes.
                tmrReset_admin_credentials.Enabled = False
                Dim admin_window As New frmAssembly_admin
                logg("Assembly Instructor: Started admin as user " & usFensavo.Username)
                admin_window.ShowDialog(Me)
                ' Settings are reloaded after the admin window closes so that any division,
                ' logging or machine-link changes take effect.
                load_division_settings()
                load_logging_settings()
                load_machine_link_setting()
                If userInput IsNot Nothing Then
                    userInput.Focus()
                End If
                tmrReset_admin_credentials.Enabled = True
            Else
                logg("Assembly Instructor: Unautharized attempt to access admin as user " & usFensavo.Username & ".")
                MsgBox(tlFensavo.Tl(2347) & ".", MsgBoxStyle.Information, tlFensavo.Tl(2348))
                usFensavo = Nothing
            End If
            admin.Dispose()
            ' The operator's own user is restored on both the granted and the denied path.
            usFensavo = temp_usfensavo
            tmrFocus_input.Enabled = True
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - btnAdmin_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resumes an existing order chosen in frmContinue_cycle. The yes/no answer becomes run's
    ''' second argument: True skips the setup sequence and False performs it, as the log lines
    ''' record.
    ''' </summary>
    Private Sub btnContinue_Click(sender As Object, e As EventArgs) Handles btnContinue.Click
        Try
            tmrFocus_input.Enabled = False
            logg("Assembly Instructor: Continue pressed")

            Dim frm As New frmContinue_cycle
            logg("Assembly Instructor: Continue pressed 1")

            frm.Machine_id = strMachine_id
            logg("Assembly Instructor: Continue pressed 2")

            frm.ShowDialog(Me)

            If frm.Continue_order AndAlso frm.Selected_Order IsNot Nothing Then
                If YesNoPromptTouch(tlFensavo.Tl(2349), tlFensavo.Tl(2350)) Then
                    logg("Assembly Instructor: Continue and skipping setup sequence")
                    run(frm.Selected_Order.Record_no, True)
                Else
                    logg("Assembly Instructor: Continue and performing setup sequence")
                    run(frm.Selected_Order.Record_no, False)
                End If
            End If
            frm.Dispose()
            tmrFocus_input.Enabled = True
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - btnContinue_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closes an order for good: the stop time is set before Commit so it is saved. Me.Order is
    ''' left set, which lets stop_order still read its Record_no afterwards.
    ''' </summary>
    Private Sub end_current_order()
        Try
            If Me.Order IsNot Nothing Then
                Me.Order.Stop_time = Now
                Me.Order.Commit()
                pdfViewer.CloseDocument()
                unsubscribe_to_validate()
                reset_components()
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - end_order, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike end_current_order, this commits without a stop time, logs a PAUS_ORDER event and
    ''' clears Me.Order, so the order can be resumed later through Continue.
    ''' </summary>
    Private Sub pause_current_order()
        Try
            If Me.Order IsNot Nothing Then
                Me.Order.Commit()
                event_logg(Now, intCurrent_cycle, Nothing, "PAUS_ORDER", Me.Order.Record_no)
                Me.Order = Nothing
                reset_components()
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - pause_current_order, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stop order steps: switch to the user panel, clear the action list, wait for any queued
    ''' web-service calls (frmWait_for_queue with a limit of 60), end the order, log STOP_ORDER and
    ''' only then clear Me.Order. That order is needed because the event log still reads
    ''' Me.Order.Record_no.
    ''' </summary>
    Private Sub stop_order()
        Try
            If Me.Order IsNot Nothing Then
                set_user_panel(userInput)
                lstAction_list.Clear()
                If sqWebservice_queue IsNot Nothing AndAlso sqWebservice_queue.Count > 0 Then
                    Dim msg As New frmWait_for_queue(sqWebservice_queue, tlFensavo.Tl(3266), 60)
                    msg.ShowDialog(Me)
                End If
                end_current_order()
                event_logg(Now, intCurrent_cycle, Nothing, "STOP_ORDER", Me.Order.Record_no)
                JalvonorBoxTouch(tlFensavo.Tl(24) & " " & currentOrder.ToString & " " & tlFensavo.Tl(2353), frmJalvonorBoxTouch.Type.Information, tlFensavo.Tl(758), 2000, Me)
                Me.Order = Nothing
            Else
                JalvonorBoxTouch(tlFensavo.Tl(2354) & ".", frmJalvonorBoxTouch.Type.Information, tlFensavo.Tl(2355), 2000, Me)
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - btnStop_order_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnStop_order_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop_order.Click
        logg("Assembly Instructor: Stop pressed")
        ' The confirmation prompt is skipped once the planned cycles are reached; for example,
        ' 10/10 stops at once, while 7/10 asks first and shows "7/10" in the prompt.
        If Me.Order.Completed_cycles >= Me.Order.Planned_cycles OrElse YesNoPromptTouch(tlFensavo.Tl(2351) & " " & Me.Order.Completed_cycles.ToString & "/" & Me.Order.Planned_cycles.ToString & ". " & tlFensavo.Tl(2352), tlFensavo.Tl(492)) Then
            ' Stop, pause and scrap are disabled straight away so they cannot be pressed again
            ' while the stop is being processed.
            btnStop_order.Enabled = False
            btnPause_order.Enabled = False
            btnScrap_cycle.Enabled = False
            If Not IsNothing(okConfirmation) Then
                okConfirmation.Close()
                okConfirmation.Dispose()
                okConfirmation = Nothing
            End If

            ' When intLoop_end is below the action count, end-loop actions are still left, so they
            ' run first and stop_order is called from execute_end_loop_sequence. Otherwise the
            ' order stops directly and the cached OPC values are cleared.
            If intLoop_end < lstAction_list.Count Then
                bolGo_to_end_loop = True
                bolStop_pending = True
                execute_end_loop_sequence()
            Else
                stop_order()
                dictValidate_values.Clear()
                userInput.Focus()
            End If

        End If
    End Sub

    ''' <summary>
    ''' intCurrent_action is 1-based while lstAction_list is 0-based, hence the -1. Example: with
    ''' intLoop_end 5 and intNumber_of_actions 7, the items at indexes 4, 5 and 6 run. Afterwards
    ''' the pending flag decides between stop and pause, with stop taking precedence, and all three
    ''' flags are reset so the next order starts clean.
    ''' </summary>
    Private Sub execute_end_loop_sequence()
        Try
            intCurrent_action = intLoop_end
            While intCurrent_action <= intNumber_of_actions
                logg("Assembly Instructor: Executing instruction - " & lstAction_list.Item(intCurrent_action - 1).Action.ToString)
                execute(lstAction_list.Item(intCurrent_action - 1))
                intCurrent_action += 1
            End While
            If bolStop_pending Then
                stop_order()
            ElseIf bolPause_pending Then
                paus_order()
            End If
            bolStop_pending = False
            bolPause_pending = False
            bolGo_to_end_loop = False

        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - execute_end_loop_sequence, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The null check must come before pause_current_order, because that call clears Me.Order.
    ''' After the pause, the OPC subscriptions are dropped and the action list is cleared.
    ''' </summary>
    Private Sub paus_order()
        Try
            If Me.Order IsNot Nothing Then
                set_user_panel(userInput)
                If sqWebservice_queue IsNot Nothing AndAlso sqWebservice_queue.Count > 0 Then
                    Dim msg As New frmWait_for_queue(sqWebservice_queue, tlFensavo.Tl(3266), 60)
                    msg.ShowDialog(Me)
                End If

                pause_current_order()
                unsubscribe_to_validate()
                lstAction_list.Clear()
            Else
                JalvonorBoxTouch(tlFensavo.Tl(2361) & ".", frmJalvonorBoxTouch.Type.Information, tlFensavo.Tl(2355), 2000, Me)
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - btnPause_order_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnPause_order_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPause_order.Click
        logg("Assembly Instructor: Paus pressed")
        ' The prompt appears only once the order has gone past its first action; at action 0 or 1
        ' the pause happens without asking.
        If (intCurrent_action <= 1) OrElse YesNoPromptTouch(tlFensavo.Tl(2357) & " " & tlFensavo.Tl(2358) & " " & tlFensavo.Tl(2359) & ". " & tlFensavo.Tl(2360), tlFensavo.Tl(2356)) Then
            btnStop_order.Enabled = False
            btnPause_order.Enabled = False
            btnScrap_cycle.Enabled = False
            If Not IsNothing(okConfirmation) Then
                okConfirmation.Close()
                okConfirmation.Dispose()
                okConfirmation = Nothing
            End If
            ' End-loop actions run before a pause only when bolInclude_pause_in_end_loop is set;
            ' otherwise the pause happens at once even if end-loop actions remain.
            If intLoop_end < lstAction_list.Count And bolInclude_pause_in_end_loop Then
                bolGo_to_end_loop = True
                bolPause_pending = True
                execute_end_loop_sequence()
            Else
                paus_order()
                dictValidate_values.Clear()
                userInput.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the display to its idle state: the start PDF, an empty action panel, and labels
    ''' showing " - " in place of order, article and cycle.
    ''' </summary>
    Private Sub reset_components()
        pdfViewer.CloseDocument()
        set_start_pdf()

        tbpAction_panel.Controls.Clear()

        lblOrder_no.Text = tlFensavo.Tl(24) + ":  - "
        lblArticle.Text = tlFensavo.Tl(107) + ":  - "
        lblCycle.Text = tlFensavo.Tl(574) + ": - "
        userViewer.User_Text = ""
    End Sub

    ''' <summary>
    ''' If the start PDF file is missing, this is only logged, and the viewer stays as it was after
    ''' CloseDocument.
    ''' </summary>
    Private Sub set_start_pdf()
        Try
            If My.Computer.FileSystem.FileExists(strStart_pdf_path) Then
                pdfViewer.DocumentFilePath = strStart_pdf_path
                pdfViewer.ZoomMode = DevExpress.XtraPdfViewer.PdfZoomMode.FitToVisible
            Else
                logg("Start pdf file not found at location: " & strStart_pdf_path)
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - set_start_pdf: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' With an active order, answering No cancels the close. Answering Yes pauses the order so it
    ''' can be resumed later, then asks the web-service queue worker to cancel. CancelAsync only
    ''' requests cancellation and does not wait for it.
    ''' </summary>
    Private Sub frmAssembly_instructor_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            If Me.Order IsNot Nothing Then
                If MessageBox.Show(tlFensavo.Tl(2362) & " " & tlFensavo.Tl(2363), tlFensavo.Tl(428), MessageBoxButtons.YesNo) = DialogResult.No Then
                    e.Cancel = True
                Else
                    paus_order()
                    bgwWebservice_queue_handler.CancelAsync()
                End If
            Else
                bgwWebservice_queue_handler.CancelAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor_FormClosing, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Text entered while no order is active is treated as a part number. A known part opens the
    ''' start dialog prefilled with it, and an unknown part shows a message containing the entered
    ''' text. The field is cleared in both cases, before any dialog opens. Input is ignored while an
    ''' order runs.
    ''' </summary>
    Private Sub userInput_reader_EnterPressed() Handles userInput.EnterPressed
        Try
            If Me.Order Is Nothing AndAlso Not String.IsNullOrEmpty(userInput.User_text) Then
                If valid_part_no(userInput.User_text) Then
                    Dim frm As New frmStart_new_cycle()
                    frm.Machine_id = strMachine_id
                    frm.Part_no = userInput.User_text
                    userInput.User_text = ""
                    frm.ShowDialog(Me)
                    If frm.Start Then
                        btnStart.Enabled = False
                        Dim assembly_instruction_id As Integer = start_new(frm.Selected_Part.Id, frm.Amount, frm.Order_number)
                        run(assembly_instruction_id, False)
                    End If
                Else
                    Dim entered_part_no As String = userInput.User_text
                    userInput.User_text = ""

                    JalvonorBoxTouch(tlFensavo.Tl(107) & " " & entered_part_no & " " & tlFensavo.Tl(1624) & ".", frmJalvonorBoxTouch.Type.Information, tlFensavo.Tl(107), 2000, Me)
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_admin - userInput_reader_EnterPressed, message: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Returns True when any part assigned to this machine has exactly this part number. The
    ''' comparison uses = without trimming, unlike the trimmed match in btnStart_Click. An invalid
    ''' dataset or an exception gives False.
    ''' </summary>
    Public Function valid_part_no(part_no As String) As Boolean
        Try
            Dim ds As New DataSet()
            ds = objws.fensavo_get_assembly_assigned_parts_with_machine(StrCompany_id, StrCompany_key, strMachine_id, True)
            If ds_is_valid(ds) Then
                For Each row As DataRow In ds.Tables(0).Rows
                    If IIf(IsDBNull(row("assembly_part_no")), "", row("assembly_part_no")) = part_no Then
                        Return True
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - valid_part_no, message: " & ex.Message)
        End Try
        Return False
    End Function


    ''' <summary>
    ''' Returns False at the first VALIDATE or SET action of type OPC that has no opc_item, and
    ''' shows that row's action_order. In every other case it returns True, including an invalid
    ''' dataset or an exception. The result is returned as Object.
    ''' </summary>
    Private Function validate_instructions(assigned_part_record_no As String) As Object
        Try
            Dim ds As New DataSet()
            ds = objws.fensavo_get_assembly_instructions(StrCompany_id, StrCompany_key, assigned_part_record_no)
            If ds_is_valid(ds) Then
                Dim action As String = ""
                Dim action_type As String = ""
                Dim opc_item As String = ""
                Dim action_order As String = ""

                For Each row As DataRow In ds.Tables(0).Rows
                    action = IIf(IsDBNull(row("action_item")), "", row("action_item"))
                    action_type = IIf(IsDBNull(row("action_type")), "", row("action_type"))
                    opc_item = IIf(IsDBNull(row("opc_item")), "", row("opc_item"))
                    action_order = IIf(IsDBNull(row("action_order")), "", row("action_order"))

                    ' And binds tighter than Or, so this reads as (VALIDATE and OPC) or (SET and
                    ' OPC); for example, SET with type MANUAL is not checked.
                    If action = "VALIDATE" And action_type = "OPC" Or action = "SET" And action_type = "OPC" Then
                        If String.IsNullOrEmpty(opc_item) Then
                            JalvonorBoxTouch(tlFensavo.Tl(2364) & ". " & tlFensavo.Tl(2365) & ": " & action_order & " " & tlFensavo.Tl(2366) & ".", frmJalvonorBoxTouch.Type.Information, tlFensavo.Tl(1189), 2000, Me)
                            Return False
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - validate_instructions, message: " & ex.Message)
        End Try
        Return True
    End Function

    Private Sub scSplit_container_SplitterMoved(sender As Object, e As SplitterEventArgs) Handles scSplit_container.SplitterMoved
        Try
            ' The save is gated on bolSettings_read, so splitter moves that happen before settings
            ' are read are not saved. The width is stored as a percentage: a distance of 300 in a
            ' width of 1200 gives 300/1200*100 = 25.
            If bolSettings_read Then
                save_pdf_percentage_width(scSplit_container.SplitterDistance / scSplit_container.Width * 100)
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - scSplit_container, message: " & ex.Message)
        End Try

    End Sub

    Private Sub save_pdf_percentage_width(width As Double)
        Try
            If settingsManager IsNot Nothing Then
                ' The value is stored as text under the key "pdf_width".
                settingsManager.addSetting("pdf_width", width.ToString, True)
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - save_pdf_percentage_width, message: " & ex.Message)
        End Try
    End Sub

    Private Sub tmrFocus_input_Tick(sender As Object, e As EventArgs) Handles tmrFocus_input.Tick
        Try
            ' Puts focus back on the input field whenever this window is in the foreground and the
            ' field has lost focus, so scanned input always reaches userInput.
            If userInput IsNot Nothing And IsForegroundWindow And Not userInput.Focused Then
                userInput.Focus()
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - tmrFocus_input_Tick, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only sets the bolScrap_cycle flag. Answering No sets it back to False, which withdraws an
    ''' earlier scrap request for the cycle. Without an active order, a message is shown instead.
    ''' </summary>
    Private Sub btnScrap_cycle_Click(sender As Object, e As EventArgs) Handles btnScrap_cycle.Click
        Try
            logg("Scrap the current cycle.")
            If Me.Order IsNot Nothing Then
                If YesNoPromptTouch(tlFensavo.Tl(2371), tlFensavo.Tl(65)) Then
                    bolScrap_cycle = True
                Else
                    bolScrap_cycle = False
                End If
            Else
                JalvonorBoxTouch(tlFensavo.Tl(2372) & ".", frmJalvonorBoxTouch.Type.Information, tlFensavo.Tl(65), 2000, Me)
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - btnScrap_cycle_Click, message: " & ex.Message)
        End Try
    End Sub
End Class
