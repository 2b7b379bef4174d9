' Lets a planner manage one machine's detail-planning queue in two DevExpress grids. The upper
' grid lists rows already in detail planning, and the lower grid lists that machine's planned
' orders that are not yet in it. Two BackgroundWorkers fetch each list from the objws web service.
' Their completion handlers rebind the grids on the UI thread and restore selection, scroll
' position and focus from values captured before the fetch. Each editing button calls one objws
' operation and, on success, reloads the affected lists through loadDetailPlanning and
' loadPlannedOrders. The Machine_id property sets the bundle size and the per-machine rules, and
' it reloads both lists once the form has been shown.
Imports DevExpress.Export
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel
Imports System.Runtime.Remoting.Messaging
Imports System.Web
Imports System.Windows.Forms

''' <summary>
''' Shared state is kept in form fields: the two workers write the DataSets, and the UI-thread
''' completion handlers read them, so a DataSet is only read after its worker has finished.
''' </summary>
Public Class frmDetail_planning
    ''' <summary>
    ''' Filled by bgwGet_detail_planning_DoWork and bound in its completion handler; set to Nothing
    ''' when the service call throws.
    ''' </summary>
    Dim dsDetail_planning As DataSet
    ''' <summary>
    ''' Planned orders for the current machine, already converted by UpdatePlannedOrdersData before
    ''' the grid sees them.
    ''' </summary>
    Dim dsPlanned_orders As DataSet
    ''' <summary>
    ''' Card numbers already in detail planning; the planned-orders completion handler uses them to
    ''' hide those orders from the lower grid.
    ''' </summary>
    Dim dsCard_no As DataSet
    Dim ttTable_translation As New Translate_Tables
    Dim strMachine_id As String
    Dim strErp_connection_type As String = "3" ' default = cnn_type (pyramid)
    ''' <summary>
    ''' Bundle number of the last row coloured by the RowStyle handler; -1 means no bundle has been
    ''' coloured since the last reload.
    ''' </summary>
    Dim row_style_bundle_no As Integer = -1
    Dim row_style_bundle_color As Color
    ''' <summary>
    ''' Caches the colour given to each bundle number, so repeated RowStyle calls for the same
    ''' bundle return the same colour. It is cleared on every detail reload.
    ''' </summary>
    Dim dictBundle_color As New Dictionary(Of Integer, Color)
    ''' <summary>
    ''' Index 0 marks a bundle whose row is locked; indexes 1 and 2 alternate between consecutive
    ''' unlocked bundles.
    ''' </summary>
    Dim BundleColor As Color() = {Color.Gray, Color.WhiteSmoke, Color.Gainsboro}
    ''' <summary>
    ''' btnSplit_order_Click only splits rows whose planned quantity is strictly greater than this
    ''' value.
    ''' </summary>
    Dim intMin_allowed_split_planned_qty As Integer = 0
    ''' <summary>
    ''' record_no values of the selected detail rows, captured before a reload and reapplied after
    ''' it, so the selection survives reordering.
    ''' </summary>
    Dim lstSelectionDetailPlanning_memory As New List(Of Integer)
    ''' <summary>
    ''' card_no values of the selected planned-order rows, used the same way for the lower grid.
    ''' </summary>
    Dim lstSelectionOrderPlanning_memory As New List(Of String)
    ''' <summary>
    ''' Created in the Shown handler after both loads have been started; each one stores and applies
    ''' grid layouts under its function_name.
    ''' </summary>
    Private WithEvents lhLayout_handler_detail_planning As Layout_Handler
    Private WithEvents lhLayout_handler_planned_order As Layout_Handler

    ''' <summary>
    ''' Both images are read from an images folder under the current working directory when the form
    ''' is constructed; Image.FromFile throws if a file is missing, which stops the form from being
    ''' created.
    ''' </summary>
    Dim imgNo_tool As Image = Image.FromFile(IO.Directory.GetCurrentDirectory & "/images/priority_red.jpg")
    Dim imgTool As Image = Image.FromFile(IO.Directory.GetCurrentDirectory & "/images/priority_green.jpg")

    Dim strHeader_text As String = "Detail Planning"
    ''' <summary>
    ''' Nothing equals DateTime.MinValue here; it stays at that value until the first successful
    ''' planned-orders load, and PrintHeader then leaves the time off the title.
    ''' </summary>
    Dim dtPlanned_orders_loaded As DateTime = Nothing
    ''' <summary>
    ''' Set at the end of the Shown handler; the Machine_id setter reloads data only when this is
    ''' True, because Shown performs the first load itself.
    ''' </summary>
    Dim bolShown As Boolean = False

    ''' <summary>
    ''' Number of detail rows that btnCreate_bundle_Click puts in one bundle (1, 2 or 4); it is set
    ''' together with the two flags below in the Machine_id setter.
    ''' </summary>
    Dim intBundle_Size As Integer = 4
    Dim bolAllow_zero_weight As Boolean = False
    Dim bolAllow_no_tool As Boolean = False

    ''' <summary>
    ''' The getter returns the stored id. The setter may store a different id than it was given,
    ''' because it maps or merges some machine codes.
    ''' </summary>
    Property Machine_id As String
        Get
            Return strMachine_id
        End Get
        Set(value As String)
            ' For company "1001" some incoming codes are replaced by other ids before they are
            ' stored; any other code is stored unchanged.
            If StrCompany_id = "1001" Then
                Select Case value
                    Case "M50"
                        strMachine_id = "100"
                    Case "M53"
                        strMachine_id = "110"
                    Case "M54"
                        strMachine_id = "1506"
                    Case "M60"
                        strMachine_id = "JH1"
                    Case "M61"
                        strMachine_id = "PJ1"
                    Case Else
                        strMachine_id = value
                End Select
            Else
                strMachine_id = value
            End If

            ' The two allowances are reset first, so a machine that does not set them never keeps
            ' the values of the previously selected machine.
            bolAllow_zero_weight = False
            bolAllow_no_tool = False
            ' Bundle size is chosen from the raw value passed in, not from the stored id; every
            ' branch assigns intBundle_Size, so no earlier size is left over.
            If StrCompany_id = "5007" Then
                Select Case value
                    Case "M520"
                        intBundle_Size = 1
                        bolAllow_zero_weight = True
                        bolAllow_no_tool = True
                    Case "M60", "M61"
                        intBundle_Size = 2
                    Case Else
                        intBundle_Size = 4
                End Select
                ' Two machine codes are merged into one stored id, so both load the same planning.
                ' Only that merged id enables the machine-booking button.
                If strMachine_id = "M51" Then
                    strMachine_id = "M50"
                End If
                If strMachine_id = "M50" Or strMachine_id = "M51" Then
                    btnMachine_booking.Enabled = True
                Else
                    btnMachine_booking.Enabled = False
                End If

            Else
                ' For other companies, the three listed codes use bundles of two and every other
                ' machine uses four, for example "84001B" gives 2 and "84002" gives 4.
                Select Case value
                    Case "84001A"
                        intBundle_Size = 2
                    Case "84001B"
                        intBundle_Size = 2
                    Case "84001C"
                        intBundle_Size = 2
                    Case Else
                        intBundle_Size = 4
                End Select
                ' The same merge as above for this company's codes; only the merged id enables
                ' machine booking.
                If strMachine_id = "84003B" Then
                    strMachine_id = "84003A"
                End If
                If strMachine_id = "84003A" Or strMachine_id = "84003B" Then
                    btnMachine_booking.Enabled = True
                Else
                    btnMachine_booking.Enabled = False
                End If
            End If

            ' Before the form has been shown, the setter only records the id, and the Shown
            ' handler performs the load. After that, each change of machine reloads both grids.
            If bolShown Then
                loadDetailPlanning()
                loadPlannedOrders()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Puts the machine id in the window title and, after a successful planned-orders load, the
    ''' load time formatted as year-month-day hours:minutes:seconds.
    ''' </summary>
    Private Sub PrintHeader()
        If dtPlanned_orders_loaded <> Nothing Then
            Me.Text = strHeader_text & " - " & strMachine_id & " - " & dtPlanned_orders_loaded.ToString("yyyy-MM-dd HH:mm:ss")
        Else
            Me.Text = strHeader_text & " - " & strMachine_id & " - "
        End If
    End Sub

    ''' <summary>
    ''' Only positions the form relative to its owner; data loading waits for the Shown event.
    ''' </summary>
    Private Sub frmDetail_planning_Load(sender As Object, e As EventArgs) Handles Me.Load
        CenterForm(Me, Me.Owner)

    End Sub

    ''' <summary>
    ''' Runs once when the form is first displayed. It sets the grid export mode, translates
    ''' captions, settles the machine id, starts both background loads and only then creates the
    ''' layout handlers.
    ''' </summary>
    Private Sub frmDetail_planning_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        DevExpress.Export.ExportSettings.DefaultExportType = ExportType.WYSIWYG
        translate_form()

        ' For company "1001" the machine and ERP connection type are fixed here and replace any
        ' value set earlier. The field is assigned directly, so the setter's bundle-size and
        ' button logic do not run.
        If StrCompany_id = "1001" Then
            strMachine_id = "100"
            strErp_connection_type = "0"
        Else
            ' Reads through the property getter, so an id already given by the caller is kept;
            ' only an empty id falls back to the default machine.
            If String.IsNullOrEmpty(Machine_id) Then
                'check if machine_id is set from the server when opening this form.
                strMachine_id = "M50"
            End If
        End If


        ' Both workers start here, and their completion handlers run on the UI thread after this
        ' handler returns, so the layout handlers created below exist by the time those handlers
        ' use them.
        loadDetailPlanning()
        loadPlannedOrders()
        ' Loads the field-name-to-caption table that TranslateGrid reads when the first completion
        ' handler binds a grid.
        ttTable_translation.load_translation()
        lhLayout_handler_detail_planning = New Layout_Handler(gcDetail_planning)
        With lhLayout_handler_detail_planning
            .Owner = modLogin.usFensavo.Username
            .function_name = "detail_planning_detail_planning"
            .custom_overview_menu_name = "table"
            ' Saved layouts are shown only for company "1001"; for that company the detail
            ' completion handler also applies the saved settings after every rebind.
            .Show_Layout = IIf(StrCompany_id = "1001", True, False)
        End With

        lhLayout_handler_planned_order = New Layout_Handler(gcPlanned_orders)
        With lhLayout_handler_planned_order
            .Owner = modLogin.usFensavo.Username
            .function_name = "detail_planning_planned_order"
            .custom_overview_menu_name = "table"
            .Show_Layout = IIf(StrCompany_id = "1001", True, False)
        End With

        ' From now on, a change of Machine_id triggers reloads through the setter.
        bolShown = True
    End Sub

    ''' <summary>
    ''' Starts a detail reload unless one is already running, in which case the call does nothing.
    ''' Controls stay disabled until the completion handler re-enables them in its Finally block.
    ''' </summary>
    Private Sub loadDetailPlanning()
        If Not bgwGet_detail_planning.IsBusy Then
            ' Clearing the colour cache makes the RowStyle handler assign bundle colours again for
            ' the new row order.
            dictBundle_color.Clear()
            row_style_bundle_no = -1
            gcDetail_planning.Enabled = False
            btnRemove_from_detail_planning.Enabled = False
            btnIncrease_priority.Enabled = False
            btnDecrease_priority.Enabled = False
            btnChange_machine.Enabled = False
            ' The selection is captured before the worker replaces the data source, because
            ' rebinding loses the grid's selection.
            storeSelectionDetailPlanning()
            bgwGet_detail_planning.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as loadDetailPlanning for the lower grid. btnChange_machine is disabled by both
    ''' loaders and returns only when neither worker is busy.
    ''' </summary>
    Private Sub loadPlannedOrders()
        If Not bgwGet_planned_orders.IsBusy Then
            gcPlanned_orders.Enabled = False
            btnAdd_to_detail_planning.Enabled = False
            btnReload_planned_orders.Enabled = False
            btnChange_machine.Enabled = False
            storeSelectionOrderPlanning()
            bgwGet_planned_orders.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and only calls the service; it must not touch controls. A failure
    ''' leaves dsDetail_planning as Nothing, which the completion handler turns into an empty grid.
    ''' </summary>
    Private Sub bgwGet_detail_planning_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwGet_detail_planning.DoWork
        Try
            dsDetail_planning = objws.fensavo_get_detail_planning(StrCompany_id, StrCompany_key, strMachine_id)
        Catch ex As Exception
            logg("Exception in frmDetail_planning - bgwGet_detail_planning_DoWork, message: " & ex.Message)
            dsDetail_planning = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Stores record_no rather than row handles, because handles change when the data is reloaded
    ''' or sorted.
    ''' </summary>
    Private Sub storeSelectionDetailPlanning()
        Dim selected_rows() As Integer
        Try
            lstSelectionDetailPlanning_memory.Clear()
            selected_rows = gvDetail_planning.GetSelectedRows
            For i As Integer = 0 To selected_rows.Length - 1
                lstSelectionDetailPlanning_memory.Add(gvDetail_planning.GetRowCellValue(selected_rows(i), "record_no"))
            Next
        Catch ex As Exception
            logg("Exception in frmDetail_planning - storeSelectionDeailPlanning, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only rows whose record_no is still present are reselected. When nothing was stored, the grid
    ''' keeps whatever selection it has after binding.
    ''' </summary>
    Private Sub loadSelectionDetailPlanning()
        Try
            If lstSelectionDetailPlanning_memory.Count > 0 Then
                gvDetail_planning.ClearSelection()
            End If
            ' Walks every visible row handle from 0 to RowCount - 1 and matches each against the
            ' stored list.
            For i As Integer = 0 To gvDetail_planning.RowCount - 1
                If lstSelectionDetailPlanning_memory.Contains(gvDetail_planning.GetRowCellValue(i, "record_no")) Then
                    gvDetail_planning.SelectRow(i)
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmDetail_planning - loadSelectionDetailPlanning, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as storeSelectionDetailPlanning, but keyed on card_no for the planned-orders grid.
    ''' </summary>
    Private Sub storeSelectionOrderPlanning()
        Dim selected_rows() As Integer
        Try
            lstSelectionOrderPlanning_memory.Clear()
            selected_rows = gvPlanned_orders.GetSelectedRows
            For i As Integer = 0 To selected_rows.Length - 1
                lstSelectionOrderPlanning_memory.Add(gvPlanned_orders.GetRowCellValue(selected_rows(i), "card_no"))
            Next
        Catch ex As Exception
            logg("Exception in frmDetail_planning - storeSelectionOrderPlanning, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reapplies the stored card_no selection after the planned-orders grid has been rebound.
    ''' </summary>
    Private Sub loadSelectionOrderPlanning()
        Try
            If lstSelectionOrderPlanning_memory.Count > 0 Then
                gvPlanned_orders.ClearSelection()
            End If
            For i As Integer = 0 To gvPlanned_orders.RowCount - 1
                If lstSelectionOrderPlanning_memory.Contains(gvPlanned_orders.GetRowCellValue(i, "card_no")) Then
                    gvPlanned_orders.SelectRow(i)
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmDetail_planning - loadSelectionOrderPlanning, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after the detail fetch. The scroll position and focus are read before
    ''' rebinding and written back afterwards, so a reload does not move the user's view.
    ''' </summary>
    Private Sub bgwGet_detail_planning_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwGet_detail_planning.RunWorkerCompleted
        Dim topIndex, focusedRowHandle As Integer
        Try
            topIndex = gvDetail_planning.TopRowIndex
            focusedRowHandle = gvDetail_planning.FocusedRowHandle
            ' Columns are removed before rebinding so they are generated again from the new table;
            ' without this, the unbound image column that AdjustDetailPlanningGrid adds would be
            ' added once more on every reload.
            gvDetail_planning.Columns.Clear()
            ' When dsDetail_planning is Nothing after a failed fetch, this line throws, and the
            ' Catch block leaves the grid with no data source.
            gcDetail_planning.DataSource = dsDetail_planning.Tables(0)
            ' Captions come from the translation table first; AdjustDetailPlanningGrid then adds
            ' the unbound column with its own caption.
            TranslateGrid(gvDetail_planning)
            AdjustDetailPlanningGrid()
            ' The selection is restored only after the columns and their order are final, because
            ' it reads record_no through the view.
            loadSelectionDetailPlanning()
            gvDetail_planning.TopRowIndex = topIndex
            gvDetail_planning.FocusedRowHandle = focusedRowHandle

        Catch ex As Exception
            logg("Exception in frmDetail_planning - bgwGet_detail_planning_RunWorkerCompelted, message: " & ex.Message)
            gcDetail_planning.DataSource = Nothing
        Finally
            gcDetail_planning.Enabled = True
            btnRemove_from_detail_planning.Enabled = True
            btnCreate_bundle.Enabled = True
            btnSplit_bundle.Enabled = True
            btnIncrease_priority.Enabled = True
            btnDecrease_priority.Enabled = True
            ' The change-machine button is re-enabled only by whichever of the two workers
            ' finishes last.
            If Not bgwGet_planned_orders.IsBusy Then
                btnChange_machine.Enabled = True
            End If
        End Try
        ' Saved layout settings are applied after each rebind for company "1001"; a failure there
        ' is ignored so it cannot undo the successful load.
        If StrCompany_id = "1001" Then
            Try
                lhLayout_handler_detail_planning.load_settings_to_grid(False)
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Hides every generated column and then shows only the listed fields in the given order. Any
    ''' extra field in the service result stays hidden but can still be read with GetRowCellValue.
    ''' </summary>
    Private Sub AdjustDetailPlanningGrid()
        Try
            For Each tmpColumn As Columns.GridColumn In gvDetail_planning.Columns
                tmpColumn.Visible = False
            Next
            ' ShowColumn logs a missing field and continues, so one absent column does not stop
            ' the remaining columns from being shown.
            ShowColumn(gvDetail_planning, "work_order_no", 0)
            ShowColumn(gvDetail_planning, "op_no", 1)
            ShowColumn(gvDetail_planning, "card_no", 2)
            ShowColumn(gvDetail_planning, "part_no", 3)
            ShowColumn(gvDetail_planning, "part_description", 4)
            ShowColumn(gvDetail_planning, "part_weight", 5)
            ShowColumn(gvDetail_planning, "planned_qty", 6)
            ShowColumn(gvDetail_planning, "tool_id", 7)
            ShowColumn(gvDetail_planning, "quantity_per_package", 8)
            ShowColumn(gvDetail_planning, "display_date", 9)
            ShowColumn(gvDetail_planning, "booked_machine_id", 10)

            'Add info "tool?"
            Dim tmp_column As New Columns.GridColumn With {.Caption = tlFensavo.Tl(4358),
                                                           .FieldName = "unbound_insert_pos",
                                                           .UnboundType = DevExpress.Data.UnboundColumnType.[Integer],
                                                           .Visible = True}
            ' A picture editor lets the cell show the Image that load_unbound_column_data
            ' supplies; the null text keeps the cell blank when no image is set.
            tmp_column.ColumnEdit = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
            tmp_column.ColumnEdit.NullText = " "
            ' The final unbound type is Object so the column can carry an Image value rather than
            ' a number.
            tmp_column.UnboundType = DevExpress.Data.UnboundColumnType.[Object]
            tmp_column.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            gvDetail_planning.Columns.Add(tmp_column)

            ' Column widths are fitted after the visible set is final, so hidden columns do not
            ' affect the result.
            gvDetail_planning.BestFitColumns()
        Catch ex As Exception
            logg("Exception in frmDetail_planning - AdjustDetailPlanningGrid, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Setting VisibleIndex makes a column visible at that position; an unknown field name makes
    ''' Columns(field_name) return Nothing, and the exception is logged.
    ''' </summary>
    Private Sub ShowColumn(ByRef gvGrid As DevExpress.XtraGrid.Views.Grid.GridView, ByVal field_name As String, ByVal VisibleIndex As Integer)
        Try
            gvGrid.Columns(field_name).VisibleIndex = VisibleIndex
        Catch ex As Exception
            logg("Exception in frmDetail_planning - ShowColumn, column: " & field_name & " message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Sets every column caption from the translation table using the column's field name as the
    ''' key.
    ''' </summary>
    Private Sub TranslateGrid(ByRef gvGrid As GridView)
        If Not gvGrid Is Nothing Then
            For Each tmp_column As Columns.GridColumn In gvGrid.Columns
                tmp_column.Caption = ttTable_translation.translate(tmp_column.FieldName)
            Next
        End If
    End Sub

    ''' <summary>
    ''' UpdatePlannedOrdersData also runs on the worker thread, so rows are converted before the
    ''' grid ever sees them. On failure the catch resets dsPlanned_orders, so the completion
    ''' handler clears the grid instead of rebinding the previous load.
    ''' </summary>
    Private Sub bgwGet_planned_orders_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwGet_planned_orders.DoWork
        ' Card numbers are fetched before the orders so the completion handler can filter against
        ' them; a failure in either call clears dsPlanned_orders.
        Try
            dsCard_no = objws.fensavo_get_card_no_in_detail_planning(StrCompany_id, StrCompany_key, strMachine_id)
            ' The ERP connection type is the value from the field declaration, or "0" after the
            ' Shown handler has run for company "1001".
            dsPlanned_orders = objws.fensavo_get_planned_orders_machine_16_1_62(StrCompany_id, StrCompany_key, strMachine_id, "", "", "date", "asc", strErp_connection_type, True)
            UpdatePlannedOrdersData()
        Catch ex As Exception
            logg("Exception in frmDetail_planning - bgwGet_planned_orders_DoWork, message: " & ex.Message)
            dsPlanned_orders = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Called from the worker thread, so it changes only DataSet rows and not controls. A result
    ''' whose first table is named "call_status" is left untouched, as is an invalid DataSet.
    ''' </summary>
    Private Sub UpdatePlannedOrdersData()
        Try
            If ds_is_valid(dsPlanned_orders) AndAlso dsPlanned_orders.Tables(0).TableName <> "call_status" Then
                Dim tmp_unit_weight As Double
                ' Each row is changed in place, so the grid later binds to the converted values.
                For Each R As DataRow In dsPlanned_orders.Tables(0).Rows
                    'set and format unit_weight to integer.
                    tmp_unit_weight = IIf(IsDBNull(R.Item("unit_weight")), 0, R.Item("unit_weight"))
                    ' The weight is scaled by 1000 and stored as a whole number. For example,
                    ' 0.0347 becomes 34.7, which CInt rounds to 35, and a null weight becomes 0.
                    tmp_unit_weight = tmp_unit_weight * 1000
                    R.Item("unit_weight") = CInt(tmp_unit_weight)

                    'update dates
                    If Not IsDBNull(R.Item("planned_start_time")) Then
                        ' Values that already parse as dates are kept; only other values are
                        ' converted by get_pyramid_date.
                        If Not IsDate(R.Item("planned_start_time")) Then 'Format YYYYMMDDHHMISS
                            R.Item("planned_start_time") = get_pyramid_date(R.Item("planned_start_time"))
                        End If
                    End If
                    If Not IsDBNull(R.Item("planned_end_time")) Then
                        If Not IsDate(R.Item("planned_end_time")) Then 'Format YYYYMMDDHHMISS
                            R.Item("planned_end_time") = get_pyramid_date(R.Item("planned_end_time"))
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmDetail_planning - UpdatePlannedOrdersData, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the planned orders after both fetches. Orders whose card is already in detail planning
    ''' are filtered out, so the same card never appears in both grids.
    ''' </summary>
    Private Sub bgwGet_planned_orders_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwGet_planned_orders.RunWorkerCompleted
        Dim topIndex, focusedRowHandle As Integer
        Try
            topIndex = gvPlanned_orders.TopRowIndex
            focusedRowHandle = gvPlanned_orders.FocusedRowHandle
            Dim expression As String
            ' Builds a DataView filter such as card_no not in ('A12', 'O''K'); single quotes
            ' inside a card number are doubled so they cannot end the literal.
            If ds_is_valid(dsCard_no) AndAlso dsCard_no.Tables(0).Rows.Count > 0 Then
                expression = "card_no not in ("
                For i As Integer = 0 To dsCard_no.Tables(0).Rows.Count - 1
                    Dim rowItem As DataRow = dsCard_no.Tables(0).Rows(i)
                    expression += ("'" & rowItem("card_no").ToString().Replace("'", "''") & "'")
                    If i < dsCard_no.Tables(0).Rows.Count - 1 Then
                        expression += ", "
                    Else
                        expression += ")"
                    End If

                Next
            End If
            ' When no card numbers came back, expression is still Nothing, and the RowFilter set
            ' below applies no filter, so every order is shown.
            logg("frmDetail_planning, bgwGet_planned_orders_RunWorkerCompleted, expression: " & expression)
            ' A result table named "call_status" leaves the grid unchanged. If dsPlanned_orders is
            ' Nothing, this line throws and the Catch block clears the grid.
            If dsPlanned_orders.Tables(0).TableName <> "call_status" Then
                ' The loop below only writes each card number to the log before the filter is
                ' applied.
                Dim dv_planned_order As New DataView(dsPlanned_orders.Tables(0))
                For Each tmp_row As DataRow In dv_planned_order.Table.Rows
                    If tmp_row.Table.Columns.Contains("card_no") Then
                        logg("card_no: " & tmp_row.Item("card_no"))
                    Else
                        logg("row table does not contain card_no?")
                    End If

                Next
                dv_planned_order.RowFilter = expression
                logg("frmDetail_planning, bgwGet_planned_orders_RunWorkerCompleted, expression applied to ds planned orders")
                ' ToTable copies only the rows that pass the filter into a new table, so the grid
                ' does not depend on the view's filter.
                gcPlanned_orders.DataSource = dv_planned_order.ToTable
                TranslateGrid(gvPlanned_orders)
                AdjustPlannedOrderGrid()
                ' The load time and title are updated only after a successful bind.
                dtPlanned_orders_loaded = Now
                PrintHeader()
                ' Selection is restored before the scroll and focus values, so setting the focus
                ' does not overwrite the restored selection.
                loadSelectionOrderPlanning()
                gvPlanned_orders.TopRowIndex = topIndex
                gvPlanned_orders.FocusedRowHandle = focusedRowHandle
            End If

        Catch ex As Exception
            logg("Exception in frmDetail_planning - bgwGet_planned_orders_RunWorkerCompleted, message: " & ex.Message)
            gcPlanned_orders.DataSource = Nothing
        Finally
            gcPlanned_orders.Enabled = True
            btnAdd_to_detail_planning.Enabled = True
            btnReload_planned_orders.Enabled = True
            If Not bgwGet_detail_planning.IsBusy Then
                btnChange_machine.Enabled = True
            End If

        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as AdjustDetailPlanningGrid. Here the weight column is the scaled integer
    ''' written by UpdatePlannedOrdersData, and the planned quantity is formatted with group
    ''' separators and no decimals.
    ''' </summary>
    Private Sub AdjustPlannedOrderGrid()
        Try
            For Each tmpColumn As Columns.GridColumn In gvPlanned_orders.Columns
                tmpColumn.Visible = False
            Next
            ShowColumn(gvPlanned_orders, "work_order_no", 0)
            ShowColumn(gvPlanned_orders, "op_number", 1)
            ShowColumn(gvPlanned_orders, "card_no", 2)
            ShowColumn(gvPlanned_orders, "part_no", 3)
            ShowColumn(gvPlanned_orders, "part_description", 4)
            ShowColumn(gvPlanned_orders, "unit_weight", 5)
            ShowColumn(gvPlanned_orders, "tool_id", 6)
            ShowColumn(gvPlanned_orders, "planned_op_qty", 7)
            ShowColumn(gvPlanned_orders, "planned_start_time", 8)
            ShowColumn(gvPlanned_orders, "planned_end_time", 9)

            ' A missing planned_op_qty column makes this throw; the exception is logged after the
            ' preceding columns have been arranged.
            gvPlanned_orders.Columns("planned_op_qty").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            gvPlanned_orders.Columns("planned_op_qty").DisplayFormat.FormatString = "n0"
            gvPlanned_orders.BestFitColumns()
        Catch ex As Exception
            logg("Exception in frmDetail_planning - AdjustPlannedOrderGrid, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends one planned-order row to the service as a new detail-planning row. It returns True
    ''' only when the service accepts it; any rejection shows a message for that work order and
    ''' returns False.
    ''' </summary>
    Private Function AddRowToDetailPlanning(ByVal row_handle As Integer) As Boolean

        Try
            ' Each cell is read through the view, so values reflect the filtered and converted
            ' table, and DBNull becomes an empty string or 0.
            Dim strWork_order_no As String = IIf(IsDBNull(gvPlanned_orders.GetRowCellValue(row_handle, "work_order_no")), "", gvPlanned_orders.GetRowCellValue(row_handle, "work_order_no"))
            Dim strCard_no As String = IIf(IsDBNull(gvPlanned_orders.GetRowCellValue(row_handle, "card_no")), "", gvPlanned_orders.GetRowCellValue(row_handle, "card_no"))
            Dim strPart_no As String = IIf(IsDBNull(gvPlanned_orders.GetRowCellValue(row_handle, "part_no")), "", gvPlanned_orders.GetRowCellValue(row_handle, "part_no"))
            Dim strPart_description As String = IIf(IsDBNull(gvPlanned_orders.GetRowCellValue(row_handle, "part_description")), "", gvPlanned_orders.GetRowCellValue(row_handle, "part_description"))
            Dim strTool_id As String = IIf(IsDBNull(gvPlanned_orders.GetRowCellValue(row_handle, "tool_id")), "", gvPlanned_orders.GetRowCellValue(row_handle, "tool_id"))
            Dim intOp_no As Integer = IIf(IsDBNull(gvPlanned_orders.GetRowCellValue(row_handle, "op_number")), 0, gvPlanned_orders.GetRowCellValue(row_handle, "op_number"))
            Dim intPlanned_qty As Integer = IIf(IsDBNull(gvPlanned_orders.GetRowCellValue(row_handle, "planned_op_qty")), 0, gvPlanned_orders.GetRowCellValue(row_handle, "planned_op_qty"))

            ' A missing end time falls back to the current time, and that value is sent as the
            ' delivery date.
            Dim dtDelivery_date As DateTime = IIf(IsDBNull(gvPlanned_orders.GetRowCellValue(row_handle, "planned_end_time")), Now, gvPlanned_orders.GetRowCellValue(row_handle, "planned_end_time"))
            ' unit_weight has already been multiplied by 1000 in UpdatePlannedOrdersData, so the
            ' scaled integer is what is sent.
            Dim dblPart_weight As Double = IIf(IsDBNull(gvPlanned_orders.GetRowCellValue(row_handle, "unit_weight")), 0, gvPlanned_orders.GetRowCellValue(row_handle, "unit_weight"))
            Dim dblPlan_cycle_time As Double = IIf(IsDBNull(gvPlanned_orders.GetRowCellValue(row_handle, "plan_cycle_time")), 0, gvPlanned_orders.GetRowCellValue(row_handle, "plan_cycle_time"))
            Dim dblPlan_setup_time As Double = IIf(IsDBNull(gvPlanned_orders.GetRowCellValue(row_handle, "planned_setup_time")), 0, gvPlanned_orders.GetRowCellValue(row_handle, "planned_setup_time"))
            Dim dblQuantity_per_package As Double
            ' Read in its own Try so that a failed read or conversion leaves the value at 0
            ' instead of abandoning the whole row.
            Try
                dblQuantity_per_package = IIf(IsDBNull(gvPlanned_orders.GetRowCellValue(row_handle, "quantity_per_package")), 0, gvPlanned_orders.GetRowCellValue(row_handle, "quantity_per_package"))
            Catch ex As Exception
                dblQuantity_per_package = 0
            End Try

            ' For company "1001" the quantity per package is always sent as 5, whatever the row
            ' says.
            If StrCompany_id = "1001" Then
                dblQuantity_per_package = 5
            End If

            ' On machines that allow zero weight, any weight that is not positive is replaced by
            ' 1. For example, a weight of 0 on such a machine becomes 1 and passes the check
            ' below.
            If Not dblPart_weight > 0 And bolAllow_zero_weight Then
                dblPart_weight = 1
            End If

            ' On machines that allow a missing tool, an empty tool id becomes "default" so the
            ' tool check below passes.
            If String.IsNullOrEmpty(strTool_id) And bolAllow_no_tool Then
                strTool_id = "default"
            End If


            ' A row is sent only if it has a positive weight and a tool id; otherwise the matching
            ' message is shown and the function returns False.
            If dblPart_weight > 0 Then
                If Not String.IsNullOrEmpty(strTool_id) Then
                    ' The delivery date is sent as text in the yyyy-MM-dd HH:mm:ss format.
                    If objws.fensavo_create_detail_planning_16_1_103(
                        StrCompany_id, StrCompany_key,
                        strMachine_id, strWork_order_no, intOp_no,
                        strCard_no, strPart_no, strPart_description,
                        intPlanned_qty, strTool_id, dblPart_weight,
                        dtDelivery_date.ToString("yyyy-MM-dd HH:mm:ss"),
                        dblPlan_cycle_time, dblPlan_setup_time,
                        dblQuantity_per_package) Then

                        Return True
                    Else
                        MsgBox("Order " & strWork_order_no & ": " & tlFensavo.Tl(5617), vbInformation, tlFensavo.Tl(2495)) ''Det gick inte lägga till plannerad order"
                    End If
                Else
                    MsgBox("Order " & strWork_order_no & ": " & tlFensavo.Tl(5618)) '"Verktyget som dettta delflöde är planerat på, är inte kopplat till en maskin")
                End If
            Else
                MsgBox("Order " & strWork_order_no & ": " & tlFensavo.Tl(5619)) '"Informationen om enhetsvikten saknas för delflödet")
            End If

        Catch ex As Exception
            logg("Exception in frmDetail_planning - AddRowToDetailPlanning, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Adds every selected planned order one at a time. A rejected row shows its own message and
    ''' does not stop the others.
    ''' </summary>
    Private Sub btnAdd_to_detail_planning_Click(sender As Object, e As EventArgs) Handles btnAdd_to_detail_planning.Click
        Try
            If gvPlanned_orders.SelectedRowsCount >= 1 Then
                Dim count As Integer = 0
                ' The selection is read again for each index; it does not change during the loop
                ' because the reloads only start afterwards.
                For i As Integer = 0 To gvPlanned_orders.GetSelectedRows.Length - 1
                    Dim row_handle As Integer = gvPlanned_orders.GetSelectedRows(i)
                    If AddRowToDetailPlanning(row_handle) Then
                        count += 1
                    End If

                Next
                ' Both grids are reloaded only when at least one row was accepted: the new row
                ' appears above, and its card is filtered out below.
                If count >= 1 Then
                    loadDetailPlanning()
                    loadPlannedOrders()
                End If
            Else
                MsgBox(tlFensavo.Tl(5551), vbInformation, tlFensavo.Tl(5243)) '"En order måste vara markerad för att kunna lägga till")
            End If
        Catch ex As Exception
            logg("Exception in frmDetail_planning - btnAdd_to_detail_planning_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Holding Shift while clicking chooses the forced removal by record number; a plain click uses
    ''' the checked removal.
    ''' </summary>
    Private Sub btnRemove_from_detail_planning_Click(sender As Object, e As EventArgs) Handles btnRemove_from_detail_planning.Click
        Try
            ' Control.ModifierKeys reads the keyboard state at the moment the click is handled.
            If Control.ModifierKeys.HasFlag(Keys.Shift) Then
                ForceDeleteFromDetailPlanning()
            Else
                DeleteFromDetailPlanning()

            End If
        Catch ex As Exception
            logg("Exception in frmDetail_planning - btnAdd_to_detail_planning_Click, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Removes exactly one selected row by its record_no after a Yes/No confirmation, without the
    ''' lock, bundle and status checks of DeleteFromDetailPlanning.
    ''' </summary>
    Private Sub ForceDeleteFromDetailPlanning()
        Try
            If gvDetail_planning.SelectedRowsCount = 1 Then
                Dim intRow_handle As Integer = gvDetail_planning.GetSelectedRows(0)
                ' A null record_no is sent as -1.
                Dim intRecord_no As Integer = IIf(IsDBNull(gvDetail_planning.GetRowCellValue(intRow_handle, "record_no")), -1, gvDetail_planning.GetRowCellValue(intRow_handle, "record_no"))
                If XtraMessageBox.Show(tlFensavo.Tl(5620), tlFensavo.Tl(3379), MessageBoxButtons.YesNo) = DialogResult.Yes Then
                    If objws.fensavo_force_delete_detail_planning_row(StrCompany_id, StrCompany_key, intRecord_no) Then
                        loadDetailPlanning()
                        loadPlannedOrders()
                    Else
                        MsgBox(tlFensavo.Tl(5621), vbInformation, tlFensavo.Tl(3379)) 'Det gick inte markera raden som borttagen")
                    End If

                End If
            Else
                MsgBox(tlFensavo.Tl(5622), vbInformation, tlFensavo.Tl(3379)) 'Markera endast en rad
            End If

        Catch ex As Exception
            logg("Exception in frmDetail_planning - DeleteFromDetailPlanning, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Removes one selected detail row only if it is not locked, not in a bundle and has status 0.
    ''' Each rule that fails shows its own message instead.
    ''' </summary>
    Private Sub DeleteFromDetailPlanning()

        Try
            If gvDetail_planning.SelectedRowsCount = 1 Then
                Dim intRow_handle As Integer = gvDetail_planning.GetSelectedRows(0)
                ' Callers treat a True result from IsLocked as a row that must not be changed.
                If Not IsLocked(intRow_handle) Then
                    Dim intBundle_no As Integer = IIf(IsDBNull(gvDetail_planning.GetRowCellValue(intRow_handle, "bundle_no")), -1, gvDetail_planning.GetRowCellValue(intRow_handle, "bundle_no"))
                    ' A null bundle_no is read as -1, which means the row is not bundled. Bundled
                    ' rows must be taken out of their bundle before removal.
                    If intBundle_no = -1 Then
                        ' A null status counts as 0, so such a row can be removed.
                        Dim intStatus As Integer = IIf(IsDBNull(gvDetail_planning.GetRowCellValue(intRow_handle, "status")), 0, gvDetail_planning.GetRowCellValue(intRow_handle, "status"))
                        If intStatus = 0 Then
                            ' This local variable hides the form's strMachine_id, so the removal
                            ' uses the machine stored on the row rather than the machine selected
                            ' on the form.
                            Dim strMachine_id As String = IIf(IsDBNull(gvDetail_planning.GetRowCellValue(intRow_handle, "machine_id")), "", gvDetail_planning.GetRowCellValue(intRow_handle, "machine_id"))
                            Dim strCard_no As String = IIf(IsDBNull(gvDetail_planning.GetRowCellValue(intRow_handle, "card_no")), "", gvDetail_planning.GetRowCellValue(intRow_handle, "card_no"))
                            Dim strWork_order_no As String = IIf(IsDBNull(gvDetail_planning.GetRowCellValue(intRow_handle, "work_order_no")), "", gvDetail_planning.GetRowCellValue(intRow_handle, "work_order_no"))
                            Dim intOp_no As Integer = IIf(IsDBNull(gvDetail_planning.GetRowCellValue(intRow_handle, "op_no")), -1, gvDetail_planning.GetRowCellValue(intRow_handle, "op_no"))
                            ' The row is identified by machine, card, work order and operation,
                            ' not by record_no; on success both grids are reloaded so the order
                            ' reappears in the lower grid.
                            If objws.fensavo_delete_from_detail_planning(StrCompany_id, StrCompany_key, strMachine_id, strCard_no, strWork_order_no, intOp_no) Then
                                loadDetailPlanning()
                                loadPlannedOrders()
                            Else
                                MsgBox(tlFensavo.Tl(5617), vbInformation, tlFensavo.Tl(2495))
                            End If
                        Else
                            MsgBox(tlFensavo.Tl(5623), vbExclamation, tlFensavo.Tl(1306)) '"Order raden är påbörjad. Kan inte ta bort raden")
                        End If
                    Else
                        MsgBox(tlFensavo.Tl(5624), vbInformation, tlFensavo.Tl(1306)) '"Raderna måste tas bort från buntarna innan dessa kan tas bort från detaljplanering")
                    End If
                Else
                    MsgBox(tlFensavo.Tl(5625), vbExclamation, tlFensavo.Tl(1306)) '"Raden är påbörjad. Kan inte ta bort raden")
                End If
            Else
                MsgBox(tlFensavo.Tl(5626), vbInformation, tlFensavo.Tl(5243)) '"Markera endast en rad")
            End If
        Catch ex As Exception
            logg("Exception in frmDetail_planning - DeleteFromDetailPlanning, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Chooses how many selected rows make up a bundle from intBundle_Size, which the Machine_id
    ''' setter sets. Any other size shows a message, and exceptions from the create methods are
    ''' logged here.
    ''' </summary>
    Private Sub btnCreate_bundle_Click(sender As Object, e As EventArgs) Handles btnCreate_bundle.Click
        Try
            If intBundle_Size = 4 Then
                CreateFourBundle()
            ElseIf intBundle_Size = 2 Then
                CreateTwoBundle()
            ElseIf intBundle_Size = 1 Then
                CreateOneBundle()
            Else
                MsgBox(tlFensavo.Tl(6155) & ".", vbExclamation, tlFensavo.Tl(5243))
            End If
        Catch ex As Exception
            logg("Exception in frmDetail_planning - btnCreate_bundle_Click, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Bundles exactly one selected row, identified by its record_no. A null start time fails the
    ''' Date conversion and is logged by the caller's Catch block.
    ''' </summary>
    Private Sub CreateOneBundle()
        Dim intFirst_record_no As Integer
        Dim bolHaving_tail As Boolean
        Dim strDelivery_date As String

        If gvDetail_planning.SelectedRowsCount = 1 Then
            intFirst_record_no = gvDetail_planning.GetRowCellValue(gvDetail_planning.GetSelectedRows(0), "record_no")
            Dim crm_delievery_date As Date = gvDetail_planning.GetRowCellValue(gvDetail_planning.GetSelectedRows(0), "planned_start_time")
            Dim crm_delievery_date_date As Date = crm_delievery_date.Date

            Dim select_me_tail As Integer = 1

            Select Case select_me_tail
                Case 1
                    bolHaving_tail = False
                Case 2
                    bolHaving_tail = True
                Case Else
                    bolHaving_tail = False
            End Select

            ' Only the detail grid is reloaded, because bundling does not change which planned
            ' orders are hidden.
            If objws.fensavo_create_detail_planning_bundle_with_one_order(StrCompany_id, StrCompany_key, intFirst_record_no, bolHaving_tail, strDelivery_date) Then
                loadDetailPlanning()
            Else
                MsgBox(tlFensavo.Tl(5552) & ".", vbExclamation, tlFensavo.Tl(5518)) '"Buntskapande misslyckades")
            End If

        Else
            MsgBox("Var god välj en order att skapa bunt av", vbInformation, tlFensavo.Tl(5518))
        End If


    End Sub

    ''' <summary>
    ''' Bundles exactly two selected rows. When their start dates fall on different days, the user
    ''' chooses which date the bundle uses, or cancels the bundle.
    ''' </summary>
    Private Sub CreateTwoBundle()
        Dim intFirst_record_no As Integer
        Dim intSecond_record_no As Integer
        Dim dtFirst_delivery_date, dtSecond_delivery_date As DateTime
        Dim bolCreate_bundle, bolChange_delivery_date As Boolean
        Dim strDelivery_date As String

        ' The rows' record numbers are sent in selection order.
        If gvDetail_planning.SelectedRowsCount = 2 Then
            intFirst_record_no = gvDetail_planning.GetRowCellValue(gvDetail_planning.GetSelectedRows(0), "record_no")
            intSecond_record_no = gvDetail_planning.GetRowCellValue(gvDetail_planning.GetSelectedRows(1), "record_no")
            ' Compares only the date part of each start time. The first date is kept, and any
            ' later different date is recorded as the second date.
            For i As Integer = 0 To gvDetail_planning.GetSelectedRows().Length - 1
                If dtFirst_delivery_date = Nothing Then
                    dtFirst_delivery_date = CDate(gvDetail_planning.GetRowCellValue(gvDetail_planning.GetSelectedRows(i), "planned_start_time")).Date
                ElseIf dtFirst_delivery_date <> CDate(gvDetail_planning.GetRowCellValue(gvDetail_planning.GetSelectedRows(i), "planned_start_time")).Date Then
                    dtSecond_delivery_date = CDate(gvDetail_planning.GetRowCellValue(gvDetail_planning.GetSelectedRows(i), "planned_start_time")).Date
                End If
            Next

            bolCreate_bundle = True
            bolChange_delivery_date = False
            ' A DateTime left at Nothing equals MinValue, so the dialog opens only when a second,
            ' different date was found. On the same day the change flag stays False and no date is
            ' chosen.
            If dtSecond_delivery_date <> Nothing AndAlso dtFirst_delivery_date <> dtSecond_delivery_date Then
                Dim frm As New frmDetail_planning_new_delivery_date(dtFirst_delivery_date, dtSecond_delivery_date)
                frm.ShowDialog(Me)
                ' Cancelling the dialog clears both flags, so no bundle is created. Choosing a
                ' date sends it in yyyy-MM-dd format with the change flag set.
                bolCreate_bundle = frm.Selected
                bolChange_delivery_date = frm.Selected
                If frm.Selected Then
                    strDelivery_date = frm.SelectedDate.ToString("yyyy-MM-dd")
                Else
                    strDelivery_date = ""
                End If
            End If


            ' bolCreate_bundle is True unless the date dialog was cancelled.
            If bolCreate_bundle Then
                If objws.fensavo_create_detail_planning_bundle_with_two_orders(StrCompany_id, StrCompany_key, intFirst_record_no, intSecond_record_no, bolChange_delivery_date, strDelivery_date) Then
                    loadDetailPlanning()
                Else
                    MsgBox(tlFensavo.Tl(5552) & ".", vbExclamation, tlFensavo.Tl(5518)) '"Buntskapande misslyckades")
                End If
            End If
        Else
            MsgBox(tlFensavo.Tl(6156), vbInformation, tlFensavo.Tl(5518))
        End If
    End Sub

    ''' <summary>
    ''' Same as CreateTwoBundle but for exactly four selected rows, sent to the four-order service
    ''' call.
    ''' </summary>
    Private Sub CreateFourBundle()

        Dim intFirst_record_no As Integer
        Dim intSecond_record_no As Integer
        Dim intThird_record_no As Integer
        Dim intFourth_record_no As Integer
        Dim dtFirst_delivery_date, dtSecond_delivery_date As DateTime
        Dim bolCreate_bundle, bolChange_delivery_date As Boolean
        Dim strDelivery_date As String

        ' Any other selection count shows a message and nothing is sent.
        If gvDetail_planning.SelectedRowsCount = 4 Then
            intFirst_record_no = gvDetail_planning.GetRowCellValue(gvDetail_planning.GetSelectedRows(0), "record_no")
            intSecond_record_no = gvDetail_planning.GetRowCellValue(gvDetail_planning.GetSelectedRows(1), "record_no")
            intThird_record_no = gvDetail_planning.GetRowCellValue(gvDetail_planning.GetSelectedRows(2), "record_no")
            intFourth_record_no = gvDetail_planning.GetRowCellValue(gvDetail_planning.GetSelectedRows(3), "record_no")
            ' Only two dates are kept. The second is overwritten by each later date that differs
            ' from the first, so start days D1, D2, D1, D3 offer D1 and D3 in the dialog.
            For i As Integer = 0 To gvDetail_planning.GetSelectedRows().Length - 1
                If dtFirst_delivery_date = Nothing Then
                    dtFirst_delivery_date = CDate(gvDetail_planning.GetRowCellValue(gvDetail_planning.GetSelectedRows(i), "planned_start_time")).Date
                ElseIf dtFirst_delivery_date <> CDate(gvDetail_planning.GetRowCellValue(gvDetail_planning.GetSelectedRows(i), "planned_start_time")).Date Then
                    dtSecond_delivery_date = CDate(gvDetail_planning.GetRowCellValue(gvDetail_planning.GetSelectedRows(i), "planned_start_time")).Date
                End If
            Next

            bolCreate_bundle = True
            bolChange_delivery_date = False
            ' The dialog is shown only when at least two different days were found among the four
            ' rows.
            If dtSecond_delivery_date <> Nothing AndAlso dtFirst_delivery_date <> dtSecond_delivery_date Then
                Dim frm As New frmDetail_planning_new_delivery_date(dtFirst_delivery_date, dtSecond_delivery_date)
                frm.ShowDialog(Me)
                bolCreate_bundle = frm.Selected
                bolChange_delivery_date = frm.Selected
                If frm.Selected Then
                    strDelivery_date = frm.SelectedDate.ToString("yyyy-MM-dd")
                Else
                    strDelivery_date = ""
                End If
            End If


            If bolCreate_bundle Then
                If objws.fensavo_create_detail_planning_bundle(StrCompany_id, StrCompany_key, intFirst_record_no, intSecond_record_no, intThird_record_no, intFourth_record_no, bolChange_delivery_date, strDelivery_date) Then
                    loadDetailPlanning()
                Else
                    MsgBox(tlFensavo.Tl(5552) & ".", vbExclamation, tlFensavo.Tl(5518)) '"Buntskapande misslyckades")
                End If
            End If
        Else
            MsgBox(tlFensavo.Tl(5553), vbInformation, tlFensavo.Tl(5518))

        End If
    End Sub

    ''' <summary>
    ''' Splits the whole bundle that the single selected row belongs to; the service receives only
    ''' the bundle number.
    ''' </summary>
    Private Sub btnSplit_bundle_Click(sender As Object, e As EventArgs) Handles btnSplit_bundle.Click
        Try
            ' The row must be the only one selected; a locked row cannot have its bundle split.
            If gvDetail_planning.SelectedRowsCount = 1 Then
                Dim intRow_handle As Integer = gvDetail_planning.GetSelectedRows(0)
                If Not IsLocked(intRow_handle) Then
                    Dim intBundle_no As Integer = IIf(IsDBNull(gvDetail_planning.GetRowCellValue(gvDetail_planning.GetSelectedRows(0), "bundle_no")), -1, gvDetail_planning.GetRowCellValue(gvDetail_planning.GetSelectedRows(0), "bundle_no"))
                    ' Here only a bundle number above 0 counts as a bundle, so both a null value
                    ' (read as -1) and 0 are rejected with a message.
                    If intBundle_no > 0 Then
                        ' On success only the detail grid is reloaded, and the RowStyle handler
                        ' then colours the freed rows again.
                        If objws.fensavo_split_detail_planning_bundle(StrCompany_id, StrCompany_key, intBundle_no) Then
                            loadDetailPlanning()
                        Else
                            MsgBox(tlFensavo.Tl(5554), vbExclamation, tlFensavo.Tl(5519)) '"Gick inte dela bunt - kontakta IT")
                        End If
                    Else
                        MsgBox(tlFensavo.Tl(5555), vbInformation, tlFensavo.Tl(5519)) '"Markerad rad har inget buntnummer")

                    End If
                Else
                    MsgBox(tlFensavo.Tl(5556), vbExclamation, tlFensavo.Tl(5519)) '"Raden är påbörjad. Kan inte dela bunt")
                End If
            Else
                MsgBox(tlFensavo.Tl(5557), vbInformation, tlFensavo.Tl(5519)) '"Den valda rader måste ha samma bundet nummer")

            End If

        Catch ex As Exception
            logg("Exception in frmDetail_planning - btnSplit_bundle_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Colours each detail row by bundle so consecutive bundles alternate between two light shades,
    ''' and a bundle first seen on a locked row gets gray. The colour cache is reset by
    ''' loadDetailPlanning.
    ''' </summary>
    Private Sub GridView1_RowStyle(sender As Object, e As RowStyleEventArgs) Handles gvDetail_planning.RowStyle
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        ' Negative handles belong to group and special rows and are left unstyled.
        If e.RowHandle >= 0 Then
            ' Rows without a bundle (null read as -1) keep the default appearance.
            Dim bundle_no As Integer = IIf(IsDBNull(View.GetRowCellValue(e.RowHandle, View.Columns("bundle_no"))), -1, View.GetRowCellValue(e.RowHandle, View.Columns("bundle_no")))

            If bundle_no > 0 Then
                ' A bundle that has already been coloured reuses its cached colour, so repainting
                ' one row does not change another row's colour.
                If dictBundle_color.ContainsKey(bundle_no) Then
                    e.Appearance.BackColor = dictBundle_color.Item(bundle_no)
                Else
                    ' The first row seen of a locked bundle sets gray, and the next unlocked
                    ' bundle then switches to index 1.
                    If IsLocked(e.RowHandle) Then
                        'bundle started. Locked.
                        row_style_bundle_no = bundle_no
                        row_style_bundle_color = BundleColor(0)

                    Else
                        ' The first unlocked bundle after a reset starts with index 1.
                        If row_style_bundle_no = -1 Then
                            row_style_bundle_no = bundle_no
                            row_style_bundle_color = BundleColor(1)
                        End If
                        ' A new bundle alternates the shade. For bundles 5, 5, 7, 9, bundle 5 gets
                        ' index 1, bundle 7 gets index 2 and bundle 9 gets index 1 again.
                        If bundle_no <> row_style_bundle_no Then
                            row_style_bundle_no = bundle_no
                            If row_style_bundle_color = BundleColor(0) Then
                                row_style_bundle_color = BundleColor(1)
                            ElseIf row_style_bundle_color = BundleColor(1) Then
                                row_style_bundle_color = BundleColor(2)
                            Else
                                row_style_bundle_color = BundleColor(1)
                            End If
                        End If
                    End If
                    e.Appearance.BackColor = row_style_bundle_color
                    ' Add runs only when the key is absent, because this branch is reached only
                    ' after ContainsKey returned False.
                    dictBundle_color.Add(bundle_no, row_style_bundle_color)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Collapses or restores the layout row that holds the planned-orders group and swaps the
    ''' button caption to match.
    ''' </summary>
    Private Sub btnShow_hide_planned_orders_Click(sender As Object, e As EventArgs) Handles btnShow_hide_planned_orders.Click
        Try
            ' Checks column 0 of every row index; GetControlFromPosition returns Nothing for an
            ' empty cell, which never equals the group control.
            For i As Integer = 0 To tblpMain_layout.RowCount
                Dim control As Control = tblpMain_layout.GetControlFromPosition(0, i)

                If groupControlPlannedOrders.Equals(control) Then
                    ' A height of 0 hides the row; any other height is treated as visible, and
                    ' showing it restores a height of 50.
                    If tblpMain_layout.RowStyles(i).Height = 0 Then
                        tblpMain_layout.RowStyles(i).Height = 50
                        btnShow_hide_planned_orders.Text = tlFensavo.Tl(5405)
                    Else
                        tblpMain_layout.RowStyles(i).Height = 0
                        btnShow_hide_planned_orders.Text = tlFensavo.Tl(5566)
                    End If
                End If

            Next
        Catch ex As Exception
            logg("Exception in frmDetail_planning - btnShow_hide_planned_orders_Click, message: " & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Reloads both lists; each loader ignores the request while its worker is already busy.
    ''' </summary>
    Private Sub btnReload_planned_orders_Click(sender As Object, e As EventArgs) Handles btnReload_planned_orders.Click
        loadPlannedOrders()
        loadDetailPlanning()
    End Sub

    ''' <summary>
    ''' Asks the service to split one unbundled, unstarted detail row identified by machine and
    ''' card. Every rule that fails shows its own message.
    ''' </summary>
    Private Sub btnSplit_order_Click(sender As Object, e As EventArgs) Handles btnSplit_order.Click
        Dim strCard_no As String
        Dim strMachine_id As String
        Dim intRow_handle As Integer
        Dim intBundle_no As Integer
        Dim intStatus As Integer
        Dim intPlanned_qty As Integer
        Try
            If gvDetail_planning.SelectedRowsCount = 1 Then
                intRow_handle = gvDetail_planning.GetSelectedRows(0)
                ' A null card or machine cannot be converted to String and throws; the Catch block
                ' then logs it and shows the general split-error message.
                strCard_no = gvDetail_planning.GetRowCellValue(intRow_handle, "card_no")
                strMachine_id = gvDetail_planning.GetRowCellValue(intRow_handle, "machine_id")
                intBundle_no = IIf(IsDBNull(gvDetail_planning.GetRowCellValue(intRow_handle, "bundle_no")), -1, gvDetail_planning.GetRowCellValue(intRow_handle, "bundle_no"))
                ' Unlike DeleteFromDetailPlanning, a null status here is read as -1, so only a row
                ' with status exactly 0 can be split.
                intStatus = IIf(IsDBNull(gvDetail_planning.GetRowCellValue(intRow_handle, "status")), -1, gvDetail_planning.GetRowCellValue(intRow_handle, "status"))
                intPlanned_qty = IIf(IsDBNull(gvDetail_planning.GetRowCellValue(intRow_handle, "planned_qty")), -1, gvDetail_planning.GetRowCellValue(intRow_handle, "planned_qty"))
                ' Only rows without a bundle can be split.
                If intBundle_no = -1 Then
                    If intStatus = 0 Then
                        If Not String.IsNullOrEmpty(strCard_no) AndAlso
                                Not String.IsNullOrEmpty(strMachine_id) Then
                            ' With the minimum at 0, any positive planned quantity passes; a null
                            ' quantity is read as -1 and is rejected.
                            If intPlanned_qty > intMin_allowed_split_planned_qty Then
                                ' The row's own machine_id is sent, because the local
                                ' strMachine_id hides the form field; on success only the detail
                                ' grid is reloaded.
                                If objws.fensavo_split_detail_planning_order(StrCompany_id, StrCompany_key, strMachine_id, strCard_no) Then
                                    loadDetailPlanning()
                                Else
                                    MsgBox(tlFensavo.Tl(5559), vbExclamation, tlFensavo.Tl(5558)) ' "Gick inte dela order rad - kontakta IT")
                                End If
                            Else
                                MsgBox(tlFensavo.Tl(5560) & " " & intMin_allowed_split_planned_qty & ".", vbExclamation, tlFensavo.Tl(5558))
                            End If
                        Else
                            MsgBox(tlFensavo.Tl(5561) & " [" & strCard_no & "] " & tlFensavo.Tl(3483) & " [" & strMachine_id & "]", vbExclamation, tlFensavo.Tl(5558)) 'Order raden saknar kortnummer/maskin id
                        End If
                    Else
                        MsgBox(tlFensavo.Tl(5562), vbInformation, tlFensavo.Tl(5558)) 'Order raderns första operation är påbörjad. Kan inte dela raden
                    End If
                Else
                    MsgBox(tlFensavo.Tl(5563), vbInformation, tlFensavo.Tl(5558)) 'Raden är buntad. Kan inte dela order
                End If
            Else
                MsgBox(tlFensavo.Tl(5564), vbInformation, tlFensavo.Tl(5558)) 'Markera endast en rad
            End If


        Catch ex As Exception
            ' The error message is shown in addition to the log entry, so the user knows the split
            ' did not happen.
            logg("Exception in frmDetail_planning - btnSplit_order_Click, message: " & ex.Message)
            MsgBox(tlFensavo.Tl(5565), vbExclamation, tlFensavo.Tl(5558)) 'Ett fel uppstod i samband med att raden skulle delas
        End Try
    End Sub

    ''' <summary>
    ''' Moves the selected row's bundle earlier in the run order, but only if another bundle with
    ''' the same delivery day appears above it in the grid. A selection other than one row does
    ''' nothing.
    ''' </summary>
    Private Sub btnIncrease_priority_Click(sender As Object, e As EventArgs) Handles btnIncrease_priority.Click
        Try
            If gvDetail_planning.SelectedRowsCount = 1 Then
                Dim intRow_handle As Integer = gvDetail_planning.GetSelectedRows(0)
                If Not IsLocked(intRow_handle) Then

                    Dim dtDelivery_date As DateTime = gvDetail_planning.GetRowCellValue(intRow_handle, "delivery_date")
                    Dim intRun_order As Integer = gvDetail_planning.GetRowCellValue(intRow_handle, "run_order")
                    Dim intBundle_no As Integer = IIf(IsDBNull(gvDetail_planning.GetRowCellValue(intRow_handle, "bundle_no")), -1, gvDetail_planning.GetRowCellValue(intRow_handle, "bundle_no"))
                    Dim intNext_bundle_no As Integer
                    Dim dtNext_delivery_date As DateTime
                    Dim bolIncrease As Boolean = False
                    ' Null bundle numbers were read as -1, so an unbundled row gets the "not
                    ' bundled" message.
                    If intBundle_no > -1 Then
                        ' Scans from the selected row up to row 0. The selected row's own bundle
                        ' is skipped by the bundle-number comparison.
                        For i As Integer = intRow_handle To 0 Step -1
                            dtNext_delivery_date = gvDetail_planning.GetRowCellValue(i, "delivery_date")
                            intNext_bundle_no = IIf(IsDBNull(gvDetail_planning.GetRowCellValue(i, "bundle_no")), -1, gvDetail_planning.GetRowCellValue(i, "bundle_no"))
                            ' Delivery days are compared as yyyy-MM-dd text, so the time of day
                            ' does not matter. For example, bundle 12 at handle 5 with bundle 9
                            ' above it on the same day can be moved up.
                            If intNext_bundle_no > -1 AndAlso dtNext_delivery_date.ToString("yyyy-MM-dd") = dtDelivery_date.ToString("yyyy-MM-dd") AndAlso intNext_bundle_no <> intBundle_no Then
                                bolIncrease = True
                            End If
                        Next

                        ' With no earlier bundle on the same day there is nothing to swap with,
                        ' and a message explains this.
                        If bolIncrease Then
                            If objws.fensavo_increase_detail_planning_bundle_run_order(StrCompany_id, StrCompany_key, intBundle_no) Then
                                loadDetailPlanning()
                            Else
                                MsgBox(tlFensavo.Tl(5568), vbExclamation, tlFensavo.Tl(5567)) 'Det gick inte öka körordningen")
                            End If
                        Else
                            MsgBox(tlFensavo.Tl(5569))
                        End If
                    Else
                        MsgBox(tlFensavo.Tl(5570), vbInformation, tlFensavo.Tl(5567)) 'Raden är inte buntad")
                    End If


                Else
                    MsgBox(tlFensavo.Tl(5572), vbInformation, tlFensavo.Tl(5567)) 'Raden har startats. Kan ej öka körordning")
                End If

            End If
        Catch ex As Exception
            logg("Exception in frmDeail_planning - btnIncrease_priority_Click, message: " & ex.Message)
            MsgBox(tlFensavo.Tl(5573), vbExclamation, tlFensavo.Tl(5567)) ' "Ett fel uppstod i samband med att körordningen skulle ökas")
        End Try

    End Sub

    ''' <summary>
    ''' Mirror of btnIncrease_priority_Click: moves the bundle later only if another bundle with the
    ''' same delivery day appears below it.
    ''' </summary>
    Private Sub btnDecrease_priority_Click(sender As Object, e As EventArgs) Handles btnDecrease_priority.Click
        Try
            If gvDetail_planning.SelectedRowsCount = 1 Then
                Dim intRow_handle As Integer = gvDetail_planning.GetSelectedRows(0)
                If Not IsLocked(intRow_handle) Then

                    Dim dtDelivery_date As DateTime = gvDetail_planning.GetRowCellValue(intRow_handle, "delivery_date")
                    Dim intRun_order As Integer = gvDetail_planning.GetRowCellValue(intRow_handle, "run_order")
                    Dim intBundle_no As Integer = IIf(IsDBNull(gvDetail_planning.GetRowCellValue(intRow_handle, "bundle_no")), -1, gvDetail_planning.GetRowCellValue(intRow_handle, "bundle_no"))
                    Dim intNext_bundle_no As Integer
                    Dim dtNext_delivery_date As DateTime
                    Dim bolDecrease As Boolean = False
                    If intBundle_no > -1 Then
                        ' Scans from the selected row to the last row. Rows without a bundle are
                        ' skipped before their delivery date is read.
                        For i As Integer = intRow_handle To gvDetail_planning.RowCount - 1
                            If Not IsDBNull(gvDetail_planning.GetRowCellValue(i, "bundle_no")) Then
                                dtNext_delivery_date = gvDetail_planning.GetRowCellValue(i, "delivery_date")
                                intNext_bundle_no = IIf(IsDBNull(gvDetail_planning.GetRowCellValue(i, "bundle_no")), -1, gvDetail_planning.GetRowCellValue(i, "bundle_no"))
                                ' Same day comparison as for increasing priority, but toward the
                                ' bottom of the grid.
                                If intNext_bundle_no > -1 AndAlso dtNext_delivery_date.ToString("yyyy-MM-dd") = dtDelivery_date.ToString("yyyy-MM-dd") AndAlso intNext_bundle_no <> intBundle_no Then
                                    bolDecrease = True
                                End If
                            End If
                        Next

                        ' When no later bundle shares the day, nothing is sent and no message is
                        ' shown.
                        If bolDecrease Then
                            If objws.fensavo_decrease_detail_planning_bundle_run_order(StrCompany_id, StrCompany_key, intBundle_no) Then
                                loadDetailPlanning()
                            Else
                                MsgBox(tlFensavo.Tl(5574), vbExclamation, tlFensavo.Tl(5567))  'Det gick inte minska körordningen")
                            End If
                        End If
                    Else
                        MsgBox(tlFensavo.Tl(5575), vbInformation, tlFensavo.Tl(5567)) 'Raden är inte buntad")
                    End If


                Else
                    MsgBox(tlFensavo.Tl(5572), vbInformation, tlFensavo.Tl(5567)) 'Raden har startats. Kan ej minska körordning")
                End If

            End If
        Catch ex As Exception
            logg("Exception in frmDetail_planning - btnDecrease_priority_Click, message: " & ex.Message)
            MsgBox(tlFensavo.Tl(5576), vbExclamation, tlFensavo.Tl(5567)) 'Ett fel uppstod i samband med att körordningen skulle minskas")
        End Try
    End Sub

    ''' <summary>
    ''' Callers use a True result to block removing, splitting, reprioritising and bundle
    ''' recolouring of a row.
    ''' </summary>
    Private Function IsLocked(ByVal row_handle As Integer) As Boolean
        Try
            If row_handle < gvDetail_planning.RowCount Then
                Return (False)
            End If
        Catch ex As Exception
            logg("Exception in frmDetail_planning - IsLocked, message: " & ex.Message)
        End Try
        Return (False)
    End Function

    ''' <summary>
    ''' Supplies the value of the unbound image column for each detail row: the red image when
    ''' insert_pos is null, the green one otherwise.
    ''' </summary>
    Private Sub load_unbound_column_data(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles gvDetail_planning.CustomUnboundColumnData
        Try
            If Not IsDBNull(e.Column.FieldName) Then
                ' The grid is bound to a DataTable, so each row arrives as a DataRowView and
                ' hidden columns such as insert_pos can be read from it.
                Dim row As DataRowView = e.Row
                If e.Column.FieldName = "unbound_insert_pos" Then
                    'Check if Part belongs to tool
                    If IsDBNull(row.Item("insert_pos")) Then
                        ' The same two Image instances are shared by every row rather than being
                        ' loaded again for each cell.
                        e.Value = imgNo_tool
                    Else
                        e.Value = imgTool
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Error in ucStop_reason - load_unbound_column_data, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Books the bundle of the single selected row onto a machine chosen in a dialog. The dialog
    ''' starts with the row's current booked machine, and the change applies to the whole bundle.
    ''' </summary>
    Private Sub btnMachine_booking_Click(sender As Object, e As EventArgs) Handles btnMachine_booking.Click
        Try
            If gvDetail_planning.SelectedRowsCount = 1 Then

                Dim intRow_handle As Integer = gvDetail_planning.GetSelectedRows(0)
                ' A null booked machine opens the dialog with an empty id.
                Dim strMachine_id As String = IIf(IsDBNull(gvDetail_planning.GetRowCellValue(intRow_handle, "booked_machine_id")), "", gvDetail_planning.GetRowCellValue(intRow_handle, "booked_machine_id"))
                Dim intBundle_no As Integer = IIf(IsDBNull(gvDetail_planning.GetRowCellValue(intRow_handle, "bundle_no")), -1, gvDetail_planning.GetRowCellValue(intRow_handle, "bundle_no"))
                ' Only bundled rows can be booked; a null bundle number is read as -1.
                If intBundle_no > -1 Then
                    Dim frm As New frmDetail_planning_machine_booking
                    frm.Machine_id = strMachine_id
                    frm.ShowDialog()
                    If frm.Ok Then
                        ' The machine id that the user chose in the dialog is sent; on success
                        ' only the detail grid is reloaded.
                        If objws.fensavo_update_detail_planning_bundle_booked_machine_id(StrCompany_id, StrCompany_key, intBundle_no, frm.Machine_id) Then
                            loadDetailPlanning()
                        Else
                            MsgBox(tlFensavo.Tl(5577), vbCritical, tlFensavo.Tl(4558)) ' "Kunde inte uppdatera raden")
                        End If

                    End If
                Else
                    MsgBox(tlFensavo.Tl(5578), vbInformation, tlFensavo.Tl(4558))
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmDetail_planning - btnMachine_booking_Click, message: " & ex.Message)
            MsgBox(tlFensavo.Tl(5579), vbExclamation, tlFensavo.Tl(4558))
        End Try
    End Sub

    ''' <summary>
    ''' Lets the user pick another machine. Assigning through the Machine_id property runs the
    ''' setter, which applies the new bundle rules and reloads both grids.
    ''' </summary>
    Private Sub btnChange_machine_Click(sender As Object, e As EventArgs) Handles btnChange_machine.Click
        Try
            Dim frm As New frmDetail_planning_machine_selection
            frm.Machine_id = Machine_id
            frm.ShowDialog(Me)
            If frm.Ok Then
                ' Nothing changes unless the dialog reports Ok.
                Machine_id = frm.Machine_id


            End If
        Catch ex As Exception
            logg("Exception in frmDetail_planning - btnChange_machine_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the translated captions for the form, group boxes and buttons.
    ''' </summary>
    Private Sub translate_form()
        ' The title set here is replaced by PrintHeader once planned orders have loaded.
        Me.Text = tlFensavo.Tl(5243)
        groupControlDetailPlanning.Text = tlFensavo.Tl(5243)
        groupControlPlannedOrders.Text = tlFensavo.Tl(2568)
        btnAdd_to_detail_planning.Text = tlFensavo.Tl(401)
        btnRemove_from_detail_planning.Text = tlFensavo.Tl(1981)
        btnCreate_bundle.Text = tlFensavo.Tl(5518)
        btnSplit_bundle.Text = tlFensavo.Tl(5519)
        btnSplit_order.Text = tlFensavo.Tl(5520)
        btnShow_hide_planned_orders.Text = tlFensavo.Tl(5405)
        btnReload_planned_orders.Text = tlFensavo.Tl(5404)
        btnIncrease_priority.Text = tlFensavo.Tl(5521)
        btnDecrease_priority.Text = tlFensavo.Tl(5522)
        btnMachine_booking.Text = tlFensavo.Tl(4558)
        btnChange_machine.Text = tlFensavo.Tl(5523)
    End Sub

End Class
