' Builds a spreadsheet report from up to five stored SQL queries run through the objws web
' service. addReportSelectionControls registers the selection controls. prepare deletes the
' previous result file and calls generate_report, which copies the selection values into the
' fields and then calls sql_excel to run the queries into dsResult1 to dsResult5. show_report or
' toPdf then call CreateExcelFile, which fills an optional template with those five DataSets and
' saves it to strResultFile. show_report opens that file and toPdf copies it to the requested
' folder, so prepare must run before either of them.
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraSpreadsheet.Tab
Imports System.IO
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports DevExpress.Spreadsheet.Export
Imports Bugsnag
Imports DevExpress.DocumentView

Public Class clsReport_sql_excel
    Inherits clsReports
    ''' <summary>
    ''' Receives the txtReport_title value and is copied into the base strReport_title; falls back
    ''' to an empty string if reading it or replacing its placeholders throws.
    ''' </summary>
    Private strTitle As String

    ''' <summary>
    ''' Range bounds for department, zone, category and machine. Each one is read either from a
    ''' combo value or from its "_ttv" tags; generate_report shows which.
    ''' </summary>
    Dim strDepartment_from As String = ""
    Dim strDepartment_to As String = ""
    Dim strDepartment_description_from As String = ""
    Dim strDepartment_description_to As String = ""

    Dim strZone_from As String = ""
    Dim strZone_to As String = ""
    Dim strZone_description_from As String = ""
    Dim strZone_description_to As String = ""

    Dim strCategory_from As String = ""
    Dim strCategory_to As String = ""
    Dim strCategory_description_from As String = ""
    Dim strCategory_description_to As String = ""

    Dim strMachine_from As String = ""
    Dim strMachine_to As String = ""
    Dim strMachine_description_from As String = ""
    Dim strMachine_description_to As String = ""

    ''' <summary>
    ''' Shift bounds. They are kept as text, but generate_report turns them into whole numbers,
    ''' defaulting to "0" and "999".
    ''' </summary>
    Dim strShift_from As String = ""
    Dim strShift_to As String = ""

    ''' <summary>
    ''' Start and stop of the period in "yyyy-MM-dd HH:mm:ss" form, sent as the start_date and
    ''' stop_date SQL tags.
    ''' </summary>
    Dim strDate_from As String = ""
    Dim strDate_to As String = ""

    Dim strPart_from As String = ""
    Dim strPart_to As String = ""

    ''' <summary>
    ''' Record numbers of the five selected queries, stored as text. "-1" matches the NoneValue of
    ''' the combos and is also the fallback when a value is not an integer.
    ''' </summary>
    Dim strSql_query_1 As String = ""
    Dim strSql_query_2 As String = ""
    Dim strSql_query_3 As String = ""
    Dim strSql_query_4 As String = ""
    Dim strSql_query_5 As String = ""

    ''' <summary>
    ''' Record number of the spreadsheet template file. "-1" makes CreateExcelFile skip loading a
    ''' template.
    ''' </summary>
    Dim strSql_template As String = ""

    ''' <summary>
    ''' Query results. sql_excel fills them, CreateExcelFile reads them, and generate_report resets
    ''' them so a failed run cannot reuse data from an earlier one.
    ''' </summary>
    Dim dsResult1 As DataSet = Nothing
    Dim dsResult2 As DataSet = Nothing
    Dim dsResult3 As DataSet = Nothing
    Dim dsResult4 As DataSet = Nothing
    Dim dsResult5 As DataSet = Nothing

    Dim frmExcel As frmExcel_viewer = Nothing

    ''' <summary>
    ''' Fixed output path under user_files in the working directory at construction time. Every run
    ''' of this class uses the same file: prepare deletes it, and CreateExcelFile writes it again.
    ''' </summary>
    Dim strResultFile As String = System.IO.Directory.GetCurrentDirectory & System.IO.Path.DirectorySeparatorChar & "user_files" & System.IO.Path.DirectorySeparatorChar & "report_sql_to_excel.xlsx"

    ''' <summary>
    ''' Passes every argument on to clsReports unchanged; the only addition is turning on the
    ''' settings button.
    ''' </summary>
    Public Sub New(ByVal strReport_name As String, ByVal strXml_data As String, ByVal bolToPdf As Boolean, ByVal strFile_path As String, ByVal strFile_name As String, ByVal bolUse_custom_xml As Boolean, ByVal strCustom_xml As String, ByVal bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)
        MyBase.bolShowSettingsButton = True
    End Sub

    ''' <summary>
    ''' Lays out the selection form. add_selection_standard_controls returns the next free row, and
    ''' each following control takes a row of its own at column 0. Part from/to share a row in
    ''' columns 0 and 1.
    ''' </summary>
    Protected Overrides Sub addReportSelectionControls()
        ' Clears the default frmExcel_viewer instance so no earlier viewer form stays attached
        ' when the selection form is rebuilt.
        My.Forms.frmExcel_viewer = Nothing
        Dim row As Integer = add_selection_standard_controls("date_and_time", "standard", True, False, False)

        Dim cnt As clsDataObjectContainer
        cnt = New clsDataObjectContainer("cmbPart_from", New Point(0, row), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Part, tlFensavo.Tl(3191))
        MyBase.lstSelection_components.Add(cnt)

        cnt = New clsDataObjectContainer("cmbPart_to", New Point(1, row), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Part, tlFensavo.Tl(3192))
        MyBase.lstSelection_components.Add(cnt)

        row += 1

        cnt = New clsDataObjectContainer("cmbSql_query_1", New Point(0, row), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.SqlQueries, tlFensavo.Tl(4407))
        ' AddNone with NoneValue "-1" lets the user leave a query slot empty. generate_report and
        ' sql_excel then carry "-1" as that slot's query number. columnSpan 2 stretches the combo
        ' across both columns.
        cnt.AddNone = True
        cnt.NoneValue = "-1"
        cnt.columnSpan = 2
        MyBase.lstSelection_components.Add(cnt)

        row += 1

        cnt = New clsDataObjectContainer("cmbSql_query_2", New Point(0, row), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.SqlQueries, tlFensavo.Tl(4408))
        cnt.AddNone = True
        cnt.NoneValue = "-1"
        cnt.columnSpan = 2
        MyBase.lstSelection_components.Add(cnt)

        row += 1

        cnt = New clsDataObjectContainer("cmbSql_query_3", New Point(0, row), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.SqlQueries, tlFensavo.Tl(4409))
        cnt.AddNone = True
        cnt.NoneValue = "-1"
        cnt.columnSpan = 2
        MyBase.lstSelection_components.Add(cnt)

        row += 1

        cnt = New clsDataObjectContainer("cmbSql_query_4", New Point(0, row), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.SqlQueries, tlFensavo.Tl(4410))
        cnt.AddNone = True
        cnt.NoneValue = "-1"
        cnt.columnSpan = 2
        MyBase.lstSelection_components.Add(cnt)

        row += 1

        cnt = New clsDataObjectContainer("cmbSql_query_5", New Point(0, row), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.SqlQueries, tlFensavo.Tl(4411))
        cnt.AddNone = True
        cnt.NoneValue = "-1"
        cnt.columnSpan = 2
        MyBase.lstSelection_components.Add(cnt)

        row += 1

        ' Same "-1" none value as the query combos; CreateExcelFile compares strSql_template
        ' against "-1" to decide whether to fetch a template.
        cnt = New clsDataObjectContainer("cmbExcel_template", New Point(0, row), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.ExcelTemplate, tlFensavo.Tl(4412))
        cnt.AddNone = True
        cnt.NoneValue = "-1"
        cnt.columnSpan = 2
        MyBase.lstSelection_components.Add(cnt)

        row += 1
    End Sub

    ''' <summary>
    ''' Runs the base preparation, then the report itself. It returns "ok", "failed" or a message
    ''' text from generate_report; exceptions are logged and reported rather than passed to the
    ''' caller.
    ''' </summary>
    Public Overrides Function prepare() As String
        MyBase.prepare()
        Dim strResult As String

        ' Removes the output of a previous run. A failed delete, for example while the file is
        ' still open elsewhere, is ignored here, and the later SaveDocument in CreateExcelFile
        ' will then meet the same locked file.
        Try
            If IO.File.Exists(strResultFile) Then IO.File.Delete(strResultFile)
        Catch ex As Exception

        End Try

        strResult = "failed"
        Try
            strResult = generate_report()
        Catch ex As Exception
            logg("Exception occured in clsReport_sql_excel - prepare, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred clsReport_sql_excel - prepare", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        Return strResult
    End Function


    ''' <summary>
    ''' Reads every selection tag from the base dictionary into the fields, normalises dates, query
    ''' numbers and shifts, then runs sql_excel. Any exception before sql_excel leaves the result at
    ''' "failed".
    ''' </summary>
    Public Function generate_report() As String
        Dim strResult As String = "failed"

        dsResult1 = Nothing
        dsResult2 = Nothing
        dsResult3 = Nothing
        dsResult4 = Nothing
        dsResult5 = Nothing

        frmExcel = Nothing

        Try
            Dim dtFrom As DateTime
            Dim dtTo As DateTime

            ' The presence of dtpStart_date_time picks the tag layout. The first ten characters of
            ' the date value are joined by a space to the time value and converted with CDate.
            If MyBase.dictXml.ContainsKey("dtpStart_date_time") Then
                dtFrom = CDate(Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " " & get_tag_from_dictionary("dtpStart_date_time", ""))
                dtTo = CDate(Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " " & get_tag_from_dictionary("dtpStop_date_time", ""))
            Else
                'old stuf
                If Not IsNothing(get_tag_from_dictionary("dtpStart_date", "")) AndAlso Not IsNothing(get_tag_from_dictionary("dtpStart_time", "")) AndAlso get_tag_from_dictionary("dtpStart_time", "").ToString <> "" Then
                    dtFrom = CDate(DateTime.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString & " " & DateTime.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString)
                Else
                    dtFrom = DateTime.Parse(get_tag_from_dictionary("dtpStart_date", ""))
                End If

                If Not IsNothing(get_tag_from_dictionary("dtpStop_date", "")) AndAlso Not IsNothing(get_tag_from_dictionary("dtpStop_time", "")) AndAlso get_tag_from_dictionary("dtpStop_time", "").ToString <> "" Then
                    dtTo = CDate(DateTime.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " " & DateTime.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString)
                Else
                    dtTo = DateTime.Parse(get_tag_from_dictionary("dtpStop_date", ""))
                End If
            End If

            ' If the date parsing above never ran, dtFrom and dtTo keep their default value, and
            ' the formatting below still produces text.
            Try
                strDate_from = dtFrom.ToString("yyyy-MM-dd HH:mm:ss")
                strDate_to = dtTo.ToString("yyyy-MM-dd HH:mm:ss")
            Catch ex As Exception

            End Try

            ' Each range bound has two sources. When the combo key exists, its text is split with
            ' get_value_in_string (value) and get_value_in_string_end (description); otherwise the
            ' separate "_ttv" and "_ttv_description" tags are used. The "from" department and
            ' machine read keys without "_from".
            If MyBase.dictXml.ContainsKey("cmbDepartment") Then
                strDepartment_from = get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
                strDepartment_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment", ""))
            Else
                strDepartment_from = get_tag_from_dictionary("cmbDepartment_ttv", "")
                strDepartment_description_from = get_tag_from_dictionary("cmbDepartment_ttv_description", "")
            End If

            If MyBase.dictXml.ContainsKey("cmbDepartment_to") Then
                strDepartment_to = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
                strDepartment_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment_to", ""))
            Else
                strDepartment_to = get_tag_from_dictionary("cmbDepartment_to_ttv", "")
                strDepartment_description_to = get_tag_from_dictionary("cmbDepartment_to_ttv_description", "")
            End If

            If MyBase.dictXml.ContainsKey("cmbCategory_from") Then
                strCategory_from = get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
                strCategory_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_from", ""))
            Else
                strCategory_from = get_tag_from_dictionary("cmbCategory_from_ttv", "")
                strCategory_description_from = get_tag_from_dictionary("cmbCategory_from_ttv_description", "")
            End If

            If MyBase.dictXml.ContainsKey("cmbCategory_to") Then
                strCategory_to = get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
                strCategory_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_to", ""))
            Else
                strCategory_to = get_tag_from_dictionary("cmbCategory_to_ttv", "")
                strCategory_description_to = get_tag_from_dictionary("cmbCategory_to_ttv_description", "")
            End If

            If MyBase.dictXml.ContainsKey("cmbZone_from") Then
                strZone_from = get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
                strZone_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbZone_from", ""))
            Else
                strZone_from = get_tag_from_dictionary("cmbZone_from_ttv", "")
                strZone_description_from = get_tag_from_dictionary("cmbZone_from_ttv_description", "")
            End If

            If MyBase.dictXml.ContainsKey("cmbZone_to") Then
                strZone_to = get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
                strZone_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbZone_to", ""))
            Else
                strZone_to = get_tag_from_dictionary("cmbZone_to_ttv", "")
                strZone_description_to = get_tag_from_dictionary("cmbZone_to_ttv_description", "")
            End If

            If MyBase.dictXml.ContainsKey("cmbMachine") Then
                strMachine_from = get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
                strMachine_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbMachine", ""))
            Else
                strMachine_from = get_tag_from_dictionary("cmbMachine_ttv", "")
                strMachine_description_from = get_tag_from_dictionary("cmbMachine_ttv_description", "")

            End If

            If MyBase.dictXml.ContainsKey("cmbMachine_to") Then
                strMachine_to = get_value_in_string(get_tag_from_dictionary("cmbMachine_to", ""))
                strMachine_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbMachine_to", ""))
            Else
                strMachine_to = get_tag_from_dictionary("cmbMachine_to_ttv", "")
                strMachine_description_to = get_tag_from_dictionary("cmbMachine_to_ttv_description", "")
            End If

            ' Only the presence of cmbShift_from decides the source for both shift bounds;
            ' cmbShift_to is read from the same layout.
            If MyBase.dictXml.ContainsKey("cmbShift_from") Then
                strShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
                strShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
            Else
                strShift_from = get_tag_from_dictionary("cmbShift_from_ttv", "")
                strShift_to = get_tag_from_dictionary("cmbShift_to_ttv", "")
            End If

            'part
            Try
                ' Part bounds are taken raw from the dictionary, without the value/description
                ' split used above.
                strPart_from = get_tag_from_dictionary("cmbPart_from", "")
            Catch ex As Exception
                strPart_from = ""
            End Try
            Try
                strPart_to = get_tag_from_dictionary("cmbPart_to", "")
            Catch ex As Exception
                strPart_to = ""
            End Try

            Try
                ' CInt checks that the value is a whole number, and the result is stored back as
                ' text. "12" becomes "12", and "12.0" also becomes "12". An empty or non-numeric
                ' value throws and falls back to "-1".
                strSql_query_1 = CInt(get_tag_from_dictionary("cmbSql_query_1", ""))
            Catch ex As Exception
                strSql_query_1 = "-1"
            End Try
            Try
                strSql_query_2 = CInt(get_tag_from_dictionary("cmbSql_query_2", ""))
            Catch ex As Exception
                strSql_query_2 = "-1"
            End Try
            Try
                strSql_query_3 = CInt(get_tag_from_dictionary("cmbSql_query_3", ""))
            Catch ex As Exception
                strSql_query_3 = "-1"
            End Try
            Try
                strSql_query_4 = CInt(get_tag_from_dictionary("cmbSql_query_4", ""))
            Catch ex As Exception
                strSql_query_4 = "-1"
            End Try
            Try
                strSql_query_5 = CInt(get_tag_from_dictionary("cmbSql_query_5", ""))
            Catch ex As Exception
                strSql_query_5 = "-1"
            End Try

            Try
                strSql_template = CInt(get_tag_from_dictionary("cmbExcel_template", ""))
            Catch ex As Exception
                strSql_template = "-1"
            End Try

            Try
                ' ReplaceTitlePlaceholders runs after strTitle is set, so it works on the raw
                ' title text.
                strTitle = get_tag_from_dictionary("txtReport_title", "")

                ReplaceTitlePlaceholders()
            Catch ex As Exception
                strTitle = ""
            End Try


            strReport_title = strTitle

            ' A missing or non-numeric shift gives the widest range, 0 to 999. A numeric value is
            ' normalised by CInt, so "02" becomes "2".
            If Not IsNumeric(strShift_from) Then
                strShift_from = "0"
            Else
                strShift_from = CInt(strShift_from)
            End If

            If Not IsNumeric(strShift_to) Then
                strShift_to = "999"
            Else
                strShift_to = CInt(strShift_to)
            End If

            ' The string returned by sql_excel ("ok" or a message) becomes the result of the whole
            ' report.
            strResult = sql_excel()


        Catch ex As Exception
            logg("Exception occured in clsReport_sql_excel - generate_report, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred clsReport_sql_excel - generate_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try


        Return strResult
    End Function

    ''' <summary>
    ''' Builds one table of named SQL tags from the fields, sends it with each of the five query
    ''' numbers to the web service, and keeps each returned DataSet. The result is "ok" if at least
    ''' one DataSet passes ds_is_valid.
    ''' </summary>
    Private Function sql_excel() As String
        Dim intTimeout As Integer
        Dim result As DataSet = New DataSet()
        Dim strResult As String = "failed"

        Dim dictTemplate_values As Dictionary(Of String, String) = New Dictionary(Of String, String)

        Try
            ' Saves the current service timeout and raises it to 10 * 60 * 1000 = 600000 for these
            ' calls. The Finally block restores the saved value even when a call throws.
            intTimeout = objws.Timeout
            objws.Timeout = 10 * 60 * 1000

            ' dtSQL_tags is shared with the base class, so tags from an earlier report are cleared
            ' before this run's tags are added.
            dtSQL_tags.Clear()

            add_or_update_sql_tag("department_from", strDepartment_from)
            add_or_update_sql_tag("department_to", strDepartment_to)
            add_or_update_sql_tag("category_from", strCategory_from)
            add_or_update_sql_tag("category_to", strCategory_to)
            add_or_update_sql_tag("zone_from", strZone_from)
            add_or_update_sql_tag("zone_to", strZone_to)
            add_or_update_sql_tag("machine_id_from", strMachine_from)
            add_or_update_sql_tag("machine_id_to", strMachine_to)

            add_or_update_sql_tag("start_date", strDate_from)
            add_or_update_sql_tag("stop_date", strDate_to)

            ' Both tag names carry the same shift values, so a query may refer to either
            ' from_shift/to_shift or shift_from/shift_to.
            add_or_update_sql_tag("from_shift", strShift_from)
            add_or_update_sql_tag("to_shift", strShift_to)

            add_or_update_sql_tag("shift_from", strShift_from)
            add_or_update_sql_tag("shift_to", strShift_to)

            add_or_update_sql_tag("part_from", strPart_from)
            add_or_update_sql_tag("part_to", strPart_to)

            ' Only the number of the first query is sent as the sql_query tag, and the same tag
            ' table is used for all five calls.
            add_or_update_sql_tag("sql_query", strSql_query_1)


            dtSQL_tags.TableName = "SQL_tags"

            ' A copy is added because a DataTable that already belongs to one DataSet cannot be
            ' added to another.
            result.Tables.Add(dtSQL_tags.Copy())

            ' Unselected slots are still sent, with query number -1; the returned DataSet for each
            ' slot is kept as it comes back.
            dsResult1 = objws.fensavo_execute_sql_with_tags_16_1_54(StrCompany_id, StrCompany_key, CInt(strSql_query_1), result)
            dsResult2 = objws.fensavo_execute_sql_with_tags_16_1_54(StrCompany_id, StrCompany_key, CInt(strSql_query_2), result)
            dsResult3 = objws.fensavo_execute_sql_with_tags_16_1_54(StrCompany_id, StrCompany_key, CInt(strSql_query_3), result)
            dsResult4 = objws.fensavo_execute_sql_with_tags_16_1_54(StrCompany_id, StrCompany_key, CInt(strSql_query_4), result)
            dsResult5 = objws.fensavo_execute_sql_with_tags_16_1_54(StrCompany_id, StrCompany_key, CInt(strSql_query_5), result)

            ' Or evaluates all five checks; one valid result is enough for "ok", even when the
            ' other slots are empty.
            If ds_is_valid(dsResult1) Or ds_is_valid(dsResult2) Or ds_is_valid(dsResult3) Or ds_is_valid(dsResult4) Or ds_is_valid(dsResult5) Then
                strResult = "ok"
            Else
                strResult = tlFensavo.Tl(1663)  'No data from SQL query
            End If
        Catch ex As Exception
            logg("Errors occurred in clsReport_sql_excel - sql_excel, message : " & ex.Message)
            ' The message is the no-data text followed by a second text from tlFensavo.Tl(1354).
            strResult = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)
            LeaveBreadCrumbs("Errors occurred clsReport_sql_excel - sql_excel", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            objws.Timeout = intTimeout
        End Try

        Return strResult
    End Function

    ''' <summary>
    ''' Builds the output workbook in a hidden viewer form. It loads the selected template when
    ''' there is one, passes the five result DataSets in, and saves to strResultFile. Any failure to
    ''' fetch or load the template is ignored, leaving the workbook without it.
    ''' </summary>
    Private Sub CreateExcelFile()
        Dim frmExcel As frmExcel_viewer = New frmExcel_viewer()

        If strSql_template <> "-1" Then
            Try
                Dim dsTemplate As DataSet = objws.fensavo_get_file_by_record_no(StrCompany_id, StrCompany_key, CInt(strSql_template))

                If ds_is_valid(dsTemplate) Then
                    Try
                        ' The template's content is taken from the "data" column of the first
                        ' returned row.
                        Dim dr As DataRow = dsTemplate.Tables(0).Rows(0)
                        frmExcel.load_template(dr.Item("data"))
                    Catch ex As Exception

                    End Try
                End If
            Catch ex As Exception

            End Try
        End If

        ' Exceptions from here on are not caught, so show_report and toPdf handle them.
        frmExcel.enter_datasources(dsResult1, dsResult2, dsResult3, dsResult4, dsResult5)
        frmExcel.scControl.ActiveWorksheet.Workbook.SaveDocument(strResultFile)
        ' The workbook is saved before the control is given a new document and the form is
        ' disposed.
        frmExcel.scControl.CreateNewDocument()
        frmExcel.Dispose()

    End Sub

    ''' <summary>
    ''' Builds the file and opens it. It returns an empty string on success, or a message text when
    ''' no file exists or an exception occurs.
    ''' </summary>
    Public Overrides Function show_report(ByVal parent As Object) As String
        Dim strResult As String = ""

        Try
            CreateExcelFile()

            If IO.File.Exists(strResultFile) Then
                ' Passes the path to the shell, so the program associated with .xlsx files opens
                ' it and this method does not wait for it.
                Process.Start(strResultFile)
            Else
                strResult = tlFensavo.Tl(5166) 'could not show report, no report file created
            End If

        Catch ex As Exception
            strResult = tlFensavo.Tl(4660) 'could not show report
            logg("Could not show report in clsReport_production_follow_up_excel - show_report, message = " & ex.Message)
            LeaveBreadCrumbs("Errors occurred clsReport_sql_excel - show_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try


        Return strResult
    End Function

    ''' <summary>
    ''' Produces the spreadsheet file, not a PDF. It copies strResultFile to strFile_path plus
    ''' strFile_name and returns True only when the copy succeeds. Exceptions from CreateExcelFile
    ''' are not caught here.
    ''' </summary>
    Public Overrides Function toPdf() As Boolean

        Dim bolResult As Boolean = False

        CreateExcelFile()

        If Not String.IsNullOrEmpty(strFile_name) And Not String.IsNullOrEmpty(strFile_path) Then
            Try
                Dim strOutput As String = strFile_path
                ' Normalises the destination. For a path "out" and a name "report", the target is
                ' "out" + separator + "report.xlsx". The extension is written back into
                ' MyBase.strFile_name, so repeated calls do not add it twice.
                If Not strOutput.EndsWith(IO.Path.DirectorySeparatorChar) Then strOutput &= IO.Path.DirectorySeparatorChar
                If Not MyBase.strFile_name.EndsWith(".xlsx") Then MyBase.strFile_name &= ".xlsx"

                strOutput &= MyBase.strFile_name

                If IO.File.Exists(strResultFile) Then
                    ' File.Copy does not overwrite, so an existing target file throws. That
                    ' exception is logged by the Catch below and the method returns False.
                    IO.File.Copy(strResultFile, strOutput)
                    bolResult = True
                Else
                    logg(tlFensavo.Tl(5166)) 'could not show report, no report file created
                End If

            Catch ex As Exception
                logg("Could not copy report in clsReport_production_follow_up_to_excel - toPdf, message = " & ex.Message)
                LeaveBreadCrumbs("Errors occurred clsReport_sql_excel - toPdf", Bugsnag.BreadcrumbType.Log, Nothing)
                bugsnagClient.Notify(ex)
            End Try
        Else
            logg("Could not create file in clsReport_production_follow_up_to_excel, no file name or file path missing, report name '" & MyBase.strReport_name & "'")
        End If

        Return bolResult
    End Function

    ''' <summary>
    ''' Gives the base class the extension of the produced file, matching the ".xlsx" that toPdf
    ''' adds to the file name.
    ''' </summary>
    Public Overrides Function GetFileEnding()
        Return ".xlsx"
    End Function
End Class
