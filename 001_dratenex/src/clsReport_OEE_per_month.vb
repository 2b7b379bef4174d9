' Produces a per-month report of OEE and MPQ figures for each machine. prepare copies the user's
' selections from the tag dictionary into the private fields and then calls generate_report, which
' relies on those fields being set. generate_report splits the chosen date range into
' calendar-month periods and calls the web service once per month with the same JSON filter,
' changing only the period dates. It merges the returned rows into dsDataset, reshapes them into a
' machine table with two related detail tables, fills the report labels and exports a PDF into
' msMemory_stream. addReportSelectionControls defines the layout selector and the two check boxes
' whose keys prepare reads back.
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports eltevik

Public Class clsReport_OEE_per_month
    Inherits clsReports

    ''' <summary>
    ''' Start is midnight of the selected start day. Stop is 23:59:59 of the selected stop day, and
    ''' generate_report may later pull it back to Now.
    ''' </summary>
    Private dteStart_date As Date
    Private dteStop_date As Date

    Private strDepartment_from As String
    Private strDepartment_description_from As String
    Private strDepartment_to As String
    Private strDepartment_description_to As String

    Private strCategory_from As String
    Private strCategory_description_from As String
    Private strCategory_to As String
    Private strCategory_description_to As String

    Private strZone_from As String
    Private strZone_description_from As String
    Private strZone_to As String
    Private strZone_description_to As String

    Private strMachine_from As String
    Private strMachine_description_from As String
    Private strMachine_to As String
    Private strMachine_description_to As String

    Private strShift_from As String
    Private strShift_description_from As String
    Private strShift_to As String
    Private strShift_description_to As String

    ''' <summary>
    ''' -1 means no stored layout is loaded. Any other value is passed as the layout id to
    ''' fensavo_get_specific_devexpress_report_layout.
    ''' </summary>
    Private intReport_layout As Integer

    ''' <summary>
    ''' Set from the two check boxes. If both are False, generate_report returns before any service
    ''' call. Otherwise they become default values of the show_oee_data and show_mpq_data columns.
    ''' </summary>
    Private bolShowOEE As Boolean
    Private bolShowMPQ As Boolean

    ''' <summary>
    ''' All arguments pass straight to the base class; this report only turns on the settings
    ''' button.
    ''' </summary>
    Sub New(ByVal strReport_name As String, strXml_data As String, bolToPdf As Boolean, ByVal strFile_path As String, ByVal strFile_name As String, bolUse_custom_xml As Boolean, strCustom_xml As String, bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)
        bolShowSettingsButton = True
    End Sub

    ''' <summary>
    ''' MyBase.prepare runs before any tag is read. The return value is generate_report's result, or
    ''' the default failure text if anything here throws, for example a date or Boolean tag that
    ''' cannot be converted.
    ''' </summary>
    Public Overrides Function prepare() As String
        Dim strReturn As String = "Failed to generate report"
        Try
            MyBase.prepare()

            strDepartment_from = get_tag_from_dictionary("cmbDepartment_ttv")
            strDepartment_description_from = get_tag_from_dictionary("cmbDepartment_ttv_description")
            strDepartment_to = get_tag_from_dictionary("cmbDepartment_to_ttv")
            strDepartment_description_to = get_tag_from_dictionary("cmbDepartment_to_ttv_description")

            strCategory_from = get_tag_from_dictionary("cmbCategory_from_ttv")
            strCategory_description_from = get_tag_from_dictionary("cmbCategory_from_ttv_description")
            strCategory_to = get_tag_from_dictionary("cmbCategory_to_ttv")
            strCategory_description_to = get_tag_from_dictionary("cmbCategory_to_ttv_description")

            strZone_from = get_tag_from_dictionary("cmbZone_from_ttv")
            strZone_description_from = get_tag_from_dictionary("cmbZone_from_ttv_description")
            strZone_to = get_tag_from_dictionary("cmbZone_to_ttv")
            strZone_description_to = get_tag_from_dictionary("cmbZone_to_ttv_description")

            strMachine_from = get_tag_from_dictionary("cmbMachine_ttv")
            strMachine_description_from = get_tag_from_dictionary("cmbMachine_ttv_description")
            strMachine_to = get_tag_from_dictionary("cmbMachine_to_ttv")
            strMachine_description_to = get_tag_from_dictionary("cmbMachine_to_ttv_description")

            ' Left(..., 10) keeps only the date part of the picker value, so any time of day is
            ' dropped and the start becomes midnight.
            dteStart_date = CDate(Left(get_tag_from_dictionary("dtpStart_date"), 10))
            ' Appending " 23:59:59" makes the stop day inclusive, so a range ending on day 15
            ' covers all of day 15.
            dteStop_date = CDate(Left(get_tag_from_dictionary("dtpStop_date"), 10) + " 23:59:59")

            strShift_from = get_tag_from_dictionary("cmbShift_from_ttv")
            strShift_description_from = get_tag_from_dictionary("cmbShift_from_ttv_description")
            strShift_to = get_tag_from_dictionary("cmbShift_to_ttv")
            strShift_description_to = get_tag_from_dictionary("cmbShift_to_ttv_description")

            ' A missing key and a value that cannot be converted to Integer both end up as -1, so
            ' a bad layout selection never aborts the report.
            Try
                If dictXml.ContainsKey("ucReport_layout") Then
                    intReport_layout = CType(get_tag_from_dictionary("ucReport_layout"), Integer)
                Else
                    intReport_layout = -1
                End If
            Catch ex As Exception
                intReport_layout = -1
            End Try

            bolShowOEE = CBool(get_tag_from_dictionary("ceShowOee"))
            bolShowMPQ = CBool(get_tag_from_dictionary("ceShowMpq"))

            strReport_title = get_tag_from_dictionary("txtReport_title")
            ' Called after strReport_title is assigned, since the placeholders are replaced in
            ' that title.
            ReplaceTitlePlaceholders()

            strReturn = generate_report()
        Catch ex As Exception
            logg("exception in clsReport_OEE_per_month - prepare, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred clsReport_OEE_per_month - prepare", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
        Return strReturn
    End Function

    ''' <summary>
    ''' The returned string goes back to prepare. Early exits return their own message text instead
    ''' of the result set at the end.
    ''' </summary>
    Function generate_report() As String
        ' Read before the Try so the Finally block can always restore the service timeout,
        ' including after the early Returns inside the month loop.
        Dim strReturn As String = "Failed to generate report"
        Dim origTimeout As Integer = objws.Timeout
        Try
            ' With both sections switched off there is nothing to show. The translated message is
            ' stored in reportMessage and also returned.
            If Not bolShowOEE AndAlso Not bolShowMPQ Then
                reportMessage = tlFensavo.Tl(6282)
                Return tlFensavo.Tl(6282)
            End If

            origTimeout = objws.Timeout
            'check dates
            If dteStop_date > Now Then
                dteStop_date = Now
            End If

            ' 10 * 60000 ms gives ten minutes per call, because each month is a separate and
            ' possibly slow request.
            objws.Timeout = 10 * 60000

            Dim oj As New GenericJsonDictionary

            oj.Add("machine_from", strMachine_from)
            oj.Add("machine_to", strMachine_to)
            oj.Add("department_from", strDepartment_from)
            oj.Add("department_to", strDepartment_to)
            oj.Add("category_from", strCategory_from)
            oj.Add("category_to", strCategory_to)
            oj.Add("zone_from", strZone_from)
            oj.Add("zone_to", strZone_to)
            ' The date keys start empty and are overwritten for every month, so one dictionary
            ' serves all calls.
            oj.Add("start_date", "")
            oj.Add("stop_date", "")
            ' The username sent to the service is the logged-in user's name with the prefix
            ' "oee_per_month_".
            oj.Add("username", "oee_per_month_" & usFensavo.Username)

            oj.Add("shift_from", strShift_from)
            oj.Add("shift_to", strShift_to)

            Dim intStart_year As Integer = dteStart_date.Year()
            Dim intStart_month As Integer = dteStart_date.Month()
            Dim intStart_day As Integer = dteStart_date.Day()

            Dim intStop_year As Integer = dteStop_date.Year()
            Dim intStop_month As Integer = dteStop_date.Month()
            Dim intStop_day As Integer = dteStop_date.Day()

            Dim strJalvonor As String = ""

            Dim intNumber_of_periods As Integer = 0

            ' Counts the months only for the progress text. For example, month 11 of one year
            ' through month 2 of the next gives 2 + 2 = 4 periods. If the start is after the stop,
            ' the count is 0 and the second loop makes no calls.
            For intYear As Integer = intStart_year To intStop_year
                For intMonth_count As Integer = CInt(IIf(intYear = intStart_year, intStart_month, 1)) To CInt(IIf(intYear = intStop_year, intStop_month, 12))
                    intNumber_of_periods += 1
                Next
            Next

            Dim intPeriod_count As Integer = 0

            ' Each inner iteration is one calendar month. The same bounds are used as in the
            ' counting loop, so intPeriod_count reaches intNumber_of_periods.
            For intYear As Integer = intStart_year To intStop_year
                For intMonth_count As Integer = CInt(IIf(intYear = intStart_year, intStart_month, 1)) To CInt(IIf(intYear = intStop_year, intStop_month, 12))
                    intPeriod_count += 1
                    reportMessage = tlFensavo.Tl(6283) & " " & tlFensavo.Tl(6264) & " (" & tlFensavo.Tl(912) & " " & intPeriod_count & "/" & intNumber_of_periods & ")"

                    ' Only the first period keeps the selected start day. Once set to 1,
                    ' intStart_day stays 1 for every later month.
                    If intYear <> intStart_year OrElse intMonth_count <> intStart_month Then
                        intStart_day = 1
                    End If

                    Dim intLast_day As Integer
                    ' -1 means the period runs to the end of its month. Only the final month ends
                    ' on the selected stop day.
                    If intYear <> intStop_year OrElse intMonth_count <> intStop_month Then
                        intLast_day = -1
                    Else
                        intLast_day = intStop_day
                    End If

                    Dim dteLoop_start_date As Date = New Date(intYear, intMonth_count, intStart_day, 0, 0, 0)

                    Dim dteLoop_stop_date As Date
                    If intLast_day = -1 Then
                        If intStart_day <> 1 Then
                            ' Moves back to day 1, adds one month, then subtracts one second. For
                            ' a start on day 15 of a 30-day month: back 14 days to day 1 00:00:00,
                            ' then forward to day 1 of the next month, then minus 1 s gives day 30
                            ' 23:59:59. In this branch the start day is never 1, so the else
                            ' branch handles all later months.
                            dteLoop_stop_date = dteLoop_start_date.AddDays(-(intStart_day - 1)).AddMonths(1).AddSeconds(-1)
                        Else
                            dteLoop_stop_date = dteLoop_start_date.AddMonths(1).AddSeconds(-1)
                        End If
                    Else
                        ' The last month's period ends at 23:59:59 of the stop day, whether that
                        ' day was chosen or clamped.
                        dteLoop_stop_date = New Date(intYear, intMonth_count, intStop_day, 23, 59, 59)
                    End If

                    strJalvonor = strJalvonor & "start: " & dteLoop_start_date.ToString("yyyy-MM-dd HH:mm:ss") & vbNewLine
                    strJalvonor = strJalvonor & "end: " & dteLoop_stop_date.ToString("yyyy-MM-dd HH:mm:ss") & vbNewLine & vbNewLine

                    ' This only happens when the start and stop fall in the same month and the
                    ' stop day is earlier. The message is returned without setting reportMessage.
                    If dteLoop_start_date > dteLoop_stop_date Then
                        Return "End time before starttime error"
                    End If

                    ' The keys were added above, so normally only the values are replaced. Every
                    ' other filter value stays the same between calls.
                    If oj.ContainsKey("start_date") Then
                        oj("start_date") = dteLoop_start_date.ToString("yyyy-MM-dd HH:mm:ss")
                    Else
                        oj.Add("start_date", dteLoop_start_date.ToString("yyyy-MM-dd HH:mm:ss"))
                    End If

                    If oj.ContainsKey("stop_date") Then
                        oj("stop_date") = dteLoop_stop_date.ToString("yyyy-MM-dd HH:mm:ss")
                    Else
                        oj.Add("stop_date", dteLoop_stop_date.ToString("yyyy-MM-dd HH:mm:ss"))
                    End If

                    ' One request per month. The function name comes from the enum member's text.
                    Dim dsReturn As DataSet = objws.fensavo_execute_json(StrCompany_id, StrCompany_key, usFensavo.SessionID, FensavoJsonFunctions.Functions.report_oee_per_month.ToString, oj.ToJson)

                    Dim returnData As New FensavoReturnData(dsReturn)

                    ' A month with an invalid result or no tables aborts the whole report, even if
                    ' earlier months succeeded.
                    If returnData.ValidReturnData Then
                        Dim dsReturn_data As DataSet = returnData.GetReturnValue

                        If dsReturn_data IsNot Nothing AndAlso dsReturn_data.Tables.Count > 0 Then
                            ' Copies the month's T, A and K values into month-numbered columns.
                            ' For example, month 3 fills T_3, A_3 and K_3. Those columns must
                            ' exist in the returned table, otherwise the exception falls to the
                            ' generic error at the end.
                            For Each drRow As DataRow In dsReturn_data.Tables(0).Rows
                                drRow("T_" & drRow("month")) = drRow("T")
                                drRow("A_" & drRow("month")) = drRow("A")
                                drRow("K_" & drRow("month")) = drRow("K")
                            Next


                            ' The first result is copied whole and becomes dsDataset. Rows from
                            ' later months are imported into its first table, so all months must
                            ' return a compatible schema.
                            If dsDataset IsNot Nothing Then
                                For Each drRow As DataRow In dsReturn_data.Tables(0).Rows
                                    dsDataset.Tables(0).ImportRow(drRow)
                                Next
                            Else
                                dsDataset = dsReturn_data.Copy
                            End If

                        Else
                            reportMessage = "Failed to download data"
                            Return "Failed to download data"
                        End If
                    Else
                        reportMessage = "Failed to download data"
                        Return "Failed to download data"
                    End If
                Next
            Next

            If ds_is_valid(dsDataset) Then
                reportMessage = tlFensavo.Tl(6283) & " " & tlFensavo.Tl(6264)
                ' Runs once on the merged data, after all months are collected.
                convertFromLocalToDBTime(dsDataset)

                'create new tables: distinct machines, and other tables with all other data
                'create relations between

                Dim dsView As New DataView(dsDataset.Tables(0).Copy)

                Dim strArray(1) As String
                strArray(0) = "machine_id"
                strArray(1) = "machine_description"

                ' Passing True to ToTable keeps one row per distinct machine_id and
                ' machine_description pair; this becomes the parent table.
                Dim dtDistinct_machine As DataTable = dsView.ToTable("distinct_machine", True, strArray)

                ' Both detail tables hold every merged row. One is bound to the OEE section and
                ' one to the MPQ section through separate relations.
                Dim dtOEE_year As DataTable = dsDataset.Tables(0).Copy
                Dim dtMPQ_year As DataTable = dsDataset.Tables(0).Copy

                dtOEE_year.TableName = "OEE_year"
                dtMPQ_year.TableName = "MPQ_year"

                ' Separate DataColumn objects are needed for each table, because a DataColumn can
                ' belong to only one DataTable. The default values carry the user's choices into
                ' every row.
                Dim dcShow_OEE_data As New DataColumn("show_oee_data", Type.GetType("System.Boolean"))
                dcShow_OEE_data.DefaultValue = bolShowOEE

                Dim dcShow_MPQ_data As New DataColumn("show_mpq_data", Type.GetType("System.Boolean"))
                dcShow_MPQ_data.DefaultValue = bolShowMPQ

                Dim dcShow_OEE_data_mpq As New DataColumn("show_oee_data", Type.GetType("System.Boolean"))
                dcShow_OEE_data_mpq.DefaultValue = bolShowOEE

                Dim dcShow_MPQ_data_mpq As New DataColumn("show_mpq_data", Type.GetType("System.Boolean"))
                dcShow_MPQ_data_mpq.DefaultValue = bolShowMPQ

                dtOEE_year.Columns.Add(dcShow_OEE_data)
                dtOEE_year.Columns.Add(dcShow_MPQ_data)
                dtMPQ_year.Columns.Add(dcShow_OEE_data_mpq)
                dtMPQ_year.Columns.Add(dcShow_MPQ_data_mpq)

                ' The original merged table is removed, leaving exactly three tables in this
                ' order: distinct_machine, OEE_year, MPQ_year.
                dsDataset.Tables.Clear()
                dsDataset.Tables.Add(dtDistinct_machine)
                dsDataset.Tables.Add(dtOEE_year)
                dsDataset.Tables.Add(dtMPQ_year)

                ' By default a DataRelation puts a unique constraint on the parent column. If one
                ' machine_id comes back with two different descriptions, the distinct table
                ' repeats that id, this throws, and the report stops with the relation error.
                Try
                    dsDataset.Relations.Add(New DataRelation("oee_year",
                                                             dsDataset.Tables("distinct_machine").Columns("machine_id"),
                                                             dsDataset.Tables("OEE_year").Columns("machine_id")))

                    dsDataset.Relations.Add(New DataRelation("mpq_year",
                                                             dsDataset.Tables("distinct_machine").Columns("machine_id"),
                                                             dsDataset.Tables("MPQ_year").Columns("machine_id")))
                Catch ex As Exception
                    logg("failed to create relations. " & ex.Message)
                    LeaveBreadCrumbs("Errors occurred clsReport_OEE_per_month - failed to create relations.", Bugsnag.BreadcrumbType.Log)
                    bugsnagClient.Notify(ex)

                    Return "Failed creating table relations"
                End Try

                Dim rptReportDoc As New fensavo_report_oee_per_month

                ' A stored layout replaces the default design. If the service result is invalid,
                ' or the layout column is DBNull, the built-in design is kept.
                If intReport_layout <> -1 Then
                    Dim ds As DataSet = objws.fensavo_get_specific_devexpress_report_layout(StrCompany_id, StrCompany_key,
                                                                                             strReport_name, intReport_layout)
                    If ds_is_valid(ds) Then
                        Dim data As Byte() = CType(IIf(IsDBNull(ds.Tables(0).Rows(0)("report_layout")), Nothing, ds.Tables(0).Rows(0)("report_layout")), Byte())
                        If data IsNot Nothing Then
                            Dim ms As New System.IO.MemoryStream(data)
                            ' The stream is rewound so LoadLayout reads from the first byte.
                            ms.Position = 0

                            rptReportDoc.LoadLayout(ms)
                        End If
                    End If
                End If

                ' Label texts are set after LoadLayout, so these values override whatever a loaded
                ' layout contains.
                rptReportDoc.lblCompany.Text = StrCompany_name
                ' Without a custom title, the translated report name becomes the title. With one,
                ' the report name moves to the extra title label.
                If strReport_title = "" Then
                    rptReportDoc.lblTitle.Text = tlFensavo.Tl(6264)
                    rptReportDoc.lblTitle_extra.Text = ""
                Else
                    rptReportDoc.lblTitle.Text = strReport_title
                    rptReportDoc.lblTitle_extra.Text = tlFensavo.Tl(6264)
                End If

                rptReportDoc.lblCreated_date.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")

                ' Uses DateTime.ToString with no format. The stop shown is the value after
                ' clamping to Now.
                rptReportDoc.lblDate.Text = tlFensavo.Tl(41) & ": " & dteStart_date.ToString & " - " & dteStop_date.ToString
                rptReportDoc.lblDepartment.Text = tlFensavo.Tl(2) & ": " & CStr(strDepartment_description_from) & " - " & CStr(strDepartment_description_to)
                rptReportDoc.lblZone.Text = tlFensavo.Tl(331) & ": " & CStr(strZone_description_from) & " - " & CStr(strZone_description_to)
                rptReportDoc.lblCategory.Text = tlFensavo.Tl(332) & ": " & CStr(strCategory_description_from) & " - " & CStr(strCategory_description_to)
                rptReportDoc.lblMachine_list.Text = tlFensavo.Tl(1) & ": " & CStr(strMachine_description_from) & " - " & CStr(strMachine_description_to)

                rptReportDoc.lblShift.Text = tlFensavo.Tl(245) & ": " & CStr(strShift_description_from) & " - " & CStr(strShift_description_to)


                rptReportDoc.lblMachine.Text = tlFensavo.Tl(1)

                rptReportDoc.lblOeePerMonth.Text = tlFensavo.Tl(6264)
                rptReportDoc.lblOeeYear.Text = tlFensavo.Tl(1798)
                rptReportDoc.lblOeeJan.Text = tlFensavo.Tl(6268)
                rptReportDoc.lblOeeFeb.Text = tlFensavo.Tl(6269)
                rptReportDoc.lblOeeMar.Text = tlFensavo.Tl(6270)
                rptReportDoc.lblOeeApr.Text = tlFensavo.Tl(6271)
                rptReportDoc.lblOeeMay.Text = tlFensavo.Tl(6272)
                rptReportDoc.lblOeeJun.Text = tlFensavo.Tl(6273)
                rptReportDoc.lblOeeJul.Text = tlFensavo.Tl(6274)
                rptReportDoc.lblOeeAug.Text = tlFensavo.Tl(6275)
                rptReportDoc.lblOeeSep.Text = tlFensavo.Tl(6276)
                rptReportDoc.lblOeeOct.Text = tlFensavo.Tl(6277)
                rptReportDoc.lblOeeNov.Text = tlFensavo.Tl(6278)
                rptReportDoc.lblOeeDec.Text = tlFensavo.Tl(6279)

                rptReportDoc.lblMpqPerMonth.Text = tlFensavo.Tl(6280)
                rptReportDoc.lblMpqYear.Text = tlFensavo.Tl(1798)
                rptReportDoc.lblMpqJan.Text = tlFensavo.Tl(6268)
                rptReportDoc.lblMpqFeb.Text = tlFensavo.Tl(6269)
                rptReportDoc.lblMpqMar.Text = tlFensavo.Tl(6270)
                rptReportDoc.lblMpqApr.Text = tlFensavo.Tl(6271)
                rptReportDoc.lblMpqMay.Text = tlFensavo.Tl(6272)
                rptReportDoc.lblMpqJun.Text = tlFensavo.Tl(6273)
                rptReportDoc.lblMpqJul.Text = tlFensavo.Tl(6274)
                rptReportDoc.lblMpqAug.Text = tlFensavo.Tl(6275)
                rptReportDoc.lblMpqSep.Text = tlFensavo.Tl(6276)
                rptReportDoc.lblMpqOct.Text = tlFensavo.Tl(6277)
                rptReportDoc.lblMpqNov.Text = tlFensavo.Tl(6278)
                rptReportDoc.lblMpqDec.Text = tlFensavo.Tl(6279)

                rptReportDoc.DataSource = dsDataset

                ' Shares the finished report object with the base class through rptReport.
                rptReport = rptReportDoc

                rptReportDoc.ExportToPdf(msMemory_stream)
                rptReportDoc.ExportOptions.Xls.RawDataMode = True

                ' Rewinds the PDF stream so whoever reads msMemory_stream next starts at the
                ' beginning.
                msMemory_stream.Position = 0

                ' Success is signalled by the literal "ok" together with an empty reportMessage;
                ' every other return string is a message.
                reportMessage = ""
                strReturn = "ok"
            Else
                logg("clsReport_OEE_per_month: Unable to generate report. No return data.")
                ' Reached when ds_is_valid rejects the merged data, including when the date range
                ' covered no months and no calls were made.
                strReturn = tlFensavo.Tl(1662)
            End If
        Catch ex As Exception
            logg("Errors occurred in clsReport_OEE_per_month - generate_report, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred clsReport_OEE_per_month - generate_report.", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)

            strReturn = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)
        Finally
            ' Runs on every path, including the early Returns in the loop and after exceptions, so
            ' the shared service object keeps its previous timeout.
            objws.Timeout = origTimeout
        End Try
        Return strReturn
    End Function

    ''' <summary>
    ''' Places the standard date controls first, then the layout selector on the next row, then the
    ''' OEE and MPQ check boxes side by side in columns 0 and 1. Both boxes start checked. Their
    ''' keys match the tags prepare reads.
    ''' </summary>
    Protected Overrides Sub addReportSelectionControls()
        Dim intRow As Integer = add_selection_standard_controls("date", "standard", True)
        lstSelection_components.Add(New clsDataObjectContainer("ucReport_layout", New Point(0, intRow), clsDataObjectContainer.enmContainerType.ReportLayoutSelector, clsData.enmDataType.None, tlFensavo.Tl(2062)))
        intRow += 1

        Dim ceShow_OEE As New clsDataObjectContainer("ceShowOee", New Point(0, intRow), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(5275) & "%")
        Dim ceShow_MPQ As New clsDataObjectContainer("ceShowMpq", New Point(1, intRow), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(6281))

        ceShow_OEE.checkEditChecked = True
        ceShow_MPQ.checkEditChecked = True

        lstSelection_components.Add(ceShow_OEE)
        lstSelection_components.Add(ceShow_MPQ)
        intRow += 1
    End Sub
End Class
