' Handles row clicks and cell drawing for the overview grid, and hands the focused row to callers.
' A row click stores the row handle and classifies the row through row_is_activity_list, raising a
' matching event. It then raises a further event chosen by the focused column's field name. Double
' clicks on machine note or planned man quantity cells open a modal dialog and write its result
' back into the focused row. The getter functions turn the focused row into a DataRow, Transaction
' or Order, load_column_names fills the shared column-name fields from intOverview_info, and the
' CustomDrawCell handler sends each cell to painters by field name.
Imports System.Runtime.Remoting.Messaging
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports Microsoft.VisualBasic.PowerPacks
Partial Public Class ucOverviewTable
    Inherits System.Windows.Forms.UserControl

#Region "Variable declarations"

    ''many of these columns could change upon tab change -> load a variable for each column so they are always used correctly
    ''UC tat
#End Region


    ''' <summary>
    ''' RowClicked is raised synchronously before last_row_selected and intSelected_row are updated,
    ''' so its handlers still see the previous row handle. The column checks below are separate If
    ''' blocks outside the Try, so a column event is raised even when activity classification fails.
    ''' </summary>
    Public Sub gvGrid_view_Row_Click(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles gvGrid_view.RowClick
        RaiseEvent RowClicked(sender, e)
        Me.last_row_selected = e.RowHandle
        intSelected_row = e.RowHandle
        Dim selected_row As DataRowView
        Try
            selected_row = CType(gvGrid_view.GetRow(e.RowHandle), DataRowView)
            ' The row is classified through the DataRow at intSelected_row; any result other than
            ' the four cases below raises no activity event.
            Dim selected_activity As String = row_is_activity_list(gvGrid_view.GetDataRow(intSelected_row))
            Select Case selected_activity
                Case "order_finish"
                    RaiseEvent ActivityList_OrderFinished(sender, e)
                Case "uncoded_stops"
                    RaiseEvent ActivityList_UncodedStops(sender, e)
                Case "internal_activity"
                    RaiseEvent ActivityList_InternalActivitySelected(sender, e)
                Case "machine_stopped"
                    RaiseEvent ActivityList_MachineStopped(sender, e)
            End Select
        Catch ex As Exception
            ' A failure in classification is logged and swallowed, so the column-specific events
            ' below still run.
            logg("Errors occurred in ucOverview, gvGrid_view_row_click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ''open particular screen if column clicked is one of these
        If gvGrid_view.FocusedColumn.FieldName.Equals("SF145_sign") Then
            RaiseEvent SF145_employee_sign_clicked(sender, e)
        End If

        If gvGrid_view.FocusedColumn.FieldName.Equals("unbound_s") Then
            RaiseEvent StatusClicked(sender, e)
        End If
        If gvGrid_view.FocusedColumn.FieldName.Equals("unbound_delete") Then
            ' The remove event is raised only while the delete column is visible, so focus on a
            ' hidden delete column does nothing.
            If gvGrid_view.FocusedColumn.Visible Then
                RaiseEvent RemoveRowClicked(sender, e)
            End If
        End If
        If gvGrid_view.FocusedColumn.FieldName.Equals("unbound_mp") Then
            RaiseEvent PriorityClicked(sender, e)
        End If
        If gvGrid_view.FocusedColumn.FieldName.Equals("SF132_quantity") Then
            RaiseEvent SF132QuantityClicked(sender, e)
        End If
        If gvGrid_view.FocusedColumn.FieldName.Equals("SF149_quantity") Then
            RaiseEvent SF149QuantityClicked(sender, e)
        End If
        If gvGrid_view.FocusedColumn.FieldName.Equals("SF166_quantity") Then
            RaiseEvent SF166QuantityClicked(sender, e)
        End If

        If gvGrid_view.FocusedColumn.FieldName.Equals("SF132_text") Then
            RaiseEvent SF132TextClicked(sender, e)
        End If
        ''slot samen machine
        If gvGrid_view.FocusedColumn.FieldName.Equals("avrs1") Then
            RaiseEvent avrs1Clicked(sender, e)
        End If
        If gvGrid_view.FocusedColumn.FieldName.Equals("avrs2") Then
            RaiseEvent avrs2Clicked(sender, e)
        End If
        If gvGrid_view.FocusedColumn.FieldName.Equals("avrs3") Then
            RaiseEvent avrs3Clicked(sender, e)
        End If
        If gvGrid_view.FocusedColumn.FieldName.Equals("avrs4") Then
            RaiseEvent avrs4Clicked(sender, e)
        End If
        If gvGrid_view.FocusedColumn.FieldName.Equals("fs") Then 'for now we only propagate this value but do not act on it
            RaiseEvent fsClicked(sender, e)
        End If
        If gvGrid_view.FocusedColumn.FieldName.Equals("ds") Then
            RaiseEvent dsClicked(sender, e)
        End If
        '' 'edit machien note
        If CType(e, System.Windows.Forms.MouseEventArgs).Clicks > 1 Then ''Right click is a double click :)
            ' This branch runs only when the click count is above one, so the note and quantity
            ' editors open on a double click and not on a single click.
            Dim current_machine_note As Integer
            ' The note number matches the column's digit and is passed to open_machine_note, which
            ' builds the column names from it.
            If gvGrid_view.FocusedColumn.FieldName.Equals("machine_note1") Then
                current_machine_note = 1
                open_machine_note(current_machine_note)

            End If
            If gvGrid_view.FocusedColumn.FieldName.Equals("machine_note2") Then
                current_machine_note = 2
                open_machine_note(current_machine_note)
            End If
            If gvGrid_view.FocusedColumn.FieldName.Equals("machine_note3") Then
                current_machine_note = 3
                open_machine_note(current_machine_note)
            End If
            If gvGrid_view.FocusedColumn.FieldName.Equals("machine_note4") Then
                current_machine_note = 4
                open_machine_note(current_machine_note)
            End If
            If gvGrid_view.FocusedColumn.FieldName.Equals("machine_note5") Then
                current_machine_note = 5
                open_machine_note(current_machine_note)
            End If
            ' The planned man quantity editor sits in the same double-click branch but needs no
            ' number, because it reads one fixed column.
            If gvGrid_view.FocusedColumn.FieldName.Equals("planned_man_qty") Then
                open_planned_man_qty()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Column names are built from the note number, e.g. 3 gives "machine_note3" for the text and
    ''' "machine_note3_reset" for the reset period. The text read from the dialog's machine_note is
    ''' written to the focused row with no check of how the dialog closed, unlike
    ''' open_planned_man_qty, which checks res.
    ''' </summary>
    Private Sub open_machine_note(machine_note As Integer)
        Dim strNote As String = ""
        Dim machine_id As String = ""
        Try

            Dim tmp_transaction As DataRow = get_selected_row()
            ' If get_selected_row returns Nothing, reading .Table throws, the error is logged
            ' below and no dialog opens. A missing machine_id column gives "".
            machine_id = If(tmp_transaction.Table.Columns.Contains("machine_id"), tmp_transaction("machine_id"), "")
            Dim current_machine_note As Integer = machine_note
            strNote = If(tmp_transaction.Table.Columns.Contains("machine_note" & current_machine_note.ToString), If(IsDBNull(tmp_transaction("machine_note" & current_machine_note.ToString)), "", tmp_transaction("machine_note" & current_machine_note.ToString)), "")
            Dim note_reset_period As String = If(tmp_transaction.Table.Columns.Contains("machine_note" & current_machine_note.ToString & "_reset"), If(IsDBNull(tmp_transaction("machine_note" & current_machine_note.ToString & "_reset")), "", tmp_transaction("machine_note" & current_machine_note.ToString & "_reset")), "")
            ' An empty reset period, from a missing column or DBNull, becomes "5". A non-numeric
            ' value makes CInt throw before the dialog is shown.
            note_reset_period = IIf(note_reset_period = "", "5", note_reset_period)
            Dim machine_note_window As New frmMachine_note(machine_id, current_machine_note, strNote, CInt(note_reset_period))
            machine_note_window.ShowDialog(Me)
            Dim strMachine_note_text As String = machine_note_window.machine_note
            ' The row is read after the dialog closes, using FocusedRowHandle, while the note was
            ' loaded through get_selected_row, which can fall back to the first selected row.
            Dim current_row As Integer = gvGrid_view.FocusedRowHandle
            Dim y As Integer = machine_note
            ' Only note numbers 1 to 5 map to a column, so any other number writes nothing.
            Select Case y

                Case 1
                    gvGrid_view.SetRowCellValue(current_row, "machine_note1", strMachine_note_text)
                Case 2
                    gvGrid_view.SetRowCellValue(current_row, "machine_note2", strMachine_note_text)
                Case 3
                    gvGrid_view.SetRowCellValue(current_row, "machine_note3", strMachine_note_text)
                Case 4
                    gvGrid_view.SetRowCellValue(current_row, "machine_note4", strMachine_note_text)
                Case 5
                    gvGrid_view.SetRowCellValue(current_row, "machine_note5", strMachine_note_text)
            End Select

        Catch ex As Exception
            logg("Errors occurred in bmBarManager_ItemClick, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' A missing or DBNull planned_man_qty is passed to the dialog as 0. The new value is written
    ''' to the focused row only when the dialog's res is "ok".
    ''' </summary>
    Private Sub open_planned_man_qty()
        Dim intPlanned_man_qty As Integer = 0
        Dim strMachine_id As String = ""
        Try
            Dim tmp_transaction As DataRow = get_selected_row()
            strMachine_id = If(tmp_transaction.Table.Columns.Contains("machine_id"), tmp_transaction("machine_id"), "")
            intPlanned_man_qty = If(tmp_transaction.Table.Columns.Contains("planned_man_qty"), If(IsDBNull(tmp_transaction("planned_man_qty")), 0, tmp_transaction("planned_man_qty")), 0)
            Dim update_man_qty As New frmUpdate_planned_man_qty(strMachine_id, intPlanned_man_qty)
            update_man_qty.ShowDialog(Me)
            Dim new_man_qty As Integer = update_man_qty.planned_man_qty
            Dim strRes As String = update_man_qty.res
            Dim current_row As Integer = gvGrid_view.FocusedRowHandle
            If strRes = "ok" Then
                gvGrid_view.SetRowCellValue(current_row, "planned_man_qty", new_man_qty)
            End If
        Catch ex As Exception
            logg("Errors occurred in bmBarManager_ItemClick, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' The Catch returns nothing, so a failure gives the Integer default of 0.
    ''' </summary>
    Public Function get_selected_row_count() As Integer
        Try
            Return gvGrid_view.SelectedRowsCount
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' On failure this also returns the Integer default of 0.
    ''' </summary>
    Public Function get_focused_row_handler() As Integer
        Try
            Return gvGrid_view.FocusedRowHandle
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Starts from a new Transaction and fills it only when a focused data row exists, so with no
    ''' focus the caller gets default properties. Columns read through get_safe_value yield "" when
    ''' missing.
    ''' </summary>
    Public Function get_selected_transaction() As Transaction
        get_selected_transaction = New Transaction
        Try

            Dim drSelected_row As DataRow = gvGrid_view.GetFocusedDataRow
            If Not drSelected_row Is Nothing Then
                get_selected_transaction.Machine_id = get_safe_value(drSelected_row, "machine_id")
                get_selected_transaction.Machine_description = get_safe_value(drSelected_row, "object_description")
                get_selected_transaction.Department = get_safe_value(drSelected_row, "department")
                get_selected_transaction.Department_description = get_safe_value(drSelected_row, "department_description")
                get_selected_transaction.Erp_connection_type = get_safe_value(drSelected_row, "erp_connection_type")
                get_selected_transaction.Erp_resource = get_safe_value(drSelected_row, "erp_resource")
                get_selected_transaction.Part_no = get_safe_value(drSelected_row, "part_no")

                ' get_safe_value returns "" for a missing or DBNull limit, which is read as 0.
                get_selected_transaction.Green_limit = CInt(If(get_safe_value(drSelected_row, "bar_green_limit") = "", "0", get_safe_value(drSelected_row, "bar_green_limit")))
                ' A limit of "80" becomes 80. A non-numeric string makes CInt throw into the outer
                ' Catch, which leaves every property assigned after that point at its default.
                get_selected_transaction.Yellow_limit = CInt(If(get_safe_value(drSelected_row, "bar_yellow_limit") = "", "0", get_safe_value(drSelected_row, "bar_yellow_limit")))

                get_selected_transaction.Machine_priority = get_safe_value(drSelected_row, "machine_priority")
                ' manual_machine is read directly in its own Try, so a missing column, DBNull or
                ' non-boolean value sets False without stopping the assignments that follow.
                Try
                    get_selected_transaction.Manual_machine = CBool(drSelected_row("manual_machine"))
                Catch ex As Exception
                    get_selected_transaction.Manual_machine = False
                End Try

                get_selected_transaction.Stop_reason_category = get_safe_value(drSelected_row, "stop_reason_category")
                get_selected_transaction.Part_type_id = get_safe_value(drSelected_row, "part_type_id")

            End If
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' The focused row comes first; without one, the first entry of GetSelectedRows is used. With
    ''' no selection, indexing the empty array throws, the Catch swallows it and the function
    ''' returns Nothing. open_machine_note and open_planned_man_qty depend on that Nothing.
    ''' </summary>
    Public Function get_selected_row() As DataRow
        Try
            Dim drSelected_row As DataRow = gvGrid_view.GetFocusedDataRow
            If IsNothing(drSelected_row) Then
                drSelected_row = gvGrid_view.GetDataRow(gvGrid_view.GetSelectedRows(0)) ''try this inisetad of the one above -> if no row is focused use first selected
            End If
            Return drSelected_row

        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Reads from gcGrid_control.DefaultView rather than gvGrid_view. If that view is not a
    ''' GridView, TryCast yields Nothing, the call throws and Nothing is returned.
    ''' </summary>
    Public Function get_selected_row_default_view() As DataRow
        Try
            Dim drSelected_row As DataRow = TryCast(gcGrid_control.DefaultView, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedDataRow
            Return drSelected_row
        Catch ex As Exception
        End Try
    End Function
    Public Function get_edited_rows() As DataSet
        get_edited_rows = New DataSet
        Try
            For i = 0 To gcGrid_control.MainView.RowCount - 1
                If gcGrid_control.MainView.GetRow(i)("edited") = 1 Then

                End If


            Next
        Catch ex As Exception

        End Try
    End Function
    ''dedicated function for order_control
    Public Function get_selected_order() As Order
        ' If get_order throws, the assignment never happens and the new empty Order is returned.
        get_selected_order = New Order
        Try

            Dim drSelected_row As DataRow = gvGrid_view.GetFocusedDataRow
            If Not drSelected_row Is Nothing Then
                get_selected_order = get_order(drSelected_row)
            End If
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' The cell is converted to String on return. A missing column throws ArgumentException and a
    ''' DBNull value cannot convert to String, and the Catch turns both into "".
    ''' </summary>
    Private Function get_safe_value(ByVal drSelected_row As DataRow, strCol_name As String) As String
        Try

            Return drSelected_row(strCol_name)
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Sets the str* fields to column names for the chosen period: 1 for today, 2 for shift, 3 for
    ''' the 24h runtime and 4 for calendar. Any other value leaves the fields unchanged. In the
    ''' shift case the order-level run time and cycles point at the same columns as the
    ''' machine-level ones, and strC2 keeps "today_c2".
    ''' </summary>
    Private Sub load_column_names()
        Try
            Select Case intOverview_info
                Case 1 ''today
                    strRun_time = "sumofrun_time"
                    strCycle = "sumofcycles"
                    strCycle_order = "today_order_cycles"
                    strRun_time_order = "today_order_run_time"
                    strQuality = "q_today"
                    strEE = "ee_today"
                    strC2 = "today_c2"
                    strP_today = "p_today"
                    strStop_time = "sumofstop_time"
                Case 2 ''shift
                    strRun_time = "current_shift_runtime"
                    strRun_time_order = "current_shift_runtime"
                    strCycle_order = "current_shift_cycles"

                    strCycle = "current_shift_cycles"
                    strQuality = "q_shift"
                    strEE = "ee_shift"
                    strC2 = "today_c2"
                    strP_today = "p_shift"
                    strStop_time = "current_shift_calendar_stop_time"
                Case 3 ''runtime
                    strRun_time = "runtime_24h"
                    strCycle = "cycles_24h"
                    strCycle_order = "cycles_24h"
                    strRun_time_order = "runtime_24h"
                    strQuality = "q_24h"
                    strEE = "ee_24h"
                    strC2 = "c2_24h"
                    strP_today = "p_24h"
                    strStop_time = "stoptime_24h_calendar"
                Case 4 ''calender

                    strRun_time = "sumofrun_time"
                    strCycle = "sumofcycles"
                    strCycle_order = "today_order_cycles"
                    strRun_time_order = "today_order_run_time"
                    strQuality = "q_today_calendar"
                    strEE = "ee_today_calendar"
                    strC2 = "today_c2"
                    strP_today = "p_today_calendar"
                    strStop_time = "today_calendar_stoptime"
            End Select
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each check is a separate If, so one field can reach several painters. For example,
    ''' "T_percent" runs paint_T_percent and then paint_T_A_K_limit_color. Exceptions are swallowed
    ''' so that a failing painter does not break grid drawing.
    ''' </summary>
    Private Sub draw_status_indicators_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles gvGrid_view.CustomDrawCell
        Try

            Dim currentView As GridView = CType(sender, GridView)

            Dim bounds As Rectangle


            bounds = e.Bounds

            If e.Column.FieldName = "T_percent" Then
                paint_T_percent(currentView, e)
            End If
            If e.Column.FieldName = "A_percent" Then
                paint_A_percent(currentView, e)
            End If
            If e.Column.FieldName = "K_percent" Then
                paint_K_percent(currentView, e)
            End If
            If e.Column.FieldName = "unbound_s" Then
                paint_status(currentView, e)
            End If
            If e.Column.FieldName = "unbound_TAK_percent" Then
                paint_TAK_percent(currentView, e)
            End If
            ' Any field whose name ends in "#" is painted by paint_color_field, which receives the
            ' field name.
            If e.Column.FieldName.EndsWith("#") Then
                paint_color_field(currentView, e, e.Column.FieldName)
            End If
            If e.Column.FieldName = "translated_transaction_type" Then
                paint_translated_transaction_type(currentView, e, e.Column.FieldName)
            End If
            ' Matches the reset columns such as "machine_note2_reset" but not the note text
            ' columns, which have no suffix.
            If e.Column.FieldName.StartsWith("machine_note") And e.Column.FieldName.EndsWith("_reset") Then
                paint_translated_note_reset_type(currentView, e, e.Column.FieldName)
            End If

            ' These prefix checks also catch longer names that begin with them.
            ' "unbound_TAK_percent" does not start with "TAK_percent", so it reaches only
            ' paint_TAK_percent above.
            If e.Column.FieldName.StartsWith("T_percent") Then
                paint_T_A_K_limit_color(currentView, e, "bar_yellow_limit", "bar_green_limit")
            End If
            If e.Column.FieldName.StartsWith("A_percent") Then
                paint_A_limit_color(currentView, e, "speed_deviation_yellow_limit", "speed_deviation_green_limit")
            End If
            If e.Column.FieldName.StartsWith("K_percent") Then
                paint_T_A_K_limit_color(currentView, e, "q_yellow_limit", "q_green_limit")
            End If
            If e.Column.FieldName.StartsWith("TAK_percent") Then
                paint_T_A_K_limit_color(currentView, e, "oee_yellow_limit", "oee_green_limit")
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Draws translated text from tlFensavo.Tl for stored values "1" to "5"; any other value draws
    ''' nothing. Handled is set after the Try, so the default text is suppressed in every case, and
    ''' an unknown value or an error leaves the cell blank.
    ''' </summary>
    Private Sub paint_translated_note_reset_type(currentView As GridView, e As RowCellCustomDrawEventArgs, strField_name As String)
        Try

            Dim check As Object = currentView.GetRowCellValue(e.RowHandle, currentView.Columns(strField_name))
            If check = "1" Then
                e.Appearance.DrawString(e.Cache, tlFensavo.Tl(4417), e.Bounds)
            ElseIf check = "2" Then
                e.Appearance.DrawString(e.Cache, tlFensavo.Tl(4418), e.Bounds)
            ElseIf check = "3" Then
                e.Appearance.DrawString(e.Cache, tlFensavo.Tl(4419), e.Bounds)
            ElseIf check = "4" Then
                e.Appearance.DrawString(e.Cache, tlFensavo.Tl(4420), e.Bounds)
            ElseIf check = "5" Then
                e.Appearance.DrawString(e.Cache, tlFensavo.Tl(4421), e.Bounds)
            End If
        Catch ex As Exception

        End Try

        e.Handled = True
    End Sub

End Class
