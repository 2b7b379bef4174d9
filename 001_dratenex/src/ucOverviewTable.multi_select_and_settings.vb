' Builds a per-row tooltip that compares actual and planned output rates, and turns grid rows into
' Order objects, one row or all selected rows at a time. It also switches multi-row selection on
' or off, hides columns by field name and sorts the column chooser list. Settings events from
' lhLayout_handler are raised again as this control's own events. Its popup menu events are
' forwarded only after Load has attached their handlers. The control also remembers the last
' focused row handle and column so other code can read them later.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Partial Public Class ucOverviewTable
    Inherits System.Windows.Forms.UserControl

#Region "properties"

#End Region

    ''' <summary>
    ''' Reads run time, cycle count, cycle divide factor and planned cycle time from the row, with
    ''' DBNull read as 0. Example: run time 600, cycles 100, factor 2 and planned time 10 give an
    ''' actual of 600/100/2 = 3 and a planned value of 10/2 = 5. Method "1" shows 3 and 5, "2" shows
    ''' 60/3 = 20 and 60/5 = 12, and "3" shows 1200 and 720.
    ''' </summary>
    Private Function calculate_a_percent_tooltip(intRow As Integer) As String

        Try

            Dim dblRunTime As Double = 0
            Dim dblPlanRunTime As Double = 0
            Dim dblCycleDivide As Double = 0
            Dim dblPlanCycleDivide As Double = 0
            Dim sTooltip_plannedtime_string As String
            Dim sTooltip_runtime_string As String
            Dim strTooltip_result As String
            Dim sec_per_piece_actual As Double = 0

            dblRunTime = IIf(IsDBNull(gvGrid_view.GetRow(intRow)(strRun_time_order)), 0, gvGrid_view.GetRow(intRow)(strRun_time_order))
            dblCycleDivide = IIf(IsDBNull(gvGrid_view.GetRow(intRow)(strCycle_order)), 0, gvGrid_view.GetRow(intRow)(strCycle_order))
            dblPlanCycleDivide = IIf(IsDBNull(gvGrid_view.GetRow(intRow)("divide_cycle_factor")), 0, gvGrid_view.GetRow(intRow)("divide_cycle_factor"))
            dblPlanRunTime = IIf(IsDBNull(gvGrid_view.GetRow(intRow)("planned_cycle_time")), 0, gvGrid_view.GetRow(intRow)("planned_cycle_time"))

            ' The actual seconds per piece is computed only when both run time and cycle count are
            ' positive, so neither division can be by zero; otherwise it stays 0.
            If dblRunTime > 0 And dblCycleDivide > 0 Then

                ' A factor of 0 means no extra division, so run time per cycle is used as it is.
                If dblPlanCycleDivide = 0 Then
                    sec_per_piece_actual = dblRunTime / dblCycleDivide
                Else
                    sec_per_piece_actual = (dblRunTime / dblCycleDivide) / dblPlanCycleDivide
                End If
            Else
                sec_per_piece_actual = 0
            End If

            ' The planned time is scaled by the same factor as the actual value, so the two
            ' tooltip lines stay comparable.
            If dblPlanCycleDivide > 0 Then
                dblPlanRunTime = dblPlanRunTime / dblPlanCycleDivide
            End If

            ' A null calculation method falls back to 1, which selects the seconds branch.
            Dim datasource_for_seconds As Object = IIf(IsDBNull(gvGrid_view.GetRow(intRow)("cycle_calculate_method")), 1, gvGrid_view.GetRow(intRow)("cycle_calculate_method"))
            Select Case datasource_for_seconds
                Case "1"  'seconds
                    sTooltip_runtime_string = tlFensavo.Tl(636) & " " & Math.Round(sec_per_piece_actual, 2)
                    sTooltip_plannedtime_string = tlFensavo.Tl(1533) & " " & Math.Round(dblPlanRunTime, 2)
                Case "2"  'minutes
                    ' Converts seconds per piece into pieces per minute (60 / seconds); a zero
                    ' rate stays 0 instead of dividing by zero.
                    sTooltip_runtime_string = tlFensavo.Tl(636) & " " & Math.Round(If(sec_per_piece_actual > 0, 60 / sec_per_piece_actual, 0), 2)
                    sTooltip_plannedtime_string = tlFensavo.Tl(1533) & " " & Math.Round(If(dblPlanRunTime > 0, 60 / dblPlanRunTime, 0), 2)
                Case "3"  'hours
                    ' Pieces per hour, computed the same way as the minutes branch but with 3600.
                    sTooltip_runtime_string = tlFensavo.Tl(636) & " " & Math.Round(If(sec_per_piece_actual > 0, 3600 / sec_per_piece_actual, 0), 2)
                    sTooltip_plannedtime_string = tlFensavo.Tl(1533) & " " & Math.Round(If(dblPlanRunTime > 0, 3600 / dblPlanRunTime, 0), 2)
            End Select
            ' Actual line first and planned line second. A method other than 1, 2 or 3 leaves both
            ' parts unassigned, so only the line break is returned.
            strTooltip_result = sTooltip_runtime_string & vbNewLine & sTooltip_plannedtime_string
            Return strTooltip_result


        Catch ex As Exception
            ' Any error while reading or converting the row gives an empty tooltip.
            Return ""
        End Try


    End Function

#Region "Multi row selection"
    ''' <summary>
    ''' Setting p1 to True enables whole-row multi-selection. False turns MultiSelect off but leaves
    ''' MultiSelectMode as it was. The flag is also kept in bolMulti_select.
    ''' </summary>
    Public Sub select_multiple_rows(p1 As Boolean)
        Try
            gvGrid_view.OptionsSelection.MultiSelect = p1
            If p1 = True Then
                gvGrid_view.OptionsSelection.MultiSelectMode = GridMultiSelectMode.RowSelect
            End If
            bolMulti_select = p1
        Catch ex As Exception
            logg("Exception in ucOverviewTable select_multiple_rows, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Walks the selected row handles and converts each data-backed row with get_order. Handles
    ''' with no DataRow, such as group rows, are skipped. An exception ends the loop and returns the
    ''' orders collected up to that point.
    ''' </summary>
    Public Function get_selected_orders() As ArrayList
        Dim arlSelected_order As New ArrayList
        Try
            'get selected datarows and based on the datarow generate and object of an order.
            'add all those orders to a collection
            Dim oOrder As Order
            Dim drSelected_row As DataRow

            Dim aryRows As Integer() = gvGrid_view.GetSelectedRows
            For Each rowHandle As Integer In aryRows
                drSelected_row = gvGrid_view.GetDataRow(rowHandle)
                If Not drSelected_row Is Nothing Then
                    oOrder = get_order(drSelected_row)
                    ' get_order returns Nothing when conversion fails, and that Nothing is added
                    ' to the list as it is.
                    arlSelected_order.Add(oOrder)
                End If
            Next

        Catch ex As Exception
        End Try

        Return arlSelected_order
    End Function

    ''' <summary>
    ''' Text fields are copied as get_safe_value returns them. Each numeric field is parsed with
    ''' TryParse, and anything that cannot be parsed becomes 0.
    ''' </summary>
    Public Function get_order(drSelected_row As DataRow) As Order
        Try
            Dim oOrder As New Order
            oOrder.Card_no = get_safe_value(drSelected_row, "card_no")
            oOrder.Machine_id = get_safe_value(drSelected_row, "machine_id")
            oOrder.Part_description = get_safe_value(drSelected_row, "part_description")
            oOrder.Part_no = get_safe_value(drSelected_row, "part_no")
            If Double.TryParse(get_safe_value(drSelected_row, "run_time"), oOrder.Run_time) = False Then oOrder.Run_time = 0
            If Double.TryParse(get_safe_value(drSelected_row, "stop_time"), oOrder.Stop_time) = False Then oOrder.Stop_time = 0
            oOrder.Starttime = get_safe_value(drSelected_row, "start_date")
            oOrder.Endtime = get_safe_value(drSelected_row, "stop_date")
            oOrder.Work_order_no = get_safe_value(drSelected_row, "work_order_no")

            If Double.TryParse(get_safe_value(drSelected_row, "planned_qty"), oOrder.Planned_quantity) = False Then oOrder.Planned_quantity = 0
            If Double.TryParse(get_safe_value(drSelected_row, "good_prod_qty"), oOrder.Good_qty_order) = False Then oOrder.Good_qty_order = 0
            If Double.TryParse(get_safe_value(drSelected_row, "erp_prod_qty"), oOrder.Erp_prod_qty) = False Then oOrder.Erp_prod_qty = 0
            If Double.TryParse(get_safe_value(drSelected_row, "scrap_qty"), oOrder.Scrap_qty) = False Then oOrder.Scrap_qty = 0
            If Double.TryParse(get_safe_value(drSelected_row, "erp_scrap_qty"), oOrder.Erp_scrap_qty) = False Then oOrder.Erp_scrap_qty = 0

            If Double.TryParse(get_safe_value(drSelected_row, "planned_total_time"), oOrder.Plan_time) = False Then oOrder.Plan_time = 0
            If Double.TryParse(get_safe_value(drSelected_row, "planned_setup_time"), oOrder.Plan_setup_time) = False Then oOrder.Plan_setup_time = 0
            If Double.TryParse(get_safe_value(drSelected_row, "setup_time"), oOrder.Setup_time) = False Then oOrder.Setup_time = 0

            If Double.TryParse(get_safe_value(drSelected_row, "planned_unit_time"), oOrder.Plan_unit_time) = False Then oOrder.Plan_unit_time = 0
            If Double.TryParse(get_safe_value(drSelected_row, "unit_time"), oOrder.Unit_time) = False Then oOrder.Unit_time = 0

            If Double.TryParse(get_safe_value(drSelected_row, "planned_cycle_time"), oOrder.Plan_cycle_time) = False Then oOrder.Plan_cycle_time = 0
            If Double.TryParse(get_safe_value(drSelected_row, "real_cycle_time"), oOrder.Cycle_time) = False Then oOrder.Cycle_time = 0

            If Double.TryParse(get_safe_value(drSelected_row, "cycles"), oOrder.Cycles) = False Then oOrder.Cycles = 0

            ' Parsed as Long, so a fractional value such as "12.5" fails to parse and gives 0.
            If Long.TryParse(get_safe_value(drSelected_row, "stop_time_during_prod_time"), oOrder.stop_time_during_prod_time) = False Then oOrder.stop_time_during_prod_time = 0
            If Double.TryParse(get_safe_value(drSelected_row, "total_time"), oOrder.total_time) = False Then oOrder.total_time = 0

            ' planned_qty also fills Planned_quantity above, so both properties hold the same
            ' value.
            If Double.TryParse(get_safe_value(drSelected_row, "planned_qty"), oOrder.Plan_qty) = False Then oOrder.Plan_qty = 0
            ' planned_total_time also feeds Plan_time above.
            If Double.TryParse(get_safe_value(drSelected_row, "planned_total_time"), oOrder.planned_total_time_seconds) = False Then oOrder.planned_total_time_seconds = 0

            If Double.TryParse(get_safe_value(drSelected_row, "machine_prod_qty"), oOrder.machine_prod_qty) = False Then oOrder.machine_prod_qty = 0

            Return oOrder

        Catch ex As Exception
            logg("Exception in ucOverviewTable - get_order, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' The failure is logged and Nothing is returned, so callers must allow for a missing
            ' order.
            Return Nothing
        End Try

    End Function

#End Region

#Region "capture edit settings"

    ''' <summary>
    ''' Passes the layout handler's original sender and arguments through, so subscribers of this
    ''' control see the handler as the source.
    ''' </summary>
    Private Sub lhLayou_handler_EndEditSettings(sender As Object, e As EventArgs) Handles lhLayout_handler.EndEditSettings
        Try
            RaiseEvent EndEditSettings(sender, e)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lhLayou_handler_StartEditSettings(sender As Object, e As EventArgs) Handles lhLayout_handler.StartEditSettings
        Try
            RaiseEvent StartEditSettings(sender, e)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lhLayout_handler_SettingsUpdated(sender As Object, e As EventArgs) Handles lhLayout_handler.SettingsUpdated
        Try
            RaiseEvent SettingsUpdated(sender, e)
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "custom gridview"

    ''' <summary>
    ''' An unknown field name is ignored and no column changes.
    ''' </summary>
    Public Sub hide_column(strColumn_name As String)
        Try
            If Not gvGrid_view.Columns.ColumnByFieldName(strColumn_name) Is Nothing Then
                gvGrid_view.Columns.ColumnByFieldName(strColumn_name).Visible = False
            End If


        Catch ex As Exception

        End Try
    End Sub
#End Region

    ''' <summary>
    ''' When the column chooser opens, its list of hidden columns is sorted ascending.
    ''' </summary>
    Private Sub gvGrid_view_ShowCustomization(sender As Object, e As EventArgs) Handles gvGrid_view.ShowCustomizationForm
        Try
            Dim scustomization As DevExpress.XtraEditors.Customization.CustomizationFormBase
            scustomization = gvGrid_view.CustomizationForm
            scustomization.ActiveListBox.SortOrder = SortOrder.Ascending
        Catch ex As Exception
            logg("Exception in ucOverviewTable - gvGrid_view_ShowCustomization, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub gcGrid_control_Click(sender As Object, e As EventArgs) Handles gcGrid_control.Click

    End Sub

    Private Sub gvGrid_view_RowStyle(sender As Object, e As RowStyleEventArgs) Handles gvGrid_view.RowStyle

    End Sub

    Private Sub ucOverviewTable_avrs1Clicked(sender As Object, e As EventArgs) Handles Me.avrs1Clicked
        Try

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' The popup handlers are attached here, so the lhPopupMenuShowing and lhPopupMenuClosing
    ''' forwarders only fire after the control has loaded.
    ''' </summary>
    Private Sub ucOverviewTable_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            AddHandler lhLayout_handler.evtPopupMenuShowing, AddressOf lhPopupMenuShowing
            AddHandler lhLayout_handler.evtPopupMenuClosing, AddressOf lhPopupMenuClosing
        Catch ex As Exception
        End Try
    End Sub

#Region "lh_handler2"
    ''' <summary>
    ''' Forwards the layout handler's popup-opening notification without arguments.
    ''' </summary>
    Private Sub lhPopupMenuShowing()
        Try
            RaiseEvent evtLH_PopupMenuShowing()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Forwards the layout handler's popup-closing notification without arguments.
    ''' </summary>
    Private Sub lhPopupMenuClosing()
        Try
            RaiseEvent evtLH_PopupMenuClosing()
        Catch ex As Exception
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Keeps the handle of the row focused when a row is selected, so it can be read after focus
    ''' moves.
    ''' </summary>
    Private Sub ucOverviewTable_RowSelected(sender As Object, e As EventArgs) Handles Me.RowSelected
        Try
            iLast_row_selected = get_focused_row_handler()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Stores the focused column's text form. When focus leaves all columns, FocusedColumn is
    ''' Nothing and the previous value is kept.
    ''' </summary>
    Private Sub gvGrid_view_FocusedColumnChanged(sender As Object, e As FocusedColumnChangedEventArgs) Handles gvGrid_view.FocusedColumnChanged
        Try
            If Not e.FocusedColumn Is Nothing Then
                last_column_selected = e.FocusedColumn.ToString
            End If


        Catch ex As Exception

        End Try
    End Sub
End Class
