' Shows a workbook in a form and fills it from DataSet tables at positions marked by workbook
' names startpoint1, startpoint2 and so on. A template is loaded from bytes or a file path first,
' because both fill methods look these names up in the control's current workbook. The detailed
' report writes each table on the sheet holding its numbered startpoint and adds sheets when a
' name is missing. The per-day follow-up copies the sheet holding startpoint1 once per table
' group, writes each numbered table there (optionally once per department) and lists placement
' problems on an extra sheet. Exceptions are logged rather than thrown.
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils
Partial Public Class frmExcel_viewer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Spreadsheet control whose workbook is the shared state every method below reads named cells
    ''' from and writes into.
    ''' </summary>
    Friend WithEvents scControl As DevExpress.XtraSpreadsheet.SpreadsheetControl
    Friend WithEvents ChartsLayoutRibbonPage1 As DevExpress.XtraSpreadsheet.UI.ChartsLayoutRibbonPage
    Friend WithEvents ChartsLayoutLabelsRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.ChartsLayoutLabelsRibbonPageGroup
    Friend WithEvents ChartsLayoutAxesRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.ChartsLayoutAxesRibbonPageGroup
    Friend WithEvents ChartsLayoutAnalysisRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.ChartsLayoutAnalysisRibbonPageGroup
    Friend WithEvents ChartsFormatRibbonPage1 As DevExpress.XtraSpreadsheet.UI.ChartsFormatRibbonPage
    Friend WithEvents ChartsFormatArrangeRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.ChartsFormatArrangeRibbonPageGroup
    Friend WithEvents TableToolsRibbonPageCategory1 As DevExpress.XtraSpreadsheet.UI.TableToolsRibbonPageCategory
    Friend WithEvents TableToolsDesignRibbonPage1 As DevExpress.XtraSpreadsheet.UI.TableToolsDesignRibbonPage
    Friend WithEvents TablePropertiesRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.TablePropertiesRibbonPageGroup
    Friend WithEvents TableToolsRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.TableToolsRibbonPageGroup
    Friend WithEvents TableStyleOptionsRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.TableStyleOptionsRibbonPageGroup
    Friend WithEvents TableStylesRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.TableStylesRibbonPageGroup
    Friend WithEvents FileRibbonPage1 As DevExpress.XtraSpreadsheet.UI.FileRibbonPage
    Friend WithEvents CommonRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.CommonRibbonPageGroup
    Friend WithEvents InfoRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.InfoRibbonPageGroup
    Friend WithEvents FormulasRibbonPage1 As DevExpress.XtraSpreadsheet.UI.FormulasRibbonPage
    Friend WithEvents FunctionLibraryRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.FunctionLibraryRibbonPageGroup
    Friend WithEvents FormulaDefinedNamesRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.FormulaDefinedNamesRibbonPageGroup
    Friend WithEvents FormulaAuditingRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.FormulaAuditingRibbonPageGroup
    Friend WithEvents FormulaCalculationRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.FormulaCalculationRibbonPageGroup
    Friend WithEvents DataRibbonPage1 As DevExpress.XtraSpreadsheet.UI.DataRibbonPage
    Friend WithEvents SortAndFilterRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.SortAndFilterRibbonPageGroup
    Friend WithEvents DataToolsRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.DataToolsRibbonPageGroup
    Friend WithEvents OutlineRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.OutlineRibbonPageGroup

    Private Sub frmExcel_viewer_Load(sender As Object, e As EventArgs)
        modShared.CenterForm(Me, Owner)
    End Sub

    ''' <summary>
    ''' Any load failure is only logged; nothing is returned or rethrown, so the caller gets no
    ''' signal that loading failed.
    ''' </summary>
    Sub load_template(strTemplate_file As Byte())
        Try
            Me.scControl.LoadDocument(strTemplate_file)
        Catch ex As Exception
            logg("Exception in frmExcel_viewer - load_template, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Same as the byte overload, but loads from a file path.
    ''' </summary>
    Sub load_template(strFile_name As String)
        Try
            Me.scControl.LoadDocument(strFile_name)
        Catch ex As Exception
            logg("Exception in frmExcel_viewer - load_template, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Writes the Nth table of the DataSet at the cell named startpointN, or at a sheet chosen by
    ''' position when that name is absent.
    ''' </summary>
    Public Sub enter_production_report_detailed_datasource(ByVal dsResult1 As DataSet)

        Try
            Dim currentWorksheet As DevExpress.Spreadsheet.Worksheet = scControl.ActiveWorksheet

            If modShared.ds_is_valid(dsResult1) = True Then
                Dim intCounter As Integer = 1
                For Each dtTable As DataTable In dsResult1.Tables


                    ' The name is looked up across the whole workbook, so the table lands on
                    ' whichever sheet defines it; cCell1 stays Nothing when the name is absent and
                    ' is passed on as Nothing.
                    Dim cCell1 As Cell = get_cell_by_name("startpoint" & intCounter, currentWorksheet.Workbook)
                    If cCell1 Is Nothing = False Then
                        currentWorksheet = cCell1.Worksheet
                    Else
                        ' Adds sheets until sheet index intCounter-1 exists; e.g. for the third
                        ' table in a one-sheet workbook two sheets are added and Sheets(2) is
                        ' used.
                        Do While scControl.Document.Sheets.Count <= intCounter - 1
                            currentWorksheet.Workbook.Worksheets.Add()
                        Loop
                        currentWorksheet = scControl.Document.Sheets(intCounter - 1)
                    End If
                    load_table_into_excel(currentWorksheet, cCell1, dtTable)
                    intCounter += 1
                Next
            End If
        Catch ex As Exception
            logg("Exception occured in frmExcel_viewer, enter_production_report_detailed_datasource, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try


    End Sub
    ''' <summary>
    ''' Returns "" on success or a fixed message when an exception stops filling; missing
    ''' startpoints do not change the result and are only listed on the error sheet.
    ''' </summary>
    Public Function enter_production_follow_up_per_day_datasoutce(ByVal dsDataset As DataSet, ByVal SplitOnDepartment As Boolean, ShowHeaders As Boolean, IncludeRawData As Boolean) As String
        enter_production_follow_up_per_day_datasoutce = ""
            Dim lstErrors As New List(Of String)

        Try

            If modShared.ds_is_valid(dsDataset) = True Then
                Dim currentWorksheet As DevExpress.Spreadsheet.Worksheet = scControl.ActiveWorksheet
                Dim intMaxTableCounter As Integer = 1

                Dim lstTablesToHandle As New SortedList(Of String, String)

                For Each dtTest As DataTable In dsDataset.Tables
                    Dim strProperTableNameCheck As String = dtTest.TableName
                    Dim strWithoutNumber As String = dtTest.TableName

                    ' Splits names like "Line_3" into group "Line" and table number 3, raising
                    ' intMaxTableCounter to 3; a name without "_" is its own group, and a
                    ' non-numeric second segment makes CInt throw into the Catch.
                    If strWithoutNumber.Contains("_") = True Then
                        Dim strarr() As String = strWithoutNumber.Split("_"c)
                        strProperTableNameCheck = strarr(0)
                        If strarr.Length > 1 Then
                            intMaxTableCounter = Math.Max(CInt(strarr(1)), intMaxTableCounter)
                        End If
                    End If

                    ' RawData is kept out of the groups because it is written to its own sheet
                    ' further down.
                    If strProperTableNameCheck <> "RawData" AndAlso lstTablesToHandle.ContainsKey(strProperTableNameCheck) = False Then
                        lstTablesToHandle.Add(strProperTableNameCheck, strProperTableNameCheck)
                    End If
                Next
                Dim lstDepartmentList As New SortedList(Of String, String)
                ' A RawData table must exist; its distinct departments (DBNull read as "") become
                ' the sorted department list used for splitting.
                For Each drRow As DataRow In dsDataset.Tables("RawData").Rows
                    Dim strTest As String = ""
                    strTest = IIf(IsDBNull(drRow("department")), "", drRow("department"))
                    If lstDepartmentList.ContainsKey(strTest) = False Then
                        lstDepartmentList.Add(strTest, strTest)
                    End If
                Next

                ' The sheet holding startpoint1 is the template for every group sheet; without
                ' that name the active sheet is used.
                Dim cCellTemplateStart As Cell = get_cell_by_name("startpoint1", currentWorksheet.Workbook)
                Dim excWorksheetTemplate As DevExpress.Spreadsheet.Worksheet = currentWorksheet
                If cCellTemplateStart Is Nothing = False Then
                    excWorksheetTemplate = cCellTemplateStart.Worksheet
                End If

                'create all worksheets
                Dim blnContinue As Boolean = True
                Dim intDepartmentLocationCounter As Integer = 1
                Dim lstStartPoints As New Dictionary(Of String, Point)
                ' Records consecutive startpoint names and stops at the first gap, so with
                ' startpoint1, 2 and 4 only 1 and 2 are kept; each Point stores the row in X and
                ' the column in Y.
                While blnContinue = True
                    Dim cCellTestStart As Cell = get_cell_by_name("startpoint" & intDepartmentLocationCounter, currentWorksheet.Workbook)
                    If cCellTestStart Is Nothing = False Then
                        blnContinue = True
                        lstStartPoints.Add("startpoint" & intDepartmentLocationCounter, New Point(cCellTestStart.RowIndex, cCellTestStart.ColumnIndex))
                    Else
                        blnContinue = False
                    End If
                    intDepartmentLocationCounter += 1
                End While
                If lstStartPoints.Count = 0 AndAlso cCellTemplateStart Is Nothing = False Then
                    lstStartPoints.Add("startpoint1", New Point(cCellTemplateStart.RowIndex, cCellTemplateStart.ColumnIndex))
                End If


                ' Each group gets its own copy of the template, in sorted group order, and the
                ' stored row and column pairs are reused on every copy.
                For Each postName As String In lstTablesToHandle.Values
                    scControl.ActiveWorksheet.Workbook.Worksheets.Add(postName)
                    scControl.ActiveWorksheet.Workbook.Worksheets(postName).CopyFrom(excWorksheetTemplate)
                Next
                ' The template is removed only after the copies are made, which is why startpoint
                ' positions were captured as plain numbers beforehand.
                scControl.ActiveWorksheet.Workbook.Worksheets.Remove(excWorksheetTemplate)

                modShared.convertFromLocalToDBTime(dsDataset)

                'entering data
                Dim dsDataToEnter As New DataSet
                Dim lstTablesToEnter As New Dictionary(Of String, DataTable)
                Dim lstDepartmentsToEnterPerTable As New Dictionary(Of String, SortedList(Of String, String))
                ' intLocationCounter and intBasePointIndex restart for each group sheet, so
                ' numbering and stacking are per sheet.
                For Each postName As String In lstTablesToHandle.Values
                    Dim intLocationCounter As Integer = 1
                    Dim intBasePointIndex As Integer = 0
                    For i = 1 To intMaxTableCounter
                        Dim WorksheetCurrent As Worksheet = scControl.ActiveWorksheet.Workbook.Worksheets(postName)
                        ' Reads table postName_i for i from 1 to the highest number seen in any
                        ' group, with rows ordered by machine_id.
                        Dim dtData As DataTable = New DataView(dsDataset.Tables(postName & "_" & i)) With {
                        .Sort = "machine_id"}.ToTable
                        If SplitOnDepartment = True Then
                            For Each strKeyValue1 As String In lstDepartmentList.Values
                                ' Single quotes in the department are doubled so the value stays a
                                ' valid string literal inside the Select filter.
                                Dim drDepartmentRows() As DataRow = dtData.Select("department = '" & strKeyValue1.Replace("'", "''") & "'")

                                Dim dtCurrent As DataTable = dtData.Clone

                                For Each drRow As DataRow In drDepartmentRows
                                    dtCurrent.ImportRow(drRow)
                                Next
                                Dim cCellTest2 As Cell = Nothing
                                ' Startpoints are consumed in table-then-department order; with
                                ' two departments, table 1 uses startpoint1 and 2 and table 2 uses
                                ' startpoint3 and 4.
                                If lstStartPoints.Count > 0 Then
                                    If lstStartPoints.ContainsKey("startpoint" & intLocationCounter) = True Then

                                        cCellTest2 = WorksheetCurrent(lstStartPoints("startpoint" & intLocationCounter).X, lstStartPoints("startpoint" & intLocationCounter).Y)
                                    Else
                                        If lstErrors.Contains("Could not find startpoint" & intLocationCounter) = False Then
                                            lstErrors.Add("Could not find startpoint" & intLocationCounter)
                                        End If
                                    End If
                                End If
                                ' The counter advances even when no startpoint was found, keeping
                                ' later blocks aligned to their own numbers.
                                intLocationCounter += 1

                                ' department is dropped only after the Select above, which needed
                                ' it; day_of_month is dropped as well, so neither is written to
                                ' the sheet.
                                dtCurrent.Columns.Remove("department")
                                dtCurrent.Columns.Remove("day_of_month")


                                If cCellTest2 Is Nothing = True Then
                                    Dim strSolving As String = "no startpoint exist for departmentLocationCounter: " & (intLocationCounter - 1)
                                    logg(strSolving, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                    If lstErrors.Contains(strSolving) = False Then
                                        lstErrors.Add(strSolving)
                                    End If
                                    ' Fallback places the block in column A at the running offset,
                                    ' so unplaced blocks stack down the sheet.
                                    cCellTest2 = WorksheetCurrent(intBasePointIndex, 0)
                                End If
                                load_table_into_excel_production_follow_up_per_day(WorksheetCurrent, cCellTest2, dtCurrent, ShowHeaders, True)

                                ' The offset advances even when a startpoint was used; e.g. a
                                ' 5-row block at row 0 moves the next fallback block to row 7.
                                intBasePointIndex += dtCurrent.Rows.Count + 2
                            Next
                        Else
                            Dim cCellStart As Cell
                            If lstStartPoints.ContainsKey("startpoint" & i) Then

                                ' Without a department split, table index N writes at startpointN.
                                ' Without that startpoint, tables stack in column A as below.
                                cCellStart = WorksheetCurrent(lstStartPoints("startpoint" & i).X, lstStartPoints("startpoint" & i).Y)
                            Else
                                cCellStart = WorksheetCurrent(intBasePointIndex, 0)
                            End If
                            ' The offset is taken before the column removal, which changes only
                            ' columns, so the row count is the same.
                            intBasePointIndex += dtData.Rows.Count + 2

                            dtData.Columns.Remove("department")
                            dtData.Columns.Remove("day_of_month")

                            load_table_into_excel_production_follow_up_per_day(WorksheetCurrent, cCellStart, dtData, ShowHeaders, True)
                        End If
                    Next
                Next
                ' The raw table is written whole at A1 of a new sheet, with the department and
                ' day_of_month columns left in.
                If IncludeRawData = True Then
                    scControl.ActiveWorksheet.Workbook.Worksheets.Add("RawData")

                    Dim excWorksheetRaw As DevExpress.Spreadsheet.Worksheet = scControl.ActiveWorksheet.Workbook.Worksheets("RawData")
                    Dim cCellBasicStartpoint As Cell = excWorksheetRaw(0, 0)

                    load_table_into_excel_production_follow_up_per_day(excWorksheetRaw, cCellBasicStartpoint, dsDataset.Tables("RawData"), ShowHeaders, True)
                End If

            End If
        Catch ex As Exception
            ' The exception message also joins lstErrors, so it appears on the error sheet as well
            ' as in the log and the Bugsnag report.
            lstErrors.Add("Could not show report in frmExcel_viewer - enter_production_follow_up_per_day_datasoutce, message = " & ex.Message)
            logg("Could not show report in frmExcel_viewer - enter_production_follow_up_per_day_datasoutce, message = " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            modBugsnag.LeaveBreadCrumbs("Errors occurred frmExcel_viewer - enter_production_follow_up_per_day_datasoutce", Bugsnag.BreadcrumbType.Log, Nothing)
            modBugsnag.bugsnagClient.Notify(ex)

            enter_production_follow_up_per_day_datasoutce = "Exception occured when filling data into excel"
        End Try

        ' Separate Try so the error sheet is written even after the main block failed, and a
        ' failure here is only logged without changing the return value.
        Try
            If lstErrors.Count > 0 Then
                ' Messages were de-duplicated when collected and are written one per row in column
                ' A, starting at A1.
                Dim excWorksheetError As DevExpress.Spreadsheet.Worksheet = scControl.ActiveWorksheet.Workbook.Worksheets.Add(tlFensavo.Tl(2061))
                Dim intCounterLine As Integer = 1
                For Each strError As String In lstErrors
                    excWorksheetError.Cells("A" & intCounterLine).Value = strError
                    intCounterLine += 1
                Next
            End If
        Catch ex As Exception
            logg("Could not add error list in frmExcel_viewer - enter_production_follow_up_per_day_datasoutce, message = " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Function

End Class
