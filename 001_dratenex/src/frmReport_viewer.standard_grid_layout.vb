' Gives a freshly loaded report's pivot grid its default field layout, choosing the layout from
' the form's strName value. Each case walks the pivot fields and moves the ones it recognises into
' the row, column, data or filter area, or hides them. Some cases also cap chart series, set a
' prefilter, expand the split container's second panel, or open the field customization window. A
' strName that matches no case leaves the grid as it is. Any exception is logged and not rethrown,
' so steps already applied before the failure stay in effect.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Control
Imports DevExpress.XtraBars
Imports DevExpress.XtraWaitForm
Imports System.Math
Imports DevExpress.DataAccess
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Menu
Imports System.Drawing.Printing
Imports DevExpress.Charts.Model
Imports DevExpress.XtraCharts
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraCharts.Native
Imports dratenex.modShared
Imports dratenex.ucReportViewerGraph
Imports DevExpress.XtraPivotGrid.Data
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Tile


Partial Public Class frmReport_viewer
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub apply_standard_grid_layout(ByVal report As clsReport_viewer_item)
        Try
            ' The layout key is the form's strName field, not a property of the report argument,
            ' so strName must be set before this runs.
            Select Case strName
                Case "day_analysis_2"
                    ' Each test is a separate If rather than ElseIf, so every field is checked
                    ' against every name. A field that matches none keeps whatever area the grid
                    ' gave it.
                    For Each pgField As PivotGridField In report.pgGrid.Fields
                        If pgField.FieldName = "dayhour" Then pgField.Area = PivotArea.RowArea
                        If pgField.FieldName = "day_of_week" Then pgField.Area = PivotArea.RowArea
                        If pgField.FieldName = "day_of_month" Then pgField.Area = PivotArea.RowArea
                        If pgField.FieldName = "six_minute_part_str" Then pgField.Area = PivotArea.RowArea
                        ' This field is hidden rather than placed, while six_minute_part_str goes
                        ' to the row area, so only the text form of the value is shown.
                        If pgField.FieldName = "six_minute_part" Then pgField.Visible = False
                        If pgField.FieldName = "machine_efficiency" Then pgField.Area = PivotArea.DataArea
                        If pgField.FieldName = "week_day_hour" Then pgField.Area = PivotArea.RowArea
                    Next

                Case "time_distribution_department_graph_2"

                    For Each pgField As PivotGridField In report.pgGrid.Fields
                        If pgField.FieldName = "stop_description" Then pgField.Area = PivotArea.RowArea
                        If pgField.FieldName = "stop_time" Then pgField.Area = PivotArea.DataArea
                    Next

                    ' Raises the limit on how many chart series the pivot grid may supply, so wide
                    ' stop-description data still reaches the chart.
                    report.pgGrid.OptionsChartDataSource.MaxAllowedSeriesCount = 10000
                Case "availability_per_week_report_2"
                    ' This case is the only one that checks pgGrid for Nothing before using it.
                    If report.pgGrid IsNot Nothing Then
                        For Each pgField As PivotGridField In report.pgGrid.Fields
                            If pgField.FieldName = "trans_time" Then pgField.Area = PivotArea.RowArea
                            If pgField.FieldName = "department" Then pgField.Area = PivotArea.ColumnArea

                            If pgField.FieldName = "zone" Then pgField.Area = PivotArea.ColumnArea

                            If pgField.FieldName = "category" Then pgField.Area = PivotArea.ColumnArea
                            If pgField.FieldName = "machine" Then pgField.Area = PivotArea.ColumnArea
                            If pgField.FieldName = "shift" Then pgField.Area = PivotArea.ColumnArea

                            ' These hour and minute columns are moved to the filter area, so they
                            ' stay available without being summed in the cells.
                            If pgField.FieldName = "stop_time_hours" Then pgField.Area = PivotArea.FilterArea
                            If pgField.FieldName = "stop_time_minutes" Then pgField.Area = PivotArea.FilterArea
                            If pgField.FieldName = "run_time_minutes" Then pgField.Area = PivotArea.FilterArea

                            ' AvailabilityDataType picks the measure. With "run_time",
                            ' run_time_hours becomes the data field and machine_efficiency goes to
                            ' the filter area. With any other value, the two fields swap roles.
                            If Me.AvailabilityDataType = "run_time" Then
                                If pgField.FieldName = "run_time_hours" Then
                                    pgField.Area = PivotArea.DataArea
                                    pgField.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric

                                    ' "n2" shows two decimals with group separators, so 1234.567
                                    ' appears as 1,234.57.
                                    pgField.CellFormat.FormatString = "n2"
                                End If
                                If pgField.FieldName = "machine_efficiency" Then pgField.Area = PivotArea.FilterArea
                            Else
                                If pgField.FieldName = "machine_efficiency" Then
                                    pgField.Area = PivotArea.DataArea
                                    pgField.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric

                                    pgField.CellFormat.FormatString = "n2"
                                End If
                                If pgField.FieldName = "run_time_hours" Then pgField.Area = PivotArea.FilterArea
                            End If

                        Next
                    End If

                Case "scrap_pivot_graph"
                    For Each pgField As PivotGridField In report.pgGrid.Fields
                        If pgField.FieldName = "machine_id" Then pgField.Area = PivotArea.RowArea
                        If pgField.FieldName = "machine_description" Then pgField.Area = PivotArea.RowArea
                        If pgField.FieldName = "scrap_qty" Then pgField.Area = PivotArea.DataArea
                        If pgField.FieldName = "scrap_reason" Then pgField.Area = PivotArea.ColumnArea
                        If pgField.FieldName = "scrap_description" Then pgField.Area = PivotArea.ColumnArea
                    Next
                Case "history_per_day_pivot_graph"
                    ' Exit Sub leaves the Try early. It has the same effect as skipping the next
                    ' line, because nothing follows the Select.
                    If report.scSplit Is Nothing Then Exit Sub
                    report.scSplit.Panel2Collapsed = False

                Case "history_work_order_pivot_graph"
                    ' Every field is hidden first, so the grid starts empty. ShowCustomization
                    ' below then opens the field list for the user to build the layout.
                    For Each pgField As PivotGridField In report.pgGrid.Fields
                        pgField.Visible = False
                    Next
                    If report.scSplit IsNot Nothing Then report.scSplit.Panel2Collapsed = False

                    report.pgGrid.ShowCustomization()
                Case "history_scrap_pivot_graph"
                    For Each pgField As PivotGridField In report.pgGrid.Fields
                        pgField.Visible = False
                    Next
                    If report.scSplit IsNot Nothing Then report.scSplit.Panel2Collapsed = False

                    report.pgGrid.ShowCustomization()
                Case "tak_material_pivot_graph"
                    For Each pgField As PivotGridField In report.pgGrid.Fields

                        ' These fields are matched by UnboundFieldName rather than FieldName,
                        ' because they are computed unbound fields.
                        If pgField.UnboundFieldName = "unbound_m" Then pgField.Area = PivotArea.DataArea
                        If pgField.UnboundFieldName = "unbound_p" Then pgField.Area = PivotArea.DataArea
                        If pgField.UnboundFieldName = "unbound_q" Then pgField.Area = PivotArea.DataArea
                        If pgField.UnboundFieldName = "unbound_oee" Then pgField.Area = PivotArea.DataArea
                        If pgField.FieldName = "group_id" Then pgField.Area = PivotArea.RowArea
                    Next
                Case "stop_reason_analysis"
                    For Each pgField As PivotGridField In report.pgGrid.Fields
                        If pgField.FieldName = "stop_time" Then pgField.Area = PivotArea.DataArea


                        If pgField.FieldName = "type_of_date_date" Then pgField.Area = PivotArea.RowArea
                        If pgField.FieldName = "stop_description" Then pgField.Area = PivotArea.ColumnArea
                        ' SetAreaPosition with index 0 moves the field to the front of the column
                        ' area. view_order_statistics then groups columns ahead of
                        ' stop_description, whatever order the loop meets them in.
                        If pgField.FieldName = "view_order_statistics" Then pgField.SetAreaPosition(PivotArea.ColumnArea, 0)
                    Next
                    ' Builds a criteria string that excludes one translated stop description,
                    ' fetched from tlFensavo.Tl at run time.
                    report.pgGrid.Prefilter.CriteriaString = "[stop_description] <> '" & tlFensavo.Tl(3953) & "'"
                    ' The prefilter is stored but disabled, so all rows show until the user turns
                    ' it on in the grid.
                    report.pgGrid.Prefilter.Enabled = False
                    ' This case uses a much lower series cap than the time distribution case.
                    report.pgGrid.OptionsChartDataSource.MaxAllowedSeriesCount = 100


                Case "machine_stop_pivot_graph"
                    For Each pgField As PivotGridField In report.pgGrid.Fields
                        If pgField.FieldName = "number_of_stops" Then pgField.Area = PivotArea.DataArea
                        If pgField.FieldName = "startdate" Then pgField.Area = PivotArea.RowArea
                        If pgField.FieldName = "machine_id" Then pgField.Area = PivotArea.ColumnArea
                        ' The date range, company and colour columns are hidden, because they
                        ' carry the same value on every row or only support other output.
                        If pgField.FieldName = "to_date" Then pgField.Visible = False
                        If pgField.FieldName = "from_date" Then pgField.Visible = False
                        If pgField.FieldName = "company_id" Then pgField.Visible = False
                        If pgField.FieldName = "stop_color" Then pgField.Visible = False
                    Next

                Case "performance_deviation_pivot_graph"
                    For Each pgField As PivotGridField In report.pgGrid.Fields
                        If pgField.FieldName = "run_time_hours" Then pgField.Area = PivotArea.DataArea
                        ' view_order_statistics is put first in the row area, ahead of the
                        ' deviation code and description.
                        If pgField.FieldName = "view_order_statistics" Then pgField.SetAreaPosition(PivotArea.RowArea, 0)
                        If pgField.FieldName = "performance_deviation_code" Then pgField.Area = PivotArea.RowArea
                        If pgField.FieldName = "description" Then pgField.Area = PivotArea.RowArea
                    Next

                Case "KPI graph"
                    For Each pgField As PivotGridField In report.pgGrid.Fields
                        If pgField.FieldName = "value" Then pgField.Area = PivotArea.DataArea
                        ' target is inserted at position 0 of the data area while value is simply
                        ' added to it, so target is placed before value.
                        If pgField.FieldName = "target" Then pgField.SetAreaPosition(PivotArea.DataArea, 0)
                        If pgField.FieldName = "SeriesName" Then pgField.Area = PivotArea.ColumnArea
                        If pgField.FieldName = "trans_date" Then pgField.Area = PivotArea.RowArea
                    Next
            End Select
        Catch ex As Exception
            ' Only the exception message is logged, with a timestamp in the given format. The
            ' report stays open with whatever layout was applied before the failure.
            logg("Exception in frmReport_viewer - apply_standard_grid_layout, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

End Class
