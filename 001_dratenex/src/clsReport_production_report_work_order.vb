' Builds a report of finished work orders for a chosen range of departments, zones, categories,
' machines, work orders and dates. addReportSelectionControls lays out the selection form as a
' grid of containers, and the name of each container becomes the dictionary key that prepare later
' reads back. prepare turns those keys into the fields of this class and then calls
' generate_report. generate_report sends the fields to the web service, binds the returned dataset
' and translated label texts to a report object, and exports it to PDF. Both methods store their
' outcome in reportMessage and return it, and an empty string means success.
Imports dratenex.modShared

Public Class clsReport_production_report_work_order
    Inherits clsReports

    'Attributes.
    Private strDepartment_from As String
    Private strDepartment_to As String
    Private strDepartment_description_from As String
    Private strDepartment_description_to As String

    ''' <summary>
    ''' Zone range, read like the departments: the codes are filtered on and the descriptions are
    ''' printed.
    ''' </summary>
    Private strZone_from As String
    Private strZone_to As String
    Private strZone_description_from As String
    Private strZone_description_to As String

    ''' <summary>
    ''' Category range, read the same way as departments and zones.
    ''' </summary>
    Private strCategory_from As String
    Private strCategory_to As String
    Private strCategory_description_from As String
    Private strCategory_description_to As String

    ''' <summary>
    ''' Machine codes come only from the _ttv keys, so their descriptions are always read alongside
    ''' them.
    ''' </summary>
    Private strMachine_from As String
    Private strMachine_to As String
    Private strMachine_description_from As String
    Private strMachine_description_to As String

    ''' <summary>
    ''' Shift range is passed to the web service, and the shift descriptions fill the shift header
    ''' label.
    ''' </summary>
    Private intShift_from As Integer
    Private intShift_to As Integer
    Private strShift_description_from As String
    Private strShift_description_to As String

    ''' <summary>
    ''' Work order codes are overwritten only when their key is present in the dictionary, so
    ''' otherwise they keep whatever value they already had.
    ''' </summary>
    Private strWork_order_from As String
    Private strWork_order_from_description As String
    Private strWork_order_to As String
    Private strWork_order_to_description As String

    ''' <summary>
    ''' Start and stop are kept as strings in "yyyy-MM-dd HH:mm:ss" form, because that text is both
    ''' sent to the service and printed in the date label.
    ''' </summary>
    Private strStart_date As String
    Private strStop_date As String
    Private strTitle As String

    ''' <summary>
    ''' Index of a stored layout. The value -1 means no stored layout is loaded and the report keeps
    ''' its designed layout.
    ''' </summary>
    Private intReport_layout As Integer

    ''' <summary>
    ''' Passed to the web service and set to Nothing in the Finally of every generate_report call.
    ''' </summary>
    Private dsMachines As DataSet
    ''' <summary>
    ''' Both flags default to True, matching the check edits that start checked. prepare overwrites
    ''' them from the dictionary before the report is built.
    ''' </summary>
    Private bolShowManningData As Boolean = True
    Private bolShowStopReason As Boolean = True

    ''' <summary>
    ''' All arguments go straight to the base class. Afterwards the settings button is switched on
    ''' for this report.
    ''' </summary>
    Public Sub New(strReport_name As String, strXml_data As String, bolToPdf As Boolean, strFile_path As String, strFile_name As String, bolUse_custom_xml As Boolean, strCustom_xml As String, bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)

        'Show settings-button as yes as default.
        bolShowSettingsButton = True
    End Sub

    'Methods.

    Protected Overrides Sub addReportSelectionControls()
        ' Rows of the selection grid. Column 0 of a Point holds the "from" control and column 1
        ' the "to" control, so each pair shares one row.
        Dim index_row_counter As Integer = 0

        Dim cdocReport_title_data As clsDataObjectContainer
        cdocReport_title_data = New clsDataObjectContainer("txtReport_title",
                                                           New Point(0, index_row_counter),
                                                           clsDataObjectContainer.enmContainerType.TitleAdder,
                                                           clsData.enmDataType.None,
                                                           tlFensavo.Tl(3791))
        ' The title row hides the shift and tools parts and spans both columns.
        cdocReport_title_data.showShift = False
        cdocReport_title_data.showTools = False
        cdocReport_title_data.columnSpan = 2
        lstSelection_components.Add(cdocReport_title_data)
        index_row_counter += 1

        ' Row 1 holds the departments, row 2 the zones, row 3 the categories and row 4 the
        ' machines, with the counter advancing after each pair.
        lstSelection_components.Add(
                New clsDataObjectContainer("cmbDepartment_ttv",
                                           New Point(0, index_row_counter),
                                           clsDataObjectContainer.enmContainerType.ComboBox,
                                           clsData.enmDataType.Department,
                                           tlFensavo.Tl(3794)))

        lstSelection_components.Add(
            New clsDataObjectContainer("cmbDepartment_to_ttv",
                                        New Point(1, index_row_counter),
                                        clsDataObjectContainer.enmContainerType.ComboBox,
                                        clsData.enmDataType.Department,
                                        tlFensavo.Tl(3795)))
        index_row_counter += 1

        lstSelection_components.Add(
                New clsDataObjectContainer("cmbZone_from_ttv",
                                           New Point(0, index_row_counter),
                                           clsDataObjectContainer.enmContainerType.ComboBox,
                                           clsData.enmDataType.Zone,
                                           tlFensavo.Tl(3796)))

        lstSelection_components.Add(
            New clsDataObjectContainer("cmbZone_to_ttv",
                                        New Point(1, index_row_counter),
                                        clsDataObjectContainer.enmContainerType.ComboBox,
                                        clsData.enmDataType.Zone,
                                        tlFensavo.Tl(3797)))
        index_row_counter += 1

        lstSelection_components.Add(
            New clsDataObjectContainer("cmbCategory_from_ttv",
                                        New Point(0, index_row_counter),
                                        clsDataObjectContainer.enmContainerType.ComboBox,
                                        clsData.enmDataType.Category,
                                        tlFensavo.Tl(3799)))

        lstSelection_components.Add(
            New clsDataObjectContainer("cmbCategory_to_ttv",
                                        New Point(1, index_row_counter),
                                        clsDataObjectContainer.enmContainerType.ComboBox,
                                        clsData.enmDataType.Category,
                                        tlFensavo.Tl(3798)))

        index_row_counter += 1

        lstSelection_components.Add(New _
            clsDataObjectContainer("cmbMachine_ttv", _
            New Point(0, index_row_counter), _
            clsDataObjectContainer.enmContainerType.ComboBox, _
            clsData.enmDataType.Machine, _
            tlFensavo.Tl(3800)))

        lstSelection_components.Add(New _
             clsDataObjectContainer("cmbMachine_to_ttv", _
             New Point(1, index_row_counter), _
             clsDataObjectContainer.enmContainerType.ComboBox, _
             clsData.enmDataType.Machine, _
             tlFensavo.Tl(3801)))
        index_row_counter += 1

        ' With the counter at 5, the time interval picker takes row 5, the start and stop pickers
        ' take row 6 and the layout selector takes row 7. The counter itself is not moved until
        ' all four are placed.
        Dim DateAndTime_start As clsDataObjectContainer
        DateAndTime_start = New clsDataObjectContainer("dtpStart_date",
                                                       New Point(0, index_row_counter + 1),
                                                       clsDataObjectContainer.enmContainerType.DateAndTimeEdit, clsData.enmDataType.None,
                                                       tlFensavo.Tl(5915))

        Dim DateAndTime_stop As clsDataObjectContainer
        DateAndTime_stop = New clsDataObjectContainer("dtpStop_date",
                                                      New Point(1, index_row_counter + 1),
                                                      clsDataObjectContainer.enmContainerType.DateAndTimeEdit, clsData.enmDataType.None,
                                                      tlFensavo.Tl(5916))

        Dim Time_interval_picker As clsDataObjectContainer
        Time_interval_picker = New clsDataObjectContainer("tipTime_interval_picker",
                                                          New Point(0, index_row_counter),
                                                          clsDataObjectContainer.enmContainerType.TimeIntervalPicker, clsData.enmDataType.None,
                                                          tlFensavo.Tl(1974))

        Dim ReportLayoutSelector As clsDataObjectContainer
        ReportLayoutSelector = New clsDataObjectContainer("ucReport_layout",
                                                          New Point(0, index_row_counter + 2),
                                                          clsDataObjectContainer.enmContainerType.ReportLayoutSelector, clsData.enmDataType.None,
                                                          tlFensavo.Tl(2062))

        ' The list order differs from the row order. Placement comes from each container's Point,
        ' not from its position in the list.
        lstSelection_components.Add(DateAndTime_start)
        lstSelection_components.Add(DateAndTime_stop)
        lstSelection_components.Add(Time_interval_picker)
        lstSelection_components.Add(ReportLayoutSelector)

        ' Steps past the three rows used above, so 5 + 2 + 1 = 8 and the work order pair lands on
        ' row 8.
        index_row_counter += 2
        index_row_counter += 1

        Dim cmbWork_order_ttv_from As clsDataObjectContainer
        cmbWork_order_ttv_from = New clsDataObjectContainer("cmbWork_order_from",
                                                       New Point(0, index_row_counter),
                                                       clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.FinishedWorkOrders,
                                                       tlFensavo.Tl(5426))
        ' The two work order combos are the only selectors here with allowTextEditor enabled.
        cmbWork_order_ttv_from.allowTextEditor = True

        Dim cmbWork_order_ttv_to As clsDataObjectContainer
        cmbWork_order_ttv_to = New clsDataObjectContainer("cmbWork_order_to",
                                                          New Point(1, index_row_counter),
                                                          clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.FinishedWorkOrders,
                                                          tlFensavo.Tl(5427))
        cmbWork_order_ttv_to.allowTextEditor = True

        lstSelection_components.Add(cmbWork_order_ttv_from)
        lstSelection_components.Add(cmbWork_order_ttv_to)

        index_row_counter += 1

        Dim ceShowManningData As clsDataObjectContainer
        ' The check edits go on row 9. Their names match the keys that prepare converts with
        ' CBool.
        ceShowManningData = New clsDataObjectContainer("ceShowManningData",
                                                       New Point(0, index_row_counter),
                                                       clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None,
                                                       tlFensavo.Tl(5917))
        ' Starting checked matches the True defaults of bolShowManningData and bolShowStopReason.
        ceShowManningData.checkEditChecked = True

        Dim ceShowStopReason As clsDataObjectContainer
        ceShowStopReason = New clsDataObjectContainer("ceShowStopReason",
                                                      New Point(1, index_row_counter),
                                                      clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None,
                                                      tlFensavo.Tl(5276))
        ceShowStopReason.checkEditChecked = True

        lstSelection_components.Add(ceShowManningData)
        lstSelection_components.Add(ceShowStopReason)

        index_row_counter += 1

    End Sub

    ''' <summary>
    ''' Reads every selection from the dictionary and then generates the report. Any exception from
    ''' reading, converting or generating that escapes to the outer Try is logged, reported to
    ''' Bugsnag and turned into message 5166, so prepare never throws to its caller.
    ''' </summary>
    Public Overrides Function prepare() As String

        ' The base prepare runs before any read of dictXml or get_tag_from_dictionary in this
        ' method.
        MyBase.prepare()

        Dim strMessage As String = ""

        'Set report parameters.
        Try
            ' A selection can arrive in two forms. A plain key is passed through
            ' get_value_in_string and leaves the description untouched. Otherwise the _ttv key and
            ' its _ttv_description are read, with "" as the default when either is missing.
            If dictXml.ContainsKey("cmbDepartment") Then
                strDepartment_from = get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
            Else
                strDepartment_from = get_tag_from_dictionary("cmbDepartment_ttv", "")
                strDepartment_description_from = get_tag_from_dictionary("cmbDepartment_ttv_description", "")
            End If

            If dictXml.ContainsKey("cmbDepartment_to") Then
                strDepartment_to = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
            Else
                strDepartment_to = get_tag_from_dictionary("cmbDepartment_to_ttv", "")
                strDepartment_description_to = get_tag_from_dictionary("cmbDepartment_to_ttv_description", "")
            End If

            If dictXml.ContainsKey("cmbCategory_from") Then
                strCategory_from = get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
            Else
                strCategory_from = get_tag_from_dictionary("cmbCategory_from_ttv", "")
                strCategory_description_from = get_tag_from_dictionary("cmbCategory_from_ttv_description", "")
            End If

            If dictXml.ContainsKey("cmbCategory_to") Then
                strCategory_to = get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
            Else
                strCategory_to = get_tag_from_dictionary("cmbCategory_to_ttv", "")
                strCategory_description_to = get_tag_from_dictionary("cmbCategory_to_ttv_description", "")
            End If

            If dictXml.ContainsKey("cmbZone_from") Then
                strZone_from = get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
            Else
                strZone_from = get_tag_from_dictionary("cmbZone_from_ttv", "")
                strZone_description_from = get_tag_from_dictionary("cmbZone_from_ttv_description", "")
            End If

            If dictXml.ContainsKey("cmbZone_to") Then
                strZone_to = get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
            Else
                strZone_to = get_tag_from_dictionary("cmbZone_to_ttv", "")
                strZone_description_to = get_tag_from_dictionary("cmbZone_to_ttv_description", "")
            End If

            ' Machines have only the _ttv form, so a missing key gives an empty code and an empty
            ' description.
            strMachine_from = get_tag_from_dictionary("cmbMachine_ttv", "")
            strMachine_description_from = get_tag_from_dictionary("cmbMachine_ttv_description", "")
            strMachine_to = get_tag_from_dictionary("cmbMachine_to_ttv", "")
            strMachine_description_to = get_tag_from_dictionary("cmbMachine_to_ttv_description", "")

            ' An empty title makes generate_report use the default title text instead.
            strTitle = get_tag_from_dictionary("txtReport_title", "")

            'Dates, time and shifts.
            Try
                ' The first 10 characters of the date tag are joined with the separate time tag
                ' and then written back as "yyyy-MM-dd HH:mm:ss". If either value fails to parse,
                ' the error is passed on and the outer handler ends prepare with message 5166.
                Dim DateTime_temp_start As DateTime = CDate(Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " " & get_tag_from_dictionary("dtpStart_date_time", ""))
                Dim DateTime_temp_stop As DateTime = CDate(Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " " & get_tag_from_dictionary("dtpStop_date_time", ""))
                strStart_date = DateTime_temp_start.ToString("yyyy-MM-dd HH:mm:ss")
                strStop_date = DateTime_temp_stop.ToString("yyyy-MM-dd HH:mm:ss")
            Catch ex As Exception
                Throw
            End Try
            Try
                ' CInt of a missing (empty) or non-numeric tag throws, and the catch maps that to
                ' -1, so no stored layout is loaded.
                intReport_layout = CInt(get_tag_from_dictionary("ucReport_layout", ""))
            Catch ex As Exception
                intReport_layout = -1
            End Try

            Try
                ' The catch around the work order reads is empty, so a failure there leaves the
                ' old values in place and generation still continues.
                If dictXml.ContainsKey("cmbWork_order_from") Then
                    strWork_order_from = get_tag_from_dictionary("cmbWork_order_from", "")
                End If
                If dictXml.ContainsKey("cmbWork_order_to") Then
                    strWork_order_to = get_tag_from_dictionary("cmbWork_order_to", "")
                End If
            Catch ex As Exception

            End Try

            ' CBool of an empty string throws, so a missing check edit tag escapes to the outer
            ' handler. The report is then not generated and the message becomes 5166.
            bolShowManningData = CBool(get_tag_from_dictionary("ceShowManningData", ""))
            bolShowStopReason = CBool(get_tag_from_dictionary("ceShowStopReason", ""))

            'Generate report.
            strMessage = generate_report()

        Catch ex As Exception

            ' On any failure the translated text 5166 replaces a message that generate_report
            ' might already have set.
            strMessage = tlFensavo.Tl(5166)

            logg("Exception in clsReport_production_report_details - prepare, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_details - prepare", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        ' The same text goes to reportMessage and to the return value, overwriting what
        ' generate_report put in reportMessage.
        reportMessage = strMessage
        prepare = strMessage

    End Function

    ''' <summary>
    ''' Fetches the data with a longer timeout, builds and exports the report, and returns "" on
    ''' success. It returns a no-data text when the dataset is not valid, and 5166 on an exception.
    ''' The Finally always restores the timeout and clears the datasets.
    ''' </summary>
    Private Function generate_report() As String

        Dim strReturnMessage As String = ""
        Dim intOld_ws_timeout As Integer

        Try

            'Change the timeout time for the webservice.
            intOld_ws_timeout = objws.Timeout
            objws.Timeout = 600000


            'Get data from the database.
            reportMessage = tlFensavo.Tl(1817)

            'getdata
            Dim dtTemp_start As Date = Now

            ' Arguments are positional and must follow the order of the service method. The dates
            ' go as the formatted strings built in prepare.
            dsDataset = objws.fensavo_get_production_report_work_order_finished_work_orders(StrCompany_id,
                                                                                             StrCompany_key,
                                                                                             strDepartment_from,
                                                                                             strDepartment_to,
                                                                                             strCategory_from,
                                                                                             strCategory_to,
                                                                                             strZone_from,
                                                                                             strZone_to,
                                                                                             intShift_from,
                                                                                             intShift_to,
                                                                                             strStart_date,
                                                                                             strStop_date,
                                                                                             dsMachines,
                                                                                             strWork_order_from,
                                                                                             strWork_order_to,
                                                                                             strMachine_from,
                                                                                             strMachine_to,
                                                                                             bolShowStopReason)

            Dim dtTemp_stop As Date = Now
            ' Elapsed time of the data call is logged in minutes. The timing code is wrapped on
            ' its own so a logging failure cannot abort the report.
            Try
                Dim loadTimeSpan As TimeSpan = dtTemp_stop - dtTemp_start
                logg("Generating report production report detailed. Time to load fensavo_report_production_report_detailed = " & loadTimeSpan.TotalMinutes.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Catch ex As Exception
            End Try

            'Set report layout.
            If ds_is_valid(dsDataset) Then
                ' Times in the dataset go through convertFromLocalToDBTime before the dataset is
                ' bound to the report.
                convertFromLocalToDBTime(dsDataset)

                reportMessage = tlFensavo.Tl(5288)

                Dim rptFensavo_report As New fensavo_report_production_report_work_order

                rptFensavo_report.DataSource = dsDataset

                rptFensavo_report.lblCompany.Text = StrCompany_name

                ' The two show flags go to the report object, which receives them here as fields.
                rptFensavo_report.bolShowManningData = bolShowManningData
                rptFensavo_report.bolShowStopReason = bolShowStopReason

                'Load layout.
                If intReport_layout <> -1 Then
                    Dim dsLayout As DataSet
                    dsLayout = objws.fensavo_get_specific_devexpress_report_layout(StrCompany_id, StrCompany_key, strReport_name, intReport_layout)
                    If ds_is_valid(dsLayout) Then
                        ' A DBNull layout column becomes Nothing, so the check below skips loading
                        ' and the designed layout stays in use.
                        Dim bytes As Byte() = IIf(IsDBNull(dsLayout.Tables(0).Rows(0)("report_layout")), Nothing, dsLayout.Tables(0).Rows(0)("report_layout"))
                        If bytes IsNot Nothing Then
                            Dim ms As New System.IO.MemoryStream(bytes)
                            ' The stream is rewound to the start before LoadLayout reads the
                            ' layout bytes from it.
                            ms.Position = 0
                            rptFensavo_report.LoadLayout(ms)
                        End If
                    End If

                End If

                ' A custom title goes in the main label with the default title 5885 beneath it.
                ' Without one, the default title takes the main label and the extra label is
                ' blank.
                If strTitle <> "" Then
                    rptFensavo_report.lblTitle.Text = strTitle
                    rptFensavo_report.lblTitle_extra.Text = tlFensavo.Tl(5885)
                Else
                    rptFensavo_report.lblTitle.Text = tlFensavo.Tl(5885)
                    rptFensavo_report.lblTitle_extra.Text = ""
                End If
                ' Prints both bounds as the "yyyy-MM-dd HH:mm:ss" strings built in prepare, joined
                ' by " - ".
                rptFensavo_report.lblDate.Text = tlFensavo.Tl(41) & ": " & strStart_date.ToString & " - " & strStop_date.ToString

                ' A description left as Nothing prints as empty, because the & operator treats
                ' Nothing as an empty string.
                rptFensavo_report.lblDepartment.Text = tlFensavo.Tl(2) & ": " & strDepartment_description_from & " - " & strDepartment_description_to
                rptFensavo_report.lblZone.Text = tlFensavo.Tl(331) & ": " & strZone_description_from & " - " & strZone_description_to
                rptFensavo_report.lblCategory.Text = tlFensavo.Tl(332) & ": " & strCategory_description_from & " - " & strCategory_description_to

                rptFensavo_report.lblShift.Text = tlFensavo.Tl(245) & ": " & strShift_description_from & " - " & strShift_description_to
                rptFensavo_report.lblMachine_list.Text = tlFensavo.Tl(1) & ": " & strMachine_description_from & " - " & strMachine_description_to
                ' Unlike the other ranges, the work order line prints the codes themselves,
                ' because no description is kept for them.
                rptFensavo_report.lblWork_order_selection.Text = tlFensavo.Tl(2832) & ": " & strWork_order_from & " - " & strWork_order_to


                rptFensavo_report.lblWorkOrderOverview.Text = tlFensavo.Tl(5901)

                rptFensavo_report.lblWork_order.Text = tlFensavo.Tl(2832) & ":"
                rptFensavo_report.lblCard_no.Text = tlFensavo.Tl(1767)
                rptFensavo_report.lblOp_no.Text = tlFensavo.Tl(4897)
                rptFensavo_report.lblMachine_id.Text = tlFensavo.Tl(1)
                rptFensavo_report.lblPart_no.Text = tlFensavo.Tl(1594)
                rptFensavo_report.lblPart_description.Text = tlFensavo.Tl(2510)

                rptFensavo_report.lblTool.Text = tlFensavo.Tl(704)
                rptFensavo_report.lblStart_date.Text = tlFensavo.Tl(50)
                rptFensavo_report.lblStop_date.Text = tlFensavo.Tl(52)

                rptFensavo_report.lblOverview_planned_quantity.Text = tlFensavo.Tl(2697)
                rptFensavo_report.lblOverview_produced_per_hour.Text = tlFensavo.Tl(1058)

                rptFensavo_report.lblOverview_planned_runtime.Text = tlFensavo.Tl(5913)
                rptFensavo_report.lblRun_time.Text = tlFensavo.Tl(951)
                rptFensavo_report.lblTotal_stop_time.Text = tlFensavo.Tl(3953)
                ' Each time label shares the same translated suffix 2644 in parentheses, applied
                ' the same way to the manning time labels below.
                rptFensavo_report.lblSetup_time.Text = tlFensavo.Tl(661) & " (" & tlFensavo.Tl(2644) & ")"
                rptFensavo_report.lblStop_time.Text = tlFensavo.Tl(217) & " (" & tlFensavo.Tl(2644) & ")"
                rptFensavo_report.lblTotal_time.Text = tlFensavo.Tl(400) & " (" & tlFensavo.Tl(2644) & ")"

                ' Manning labels are always filled in. Whether that section shows is left to the
                ' bolShowManningData flag set on the report.
                rptFensavo_report.lblMan_data.Text = tlFensavo.Tl(5907)
                rptFensavo_report.lblRun_time_man.Text = tlFensavo.Tl(5908)
                rptFensavo_report.lblTotal_stop_time_man.Text = tlFensavo.Tl(5909)
                rptFensavo_report.lblSetup_time_man.Text = tlFensavo.Tl(5910) & " (" & tlFensavo.Tl(2644) & ")"
                rptFensavo_report.lblStop_time_man.Text = tlFensavo.Tl(5911) & " (" & tlFensavo.Tl(2644) & ")"
                rptFensavo_report.lblTotal_time_man.Text = tlFensavo.Tl(5912) & " (" & tlFensavo.Tl(2644) & ")"
                rptFensavo_report.lblPlanned_run_time_man.Text = tlFensavo.Tl(5913)
                ' Manning efficiency carries a literal "(%)" suffix instead of a translated one.
                rptFensavo_report.lblManning_efficiency.Text = tlFensavo.Tl(6008) & " (%)"
                rptFensavo_report.lblPlanned_setup_time_man.Text = tlFensavo.Tl(5914)
                rptFensavo_report.lblPlanned_man_factor_run.Text = tlFensavo.Tl(5905)
                rptFensavo_report.lblPlanned_man_factor_setup.Text = tlFensavo.Tl(5906)


                rptFensavo_report.lblProducedQuantityHeader.Text = tlFensavo.Tl(1282)
                rptFensavo_report.lblProduced_quantity.Text = tlFensavo.Tl(1282)
                rptFensavo_report.lblGood_quantity.Text = tlFensavo.Tl(2715)
                rptFensavo_report.lblScrap_quantity.Text = tlFensavo.Tl(1287)
                rptFensavo_report.lblPlanned_quantity.Text = tlFensavo.Tl(2697)
                rptFensavo_report.lblProduced_per_hour.Text = tlFensavo.Tl(1058)
                rptFensavo_report.lblProductionDataHeader.Text = tlFensavo.Tl(5297)
                rptFensavo_report.lblReal_speed.Text = tlFensavo.Tl(5251) & " (" & tlFensavo.Tl(5309) & ")"

                rptFensavo_report.lblTarget_speed.Text = tlFensavo.Tl(5252)
                ' Availability, productivity, quality and OEE all append the same translated
                ' suffix 5308 after a space.
                rptFensavo_report.lblAvailability.Text = tlFensavo.Tl(1549) & " " & tlFensavo.Tl(5308)
                rptFensavo_report.lblProductivity.Text = tlFensavo.Tl(6009) & " " & tlFensavo.Tl(5308)
                rptFensavo_report.lblQuality.Text = tlFensavo.Tl(26) & " " & tlFensavo.Tl(5308)
                rptFensavo_report.lblOee.Text = tlFensavo.Tl(599) & " " & tlFensavo.Tl(5308)

                ' Both stop reason tables use the same column texts and differ only in their
                ' header, 614 versus 5298.
                rptFensavo_report.lblStopReasonHeader.Text = tlFensavo.Tl(614)
                rptFensavo_report.lblStop_reason.Text = tlFensavo.Tl(2322)
                rptFensavo_report.lblStop_group.Text = tlFensavo.Tl(1568)
                rptFensavo_report.lblStop_time_min.Text = tlFensavo.Tl(2005)
                rptFensavo_report.lblStop_percent_of_stops.Text = tlFensavo.Tl(5255)

                rptFensavo_report.lblStopReasonNoProductionHeader.Text = tlFensavo.Tl(5298)
                rptFensavo_report.lblStop_reason_no_prod.Text = tlFensavo.Tl(2322)
                rptFensavo_report.lblStop_group_no_prod.Text = tlFensavo.Tl(1568)
                rptFensavo_report.lblStop_time_min_no_prod.Text = tlFensavo.Tl(2005)
                rptFensavo_report.lblStop_percent_of_stops_no_prod.Text = tlFensavo.Tl(5255)

                ' The PDF is written into msMemory_stream, which this class does not declare.
                rptFensavo_report.ExportToPdf(msMemory_stream)

                ' rptReport keeps the built report after this method returns, even though
                ' dsDataset is cleared in the Finally.
                rptReport = rptFensavo_report

                reportMessage = ""
                strReturnMessage = ""
            Else
                ' The no-data message is fixed English text, not a translated one, and it is both
                ' shown and returned.
                reportMessage = "Failed to generate the report, the selection returned no data."
                strReturnMessage = "Failed to generate the report, the selection returned no data."
            End If

        Catch ex As Exception

            ' An exception while fetching or building the report sets both the shown and the
            ' returned message to 5166.
            strReturnMessage = tlFensavo.Tl(5166)
            reportMessage = tlFensavo.Tl(5166)

            logg("Exception in clsReport_production_report_details - generate_report, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_details - generate_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        Finally
            ' Runs on success and on failure. Clearing dsMachines and dsDataset means a later call
            ' never sees this run's data, and the report object keeps only the DataSource
            ' reference it was given.
            objws.Timeout = intOld_ws_timeout
            dsMachines = Nothing
            dsDataset = Nothing
        End Try

        ' prepare passes this value on unchanged unless its own handler catches an exception.
        generate_report = strReturnMessage

    End Function


End Class
