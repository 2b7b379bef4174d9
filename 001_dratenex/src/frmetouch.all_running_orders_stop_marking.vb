' Adds to the eTouch form a tab listing the machine's running orders, stop-reason history editing,
' and several toolbar, timer and dashboard actions. Running orders come from the web service into
' dgvAll_running_orders, and the stop buttons hand the chosen row to the running-orders stop
' handlers through bolChoose_running_orders, selected_running and intChoose_running_orders.
' Stop-reason rows in dsStop_reason carry a "selected" column holding "1" or "0". The helpers here
' find, count and check those rows before the edit buttons call change_stop_note or
' change_stop_reason. The back_to_main_tab timer is paused during these edits and restarted on a
' mouse press on the form.
Imports MQTTnet.Protocol
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPivotGrid

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    '*** Handle screen size

    Private strSF89_choice As String
    ''' <summary>
    ''' Set True by btnStop_reason_edit_Click and False by btnStop_reason_edit_text_Click, so it
    ''' records which of the two edit paths was taken last.
    ''' </summary>
    Private bolUpdate_stop_reason_in_ds As Boolean
    ''' <summary>
    ''' Assigned from dsStop_reason in btnStop_reason_edit_text_Click. DataSet is a reference type,
    ''' so both names then point to the same dataset and its "selected" flags.
    ''' </summary>
    Dim dsStop_reason_text As DataSet

    ''' <summary>
    ''' Filled by the stop-note edit path from stop_reason_stop_code at the index of the first
    ''' selected history row.
    ''' </summary>
    Dim strLast_selected_stop_reason As String

    ''' <summary>
    ''' Compared with the literal "active" when the internal-activities chooser is opened. Any other
    ''' value, including Nothing, leaves authentication in force.
    ''' </summary>
    Dim special_function128_status As String
    ''' <summary>
    ''' Compared with "active" to decide whether the internal-activities chooser shows its
    ''' others-on-machine button.
    ''' </summary>
    Dim special_function155_status As String

    ''' <summary>
    ''' Loads the running orders for strMachine_id and shows them on the overview tab. It is also
    ''' re-run through PerformClick after a chosen order is stopped, which refreshes the grid.
    ''' </summary>
    Private Sub tsmiOverview_all_orders_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiOverview_all_orders.Click
        Dim ds As New DataSet
        Try
            ' Only the first table of the returned dataset is bound. If it is missing, the
            ' exception is logged and the tab is not switched.
            ds = objws.fensavo_get_running_orders_machine_ds_20_0_27(StrCompany_id, StrCompany_key, strMachine_id, False)
            dgvAll_running_orders.DataSource = ds.Tables(0)
            tabeTouch.SelectTab("tabpOverview_all_running_orders")
            ' Header texts come from the translation table. The columns are named by their
            ' database field names, so a missing field throws and the remaining headers are left
            ' unset.
            dgvAll_running_orders.Columns("work_order_no").HeaderText = tlFensavo.Tl(67)
            dgvAll_running_orders.Columns("op_number").HeaderText = tlFensavo.Tl(1666)
            dgvAll_running_orders.Columns("part_no").HeaderText = tlFensavo.Tl(107)
            dgvAll_running_orders.Columns("part_description").HeaderText = tlFensavo.Tl(394)
            dgvAll_running_orders.Columns("work_order_qty").HeaderText = tlFensavo.Tl(503)
            dgvAll_running_orders.Columns("scrap_op_qty").HeaderText = tlFensavo.Tl(1287)
            dgvAll_running_orders.Columns("card_good_qty").HeaderText = tlFensavo.Tl(581)
            dgvAll_running_orders.Columns("rem_op_qty").HeaderText = tlFensavo.Tl(83)
            ' Keeps exactly the eight columns named above visible and hides every other column the
            ' service returns. A new field therefore stays hidden until a Case is added for it.
            For Each Column As DataGridViewColumn In dgvAll_running_orders.Columns
                Select Case Column.Name
                    Case "work_order_no"
                        dgvAll_running_orders.Columns(Column.Name).Visible = True
                    Case "op_number"
                        dgvAll_running_orders.Columns(Column.Name).Visible = True
                    Case "part_no"
                        dgvAll_running_orders.Columns(Column.Name).Visible = True
                    Case "part_description"
                        dgvAll_running_orders.Columns(Column.Name).Visible = True
                    Case "work_order_qty"
                        dgvAll_running_orders.Columns(Column.Name).Visible = True
                    Case "scrap_op_qty"
                        dgvAll_running_orders.Columns(Column.Name).Visible = True
                    Case "card_good_qty"
                        dgvAll_running_orders.Columns(Column.Name).Visible = True
                    Case "rem_op_qty"
                        dgvAll_running_orders.Columns(Column.Name).Visible = True
                    Case Else
                        dgvAll_running_orders.Columns(Column.Name).Visible = False
                End Select
            Next
        Catch ex As Exception
            logg("Errors occurred in tsmiOverview_all_orders_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' One handler for the four navigation buttons, dispatched on the sender's control name. The up
    ''' and down cases move relative to the first selected row.
    ''' </summary>
    Private Sub btnOverview_all_running_orders_navigation(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOverview_all_running_orders_last.Click, btnOverview_all_running_orders_first.Click, btnOverview_all_running_orders_one_row_down.Click, btnOverview_all_running_orders_one_row_up.Click
        ' Moving up from row 0, down from the last row, or pressing any button with no selection
        ' or an empty grid throws. The empty Catch swallows it, so the selection simply stays
        ' where it was.
        Try
            Select Case sender.name.ToString
                Case "btnOverview_all_running_orders_first"
                    dgvAll_running_orders.Rows(0).Selected = True
                Case "btnOverview_all_running_orders_one_row_up"
                    dgvAll_running_orders.Rows(dgvAll_running_orders.SelectedRows(0).Index - 1).Selected = True
                Case "btnOverview_all_running_orders_one_row_down"
                    dgvAll_running_orders.Rows(dgvAll_running_orders.SelectedRows(0).Index + 1).Selected = True
                Case "btnOverview_all_running_orders_last"
                    dgvAll_running_orders.Rows(dgvAll_running_orders.Rows.Count - 1).Selected = True
            End Select
        Catch ex As Exception
        End Try
        Exit Sub
    End Sub

    ''' <summary>
    ''' Leaves the overview by calling show_tab with False.
    ''' </summary>
    Private Sub btnOverview_all_runnings_orders_cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOverview_all_runnings_orders_cancel.Click
        Try
            show_tab(False)
        Catch ex As Exception
            logg("Errors occurred in btnOverview_all_runnings_orders_cancel_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub dgvAll_running_orders_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvAll_running_orders.CellContentClick
    End Sub
    ''' <summary>
    ''' selected_running is 1-based: the grid row at index 2 gives 3. When the selection is empty,
    ''' SelectedRows(0) throws and the previous value is kept.
    ''' </summary>
    Private Sub dgvAll_running_orders_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvAll_running_orders.SelectionChanged
        Try
            selected_running = dgvAll_running_orders.SelectedRows(0).Index + 1
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Stops only the order in the selected row by setting the choose flag and the 1-based
    ''' position, then calling the running-orders stop handler directly.
    ''' </summary>
    Private Sub btnOverview_all_running_orders_stop_chosen_order_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOverview_all_running_orders_stop_chosen_order.Click
        Try
            bolChoose_running_orders = True
            ' Recomputed here rather than trusting SelectionChanged, so the position matches the
            ' row selected when the button was pressed.
            selected_running = dgvAll_running_orders.SelectedRows(0).Index + 1
            intChoose_running_orders = selected_running
            btnRunning_orders_stop_order_Click(Nothing, Nothing)
            ' Re-queries the service so the stopped order drops out of the list.
            tsmiOverview_all_orders.PerformClick()
        Catch ex As Exception
            logg("Errors occurred in btnOverview_all_running_orders_stop_chosen_order_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Delegates entirely to the running-orders stop-all handler, passing Nothing for both event
    ''' arguments.
    ''' </summary>
    Private Sub btnOverview_all_running_orders_stop_all_orders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOverview_all_running_orders_stop_all_orders.Click
        Try
            btnRunning_orders_stop_all_order_Click(Nothing, Nothing)
        Catch ex As Exception
            logg("Errors occurred in btnOverview_all_running_orders_stop_all_orders_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Opens the numeric input helper only while the start-by-parts tab is showing, and writes the
    ''' returned value back into the box.
    ''' </summary>
    Private Sub txtStart_order_by_parts_quantity_per_cycle_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtStart_order_by_parts_quantity_per_cycle.MouseDown
        If tabeTouch.SelectedTab.Name = "tabpStart_order_by_parts" Then
            txtStart_order_by_parts_quantity_per_cycle.Text = get_user_input_numerical(txtStart_order_by_parts_quantity_per_cycle, tlFensavo.Tl(5385))
        End If
    End Sub

    Private Sub txtStart_order_by_parts_quantity_per_cycle_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStart_order_by_parts_quantity_per_cycle.TextChanged
    End Sub
    ''' <summary>
    ''' Records which field has focus by its column name, "work_order_no".
    ''' </summary>
    Private Sub txtStart_order_by_parts_workorder_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStart_order_by_parts_workorder.GotFocus
        strFokus = "work_order_no"
    End Sub
    ''' <summary>
    ''' Opens the text input helper for the work order, again only while the start-by-parts tab is
    ''' selected.
    ''' </summary>
    Private Sub txtStart_order_by_parts_workorder_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtStart_order_by_parts_workorder.MouseDown
        If tabeTouch.SelectedTab.Name = "tabpStart_order_by_parts" Then
            txtStart_order_by_parts_workorder.Text = get_user_input_text(txtStart_order_by_parts_workorder, tlFensavo.Tl(2290))
        End If
    End Sub
    Private Sub txtStart_order_by_parts_workorder_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStart_order_by_parts_workorder.TextChanged
    End Sub
    Private Sub btnStart_order_by_part_keyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart_order_by_part_keyboard.Click
    End Sub
    ''' <summary>
    ''' Turning the timer off and on again restarts its interval. Any mouse press on the form
    ''' therefore postpones the automatic return to the main tab.
    ''' </summary>
    Private Sub frmetouch_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        Try
            back_to_main_tab.Enabled = False
            back_to_main_tab.Enabled = True
        Catch ex As Exception
            logg("Errors occurred in frmetouch_MouseDown, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub frmetouch_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Forwards every resize to listeners of eTouch_size_changed, passing the original sender.
        RaiseEvent eTouch_size_changed(sender)
    End Sub
    Private Sub picTop_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles picTop.SizeChanged
        ' Keeps the top picture as wide as the form. Setting the same width again does not raise
        ' SizeChanged, so the handler does not keep re-firing.
        picTop.Width = Me.Width()
    End Sub
    ''' <summary>
    ''' Toggles the "selected" flag of one row, ds_index, of dsStop_reason. The flag changes only
    ''' when machine_id matches either the row's machine_id or its object_description and the stop
    ''' reason matches. For example, a row with "1" becomes "0", while a row with DBNull or "" is
    ''' first set to "0" and so ends as "1".
    ''' </summary>
    Private Sub mark_unmark_stopreason(ByVal machine_id As String, ByVal stop_reason As String, ByVal ds_index As Integer)
        Try
            ' An invalid dataset leaves every flag untouched.
            If Not ds_is_valid(dsStop_reason) Then
                Exit Sub
            End If
            With dsStop_reason.Tables(0).Rows(ds_index)
                If (.Item("machine_id") = machine_id Or .Item("object_description") = machine_id) And .Item("stop_reason") = stop_reason Then
                    If IsDBNull(.Item("selected")) Or .Item("selected") = "" Then
                        .Item("selected") = "0"
                    End If
                    If .Item("selected") = "0" Then
                        .Item("selected") = "1"
                    Else
                        .Item("selected") = "0"
                    End If
                End If
            End With
        Catch ex As Exception
            logg("Errors occurred in mark_unmark_stopreason, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Exit Sub
    End Sub

    ''' <summary>
    ''' Counts rows whose "selected" equals "1". For example, flags "1", "0", "1" give 2. An invalid
    ''' dataset returns 0, and an exception during the scan is logged and ends the count at the rows
    ''' already seen.
    ''' </summary>
    Private Function stop_selected(ByVal ds As DataSet) As Integer
        Dim intSelected As Integer = 0
        Try
            If Not ds_is_valid(ds) Then
                Exit Function
            End If
            For Each dr As DataRow In ds.Tables(0).Rows
                If dr.Item("selected") = "1" Then
                    intSelected += 1
                End If
            Next
        Catch ex As Exception
            logg("DS in stop_selected is nothing. Return 0. Message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return intSelected
    End Function
    ''' <summary>
    ''' Routes a double-click on any panel or label of the fourteen history rows to
    ''' lblStop_reason_hst_click with the original sender. A double-click therefore acts as that
    ''' click handler for the same row.
    ''' </summary>
    Private Sub lblStop_reason_hst_stop_reason1_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnlStop_reason9.DoubleClick, lblStop_reason_hst_stop_reason9.DoubleClick, lblStop_reason_hst_time9.DoubleClick, lblStop_reason_hst_stopp9.DoubleClick, lblStop_reason_hst_start9.DoubleClick, pnlStop_reason8.DoubleClick, lblStop_reason_hst_stop_reason8.DoubleClick, lblStop_reason_hst_time8.DoubleClick, lblStop_reason_hst_stopp8.DoubleClick, lblStop_reason_hst_start8.DoubleClick, pnlStop_reason7.DoubleClick, lblStop_reason_hst_stop_reason7.DoubleClick, lblStop_reason_hst_time7.DoubleClick, lblStop_reason_hst_stopp7.DoubleClick, lblStop_reason_hst_start7.DoubleClick, pnlStop_reason6.DoubleClick, lblStop_reason_hst_stop_reason6.DoubleClick, lblStop_reason_hst_time6.DoubleClick, lblStop_reason_hst_stopp6.DoubleClick, lblStop_reason_hst_start6.DoubleClick, pnlStop_reason5.DoubleClick, lblStop_reason_hst_stop_reason5.DoubleClick, lblStop_reason_hst_time5.DoubleClick, lblStop_reason_hst_stopp5.DoubleClick, lblStop_reason_hst_start5.DoubleClick, pnlStop_reason4.DoubleClick, lblStop_reason_hst_stop_reason4.DoubleClick, lblStop_reason_hst_time4.DoubleClick, lblStop_reason_hst_stopp4.DoubleClick, lblStop_reason_hst_start4.DoubleClick, pnlStop_reason3.DoubleClick, lblStop_reason_hst_stop_reason3.DoubleClick, lblStop_reason_hst_time3.DoubleClick, lblStop_reason_hst_stopp3.DoubleClick, lblStop_reason_hst_start3.DoubleClick, pnlStop_reason2.DoubleClick, lblStop_reason_hst_stop_reason2.DoubleClick, lblStop_reason_hst_time2.DoubleClick, lblStop_reason_hst_stopp2.DoubleClick, lblStop_reason_hst_start2.DoubleClick, pnlStop_reason1.DoubleClick, lblStop_reason_hst_stop_reason1.DoubleClick, lblStop_reason_hst_time1.DoubleClick, lblStop_reason_hst_stopp1.DoubleClick, lblStop_reason_hst_start1.DoubleClick, pnlStop_reason10.DoubleClick, lblStop_reason_hst_stop_reason10.DoubleClick, lblStop_reason_hst_time10.DoubleClick, lblStop_reason_hst_stopp10.DoubleClick, lblStop_reason_hst_start10.DoubleClick, pnlStop_reason12.DoubleClick, pnlStop_reason13.DoubleClick, lblStop_reason_hst_stop_reason13.DoubleClick, lblStop_reason_hst_time13.DoubleClick, lblStop_reason_hst_stopp13.DoubleClick, lblStop_reason_hst_start13.DoubleClick, lblStop_reason_hst_stop_reason12.DoubleClick, lblStop_reason_hst_time12.DoubleClick, lblStop_reason_hst_stopp12.DoubleClick, lblStop_reason_hst_start12.DoubleClick, pnlStop_reason11.DoubleClick, lblStop_reason_hst_stop_reason11.DoubleClick, lblStop_reason_hst_time11.DoubleClick, lblStop_reason_hst_stopp11.DoubleClick, lblStop_reason_hst_start11.DoubleClick, pnlStop_reason14.DoubleClick, lblStop_reason_hst_stop_reason14.DoubleClick, lblStop_reason_hst_time14.DoubleClick, lblStop_reason_hst_stopp14.DoubleClick, lblStop_reason_hst_start14.DoubleClick, lblStop_reason_hst_machine2.DoubleClick, lblStop_reason_hst_machine1.DoubleClick, lblStop_reason_hst_machine14.DoubleClick, lblStop_reason_hst_machine13.DoubleClick, lblStop_reason_hst_machine12.DoubleClick, lblStop_reason_hst_machine11.DoubleClick, lblStop_reason_hst_machine10.DoubleClick, lblStop_reason_hst_machine9.DoubleClick, lblStop_reason_hst_machine8.DoubleClick, lblStop_reason_hst_machine7.DoubleClick, lblStop_reason_hst_machine6.DoubleClick, lblStop_reason_hst_machine5.DoubleClick, lblStop_reason_hst_machine4.DoubleClick, lblStop_reason_hst_machine3.DoubleClick
        Try
            lblStop_reason_hst_click(sender, e)
        Catch ex As Exception
            logg("Errors occurred in pnlStop_reason1_DoubleClick, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub pnlStop_reason1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlStop_reason1.Paint
    End Sub
    Private Sub pnlStop_reason2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlStop_reason2.Paint
    End Sub
    ''' <summary>
    ''' Starts editing the note of the first selected history row. Before that it refuses when
    ''' nothing is selected, or when an uncoded stop is among the selected rows.
    ''' </summary>
    Private Sub btnStop_reason_edit_text_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop_reason_edit_text.Click
        Try
            bolUpdate_stop_reason_in_ds = False
            ' Paused while the note is edited. The Finally block turns it back on on every exit,
            ' including the early Exit Sub returns.
            back_to_main_tab.Enabled = False
            dsStop_reason_text = dsStop_reason
            ' Only the first selected row is used, even if several rows are flagged "1".
            intSelected_stop_reason_history = get_first_selected_stop_reason_in_ds(dsStop_reason)
            If intSelected_stop_reason_history = -1 Then
                MsgBox(tlFensavo.Tl(2328), MsgBoxStyle.Information, StrApp) 'No stop reason selected
                Exit Sub
            End If
            '***  Check if the uncoded stop is checked.                 ***
            '*** Then it is not possible to add a note for the stop.    ***
            If is_uncoded_stop_selected(dsStop_reason) Then
                MsgBox(tlFensavo.Tl(2469), MsgBoxStyle.Exclamation, "Fensavo - eTouch") 'Cannot add comment to uncoded stop.
                Exit Sub
            End If
            ' The history arrays are read at the same index as the dataset row returned above.
            strMachine_stop_note_selected = stop_reason_hst_machine(intSelected_stop_reason_history)
            strLast_selected_stop_stop_code = stop_reason_stop(intSelected_stop_reason_history)
            strLast_selected_stop_reason = stop_reason_stop_code(intSelected_stop_reason_history)
            ' Both flags are set before change_stop_note is called, which is the order this path
            ' establishes.
            bolStop_send = True
            bolStop_text_no = True
            change_stop_note(intSelected_stop_reason_history)
        Catch ex As Exception
            logg("Errors occurred in btnStop_reason_edit_text_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            back_to_main_tab.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when any row has stop_reason "-" and selected "1". Missing columns return
    ''' False. Any exception, for example a DBNull value in either column, returns True, which makes
    ''' the note edit refuse.
    ''' </summary>
    Private Function is_uncoded_stop_selected(ByRef ds As DataSet) As Boolean
        Dim bolUncoded_stop_selected As Boolean = False
        Try
            If Not (ds.Tables(0).Columns.Contains("stop_reason") And ds.Tables(0).Columns.Contains("selected")) Then
                is_uncoded_stop_selected = False
                Exit Function
            End If
            For Each dr As DataRow In ds.Tables(0).Rows
                If dr.Item("stop_reason") = "-" And dr.Item("selected") = "1" Then
                    bolUncoded_stop_selected = True
                    Exit For
                End If
            Next
        Catch ex As Exception
            bolUncoded_stop_selected = True
        End Try
        Return bolUncoded_stop_selected
    End Function
    ''' <summary>
    ''' Returns the zero-based index of the first row whose "selected" is "1", or -1 if the dataset
    ''' is invalid, the table is empty or no row is selected. For example, rows with "0", "1", "1"
    ''' return 1. An error during the scan returns -1.
    ''' </summary>
    Private Function get_first_selected_stop_reason_in_ds(ByVal ds As DataSet) As Integer
        Dim intStop_reason As Integer
        intStop_reason = 0
        Try
            If Not ds_is_valid(ds) Then
                get_first_selected_stop_reason_in_ds = -1
                Exit Function
            End If
            For Each dr As DataRow In ds.Tables(0).Rows
                ' AndAlso skips the string comparison for DBNull, so an unset flag counts as not
                ' selected instead of throwing.
                If Not IsDBNull(dr.Item("selected")) AndAlso dr.Item("selected") = "1" Then
                    Return intStop_reason
                End If
                intStop_reason += 1
            Next
            ' When the loop finds nothing, the counter equals the row count, so -1 is returned
            ' here. An empty table gives 0 = 0 and also returns -1.
            If ds.Tables(0).Rows.Count = intStop_reason Then
                Return -1
            End If
        Catch ex As Exception
            logg("Errors occurred in get_first_selected_stop_reason_in_ds, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Return -1
        End Try
        Return intStop_reason
    End Function
    ''' <summary>
    ''' Edits the stop code of the first selected history row. The flag is set before the Try, so it
    ''' stays True even if the lookup fails.
    ''' </summary>
    Private Sub btnStop_reason_edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop_reason_edit.Click
        bolUpdate_stop_reason_in_ds = True
        Try
            back_to_main_tab.Enabled = False
            intSelected_stop_reason_history = get_first_selected_stop_reason_in_ds(dsStop_reason)
            If intSelected_stop_reason_history = -1 Then
                MsgBox(tlFensavo.Tl(2328), MsgBoxStyle.Information, StrApp) 'No stop reason selected
                ' When nothing is selected and the SF270 flag is set, the flag is cleared and the
                ' return-to-main-tab tick is run at once instead of waiting for the timer.
                If bolSF270_back_to_main_tab Then
                    bolSF270_back_to_main_tab = False
                    back_to_main_tab_Tick(Nothing, Nothing)
                End If
                Exit Sub
            End If
            ' The row's "stop" value is passed as a string together with its index. A DBNull there
            ' makes CStr throw, and the error is logged.
            change_stop_reason(CStr(dsStop_reason.Tables(0).Rows(intSelected_stop_reason_history).Item("stop")), intSelected_stop_reason_history)
            Exit Sub
        Catch ex As Exception
            logg("Errors occurred in btnStop_reason_edit_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            back_to_main_tab.Enabled = True
        End Try
    End Sub
    Private Sub lblStop_reason_hst_machine1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblStop_reason_hst_machine1.DoubleClick
    End Sub
    ''' <summary>
    ''' Opens the SF88 dashboard.
    ''' </summary>
    Private Sub pbSF88_show_dashboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbSF88_show_dashboard.Click
        show_SF88_dashboard()
    End Sub
    ''' <summary>
    ''' After the dashboard is hidden, planned orders are read again before the screen is refilled.
    ''' fill_planned_order_screen runs after the read so that it draws the newly read data.
    ''' </summary>
    Private Sub pbDashboard_hide_me_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbDashboard_hide_me.Click
        Try
            hide_sf88_dashboard()
            read_planned_orders(True, False)
            fill_planned_order_screen()
        Catch ex As Exception
            logg("Errors occurre trying to hide SF88 dashboard and read_planned_orders, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Stores the SF89 choice. On an exception the choice is reset to an empty string.
    ''' </summary>
    Public Sub set_SF89_counter(ByVal strValue As String)
        Try
            strSF89_choice = strValue
        Catch ex As Exception
            logg("Errors occurred in set_SF89_counter, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            strSF89_choice = ""
        End Try
    End Sub


    ''' <summary>
    ''' On each tick both order-time labels are reset to "---" before the web service is asked to
    ''' recalculate the finished date for this machine. A False return is logged but not shown to
    ''' the user.
    ''' </summary>
    Private Sub tmrSF93_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSF93.Tick
        Try
            lbl_rem_time_order.Text = "---"
            lbl_calc_order_ready.Text = "---"
            If Not objws.fensavo_update_finished_date_single_machine(StrCompany_id, StrCompany_key, strMachine_id) Then
                logg("Failed updating finished-time for machine " & strMachine_id, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If
        Catch ex As Exception
            logg("Errors occurred in tmrSF93_Tick, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Lets the operator trigger, by click or double-click, the same finished-date refresh that the
    ''' SF93 timer performs.
    ''' </summary>
    Private Sub lbl_rem_time_order_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_rem_time_order.Click, lbl_rem_time_order.DoubleClick
        Try
            lbl_rem_time_order.Text = "---"
            lbl_calc_order_ready.Text = "---"
            If Not objws.fensavo_update_finished_date_single_machine(StrCompany_id, StrCompany_key, strMachine_id) Then
                logg("Failed updating finished-time for machine " & strMachine_id, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If
        Catch ex As Exception
            logg("Errors occurred in lbl_rem_time_order_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Opens the internal-activities chooser for this machine as a modal dialog. When BolProxy is
    ''' set, objws is replaced by a proxy service before the dialog opens.
    ''' </summary>
    Private Sub tsbtnInternal_activities_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnInternal_activities.Click
        Dim machines As New DataSet
        If BolProxy Then
            objws = webservicelocal_proxy()
        End If
        Try
            Dim formInternal = New frmInternal_activities_chooser("etouch", strMachine_id, -1)
            Dim strMachine As String = strMachine_id
            ' Authentication is skipped only when special function 128 is exactly "active".
            If special_function128_status = "active" Then
                formInternal.Ignore_authentication = True
            End If
            formInternal.Show_others = True
            ' After the assignment below, the others-on-machine button is True exactly when
            ' special function 155 is "active", whatever this If has set.
            If special_function155_status = "active" Then
                formInternal.Others_on_machine_button = True
            End If
            formInternal.Others_on_machine_button = (special_function155_status = "active")
            formInternal.Machine_Name = strMachine_id
            ' The grid layout file lies under user_files in the current directory and is keyed by
            ' company and machine. For company "C1" and machine "M7" it is
            ' user_files/C1_M7_internal_activity_etouch_grid.xml.
            usFensavo.Overview_xml_filename = IO.Directory.GetCurrentDirectory() & IO.Path.DirectorySeparatorChar & "user_files" & IO.Path.DirectorySeparatorChar & StrCompany_id & "_" & strMachine_id & "_internal_activity_etouch_grid.xml"
            ' ShowDialog blocks until the chooser closes, and only then is the form disposed.
            formInternal.ShowDialog()
            formInternal.Dispose()
        Catch ex As Exception
            logg("errors occurred in other_menu_internal_activities_quality_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Lets the operator pick a slide from a grid on the keyboard form, then shows that slide in a
    ''' modal display window.
    ''' </summary>
    Private Sub tsbtnSlidedisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnSlidedisplay.Click
        Dim form_scrollkeyboard As New frmKeyboard
        Dim ds_slide As New DataSet
        Dim al_actual_name As New ArrayList 'Actual column name, to return
        Dim al_header_name As New ArrayList 'Header column name
        Dim str_input_slide As String
        Try
            ' Both lists name the same two columns. The header list labels the grid, and the
            ' actual-name list gives the columns whose values are returned.
            al_header_name.Add("slide_id")
            al_header_name.Add("slide_description")
            al_actual_name.Add("slide_id")
            al_actual_name.Add("slide_description")
            ds_slide = objwsAdmin.fensavo_get_mixed_slides(StrCompany_id, StrCompany_key)
            form_scrollkeyboard.show_input_form(str_input_slide, "tabpInput_choose_by_grid", tlFensavo, Nothing, Nothing, 200, tlFensavo.Tl(172) & " " & tlFensavo.Tl(373), tlFensavo.Tl(172) & " " & tlFensavo.Tl(373), 0, 0, ds_slide, "", al_header_name, al_actual_name, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)
            ' An empty result means nothing was picked, and no slide window is opened.
            If str_input_slide <> "" Then
                Dim formSlide_display As New frmSlide_display
                ' The first part produced by divide on ":" goes through CInt, so a non-numeric
                ' first part throws and is logged. The second part becomes the header after " - ".
                formSlide_display.slide_id = CInt(divide(str_input_slide, ":")(0))
                formSlide_display.Header = " - " & divide(str_input_slide, ":")(1)
                formSlide_display.app_starting_me = "eTouch"
                formSlide_display.config_available = False
                formSlide_display.eTouch_machine_id = strMachine_id
                formSlide_display.user = strMachine_id
                formSlide_display.ShowDialog()
                formSlide_display.Dispose()
            End If
            Exit Sub
        Catch ex As Exception
            logg("Errors occurred in tsbtnSlidedisplay_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' The keyboard form is disposed on every path, including the Exit Sub and an
            ' exception.
            form_scrollkeyboard.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the slide only while the info page is shown and bolUpdate_smart_slide is set.
    ''' </summary>
    Private Sub tmrSmart_slide_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSmart_slide.Tick
        Try
            If tabeTouch.SelectedTab.Name = "tabpInfo_page" Then
                If bolUpdate_smart_slide Then
                    ' The timer is stopped while show_slide runs, so a slow refresh cannot be
                    ' overlapped by the next tick. The inner Finally restarts it even when
                    ' show_slide throws, and that error is then logged by the outer Catch.
                    tmrSmart_slide.Enabled = False
                    Try
                        show_slide()
                    Finally
                        tmrSmart_slide.Enabled = True
                    End Try
                End If
            End If

        Catch ex As Exception
            logg("Errors occurred in tmrSmart_slide, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
End Class
