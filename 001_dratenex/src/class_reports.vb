' Two report classes that each gather selection values, fetch data from the objws web service and
' export a DevExpress report to PDF in msMemory_stream. Each registers its selection controls in
' addReportSelectionControls, and prepare later reads the chosen values back from dictXml through
' get_tag_from_dictionary, keyed by control name. The report step fetches a dataset and may load a
' saved layout by id. It then fills labels, binds the data, exports, and stores the report in the
' inherited rptReport for a later preview. Both report steps raise objws.Timeout for their service
' calls and restore it in Finally. Results are passed back as strings: "ok" on success, otherwise
' message text.
Imports System.IO
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI


''' <summary>
''' Log book list report whose filters are department, machine range, category range, up to three
''' statuses and a date range.
''' </summary>
Public Class clsReport_log_book_list
    Inherits clsReports

    ''' <summary>
    ''' Filter values taken straight from the selection tags in prepare and passed unchanged to the
    ''' service and to the default header labels.
    ''' </summary>
    Private strDepartment As String
    Private strLog_book_category_from As String
    Private strLog_book_category_to As String
    Private strStatus1 As String
    Private strStatus2 As String
    Private strStatus3 As String

    Private strTitle As String
    Private strSub_title As String
    Private strDepartment_title As String
    Private strLog_book_category_from_title As String
    Private strLog_book_category_to_title As String
    Private strLog_book_machine_from As String
    Private strLog_book_machine_to As String

    ''' <summary>
    ''' Start and stop are kept as text built in prepare and converted back with Convert.ToDateTime
    ''' when the service is called, so both steps depend on the same current culture.
    ''' </summary>
    Private strStart_date As String
    Private strStop_date As String

    Private strStatus1_title As String
    Private strStatus2_title As String
    Private strStatus3_title As String

    ''' <summary>
    ''' Result of report_log_book_list, compared case-insensitively with "ok" in prepare.
    ''' </summary>
    Private strRes As String = ""

    ''' <summary>
    ''' -1 means no saved layout was chosen, so the built-in layout and its label texts are used.
    ''' </summary>
    Private intReport_layout As Integer = -1

    Public Sub New(strReport_name As String, strXml_data As String, bolToPdf As Boolean, strFile_path As String, strFile_name As String, bolUse_custom_xml As Boolean, strCustom_xml As String, bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)
        ' Lets the base class offer the settings button for this report.
        bolShowSettingsButton = True
    End Sub

    Protected Overrides Sub addReportSelectionControls()
        ' Each control is placed at a Point of (column, row), and intPos_y moves down one row
        ' after each group. Working through the additions: department is row 0, the date pair is
        ' row 1, the interval picker is row 2, the machine pair is row 3, the category pair is row
        ' 4, status 1 to 3 are rows 5 to 7 and the layout selector is row 8, leaving intPos_y at
        ' 9.
        Dim intPos_y As Integer = 0
        'set selection panel
        'row 0
        lstSelection_components.Add(New clsDataObjectContainer("cmbDepartment", New Point(0, intPos_y), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Department, tlFensavo.Tl(2)))
        intPos_y += 1
        'row 1
        lstSelection_components.Add(New clsDataObjectContainer("dtpStart_date", New Point(0, intPos_y), clsDataObjectContainer.enmContainerType.DateAndTimeEdit, clsData.enmDataType.None, tlFensavo.Tl(4009)))
        lstSelection_components.Add(New clsDataObjectContainer("dtpStop_date", New Point(1, intPos_y), clsDataObjectContainer.enmContainerType.DateAndTimeEdit, clsData.enmDataType.None, tlFensavo.Tl(4010)))
        intPos_y += 1
        'row 2
        lstSelection_components.Add(New clsDataObjectContainer("tipTime_interval_picker", New Point(0, intPos_y), clsDataObjectContainer.enmContainerType.TimeIntervalPicker, clsData.enmDataType.None, tlFensavo.Tl(1974)))
        intPos_y += 1
        'row 3
        lstSelection_components.Add(New clsDataObjectContainer("cmbMachine", New Point(0, intPos_y), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Machine, tlFensavo.Tl(3800)))
        lstSelection_components.Add(New clsDataObjectContainer("cmbMachine_to", New Point(1, intPos_y), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Machine, tlFensavo.Tl(3801)))
        intPos_y += 1
        'row 4
        lstSelection_components.Add(New clsDataObjectContainer("cmbLog_book_category_from", New Point(0, intPos_y), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.LogBookCategory, tlFensavo.Tl(5160)))
        lstSelection_components.Add(New clsDataObjectContainer("cmbLog_book_category_to", New Point(1, intPos_y), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.LogBookCategory, tlFensavo.Tl(5161)))
        intPos_y += 1
        'row 5
        Dim objStatus1 = New clsDataObjectContainer("cmbLog_book_status1", New Point(0, intPos_y), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.LogBookStatus, tlFensavo.Tl(32) + " 1")
        ' AddNone lets each status combo be left without a value, so a report may filter on fewer
        ' than three statuses.
        objStatus1.AddNone = True
        lstSelection_components.Add(objStatus1)
        intPos_y += 1
        'row 6
        Dim objStatus2 = New clsDataObjectContainer("cmbLog_book_status2", New Point(0, intPos_y), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.LogBookStatus, tlFensavo.Tl(32) + " 2")
        objStatus2.AddNone = True
        lstSelection_components.Add(objStatus2)
        intPos_y += 1
        'row 7
        Dim objStatus3 = New clsDataObjectContainer("cmbLog_book_status3", New Point(0, intPos_y), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.LogBookStatus, tlFensavo.Tl(32) + " 3")
        objStatus3.AddNone = True
        lstSelection_components.Add(objStatus3)
        intPos_y += 1
        ' The names given here ("cmbDepartment", "cmbMachine_to" and so on) are the keys prepare
        ' reads back, so renaming a control means renaming its lookup as well.
        lstSelection_components.Add(New clsDataObjectContainer("ucReport_layout", New Point(0, intPos_y), clsDataObjectContainer.enmContainerType.ReportLayoutSelector, clsData.enmDataType.None, tlFensavo.Tl(2062)))
        intPos_y += 1
    End Sub

    Public Overrides Function prepare() As String
        Try
            ' The base prepare runs first. Its return value is stored in the function result but
            ' replaced by the final Return of StrMessage.
            prepare = MyBase.prepare()

            strDepartment = get_tag_from_dictionary("cmbDepartment", "")
            strLog_book_machine_from = get_tag_from_dictionary("cmbMachine", "")
            strLog_book_machine_to = get_tag_from_dictionary("cmbMachine_to", "")
            strLog_book_category_from = get_tag_from_dictionary("cmbLog_book_category_from", "")
            strLog_book_category_to = get_tag_from_dictionary("cmbLog_book_category_to", "")
            strStatus1 = get_tag_from_dictionary("cmbLog_book_status1", "")
            strStatus2 = get_tag_from_dictionary("cmbLog_book_status2", "")
            strStatus3 = get_tag_from_dictionary("cmbLog_book_status3", "")
            strTitle = tlFensavo.Tl(771)
            ' When a separate time tag exists, its long time is appended to the short date;
            ' otherwise the start snaps to 00:00:00.
            If dictXml.ContainsKey("dtpStart_date_time") Then
                strStart_date = DateTime.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString + " " + DateTime.Parse(get_tag_from_dictionary("dtpStart_date_time", "")).ToLongTimeString
            Else
                strStart_date = DateTime.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString + " 00:00:00"
            End If
            ' When no stop time is given, 23:59:59 is appended so a date-only range still includes
            ' the whole last day.
            If dictXml.ContainsKey("dtpStop_date_time") Then
                strStop_date = DateTime.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString + " " + DateTime.Parse(get_tag_from_dictionary("dtpStop_date_time", "")).ToLongTimeString
            Else
                strStop_date = DateTime.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString + " 23:59:59"
            End If

            'report layout is optional
            Try
                intReport_layout = CInt(get_tag_from_dictionary("ucReport_layout", ""))
            Catch ex As Exception
                intReport_layout = -1
            End Try

            ' Any text other than "ok" in any letter case becomes the message returned to the
            ' caller, and "ok" clears it.
            strRes = report_log_book_list()
            If UCase(strRes) <> "OK" Then
                'Errors occured
                StrMessage = strRes
            Else
                StrMessage = ""
            End If
        Catch ex As Exception
            logg("Exception in clsReport_log_book_list - prepare, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_log_book_list - prepare", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try
        Return StrMessage
    End Function


    'REPORT
    Private Function report_log_book_list() As String
        ' Holds the caller's service timeout so the Finally block can put it back whether the call
        ' succeeds or throws.
        Dim timeout_old_value As Integer
        Dim strTemp As String = "failed"
        Try
            timeout_old_value = objws.Timeout
            ' Raised to 180000 for this one data call; the machine hours report below uses twice
            ' that, 360000.
            objws.Timeout = 180000

            ' The start and stop strings are converted back to DateTime here. Machine and category
            ' ranges and the three statuses are sent as the raw tag text.
            dsDataset = objws.fensavo_report_log_book_list_2_4_A(StrCompany_id, StrCompany_key, Convert.ToDateTime(strStart_date), Convert.ToDateTime(strStop_date), strLog_book_machine_from, strLog_book_machine_to, strDepartment, strLog_book_category_from, strLog_book_category_to, strStatus1, strStatus2, strStatus3)
            ' Runs on the dataset before the validity check, so it must cope with whatever the
            ' service returned.
            convertFromLocalToDBTime(dsDataset)

            If ds_is_valid(dsDataset) = True Then
                Dim i = dsDataset.Tables("object_log_book_view").Rows.Count
                Dim rptReport As New fensavo_report_log_book_list2
                ' A chosen layout id replaces the whole design with the stored layout bytes, and
                ' the default label texts below are then not set.
                If intReport_layout <> -1 Then
                    'get report layout from the server and populate the layout
                    'load one row for the main report
                    Dim dsLayout_data As DataSet = objws.fensavo_get_specific_devexpress_report_layout(StrCompany_id, StrCompany_key, strReport_name, intReport_layout)
                    If ds_is_valid(dsLayout_data) = True Then
                        'layout exists
                        Dim bytReport_layout() As Byte
                        ' A DBNull column becomes Nothing, so a stored row with no layout data
                        ' silently keeps the built-in design.
                        bytReport_layout = IIf(IsDBNull(dsLayout_data.Tables(0).Rows(0)("report_layout")), Nothing, dsLayout_data.Tables(0).Rows(0)("report_layout"))
                        If bytReport_layout IsNot Nothing Then
                            'custom layout exists
                            Dim stream As New System.IO.MemoryStream(bytReport_layout)
                            ' The stream is rewound before LoadLayout so the layout is read from
                            ' its first byte.
                            stream.Position = 0
                            rptReport.LoadLayout(stream)
                        End If
                    End If

                Else
                    'load default layout

                    rptReport.lblTitle.Text = tlFensavo.Tl(771)
                    rptReport.lblDate.Text = tlFensavo.Tl(41) + ": " + strStart_date + " - " + strStop_date
                    rptReport.lblDepartment.Text = tlFensavo.Tl(2) + ": " + strDepartment
                    rptReport.lblMachine_list.Text = tlFensavo.Tl(1) + ": " + strLog_book_machine_from + " - " + strLog_book_machine_to
                    rptReport.lblCategory_title.Text = tlFensavo.Tl(332) + ": " + strLog_book_category_from + " - " + strLog_book_category_to
                    ' All three statuses are joined with " - " even when some were left empty.
                    rptReport.lblStatus_title.Text = tlFensavo.Tl(32) + ": " + strStatus1 + " - " + strStatus2 + " - " + strStatus3

                    'table
                    rptReport.lblMachine.Text = tlFensavo.Tl(1)
                    rptReport.lblNumber.Text = tlFensavo.Tl(327)
                    rptReport.lblProblem_description.Text = tlFensavo.Tl(40)
                    rptReport.lblProblem_solution.Text = tlFensavo.Tl(703)
                    rptReport.lblMachine_priority.Text = tlFensavo.Tl(764)
                    rptReport.lblCategory.Text = tlFensavo.Tl(332)
                    rptReport.lblCreated_by.Text = tlFensavo.Tl(757)
                    rptReport.lblLocation.Text = tlFensavo.Tl(573)
                    rptReport.lblPlanned_start_date.Text = tlFensavo.Tl(2699)
                    rptReport.lblStatus.Text = tlFensavo.Tl(32)
                    rptReport.lblHandled_by.Text = tlFensavo.Tl(770)
                    rptReport.lblLocation_details.Text = tlFensavo.Tl(5162)

                End If




                ' Setting the company label is wrapped so that a failure here is ignored and the
                ' export still goes ahead.
                Try
                    rptReport.lblCompany.Text = StrCompany_name
                Catch ex As Exception
                End Try
                ' Only the first table is bound to the report, not the whole dataset.
                rptReport.DataSource = dsDataset.Tables(0)

                ' Replace original report with this!!!!!
                Me.rptReport = rptReport
                ' Placeholders are replaced before the PDF export, so the exported file already
                ' holds the substituted text.
                replace_tags_in_report(rptReport, dictPlaceholders)
                rptReport.ExportToPdf(msMemory_stream)
                ' Rewinds the PDF stream so whoever reads msMemory_stream next starts at the
                ' beginning.
                msMemory_stream.Position = 0
                strTemp = "ok"

            Else
                ' An invalid dataset does not throw; it returns Tl(1662) text, which prepare
                ' passes on as the message.
                strTemp = tlFensavo.Tl(1662)
            End If

        Catch ex As Exception
            logg("Errors occurred in report_log_book_list, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_log_book_list - report_log_book_list", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            ' The error result combines two texts with ", ", and it is never "ok", so prepare
            ' reports it.
            strTemp = tlFensavo.Tl(1663) + ", " + tlFensavo.Tl(1354)
        Finally
            ' Restores the timeout saved before the call, even after an exception.
            objws.Timeout = timeout_old_value
        End Try
        Return strTemp
    End Function
    ''' <summary>
    ''' Adds status tokens after the base tokens. The values are those held in strStatus1 to
    ''' strStatus3 when this runs, and prepare fills them.
    ''' </summary>
    Protected Overrides Sub PopulatePlaceholders()
        MyBase.PopulatePlaceholders()
        dictPlaceholders.Add("<%status1%>", strStatus1)
        dictPlaceholders.Add("<%status2%>", strStatus2)
        dictPlaceholders.Add("<%status3%>", strStatus3)
    End Sub
End Class

''' <summary>
''' Machine hours report filtered by department, category, zone, machine and shift ranges and a
''' date-time range, using the standard selection controls.
''' </summary>
Public Class clsReport_machine_hours_2
    Inherits clsReports

    'DYNAMIC VARIABLES
    Dim dteStart_date As Date
    ''' <summary>
    ''' Start and stop are held as Date values and formatted as "yyyy-MM-dd HH:mm:ss" only when the
    ''' service is called.
    ''' </summary>
    Dim dteStop_date As Date

    ''' <summary>
    ''' Each range end has a code and a description. The codes go to the service and the
    ''' descriptions go to the header labels.
    ''' </summary>
    Dim strShift_from As String
    Dim strShift_description_from As String
    Dim strShift_to As String
    Dim strShift_description_to As String

    Dim strDepartment_from As String
    Dim strDepartment_description_from As String
    Dim strDepartment_to As String
    Dim strDepartment_description_to As String

    Dim strCategory_from As String
    Dim strCategory_description_from As String
    Dim strCategory_to As String
    Dim strCategory_description_to As String

    Dim strZone_from As String
    Dim strZone_description_from As String
    Dim strZone_to As String
    Dim strZone_description_to As String

    Dim strMachine_from As String
    Dim strMachine_description_from As String
    Dim strMachine_to As String
    Dim strMachine_description_to As String

    Dim strStart_time As String
    Dim strStart_date As String
    Dim strStop_time As String
    Dim strStop_date As String

    ''' <summary>
    ''' -1 means no saved layout, the same convention as in the log book report.
    ''' </summary>
    Dim intReport_layout As Integer

    Public Sub New(strReport_name As String, strXml_data As String, bolToPdf As Boolean, strFile_path As String, strFile_name As String, bolUse_custom_xml As Boolean, strCustom_xml As String, bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)
        bolShowSettingsButton = True
    End Sub

    Protected Overrides Sub addReportSelectionControls()
        ' The standard selection helper returns the next free row, so the layout selector lands
        ' directly below the controls it adds.
        Dim intPos_y As Integer = add_selection_standard_controls("date_and_time", "standard", True, False, False)

        lstSelection_components.Add(New clsDataObjectContainer("ucReport_layout", New Point(0, intPos_y), clsDataObjectContainer.enmContainerType.ReportLayoutSelector, clsData.enmDataType.None, tlFensavo.Tl(2062)))
        intPos_y += 1
    End Sub

    Public Overrides Function prepare() As String
        ' The base prepare runs for its side effects. Its return value is replaced by the result
        ' of load_report.
        prepare = MyBase.prepare()

        Return load_report()

    End Function

    Private Function load_report() As String
        ' Each filter can arrive two ways. One is a combo tag, run through get_value_in_string for
        ' the code and get_value_in_string_end for the description. The other is a pair of "_ttv"
        ' and "_ttv_description" tags, used when the combo key is absent.
        If dictXml.ContainsKey("cmbDepartment") Then
            strDepartment_from = get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
            strDepartment_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment", ""))
        Else
            strDepartment_from = get_tag_from_dictionary("cmbDepartment_ttv", "")
            strDepartment_description_from = get_tag_from_dictionary("cmbDepartment_ttv_description", "")
        End If


        If dictXml.ContainsKey("cmbDepartment_to") Then
            strDepartment_to = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
            strDepartment_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment_to", ""))
        Else
            strDepartment_to = get_tag_from_dictionary("cmbDepartment_to_ttv", "")
            strDepartment_description_to = get_tag_from_dictionary("cmbDepartment_to_ttv_description", "")
        End If

        If dictXml.ContainsKey("cmbCategory_from") Then
            strCategory_from = get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
            strCategory_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_from", ""))
        Else
            strCategory_from = get_tag_from_dictionary("cmbCategory_from_ttv", "")
            strCategory_description_from = get_tag_from_dictionary("cmbCategory_from_ttv_description", "")
        End If

        If dictXml.ContainsKey("cmbCategory_to") Then
            strCategory_to = get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
            strCategory_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_to", ""))
        Else
            strCategory_to = get_tag_from_dictionary("cmbCategory_to_ttv", "")
            strCategory_description_to = get_tag_from_dictionary("cmbCategory_to_ttv_description", "")
        End If

        If dictXml.ContainsKey("cmbZone_from") Then
            strZone_from = get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
            strZone_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbZone_from", ""))
        Else
            strZone_from = get_tag_from_dictionary("cmbZone_from_ttv", "")
            strZone_description_from = get_tag_from_dictionary("cmbZone_from_ttv_description", "")
        End If

        If dictXml.ContainsKey("cmbZone_to") Then
            strZone_to = get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
            strZone_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbZone_to", ""))
        Else
            strZone_to = get_tag_from_dictionary("cmbZone_to_ttv", "")
            strZone_description_to = get_tag_from_dictionary("cmbZone_to_ttv_description", "")
        End If

        If dictXml.ContainsKey("cmbMachine") Then
            strMachine_from = get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
            strMachine_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbMachine", ""))
        Else
            strMachine_from = get_tag_from_dictionary("cmbMachine_ttv", "")
            strMachine_description_from = get_tag_from_dictionary("cmbMachine_ttv_description", "")
        End If

        If dictXml.ContainsKey("cmbMachine_to") Then
            strMachine_to = get_value_in_string(get_tag_from_dictionary("cmbMachine_to", ""))
            strMachine_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbMachine_to", ""))

        Else
            strMachine_to = get_tag_from_dictionary("cmbMachine_to_ttv", "")
            strMachine_description_to = get_tag_from_dictionary("cmbMachine_to_ttv_description", "")
        End If



        ' Start has three sources, tried in order: a separate time tag (short date plus long
        ' time), a combined "_date_time" tag (the first 10 characters of the date tag plus that
        ' time text), or the date alone. The resulting string is converted to Date with the
        ' current culture, so a date alone means midnight.
        If dictXml.ContainsKey("dtpStart_time") Then
            dteStart_date = DateTime.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString + " " + DateTime.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString
        ElseIf dictXml.ContainsKey("dtpStart_date_time") Then
            dteStart_date = Microsoft.VisualBasic.Strings.Left(get_tag_from_dictionary("dtpStart_date", ""), 10) + " " + get_tag_from_dictionary("dtpStart_date_time", "")
        Else
            dteStart_date = DateTime.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString
        End If

        ' Stop follows the same order, but the date-only case appends "23:59:59" so the final day
        ' is fully included.
        If dictXml.ContainsKey("dtpStop_time") Then
            dteStop_date = DateTime.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString + " " + DateTime.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString
        ElseIf dictXml.ContainsKey("dtpStop_date_time") Then
            dteStop_date = Microsoft.VisualBasic.Strings.Left(get_tag_from_dictionary("dtpStop_date", ""), 10) + " " + get_tag_from_dictionary("dtpStop_date_time", "")
        Else
            dteStop_date = DateTime.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString + " " + "23:59:59"
        End If


        If dictXml.ContainsKey("cmbShift_from") Then
            strShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
            strShift_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbShift_from", ""))
        Else
            strShift_from = get_tag_from_dictionary("cmbShift_from_ttv", "")
            strShift_description_from = get_tag_from_dictionary("cmbShift_from_ttv_description", "")
        End If

        If dictXml.ContainsKey("cmbShift_to") Then
            strShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
            strShift_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbShift_to", ""))

        Else
            strShift_to = get_tag_from_dictionary("cmbShift_to_ttv", "")
            strShift_description_to = get_tag_from_dictionary("cmbShift_to_ttv_description", "")
        End If


        Try
            ' A missing key gives -1 directly, and a key whose value CInt cannot convert is also
            ' caught and gives -1.
            If dictXml.ContainsKey("ucReport_layout") Then
                intReport_layout = CInt(get_tag_from_dictionary("ucReport_layout", ""))
            Else
                intReport_layout = -1
            End If
        Catch ex As Exception
            intReport_layout = -1
        End Try

        'get custom title
        strReport_title = get_tag_from_dictionary("txtReport_title", "")
        ' The custom title is read and run through ReplaceTitlePlaceholders before the report is
        ' generated, because generate_report places strReport_title in the header.
        ReplaceTitlePlaceholders()
        Return generate_report()
    End Function

    'REPORT
    Private Function generate_report() As String
        Dim strTemp As String = "failed"
        Dim dsDSreport As DataSet
        Dim timeout_old_value As Integer
        Try

            timeout_old_value = objws.Timeout
            ' Twice the log book timeout, kept only for this service call and restored in Finally.
            objws.Timeout = 360000

            ' Dates are sent as fixed-format "yyyy-MM-dd HH:mm:ss" text, so the format does not
            ' depend on the current culture. Shift codes are the last filters sent before the
            ' dates.
            dsDSreport = objws.fensavo_report_machine_hour_20_0_23(StrCompany_id, StrCompany_key, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strZone_from, strZone_to, strMachine_from, strMachine_to, strShift_from, strShift_to, dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"), dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"))

            If ds_is_valid(dsDSreport) = True Then

                'convert the respond from local time to db time
                convertFromLocalToDBTime(dsDSreport)

                ' A valid dataset whose report_machine_hour table has no rows gets the same
                ' Tl(1662) result as an invalid one, and nothing is exported.
                If dsDSreport.Tables("report_machine_hour").Rows.Count > 0 Then

                    Dim rptReport As fensavo_report_machine_hour_2 = New fensavo_report_machine_hour_2()
                    If intReport_layout <> -1 Then

                        'get report layout from the server and populate the layout
                        'load one row for the main report
                        Dim dsLayout_data As DataSet = objws.fensavo_get_specific_devexpress_report_layout(StrCompany_id, StrCompany_key, strReport_name, intReport_layout)
                        If ds_is_valid(dsLayout_data) = True Then
                            'layout exists
                            Dim bytReport_layout() As Byte
                            ' A DBNull layout column becomes Nothing, so the built-in design is
                            ' kept.
                            bytReport_layout = IIf(IsDBNull(dsLayout_data.Tables(0).Rows(0)("report_layout")), Nothing, dsLayout_data.Tables(0).Rows(0)("report_layout"))
                            If bytReport_layout IsNot Nothing Then
                                'custom layout exists
                                Dim stream As New System.IO.MemoryStream(bytReport_layout)
                                stream.Position = 0
                                rptReport.LoadLayout(stream)
                            End If
                        End If

                    End If

                    ' Unlike the log book report, these labels are set whether or not a saved
                    ' layout was loaded, so a loaded layout's own texts for them are overwritten.
                    rptReport.lblCompany.Text = StrCompany_name
                    rptReport.lblCreated_date.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")
                    ' With no custom title, lblTitle shows the default Tl(455) text and
                    ' lblTitle_extra is blank. With a custom title, that default text moves to
                    ' lblTitle_extra.
                    If strReport_title = "" Then
                        rptReport.lblTitle.Text = tlFensavo.Tl(455)
                        rptReport.lblTitle_extra.Text = ""
                    Else
                        rptReport.lblTitle.Text = strReport_title
                        rptReport.lblTitle_extra.Text = tlFensavo.Tl(455)
                    End If

                    rptReport.lblDepartment.Text = tlFensavo.Tl(2) + ": " + strDepartment_description_from + " - " + strDepartment_description_to
                    rptReport.lblZone.Text = tlFensavo.Tl(331) + ": " + strZone_description_from + " - " + strZone_description_to
                    rptReport.lblCategory.Text = tlFensavo.Tl(332) + ": " + strCategory_description_from + " - " + strCategory_description_to
                    rptReport.lblMachine.Text = tlFensavo.Tl(1) + ": " + strMachine_description_from + " - " + strMachine_description_to
                    ' Dates here use Date.ToString, so the header follows the current culture
                    ' rather than the fixed format sent to the service.
                    rptReport.lblDate.Text = tlFensavo.Tl(41) + ": " + dteStart_date.ToString + " - " + dteStop_date.ToString
                    rptReport.lblShift.Text = tlFensavo.Tl(245) + ": " + strShift_description_from + " - " + strShift_description_to

                    rptReport.XrTableCellMachine.Text = tlFensavo.Tl(1)
                    rptReport.XrTableCellRuntime.Text = tlFensavo.Tl(1179)
                    rptReport.cellTotal.Text = tlFensavo.Tl(726)
                    rptReport.cellOrderTime.Text = tlFensavo.Tl(1179)
                    rptReport.cellWithOrder.Text = tlFensavo.Tl(6073)
                    rptReport.cellWithoutOrderTime.Text = tlFensavo.Tl(1179)
                    rptReport.cellWithoutOrder.Text = tlFensavo.Tl(6074)
                    rptReport.lblSum.Text = tlFensavo.Tl(459)


                    ' The whole dataset is bound here, whereas the log book report binds only its
                    ' first table.
                    rptReport.Report.DataSource = dsDSreport

                    ' The fetched data is also kept in the inherited dsDataset for use after this
                    ' method returns.
                    dsDataset = dsDSreport

                    rptReport.ExportToPdf(msMemory_stream)
                    ' Rewinds the PDF stream after export so a later read starts at the beginning.
                    msMemory_stream.Position = 0
                    ' Stored only after a successful export, so show_report has a report to
                    ' preview only when this branch ran.
                    Me.rptReport = rptReport
                    strTemp = "ok"
                Else
                    strTemp = tlFensavo.Tl(1662)
                End If
            Else
                strTemp = tlFensavo.Tl(1662)
            End If

        Catch ex As Exception
            logg("Errors occurred in machine_hour_report_2, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_log_book_list - machine_hour_report_2", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            ' The error text is never "ok", so callers see it as a failure message.
            strTemp = tlFensavo.Tl(1663) + ", " + tlFensavo.Tl(1354)
        Finally
            objws.Timeout = timeout_old_value
        End Try
        Return strTemp
    End Function

    ''' <summary>
    ''' Opens a ribbon preview of the report stored by generate_report, so prepare has to run first.
    ''' An empty string means success, and a failure returns Tl(4660) text after logging and
    ''' reporting.
    ''' </summary>
    Public Overrides Function show_report(ByVal parent As Object) As String
        Dim Str_return As String = ""
        Try
            Dim tool As New ReportPrintTool(rptReport)
            tool.ShowRibbonPreview(DevExpress.LookAndFeel.UserLookAndFeel.Default)
        Catch ex As Exception
            Str_return = tlFensavo.Tl(4660)
            logg("Could not show report in clsReport - generate_report, message = " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_log_book_list - generate_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
        Return Str_return
    End Function
End Class
