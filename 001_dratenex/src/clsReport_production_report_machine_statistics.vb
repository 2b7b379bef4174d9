' Builds a machine statistics production report as a PDF in msMemory_stream.
' addReportSelectionControls places a layout selector, a variant check box and a from/to
' availability-level pair below the standard date and time controls. load_report turns the
' selected tags into department, category, zone, machine and shift ranges and a combined from/to
' date-time. generate_report then fetches the machine list and the statistics dataset through
' objws, fills the header labels, optionally swaps in a stored layout and exports the report. The
' fields are written by load_report and read by generate_report, so load_report must run first;
' failures are logged, sent to Bugsnag and end in a failure string instead of "OK".
Imports DevExpress.XtraPrinting

Public Class clsReport_production_report_machine_statistics
    Inherits clsReports


    ''' <summary>
    ''' Selection state shared by the two steps: load_report fills it from the selection XML and
    ''' generate_report passes it to the web service and prints the ranges in the header;
    ''' intReport_layout of -1 means no stored layout.
    ''' </summary>
    Private intFrom_availability_level As Integer, intTo_availability_level As Integer, strGrouping_term As String, strStart_time As String, strStop_time As String, strFrom_date As String, strStop_date As String, _
        strFrom_dep As String, strTo_dep As String, strFrom_zone As String, strTo_zone As String, strFrom_cat As String, strTo_cat As String, strFrom_machine As String, strTo_machine As String, strFrom_date_time As String, _
        strTo_date_time As String, show_stop_reason As Boolean, from_shift As String, to_shift As String, intReport_layout As Integer

    ''' <summary>
    ''' All arguments go to clsReports unchanged; only bolShowSettingsButton is set here.
    ''' </summary>
    Public Sub New(ByVal strReport_name As String, ByVal strXml_data As String, ByVal bolToPdf As Boolean, ByVal strFile_path As String, ByVal strFile_name As String, ByVal bolUse_custom_xml As Boolean, ByVal strCustom_xml As String, ByVal bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)
        bolShowSettingsButton = True
    End Sub

#Region "Preparations"


    Protected Overrides Sub addReportSelectionControls()

        ' The standard date and time controls come first, and the returned intYpos is the next
        ' free row; each group below advances it by one so the controls stack without overlapping.
        Dim intYpos As Integer = add_selection_standard_controls("date_and_time", "standard", True, False, False)

        ' The value chosen here is read back in load_report as ucReport_layout and used as the id
        ' of a stored layout.
        lstSelection_components.Add(New clsDataObjectContainer("ucReport_layout", New Point(0, intYpos), clsDataObjectContainer.enmContainerType.ReportLayoutSelector, clsData.enmDataType.None, tlFensavo.Tl(2062)))
        intYpos += 1

        ' The check box value ends up in show_stop_reason, which is sent to the statistics call
        ' and decides whether the stop reason label and Detail band are visible.
        Dim cbxObj_variant As New clsDataObjectContainer("cbxVariant", New Point(0, intYpos), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(3598))
        lstSelection_components.Add(cbxObj_variant)
        intYpos += 1

        ' The From and To levels share one row in columns 0 and 1; AddNone with NoneValue 0 lets
        ' the user leave a bound unselected.
        Dim cmbObjFrom_availability_level As New clsDataObjectContainer("cmbFrom_availability_level", New Point(0, intYpos), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.AvailabilityLevel, tlFensavo.Tl(3929))
        cmbObjFrom_availability_level.AddNone = True
        cmbObjFrom_availability_level.NoneValue = 0
        lstSelection_components.Add(cmbObjFrom_availability_level)

        Dim cmbObjTo_availability_level As New clsDataObjectContainer("cmbTo_availability_level", New Point(1, intYpos), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.AvailabilityLevel, tlFensavo.Tl(3930))
        cmbObjTo_availability_level.AddNone = True
        cmbObjTo_availability_level.NoneValue = 0
        lstSelection_components.Add(cmbObjTo_availability_level)
    End Sub

    Public Overrides Function prepare() As String

        MyBase.prepare()

        ' The result is whatever generate_report returns: "OK" after a PDF export, otherwise a
        ' failure text.
        Return load_report()
    End Function

    Private Function load_report() As String

        MyBase.prepare()
        ' Defaults for missing tags are the start and end of the day for the times and today's
        ' date, as yyyy-MM-dd, for both dates.
        strStart_time = get_tag_from_dictionary("dtpStart_date_time", "00:00:00")
        strStop_time = get_tag_from_dictionary("dtpStop_date_time", "23:59:59")

        strFrom_date = get_tag_from_dictionary("dtpStart_date", Now.ToString("yyyy-MM-dd"))
        strStop_date = get_tag_from_dictionary("dtpStop_date", Now.ToString("yyyy-MM-dd"))

        ' Each range bound prefers the plain combo tag, converted by get_value_in_string, and
        ' otherwise takes the _ttv variant of the tag as is; category, zone, machine and shift
        ' below follow the same pattern.
        If dictXml.ContainsKey("cmbDepartment") = True Then
            strFrom_dep = get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
        Else
            strFrom_dep = get_tag_from_dictionary("cmbDepartment_ttv", "")
        End If

        If dictXml.ContainsKey("cmbDepartment_to") = True Then
            strTo_dep = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
        Else
            strTo_dep = get_tag_from_dictionary("cmbDepartment_to_ttv", "")
        End If

        If dictXml.ContainsKey("cmbCategory_from") = True Then
            strFrom_cat = get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
        Else
            strFrom_cat = get_tag_from_dictionary("cmbCategory_from_ttv", "")
        End If


        If dictXml.ContainsKey("cmbCategory_to") = True Then
            strTo_cat = get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
        Else
            strTo_cat = get_tag_from_dictionary("cmbCategory_to_ttv", "")
        End If


        If dictXml.ContainsKey("cmbZone_from") = True Then
            strFrom_zone = get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
        Else
            strFrom_zone = get_tag_from_dictionary("cmbZone_from_ttv", "")
        End If


        If dictXml.ContainsKey("cmbZone_to") = True Then
            strTo_zone = get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
        Else
            strTo_zone = get_tag_from_dictionary("cmbZone_to_ttv", "")
        End If


        If dictXml.ContainsKey("cmbMachine") = True Then
            strFrom_machine = get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
        Else
            strFrom_machine = get_tag_from_dictionary("cmbMachine_ttv", "")
        End If

        If dictXml.ContainsKey("cmbMachine_to") = True Then
            strTo_machine = get_value_in_string(get_tag_from_dictionary("cmbMachine_to", ""))
        Else
            strTo_machine = get_tag_from_dictionary("cmbMachine_to_ttv", "")
        End If

        If dictXml.ContainsKey("cmbShift_from") = True Then
            from_shift = get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
        Else
            from_shift = get_tag_from_dictionary("cmbShift_from_ttv", "")
        End If

        If dictXml.ContainsKey("cmbShift_to") = True Then
            to_shift = get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
        Else
            to_shift = get_tag_from_dictionary("cmbShift_to_ttv", "")
        End If


        ' CBool needs Boolean text such as True or False; the empty default fails to convert, and
        ' with no Try here the exception propagates out of prepare.
        show_stop_reason = CBool(get_tag_from_dictionary("cbxVariant", ""))

        ' Joins the first ten characters of the date with the last eight of the time, so a date
        ' starting with yyyy-MM-dd and a start time ending in 06:30:00 give "yyyy-MM-dd 06:30:00".
        ' A date shorter than 10 or a time shorter than 8 characters makes Substring throw.
        strFrom_date_time = strFrom_date.Substring(0, 10) & " " & strStart_time.Substring(strStart_time.Length - 8)
        strTo_date_time = strStop_date.Substring(0, 10) & " " & strStop_time.Substring(strStop_time.Length - 8)

        ' A missing or non-numeric value makes CInt throw, and the catches fall back to 0 for the
        ' lower level, 6 for the upper level and -1 for the layout, which generate_report treats
        ' as keeping the built-in design.
        Try
            intFrom_availability_level = CInt(get_tag_from_dictionary("cmbFrom_availability_level", ""))

        Catch ex As Exception
            intFrom_availability_level = 0
        End Try

        Try
            intTo_availability_level = CInt(get_tag_from_dictionary("cmbTo_availability_level", ""))

        Catch ex As Exception
            intTo_availability_level = 6
        End Try

        Try
            intReport_layout = CInt(get_tag_from_dictionary("ucReport_layout", ""))

        Catch ex As Exception
            intReport_layout = -1
        End Try
        Try
            strGrouping_term = get_tag_from_dictionary("cmbGrouping_term", "")

        Catch ex As Exception
            strGrouping_term = "machine"
        End Try
        ' ReplaceTitlePlaceholders is called only after strReport_title is set, so it sees the
        ' user's title before generate_report prints it.
        strReport_title = get_tag_from_dictionary("txtReport_title", "")
        ReplaceTitlePlaceholders()

        Return generate_report()
    End Function

    Private Function generate_report() As String
        ' The service timeout is raised to 360000 for the data calls and restored from timeout_old
        ' in Finally, both on success and after an exception.
        Dim timeout_old As Integer
        Try
            timeout_old = objws.Timeout
            objws.Timeout = 60000 * 6
            Dim oee_from_date As String = ""
            Dim oee_to_date As String = ""
            Dim is_adam As Boolean = False
            Dim ds_machines As DataSet
            Dim report_status As Integer = 0

            ' For this company id the parent machines are fetched and is_adam is set, and that
            ' flag is also passed to the statistics call; every other company uses
            ' fensavo_get_machines_16_1_13 with the same range filters.
            If StrCompany_id = "5075" Then
                is_adam = True
                ds_machines = objws.fensavo_get_parent_machines(StrCompany_id, StrCompany_key, strFrom_dep, strTo_dep, strFrom_cat, strTo_cat,
                                                                strFrom_zone, strTo_zone, strFrom_machine, strTo_machine)
            Else

                ds_machines = objws.fensavo_get_machines_16_1_13(StrCompany_id, StrCompany_key, strFrom_dep, strTo_dep, strFrom_cat, strTo_cat,
                strFrom_zone, strTo_zone, strFrom_machine, strTo_machine, True)

            End If

            ' Only a valid machine dataset leads to a report; otherwise execution falls through to
            ' the failure return without exporting.
            If ds_is_valid(ds_machines) Then

                Dim z As New fensavo_report_production_report_machine_statistics2


                ' A stored layout replaces the built-in design only when a layout id was chosen
                ' and row 0's report_layout is not DBNull; the bytes are wrapped in a MemoryStream
                ' that is rewound to 0 before LoadLayout reads it.
                If intReport_layout <> -1 Then
                    Dim ds_layout As DataSet = objws.fensavo_get_specific_devexpress_report_layout(StrCompany_id, StrCompany_key, strReport_name, intReport_layout)
                    If ds_is_valid(ds_layout) Then

                        Dim bytes() As Byte = CType(IIf(IsDBNull(ds_layout.Tables(0).Rows(0)("report_layout")), Nothing, ds_layout.Tables(0).Rows(0)("report_layout")), Byte())
                        If bytes IsNot Nothing Then
                            Dim xtraStream As New IO.MemoryStream(bytes)
                            xtraStream.Position = 0
                            z.LoadLayout(xtraStream)
                        End If
                    End If
                End If

                report_status = 1

                ' Header labels echo the selection as label text, a colon, the from value, a dash
                ' and the to value.
                z.lblDate.Text = tlFensavo.Tl(41) & ": " & strFrom_date_time & " - " & strTo_date_time
                z.lblMachine.Text = tlFensavo.Tl(1) & ": " & strFrom_machine & " - " & strTo_machine

                ' With no user title, the text keyed 2771 becomes the main title; a user title
                ' takes the main label and that text moves to lblTitle_extra.
                If strReport_title = "" Then
                    z.lblTitle.Text = tlFensavo.Tl(2771)
                    z.lblTitle_extra.Text = ""
                Else
                    z.lblTitle.Text = strReport_title
                    z.lblTitle_extra.Text = tlFensavo.Tl(2771)

                End If

                z.lblCategory.Text = tlFensavo.Tl(332) & ": " & strFrom_cat & " - " & strTo_cat
                z.lblCompany.Text = StrCompany_name
                z.lblCreated_date.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")
                z.lblDepartment.Text = tlFensavo.Tl(2) & ": " & strFrom_dep & " - " & strTo_dep
                z.lblZone.Text = tlFensavo.Tl(331) & ": " & strFrom_zone & " - " & strTo_zone

                z.lblShift.Text = tlFensavo.Tl(197) & ": " & from_shift & " - " & to_shift


                ' The machine dataset and every selection go to the service in a single call, with
                ' oee_from_date and oee_to_date sent as empty strings; the result is kept in the
                ' inherited dsDataset.
                dsDataset = objws.fensavo_get_mtbf_production_report_all_machines_16_1_105(StrCompany_id, StrCompany_key, ds_machines, strFrom_date_time, strTo_date_time, from_shift, to_shift, oee_from_date, oee_to_date, show_stop_reason, is_adam, intFrom_availability_level, intTo_availability_level)

                If ds_is_valid(dsDataset) Then


                    ' report_status was set to 1 above, so this branch sets the column and label
                    ' texts; all six HH_mm labels get the same text, and lblStop_reason and Detail
                    ' follow show_stop_reason.
                    If report_status = 1 Then
                        z.XrTableCell1.Text = tlFensavo.Tl(1738)
                        z.cellDescription.Text = tlFensavo.Tl(19)

                        z.lblMTBS.Text = tlFensavo.Tl(4661)
                        z.lblMST.Text = tlFensavo.Tl(4662)
                        z.lblMTBF.Text = tlFensavo.Tl(1871)
                        z.lblMDT.Text = tlFensavo.Tl(1870)
                        z.XrTableCell4.Text = tlFensavo.Tl(217)

                        z.lblStop_quantity.Text = tlFensavo.Tl(92)
                        z.lblStop_qty2.Text = tlFensavo.Tl(2525)
                        z.lblMtbf_stops.Text = tlFensavo.Tl(1871) & "-" & tlFensavo.Tl(92)
                        z.lblMtbf_stop_qty.Text = tlFensavo.Tl(2525)
                        z.lblMdt_stops.Text = tlFensavo.Tl(1870) & "-" & tlFensavo.Tl(92)
                        z.lblMdt_stop_qty.Text = tlFensavo.Tl(2525)

                        z.lblRuntime.Text = tlFensavo.Tl(659)
                        z.lblT.Text = tlFensavo.Tl(755)
                        z.lblStop_reason.Visible = show_stop_reason
                        z.lblStop_reason.Text = tlFensavo.Tl(168)

                        z.lblHH_mm1.Text = tlFensavo.Tl(3599)
                        z.lblHH_mm2.Text = tlFensavo.Tl(3599)
                        z.lblHH_mm3.Text = tlFensavo.Tl(3599)
                        z.lblHH_mm4.Text = tlFensavo.Tl(3599)
                        z.lblHH_mm5.Text = tlFensavo.Tl(3599)
                        z.lblHH_mm6.Text = tlFensavo.Tl(3599)

                        z.ghStop_reason.Visible = True
                        z.Detail.Visible = show_stop_reason

                    Else

                        z.PageHeader.Visible = False
                        z.ghHeaders.Visible = False
                        z.ghStop_reason.Visible = False
                        z.ghLine.Visible = False
                        z.Detail.Visible = show_stop_reason
                    End If

                    If ds_is_valid(dsDataset) Then
                        ' convertFromLocalToDBTime runs on dsDataset before it is bound as the
                        ' report's data source.
                        convertFromLocalToDBTime(dsDataset)
                        z.DataSource = dsDataset
                    Else
                        z.Visible = False
                    End If

                    report_status += 1
                End If


                ' Export also runs when the statistics dataset was not valid, giving a report with
                ' header labels but no bound data; the stream is rewound to 0 so the caller reads
                ' the PDF from its start.
                rptReport = z
                rptReport.ExportToPdf(msMemory_stream)
                msMemory_stream.Position = 0
                Return "OK"
            End If

        Catch ex As Exception
            ' The error is logged, left as a breadcrumb and sent to Bugsnag, and control then
            ' reaches the failure return below.
            logg("Exception in clsReport_production_report_machine_statistics - generate_report, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_machine_statistics - generate_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            objws.Timeout = timeout_old
        End Try

        Return "Failed to generate report"
    End Function

#End Region


End Class
