''' <summary>
''' Shows one machine's work orders of a single kind (planned, running or finished) in a grid and
''' passes clicked rows to the host through one event per kind. The constructor fixes the machine
''' and the kind, reads the machine's ERP resource and connection type, sets up the layout handler
''' and starts a background load. The worker thread fetches a data set and converts its times. On
''' completion the control binds the first table, restores a saved or standard column layout and
''' returns to the stored scroll and focus position. That position is saved before each reload and
''' on grid clicks and selection changes, so a refresh keeps the user's place.
''' </summary>
Public Class ucClient_workorders
    ''' <summary>
    ''' Each value selects its own service query, layout function name, fallback XML file, header
    ''' text and selection event.
    ''' </summary>
    Enum WO_type
        planned_workorder
        running_work_order
        finished_workorder
    End Enum
    Private lhLayout_handler As Layout_Handler
    Private dsOrders As New DataSet
    ''' <summary>
    ''' Shared by all instances, so it records the kind of whichever control's grid was clicked
    ''' last, not the kind of this instance.
    ''' </summary>
    Public Shared Property last_selected_function As WO_type
    Public Property machine_id As String
    Public Property workorder_type As WO_type
    ''' <summary>
    ''' Set only by fetch_machine_info and read only by the planned-orders query; it stays Nothing
    ''' when the lookup fails or returns no valid data.
    ''' </summary>
    Private Property erp_resource As String
    Private Property erp_connection As String
    Private ttTranslate As New Translate_Tables
    Public Event planned_row_selected(row As DataRow)
    Public Event running_row_selected(row As DataRow)
    Public Event finished_row_selected(row As DataRow)


    ''' <summary>
    ''' Stored grid position, written by save_grid_location and applied by assign_row_location after
    ''' each rebind; both start at 0 before the first save.
    ''' </summary>
    Private top_row_index As Integer
    Private focused_row_handle As Integer
    Public Sub New(pMachine_id As String, wo_type As WO_type)

        ' This call is required by the designer.
        InitializeComponent()

        machine_id = pMachine_id
        workorder_type = wo_type

        Me.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right

        gvOrders.OptionsView.ShowAutoFilterRow = False

        ' Order matters: the machine's ERP values must be read before load_data, because the
        ' planned query uses them. init_grid also needs the layout handler created two lines
        ' below.
        fetch_machine_info()
        ttTranslate.load_translation()
        lhLayout_handler = New Layout_Handler(gcOrders)
        init_grid()
        load_data()


    End Sub

    Private Sub fetch_machine_info()
        Dim ds As New DataSet
        Try
            ' Only the first row of the first table is read. Any exception is swallowed, so
            ' construction continues with empty ERP values.
            ds = objws.fensavo_get_machine_buffered(StrCompany_id, StrCompany_key, machine_id, True)
            If ds_is_valid(ds) Then
                erp_resource = ds.Tables(0).Rows(0)("erp_resource")
                erp_connection = ds.Tables(0).Rows(0)("erp_connection_type")
            End If
        Catch ex As Exception

        End Try

    End Sub


    Private Sub init_grid()
        Try
            ' Each kind gets its own function name and its own fallback XML under user_files in
            ' the current working directory, so a layout saved for one kind is not applied to
            ' another.
            lhLayout_handler.Owner = usFensavo.Username
            lhLayout_handler.custom_overview_menu_name = "table"

            Select Case workorder_type
                Case WO_type.planned_workorder
                    lhLayout_handler.function_name = "client_planned_wo"
                    lhLayout_handler.alternative_standard_settings_file = IO.Directory.GetCurrentDirectory() & "\user_files\client_planned_wo.xml"
                    lblHeader.Text = tlFensavo.Tl(811)
                Case WO_type.running_work_order
                    lhLayout_handler.function_name = "client_running_wo"
                    lhLayout_handler.alternative_standard_settings_file = IO.Directory.GetCurrentDirectory() & "\user_files\client_running_wo.xml"
                    lblHeader.Text = tlFensavo.Tl(491)
                Case WO_type.finished_workorder
                    lhLayout_handler.function_name = "client_finished_wo"
                    lhLayout_handler.alternative_standard_settings_file = IO.Directory.GetCurrentDirectory() & "\user_files\client_finished_wo.xml"
                    lblHeader.Text = tlFensavo.Tl(809)
            End Select

        Catch ex As Exception

        End Try
    End Sub

    Public Sub load_data()
        Try
            ' The position is captured before the grid is rebound, so the completion handler can
            ' put the user back where they were.
            save_grid_location()
            ' A call made while a load is running does nothing, and that load's result is shown
            ' instead. Repeated header clicks therefore never queue extra loads.
            If Not bgwLoad_orders.IsBusy Then
                gvOrders.ShowLoadingPanel()
                bgwLoad_orders.RunWorkerAsync()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub load_user_layout()
        Try
            If gcOrders IsNot Nothing Then
                If lhLayout_handler IsNot Nothing Then
                    lhLayout_handler.load_settings()
                End If
            End If
            ' Layout sources are tried in a fixed order: the overview file, then the
            ' function-specific file, then the per-kind fallback file. Only when none exists is
            ' the standard layout built and the columns best-fitted, with auto width switched off
            ' so the fitted widths are kept.
            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                Me.gcOrders.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            ElseIf My.Computer.FileSystem.FileExists(lhLayout_handler.Functionspecific_settings_file) Then
                Me.gcOrders.MainView.RestoreLayoutFromXml(lhLayout_handler.Functionspecific_settings_file)
            ElseIf My.Computer.FileSystem.FileExists(lhLayout_handler.alternative_standard_settings_file) Then
                Me.gcOrders.MainView.RestoreLayoutFromXml(lhLayout_handler.alternative_standard_settings_file)
            Else
                apply_standard_layout()
                gvOrders.BestFitColumns()
                gvOrders.OptionsView.ColumnAutoWidth = False

            End If
            ' Captions are translated from field names after any layout is restored, so captions
            ' stored in a layout file are replaced on every load.
            For Each gc As DevExpress.XtraGrid.Columns.GridColumn In gvOrders.Columns
                gc.Caption = ttTranslate.translate(gc.FieldName)
            Next
        Catch ex As Exception
            logg("Errors occurred in ucClient_planned_workorders - load_user_layout message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    ''' <summary>
    ''' Shows a fixed set of columns for the current kind and hides every other column the data set
    ''' brings. Running and finished orders also get column positions 1 to 10; finished orders show
    ''' end_time but leave its position to the grid, and planned orders keep the data's own column
    ''' order. If a named column is absent, Columns returns Nothing and the next property access
    ''' throws. The remaining ordering is then skipped and the error is logged.
    ''' </summary>
    Private Sub apply_standard_layout()
        Try
            Select Case workorder_type
                Case WO_type.planned_workorder
                    For Each gc As DevExpress.XtraGrid.Columns.GridColumn In gvOrders.Columns
                        Select Case gc.FieldName
                            Case "work_order", "part_no", "part_description", "planned_op_qty", "planned_start_time", "plan_cycle_time", "op_number", "good_location", "revision", "order_info"
                                gc.Visible = True
                            Case Else
                                gc.Visible = False
                        End Select
                    Next

                Case WO_type.running_work_order
                    For Each gc As DevExpress.XtraGrid.Columns.GridColumn In gvOrders.Columns
                        Select Case gc.FieldName
                            Case "work_order_no", "op_number", "part_no", "part_description", "work_order_qty", "start_time", "plan_cycle_time", "planned_setup_time", "produced_op_qty", "capacity_factor"
                                gc.Visible = True
                            Case Else
                                gc.Visible = False
                        End Select
                    Next

                    gvOrders.Columns("work_order_no").VisibleIndex = 1
                    gvOrders.Columns("op_number").VisibleIndex = 2
                    gvOrders.Columns("part_no").VisibleIndex = 3
                    gvOrders.Columns("part_description").VisibleIndex = 4
                    gvOrders.Columns("work_order_qty").VisibleIndex = 5
                    gvOrders.Columns("start_time").VisibleIndex = 6
                    gvOrders.Columns("plan_cycle_time").VisibleIndex = 7
                    gvOrders.Columns("planned_setup_time").VisibleIndex = 8
                    gvOrders.Columns("produced_op_qty").VisibleIndex = 9
                    gvOrders.Columns("capacity_factor").VisibleIndex = 10

                Case WO_type.finished_workorder
                    For Each gc As DevExpress.XtraGrid.Columns.GridColumn In gvOrders.Columns
                        Select Case gc.FieldName
                            Case "work_order_no", "op_number", "part_no", "part_description", "work_order_qty", "start_time", "end_time", "plan_cycle_time", "planned_setup_time", "produced_op_qty", "capacity_factor"
                                gc.Visible = True
                            Case Else
                                gc.Visible = False
                        End Select
                    Next

                    gvOrders.Columns("work_order_no").VisibleIndex = 1
                    gvOrders.Columns("op_number").VisibleIndex = 2
                    gvOrders.Columns("part_no").VisibleIndex = 3
                    gvOrders.Columns("part_description").VisibleIndex = 4
                    gvOrders.Columns("work_order_qty").VisibleIndex = 5
                    gvOrders.Columns("start_time").VisibleIndex = 6
                    gvOrders.Columns("plan_cycle_time").VisibleIndex = 7
                    gvOrders.Columns("planned_setup_time").VisibleIndex = 8
                    gvOrders.Columns("produced_op_qty").VisibleIndex = 9
                    gvOrders.Columns("capacity_factor").VisibleIndex = 10
            End Select
        Catch ex As Exception
            logg("Errors occurred in ucClient_planned_workorders - apply_standard_layout, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub bgwLoad_orders_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_orders.DoWork
        Try

            Dim sw = New Stopwatch()
            sw.Reset()
            ' Each kind calls a different service query, and only the planned query receives
            ' erp_resource and erp_connection. The result replaces dsOrders, which the completion
            ' handler reads on the UI thread.
            Select Case workorder_type
                Case WO_type.planned_workorder
                    sw.Start()
                    dsOrders = objws.fensavo_get_planned_orders_machine_16_1_62(StrCompany_id, StrCompany_key, machine_id, erp_resource, "", "", "asc", erp_connection, True)
                    sw.Stop()

                Case WO_type.running_work_order
                    sw.Start()
                    dsOrders = objws.fensavo_get_running_orders_on_machine_buffered(StrCompany_id, StrCompany_key, machine_id, False)
                    sw.Stop()

                Case WO_type.finished_workorder
                    sw.Start()
                    dsOrders = objws.fensavo_get_finished_orders_machine_24_1_0(StrCompany_id, StrCompany_key, machine_id, 1)
                    sw.Stop()

            End Select

            ' The measured time covers only the service call, not the time conversion.
            logg("ucClient_workorders : Loading [" & workorder_type.ToString() & "] took : " & sw.Elapsed.ToString(), Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' The conversion runs on the worker thread, so the grid only ever sees converted
            ' values.
            convertFromLocalToDBTime(dsOrders)

        Catch ex As Exception
            logg("Errors occurred in ucClient_workorders - bgwLoad_orders_DoWork, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' An empty data set overwrites any earlier result, so a failed load clears the grid
            ' instead of leaving the previous rows on screen.
            dsOrders = New DataSet
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after DoWork. If DoWork failed, dsOrders is an empty data set.
    ''' A data set without tables makes Tables(0) throw, which leaves the grid unbound.
    ''' </summary>
    Private Sub bgwLoad_orders_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_orders.RunWorkerCompleted

        Try
            ' Only the first table of the returned data set is shown.
            gcOrders.DataSource = dsOrders.Tables(0)
            load_user_layout()
            ' The position is restored after binding and layout, when rows exist for the saved
            ' handles to point at.
            assign_row_location()
        Catch ex As Exception
            gcOrders.DataSource = Nothing
        Finally
            ' The loading panel is hidden on both success and failure, so the grid never stays
            ' stuck behind it.
            gvOrders.HideLoadingPanel()
        End Try
    End Sub

    Private Sub lblHeader_Click(sender As Object, e As EventArgs) Handles lblHeader.Click
        load_data()
    End Sub

    Private Sub gc_wo_Click(sender As Object, e As EventArgs) Handles gcOrders.Click
        Try
            ' The first selected row handle is used. With nothing selected, the index access
            ' throws and the click is ignored without raising any event.
            Dim row As DataRow = gvOrders.GetDataRow(gvOrders.GetSelectedRows()(0))

            Select Case workorder_type
                Case WO_type.planned_workorder
                    ' The shared kind is set before the event is raised, so handlers can already
                    ' read it.
                    last_selected_function = WO_type.planned_workorder
                    RaiseEvent planned_row_selected(row)
                Case WO_type.running_work_order
                    last_selected_function = WO_type.running_work_order
                    RaiseEvent running_row_selected(row)
                Case WO_type.finished_workorder
                    last_selected_function = WO_type.finished_workorder
                    RaiseEvent finished_row_selected(row)

            End Select

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Uses the same first-selected-row lookup as the click handler, but returns Nothing when there
    ''' is no selection or the lookup fails.
    ''' </summary>
    Public Function get_selected_row() As DataRow
        Try
            Return gvOrders.GetDataRow(gvOrders.GetSelectedRows()(0))

        Catch ex As Exception

        End Try

        Return Nothing
    End Function


    Public Sub clear_selection()

    End Sub

    ''' <summary>
    ''' Keeps the stored position current between loads, so a later reload returns to the row the
    ''' user last touched.
    ''' </summary>
    Private Sub gvOrders_Click(sender As Object, e As EventArgs) Handles gvOrders.Click
        save_grid_location()
    End Sub

    Private Sub gvOrders_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles gvOrders.SelectionChanged
        save_grid_location()
    End Sub

    Private Sub assign_row_location()
        Try
            ' Both values come from save_grid_location. Focus is applied first, then the top row,
            ' which fixes the row shown first in the view.
            gvOrders.FocusedRowHandle = focused_row_handle
            gvOrders.TopRowIndex = top_row_index
        Catch ex As Exception

        End Try
    End Sub

    Private Sub save_grid_location()
        Try
            ' A top row of 0 and a focused handle of -1 are not stored, so the previous values
            ' survive. For example, if the user was at top row 12 and the grid reports 0 during a
            ' rebind, 12 is kept, and a focus of -1 keeps the last real handle.
            top_row_index = CInt(IIf(Me.gvOrders.TopRowIndex <> 0, Me.gvOrders.TopRowIndex, top_row_index))
            focused_row_handle = CInt(IIf(Not Me.gvOrders.FocusedRowHandle = -1, Me.gvOrders.FocusedRowHandle, focused_row_handle))
        Catch ex As Exception

        End Try
    End Sub
End Class
