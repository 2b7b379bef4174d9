' Fills the spreadsheet control `scControl` with report data taken from DataSets, using template
' cells and charts that are found through the workbook's defined names.
' `enter_production_pace_excel` copies a template sheet once per machine (or once for all
' machines). It writes each `card_history` record into the cells named `field_<column>`, and puts
' any per-cell failures on an extra error sheet. `enter_datasources` imports up to five tables at
' the cells named `startpoint1` to `startpoint5`, or at the matching sheet position.
' `add_selection_criteria_worksheet` adds a front sheet listing the report filters.
' `get_cell_by_name` is the lookup that the fill methods share, and it returns Nothing so that
' callers can fall back to a default position.
Imports Okuma.ToolDataSystem.ToolInventory.Server
Imports DevExpress.Spreadsheet
Imports DevExpress.Charts

Partial Public Class frmExcel_viewer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns an empty string when the outer block finishes, even if single cells failed, because
    ''' those failures only reach the error sheet. On an unexpected exception it returns a generic
    ''' message. The sheet building relies on its order of steps: the machine list is built first,
    ''' then the template fields are located, then one copied sheet per machine is made, and only
    ''' then are rows written.
    ''' </summary>
    Public Function enter_production_pace_excel(dsDataset As DataSet, SplitOnMachine As Boolean, IncludeRawData As Boolean) As String
        Dim errString As String = ""
        Dim errList As New List(Of String)

        Try

            If ds_is_valid(dsDataset) = True Then

                Dim worksheet As Worksheet
                worksheet = scControl.ActiveWorksheet

                Dim sortedlist_machines As New SortedList(Of String, String)

                ' When not splitting, the single key `"<all>"` is a placeholder sheet name, so the
                ' later lookups by sheet name work the same way in both modes. The sheet is
                ' renamed near the end.
                If SplitOnMachine = True Then
                    ' The SortedList orders the sheets by machine id and skips repeated ids. A
                    ' null machine_id becomes the key "<none>", the sheet of the rows without a
                    ' machine.
                    For Each r As DataRow In dsDataset.Tables("card_history").Rows
                        Dim machine_name As String = IIf(IsDBNull(r("machine_id")), "<none>", r("machine_id"))
                        If sortedlist_machines.ContainsKey(machine_name) = False Then
                            sortedlist_machines.Add(machine_name, machine_name)
                        End If
                    Next
                Else
                    sortedlist_machines.Add("<all>", "<all>")
                End If

                ' Määritä miltä kohdalta templatesta kertoodaan 
                Dim celly_template As Cell = get_cell_by_name("startpoint1", worksheet.Workbook)
                ' With no `startpoint1` name, the active sheet itself becomes the template that is
                ' copied and then removed.
                Dim sheet_template As Worksheet = worksheet
                If Not celly_template Is Nothing Then
                    sheet_template = celly_template.Worksheet
                End If

                ' Etsitään kentän indexit templatesta 
                Dim column_index As Integer = 1
                ' Maps each column name to the position and formatting of its template cell.
                ' `location.X` holds the row index and `Y` holds the column index, not screen x/y.
                ' Columns are read from `Tables(0)` while data later comes from `card_history`, so
                ' only names present in both get filled.
                Dim dictCellInfo As New Dictionary(Of String, CellInformation)
                For Each coll As DataColumn In dsDataset.Tables(0).Columns
                    Dim colname As String = coll.ColumnName
                    Dim celly As Cell = get_cell_by_name("field_" & colname, worksheet.Workbook)
                    If Not celly Is Nothing Then
                        Dim dct As New CellInformation
                        dct.location = New Point(celly.RowIndex, celly.ColumnIndex)
                        dct.borders = celly.Borders
                        dct.formula = celly.Formula
                        dct.numberFormat = celly.NumberFormat
                        dct.style = celly.Style
                        dictCellInfo.Add(colname, dct)
                    End If
                    column_index += 1
                Next

                ' Luodaan koneen kohtaiset välilehdet
                For Each mach As String In sortedlist_machines.Values
                    ' Each machine sheet is created under the machine id as its name and then gets
                    ' a full copy of the template, including the named field cells.
                    scControl.ActiveWorksheet.Workbook.Worksheets.Add(mach)
                    scControl.ActiveWorksheet.Workbook.Worksheets(mach).CopyFrom(sheet_template)
                Next
                ' Removing the template after all copies are made leaves only the machine sheets,
                ' plus any other sheets already in the workbook.
                scControl.ActiveWorksheet.Workbook.Worksheets.Remove(sheet_template)

                ' Aika ajaksi
                convertFromLocalToDBTime(dsDataset)

                Dim ds_to As New DataSet
                Dim dict_machine As New Dictionary(Of String, DataTable)
                Dim dict_sortedList_machine As New Dictionary(Of String, SortedList(Of String, String))

                ' Each pass re-fetches the sheet by its machine name, because `worksheet` still
                ' points at whatever sheet was active before.
                For Each mach As String In sortedlist_machines.Values
                    worksheet = scControl.ActiveWorksheet.Workbook.Worksheets(mach)

                    Dim dvResult As New DataView(dsDataset.Tables("card_history"))
                    ' Rows are taken in ascending `start_date` order. Because every later record
                    ' is inserted at the template row, the finished sheet lists them newest first.
                    dvResult.Sort = "start_date"
                    ' Apostrophes are doubled so the id stays one string literal in the RowFilter
                    ' expression. For example, a'b becomes 'a''b'. The "<none>" sheet takes the
                    ' rows whose machine_id is null.
                    If mach <> "<all>" Then dvResult.RowFilter = IIf(mach = "<none>", "machine_id is null", "machine_id = '" & mach.Replace("'", "''") & "'")

                    ' `ToTable` copies only the filtered and sorted rows, so the loop below walks
                    ' them in sorted order.
                    Dim dt_table As DataTable = dvResult.ToTable
                    ' -1 marks that nothing has been written on this sheet yet, so the first
                    ' record goes straight into the template row without an insert.
                    Dim insertRowIndex As Integer = -1
                    Dim firstround As Boolean = False
                    For Each row As DataRow In dt_table.Rows
                        ' Shifting the previous record down frees the template row for this one.
                        ' For example, with template row 5, record A lands in row 5. For B, A
                        ' moves to row 6 and B takes row 5. For C, the sheet ends with C, B, A in
                        ' rows 5 to 7.
                        If insertRowIndex <> -1 Then worksheet.Rows(insertRowIndex).Insert(InsertCellsMode.ShiftCellsDown)
                        For Each column As DataColumn In dt_table.Columns
                            If dictCellInfo.ContainsKey(column.ColumnName) = True Then
                                Try
                                    Dim cellInfo As CellInformation = dictCellInfo(column.ColumnName)
                                    If firstround = True Then
                                        ' After the shift, the original template cell (with its
                                        ' formula, format and style) sits one row below. Copying
                                        ' it back gives the new row the same formatting before the
                                        ' value is written over it.
                                        worksheet.Cells(cellInfo.location.X, cellInfo.location.Y).CopyFrom(worksheet.Cells(cellInfo.location.X + 1, cellInfo.location.Y))
                                    End If
                                    ' The insert position is the row of the last mapped column
                                    ' written, so all field cells are expected to share one
                                    ' template row.
                                    insertRowIndex = cellInfo.location.X
                                    worksheet.Cells(cellInfo.location.X, cellInfo.location.Y).SetValue(row(column.ColumnName))
                                Catch ex As Exception
                                    ' A failing cell is recorded and skipped, so the remaining
                                    ' columns and records are still written.
                                    errList.Add("Could not show report in frmExcel_viewer - enter_production_pace_excel, message = " & ex.Message)
                                    logg("Could not show report in frmExcel_viewer - enter_production_pace_excel, message = " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                End Try
                            End If
                        Next
                        ' Set after the first record, so template copying starts only from the
                        ' second record, once a shifted row exists below.
                        firstround = True
                    Next
                Next

                If IncludeRawData = True Then
                    scControl.ActiveWorksheet.Workbook.Worksheets.Add("RawData")
                    worksheet = scControl.ActiveWorksheet.Workbook.Worksheets("RawData")

                    Dim startcell As Cell = worksheet(0, 0)
                    ' The raw sheet holds every `card_history` row, unfiltered, from A1, with
                    ' headers shown but not translated.
                    load_table_into_excel_production_follow_up_per_day(worksheet, startcell, dsDataset.Tables("card_history"), True, False)
                End If

                If scControl.ActiveWorksheet.Workbook.Worksheets.Contains("<all>") = True Then
                    ' Only the non-split run has the placeholder sheet, and it is renamed to its
                    ' translated title once all writes by name are done.
                    scControl.ActiveWorksheet.Workbook.Worksheets("<all>").Name = tlFensavo.Tl(396)
                End If
            End If

        Catch ex As Exception
            ' Reached for failures outside the per-cell block, such as sheet creation or
            ' filtering. Work done up to that point stays in the workbook.
            errList.Add("Could not show report in frmExcel_viewer - enter_production_pace_excel, message = " & ex.Message)
            logg("Could not show report in frmExcel_viewer - enter_production_pace_excel, message = " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmExcel_viewer - enter_production_pace_excel", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            errString = "Exception occured when filling data into excel"
        End Try

        ' This is a separate block, so a failure while building the error sheet is only logged and
        ' does not change the returned string.
        Try
            If errList.Count > 0 Then
                Dim worksheet_errorlist As Worksheet
                worksheet_errorlist = scControl.ActiveWorksheet.Workbook.Worksheets.Add(tlFensavo.Tl(2061))
                Dim errRowIndex As Integer = 1 ' Lähdetään 1 kohdalta etteivät tule ne tehdasasetus arvot(text_A...)
                For Each str As String In errList
                    ' The address is built in A1 notation, so `errRowIndex` 1 maps to cell A1 and
                    ' each message takes the next row down.
                    worksheet_errorlist.Cells("A" & errRowIndex).Value = str
                    errRowIndex += 1
                Next
            End If
        Catch ex As Exception
            logg("Could not add error list in frmExcel_viewer - enter_production_pace_excel, message = " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        Return errString
    End Function

    ''' <summary>
    ''' Adds a translated criteria sheet at the front of the workbook and returns an empty string,
    ''' or returns a message if a sheet with that name already exists. In that case nothing is
    ''' changed.
    ''' </summary>
    Public Function add_selection_criteria_worksheet(machine_from As String, machine_description_from As String, machine_to As String, machine_description_to As String, department_from As String, department_description_from As String, department_to As String, department_description_to As String, category_from As String, category_description_from As String, category_to As String, category_description_to As String, zone_from As String, zone_description_from As String, zone_to As String, zone_description_to As String, shift_from As String, shift_to As String, start_date As String, stop_date As String) As String
        Dim errString As String = ""
        Dim errList As New List(Of String)

        Try
            Dim rowindex As Integer = 0
            ' The duplicate check keeps repeated calls from failing on a name clash. Only the
            ' first call in a workbook writes the criteria.
            If scControl.ActiveWorksheet.Workbook.Worksheets.Contains(tlFensavo.Tl(480)) = False Then
                scControl.ActiveWorksheet.Workbook.Worksheets.Insert(0, tlFensavo.Tl(480))
                Dim worksheet As Worksheet = scControl.ActiveWorksheet.Workbook.Worksheets(tlFensavo.Tl(480))
                ' Amme headerin
                worksheet.Cells(rowindex, 0).SetValue(tlFensavo.Tl(480))
                worksheet.Cells(rowindex, 0).Font.Size = 30
                worksheet.Columns(0).Width = 400
                worksheet.Columns(1).Width = 400
                worksheet.Columns(2).Width = 1000
                ' The header takes row 0. Each criterion below is written only when its value is
                ' non-empty, so rows pack with no gaps. For example, if only `machine_from` and
                ' `stop_date` are given, they land in rows 1 and 2.
                rowindex += 1
                ' Amme selection criteriat
                If String.IsNullOrEmpty(machine_from) = False Then
                    worksheet.Cells(rowindex, 0).SetValue(tlFensavo.Tl(3800))
                    worksheet.Cells(rowindex, 1).SetValue(machine_from)
                    worksheet.Cells(rowindex, 2).SetValue(machine_description_from)
                    rowindex += 1
                End If
                If String.IsNullOrEmpty(machine_to) = False Then
                    worksheet.Cells(rowindex, 0).SetValue(tlFensavo.Tl(3801))
                    worksheet.Cells(rowindex, 1).SetValue(machine_to)
                    worksheet.Cells(rowindex, 2).SetValue(machine_description_to)
                    rowindex += 1
                End If
                If String.IsNullOrEmpty(department_from) = False Then
                    worksheet.Cells(rowindex, 0).SetValue(tlFensavo.Tl(3794))
                    worksheet.Cells(rowindex, 1).SetValue(department_from)
                    worksheet.Cells(rowindex, 2).SetValue(department_description_from)
                    rowindex += 1
                End If
                If String.IsNullOrEmpty(department_to) = False Then
                    worksheet.Cells(rowindex, 0).SetValue(tlFensavo.Tl(3795))
                    worksheet.Cells(rowindex, 1).SetValue(department_to)
                    worksheet.Cells(rowindex, 2).SetValue(department_description_to)
                    rowindex += 1
                End If
                If String.IsNullOrEmpty(category_from) = False Then
                    worksheet.Cells(rowindex, 0).SetValue(tlFensavo.Tl(3799))
                    worksheet.Cells(rowindex, 1).SetValue(category_from)
                    worksheet.Cells(rowindex, 2).SetValue(category_description_from)
                    rowindex += 1
                End If
                If String.IsNullOrEmpty(category_to) = False Then
                    worksheet.Cells(rowindex, 0).SetValue(tlFensavo.Tl(3798))
                    worksheet.Cells(rowindex, 1).SetValue(category_to)
                    worksheet.Cells(rowindex, 2).SetValue(category_description_to)
                    rowindex += 1
                End If
                If String.IsNullOrEmpty(zone_from) = False Then
                    worksheet.Cells(rowindex, 0).SetValue(tlFensavo.Tl(3796))
                    worksheet.Cells(rowindex, 1).SetValue(zone_from)
                    worksheet.Cells(rowindex, 2).SetValue(zone_description_from)
                    rowindex += 1
                End If
                If String.IsNullOrEmpty(zone_to) = False Then
                    worksheet.Cells(rowindex, 0).SetValue(tlFensavo.Tl(3797))
                    worksheet.Cells(rowindex, 1).SetValue(zone_to)
                    worksheet.Cells(rowindex, 2).SetValue(zone_description_to)
                    rowindex += 1
                End If
                ' Shift and date rows have no description, so column 2 stays blank for them.
                If String.IsNullOrEmpty(shift_from) = False Then
                    worksheet.Cells(rowindex, 0).SetValue(tlFensavo.Tl(3803))
                    worksheet.Cells(rowindex, 1).SetValue(shift_from)
                    rowindex += 1
                End If
                If String.IsNullOrEmpty(shift_to) = False Then
                    worksheet.Cells(rowindex, 0).SetValue(tlFensavo.Tl(3802))
                    worksheet.Cells(rowindex, 1).SetValue(shift_to)
                    rowindex += 1
                End If
                If String.IsNullOrEmpty(start_date) = False Then
                    worksheet.Cells(rowindex, 0).SetValue(tlFensavo.Tl(4009))
                    worksheet.Cells(rowindex, 1).SetValue(start_date)
                    rowindex += 1
                End If
                If String.IsNullOrEmpty(stop_date) = False Then
                    worksheet.Cells(rowindex, 0).SetValue(tlFensavo.Tl(4010))
                    worksheet.Cells(rowindex, 1).SetValue(stop_date)
                    rowindex += 1
                End If
            Else
                logg("There already exist a tab named '" + tlFensavo.Tl(480) + "'", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                errString = "There already exist a tab named '" + tlFensavo.Tl(480) + "'"
            End If
        Catch ex As Exception
            logg("Could not show report in frmExcel_viewer - add_selection_criteria_worksheet, message = " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmExcel_viewer - add_selection_criteria_worksheet", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            errString = "Exception occured when filling data into excel"
        End Try

        Return errString
    End Function


    ''' <summary>
    ''' Imports dataset n (1 to 5) at the cell named `startpoint&lt;n&gt;`. Without that name, it
    ''' uses A1 of the sheet at position n-1. Each dataset is handled on its own, so a missing or
    ''' invalid earlier one does not stop later ones. Exceptions are swallowed with no log.
    ''' </summary>
    Public Sub enter_datasources(dsResult1 As DataSet, Optional dsResult2 As DataSet = Nothing, Optional dsResult3 As DataSet = Nothing, Optional dsResult4 As DataSet = Nothing, Optional dsResult5 As DataSet = Nothing)
        Try
            Dim worksheet As Worksheet
            worksheet = scControl.ActiveWorksheet


            If ds_is_valid(dsResult1) = True Then
                Dim row_count As Integer = dsResult1.Tables(0).Rows.Count
                ' The dataset's times pass through `convertFromLocalToDBTime` before import, so
                ' the sheet shows the converted values.
                convertFromLocalToDBTime(dsResult1)
                Dim celly As Cell = get_cell_by_name("startpoint1", worksheet.Workbook)
                If Not celly Is Nothing Then
                    worksheet = celly.Worksheet
                Else
                    ' Without a named start cell, sheets are appended until position 0 exists. The
                    ' same pattern below pads up to positions 1 to 4, so a later dataset can
                    ' create several empty sheets.
                    While scControl.Document.Sheets.Count <= 0
                        worksheet.Workbook.Worksheets.Add()
                    End While
                    worksheet = scControl.Document.Sheets(0)
                End If
                ' When `celly` is Nothing, `load_table_into_excel` starts the import at row 0,
                ' column 0.
                load_table_into_excel(worksheet, celly, dsResult1.Tables(0))
            End If

            If ds_is_valid(dsResult2) = True Then
                Dim row_count As Integer = dsResult2.Tables(0).Rows.Count
                convertFromLocalToDBTime(dsResult2)
                ' The name lookup uses the workbook of the sheet chosen in the previous block. All
                ' blocks share one workbook, so only the target sheet changes.
                Dim celly As Cell = get_cell_by_name("startpoint2", worksheet.Workbook)
                If Not celly Is Nothing Then
                    worksheet = celly.Worksheet
                Else
                    While scControl.Document.Sheets.Count <= 1
                        worksheet.Workbook.Worksheets.Add()
                    End While
                    worksheet = scControl.Document.Sheets(1)
                End If
                load_table_into_excel(worksheet, celly, dsResult2.Tables(0))
            End If

            If ds_is_valid(dsResult3) = True Then
                Dim row_count As Integer = dsResult3.Tables(0).Rows.Count
                convertFromLocalToDBTime(dsResult3)
                Dim celly As Cell = get_cell_by_name("startpoint3", worksheet.Workbook)
                If Not celly Is Nothing Then
                    worksheet = celly.Worksheet
                Else
                    While scControl.Document.Sheets.Count <= 2
                        worksheet.Workbook.Worksheets.Add()
                    End While
                    worksheet = scControl.Document.Sheets(2)
                End If
                load_table_into_excel(worksheet, celly, dsResult3.Tables(0))
            End If

            If ds_is_valid(dsResult4) = True Then
                Dim row_count As Integer = dsResult4.Tables(0).Rows.Count
                convertFromLocalToDBTime(dsResult4)
                Dim celly As Cell = get_cell_by_name("startpoint4", worksheet.Workbook)
                If Not celly Is Nothing Then
                    worksheet = celly.Worksheet
                Else
                    While scControl.Document.Sheets.Count <= 3
                        worksheet.Workbook.Worksheets.Add()
                    End While
                    worksheet = scControl.Document.Sheets(3)
                End If
                load_table_into_excel(worksheet, celly, dsResult4.Tables(0))
            End If

            If ds_is_valid(dsResult5) = True Then
                Dim row_count As Integer = dsResult5.Tables(0).Rows.Count
                convertFromLocalToDBTime(dsResult5)
                Dim celly As Cell = get_cell_by_name("startpoint5", worksheet.Workbook)
                If Not celly Is Nothing Then
                    worksheet = celly.Worksheet
                Else
                    While scControl.Document.Sheets.Count <= 4
                        worksheet.Workbook.Worksheets.Add()
                    End While
                    worksheet = scControl.Document.Sheets(4)
                End If
                load_table_into_excel(worksheet, celly, dsResult5.Tables(0))
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Imports the whole table with headers at `startcell`, or at A1 when `startcell` is Nothing.
    ''' Errors are logged and swallowed.
    ''' </summary>
    Private Sub load_table_into_excel(worksheet As Worksheet, startcell As Cell, datatable As DataTable)
        Try

            Dim translate As New Translate_Tables
            translate.load_translation()

            Dim startcell_x As Integer = 0
            Dim startcell_y As Integer = 0
            If Not startcell Is Nothing Then
                ' `startcell_x` is the column and `startcell_y` is the row, matching the
                ' row-then-column argument order of `Import`.
                startcell_x = startcell.ColumnIndex
                startcell_y = startcell.RowIndex
            End If

            For Each c In datatable.Columns
                ' Translated captions are set on the caller's own DataTable, so they stay changed
                ' after this call.
                DirectCast(c, DataColumn).Caption = translate.translate(DirectCast(c, DataColumn).ColumnName)
            Next
            worksheet.Import(datatable, True, startcell_y, startcell_x)
        Catch ex As Exception
            logg("Errors occurred in frmExcel_viewer - sql_excel, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Same as `load_table_into_excel`, but the caller chooses whether headers are written and
    ''' whether their captions are translated first. The translation table is loaded even when it
    ''' goes unused.
    ''' </summary>
    Private Sub load_table_into_excel_production_follow_up_per_day(worksheet As Worksheet, startcell As Cell, datatable As DataTable, ShowHeaders As Boolean, translate_headers As Boolean)
        Try

            Dim translate As New Translate_Tables
            translate.load_translation()

            Dim startcell_x As Integer = 0
            Dim startcell_y As Integer = 0
            If Not startcell Is Nothing Then
                startcell_x = startcell.ColumnIndex
                startcell_y = startcell.RowIndex
            End If

            If translate_headers = True Then
                For Each c In datatable.Columns
                    DirectCast(c, DataColumn).Caption = translate.translate(DirectCast(c, DataColumn).ColumnName)
                Next
            End If

            worksheet.Import(datatable, ShowHeaders, startcell_y, startcell_x)
        Catch ex As Exception
            logg("Errors occurred in frmExcel_viewer - sql_excel, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Returns the top-left cell of the range behind a defined name. It returns Nothing when the
    ''' name does not exist, has no range, or the lookup throws. Callers treat Nothing as "use the
    ''' default position".
    ''' </summary>
    Private Function get_cell_by_name(strName As String, workbook As IWorkbook) As DevExpress.Spreadsheet.Cell
        Try
            If Not workbook.DefinedNames.GetDefinedName(strName) Is Nothing Then
                If Not workbook.DefinedNames.GetDefinedName(strName).Range Is Nothing Then
                    Return workbook.DefinedNames.GetDefinedName(strName).Range(0)
                End If
            End If
        Catch ex As Exception

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Searches every sheet's charts in sheet order and returns the first chart whose name equals
    ''' `strName`. It returns Nothing when none matches or the search throws.
    ''' </summary>
    Public Function get_chart_by_name(strName As String) As DevExpress.Spreadsheet.Charts.Chart
        Try
            For Each wrksht As Worksheet In scControl.ActiveWorksheet.Workbook.Worksheets
                For Each chrt As DevExpress.Spreadsheet.Charts.Chart In wrksht.Charts
                    If chrt.Name = strName Then

                        Return chrt
                    End If
                Next
            Next
        Catch ex As Exception
        End Try
        Return Nothing
    End Function

End Class
