' Builds an Excel workbook that reports production pace, using machine, department, category and
' zone ranges, a date span, an optional part filter and an optional workbook template.
' addReportSelectionControls defines the inputs, and prepare reads them. To do so, prepare deletes
' the previous result file, and load_report fills the class fields from the tag dictionary.
' generate_report then downloads the data and, when parts are selected, filters it. show_report or
' toPdf then call CreateExcelFile, which fills a template from the same fields and dataset and
' saves it to a fixed result path. prepare must therefore run first; toPdf then copies the saved
' file to the requested location.
Imports DevExpress.Spreadsheet

Public Class clsReport_production_pace_excel
    Inherits clsReports

    ''' <summary>
    ''' Report bounds and descriptions, all filled by load_report and later read by generate_report
    ''' and CreateExcelFile.
    ''' </summary>
    Dim dteStart_date, dteStop_date As Date
    Dim strDepartment_from, strDepartment_to, strMachine_from, strMachine_to As String
    Dim strDepartment_from_description, strDepartment_to_description, strMachine_from_description, strMachine_to_description As String
    Dim strZone_from, strZone_to, strZone_description_from, strZone_description_to, strCategory_from, strCategory_to, strCategory_description_from, strCategory_description_to As String
    ''' <summary>
    ''' Template record number kept as text; "-1" means no stored template was chosen, and
    ''' CreateExcelFile then falls back to the standard template file.
    ''' </summary>
    Dim strSql_template As String = ""
    ''' <summary>
    ''' Built from the working directory when the object is created. Every run writes this same
    ''' file, so prepare deletes it first and toPdf copies from it.
    ''' </summary>
    Dim strResultFile As String = System.IO.Directory.GetCurrentDirectory() & System.IO.Path.DirectorySeparatorChar & "user_files" & System.IO.Path.DirectorySeparatorChar & "report_production_follow_up_machine_per_day.xlsx"
    ''' <summary>
    ''' Used only when no stored template is selected and this file exists on disk.
    ''' </summary>
    Dim strStandardTemplateFile As String = System.IO.Directory.GetCurrentDirectory() & System.IO.Path.DirectorySeparatorChar & "excel_templates" & System.IO.Path.DirectorySeparatorChar & "production_pace_excel_standard_template.xlsx"
    Dim bolSpliOnMachine, bolIncludeRawData As Boolean
    ''' <summary>
    ''' Raw multi-select text from ccbePart; generate_report splits it on strMultiSelectSplitString.
    ''' </summary>
    Dim strMultiSelectPart As String
    ''' <summary>
    ''' Created anew by each CreateExcelFile call; show_report displays it, while toPdf disposes of
    ''' it once the file is saved.
    ''' </summary>
    Dim frmExcel As frmExcel_viewer
    Public Sub New(strReport_name As String, strXml_data As String, bolToPdf As Boolean, strFile_path As String, strFile_name As String, bolUse_custom_xml As Boolean, strCustom_xml As String, bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)
        ' The order of the Add calls is the order of the names in the inherited column list.
        lstColumn_names_to_excel = New List(Of String)
        lstColumn_names_to_excel.Add("machine_id")
        lstColumn_names_to_excel.Add("start_date")
        lstColumn_names_to_excel.Add("stop_date")
        lstColumn_names_to_excel.Add("stop_time")
        lstColumn_names_to_excel.Add("stop_reason_description")
        lstColumn_names_to_excel.Add("part_no")
        lstColumn_names_to_excel.Add("note")
        strExcel_sort = "machine_id, start_date"
        bolShowSettingsButton = True
    End Sub

    Protected Overrides Sub addReportSelectionControls()
        Dim lngStart_y As Integer

        ' The standard controls return the next free row, and every later control is placed by
        ' moving this row index down by one.
        lngStart_y = Me.add_selection_standard_controls("date", "standard", False, False, False)
        Dim dcExcel_template As New clsDataObjectContainer("cmbExcel_template", New Point(0, lngStart_y), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.ExcelTemplate, tlFensavo.Tl(4412))
        ' The none entry yields "-1", the same value load_report uses when the choice cannot be
        ' read as an integer.
        dcExcel_template.AddNone = True
        dcExcel_template.NoneValue = "-1"
        dcExcel_template.columnSpan = 2
        Me.lstSelection_components.Add(dcExcel_template)

        lngStart_y += 1

        Dim dcPart As New clsDataObjectContainer("ccbePart", New Point(0, lngStart_y), clsDataObjectContainer.enmContainerType.PopupContainerEdit, clsData.enmDataType.Part, tlFensavo.Tl(84))
        Me.lstSelection_components.Add(dcPart)

        lngStart_y += 1

        Me.lstSelection_components.Add(New clsDataObjectContainer("ceInclude_raw_data", New Point(0, lngStart_y), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(7152)))
        ' Shares a row with the raw-data check box, placed in the second column.
        Me.lstSelection_components.Add(New clsDataObjectContainer("ceSplit_on_machine", New Point(1, lngStart_y), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(7242)))

        lngStart_y += 1
    End Sub

    Public Overrides Function prepare() As String
        ' The base preparation runs first, and its return value is not used.
        MyBase.prepare()

        Try
            ' Removes the previous output so that toPdf's existence check reflects this run. A
            ' failed delete is swallowed, and loading continues.
            If System.IO.File.Exists(strResultFile) Then
                System.IO.File.Delete(strResultFile)
            End If
        Catch ex As Exception

        End Try

        ' The result is "ok", "No data downloaded", a translated error from generate_report, or
        ' "failed to generate report".
        Return Me.load_report
    End Function

    Private Function load_report() As String
        Try
            ' Every missing tag becomes an empty string and is sent to the server as such.
            strDepartment_from = get_tag_from_dictionary("cmbDepartment_ttv", "")
            strDepartment_from_description = get_tag_from_dictionary("cmbDepartment_ttv_description", "")
            strDepartment_to = get_tag_from_dictionary("cmbDepartment_to_ttv", "")
            strDepartment_to_description = get_tag_from_dictionary("cmbDepartment_to_ttv_description", "")
            strCategory_from = get_tag_from_dictionary("cmbCategory_from_ttv", "")
            strCategory_description_from = get_tag_from_dictionary("cmbCategory_from_ttv_description", "")
            strCategory_to = get_tag_from_dictionary("cmbCategory_to_ttv", "")
            strCategory_description_to = get_tag_from_dictionary("cmbCategory_to_ttv_description", "")
            strZone_from = get_tag_from_dictionary("cmbZone_from_ttv", "")
            strZone_description_from = get_tag_from_dictionary("cmbZone_from_ttv_description", "")
            strZone_to = get_tag_from_dictionary("cmbZone_to_ttv", "")
            strZone_description_to = get_tag_from_dictionary("cmbZone_to_ttv_description", "")
            strMachine_from = get_tag_from_dictionary("cmbMachine_ttv", "")
            strMachine_from_description = get_tag_from_dictionary("cmbMachine_ttv_description", "")
            strMachine_to = get_tag_from_dictionary("cmbMachine_to_ttv", "")
            strMachine_to_description = get_tag_from_dictionary("cmbMachine_to_ttv_description", "")

            ' Three input shapes are accepted: separate date and time tags; a date tag whose first
            ' ten characters are joined to a date_time tag; or a date alone, which gives midnight.
            ' Each built string is converted implicitly to Date, so it must parse in the current
            ' culture.
            If dictXml.ContainsKey("dtpStart_time") Then
                dteStart_date = Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString
            ElseIf dictXml.ContainsKey("dtpStart_date_time") Then
                dteStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " " & get_tag_from_dictionary("dtpStart_date_time", "")
            Else
                dteStart_date = Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString
            End If

            If dictXml.ContainsKey("dtpStop_time") Then
                dteStop_date = Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString
            ElseIf dictXml.ContainsKey("dtpStop_date_time") Then
                dteStop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " " & get_tag_from_dictionary("dtpStop_date_time", "")
            Else
                dteStop_date = Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString
            End If

            ' Makes a date-only stop bound inclusive to the end of the day. A date-only stop at
            ' 00:00:00 becomes 23:59:59 of the same day. A stop with an explicit time is kept as
            ' given.
            If Not dictXml.ContainsKey("dtpStop_time") AndAlso Not dictXml.ContainsKey("dtpStop_date_time") Then
                dteStop_date = dteStop_date.AddDays(1).AddSeconds(-1)
            End If

            Try
                ' Empty text means no part filter is applied in generate_report.
                strMultiSelectPart = get_tag_from_dictionary("ccbePart", "")
            Catch ex As Exception
                strMultiSelectPart = ""
            End Try

            Try
                ' CInt checks that the value is numeric before it is stored back as text. For
                ' example, "12" stays "12", while empty or non-numeric text throws and becomes
                ' "-1".
                strSql_template = CInt(get_tag_from_dictionary("cmbExcel_template", ""))
            Catch ex As Exception
                strSql_template = "-1"
            End Try

            ' Converts the tag text to Boolean. Empty text counts as False; other text that is not
            ' a Boolean throws, and the whole load fails through the outer Catch.
            Dim strSplit As String = get_tag_from_dictionary("ceSplit_on_machine", "")
            bolSpliOnMachine = Not String.IsNullOrEmpty(strSplit) AndAlso CBool(strSplit)
            Dim strRaw As String = get_tag_from_dictionary("ceInclude_raw_data", "")
            bolIncludeRawData = Not String.IsNullOrEmpty(strRaw) AndAlso CBool(strRaw)

            ' The title is read before placeholder replacement, so the replacement works on the
            ' user's text.
            strReport_title = get_tag_from_dictionary("txtReport_title", "")
            ReplaceTitlePlaceholders()

            Return generate_report()
        Catch ex As Exception
            ' Any failure while reading selections is logged and reported, and the caller receives
            ' the fixed failure string below.
            logg("Errors occurred in clsReport_production_pace_excel - load_report, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_production_pace_excel - load_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
        Return "failed to generate report"
    End Function

    Private Function generate_report() As String
        Dim strResult As String = "ok"

        Try
            ' Sends all range bounds and both dates to the server function; empty bounds are
            ' passed unchanged.
            Dim fensavoData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_report_production_pace_excel)
            fensavoData.company_id = StrCompany_id
            fensavoData.company_key = StrCompany_key
            fensavoData.AddValue("machine_from", strMachine_from)
            fensavoData.AddValue("machine_to", strMachine_to)
            fensavoData.AddValue("department_from", strDepartment_from)
            fensavoData.AddValue("department_to", strDepartment_to)
            fensavoData.AddValue("category_from", strCategory_from)
            fensavoData.AddValue("category_to", strCategory_to)
            fensavoData.AddValue("zone_from", strZone_from)
            fensavoData.AddValue("zone_to", strZone_to)
            fensavoData.AddValue("start_date", dteStart_date)
            fensavoData.AddValue("stop_date", dteStop_date)
            fensavoData.Timeout = 120000
            Dim results As FensavoReturnData = fensavoData.Execute()
            ' Only call code 0 replaces the dataset. Any other code leaves dsDataset as it was,
            ' and ds_is_valid judges that.
            If results.call_code = 0 Then
                Me.dsDataset = results.GetReturnValue
            End If

            If Not String.IsNullOrEmpty(strMultiSelectPart) Then
                Dim lstParts As New List(Of String)
                ' Splits the selection and keeps each non-empty part once, skipping "-" entries.
                ' For example, with a separator of ";", "A;-;A;B" becomes A and B.
                Dim strParts As String() = Split(strMultiSelectPart, strMultiSelectSplitString)

                If strParts.Length > 0 Then
                    For Each strPart As String In strParts
                        If strPart <> "" AndAlso strPart <> "-" AndAlso Not lstParts.Contains(strPart) Then
                            lstParts.Add(strPart)
                        End If
                    Next
                End If

                If lstParts.Count > 0 Then
                    Dim strList As String = ""
                    For Each strPart In lstParts
                        If strList <> "" Then
                            strList &= ", "
                        End If
                        ' Doubling single quotes keeps the RowFilter literal intact, so O'Neil
                        ' becomes 'O''Neil'. Two parts give the filter part_no in ('A', 'B').
                        strList &= "'" & strPart.Replace("'", "''") & "'"
                    Next

                    Dim dv As New DataView(Me.dsDataset.Tables("card_history"))
                    dv.RowFilter = "part_no in (" & strList & ")"

                    Dim dt As DataTable = dv.ToTable

                    ' Every other downloaded table is dropped, and only the filtered card_history
                    ' rows remain for the workbook.
                    Me.dsDataset.Tables.Clear()
                    Me.dsDataset.Tables.Add(dt)
                End If
            End If

            If ds_is_valid(Me.dsDataset) Then
                ' Time conversion runs only on a valid dataset, after any part filtering.
                convertFromLocalToDBTime(Me.dsDataset)
                strResult = "ok"
            Else
                strResult = "No data downloaded"
            End If
        Catch ex As Exception
            logg("Errors occurred in clsReport_production_pace_excel - generate_report, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_production_pace_excel - generate_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            ' The caller gets a translated error text instead of "ok".
            strResult = tlFensavo.Tl(929)
        End Try

        Return strResult
    End Function


    ''' <summary>
    ''' Loads a template into a fresh viewer, fills it from dsDataset and the selection fields, and
    ''' saves it to strResultFile. Template load failures are silent, and filling then proceeds on
    ''' whatever workbook the viewer holds.
    ''' </summary>
    Private Sub CreateExcelFile()
        frmExcel = New frmExcel_viewer
        Dim strResult As String
        ' A stored template is fetched by record number, and the first row's data column is
        ' loaded. If that fails, the standard file is not tried.
        If strSql_template <> "-1" Then
            Try
                Dim ds As DataSet = objws.fensavo_get_file_by_record_no(StrCompany_id, StrCompany_key, CInt(strSql_template))
                If ds_is_valid(ds) Then
                    Try
                        Dim dr As DataRow
                        dr = ds.Tables(0).Rows(0)
                        frmExcel.load_template(dr.Item("data"))
                    Catch ex As Exception

                    End Try
                End If
            Catch ex As Exception

            End Try
        ElseIf System.IO.File.Exists(strStandardTemplateFile) Then
            Try
                frmExcel.load_template(strStandardTemplateFile)
            Catch ex As Exception
            End Try
        End If

        ' A non-empty return from the fill step becomes reportMessage, but the workbook is still
        ' saved.
        strResult = frmExcel.enter_production_pace_excel(dsDataset, bolSpliOnMachine, bolIncludeRawData)
        ' Both dates are written in a fixed yyyy-MM-dd HH:mm:ss form, whatever the input format
        ' was.
        frmExcel.add_selection_criteria_worksheet(strMachine_from, strMachine_from_description, strMachine_to, strMachine_to_description, strDepartment_from, strDepartment_from_description, strDepartment_to, strDepartment_to_description, strCategory_from, strCategory_description_from, strCategory_to, strCategory_description_to, strZone_from, strZone_description_from, strZone_to, strZone_description_to, "", "", dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"), dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"))

        If Not String.IsNullOrEmpty(strResult) Then
            reportMessage = strResult
        End If

        ' Overwrites the shared result file, which toPdf then copies.
        frmExcel.scControl.ActiveWorksheet.Workbook.SaveDocument(strResultFile)
    End Sub

    Public Overrides Function show_report(parent As Object) As String
        Dim result As String = ""

        Try
            ' Exceptions from building or saving the workbook are caught below and returned as a
            ' translated message.
            CreateExcelFile()

            If frmExcel IsNot Nothing Then
                frmExcel.Show()
            Else
                result = tlFensavo.Tl(5166)
            End If

        Catch ex As Exception
            result = tlFensavo.Tl(4660)
            logg("Could not show report in clsReport_production_pace_excel - show_report, message = " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_production_pace_excel - show_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        Return result
    End Function
    ''' <summary>
    ''' Writes an .xlsx copy of the generated workbook to strFile_path and strFile_name, and returns
    ''' True only when the copy succeeds.
    ''' </summary>
    Public Overrides Function toPdf() As Boolean
        Dim bolResult As Boolean = False

        CreateExcelFile()
        ' The viewer is not shown on this path; the saved file on disk is all that is needed.
        frmExcel.Dispose()

        If Not String.IsNullOrEmpty(Me.strFile_name) And Not String.IsNullOrEmpty(Me.strFile_path) Then
            Try
                Dim strFile_name As String = Me.strFile_path

                If Not strFile_name.EndsWith(System.IO.Path.DirectorySeparatorChar) Then
                    strFile_name &= System.IO.Path.DirectorySeparatorChar
                End If

                ' The extension is appended to the field itself, so later calls on this object do
                ' not add it twice.
                If Not Me.strFile_name.EndsWith(".xlsx") Then
                    Me.strFile_name &= ".xlsx"
                End If

                strFile_name &= Me.strFile_name

                If System.IO.File.Exists(strResultFile) Then
                    ' File.Copy is called without overwrite, so an existing target throws. That
                    ' exception is logged below, and the method returns False.
                    System.IO.File.Copy(strResultFile, strFile_name)
                    bolResult = True
                Else
                    reportMessage = tlFensavo.Tl(5166)
                End If
            Catch ex As Exception
                logg("Could not copy report in clsReport_production_pace_excel - toPdf, message = " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                LeaveBreadCrumbs("Errors occurred clsReport_sql_excel - toPdf", Bugsnag.BreadcrumbType.Log, Nothing)
                bugsnagClient.Notify(ex)
            End Try
        Else
            ' A missing name or path skips the copy, and False is returned.
            logg("Could not create file in clsReport_production_follow_up_machine_per_day, no file name or file path missing, report name '" & Me.strReport_name & "'", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End If

        Return bolResult
    End Function

    Public Overrides Function GetFileEnding() As Object
        ' Matches the extension that toPdf adds to the output file name.
        Return ".xlsx"
    End Function
End Class
