' Builds a kilogram-per-hour production workbook and gathers the filters for a per-machine
' production report, and provides a helper that fills in status descriptions.
' generate_production_report_kilo_per_hour reads the user's selections through
' get_tag_from_dictionary, joins the date and time parts into start and stop strings, and passes
' everything to production_report_kilo_per_hour. That function asks objws for the parent machines
' in the selected ranges. For each machine it then queries kg/h rows once for the whole interval
' and once for each time period from TimePeriodFactory, adding them up on a "Data" sheet keyed by
' machine label and part number. The finished workbook is saved as .xlsx under strFile_path and
' strFile_name when bolToPdf is set, or shown in a frmExcel_viewer otherwise. Module state used
' along the way includes objws and its Timeout, frmClient's message label, strReport_title and
' StrMessage.
Imports System.IO
Imports DevExpress.Spreadsheet
Imports System.Data.OleDb
Imports dratenex.InventoryTool
Imports System.ComponentModel
Imports System.Reflection
Imports System.Threading


Partial Module modReport

    ''' <summary>
    ''' Replaces status_description in the first table of dsData_sub_1 with text from the service's
    ''' "internal_activity" status list, matched on status_code. Rows whose code is not in the list
    ''' keep their existing description, and if the service returns Nothing, no row is changed.
    ''' </summary>
    Private Sub TranslateStatuses(ByRef dsData_sub_1 As DataSet)
        Dim dict1 As New Dictionary(Of Integer, String)()
        Dim tmp_ds As Object
        tmp_ds = objws.fensavo_get_sys_status_2_6_I(StrCompany_id, StrCompany_key, "internal_activity")
        If tmp_ds IsNot Nothing Then
            convertFromLocalToDBTime(tmp_ds)
            For Each dr As DataRow In tmp_ds.Tables(0).Rows
                Dim status_code As Integer = dr.Item("code")
                Dim tl_code As Integer = dr.Item("translation_code")
                Dim Description As String = dr.Item("description")
                ' A nonzero translation_code replaces the service's description with tlFensavo's
                ' text for that code; zero keeps the description as delivered.
                If Not tl_code = 0 Then
                    Description = tlFensavo.Tl(tl_code)
                End If
                ' If the list repeats a code, the first row wins and later duplicates are ignored.
                If Not dict1.ContainsKey(status_code) Then
                    dict1.Add(status_code, Description)
                End If
            Next
        End If
        For Each dr As DataRow In dsData_sub_1.Tables(0).Rows
            Dim status_code As Integer = dr.Item("status_code")
            If dict1.ContainsKey(status_code) Then
                dr.Item("status_description") = dict1(status_code)
            End If
        Next
    End Sub

#Region "Production report - Kilo/h"
    ''' <summary>
    ''' Collects the report filters from the tag dictionary and passes them to
    ''' production_report_kilo_per_hour, returning its result. The defaults cover the whole current
    ''' day (00:00:00 to 23:59:59 today) with empty ranges.
    ''' </summary>
    Private Function generate_production_report_kilo_per_hour() As String

        Dim start_time As String = get_tag_from_dictionary("dtpStart_time", "00:00:00")
        Dim stop_time As String = get_tag_from_dictionary("dtpStop_time", "23:59:59")
        Dim start_date As String = get_tag_from_dictionary("dtpStart_date", Now.ToString("yyyy-MM-dd"))
        Dim stop_date As String = get_tag_from_dictionary("dtpStop_date", Now.ToString("yyyy-MM-dd"))
        ' Range filters go through get_value_in_string, while the grouping flag below is read raw
        ' and compared as text later.
        Dim from_department As String = get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
        Dim to_department As String = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
        Dim from_zone As String = get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
        Dim to_zone As String = get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
        Dim from_category As String = get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
        Dim to_category As String = get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
        Dim from_machine As String = get_value_in_string(get_tag_from_dictionary("cbxFrom_line", ""))
        Dim To_machine As String = get_value_in_string(get_tag_from_dictionary("cbxTo_line", ""))

        ' Start and stop are rebuilt from the first 10 characters of the date tag and the last 8
        ' of the time tag, so a time tag holding a full date-time still yields only "HH:mm:ss".
        ' For example, a time tag ending in "06:30:00" gives "<date> 06:30:00". A date tag shorter
        ' than 10 characters, or a time tag shorter than 8, makes Substring throw.
        Dim start_time_send As String = start_date.Substring(0, 10) + " " + start_time.Substring(start_time.Length - 8)
        Dim stop_time_send As String = stop_date.Substring(0, 10) + " " + stop_time.Substring(stop_time.Length - 8)

        ' Up to four stop reasons can be excluded; empty ones are passed on as empty strings.
        Dim exclude_stopreason1, exclude_stopreason2, exclude_stopreason3, exclude_stopreason4 As String
        exclude_stopreason1 = get_value_in_string(get_tag_from_dictionary("cmbExclude_stopreason1", ""))
        exclude_stopreason2 = get_value_in_string(get_tag_from_dictionary("cmbExclude_stopreason2", ""))
        exclude_stopreason3 = get_value_in_string(get_tag_from_dictionary("cmbExclude_stopreason3", ""))
        exclude_stopreason4 = get_value_in_string(get_tag_from_dictionary("cmbExclude_stopreason4", ""))

        Dim unit, group_on_machine As String
        unit = get_value_in_string(get_tag_from_dictionary("cmbUnit", ""))
        group_on_machine = get_tag_from_dictionary("cbxGroup_on_machine", "")

        Return production_report_kilo_per_hour(start_time_send, stop_time_send, from_department, to_department, from_zone, to_zone,
                                             from_category, to_category, from_machine, To_machine,
                                             unit, group_on_machine,
                                             exclude_stopreason1, exclude_stopreason2, exclude_stopreason3, exclude_stopreason4)
    End Function
    ''' <summary>
    ''' Produces an xlsx with a "Selection" sheet that echoes the filters and a "Data" sheet. The
    ''' Data sheet has one row per machine label and part, an overall kg/h column, and one column
    ''' per time period. Errors are logged and reported to Bugsnag rather than thrown, and the
    ''' function returns the module's StrMessage.
    ''' </summary>
    Private Function production_report_kilo_per_hour(ByVal start_time As String, ByVal stop_time As String, ByVal from_department As String, ByVal to_department As String, ByVal from_zone As String, ByVal to_zone As String,
                                                   ByVal from_category As String, ByVal to_category As String, ByVal from_machine As String, ByVal to_machine As String,
                                                   ByVal unit As String, ByVal group_on_machine As String,
                                                   ByVal exclude_stopreason1 As String, ByVal exclude_stopreason2 As String, ByVal exclude_stopreason3 As String, ByVal exclude_stopreason4 As String) As String
        Dim objReturn_data As DataSet
        Dim objData As DataSet
        ' The original proxy timeout is kept so the Finally block can restore it after the long
        ' run of service calls.
        Dim originalTimeout As Integer = objws.Timeout
        Dim Workbook As Workbook = Nothing
        Try
            ' parts_start_row is the next free data row, since row 0 holds the headers.
            ' kilo_per_hour_col is the column the next time period writes to, starting right after
            ' the overall column 2.
            Dim parts_start_row As Integer = 1
            Dim kilo_per_hour_col As Integer = 3
            objws.Timeout = 300000
            Workbook = New Workbook()
            Workbook.Worksheets.Add().Name = "Selection"
            Workbook.Worksheets.Add().Name = "Data"
            ' A new Workbook starts with a default "Sheet1"; removing it leaves only the two
            ' report sheets.
            If Workbook.Worksheets.Contains("Sheet1") Then
                Workbook.Worksheets.Remove(Workbook.Worksheets("Sheet1"))
            End If
            Workbook.Worksheets.ActiveWorksheet = Workbook.Worksheets("Selection")
            Dim MyDataSheet As Worksheet
            MyDataSheet = Workbook.Worksheets.ActiveWorksheet
            MyDataSheet.Cells("A1").Value = tlFensavo.Tl(2990)

            MyDataSheet.Cells("A3").Value = "Starttid:"
            MyDataSheet.Cells("A4").Value = "Sluttid:"
            MyDataSheet.Cells("A5").Value = "Avdelning:"
            MyDataSheet.Cells("A6").Value = "Kategori:"
            MyDataSheet.Cells("A7").Value = "Zon:"
            MyDataSheet.Cells("A8").Value = "Maskin:"
            MyDataSheet.Cells("A9").Value = "Tidsenhet:"
            MyDataSheet.Cells("A10").Value = "Gruppering:"
            MyDataSheet.Cells("A11").Value = "Exkludera stopporsak:"
            MyDataSheet.Cells("B3").Value = start_time
            MyDataSheet.Cells("B4").Value = stop_time
            MyDataSheet.Cells("B5").Value = from_department + " - " + to_department
            MyDataSheet.Cells("B6").Value = from_category + " - " + to_category
            MyDataSheet.Cells("B7").Value = from_zone + " - " + to_zone
            MyDataSheet.Cells("B8").Value = from_machine + " - " + to_machine
            ' Units "1", "2" and "3" are labelled month, week and year; any other value leaves B9
            ' empty.
            Select Case unit
                Case "1"
                    MyDataSheet.Cells("B9").Value = "Månad"
                Case "2"
                    MyDataSheet.Cells("B9").Value = "Vecka"
                Case "3"
                    MyDataSheet.Cells("B9").Value = "År"
            End Select
            ' This label check ignores case, but the data loops below group per machine only when
            ' the flag is exactly "True".
            MyDataSheet.Cells("B10").Value = IIf(group_on_machine.ToLower.Equals("true"), "På maskin", "Totalt").ToString
            ' Non-empty exclusions are joined with ", ", so "A", "", "C", "" gives "A, C". When
            ' the first is empty but a later one is set, the text starts with ", ".
            MyDataSheet.Cells("B11").Value = IIf(Not String.IsNullOrEmpty(exclude_stopreason1), exclude_stopreason1, "").ToString + IIf(Not String.IsNullOrEmpty(exclude_stopreason2), ", " + exclude_stopreason2, "").ToString + IIf(Not String.IsNullOrEmpty(exclude_stopreason3), ", " + exclude_stopreason3, "").ToString + IIf(Not String.IsNullOrEmpty(exclude_stopreason4), ", " + exclude_stopreason4, "").ToString
            MyDataSheet.Columns.AutoFit(0, 1)

            Workbook.Worksheets.ActiveWorksheet = Workbook.Worksheets("Data")
            MyDataSheet = Workbook.Worksheets.ActiveWorksheet
            MyDataSheet(0, 0).Value = "Maskin"
            MyDataSheet(0, 1).Value = "Artikel"
            MyDataSheet(0, 2).Value = "Medel"

            Dim dtStart_date_machine, dtStop_date_machine As Date
            'Parse string to datetime
            dtStart_date_machine = DateTime.Parse(start_time)
            ' DateTime.Parse reads the "yyyy-MM-dd HH:mm:ss" strings using the current culture.
            dtStop_date_machine = DateTime.Parse(stop_time)

            Dim TimePeriods As List(Of TimePeriod) = New List(Of TimePeriod)()
            ' The empty list created above is replaced by the factory's result. The count, names
            ' and bounds of these periods drive both the progress total and the extra Data
            ' columns.
            TimePeriods = TimePeriodFactory.GenerateTimePeriods(unit, dtStart_date_machine, dtStop_date_machine)

            logg("Time intervall " + dtStart_date_machine.ToString("yyyy-MM-dd HH:mm:ss") + " - " + dtStop_date_machine.ToString("yyyy-MM-dd HH:mm:ss") + " was divided into the following " + TimePeriods.Count.ToString + " time periods.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            For Each tp As TimePeriod In TimePeriods
                logg(tp.Name + ": " + tp.StartTime.ToString("yyyy-MM-dd HH:mm:ss") + " - " + tp.StopTime.ToString("yyyy-MM-dd HH:mm:ss"), Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Next
            logg("End of time periods", Nothing, "yyyy-MM-dd HH:mm:ss", "")

            Dim searchOptions As SearchOptions
            searchOptions = New SearchOptions()
            ' Whole-cell, case-sensitive matching makes a part number find only cells exactly
            ' equal to it, not cells that merely contain it or differ in case.
            searchOptions.MatchEntireCellContents = True
            searchOptions.MatchCase = True

            objReturn_data = objws.fensavo_get_parent_machines(StrCompany_id, StrCompany_key, from_department, to_department, from_category, to_category, from_zone, to_zone, from_machine, to_machine)

            ' If no valid parent machine data comes back, the Data sheet keeps only its header
            ' row, and the workbook is still saved or shown.
            If ds_is_valid(objReturn_data) Then

                '1 + time periods.
                Dim progressbar_count_max As Integer = (TimePeriods.Count + 1) * objReturn_data.Tables(0).Rows.Count
                Dim progressbar_count_current As Integer = 0
                If Not bolToPdf Then
                    frmClient.lblMessage2.Text = tlFensavo.Tl(470) + " " + progressbar_count_current.ToString() + "/" + progressbar_count_max.ToString
                End If
                ' DoEvents lets the form repaint the progress label between the blocking service
                ' calls.
                Application.DoEvents()

                Dim prev_parent_machine As String
                Dim parent_machine As String
                'Fetch all values for "average" for each machine and add to data
                For Each dr As DataRow In objReturn_data.Tables(0).Rows
                    prev_parent_machine = dr("object_no")
                    ' Without grouping, every machine shares the single label from
                    ' tlFensavo.Tl(570). The same part from different machines then lands in one
                    ' row, and their values are added together.
                    If group_on_machine = "True" Then
                        parent_machine = prev_parent_machine
                    Else
                        parent_machine = tlFensavo.Tl(570) 'Machine
                    End If
                    ' The first pass covers the whole selected interval and fills column 2.
                    objData = objws.fensavo_get_production_report_kilo_per_hour(StrCompany_id, StrCompany_key, prev_parent_machine, start_time, stop_time, exclude_stopreason1, exclude_stopreason2, exclude_stopreason3, exclude_stopreason4)
                    progressbar_count_current += 1
                    If Not bolToPdf Then
                        frmClient.lblMessage2.Text = tlFensavo.Tl(470) + " " + progressbar_count_current.ToString() + "/" + progressbar_count_max.ToString
                    End If
                    Application.DoEvents()

                    If ds_is_valid(objData) Then

                        For Each dr2 As DataRow In objData.Tables(0).Rows

                            Dim iFound_row As Integer = -1
                            Dim part_no As String = dr2("part_no")
                            logg("Average - part_no: " + part_no + " on machine: " + prev_parent_machine, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                            Dim Results As IEnumerable(Of Cell)
                            ' Search covers the whole sheet, so a hit only counts when column 0 of
                            ' the same row holds the current machine label. The first such row is
                            ' reused.
                            Results = MyDataSheet.Search(part_no, searchOptions)
                            For Each Result As Cell In Results
                                If MyDataSheet.GetCellValue(0, Result.RowIndex).ToString() = parent_machine Then
                                    iFound_row = Result.RowIndex
                                    Exit For
                                End If
                            Next

                            ' An unmatched part and machine pair gets the next free row, so rows
                            ' appear in first-seen order across machines and passes.
                            If iFound_row = -1 Then
                                iFound_row = parts_start_row
                                parts_start_row += 1
                            End If

                            Try
                                ' The cell accumulates a sum rather than an average: an existing
                                ' number gets the new kg/h added, so 40 followed by 25 gives 65.
                                If MyDataSheet.Cells(iFound_row, 2).Value.IsNumeric Then
                                    MyDataSheet.Cells(iFound_row, 2).Value = MyDataSheet.Cells(iFound_row, 2).Value.NumericValue + CDbl(dr2.Item("met_real_kg_per_hour"))
                                Else
                                    MyDataSheet.Cells(iFound_row, 2).Value = CDbl(dr2.Item("met_real_kg_per_hour"))
                                End If
                            Catch ex As Exception
                                MyDataSheet.Cells(iFound_row, 2).Value = dr2("met_real_kg_per_hour").ToString
                            End Try

                            ' Part and machine are written on every hit so that newly allocated
                            ' rows get their key cells.
                            MyDataSheet.Cells(iFound_row, 1).Value = part_no
                            MyDataSheet.Cells(iFound_row, 0).Value = parent_machine
                        Next

                    End If

                Next

                'Fetch all values for each time period and add to data
                For Each tp As TimePeriod In TimePeriods
                    prev_parent_machine = Nothing '1 machine is uninteresting here.
                    ' In the second pass, each period queries every machine again with that
                    ' period's own bounds. The values go into the period's column using the same
                    ' row lookup, so a part first seen here gets a new row with an empty overall
                    ' column.
                    For Each dr_parent As DataRow In objReturn_data.Tables(0).Rows
                        prev_parent_machine = dr_parent("object_no")

                        If group_on_machine = "True" Then
                            parent_machine = prev_parent_machine
                        Else
                            parent_machine = tlFensavo.Tl(570) 'Machine
                        End If
                        objData = objws.fensavo_get_production_report_kilo_per_hour(StrCompany_id, StrCompany_key, prev_parent_machine,
                                                                                    tp.StartTime.ToString("yyyy-MM-dd HH:mm:ss"), tp.StopTime.ToString("yyyy-MM-dd HH:mm:ss"),
                                                                                    exclude_stopreason1, exclude_stopreason2, exclude_stopreason3, exclude_stopreason4)
                        progressbar_count_current += 1
                        If Not bolToPdf Then
                            frmClient.lblMessage2.Text = tlFensavo.Tl(470) + " " + progressbar_count_current.ToString() + "/" + progressbar_count_max.ToString
                        End If
                        Application.DoEvents()

                        If ds_is_valid(objData) Then
                            For Each dr2 As DataRow In objData.Tables(0).Rows

                                Dim iFound_row As Integer = -1
                                Dim part_no As String = dr2("part_no")
                                Dim Results As IEnumerable(Of Cell)
                                Results = MyDataSheet.Search(part_no, searchOptions)
                                For Each Result As Cell In Results
                                    If MyDataSheet.GetCellValue(0, Result.RowIndex).ToString() = parent_machine Then
                                        logg("Found part_no: " + part_no + " on machine: " + parent_machine, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                        iFound_row = Result.RowIndex
                                        Exit For
                                    End If
                                Next
                                If iFound_row = -1 Then
                                    logg("First time for part_no: " + part_no, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                    iFound_row = parts_start_row
                                    parts_start_row += 1
                                End If

                                Try
                                    If MyDataSheet.Cells(iFound_row, kilo_per_hour_col).Value.IsNumeric Then
                                        MyDataSheet.Cells(iFound_row, kilo_per_hour_col).Value = MyDataSheet.Cells(iFound_row, kilo_per_hour_col).Value.NumericValue + CDbl(dr2.Item("met_real_kg_per_hour"))
                                    Else
                                        MyDataSheet.Cells(iFound_row, kilo_per_hour_col).Value = CDbl(dr2.Item("met_real_kg_per_hour"))
                                    End If
                                Catch ex As Exception
                                    MyDataSheet.Cells(iFound_row, kilo_per_hour_col).Value = dr2("met_real_kg_per_hour").ToString
                                End Try

                                MyDataSheet.Cells(iFound_row, 1).Value = part_no
                                MyDataSheet.Cells(iFound_row, 0).Value = parent_machine
                            Next
                        End If
                    Next
                    ' The period name becomes the header of the column just filled, and the next
                    ' period moves one column to the right.
                    MyDataSheet.Cells(0, kilo_per_hour_col).Value = tp.Name
                    kilo_per_hour_col += 1
                Next

                ' After the loop, kilo_per_hour_col is one past the last period column, so this
                ' range covers the overall column, every period column and one empty column. Only
                ' numeric cells are rounded, which leaves headers and text fallbacks untouched.
                For n As Integer = 2 To kilo_per_hour_col
                    For Each c As Cell In MyDataSheet.Columns(n).ExistingCells
                        If c.Value.IsNumeric Then
                            ' Values are rounded to one decimal with midpoints away from zero, so
                            ' 12.25 becomes 12.3 and -12.25 becomes -12.3.
                            c.Value = Math.Round(c.Value.NumericValue, 1, MidpointRounding.AwayFromZero)
                        End If
                    Next
                Next
                MyDataSheet.Columns.AutoFit(0, kilo_per_hour_col)

            End If

            ' When bolToPdf is set, the workbook is written to a file; otherwise it is shown on
            ' screen.
            If bolToPdf = True Then
                ' A separator is added only when the path does not end with one and the name does
                ' not start with one. For example, path "reports" and name "kg" give "reports" +
                ' separator + "kg.xlsx".
                If Not strFile_path.EndsWith(Path.DirectorySeparatorChar) And Not strFile_name.StartsWith(Path.DirectorySeparatorChar) Then
                    strFile_path &= Path.DirectorySeparatorChar
                End If
                If Not strFile_name.EndsWith(".xlsx") Then
                    strFile_name &= ".xlsx"
                End If
                Workbook.SaveDocument(strFile_path + strFile_name, DocumentFormat.Xlsx)
                Workbook.Dispose()
            Else

                Dim byteResult As Byte()
                ' The viewer loads its document from these bytes, so the Finally block can dispose
                ' Workbook without affecting what is shown.
                byteResult = Workbook.SaveDocument(DocumentFormat.Xlsx)

                Dim frmExcel_viewer As frmExcel_viewer
                frmExcel_viewer = New frmExcel_viewer
                frmExcel_viewer.scControl.LoadDocument(byteResult, DocumentFormat.Xlsx)
                frmExcel_viewer.Show()
                ' The progress text is cleared only in the on-screen path.
                frmClient.lblMessage2.Text = ""
            End If
        Catch ex As Exception
            ' Exceptions are not rethrown here; the caller still receives StrMessage.
            logg("Exception in modReport - production_report_kilo_per_hour, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred modReport - production_report_kilo_per_hour", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            ' This runs on both success and failure, so later calls do not inherit the 300000
            ' timeout set above.
            objws.Timeout = originalTimeout
            If Workbook IsNot Nothing Then
                Workbook.Dispose()
            End If
        End Try
        Return StrMessage
    End Function
#End Region

#Region "Production Report - machine"
    ''' <summary>
    ''' Collects the machine production report's filters from the tag dictionary, sets the module's
    ''' strReport_title, and returns whatever production_report_machine returns.
    ''' </summary>
    Private Function generate_production_report_machine() As String
        Dim start_time As String = get_tag_from_dictionary("dtpStart_time", "00:00:00")
        Dim stop_time As String = get_tag_from_dictionary("dtpStop_time", "23:59:59")
        Dim start_date As String = get_tag_from_dictionary("dtpStart_date", Now.ToString("yyyy-MM-dd"))
        Dim stop_date As String = get_tag_from_dictionary("dtpStop_date", Now.ToString("yyyy-MM-dd"))
        Dim from_department As String = get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
        Dim to_department As String = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
        Dim from_zone As String = get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
        Dim to_zone As String = get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
        Dim from_category As String = get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
        Dim to_category As String = get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
        Dim from_machine As String = get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
        Dim to_machine As String = get_value_in_string(get_tag_from_dictionary("cmbMachine_to", ""))
        Dim from_shift As String = get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
        Dim to_shift As String = get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
        ' Empty shift bounds become "0" and "999" so that the range spans the shifts between them.
        If String.IsNullOrEmpty(from_shift) Then
            from_shift = "0"
        End If
        If String.IsNullOrEmpty(to_shift) Then
            to_shift = "999"
        End If
        ' Part bounds are passed on as read, without get_value_in_string.
        Dim from_part As String = get_tag_from_dictionary("cmbPart_from", "")
        Dim to_part As String = get_tag_from_dictionary("cmbPart_to", "")

        Dim start_time_send As String = start_date.Substring(0, 10) + " " + start_time.Substring(start_time.Length - 8)
        Dim stop_time_send As String = stop_date.Substring(0, 10) + " " + stop_time.Substring(stop_time.Length - 8)

        Dim show_efficiency_production As Boolean
        ' Boolean.Parse throws on the empty default or on any text other than true or false (any
        ' case, surrounding spaces allowed). Each section flag therefore falls back to True when
        ' its tag is missing or unreadable.
        Try
            show_efficiency_production = Boolean.Parse(get_tag_from_dictionary("cbxShow_efficiency_production", ""))
        Catch ex As Exception
            show_efficiency_production = True
        End Try

        Dim show_n_top_deviation As Boolean
        Try
            show_n_top_deviation = Boolean.Parse(get_tag_from_dictionary("cbxShow_n_top_deviation", ""))
        Catch ex As Exception
            show_n_top_deviation = True
        End Try

        Dim show_parts_production As Boolean
        Try
            show_parts_production = Boolean.Parse(get_tag_from_dictionary("cbxShow_parts_production", ""))
        Catch ex As Exception
            show_parts_production = True
        End Try

        Dim show_statistics_production As Boolean
        Try
            show_statistics_production = Boolean.Parse(get_tag_from_dictionary("cbxShow_statistics_production", ""))
        Catch ex As Exception
            show_statistics_production = True
        End Try

        Dim title As String
        ' The title template's placeholders are filled from the selected ranges, shifts and times,
        ' with the last two arguments left empty. Any exception here yields an empty title.
        Try
            title = get_tag_from_dictionary("txtReport_title", "")
            replace_title_placeholders_with_data(title, from_department, to_department, from_zone, to_zone, from_category, to_category, from_machine, to_machine, from_shift, to_shift, start_time_send, stop_time_send, "", "")
        Catch ex As Exception
            title = ""
        End Try
        ' strReport_title is set before production_report_machine is called, so that call runs
        ' with this title in place.
        strReport_title = title

        ' The argument order differs from the order the values were read: machine range first,
        ' then department, zone, category, times, shifts, parts and the four section flags.
        Return production_report_machine(from_machine, to_machine, from_department, to_department, from_zone, to_zone, from_category, to_category, start_time_send, stop_time_send, from_shift, to_shift, from_part, to_part, show_efficiency_production, show_n_top_deviation, show_parts_production, show_statistics_production)
    End Function
#End Region

End Module
