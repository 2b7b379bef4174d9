' Starts an assembly order through the web service, turns its instruction rows into a list of
' action controls, and steps the operator through them until the cycles are done or a pause or
' stop is pending. start_new registers the order, links each instruction row and its PDF to it,
' and returns the started record number. run takes that number, loads the order into Order, builds
' lstAction_list, writes the PDFs to disk, subscribes the OPC validate items, finds the loop
' bounds and then executes actions one at a time. Form state such as lstAction_list, Order,
' EasyDA, the loop indexes and the pending flags is shared with execute, next_action and the panel
' setters. Each method catches its own exceptions and logs them.
Imports System.ComponentModel
Imports Newtonsoft.Json
Imports OpcLabs.EasyOpc.DataAccess

Partial Public Class frmAssembly_instructor
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Clears the panel first so only one user control shows at a time, then docks the new one to
    ''' fill it.
    ''' </summary>
    Private Sub set_user_panel(userPanel As UserControl)
        Try
            pnlUser_input.Controls.Clear()
            pnlUser_input.Controls.Add(userPanel)
            userPanel.Dock = DockStyle.Fill
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - set_user_panel, message: " & ex.Message)
        End Try
    End Sub

    Private Sub subscribe_to_validate()
        Try
            ' Always starts from a fresh client, so repeated calls do not pile new subscriptions
            ' onto earlier ones.
            Call unsubscribe_to_validate()
            Dim items As New List(Of OpcLabs.EasyOpc.DataAccess.OperationModel.DAItemGroupArguments)
            ' One group parameter object is built here and shared by every item subscribed in this
            ' call.
            Dim daGroupParameters As New OpcLabs.EasyOpc.DataAccess.DAGroupParameters(50)
            dictValidate_values.Clear()
            Dim addedItems As New List(Of String)
            For Each action As ucAssembly_action In lstAction_list
                ' An action is subscribed only when it is both a VALIDATE item and of OPC type.
                If action.Action.Action_item = "VALIDATE" And action.Action.Action_type = "OPC" Then
                    Dim opc_machine_name = action.Action.Opc_machine_name
                    Dim opc_server_class = action.Action.Opc_server_class
                    Dim opc_item = action.Action.Opc_item
                    ' The key joins item, server class and machine name with semicolons. Two
                    ' VALIDATE actions on the same item, server and machine give one subscription,
                    ' while the same item on another machine gives a second.
                    If addedItems.Contains(opc_item & ";" & opc_server_class & ";" & opc_machine_name) = False Then
                        Dim daServerDescriptor = New OpcLabs.EasyOpc.ServerDescriptor(opc_machine_name, opc_server_class)
                        Dim daItemDescriptor = New OpcLabs.EasyOpc.DataAccess.DAItemDescriptor(opc_item)
                        items.Add(New OpcLabs.EasyOpc.DataAccess.OperationModel.DAItemGroupArguments(
                                  daServerDescriptor, daItemDescriptor, daGroupParameters, New Object()))
                        addedItems.Add(opc_item & ";" & opc_server_class & ";" & opc_machine_name)
                    End If

                End If
            Next
            ' With no validate actions nothing is subscribed, but the handler below is still
            ' attached.
            If items.Count > 0 Then
                IEasyDAClientExtension.SubscribeMultipleItems(EasyDA, items.ToArray)
            End If

            ' This wait runs before the handler is attached, so any ItemChanged raised before then
            ' is not passed to subscription_handler.
            Call DoEventsTime(1000)
            ' unsubscribe_to_validate swaps EasyDA for a new instance, so the handler has to be
            ' attached again on every subscribe, after that swap.
            AddHandler EasyDA.ItemChanged, AddressOf subscription_handler

        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - subscribe_to_validate, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the started record number, which is 1 or more, on success and -1 otherwise. Every
    ''' failure branch re-enables btnStart and resets the components, so the operator can try again.
    ''' </summary>
    Private Function start_new(part_no As Integer, planned_cycles As Integer, order_no As String) As Integer
        Try
            Dim ds As New DataSet
            ' When the instruction check fails, nothing is sent to the service.
            If validate_instructions(part_no) Then
                ds = objws.fensavo_start_assembly_parts_3_0_S(StrCompany_id, StrCompany_key,
                                                           part_no, planned_cycles, settings("username"), order_no)
                If ds_is_valid(ds) Then
                    ' A DBNull value becomes -1, which the next test treats as a failed start, as
                    ' it does 0 or a negative number.
                    Dim started_record_no As Integer = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("value")), -1, ds.Tables(0).Rows(0).Item("value"))
                    If started_record_no >= 1 Then
                        ' Instructions are fetched by part, and each row is linked to the new
                        ' started order in the loop below.
                        ds = objws.fensavo_get_assembly_instructions(StrCompany_id, StrCompany_key, part_no)

                        If ds_is_valid(ds) Then
                            Dim last_record_no As Integer
                            For Each dr As DataRow In ds.Tables(0).Rows
                                ' The value stays -1 when the row has no PDF path, when the file
                                ' cannot be read, or when saving it throws.
                                Dim file_record_no As Integer = -1
                                If Not IsDBNull(dr.Item("path_to_pdf")) Then
                                    Dim path_to_pdf As String = dr.Item("path_to_pdf")

                                    If Not String.IsNullOrEmpty(path_to_pdf) Then
                                        Try
                                            ' The stored path is split into a file name and a
                                            ' directory for loading, and the bytes are saved back
                                            ' to the database under the same path.
                                            Dim file() As Byte = fileManager.load_file_from_disk(IO.Path.GetFileName(path_to_pdf), IO.Path.GetDirectoryName(path_to_pdf))
                                            If file IsNot Nothing Then
                                                file_record_no = fileManager.save_file_to_database(path_to_pdf, file, IO.Path.GetDirectoryName(path_to_pdf))
                                            End If ' force update database entry

                                        Catch ex As Exception
                                            ' A read or save failure is only logged, and the row
                                            ' is still linked below with file number -1.
                                            logg("File " & path_to_pdf & " not found. unable to update the database pdf version.")
                                        End Try
                                    End If
                                End If

                                ' If record_no is DBNull, last_record_no keeps the value from the
                                ' row before it, or 0 on the first row.
                                If Not IsDBNull(dr.Item("record_no")) Then
                                    last_record_no = dr.Item("record_no")
                                End If
                                ' One insert for each instruction row links the started order, the
                                ' instruction record and the file record.
                                objws.fensavo_insert_started_orders_instruction_2(StrCompany_id, StrCompany_key, started_record_no, last_record_no, file_record_no)
                            Next
                            ' The number is returned only after all rows have been linked.
                            Return started_record_no
                        Else
                            ' Execution falls through to return -1 after the order was already
                            ' started.
                            JalvonorBoxTouch(tlFensavo.Tl(2339), frmJalvonorBoxTouch.Type.Warning, tlFensavo.Tl(2340), 2000, Me)
                            btnStart.Enabled = True
                            reset_components()
                        End If
                    Else
                        ' A started number below 1 means the service did not start the order. The
                        ' warning names the order number and the part.
                        JalvonorBoxTouch(tlFensavo.Tl(2341) & vbNewLine & tlFensavo.Tl(24) & ": " & order_no & vbNewLine & tlFensavo.Tl(393) & ": " & part_no, frmJalvonorBoxTouch.Type.Warning, tlFensavo.Tl(2061), 3000, Me)
                        logg("Unable to start order with company_id: " & StrCompany_id &
                             " part_no: " & part_no.ToString & " planned_cycles: " & planned_cycles.ToString & " order_no: " & order_no & ". Se database logg fensavo_start_assembly_parts for more information.")
                        btnStart.Enabled = True
                        reset_components()
                    End If

                Else
                    ' An invalid dataset from the start call resets the form without a message.
                    btnStart.Enabled = True
                    reset_components()
                End If
            Else
                btnStart.Enabled = True
                reset_components()
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - start_new, message: " & ex.Message)
        End Try
        ' Reached from every failure branch and after any caught exception.
        Return -1
    End Function

    ''' <summary>
    ''' A negative record_no does nothing. startLoop asks to resume at the START_LOOP action instead
    ''' of the first action.
    ''' </summary>
    Private Sub run(record_no As Integer, Optional startLoop As Boolean = False)
        Try

            If record_no >= 0 Then
                ' Components are reset before loading, so nothing from a previous order stays on
                ' screen.
                reset_components()
                Dim ds As New DataSet
                ds = objws.fensavo_get_assembly_started_order(StrCompany_id, StrCompany_key, record_no)
                If ds_is_valid(ds) Then
                    Dim dr As DataRow = ds.Tables(0).Rows(0)
                    Dim record_no_local As Integer = dr.Item("record_no")
                    Dim machine_id As String = dr.Item("machine_id")
                    Dim part_no As String = dr.Item("part_no")
                    Dim planned_cycles As Integer = dr.Item("planned_cycles")
                    Dim completed_cycles As Integer = dr.Item("completed_cycles")
                    Dim start_time As DateTime = dr.Item("start_time")
                    ' A null stop time becomes Nothing, which for a DateTime is its default value,
                    ' 01/01/0001.
                    Dim stop_time As DateTime = IIf(IsDBNull(dr.Item("stop_time")), Nothing, dr.Item("stop_time"))
                    Dim user_name As String = IIf(IsDBNull(dr.Item("username")), "", dr.Item("username"))
                    Dim part_description As String = IIf(IsDBNull(dr.Item("part_description")), "", dr.Item("part_description"))
                    Dim order_no As String = dr.Item("order_no")
                    logg("Assembly Instructor: Running order with record_no: " & record_no_local.ToString & " machine_id: " & machine_id &
                        " part_no: " & part_no & " planned_cycles: " & planned_cycles.ToString & " completed_cycles: " & completed_cycles.ToString &
                        " start_time: " & start_time.ToString & " stop_time: " & stop_time.ToString & " username: " & user_name &
                        " part_description: " & part_description & " order_no: " & order_no)
                    ' Order must be set before load_current_order_instruction, which returns
                    ' without loading anything while Order is Nothing.
                    Order = New Started_Order(record_no_local, machine_id, part_no, planned_cycles, completed_cycles, start_time, stop_time,
                                              user_name, part_description, order_no)

                    event_logg(Now, intCurrent_cycle, Nothing, "RUN", Order.Record_no)
                    load_current_order_instruction()
                    ' An order with no actions shows a warning and returns without calling
                    ' run_completed.
                    If lstAction_list.Count > 0 Then


                        ' Files, subscriptions and loop bounds are all set up before
                        ' initialize_actions, because the branch below reads intLoop_start.
                        load_current_order_files()

                        subscribe_to_validate()
                        get_loop_start()
                        get_loop_end()
                        ' intLoop_start is 1-based, so a START_LOOP at list index 3 gives 4, and
                        ' the run starts there.
                        If startLoop And intLoop_start > -1 Then

                            initialize_actions(intLoop_start)
                        Else
                            initialize_actions()

                        End If
                        logg("Assembly Instructor: Execution started.")
                        ' The loop goes on while another cycle remains or intCycles is 0, and no
                        ' pause or stop is pending unless bolGo_to_end_loop is set. For example,
                        ' with intCycles 5 and intCurrent_cycle 4, 4 + 1 <= 5 keeps going, and at
                        ' 5 the loop ends.
                        Do While ((intCurrent_cycle + 1 <= intCycles) Or intCycles = 0) And Not ((bolPause_pending Or bolStop_pending) And Not bolGo_to_end_loop)
                            ' intCurrent_action is 1-based, hence the -1 when indexing the list.
                            logg("Assembly Instructor: Executing instruction - " & lstAction_list(intCurrent_action - 1).Action.ToString)
                            execute(lstAction_list(intCurrent_action - 1))
                            next_action()


                        Loop
                        ' Subscriptions are released when the loop ends with no stop pending, or
                        ' with a pause pending. A stop with no pause leaves them in place.
                        If bolStop_pending = False Or bolPause_pending = True Then
                            unsubscribe_to_validate()

                        End If


                    Else
                        ' Reached when the order has no instructions.
                        JalvonorBoxTouch(tlFensavo.Tl(2339), frmJalvonorBoxTouch.Type.Warning, tlFensavo.Tl(2340), 2000, Me)
                        Return
                    End If


                Else
                    ' Reached when the started order cannot be loaded from the service.
                    JalvonorBoxTouch(tlFensavo.Tl(2341), frmJalvonorBoxTouch.Type.Warning, tlFensavo.Tl(2061), 2000, Me)
                    Return
                End If

                ' Reached only when the order loaded and had actions.
                If (Not bolStop_pending) And (Not bolPause_pending) Then 'run completed

                    run_completed()

                End If
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - run, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Finishes an order whose loop ended with no stop or pause pending. It waits for queued
    ''' service calls, commits the stop time, clears Order and shows a summary.
    ''' </summary>
    Private Sub run_completed()
        logg("Run completed")
        reset_components()
        If sqWebservice_queue IsNot Nothing Then 'Check if some data is pending in the queue to be sent to the server before we show the completed order jalvonor to operator
            If sqWebservice_queue.Count > 0 Then
                ' Shown modally, so the stop time is committed only after this dialog closes.
                Dim frmWait_for_queue As New frmWait_for_queue(sqWebservice_queue, tlFensavo.Tl(3266), 60) ' Waiting for queue to be processed.
                Call frmWait_for_queue.ShowDialog(Me)
            End If
        End If
        ' The stop time is set before commit so that the commit carries it.
        Order.Stop_time = Now
        Order.commit()
        ' These values are copied out because Order is set to Nothing before the message is built.
        Dim out_order_no As String = Order.Order_no
        Dim out_completed_cycles As Integer = Order.Completed_cycles
        Dim out_part_no As String = Order.Part_no
        Order = Nothing

        ' For these two company ids the text is the same, and only the last timing argument
        ' differs: -1 here, 2000 otherwise.
        If StrCompany_id = "1001" Or StrCompany_id = "5011" Then
            JalvonorBoxTouch(tlFensavo.Tl(2342) & vbCrLf & tlFensavo.Tl(80) & ": " & out_completed_cycles.ToString & vbCrLf &
                    tlFensavo.Tl(24) & ": " & out_order_no.ToString & vbCrLf & "Artikel: " & out_part_no.ToString, frmJalvonorBoxTouch.Type.Completed, tlFensavo.Tl(2342), -1, Me)
        Else
            JalvonorBoxTouch(tlFensavo.Tl(2342) & vbCrLf & tlFensavo.Tl(80) & ": " & out_completed_cycles.ToString & vbCrLf &
                    tlFensavo.Tl(24) & ": " & out_order_no.ToString & vbCrLf & "Artikel: " & out_part_no.ToString, frmJalvonorBoxTouch.Type.Completed, tlFensavo.Tl(2342), 2000, Me)
        End If
    End Sub

    ''' <summary>
    ''' The loop never exits early, so with several START_LOOP actions the last one wins. The value
    ''' is stored 1-based, and when no START_LOOP is found intLoop_start is left as it was.
    ''' </summary>
    Private Sub get_loop_start()
        Try

            For i As Integer = 0 To lstAction_list.Count - 1
                If lstAction_list(i).Action.Action_item = "START_LOOP" Then
                    intLoop_start = i + 1
                End If

            Next
        Catch ex As Exception
            ' After an exception the loop start falls back to the first action.
            intLoop_start = 1
            logg("Exception in frmAssembly_admin - get_loop_start, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each END_LOOP match overwrites both intLoop_end and the pause flag, so the last END_LOOP
    ''' decides both. With 8 actions and END_LOOP at index 5 the end is 6, and with no END_LOOP the
    ''' fallback below gives 8.
    ''' </summary>
    Private Sub get_loop_end()
        Try
            For i As Integer = 0 To lstAction_list.Count - 1
                If lstAction_list(i).Action.Action_item = "END_LOOP" Then
                    intLoop_end = i + 1
                    ' An END_LOOP of type STOP_AND_PAUSE sets the flag that includes a pause at
                    ' the loop end.
                    If lstAction_list(i).Action.Action_type = "STOP_AND_PAUSE" Then
                        bolInclude_pause_in_end_loop = True
                    Else
                        bolInclude_pause_in_end_loop = False
                    End If

                End If
            Next
            ' The fallback applies only while intLoop_end still holds -1, since the loop above
            ' never sets it back to -1.
            If intLoop_end = -1 Then
                intLoop_end = lstAction_list.Count
                bolInclude_pause_in_end_loop = False
            End If
        Catch ex As Exception
            ' When the list exists, the end falls back to its length; when it is Nothing, to -1.
            If lstAction_list IsNot Nothing Then
                intLoop_end = lstAction_list.Count
            Else
                intLoop_end = -1
            End If

            bolInclude_pause_in_end_loop = False
            logg("Exception in frmAssembly_admin - get_loop_end, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds lstAction_list from the service rows for Order.Record_no, keeping row order, so
    ''' list position decides each action's 1-based number.
    ''' </summary>
    Private Sub load_current_order_instruction()
        Try
            If Order IsNot Nothing Then
                lstAction_list.Clear()
                logg("Loading current part instruction.")

                Dim ds As New DataSet
                ds = objws.fensavo_get_assembly_started_orders_instructions(StrCompany_id, StrCompany_key, Order.Record_no)
                If ds_is_valid(ds) Then
                    logg("Current part has " & ds.Tables(0).Rows.Count.ToString & " instructions.")

                    ' Passed as True for every action built below.
                    Dim bolValid_action_type As Boolean = True
                    logg("---Instruction start---")
                    Dim first_file As String = ""
                    For Each dr As DataRow In ds.Tables(0).Rows
                        Dim description As String = dr.Item("description")
                        Dim action_type As String = dr.Item("action_type")
                        Dim action_item As String = dr.Item("action_item")
                        Dim record_no As Integer = dr.Item("record_no")
                        Dim machine_id As String = dr.Item("machine_id")
                        Dim order_no As String = dr.Item("order_no")

                        ' Nullable columns fall back to -1 for numbers and to an empty string for
                        ' text.
                        Dim action_order As Integer = IIf(IsDBNull(dr.Item("action_order")), -1, dr.Item("action_order"))
                        Dim opc_id As Integer = IIf(IsDBNull(dr.Item("opc_id")), -1, dr.Item("opc_id"))
                        Dim opc_item As String = IIf(IsDBNull(dr.Item("opc_item")), "", dr.Item("opc_item"))
                        Dim opc_server_class As String = IIf(IsDBNull(dr.Item("opc_server_class")), "", dr.Item("opc_server_class"))
                        Dim opc_machine_name As String = IIf(IsDBNull(dr.Item("opc_machine_name")), "", dr.Item("opc_machine_name"))
                        Dim pdf_name As String = IIf(IsDBNull(dr.Item("pdf_name")), "", dr.Item("pdf_name"))
                        Dim value As String = IIf(IsDBNull(dr.Item("value")), "", dr.Item("value"))
                        Dim value2 As String = IIf(IsDBNull(dr.Item("value2")), "", dr.Item("value2"))
                        Dim file_record_no As Integer = IIf(IsDBNull(dr.Item("file_record_no")), -1, dr.Item("file_record_no"))

                        Dim pdf_zoom As Single
                        If Not IsDBNull(dr.Item("pdf_zoom")) Then
                            Try
                                ' IIf evaluates both branches, so an empty string still reaches
                                ' CSng and throws. The catch then gives -1, as it does for
                                ' non-numeric text.
                                pdf_zoom = IIf(String.IsNullOrEmpty(dr.Item("pdf_zoom")), -1, CSng(dr.Item("pdf_zoom")))
                            Catch ex As Exception
                                pdf_zoom = -1
                            End Try
                        Else
                            pdf_zoom = -1
                        End If

                        Dim pdf_horizontal_scroll As Single
                        If Not IsDBNull(dr.Item("pdf_horizontal_scroll")) Then
                            Try
                                ' Same handling as the zoom value: DBNull, empty or unparsable
                                ' text all become -1.
                                pdf_horizontal_scroll = IIf(String.IsNullOrEmpty(dr.Item("pdf_horizontal_scroll")), -1, CSng(dr.Item("pdf_horizontal_scroll")))
                            Catch ex As Exception
                                pdf_horizontal_scroll = -1
                            End Try
                        Else
                            pdf_horizontal_scroll = -1
                        End If

                        Dim pdf_vertical_scroll As Single
                        If Not IsDBNull(dr.Item("pdf_vertical_scroll")) Then
                            Try
                                ' Same handling again: DBNull, empty or unparsable text all become
                                ' -1.
                                pdf_vertical_scroll = IIf(String.IsNullOrEmpty(dr.Item("pdf_vertical_scroll")), -1, CSng(dr.Item("pdf_vertical_scroll")))
                            Catch ex As Exception
                                pdf_vertical_scroll = -1
                            End Try
                        Else
                            pdf_vertical_scroll = -1
                        End If

                        ' A row with no PDF takes the last PDF named above it. Rows named "a.pdf",
                        ' "", "b.pdf", "" become a, a, b, b, and empty rows before the first name
                        ' stay empty.
                        If pdf_name = "" Then
                            pdf_name = first_file
                        End If
                        If pdf_name <> "" Then
                            first_file = pdf_name
                        End If

                        Dim action As New Assembly_action(description, bolValid_action_type, action_type, action_item, record_no, machine_id, order_no,
                                                     action_order, opc_id, opc_item, opc_server_class, opc_machine_name, value, pdf_name, file_record_no,
                                                     pdf_zoom, pdf_horizontal_scroll, pdf_vertical_scroll, value2)

                        Dim default_user_control As New ucDefault_action_panel
                        logg(action.ToString)
                        ' Each action is wrapped with its own new default panel and added in row
                        ' order.
                        Dim assembly_instruction_current As New ucAssembly_action(action, New ucDefault_action_panel)
                        lstAction_list.Add(assembly_instruction_current)

                    Next
                    logg("---Instruction end---")
                Else
                    logg("Load instruction without valid data")

                End If
            End If


        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - load_current_order_instruction, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' For each action with a file record above 0 and a PDF path, loads the bytes from the
    ''' database, keeps them per path, and writes them to disk.
    ''' </summary>
    Private Sub load_current_order_files()
        Try
            dictCurrent_order_pdf.Clear()
            For Each action As ucAssembly_action In lstAction_list
                If action.Action.File_Record_No > 0 And Not String.IsNullOrEmpty(action.Action.Path_to_pdf) Then 'if file already exists or it is a new assigned file

                    Dim file = fileManager.load_file_from_database(action.Action.File_Record_No)
                    ' When several actions share a path, only the first loaded file is kept in the
                    ' dictionary, although each one is still written to disk.
                    If dictCurrent_order_pdf.ContainsKey(action.Action.Path_to_pdf) = False Then
                        dictCurrent_order_pdf.Add(action.Action.Path_to_pdf, file)
                    End If

                    ' A failed write shows a warning and is logged, and the loop goes on to the
                    ' next action.
                    If fileManager.save_file_to_disk(action.Action.Path_to_pdf, file) = False Then
                        JalvonorBoxTouch(tlFensavo.Tl(2343) & " " & action.Action.Path_to_pdf & ".", frmJalvonorBoxTouch.Type.Warning, tlFensavo.Tl(707), 2000, Me)
                        logg("Unable to save the file " & action.Action.Path_to_pdf & ".")
                    End If
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - load_current_order_files, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unsubscribes, resets and disposes the client, then replaces it. Handlers attached to the old
    ''' client are not carried over, which is why subscribe_to_validate attaches its handler again
    ''' after calling this.
    ''' </summary>
    Private Sub unsubscribe_to_validate()
        Try
            EasyDA.UnsubscribeAllItems()
            EasyDA.Reset()
            EasyDA.Dispose()
            EasyDA = New OpcLabs.EasyOpc.DataAccess.EasyDAClient()
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - unsubscribe_to_validate, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' startAction is 1-based and defaults to the first action. Counters are set before the panel
    ''' is cleared and the current, previous and future actions are placed, then the controls are
    ''' added.
    ''' </summary>
    Private Sub initialize_actions(Optional startAction As Integer = 1)


        Call init_counters(startAction)
        tbpAction_panel.Controls.Clear()
        set_current_action()
        set_previous_actions()
        set_future_actions()
        add_control_range()
    End Sub

    Private Sub set_current_action()
        ' The current action goes into the middle slot of ctrList. CInt rounds half to even, so
        ' RowCount 5 gives 2.5, then 2, then index 1; RowCount 7 gives 3.5, then 4, then index 3.
        ctrList(CInt(tbpAction_panel.RowCount / 2) - 1) = lstAction_list(intCurrent_action - 1)
        lstAction_list(intCurrent_action - 1).Is_Current_Action = True
    End Sub
End Class
