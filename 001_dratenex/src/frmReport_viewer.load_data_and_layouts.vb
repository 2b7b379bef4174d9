' Loads the report's data sets into the plain grid, the chart and two pivot grids, translating
' every column or field caption, and manages saved layouts for the current report. Layouts come
' from the web service into cbxLayouts, with a standard entry of ID -1 always at index 0. Save and
' update capture the active view's XML through store_xml_in_layout, persist it, and reload the
' list with the saved ID. The active pivot view is tracked in intSelected_graph, which is set on
' each tab change and is -1 on non-pivot tabs. Pivot-specific actions index lstPivots with it, so
' they exit early or expect it to be 0 or higher. The comparison tab clones the series of both
' pivot charts into two panes of one chart.
Imports DevExpress.Docs.Extensions
Imports DevExpress.RichEdit.Model
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraCharts.Wizard
Imports DevExpress.XtraEditors
Imports service_reporting

Partial Public Class frmReport_viewer
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Binds the primary table to pgGrid and, when the secondary data set passes ds_is_valid, its
    ''' first table to pgGrid2. Each field caption is translated, and the group_id field takes
    ''' strGroup_by_text instead when that text is not empty.
    ''' </summary>
    Private Sub load_data_to_pivot_grid()
        Try
            ' Clearing both sources first means a stale secondary table never stays bound when the
            ' new secondary data set is invalid.
            Me.pgGrid.DataSource = Nothing
            Me.pgGrid2.DataSource = Nothing
            Me.pgGrid.DataSource = Me.dsDatasource.Tables(0)

            If modShared.ds_is_valid(Me.dsSecondary_datasource) = True Then
                Me.pgGrid2.DataSource = Me.dsSecondary_datasource.Tables(0)
            End If


            ' RetrieveFields builds one field per column of the bound table, so the caption loops
            ' below work on the new columns.
            Me.pgGrid.RetrieveFields()
            Me.pgGrid2.RetrieveFields()

            For Each field As DevExpress.XtraPivotGrid.PivotGridField In Me.pgGrid.Fields
                field.Caption = Me.ttTranslate_table.translate(field.FieldName)
                ' The group_id check runs after translation, so a non-empty strGroup_by_text
                ' overrides the translated caption.
                If Me.strGroup_by_text <> "" AndAlso field.FieldName = "group_id" Then
                    field.Caption = Me.strGroup_by_text
                End If
            Next

            For Each field As DevExpress.XtraPivotGrid.PivotGridField In Me.pgGrid2.Fields
                field.Caption = Me.ttTranslate_table.translate(field.FieldName)
                If Me.strGroup_by_text <> "" AndAlso field.FieldName = "group_id" Then
                    field.Caption = Me.strGroup_by_text
                End If
            Next
        Catch ex As Exception
            modShared.logg("Exception in frmReport_viewer - load_data_to_grid, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the columns before rebinding so the view builds its columns from the new table's
    ''' schema. Each column's caption is then translated from its field name.
    ''' </summary>
    Private Sub load_data_to_grid()
        Try
            Me.gcGrid.DataSource = Nothing
            Me.gvGrid.Columns.Clear()
            Me.gcGrid.DataSource = Me.dsDatasource.Tables(0)

            For Each column As DevExpress.XtraGrid.Columns.GridColumn In Me.gvGrid.Columns
                column.Caption = Me.ttTranslate_table.translate(column.FieldName)
            Next
        Catch ex As Exception
            modShared.logg("Exception in frmReport_viewer - load_data_to_grid, message: " & ex.Message)
        End Try
    End Sub

    Private Sub load_data_to_chart()
        Try
            Me.ccChart.DataSource = Nothing
            Me.ccChart.DataSource = Me.dsDatasource.Tables(0)
        Catch ex As Exception
            modShared.logg("Exception in frmReport_viewer - load_data_to_chart, message: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Returns the grid's rows as a DataView. With no active filter, a disabled filter or an empty
    ''' expression, it returns the grid's source cast to DataView, which is Nothing if the source is
    ''' not a DataView. Otherwise it builds a new DataView over the underlying table, carrying only
    ''' the rows that match the grid's current filter. That view is independent of the grid's own
    ''' view. The filtered branch requires the source to be a DataView, because DirectCast throws
    ''' otherwise.
    ''' </summary>
    Private Function get_filtered_data() As DataView
        If Me.gvGrid.ActiveFilter Is Nothing Or Me.gvGrid.ActiveFilterEnabled = False OrElse Me.gvGrid.ActiveFilter.Expression = "" Then
            Return TryCast(Me.gvGrid.DataSource, DataView)
        Else
            Dim table As DataTable = (DirectCast(Me.gvGrid.DataSource, DataView)).Table

            Dim dv As New DataView(table)
            ' GetDataSetWhere turns the grid's criteria object into a where-clause string in the
            ' syntax that DataView.RowFilter accepts.
            dv.RowFilter = DevExpress.Data.Filtering.CriteriaToWhereClauseHelper.GetDataSetWhere(Me.gvGrid.ActiveFilterCriteria)

            Return dv
        End If
    End Function

    ''' <summary>
    ''' Reloads the layout list for the report named strName and selects one entry. Rows from the
    ''' service start at index 1, after the standard entry. Any exception is logged and leaves the
    ''' list as far as it was filled.
    ''' </summary>
    Private Sub load_layouts(Optional ByVal intLayout_id As Integer = -1)
        Try
            Dim dsData As DataSet = objws.fensavo_load_all_report_layout(modShared.StrCompany_id, modShared.StrCompany_key, strName)

            Me.cbxLayouts.Items.Clear()
            Me.cbxLayouts.Items.Add(New ReportViewerLayout(-1))

            If modShared.ds_is_valid(dsData) = True Then
                For Each row As DataRow In dsData.Tables(0).Rows
                    Dim rvlLayout As ReportViewerLayout = New ReportViewerLayout(CInt(row.Item("record_no")), CStr(row.Item("name")), CStr(row.Item("data_source")))
                    ' A DBNull in xml1 or xml2 becomes an empty string, so each loaded layout
                    ' carries non-null grid XML (xml1) and chart XML (xml2).
                    rvlLayout.GridXmlLayout = CStr(IIf(IsDBNull(row.Item("xml1")) = True, "", row.Item("xml1")))
                    rvlLayout.ChartXmlLayout = CStr(IIf(IsDBNull(row.Item("xml2")) = True, "", row.Item("xml2")))

                    Me.cbxLayouts.Items.Add(rvlLayout)
                Next
            End If

            ' With two saved layouts, Items.Count is 3, and AvoidStandardLayout selects index 1,
            ' the first saved layout. With no saved layouts, Count is 1, so index 0, the standard
            ' entry, is selected even when AvoidStandardLayout is set.
            If intLayout_id = -1 Then
                If Me.AvoidStandardLayout = True And Me.cbxLayouts.Items.Count > 1 Then
                    Me.cbxLayouts.SelectedIndex = 1
                Else
                    Me.cbxLayouts.SelectedIndex = 0
                End If
            Else
                Me.cbxLayouts.SelectedItem = intLayout_id
            End If
        Catch ex As Exception
            modShared.logg("Exception in frmReport_viewer - load_layouts, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a two-column string table, Selection and Value, with one row per dictSelection entry
    ''' in enumeration order. It shows the table in gcSelection with translated captions. When the
    ''' dictionary is Nothing or empty, the selection tab is removed from tcMain instead of showing
    ''' an empty grid.
    ''' </summary>
    Private Sub load_selection()
        Try
            If Me.dictSelection IsNot Nothing AndAlso Me.dictSelection.Count > 0 Then
                Dim dtTable As DataTable = New DataTable
                dtTable.Columns.Add("Selection", Type.GetType("System.String"))
                dtTable.Columns.Add("Value", Type.GetType("System.String"))

                For Each obj As KeyValuePair(Of String, String) In Me.dictSelection
                    Dim row As DataRow = dtTable.NewRow
                    row("Selection") = obj.Key
                    row("Value") = obj.Value

                    dtTable.Rows.Add(row)
                Next

                Me.gcSelection.DataSource = dtTable

                For Each column As DevExpress.XtraGrid.Columns.GridColumn In Me.gvSelection.Columns
                    column.Caption = Me.ttTranslate_table.translate(column.FieldName)
                Next
            Else
                Me.tcMain.TabPages.Remove(Me.tbpSelection)
            End If
        Catch ex As Exception
            modShared.logg("Exception in frmReport_viewer - load_selection, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Centers the form over its owner, then enables or disables the layout and chart wizard
    ''' buttons according to the user type.
    ''' </summary>
    Private Sub frmReport_viewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        modShared.CenterForm(Me, Me.Owner)

        If usFensavo IsNot Nothing Then
            ' Only users with Usertype 9 or higher may save, update or delete layouts and open the
            ' chart wizard. When usFensavo is Nothing, the buttons keep their designer state.
            If CDbl(usFensavo.Usertype) >= 9 Then
                Me.btnSave_layout.Enabled = True
                Me.btnUpdate_layout.Enabled = True
                Me.btnDelete_layout.Enabled = True
                Me.btnChart_wizard.Enabled = True
            Else
                Me.btnSave_layout.Enabled = False
                Me.btnUpdate_layout.Enabled = False
                Me.btnDelete_layout.Enabled = False
                Me.btnChart_wizard.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Maps the selected tab to intSelected_graph: 0 for the primary pivot tab, 1 for the secondary
    ''' tab and 2 for the comparison tab. The chart wizard, save, update, load and export actions
    ''' use this index into lstPivots, so it must be set before they run. load_chart_data runs after
    ''' every tab change, whatever tab was chosen.
    ''' </summary>
    Private Sub tcMain_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tcMain.SelectedIndexChanged
        Try
            ' Resetting first leaves -1 for any tab not matched below, which makes the pivot-only
            ' actions exit early.
            Me.intSelected_graph = -1

            If Me.tcMain.SelectedTab Is Me.tbpPivotGrid Then
                Me.intSelected_graph = 0
            ElseIf Me.tcMain.SelectedTab Is Me.tabpSecondaryPivotGrid Then
                Me.intSelected_graph = 1
            ElseIf Me.tcMain.SelectedTab Is Me.tabpPivotGridComparison Then
                Me.intSelected_graph = 2

                Try
                    ' The comparison chart is drawn only when both pivot charts have at least one
                    ' series. On the first qualifying visit it is drawn a second time and
                    ' bolFirst_time is cleared, so later visits draw it once.
                    If Me.ccPivotChart.Series.Count >= 1 And Me.ccPivotChart2.Series.Count >= 1 Then
                        Me.draw_comparison_graph()
                        If Me.bolFirst_time Then
                            Me.bolFirst_time = False
                            Me.draw_comparison_graph()
                        End If
                    End If
                Catch ex As Exception
                    modShared.logg("Exception in frmReport_viewer - tcMain_SelectedIndexChanged, message: " & ex.Message)
                End Try
            End If

            Me.load_chart_data()
        Catch ex As Exception
            modShared.logg("Exception in frmReport_viewer - tcMain_SelectedIndexChanged, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds ccComaprison_chart from clones of every series in ccPivotChart and ccPivotChart2.
    ''' Extra panes, secondary X axes, series and titles are cleared first, so repeated calls do not
    ''' pile up. The first chart's series go into one pane on the primary X axis. The second chart's
    ''' series go into a second pane bound to one new secondary X axis, so the two sets can have
    ''' different arguments. The diagram must be an XYDiagram; otherwise TryCast yields Nothing and
    ''' the resulting exception is logged.
    ''' </summary>
    Private Sub draw_comparison_graph()
        Try
            Dim xy As DevExpress.XtraCharts.XYDiagram = TryCast(Me.ccComaprison_chart.Diagram, DevExpress.XtraCharts.XYDiagram)
            xy.Panes.Clear()
            xy.SecondaryAxesX.Clear()
            Me.ccComaprison_chart.Series.Clear()
            Me.ccComaprison_chart.Titles.Clear()

            Dim firstPane As DevExpress.XtraCharts.XYDiagramPane = New DevExpress.XtraCharts.XYDiagramPane("Pane for first graph")
            Dim secondPane As DevExpress.XtraCharts.XYDiagramPane = New DevExpress.XtraCharts.XYDiagramPane("Pane for second graph")

            ' Arrays are sized to each source chart's series count; for example, three series in
            ' ccPivotChart give arrSeries0 indices 0 to 2, filled in order through int_index.
            Dim arrSeries0(Me.ccPivotChart.Series.Count - 1) As DevExpress.XtraCharts.Series
            Dim arrSeries1(Me.ccPivotChart2.Series.Count - 1) As DevExpress.XtraCharts.Series

            xy.Panes.Add(firstPane)
            xy.Panes.Add(secondPane)

            Dim int_index As Integer = 0
            For Each sr As DevExpress.XtraCharts.Series In Me.ccPivotChart.Series
                ' Cloning leaves the source pivot charts' series untouched while their copies are
                ' placed in the comparison panes.
                arrSeries0(int_index) = CType(sr.Clone, DevExpress.XtraCharts.Series)
                Me.ccComaprison_chart.Series.Add(arrSeries0(int_index))
                DirectCast(arrSeries0(int_index).View, DevExpress.XtraCharts.XYDiagramSeriesViewBase).Pane = firstPane
                int_index += 1
            Next

            int_index = 0
            ' One secondary X axis serves all series of the second chart; Add returns its index,
            ' which each view uses below.
            Dim int_secondary_axis_x As Integer = xy.SecondaryAxesX.Add(New DevExpress.XtraCharts.SecondaryAxisX)
            For Each sr As DevExpress.XtraCharts.Series In Me.ccPivotChart2.Series
                arrSeries1(int_index) = CType(sr.Clone, DevExpress.XtraCharts.Series)
                Me.ccComaprison_chart.Series.Add(arrSeries1(int_index))
                Dim sr_view As DevExpress.XtraCharts.XYDiagramSeriesViewBase = DirectCast(arrSeries1(int_index).View, DevExpress.XtraCharts.XYDiagramSeriesViewBase)
                sr_view.Pane = secondPane

                xy.SecondaryAxesX(int_secondary_axis_x).Alignment = DevExpress.XtraCharts.AxisAlignment.Near
                sr_view.AxisX = xy.SecondaryAxesX(int_secondary_axis_x)

                int_index += 1
            Next

            ' With both panes sized by weight, they share the diagram's space between them.
            firstPane.SizeMode = DevExpress.XtraCharts.PaneSizeMode.UseWeight
            secondPane.SizeMode = DevExpress.XtraCharts.PaneSizeMode.UseWeight

            ' Hiding the default pane leaves only the two added panes visible.
            xy.DefaultPane.Visible = False

            Dim chtTitle As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle

            ' Title precedence is forced_title, then DataTitle; when both are empty, the chart has
            ' no title.
            If String.IsNullOrEmpty(Me.forced_title) = False Then
                chtTitle.Text = Me.forced_title
                Me.ccComaprison_chart.Titles.Add(chtTitle)
            ElseIf String.IsNullOrEmpty(Me.DataTitle) = False Then
                chtTitle.Text = Me.DataTitle
                Me.ccComaprison_chart.Titles.Add(chtTitle)
            End If

            Me.ccComaprison_chart.Refresh()
        Catch ex As Exception
            modShared.logg("Exception in frmReport_viewer - draw_comparison_graph, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the chart wizard on the active pivot view's chart, taken from lstPivots by
    ''' intSelected_graph, when bolPivot_graph is set, or on ccChart otherwise. In pivot mode on a
    ''' non-pivot tab it does nothing.
    ''' </summary>
    Private Sub btnChart_wizard_Click(sender As Object, e As EventArgs) Handles btnChart_wizard.Click
        Try
            If Me.bolPivot_graph = True Then
                If Me.intSelected_graph = -1 Then Exit Sub
                Dim chart_wizard As DevExpress.XtraCharts.Wizard.ChartWizard = New DevExpress.XtraCharts.Wizard.ChartWizard(Me.lstPivots(Me.intSelected_graph).ccChart)
                chart_wizard.ShowDialog()
            Else
                Dim chart_wizard As DevExpress.XtraCharts.Wizard.ChartWizard = New DevExpress.XtraCharts.Wizard.ChartWizard(Me.ccChart)
                chart_wizard.ShowDialog()
            End If
        Catch ex As Exception
            modShared.logg("Exception in frmReport_viewer - btnChart_wizard_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Creates a new layout through a modal frmReportViewerLayoutCreator; if its rvlLayout is
    ''' Nothing, nothing is saved. Otherwise the layout is tied to this report through strName and
    ''' filled with the current XML. It is then saved with True in chart mode and False in pivot
    ''' mode. The list is reloaded with the new ID, and a failed save shows a message.
    ''' </summary>
    Private Sub btnSave_layout_Click(sender As Object, e As EventArgs) Handles btnSave_layout.Click
        Try
            If Me.bolPivot_graph = True AndAlso Me.intSelected_graph = -1 Then Exit Sub
            Dim frmLayout As New frmReportViewerLayoutCreator
            frmLayout.ShowDialog()

            If frmLayout.rvlLayout IsNot Nothing Then
                Dim rvlLayout As ReportViewerLayout = frmLayout.rvlLayout
                rvlLayout.Data_Source = Me.strName
                Me.store_xml_in_layout(rvlLayout)

                If rvlLayout.save(Not Me.bolPivot_graph) = True Then
                    Me.load_layouts(rvlLayout.ID)
                Else
                    MsgBox("Unable to save layout. See logg for more information.", MsgBoxStyle.Exclamation, "Layout")
                End If
            End If

            frmLayout.Dispose()
        Catch ex As Exception
            modShared.logg("Exception in frmReport_viewer - btnSave_layout_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Dispatches on bolPivot_graph: pivot mode captures both the grid and the chart of the active
    ''' pivot view, while chart mode captures only ccChart.
    ''' </summary>
    Private Sub store_xml_in_layout(ByRef layout As ReportViewerLayout)
        If Me.bolPivot_graph Then
            Me.store_xml_in_layout_pivot_grid(layout)
        Else
            Me.store_xml_in_layout_chart(layout)
        End If
    End Sub

    ''' <summary>
    ''' Serializes the active pivot grid's full layout into GridXmlLayout and its chart into
    ''' ChartXmlLayout. Each goes through a MemoryStream that is rewound and read back as text. The
    ''' two steps have separate Try blocks, so a failure sets only that property to Nothing and the
    ''' other value is still captured. intSelected_graph must be a valid index into lstPivots.
    ''' </summary>
    Private Sub store_xml_in_layout_pivot_grid(ByRef layout As ReportViewerLayout)
        Try
            Dim objStream As New IO.MemoryStream
            lstPivots(Me.intSelected_graph).pgGrid.SaveLayoutToStream(objStream, DevExpress.Utils.OptionsLayoutBase.FullLayout)

            ' Saving leaves the stream position at the end, so reading without this rewind would
            ' return an empty string.
            objStream.Position = 0
            Dim objStreamReader As New IO.StreamReader(objStream)
            layout.GridXmlLayout = objStreamReader.ReadToEnd
            objStreamReader.Close()
            objStream.Close()

            objStreamReader.Dispose()
            objStream.Dispose()
        Catch ex As Exception
            modShared.logg("Exception in frmReport_viewer - store_xml_in_layout, error when reading stream for pivotgrid xml. Exception: " & ex.Message)
            layout.GridXmlLayout = Nothing
        End Try

        Try
            Dim objStream As New IO.MemoryStream
            objStream.Seek(0, IO.SeekOrigin.Begin)
            lstPivots(Me.intSelected_graph).ccChart.SaveToStream(objStream)

            objStream.Position = 0
            Dim objStreamReader As New IO.StreamReader(objStream)
            layout.ChartXmlLayout = objStreamReader.ReadToEnd
            objStreamReader.Close()
            objStream.Close()

            objStreamReader.Dispose()
            objStream.Dispose()
        Catch ex As Exception
            modShared.logg("Exception in frmReport_viewer - store_xml_in_layout, error when reading stream for pivot chart xml. Exception: " & ex.Message)
            layout.ChartXmlLayout = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Chart mode serializes only ccChart, so GridXmlLayout keeps whatever value the layout already
    ''' had. On failure, ChartXmlLayout is set to Nothing.
    ''' </summary>
    Private Sub store_xml_in_layout_chart(ByRef layout As ReportViewerLayout)
        Try
            Dim objStream As New IO.MemoryStream
            objStream.Seek(0, IO.SeekOrigin.Begin)
            Me.ccChart.SaveToStream(objStream)

            objStream.Position = 0
            Dim objStreamReader As New IO.StreamReader(objStream)
            layout.ChartXmlLayout = objStreamReader.ReadToEnd
            objStreamReader.Close()
            objStream.Close()

            objStreamReader.Dispose()
            objStream.Dispose()
        Catch ex As Exception
            modShared.logg("Exception in frmReport_viewer - store_xml_in_layout, error when reading stream for pivot chart xml. Exception: " & ex.Message)
            layout.ChartXmlLayout = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected layout after a Yes/No confirmation and reloads the list, which returns
    ''' the selection to load_layouts' default choice. The standard entry with ID -1 is refused with
    ''' a message. A failed delete shows a message and leaves the list unchanged.
    ''' </summary>
    Private Sub btnDelete_layout_Click(sender As Object, e As EventArgs) Handles btnDelete_layout.Click
        Try
            If Me.cbxLayouts.SelectedItem IsNot Nothing Then
                Dim rvlLayout As ReportViewerLayout = CType(Me.cbxLayouts.SelectedItem, ReportViewerLayout)

                If rvlLayout.ID <> -1 Then
                    If MessageBox.Show(tlFensavo.Tl(3214), tlFensavo.Tl(2062), MessageBoxButtons.YesNo) = DialogResult.Yes Then

                        If rvlLayout.delete = True Then
                            Me.load_layouts()
                        Else
                            MsgBox(tlFensavo.Tl(3212) & "." & tlFensavo.Tl(3213) & ".", MsgBoxStyle.Information, "Layout")
                        End If
                    End If
                Else
                    MsgBox(tlFensavo.Tl(3215), MsgBoxStyle.Information, tlFensavo.Tl(2062))
                End If
            End If
        Catch ex As Exception
            modShared.logg("Exception in frmReport_viewer - btnDelete_layout_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Overwrites the selected saved layout with the current XML, saves it, reloads the list with
    ''' its ID and confirms. The standard entry with ID -1 is refused with a message. In pivot mode
    ''' it exits when no pivot tab is active, because the capture indexes lstPivots by
    ''' intSelected_graph.
    ''' </summary>
    Private Sub btnUpdate_layout_Click(sender As Object, e As EventArgs) Handles btnUpdate_layout.Click
        Try
            If Me.bolPivot_graph = True AndAlso Me.intSelected_graph = -1 Then Exit Sub
            If Me.cbxLayouts.SelectedItem IsNot Nothing Then
                Dim rvlLayout As ReportViewerLayout = CType(Me.cbxLayouts.SelectedItem, ReportViewerLayout)

                If rvlLayout.ID <> -1 Then
                    Me.store_xml_in_layout(rvlLayout)

                    If rvlLayout.save(Not Me.bolPivot_graph) = True Then
                        Me.load_layouts(rvlLayout.ID)
                        MsgBox(tlFensavo.Tl(3222), MsgBoxStyle.Information, tlFensavo.Tl(3222))
                    Else
                        MsgBox(tlFensavo.Tl(3216) & "." & tlFensavo.Tl(3213) & ".", MsgBoxStyle.Information, tlFensavo.Tl(2062))
                    End If
                Else
                    MsgBox(tlFensavo.Tl(3217) & ".", MsgBoxStyle.Information, tlFensavo.Tl(2062))
                End If
            End If
        Catch ex As Exception
            modShared.logg("Exception in frmReport_viewer - btnUpdate_layout_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Applies the selected layout, and in pivot mode the active pivot view first records its ID. A
    ''' saved layout applies its grid and chart XML. The standard entry applies the standard grid
    ''' layout to the active pivot view and the standard chart layout, but only on a pivot tab.
    ''' forced_chart_layout and forced_grid_layout_changes run afterwards in every case, so their
    ''' settings come last.
    ''' </summary>
    Private Sub btnLoad_layout_Click(sender As Object, e As EventArgs) Handles btnLoad_layout.Click
        Try
            If Me.cbxLayouts.SelectedItem IsNot Nothing Then
                Dim rvlLayout As ReportViewerLayout = CType(Me.cbxLayouts.SelectedItem, ReportViewerLayout)

                If Me.bolPivot_graph Then
                    lstPivots(Me.intSelected_graph).intLayout_id = rvlLayout.ID
                End If

                If rvlLayout.ID <> -1 Then
                    apply_grid_layout()
                    apply_chart_layout()
                Else
                    If intSelected_graph >= 0 Then
                        Me.apply_standard_grid_layout(lstPivots(Me.intSelected_graph))
                        Me.apply_standard_chart_layout()
                    End If
                End If

                forced_chart_layout()
                forced_grid_layout_changes()
            End If
        Catch ex As Exception
            modShared.logg("Exception in frmReport_viewer - btnLoad_layout_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for a target file, starting in My Documents and suggesting strName, then passes the
    ''' trimmed name to export_all, which shows a message when it returns False. A cancelled dialog
    ''' or an empty name exports nothing. FilterIndex 2 selects the second of the two identical
    ''' all-files filters.
    ''' </summary>
    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        Try
            Dim dlgFileDialog As New SaveFileDialog
            dlgFileDialog.Title = tlFensavo.Tl(3220)
            dlgFileDialog.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
            dlgFileDialog.Filter = tlFensavo.Tl(2245) & "(*.*)|*.*|" & tlFensavo.Tl(2245) & "(*.*)|*.*"
            dlgFileDialog.FilterIndex = 2
            dlgFileDialog.RestoreDirectory = True
            dlgFileDialog.FileName = strName

            If dlgFileDialog.ShowDialog() = DialogResult.OK Then
                Dim strFileName As String = dlgFileDialog.FileName

                If Not String.IsNullOrEmpty(strFileName) AndAlso Not Me.export_all(strFileName.Trim) Then
                    MsgBox(tlFensavo.Tl(3218) & "." & tlFensavo.Tl(3219) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(2072))
                End If
            End If
        Catch ex As Exception
            modShared.logg("Exception in frmReport_viewer - btnExport_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Exports the active pivot grid to strFile_name with an extension added for fileType. Success
    ''' means the file exists afterwards; for example, "report" with "pdf" writes and checks
    ''' report.pdf. Any other fileType, or any logged exception, returns False. Because the
    ''' extension is always appended, the name should be passed without one.
    ''' </summary>
    Public Function export_pivot_grid(ByVal strFile_name As String, Optional ByVal fileType As String = "xls") As Boolean
        Try
            If Me.lstPivots(Me.intSelected_graph).pgGrid IsNot Nothing Then
                Select Case fileType
                    Case "xls"
                        Me.lstPivots(Me.intSelected_graph).pgGrid.ExportToXls(strFile_name & ".xls")
                        Return My.Computer.FileSystem.FileExists(strFile_name & ".xls")
                    Case "pdf"
                        Me.lstPivots(Me.intSelected_graph).pgGrid.ExportToPdf(strFile_name & ".pdf")
                        Return My.Computer.FileSystem.FileExists(strFile_name & ".pdf")
                End Select
            Else
                Return True
            End If
        Catch ex As Exception
            modShared.logg("Exceptino in frmReport_viewer - export_pivot_grid, exception: " & ex.Message)
        End Try

        Return False
    End Function

End Class
