' Builds a report viewer window from a data set, a selection dictionary and an optional second
' data set for comparison. The constructor decides which tabs stay and pairs each remaining chart,
' pivot grid and split container in lstPivots. It then runs a fixed chain: load layouts and
' selection, load data into grid, pivot grid and chart, add unbound columns, apply and then force
' the grid and chart layouts, and choose the start tab. When the form is shown, it is centered on
' its owner and the chart layout is applied again.
Imports DevExpress.Data
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraLayout.Customization
Imports DevExpress.XtraPivotGrid
Imports Microsoft.Office.Interop

Partial Public Class frmReport_viewer
    Inherits DevExpress.XtraEditors.XtraForm

    Dim ttTranslate_table As New Translate_Tables
    Dim strForced_title As String = "" 'this is a custom report name
    Dim strGroup_by_text As String = ""


    '***** PIVOT part
    Dim intSelected_graph As Integer = 0

    ''' <summary>
    ''' Order matters: item 0 is the primary pivot, item 1 is the secondary one and item 2 is the
    ''' comparison chart, which has no grid or split.
    ''' </summary>
    Dim lstPivots As New List(Of clsReport_viewer_item)
    Dim bolFirst_time As Boolean = True
    Dim bolPivot_graph As Boolean = True

    Dim strAvailabilityDataType As String = "Availability"
    Dim intYAxis_column_index As Integer = 0
    dim intSeries_column_index As integer()={1}

    ''' <summary>
    ''' Stays -1 unless the caller passes a layout index, because the constructor overwrites it with
    ''' its argument.
    ''' </summary>
    Dim intSelected_layout As Integer = -1
    Public AvoidStandardLayout As Boolean = False

    Dim updating As Boolean = False
    Dim dictSeriesSum As New Dictionary(Of String, frmReport_viewer.clsSeriesPoint)


    Public Sub New(
                    ByVal strName As String,
                        ByVal dictSelection As Dictionary(Of String, String),
                        ByVal dsDatasource As DataSet,
                        Optional intSelected_layout As Integer = -1,
                        Optional Title As String = Nothing,
                        Optional AvoidStandardLayout As Boolean = False,
                        Optional ByVal secondary_datasource As DataSet = Nothing,
                        Optional ByVal secondary_layout As Integer = -1,
                        Optional ByVal secondary_title As String = "",
                        Optional ByVal bolPivot_graph As Boolean = True)
        InitializeComponent()


        Me.strName = strName
        Me.dictSelection = dictSelection
        Me.dsDatasource = dsDatasource
        Me.intSelected_layout = intSelected_layout
        Me.DataTitle = Title
        Me.AvoidStandardLayout = AvoidStandardLayout

        Me.bolPivot_graph = bolPivot_graph
        Me.dsSecondary_datasource = secondary_datasource
        ' With no second data set, the secondary and comparison tabs are dropped and only the
        ' primary item is registered.
        If IsNothing(dsSecondary_datasource) Then
            Me.tcMain.TabPages.Remove(Me.tabpSecondaryPivotGrid)
            Me.tcMain.TabPages.Remove(Me.tabpPivotGridComparison)
            lstPivots.Add(New clsReport_viewer_item(Title, intSelected_layout, ccPivotChart, pgGrid, scPivot_grid_split))
        Else
            lstPivots.Add(New clsReport_viewer_item(Title, intSelected_layout, ccPivotChart, pgGrid, scPivot_grid_split))
            lstPivots.Add(New clsReport_viewer_item(secondary_title, secondary_layout, Me.ccPivotChart2, Me.pgGrid2, scPivot_grid_split2))
            lstPivots.Add(New clsReport_viewer_item("", -1, Me.ccComaprison_chart, Nothing, Nothing))
        End If


        ttTranslate_table.load_translation()
        Call chart_color()
        translate_form()
        ' In pivot mode the plain chart tab's controls are disposed; otherwise the pivot chart
        ' tab's controls are.
        If Me.bolPivot_graph Then
            For Each ctrl In Me.tbpChart.Controls
                ctrl.dispose()
            Next

        Else
            For Each ctrl In Me.tbpPivotChart.Controls
                ctrl.dispose()
            Next

        End If
        ' Runs backwards because disposing a control removes it from the collection, which would
        ' shift the indexes of a forward loop.
        For i As Integer = Me.tbpGrid.Controls.Count - 1 To 0 Step -1
            Me.tbpGrid.Controls(i).Dispose()
        Next
        For i As Integer = Me.tbpPivotChart.Controls.Count - 1 To 0 Step -1
            Me.tbpPivotChart.Controls(i).Dispose()
        Next
        ' In both modes the grid and pivot chart tabs are removed, so only the pivot grid tab or
        ' the chart tab remains for the primary data.
        If Me.bolPivot_graph Then
            Me.tcMain.TabPages.Remove(Me.tcMain.TabPages("tbpGrid"))
            Me.tcMain.TabPages.Remove(Me.tcMain.TabPages("tbpChart"))
            Me.tcMain.TabPages.Remove(Me.tbpPivotChart)
        Else
            Me.tcMain.TabPages.Remove(Me.tcMain.TabPages("tbpPivotGrid"))
            Me.tcMain.TabPages.Remove(Me.tcMain.TabPages("tbpGrid"))
            Me.tcMain.TabPages.Remove(Me.tbpPivotChart)
        End If


        For Each layout_item In lstPivots
            ' The comparison item has no split container, so this check avoids touching Nothing.
            If Not layout_item.scSplit Is Nothing Then
                layout_item.scSplit.Panel2Collapsed = True
            End If
        Next

        ' Runs after tabs and splits are set up and before any layout or data is loaded.
        before_form_is_shown()

        load_layouts(intSelected_layout)
        load_selection()
        before_data_handling()
        load_data_to_grid()
        Call load_data_to_pivot_grid()
        load_data_to_chart()

        Call apply_unbound_columns()

        apply_grid_layout()
        forced_grid_layout_changes()

        apply_chart_layout()
        forced_chart_layout()


        'to force always in the data
        Call select_start_tab()

        ' Set last, after data is bound, so each pivot chart series can show up to 20000 points.
        ccPivotChart.PivotGridDataSourceOptions.MaxAllowedPointCountInSeries = 20000
    End Sub


    Private Sub frmReport_viewer_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            ' Exceptions are swallowed, so a failure to center or lay out the chart leaves the
            ' form open as it is.
            Call CenterForm(Me, MyBase.Owner) 'to force position when the form is shown
            apply_chart_layout()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' The body is empty, so the constructor's call to it has no effect.
    ''' </summary>
    Private Sub before_form_is_shown()

    End Sub


End Class
