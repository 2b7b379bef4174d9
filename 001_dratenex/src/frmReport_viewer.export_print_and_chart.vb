' Exports, prints and adjusts the pivot views of the report viewer form, and keeps its grids,
' pivot grid and chart in step with user edits. The export functions write PDF or XLS files next
' to a caller-supplied base name and report success by checking that each file exists afterwards.
' Printing reuses those exports: each chosen view is exported into a temp folder, sent to the
' printer through a hidden PDF viewer, then deleted. Most work targets the entry of lstPivots
' picked by intSelected_graph, which the export, hide/show, unbound-field and chart-setup code all
' read. Exceptions are logged through logg and turned into a False result rather than rethrown.
Imports System.IO
Imports DevExpress.Pdf
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Printing
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraReports.UI

Partial Public Class frmReport_viewer
  Inherits DevExpress.XtraEditors.XtraForm

#Region "public part"
  ''' <summary>
  ''' Renders the selected pivot's chart into A4 landscape pages with 10-unit margins and writes
  ''' strFile_name plus ".pdf". The stretch size mode is set on the chart itself, so it stays in
  ''' effect after the export. Success means only that the file exists once the export call returns.
  ''' </summary>
  Public Function export_pivot_chart(ByVal strFile_name As String) As Boolean
    Try
      Using ps As New PrintingSystem, png As New PrintableComponentLink(ps)
      png.Component = Me.lstPivots(intSelected_graph).ccChart
      Me.lstPivots(intSelected_graph).ccChart.OptionsPrint.SizeMode = PrintSizeMode.Stretch
      png.PaperKind = System.Drawing.Printing.PaperKind.A4
      png.Margins.Bottom = 10
      png.Margins.Top = 10
      png.Margins.Left = 10
      png.Margins.Right = 10
      png.Landscape = True
      png.CreateDocument()
      png.PrintingSystem.ExportToPdf(strFile_name & ".pdf")
      Return My.Computer.FileSystem.FileExists(strFile_name & ".pdf")
      End Using
    Catch ex As Exception
      logg("Exception in frmReport_viewer - export_pivot_chart, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Return False
  End Function

  ''' <summary>
  ''' Exports the selection grid to strFile_name plus "_selection.pdf"; btnPrint_Click relies on
  ''' this suffix when it builds the path it prints and deletes.
  ''' </summary>
  Public Function export_selection(ByVal strFile_name As String) As Boolean
    Try
      Me.gcSelection.ExportToPdf(strFile_name & "_selection.pdf")
      Return My.Computer.FileSystem.FileExists(strFile_name & "_selection.pdf")
    Catch ex As Exception
      logg("Exception in frmReport_viewer - export_selection, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Return False
  End Function

  ''' <summary>
  ''' Exports every pivot in lstPivots and then the selection, returning True only when every
  ''' expected file exists and no exception occurred. An empty or null base name returns False
  ''' before anything is written.
  ''' </summary>
  Public Function export_all(ByVal strFile_name As String) As Boolean
    Try
      Dim bolSuccess As Boolean = True
      If String.IsNullOrEmpty(strFile_name) Then Return False
      ' file name bind
      Dim intCounter As Integer = 1 'additional counter in file names which relates to multiple pivot grids
      Dim strFile_name_bind As String = strFile_name
      ' With several pivots the first keeps the bare name and later ones get a counter suffix; for
      ' base "rep" and three pivots the files are rep.xls/rep.pdf, rep_2.xls/rep_2.pdf and
      ' rep_3.xls/rep_3.pdf. With one pivot no suffix is added.
      For Each pg In lstPivots
        'supply unique id to the file names
        If lstPivots.Count > 1 Then
          If intCounter > 1 Then strFile_name = strFile_name_bind & "_" & intCounter.ToString
          intCounter += 1
        End If
        ' pivot grid
        If Not pg.pgGrid Is Nothing Then
          pg.pgGrid.ExportToXls(strFile_name & ".xls")
          bolSuccess = bolSuccess And My.Computer.FileSystem.FileExists(strFile_name & ".xls")
        End If
        ' pivot chart
        Try
          Using ps As New PrintingSystem, png As New PrintableComponentLink(ps)
          png.Component = pg.ccChart
          pg.ccChart.OptionsPrint.SizeMode = PrintSizeMode.Stretch
          png.PaperKind = System.Drawing.Printing.PaperKind.A4
          png.Margins.Bottom = 10
          png.Margins.Top = 10
          png.Margins.Left = 10
          png.Margins.Right = 10
          png.Landscape = True
          png.CreateDocument()
          png.PrintingSystem.ExportToPdf(strFile_name & ".pdf")
          bolSuccess = bolSuccess And My.Computer.FileSystem.FileExists(strFile_name & ".pdf")
          End Using
        Catch ex As Exception
          logg("Exception in frmReport_viewer - export_pivot_chart, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
          bolSuccess = False
        End Try

      Next
      ' selection
      If Not Me.gcSelection.DataSource Is Nothing Then bolSuccess = bolSuccess And export_selection(strFile_name_bind)
      ' all done
      Return bolSuccess
    Catch ex As Exception
      logg("Exception in frmReport_viewer - export_all, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Return False
  End Function
#End Region

#Region "controls"
  Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
    Me.Close()
  End Sub

  ''' <summary>
  ''' The edited row is committed first so the pivot reload reads the new value, and the saved grid
  ''' layout is reapplied after the reload.
  ''' </summary>
  Private Sub gvGrid_CellValueChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvGrid.CellValueChanged
    Try
      Me.gvGrid.UpdateCurrentRow()
      load_data_to_pivot_grid()
      apply_grid_layout()
    Catch ex As Exception
      logg("Errors occurred in gvGrid_CellValueChanged, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
  End Sub

  ''' <summary>
  ''' The forced chart layout is reapplied each time the pivot chart is rebound to new data.
  ''' </summary>
  Private Sub ccPivotChart_BoundDataChanged(sender As Object, e As EventArgs) Handles ccPivotChart.BoundDataChanged
    Try
      forced_chart_layout()
    Catch ex As Exception
      logg("Errors occurred in ccPivotChart_BoundDataChanged, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
  End Sub

  Private Sub gvGrid_ColumnFilterChanged(sender As System.Object, e As System.EventArgs) Handles gvGrid.ColumnFilterChanged
    Try
      ' The pivot grid is rebound to whatever get_filtered_data returns, so it follows the column
      ' filter of gvGrid.
      Me.pgGrid.DataSource = get_filtered_data()
    Catch ex As Exception
      logg("Errors occurred in gvGrid_ColumnFilterChanged, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
  End Sub
#End Region

#Region "translate"
  ''' <summary>
  ''' Sets captions from the translation lookup; an exception is swallowed without logging and
  ''' leaves the remaining captions unchanged.
  ''' </summary>
  Private Sub translate_form()
    Try
      ' buttons
      Me.btnLoad_layout.Text = tlFensavo.Tl(3202)
      Me.btnSave_layout.Text = tlFensavo.Tl(3203)
      Me.btnUpdate_layout.Text = tlFensavo.Tl(3204)
      Me.btnDelete_layout.Text = tlFensavo.Tl(3205)
      Me.btnChart_wizard.Text = tlFensavo.Tl(3206)
      Me.btnExport.Text = tlFensavo.Tl(2072)
      Me.btnClose.Text = tlFensavo.Tl(792)
      ' tabs
      Me.tbpSelection.Text = tlFensavo.Tl(480)
      Me.tbpGrid.Text = tlFensavo.Tl(3207)
      Me.tbpChart.Text = tlFensavo.Tl(3208)
      Me.tbpPivotGrid.Text = tlFensavo.Tl(3209)
      Me.tbpPivotChart.Text = tlFensavo.Tl(3210)
      ' print
      Me.btnPrint.Text = tlFensavo.Tl(426)
      ' form
      Me.Text = tlFensavo.Tl(3221)
      'secondary pivot
      Me.tabpSecondaryPivotGrid.Text = tlFensavo.Tl(3913)
      Me.tabpPivotGridComparison.Text = tlFensavo.Tl(3914)
    Catch ex As Exception
    End Try
  End Sub
#End Region

#Region "printing"
  Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
    Try
      ' start with creating the temp directory
      Dim tName As New Dictionary(Of String, String)
      ' The temp folder is relative to the process's current directory, not the executable's
      ' location.
      Dim strTmp_dir As String = System.IO.Directory.GetCurrentDirectory & Path.DirectorySeparatorChar &
                                 "user_files" & Path.DirectorySeparatorChar & "print_jobs" & Path.DirectorySeparatorChar
      If Not My.Computer.FileSystem.DirectoryExists(strTmp_dir) Then My.Computer.FileSystem.CreateDirectory(strTmp_dir)
      ' then the multi select and eventually the pdf print
      If Not Me.gcSelection.DataSource Is Nothing Then tName.Add("selection", tlFensavo.Tl(480))
      If Not Me.pgGrid.DataSource Is Nothing Then tName.Add("pivot_grid", tlFensavo.Tl(3580))
      If Not Me.pgGrid.DataSource Is Nothing Then tName.Add("pivot_chart", tlFensavo.Tl(3581))

      ' The keys added above are how the answers are matched again below; the displayed texts come
      ' from the translation lookup.
      Dim frm As New frmMulti_select(tName, True, tlFensavo.Tl(3582))
      frm.ShowDialog(Me)
      If frm.Completed Then
        Dim tAns As Dictionary(Of String, Boolean) = frm.Answears
        ' The answers are read before the dialog form is disposed; the cancel path disposes it in
        ' the Else branch.
        frm.Dispose()
        ' start the printing process
        Dim pdfDoc As New PrintDialog()
        If pdfDoc.ShowDialog(Me) = DialogResult.OK Then
          ' Each chosen view is exported to a fixed temp name, printed with the settings from the
          ' one print dialog, and deleted only when printing reports success, so a failed print
          ' leaves its file behind.
          For Each ans In tAns
            ' selection 
            If ans.Key = "selection" And ans.Value Then
              ' export the grid
              If Me.export_selection(strTmp_dir & "selection_print") Then
                ' export_selection added "_selection.pdf" to "selection_print", giving this file
                ' name.
                If print_pdf(strTmp_dir & "selection_print_selection.pdf", pdfDoc.PrinterSettings) Then
                  ' delete the file after the print 
                  Try
                    If My.Computer.FileSystem.FileExists(strTmp_dir & "selection_print_selection.pdf") Then _
                      My.Computer.FileSystem.DeleteFile(strTmp_dir & "selection_print_selection.pdf")
                  Catch ex As Exception
                  End Try
                End If
              End If
            End If
            ' pivot grid
            If ans.Key = "pivot_grid" And ans.Value Then
              ' export the pivot grid
              If Me.export_pivot_grid(strTmp_dir & "pivot_grid", "pdf") Then
                If print_pdf(strTmp_dir & "pivot_grid.pdf", pdfDoc.PrinterSettings) Then
                  ' delete the file after the print 
                  Try
                    If My.Computer.FileSystem.FileExists(strTmp_dir & "pivot_grid.pdf") Then _
                      My.Computer.FileSystem.DeleteFile(strTmp_dir & "pivot_grid.pdf")
                  Catch ex As Exception
                  End Try
                End If
              End If
            End If
            ' pivot chart
            If ans.Key = "pivot_chart" And ans.Value Then
              ' export the chart
              If Me.export_pivot_chart(strTmp_dir & "pivot_chart") Then
                If print_pdf(strTmp_dir & "pivot_chart.pdf", pdfDoc.PrinterSettings) Then
                  ' delete the file after the print 
                  Try
                    If My.Computer.FileSystem.FileExists(strTmp_dir & "pivot_chart.pdf") Then _
                      My.Computer.FileSystem.DeleteFile(strTmp_dir & "pivot_chart.pdf")
                  Catch ex As Exception
                  End Try
                End If
              End If
            End If
          Next
        End If
      Else
        frm.Dispose()
      End If
    Catch ex As Exception
      logg("Exception in frmReport_viewer - btnPrint_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
  End Sub

  ''' <summary>
  ''' Loads the PDF into an unshown PdfViewer and prints it with the given printer settings, letting
  ''' each page choose its own orientation and hiding the status dialog. True means no exception was
  ''' raised during load or print; the viewer is disposed either way.
  ''' </summary>
  Private Function print_pdf(ByVal strFile_name As String, pdPrinter_settings As System.Drawing.Printing.PrinterSettings) As Boolean
    Try
      ' start printing the document
      Using pvDoc As New DevExpress.XtraPdfViewer.PdfViewer()
      pvDoc.LoadDocument(strFile_name)
      Dim defaultPrinterSettings As System.Drawing.Printing.PrinterSettings = pdPrinter_settings
      Dim pdfPrinterSettings_Renamed As New PdfPrinterSettings(defaultPrinterSettings)
      pdfPrinterSettings_Renamed.PageOrientation = PdfPrintPageOrientation.Auto
      pvDoc.ShowPrintStatusDialog = False
      pvDoc.Print(pdfPrinterSettings_Renamed)
      End Using
      ' ok
      Return True
    Catch ex As Exception
      logg("Exception in frmReport_viewer - print_pdf, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Return False
  End Function

  Private Sub btnHide_grid_Click(sender As System.Object, e As System.EventArgs) Handles btnHide_grid.Click
    ' Collapsing Panel2 of the selected pivot's splitter hides the grid side; btnShowGrid_Click
    ' reverses it.
    Me.lstPivots(Me.intSelected_graph).scSplit.Panel2Collapsed = True
  End Sub

  Private Sub btnShowGrid_Click(sender As System.Object, e As System.EventArgs) Handles btnShow_grid.Click
    Me.lstPivots(Me.intSelected_graph).scSplit.Panel2Collapsed = False
  End Sub

  ''' <summary>
  ''' Adds a Decimal unbound field named by the user to the selected pivot grid; its expression menu
  ''' is enabled so the value can be defined from the field's menu later. Nothing is added when the
  ''' input form returns no result.
  ''' </summary>
  Private Sub btnCreate_unbound_Click(sender As System.Object, e As System.EventArgs) Handles btnCreate_unbound.Click
    ' asks the user for the name then creates it
    Dim frm As New frmUser_input_text(tlFensavo.Tl(3714), "string", tlFensavo.Tl(37), "")
    frm.Owner = Me
    frm.ShowDialog()
    If frm.result Then
      Dim pivotField As New PivotGridField()
      Dim strName As String = frm.get_result()

      pivotField.UnboundFieldName = strName
      pivotField.Name = strName
      pivotField.UnboundType = DevExpress.Data.UnboundColumnType.Decimal

      pivotField.Options.ShowUnboundExpressionMenu = True
      Me.lstPivots(Me.intSelected_graph).pgGrid.Fields.Add(pivotField)
    End If
  End Sub
#End Region

#Region "chart"
  ''' <summary>
  ''' Enables the layout and chart buttons, then narrows them by user type and by which pivot is
  ''' selected.
  ''' </summary>
  Private Sub load_chart_data()
    Try
      ' enable all the graph 
      Me.btnCreate_unbound.Enabled = True
      Me.btnHide_grid.Enabled = True
      Me.btnShow_grid.Enabled = True
      ' Save, update, delete and the chart wizard are enabled only for Usertype 9 or above; below
      ' that they keep their previous state.
      If usFensavo.Usertype >= 9 Then
        Me.btnSave_layout.Enabled = True
        Me.btnUpdate_layout.Enabled = True
        Me.btnDelete_layout.Enabled = True
        Me.btnChart_wizard.Enabled = True
      End If
      Me.btnLoad_layout.Enabled = True
      Me.cbxLayouts.Enabled = True
      If bolPivot_graph Then
        ' Pivots 0 and 1 sync the layout combo to their stored layout id; any other index disables
        ' every layout and chart control.
        If Me.intSelected_graph = 0 Then
          Me.cbxLayouts.SelectedItem = lstPivots(intSelected_graph).intLayout_id
        ElseIf Me.intSelected_graph = 1 Then
          Me.cbxLayouts.SelectedItem = lstPivots(intSelected_graph).intLayout_id
        Else
          Me.btnChart_wizard.Enabled = False
          Me.btnCreate_unbound.Enabled = False
          Me.btnHide_grid.Enabled = False
          Me.btnShow_grid.Enabled = False
          Me.btnDelete_layout.Enabled = False
          Me.btnSave_layout.Enabled = False
          Me.btnLoad_layout.Enabled = False
          Me.btnUpdate_layout.Enabled = False
          Me.cbxLayouts.Enabled = False
          'disable all
        End If
      Else
        Me.btnCreate_unbound.Enabled = False
        Me.btnHide_grid.Enabled = False
        Me.btnShow_grid.Enabled = False
      End If
    Catch ex As Exception
      logg("Exception in frmReport_viewer - load_chart_data, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
  End Sub

  ''' <summary>
  ''' For the stop reason analysis report only, recalculates the per-date totals when a legend item
  ''' is toggled, then restores the legend check states after the refresh. Whichever chart raised
  ''' the event, the series of ccPivotChart are read and reset.
  ''' </summary>
  Private Sub ccPivotChart_LegendItemChecked(sender As Object, e As LegendItemCheckedEventArgs) Handles ccPivotChart.LegendItemChecked, ccPivotChart2.LegendItemChecked
    Try
      Select Case Me.strName
        Case Is = "stop_reason_analysis"
          ' The updating flag makes this handler do nothing while the check states are being reset
          ' further down.
          If Not Me.updating Then
            calculate_total(e.CheckedElement.ToString, e.NewCheckState)
            Dim tNames As New List(Of String)
            'check which series are checked
            For Each serie As DevExpress.XtraCharts.Series In Me.ccPivotChart.Series
              ' The clicked series is judged by its new check state, the others by their current
              ' CheckedInLegend value.
              If serie.Name = e.CheckedElement.ToString Then
                If e.NewCheckState Then
                  If Not tNames.Contains(serie.Name) Then tNames.Add(serie.Name)
                End If
              Else
                If serie.CheckedInLegend Then
                  If Not tNames.Contains(serie.Name) Then tNames.Add(serie.Name)
                End If
              End If
            Next
            ' refresh data
            Me.pgGrid.RefreshData()
            Me.ccPivotChart.RefreshData()
            ' now update the checked in legend again
            Me.updating = True
            For Each serie As DevExpress.XtraCharts.Series In ccPivotChart.Series
              serie.CheckedInLegend = False
            Next
            For Each serie As DevExpress.XtraCharts.Series In ccPivotChart.Series
              For Each strName As String In tNames
                If serie.Name = strName Then serie.CheckedInLegend = True
              Next
            Next
            Me.ccPivotChart.Refresh()
            Me.updating = False
          End If
      End Select

    Catch ex As Exception
      logg("Exception in frmReport_viewer - ccPivotChart_LegendItemChecked, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
  End Sub

  ''' <summary>
  ''' Rebuilds the total rows of the pivot grid's source table so each date's total counts only the
  ''' stop time of series still shown in the legend.
  ''' </summary>
  Private Sub calculate_total(ByVal fieldname As String, ByVal checked As Boolean)
    ' calculates the downtime total for this one
    ' we create now a dictionary of date + downtime
    Dim tDTotal As New Dictionary(Of String, Double)
    For Each row As DataRow In Me.pgGrid.DataSource.Rows
      ' Rows whose stop_description equals the label returned by tlFensavo.Tl(3953) are the total
      ' rows and are left out of the sum.
      If Not (row("stop_description") = tlFensavo.Tl(3953)) Then
        ' exclude the total column
        If Not tDTotal.ContainsKey(row("type_of_date_date")) Then tDTotal.Add(row("type_of_date_date"), 0)
        tDTotal(row("type_of_date_date")) += row("stop_time")
        ' now check the series
        For Each serie As DevExpress.XtraCharts.Series In ccPivotChart.Series
          If serie.Name = fieldname AndAlso row("stop_description") = serie.Name Then
            If Not checked AndAlso tDTotal.ContainsKey(row("type_of_date_date")) Then _
              tDTotal(row("type_of_date_date")) -= row("stop_time")
          ElseIf serie.Name = row("stop_description") And Not serie.CheckedInLegend AndAlso _
              tDTotal.ContainsKey(row("type_of_date_date")) Then
            tDTotal(row("type_of_date_date")) -= row("stop_time")
          End If
        Next
      End If
    Next
    ' now update the pivot grid
    For Each row As DataRow In Me.pgGrid.DataSource.Rows
      ' Only total rows are overwritten, rounded to two decimals; a total row whose date had no
      ' other rows keeps its old value.
      If row("stop_description") = tlFensavo.Tl(3953) Then
        If tDTotal.ContainsKey(row("type_of_date_date")) Then
          row("stop_time") = Math.Round(tDTotal(row("type_of_date_date")), 2)
        End If
      End If
    Next
  End Sub
#End Region

End Class
