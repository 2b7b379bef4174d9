' Builds an OEE report as an Excel workbook. prepare reads the user's selections from dictXml into
' the filter fields, then OEE_to_excel_2 fetches a run-time dataset into dsDataset and a stop-time
' dataset into dsDataset2 through the objws web service. show_report and toPdf both call
' CreateExcelFile, which fills an Excel template with the two datasets and saves it to
' strResultFile, then either opens that file or copies it to the requested path. prepare must run
' first, because the later steps only use the datasets it leaves in the fields.
Imports System.IO
Imports System.Web.Script.Serialization
Imports DevExpress.DataAccess.Sql
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraSpreadsheet

''' <summary>
''' Report class that plugs into the clsReports flow: prepare overrides data loading, while
''' show_report and toPdf override output so that an .xlsx file is produced instead of a rendered
''' report.
''' </summary>
Public Class clsReport_oee_to_excel
    Inherits clsReports
    ''' <summary>
    ''' Each from/to pair below holds a filter bound read in prepare and passed unchanged to the web
    ''' service; a bound stays "" when no selection value was supplied.
    ''' </summary>
    Private strDepartment_from As String = ""
    Private strDepartment_to As String = ""
    Private strDepartment_description_from As String = ""
    Private strDepartment_description_to As String = ""
    Private strCategory_from As String = ""
    Private strCategory_to As String = ""
    Private strCategory_description_from As String = ""
    Private strCategory_description_to As String = ""
    Private strZone_from As String = ""
    Private strZone_to As String = ""
    Private strZone_description_from As String = ""
    Private strZone_description_to As String = ""
    Private strMachine_from As String = ""
    Private strMachine_to As String = ""
    Private strMachine_description_from As String = ""
    Private strMachine_description_to As String = ""
    Private strShift_from As String = ""
    Private strShift_to As String = ""
    Private strShift_description_from As String = ""
    Private strShift_description_to As String = ""
    Private strTool_id_from As String = ""
    Private strTool_id_to As String = ""
    ''' <summary>
    ''' Result of prepare: "OK" when both datasets arrived, otherwise a message that is also copied
    ''' to reportMessage.
    ''' </summary>
    Private strRes As String = ""
    ''' <summary>
    ''' Date-range text built in prepare and sent to the service; it is formatted with the current
    ''' culture, not a fixed format.
    ''' </summary>
    Private strStart_date As String = ""
    Private dteStart_date As String = ""
    Private strStop_date As String = ""
    Private dteStop_date As String = ""
    Private username As String = ""
    Private currentDirectory As String
    ''' <summary>
    ''' Full path of the generated workbook. CreateExcelFile writes it, and prepare deletes it first
    ''' so that a file from an earlier run is never opened or copied as the new result.
    ''' </summary>
    Private strResultFile As String
    ''' <summary>
    ''' Either "group_stop_reason" or "stop_statistic_group" from the grouping combo; it goes to the
    ''' stop-time service call and to the template fill.
    ''' </summary>
    Private strGrouping_criteria As String = ""
    ''' <summary>
    ''' Stop-time dataset, paired with the base class's dsDataset (run time); OEE_to_excel_2 treats
    ''' the load as successful only when both are non-Nothing.
    ''' </summary>
    Private dsDataset2 As DataSet
    ''' <summary>
    ''' Check-box flags read in prepare. The first is passed to every dataset call, and the second
    ''' chooses which service path OEE_to_excel_2 takes.
    ''' </summary>
    Private bolDisableGroupOnShift As Boolean
    Private bolCalculateWithOEEMaterialData As Boolean

    ''' <summary>
    ''' Passes all settings to the base class, then fixes the output path under the user_files
    ''' folder below currentDirectory.
    ''' </summary>
    Public Sub New(ByVal strReport_name As String, ByVal strXml_data As String, ByVal bolToPdf As Boolean, ByVal strFile_path As String, ByVal strFile_name As String, ByVal bolUse_custom_xml As Boolean, ByVal strCustom_xml As String, ByVal bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)

        strResultFile = currentDirectory & "user_files" & System.IO.Path.DirectorySeparatorChar & "report_oee_to_excel.xlsx"
        bolShowSettingsButton = True
    End Sub

    ''' <summary>
    ''' Adds the standard date-and-time controls, then places the report's own controls on the next
    ''' free rows. For example, if the standard controls return row 3, the grouping combo goes at
    ''' (0,3) and the two check boxes at (0,4) and (1,4).
    ''' </summary>
    Protected Overrides Sub addReportSelectionControls()
        Dim intCount As Integer
        Dim obj As clsDataObjectContainer
        Dim lstTemp As List(Of TextToValue)

        intCount = add_selection_standard_controls("date_and_time", "Standard", True, False, False)
        ' The combo's static list supplies the two grouping keys, paired with translated display
        ' texts; prepare later reads the chosen key back under the same control name.
        obj = New clsDataObjectContainer("cmbGroupingCriteria", New Point(0, intCount), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.StaticData, tlFensavo.Tl(3194))
        lstTemp = New List(Of TextToValue)
        lstTemp.Add(New TextToValue("group_stop_reason", tlFensavo.Tl(1568)))
        lstTemp.Add(New TextToValue("stop_statistic_group", tlFensavo.Tl(5281)))
        obj.listOfData = lstTemp
        obj.OutputFormatString = "{t}"
        lstSelection_components.Add(obj)
        intCount += 1

        ' Both check boxes use control names that prepare reads back as Boolean flags.
        obj = New clsDataObjectContainer("ceDisableGroupOnShift", New Point(0, intCount), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(5331))
        lstSelection_components.Add(obj)
        obj = New clsDataObjectContainer("ceCalculateWithOEEMaterialData", New Point(1, intCount), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(5699))
        lstSelection_components.Add(obj)
    End Sub

    ''' <summary>
    ''' Runs the base preparation, gathers the filters, dates and flags, then loads the data; any
    ''' exception in that process is logged, reported to Bugsnag and turned into the returned
    ''' message.
    ''' </summary>
    Public Overrides Function prepare() As String
        MyBase.prepare()

        If File.Exists(strResultFile) Then
            File.Delete(strResultFile)
        End If

        Try
            dsDataset2 = Nothing

            ' Each filter follows the same rule: if the plain control key is present, its value is
            ' extracted with get_value_in_string; otherwise the raw text stored under the "_ttv"
            ' key is used, defaulting to "".
            If dictXml.ContainsKey("cmbDepartment") Then
                strDepartment_from = modShared.get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
            Else
                strDepartment_from = get_tag_from_dictionary("cmbDepartment_ttv", "")
            End If

            If dictXml.ContainsKey("cmbDepartment_to") Then
                strDepartment_to = modShared.get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
            Else
                strDepartment_to = get_tag_from_dictionary("cmbDepartment_to_ttv", "")
            End If

            If dictXml.ContainsKey("cmbCategory_from") Then
                strCategory_from = modShared.get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
            Else
                strCategory_from = get_tag_from_dictionary("cmbCategory_from_ttv", "")
            End If

            If dictXml.ContainsKey("cmbCategory_to") Then
                strCategory_to = modShared.get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
            Else
                strCategory_to = get_tag_from_dictionary("cmbCategory_to_ttv", "")
            End If

            If dictXml.ContainsKey("cmbZone_from") Then
                strZone_from = modShared.get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
            Else
                strZone_from = get_tag_from_dictionary("cmbZone_from_ttv", "")
            End If

            If dictXml.ContainsKey("cmbZone_to") Then
                strZone_to = modShared.get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
            Else
                strZone_to = get_tag_from_dictionary("cmbZone_to_ttv", "")
            End If

            If dictXml.ContainsKey("cmbMachine") Then
                strMachine_from = modShared.get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
            Else
                strMachine_from = get_tag_from_dictionary("cmbMachine_ttv", "")
            End If

            If dictXml.ContainsKey("cmbMachine_to") Then
                strMachine_to = modShared.get_value_in_string(get_tag_from_dictionary("cmbMachine_to", ""))
            Else
                strMachine_to = get_tag_from_dictionary("cmbMachine_to_ttv", "")
            End If


            If dictXml.ContainsKey("cmbShift_from") Then
                strShift_from = modShared.get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
            Else
                strShift_from = get_tag_from_dictionary("cmbShift_from_ttv", "")
            End If

            If dictXml.ContainsKey("cmbShift_to") Then
                strShift_to = modShared.get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
            Else
                strShift_to = get_tag_from_dictionary("cmbShift_to_ttv", "")
            End If

            Try
                ' If reading the grouping key throws, the stop-reason grouping is used as the
                ' default.
                strGrouping_criteria = get_tag_from_dictionary("cmbGroupingCriteria", "")
            Catch ex As Exception
                strGrouping_criteria = "group_stop_reason"
            End Try


            ' strStart_date and strStop_date are the values sent to the web service. The date is
            ' reformatted with the current culture's short date; a date_time text is appended
            ' unchanged, a separate time in the culture's long time.
            If dictXml.ContainsKey("dtpStart_date") AndAlso dictXml.ContainsKey("dtpStart_date_time") Then
                ' Date.Parse on a missing date key parses "" and throws a FormatException, which
                ' the outer Catch turns into "Failed to load report settings"; a start and a stop
                ' date are therefore required.
                strStart_date = Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString & " " & get_tag_from_dictionary("dtpStart_date_time", "")
            ElseIf dictXml.ContainsKey("dtpStart_time") Then
                strStart_date = Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString
            Else
                strStart_date = Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString
            End If

            If dictXml.ContainsKey("dtpStop_date") AndAlso dictXml.ContainsKey("dtpStop_date_time") Then
                strStop_date = Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " " & get_tag_from_dictionary("dtpStop_date_time", "")
            ElseIf dictXml.ContainsKey("dtpStop_time") Then
                strStop_date = Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString
            Else
                strStop_date = Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString
            End If


            Try
                ' Assigning the tag text to a Boolean relies on VB's implicit conversion: "True"
                ' or "False" convert directly, while "" or other text throws and the Catch sets
                ' False.
                bolDisableGroupOnShift = get_tag_from_dictionary("ceDisableGroupOnShift", "")
            Catch ex As Exception
                bolDisableGroupOnShift = False
            End Try

            Try
                bolCalculateWithOEEMaterialData = get_tag_from_dictionary("ceCalculateWithOEEMaterialData", "")
            Catch ex As Exception
                bolCalculateWithOEEMaterialData = False
            End Try


            ' Fetches both datasets; its result becomes prepare's return value.
            strRes = OEE_to_excel_2()

        Catch ex As Exception
            logg("Errors occurred in clsReport_oee_to_excel - prepare, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            strRes = "Failed to load report settings"
            reportMessage = strRes

            LeaveBreadCrumbs("Errors occurred clsReport_oee_to_excel - prepare", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)


        End Try

        ' Returns "OK" or a message. prepare does not throw, so callers must check this text.
        Return strRes

    End Function

    ''' <summary>
    ''' Loads dsDataset and dsDataset2 by one of two service paths, returning "OK" only when both
    ''' are present. Errors are logged and returned as a translated message, and the service timeout
    ''' is always restored.
    ''' </summary>
    Function OEE_to_excel_2() As String
        Dim strRes As String = "failed"
        Dim timeoutBackup As Integer
        Try
            ' Saves the current timeout and raises it to 600000 ms (ten minutes) for these long
            ' queries; Finally puts the saved value back even when a call fails.
            timeoutBackup = objws.Timeout
            objws.Timeout = 600000
            ' Material-data path: a first call must return "OK" before the two reads run. Those
            ' reads receive only the company, key, username and flags, so the filters and dates
            ' reach the service only through that first call.
            If bolCalculateWithOEEMaterialData Then
                If objws.fensavo_report_TAK_data_insert_16_1_78(StrCompany_id, StrCompany_key, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strZone_from, strZone_to, strMachine_from, strMachine_to, strStart_date, strStop_date, usFensavo.Username, strShift_from, strShift_to, strTool_id_from, strTool_id_to, "isnull(machine_id, '-')", 0, Integer.MaxValue, "", "") = "OK" Then
                    dsDataset = objws.fensavo_report_oee_to_excel_run_time_from_oee_data(StrCompany_id, StrCompany_key, usFensavo.Username, bolDisableGroupOnShift)
                    dsDataset2 = objws.fensavo_report_oee_to_excel_stop_time_from_oee_data(StrCompany_id, StrCompany_key, usFensavo.Username, strGrouping_criteria, bolDisableGroupOnShift)
                Else
                    ' Falls into the Catch below, so the caller gets the translated error message
                    ' instead of "OK".
                    Throw New Exception("Failed to load data. Aborting report. ")
                End If
            Else
                ' Default path: both datasets are requested directly with the full set of filters,
                ' dates and flags.
                dsDataset = objws.fensavo_report_oee_2_run_time_16_1_118(StrCompany_id, StrCompany_key, usFensavo.Username, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strZone_from, strZone_to, strMachine_from, strMachine_to, strShift_from, strShift_to, strStart_date, strStop_date, bolDisableGroupOnShift)
                dsDataset2 = objws.fensavo_report_oee_2_stop_time_16_1_118(StrCompany_id, StrCompany_key, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strZone_from, strZone_to, strMachine_from, strMachine_to, strShift_from, strShift_to, strStart_date, strStop_date, strGrouping_criteria, bolDisableGroupOnShift)
            End If

            If Not dsDataset Is Nothing AndAlso Not dsDataset2 Is Nothing Then
                strRes = "OK"
            Else
                strRes = "failed downloding data. "
                reportMessage = strRes
            End If

        Catch ex As Exception
            logg("Errors occurred in clsReport_oee_to_excel - OEE_to_excel_2, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            strRes = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)
            reportMessage = strRes

            LeaveBreadCrumbs("Errors occurred clsReport_oee_to_excel - OEE_to_excel_2", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)


        Finally
            objws.Timeout = timeoutBackup

        End Try
        Return strRes
    End Function
    ''' <summary>
    ''' Loads the report_oee_excel template, fills it with both datasets and the grouping key, and
    ''' titles the "DiagramTemplate" chart with strReport_title or, when that is empty, a translated
    ''' default. It then saves the workbook to strResultFile and clears and disposes the viewer.
    ''' </summary>
    Private Sub CreateExcelFile()
        Dim spreadsheet As New frmExcel_viewer
        Dim template_path As String = currentDirectory & "excel_templates" & System.IO.Path.DirectorySeparatorChar & "report_oee_excel"
        spreadsheet.load_template(template_path & ".xlsx")
        spreadsheet.enter_datasources_report_oee_to_excel(dsDataset, dsDataset2, strGrouping_criteria)
        Dim chart As DevExpress.Spreadsheet.Charts.Chart = spreadsheet.get_chart_by_name("DiagramTemplate")
        ' If the template has no chart with that name, the title step is skipped and the file is
        ' still saved.
        If chart IsNot Nothing Then
            If strReport_title = "" Then
                chart.Title.SetValue(tlFensavo.Tl(5165))
            Else
                chart.Title.SetValue(strReport_title)
            End If
        End If
        spreadsheet.scControl.ActiveWorksheet.Workbook.SaveDocument(strResultFile)
        ' Replaces the loaded workbook with a blank document before the viewer is disposed.
        spreadsheet.scControl.CreateNewDocument()
        spreadsheet.Dispose()
    End Sub

    ''' <summary>
    ''' Builds the workbook and opens it with the shell's default program for .xlsx files. It
    ''' returns "" on success or a translated message when the file is missing or any step throws.
    ''' </summary>
    Public Overrides Function show_report(parent As Object) As String
        Dim strRes As String = ""
        Try
            CreateExcelFile()
            If File.Exists(strResultFile) Then
                Process.Start(strResultFile)
            Else
                strRes = tlFensavo.Tl(5166)
            End If

        Catch ex As Exception
            strRes = tlFensavo.Tl(4660)
            logg("Could not show report in clsReport_production_follow_up_excel - generate_report, message = " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_oee_to_excel - generate_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
        Return strRes
    End Function

    ''' <summary>
    ''' Despite its name, this writes a copy of the .xlsx workbook to strFile_path plus strFile_name
    ''' and returns True only when the copy succeeds. CreateExcelFile runs before the Try, so an
    ''' exception from it leaves this method without being logged here.
    ''' </summary>
    Public Overrides Function toPdf() As Boolean
        Dim strPath As String
        Dim bolRes As Boolean = False
        CreateExcelFile()
        If Not String.IsNullOrEmpty(strFile_name) And Not String.IsNullOrEmpty(strFile_path) Then
            Try
                strPath = strFile_path
                ' Example: path "reports" and name "oee" give "reports\oee.xlsx" on Windows; a
                ' name that already ends in ".xlsx" is not extended again.
                If Not strPath.EndsWith(System.IO.Path.DirectorySeparatorChar) Then
                    strPath &= System.IO.Path.DirectorySeparatorChar
                End If
                If Not strFile_name.EndsWith(".xlsx") Then
                    ' The extension is appended to the field itself, so the changed name persists
                    ' on the object.
                    strFile_name &= ".xlsx"
                End If
                strPath &= strFile_name
                If System.IO.File.Exists(strResultFile) Then
                    ' File.Copy without the overwrite flag throws if the target already exists;
                    ' the Catch logs it and the method returns False.
                    System.IO.File.Copy(strResultFile, strPath)
                    bolRes = True
                Else
                    logg(tlFensavo.Tl(5166), Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If

            Catch ex As Exception
                logg("Could not copy report in clsReport_production_follow_up_to_excel - toPdf, message = " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                LeaveBreadCrumbs("Errors occurred clsReport_oee_to_excel - toPdf", Bugsnag.BreadcrumbType.Log, Nothing)
                bugsnagClient.Notify(ex)
            End Try
        Else
            logg("Could not create file in clsReport_production_follow_up_to_excel, no file name or file path missing, report name '" & strReport_name & "'", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End If
        Return bolRes
    End Function


    ''' <summary>
    ''' The output is always an .xlsx file, whichever method produced it.
    ''' </summary>
    Public Overrides Function GetFileEnding()
        Return ".xlsx"
    End Function
End Class
