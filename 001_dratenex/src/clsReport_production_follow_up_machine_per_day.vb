' Builds a per-day production follow-up workbook for a range of machines. prepare deletes the
' previous result file, then load_report reads the selection values into fields and
' generate_report sends them to the server in one request. The returned data land in dsDataset,
' which gets per-day order counts, T/A/K percentages and one pivot table per month for each chosen
' data field. show_report or toPdf then call CreateExcelFile, which fills a viewer form from
' dsDataset and saves it to strResultFile. prepare must run before either of them, because they
' only read the fields and the dataset it leaves behind.
Imports System.IO
Imports DevExpress.PivotGrid.OLAP.Mdx
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils.Drawing.Helpers
Imports DevExpress.XtraPivotGrid.Data
Imports DevExpress.XtraSpreadsheet.Model
Imports Microsoft.VisualBasic.ApplicationServices
Imports dratenex.FensavoJsonFunctions
Imports DevExpress.DataAccess.Update
Imports DevExpress.DirectX.Common.Direct2D
Public Class clsReport_production_follow_up_machine_per_day
    Inherits dratenex.clsReports
    Private dteStart_date As Date
    Private dteStop_date As Date

    Private strDepartment_from As String
    Private strDepartment_to As String
    Private strMachine_from As String
    Private strMachine_to As String
    Private strDepartment_from_description As String
    Private strDepartment_to_description As String
    Private strMachine_from_description As String
    Private strMachine_to_description As String

    Private strZone_from As String
    Private strZone_to As String
    Private strZone_description_from As String
    Private strZone_description_to As String

    Private strCategory_from As String
    Private strCategory_to As String
    Private strCategory_description_from As String
    Private strCategory_description_to As String

    Private intShift_from As Integer
    Private shift_from_description As String
    Private intShift_to As Integer
    Private shift_to_description As String

    ''' <summary>
    ''' Record number of the chosen workbook template, kept as text. "-1" means no template and
    ''' matches the None value of the template combo.
    ''' </summary>
    Private strSql_template As String = ""
    ''' <summary>
    ''' Fixed output path under the working directory. prepare deletes this file, CreateExcelFile
    ''' saves it and toPdf copies it.
    ''' </summary>
    Private strResultFile As String = Directory.GetCurrentDirectory() & Path.DirectorySeparatorChar & "user_files" & Path.DirectorySeparatorChar & "report_production_follow_up_machine_per_day.xlsx"

    Private bolShowHeaders As Boolean
    Private bolSpliOnDepartment As Boolean

    ''' <summary>
    ''' Column names of the first value and the optional second value to pivot per day. Both come
    ''' from the values in CreateListOfGroupingTerms.
    ''' </summary>
    Private strDataField1 As String
    Private strDataField2 As String
    Private bolIncludeRawData As Boolean

    ''' <summary>
    ''' Created anew on each CreateExcelFile call. toPdf disposes it afterwards, while show_report
    ''' leaves it shown.
    ''' </summary>
    Private frmExcel As frmExcel_viewer

    Public Sub New(strReport_name As String, strXml_data As String, bolToPdf As Boolean, strFile_path As String, strFile_name As String, bolUse_custom_xml As Boolean, strCustom_xml As String, bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)

        ' Inherited export settings that set which result columns go to Excel and how they are
        ' sorted.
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
        ' The control names below are the same tag names load_report later reads, so renaming a
        ' control here needs the matching change there. intYpos is advanced once per row of
        ' controls.
        Dim intYpos As Integer = add_selection_standard_controls("date", "standard", True, False, False)

        ' The None entry stores "-1", which load_report keeps and CreateExcelFile reads as no
        ' template.
        Dim con As New clsDataObjectContainer("cmbExcel_template", New Point(0, intYpos), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.ExcelTemplate, modShared.tlFensavo.Tl(4412)) With {
            .AddNone = True,
            .NoneValue = "-1",
            .columnSpan = 2}
        lstSelection_components.Add(con)

        intYpos += 1

        Dim cb As New clsDataObjectContainer("ceShow_headers", New Point(0, intYpos), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, modShared.tlFensavo.Tl(5878)) With {
            .checkEditChecked = True}
        lstSelection_components.Add(cb)

        lstSelection_components.Add(New clsDataObjectContainer("ceSplit_on_department", New Point(1, intYpos), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, modShared.tlFensavo.Tl(7151)))

        intYpos += 1

        ' Only the second combo gets a None entry. An empty first field still falls back to
        ' good_qty in CreateDatasetForDataType.
        Dim cmbData = New clsDataObjectContainer("cmbData_field", New Point(0, intYpos), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.StaticData, modShared.tlFensavo.Tl(7153) & " 1") With {
                .listOfData = CreateListOfGroupingTerms(False),
                .OutputFormatString = "{t}"
        }
        lstSelection_components.Add(cmbData)

        Dim cmbData2 = New clsDataObjectContainer("cmbData_field2", New Point(1, intYpos), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.StaticData, modShared.tlFensavo.Tl(7153) & " 2") With {
                .listOfData = CreateListOfGroupingTerms(True),
                .OutputFormatString = "{t}"
        }
        lstSelection_components.Add(cmbData2)

        intYpos += 1

        lstSelection_components.Add(New clsDataObjectContainer("ceInclude_raw_data", New Point(0, intYpos), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, modShared.tlFensavo.Tl(7152)))

        intYpos += 1
    End Sub

    Public Overrides Function prepare() As String
        ' The base preparation runs first. Deleting the old result file keeps toPdf's existence
        ' check from picking up an earlier run's file. Errors while deleting are ignored so the
        ' report still loads.
        MyBase.prepare()
        Try
            If System.IO.File.Exists(strResultFile) Then
                System.IO.File.Delete(strResultFile)
            End If

        Catch ex As Exception

        End Try
        Return load_report()
    End Function

    Private Function load_report() As String
        Try
            ' Each range value has a matching description tag, and an empty string is passed as
            ' the default for every tag.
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

            ' A separate time tag takes precedence over a combined date-time tag. With neither
            ' tag, the start falls at midnight of the start date. Each branch builds a string that
            ' is converted back into the Date field using the current culture.
            If dictXml.ContainsKey("dtpStart_time") Then
                dteStart_date = Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString
            ElseIf dictXml.ContainsKey("dtpStart_date_time") Then
                ' Only the first ten characters of the date tag are kept, the date part in a form
                ' such as yyyy-MM-dd, and then the time text is appended.
                dteStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " " & get_tag_from_dictionary("dtpStart_date_time", "")
            Else
                dteStart_date = Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString
            End If

            If dictXml.ContainsKey("dtpStop_time") Then
                dteStop_date = Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString
            ElseIf dictXml.ContainsKey("dtpStop_date_time") Then
                dteStop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " " & get_tag_from_dictionary("dtpStop_date_time", "")
            Else
                dteStop_date = Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).Date.AddDays(1).AddSeconds(-1)
            End If

            ' Shift numbers are converted with CInt. A value that cannot be converted throws, and
            ' the outer handler makes load_report return the failure text.
            intShift_from = CInt(get_tag_from_dictionary("cmbShift_from_ttv", ""))
            shift_from_description = get_tag_from_dictionary("cmbShift_from_ttv_description", "")
            intShift_to = CInt(get_tag_from_dictionary("cmbShift_to_ttv", ""))
            shift_to_description = get_tag_from_dictionary("cmbShift_to_ttv_description", "")

            Try
                ' Any template value that is blank or not a whole number falls back to "-1", the
                ' no-template value.
                strSql_template = CInt(get_tag_from_dictionary("cmbExcel_template", ""))
            Catch ex As Exception
                strSql_template = "-1"
            End Try

            If Not IsNumeric(intShift_from) Then
                intShift_from = "0"
            End If
            If Not IsNumeric(intShift_to) Then
                intShift_to = "999"
            End If

            ' Check box values arrive as text and are converted with CBool, so an unconvertible
            ' value also ends in the outer handler.
            bolShowHeaders = CBool(get_tag_from_dictionary("ceShow_headers", ""))
            bolSpliOnDepartment = CBool(get_tag_from_dictionary("ceSplit_on_department", ""))

            strDataField1 = get_tag_from_dictionary("cmbData_field", "")
            ' An empty second field, which the None entry supplies, makes generate_report build
            ' only the first set of pivot tables.
            Try
                strDataField2 = get_tag_from_dictionary("cmbData_field2", "")
            Catch ex As Exception

            End Try

            bolIncludeRawData = CBool(get_tag_from_dictionary("ceInclude_raw_data", ""))

            strReport_title = get_tag_from_dictionary("txtReport_title", "")

            ReplaceTitlePlaceholders()

            ' The text from generate_report is returned unchanged: "ok", "No data downloaded" or a
            ' translated error text.
            Return generate_report()
        Catch ex As Exception
            ' Any failure is logged and sent to the error reporting client, and the fixed failure
            ' text is returned instead of the exception reaching the caller.
            modShared.logg("Errors occurred in clsReport_production_follow_up_machine_per_day - load_report, message : " & ex.Message)
            modBugsnag.LeaveBreadCrumbs("Errors occurred clsReport_production_follow_up_machine_per_day - load_report")
            modBugsnag.bugsnagClient.Notify(ex)
        End Try
        Return "failed to generate report"
    End Function

    Private Function generate_report() As String
        Dim strResult As String = "ok"
        Try

            ' All selection values go into one request. Only the first data field is sent as
            ' quantity_field_name; the second is pivoted locally from the same returned rows.
            Dim obj = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_report_production_follow_up_machine_per_day) With
        {
            .company_id = modShared.StrCompany_id,
            .company_key = modShared.StrCompany_key
        }
            obj.AddValue("machine_from", strMachine_from)
            obj.AddValue("machine_to", strMachine_to)
            obj.AddValue("department_from", strDepartment_from)
            obj.AddValue("department_to", strDepartment_to)
            obj.AddValue("category_from", strCategory_from)
            obj.AddValue("category_to", strCategory_to)
            obj.AddValue("zone_from", strZone_from)
            obj.AddValue("zone_to", strZone_to)
            obj.AddValue("start_date", dteStart_date)
            ' A stop date given without a time was made inclusive in load_report, ending at
            ' 23:59:59 of that same day.
            obj.AddValue("stop_date", dteStop_date)
            obj.AddValue("shift_from", intShift_from)
            obj.AddValue("shift_to", intShift_to)
            obj.AddValue("username", modLogin.usFensavo.Username)
            obj.AddValue("quantity_field_name", strDataField1)
            obj.Timeout = 600000
            Dim ret As FensavoReturnData = obj.Execute()
            ' call_code 0 marks success. The steps below must keep this order: the order-count and
            ' percent columns are added to the first table before CreateDatasetForDataType reads
            ' the chosen field, because the data-field lists offer those derived columns.
            If ret.call_code = 0 Then
                dsDataset = ret.GetReturnValue

                HandleCardHistoryTable()

                AddTAKPercentToTable()

                CreateDatasetForDataType(strDataField1, 1)

                If Not String.IsNullOrEmpty(strDataField2) Then
                    CreateDatasetForDataType(strDataField2, 2)
                End If
            End If

            ' The validity check runs whether or not the call succeeded, and the time conversion
            ' is applied only to a valid dataset.
            If ds_is_valid(dsDataset) Then
                convertFromLocalToDBTime(dsDataset)
                strResult = "ok"
            Else
                strResult = "No data downloaded"
            End If
            Return strResult
        Catch ex As Exception
            ' Exceptions are logged and reported, and a translated error text is returned in place
            ' of "ok".
            modShared.logg("Errors occurred in clsReport_production_follow_up_machine_per_day - generate_report, message : " & ex.Message)
            modBugsnag.LeaveBreadCrumbs("Errors occurred clsReport_production_follow_up_machine_per_day - generate_report")
            modBugsnag.bugsnagClient.Notify(ex)
            Return tlFensavo.Tl(929)
        End Try

    End Function

    ''' <summary>
    ''' For each machine and day, counts how many card_history rows started and how many stopped on
    ''' that day, then copies the two counts onto the matching RawData rows. The new columns go on
    ''' the first table while the rows written are those of RawData, so RawData must be the first
    ''' table.
    ''' </summary>
    Private Sub HandleCardHistoryTable()
        ' Add column headers to the main table
        dsDataset.Tables(0).Columns.Add("orders_finished")
        ' Both columns are added without a type, so the counts are stored as text.
        dsDataset.Tables(0).Columns.Add("orders_started")

        ' Create a dictionary to store start data for each machine and day
        Dim NewDict As New Dictionary(Of String, Dictionary(Of String, Dictionary(Of String, Double)))

        ' Process start events
        For Each sRow As DataRow In dsDataset.Tables("card_history").Rows
            Dim machineId = CStr(sRow("machine_id"))
            ' A null start or stop date becomes the default Date, so such rows are counted under
            ' the key 0001-01-01 rather than under a real day.
            Dim dStart_date As Date = IIf(IsDBNull(sRow("start_date")), Nothing, sRow("start_date"))
            Dim dStop_date As Date = IIf(IsDBNull(sRow("stop_date")), Nothing, sRow("stop_date"))

            ' Add the starts to the startcount and stopcount for each day
            If Not NewDict.ContainsKey(machineId) Then
                ' Keys are the machine id, then the day as yyyy-MM-dd, then "startCount" or
                ' "stopCount".
                NewDict.Add(machineId, New Dictionary(Of String, Dictionary(Of String, Double)))
            End If

            ' Both day entries are created with zero counts before incrementing. A row whose start
            ' and stop fall on different days adds one start to the first day and one stop to the
            ' second. A row that starts and stops on the same day adds one of each to that day.
            If Not NewDict(machineId).ContainsKey(dStart_date.ToString("yyyy-MM-dd")) Then
                NewDict(machineId).Add(dStart_date.ToString("yyyy-MM-dd"), New Dictionary(Of String, Double))
                NewDict(machineId)(dStart_date.ToString("yyyy-MM-dd")).Add("startCount", 0)
                NewDict(machineId)(dStart_date.ToString("yyyy-MM-dd")).Add("stopCount", 0)
            End If

            If Not NewDict(machineId).ContainsKey(dStop_date.ToString("yyyy-MM-dd")) Then
                NewDict(machineId).Add(dStop_date.ToString("yyyy-MM-dd"), New Dictionary(Of String, Double))
                NewDict(machineId)(dStop_date.ToString("yyyy-MM-dd")).Add("startCount", 0)
                NewDict(machineId)(dStop_date.ToString("yyyy-MM-dd")).Add("stopCount", 0)
            End If

            NewDict(machineId)(dStart_date.ToString("yyyy-MM-dd"))("startCount") += 1
            NewDict(machineId)(dStop_date.ToString("yyyy-MM-dd"))("stopCount") += 1
        Next

        ' Iterate over rows in RawData and update the "orders_started" column
        For Each resultRow As DataRow In dsDataset.Tables("RawData").Rows
            Dim machineId As String = CStr(resultRow("machine_id"))
            ' trans_date must already be text in yyyy-MM-dd form to match the keys built above.
            ' Any other format leaves both counts at zero.
            Dim transDate As String = CStr(resultRow("trans_date"))

            If NewDict.ContainsKey(machineId) AndAlso NewDict(machineId).ContainsKey(transDate) Then
                resultRow("orders_started") = NewDict(machineId)(transDate)("startCount")
                resultRow("orders_finished") = NewDict(machineId)(transDate)("stopCount")
            Else
                ' Handle cases where no start data exists for the machine and day
                resultRow("orders_started") = 0
                resultRow("orders_finished") = 0
            End If
        Next

        ' The card history is dropped once counted, so it no longer sits in the dataset passed on
        ' to the pivot and workbook steps.
        dsDataset.Tables.Remove("card_history")
    End Sub

    ''' <summary>
    ''' For every row of the first table, computes three ratios and their product, each stored as a
    ''' percentage. Null inputs count as 0.
    ''' </summary>
    Private Sub AddTAKPercentToTable()
        ' Add columns for t_percent, a_percent, and k_percent, and tak_percent, and set data type to double
        dsDataset.Tables(0).Columns.Add("t_percent", GetType(Double))
        dsDataset.Tables(0).Columns.Add("a_percent", GetType(Double))
        dsDataset.Tables(0).Columns.Add("k_percent", GetType(Double))
        dsDataset.Tables(0).Columns.Add("tak_percent", GetType(Double))

        For Each resultRow As DataRow In dsDataset.Tables(0).Rows
            Dim runTime As Double = IIf(IsDBNull(resultRow("run_time")), 0, resultRow("run_time"))
            Dim stopTime As Double = IIf(IsDBNull(resultRow("stop_time")), 0, resultRow("stop_time"))
            Dim earnedHours As Double = IIf(IsDBNull(resultRow("earned_hours")), 0, resultRow("earned_hours"))
            Dim scrapHours As Double = IIf(IsDBNull(resultRow("scrap_hours")), 0, resultRow("scrap_hours"))
            Dim stopTimeAUnits As Double = IIf(IsDBNull(resultRow("stop_time_a_loss")), 0, resultRow("stop_time_a_loss"))

            Dim t As Double
            Dim a As Double
            Dim k As Double
            Dim tak As Double

            ' t is run time plus A-loss stop time, over run time plus all stop time. Example: run
            ' 6, stop 2 and A-loss stop 1 give (6+1)/(6+2) = 0.875.
            If runTime + stopTime = 0 Then
                t = 0
            Else
                t = (runTime + stopTimeAUnits) / (runTime + stopTime)
            End If

            ' a is earned plus scrap hours, over run time plus A-loss stop time. With earned 5 and
            ' scrap 1, that is 6/7 ≈ 0.857.
            If runTime + stopTimeAUnits = 0 Then
                a = 0
            Else
                a = (earnedHours + scrapHours) / (runTime + stopTimeAUnits)
            End If

            ' k is the earned share of earned plus scrap hours, here 5/6 ≈ 0.833. Each ratio is 0
            ' when its denominator is 0, so an idle day gives 0 instead of a division result of
            ' NaN or infinity.
            If earnedHours + scrapHours = 0 Then
                k = 0
            Else
                k = earnedHours / (earnedHours + scrapHours)
            End If

            ' With the numbers above, tak = 0.875 × 0.857 × 0.833 = 0.625, which is stored as
            ' 62.5.
            tak = t * a * k

            ' Add the percentage values to the row
            resultRow("t_percent") = t * 100
            resultRow("a_percent") = a * 100
            resultRow("k_percent") = k * 100
            resultRow("tak_percent") = tak * 100
        Next
    End Sub

    ''' <summary>
    ''' Builds the workbook from dsDataset and saves it to strResultFile. Both show_report and toPdf
    ''' call it, so it runs once per display or export.
    ''' </summary>
    Private Sub CreateExcelFile()
        frmExcel = New frmExcel_viewer()

        'check if a template was choosen, then load the template first
        If Not strSql_template = "-1" Then
            'load the template before adding data
            Try
                ' A missing or unreadable template is ignored silently, and the data then go into
                ' a blank workbook.
                Dim ds_template As DataSet = objws.fensavo_get_file_by_record_no(StrCompany_id, StrCompany_key, CInt(strSql_template))
                If ds_is_valid(ds_template) Then
                    Try
                        Dim dr As DataRow = ds_template.Tables(0).Rows(0)
                        ' The template content comes from the data column of the first returned
                        ' row.
                        frmExcel.load_template(dr("data"))
                    Catch ex As Exception

                    End Try
                End If
            Catch ex As Exception

            End Try
        End If

        ' The viewer fills the workbook from the whole dataset using the three user options. A
        ' non-empty returned text becomes the report message.
        Dim strJalvonor As String = frmExcel.enter_production_follow_up_per_day_datasoutce(dsDataset, bolSpliOnDepartment, bolShowHeaders, bolIncludeRawData)

        If Not String.IsNullOrEmpty(strJalvonor) Then
            reportMessage = strJalvonor
        End If

        ' The file saved at strResultFile is the one toPdf copies.
        frmExcel.scControl.ActiveWorksheet.Workbook.SaveDocument(strResultFile)
    End Sub

    ''' <summary>
    ''' Any failure while building or saving is logged and turned into a translated message. An
    ''' empty result means the viewer form was shown.
    ''' </summary>
    Public Overrides Function show_report(parent As Object) As String

        Dim strResult As String = ""

        Try
            CreateExcelFile()
            If frmExcel IsNot Nothing Then
                frmExcel.Show()
            Else
                strResult = tlFensavo.Tl(5166)
            End If

        Catch ex As Exception
            strResult = tlFensavo.Tl(4660)
            modShared.logg("Could not show report in clsReport_production_follow_up_machine_per_day - show_report, message = " & ex.Message)
            modBugsnag.LeaveBreadCrumbs("Errors occurred clsReport_production_follow_up_machine_per_day - show_report")
            modBugsnag.bugsnagClient.Notify(ex)
        End Try


        Return strResult
    End Function
    ''' <summary>
    ''' Builds the workbook, then copies the saved file to strFile_path plus strFile_name, appending
    ''' a path separator and the .xlsx ending when they are missing. Returns True only when the copy
    ''' succeeds.
    ''' </summary>
    Public Overrides Function toPdf() As Boolean
        Dim bolResult As Boolean = False
        CreateExcelFile()

        If Not String.IsNullOrEmpty(strFile_name) And Not String.IsNullOrEmpty(strFile_path) Then
            Try
                Dim strResultFile_path As String = strFile_path
                If Not strResultFile_path.EndsWith(System.IO.Path.DirectorySeparatorChar) Then
                    strResultFile_path &= System.IO.Path.DirectorySeparatorChar
                End If

                If Not strFile_name.EndsWith(".xlsx") Then
                    strFile_name &= ".xlsx"
                End If

                strResultFile_path &= strFile_name

                If System.IO.File.Exists(strResultFile) Then
                    ' File.Copy does not overwrite, so an existing target file throws. The handler
                    ' then logs it and the result stays False.
                    System.IO.File.Copy(strResultFile, strResultFile_path)
                    bolResult = True
                Else
                    modShared.logg("Could not copy report in clsReport_production_follow_up_machine_per_day - toPdf, message = " & tlFensavo.Tl(5166))
                End If

            Catch ex As Exception
                modShared.logg("Could not copy report in clsReport_production_follow_up_machine_per_day - toPdf, message = " & ex.Message)
                modBugsnag.LeaveBreadCrumbs("Errors occurred clsReport_sql_excel - toPdf")
                modBugsnag.bugsnagClient.Notify(ex)
            End Try
        Else
            modShared.logg("Could not create file in clsReport_production_follow_up_machine_per_day, no file name or file path missing, report name '" & strReport_name & "'")
        End If

        ' The form is disposed whether or not the copy worked.
        If frmExcel IsNot Nothing Then
            frmExcel.Dispose()
            frmExcel = Nothing
        End If

        Return bolResult
    End Function

    ''' <summary>
    ''' Matches the .xlsx format that CreateExcelFile saves.
    ''' </summary>
    Public Overrides Function GetFileEnding() As Object
        Return ".xlsx"
    End Function

    ''' <summary>
    ''' Each entry's value is a column name of the first result table, so it is both sent to the
    ''' server and used to pick the pivoted column. The empty None entry is offered only for the
    ''' second field.
    ''' </summary>
    Private Function CreateListOfGroupingTerms(includeNone As Boolean) As List(Of TextToValue)
        Dim result As New List(Of TextToValue)
        If includeNone Then
            result.Add(New TextToValue("", tlFensavo.Tl(6325))) 'None
        End If
        result.Add(New TextToValue("prod_qty", tlFensavo.Tl(1282))) 'Production qty
        result.Add(New TextToValue("good_qty", tlFensavo.Tl(2709))) 'Good qty
        result.Add(New TextToValue("scrap_qty", tlFensavo.Tl(2712))) 'Scrap qty
        result.Add(New TextToValue("run_time", tlFensavo.Tl(659))) 'Run time
        result.Add(New TextToValue("stop_time", tlFensavo.Tl(217))) 'Stop time
        result.Add(New TextToValue("orders_started", tlFensavo.Tl(1171))) 'Orders started
        result.Add(New TextToValue("orders_finished", tlFensavo.Tl(1976))) 'Orders finished
        result.Add(New TextToValue("t_percent", tlFensavo.Tl(755))) 'T%
        result.Add(New TextToValue("a_percent", tlFensavo.Tl(1898))) 'A%
        result.Add(New TextToValue("k_percent", tlFensavo.Tl(1639))) 'K%
        result.Add(New TextToValue("tak_percent", tlFensavo.Tl(1640))) 'TAK%

        Return result
    End Function

    'Create one table per month. Each table will have one row per machine and one column for every date in the month
    Private Sub CreateDatasetForDataType(QuantityFieldName As String, valueCounter As Integer)
        ' Tables are named year_and_month, an underscore and valueCounter, so the first and second
        ' data fields get separate tables for the same month. An empty field name falls back to
        ' good_qty.
        If String.IsNullOrEmpty(QuantityFieldName) Then
            QuantityFieldName = "good_qty"
        End If

        modShared.logg("FensavoGetReportProductionReportPartsPerDay, getting all months")
        Dim columnNames As SortedList(Of String, String) = New SortedList(Of String, String)
        ' Both lists are sorted by key string, so months and dates written year first come out in
        ' calendar order, and the date columns run left to right by day.
        Dim months As SortedList(Of String, String) = New SortedList(Of String, String)

        'Loop through queried data and check which months exists in the data contained by the dateset
        For Each dr As DataRow In dsDataset.Tables(0).Rows
            Dim year_and_month As String = dr("year_and_month")
            If Not months.ContainsKey(year_and_month) Then
                months.Add(year_and_month, year_and_month)
            End If
        Next

        'Loop through all months available in the data
        'For every month, create a datatable and fill it with data
        'For each table, the items in the tablename can be seen as year_and_month and the values will
        'contain the different machine ids with distinct data from the queried data.
        For Each strYear_and_month As String In months.Values
            'Extract all column names from the query result
            columnNames.Clear()
            ' Pulls every row of the current month from the first table.
            Dim drs() As DataRow = dsDataset.Tables(0).Select("year_and_month = '" & strYear_and_month & "'")

            modShared.logg("FensavoGetReportProductionReportPartsPerDay, getting all dates in month")

            For Each dr As DataRow In drs
                'Add the different dates in the query result to generate a label to the column name
                Dim strTrans_date As String = IIf(IsDBNull(dr.Item("trans_date")), "", dr.Item("trans_date"))
                If Not columnNames.ContainsKey(strTrans_date) Then
                    columnNames.Add(strTrans_date, strTrans_date)
                End If
            Next

            modShared.logg("FensavoGetReportProductionReportPartsPerDay, creating datatable")

            'Create a new datatabe and add it to the dataset
            Dim newTable As New DataTable(strYear_and_month & "_" & valueCounter)
            newTable.Columns.Add("machine_id", GetType(String))
            newTable.Columns.Add("machine_description", GetType(String))
            newTable.Columns.Add("department", GetType(String))
            newTable.Columns.Add("day_of_month", GetType(String))
            ' Each date column defaults to 0, so a machine with no row on a day shows 0 there.
            For Each columnName As String In columnNames.Values
                Dim dc As New DataColumn(columnName, GetType(Double))
                dc.DefaultValue = 0
                newTable.Columns.Add(dc)
            Next

            modShared.logg("FensavoGetReportProductionReportPartsPerDay, filling datatable")
            Dim machineColumns As New Dictionary(Of String, DataRow)
            ' Example: machines M1 and M2 with rows on days d1 and d2, plus M2 on d3, give two
            ' rows and three date columns, with M1's d3 cell left at 0.
            For Each dr As DataRow In drs
                Dim strMachine_id As String = IIf(IsDBNull(dr.Item("machine_id")), "", dr.Item("machine_id"))
                Dim strMachine_description As String = IIf(IsDBNull(dr.Item("machine_description")), "", dr.Item("machine_description"))
                Dim strTrans_date As String = IIf(IsDBNull(dr.Item("trans_date")), "", dr.Item("trans_date"))
                Dim strDepartment As String = IIf(IsDBNull(dr.Item("department")), "", dr.Item("department"))
                Dim strDay_of_month As String = IIf(IsDBNull(dr.Item("day_of_month")), "", dr.Item("day_of_month"))

                Dim gdec As Double = IIf(IsDBNull(dr.Item(QuantityFieldName)), 0, dr.Item(QuantityFieldName))

                Dim strMachineKey As String = strTrans_date & "_" & strMachine_id

                ' Description, department and day_of_month are taken from the first row seen for a
                ' machine. A later row for the same machine and date overwrites that date's value.
                If Not machineColumns.ContainsKey(strMachine_id) Then
                    machineColumns.Add(strMachine_id, newTable.NewRow())
                    machineColumns.Item(strMachine_id)("machine_id") = strMachine_id
                    machineColumns.Item(strMachine_id)("machine_description") = strMachine_description
                    machineColumns.Item(strMachine_id)("department") = strDepartment
                    machineColumns.Item(strMachine_id)("day_of_month") = strDay_of_month
                End If

                'Set the value for the machine on this date in the machine's row
                machineColumns.Item(strMachine_id)(strTrans_date) = gdec

            Next
            ' Rows are added to the table only after filling, in the order the machines were first
            ' met.
            For Each newRow As DataRow In machineColumns.Values
                newTable.Rows.Add(newRow)
            Next
            'Add the created datatable to the result dataset
            dsDataset.Tables.Add(newTable)

        Next
    End Sub
End Class
