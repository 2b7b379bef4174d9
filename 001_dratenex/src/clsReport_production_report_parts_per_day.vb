''' <summary>
''' Builds a parts-per-day production report as a PDF. addReportSelectionControls adds a grouping
''' combo, a summation check box and a layout selector after the standard date and time controls.
''' prepare copies the chosen values from the tag dictionary into the private fields and then calls
''' generate_report. generate_report sends those fields to the server, loads an optional stored
''' layout, fills the report labels, sets the group levels and exports the result into
''' msMemory_stream. Because generate_report reads only fields that prepare sets, prepare must run
''' first.
''' </summary>
Public Class clsReport_production_report_parts_per_day
    Inherits clsReports

    ''' <summary>
    ''' Bounds of the reporting period. prepare sets them from the date tags and time tags; they are
    ''' sent to the server and printed in the selection line.
    ''' </summary>
    Private dteStart_date As Date
    Private dteStop_date As Date
    ''' <summary>
    ''' Each from/to code pair is sent to the server as a range, while the matching description
    ''' fields only feed the header labels.
    ''' </summary>
    Private strDepartment_from As String
    Private strDepartment_to As String
    Private strDepartment_from_description As String
    Private strDepartment_to_description As String
    Private strMachine_from As String
    Private strMachine_to As String
    Private strMachine_from_description As String
    Private strMachine_to_description As String
    Private strZone_from As String
    Private strZone_to As String
    Private strZone_from_description As String
    Private strZone_to_description As String
    Private strCategory_from As String
    Private strCategory_to As String
    Private strCategory_from_description As String
    Private strCategory_to_description As String
    ''' <summary>
    ''' The shift bounds are kept as integers for the shift_from and shift_to parameters; their
    ''' descriptions appear only in lblShift.
    ''' </summary>
    Private intShift_from As Integer
    Private strShift_from_description As String
    Private intShift_to As Integer
    Private strShift_to_description As String
    Private intProduction_time As Integer
    Private strPart_from As String
    Private strPart_to As String
    ''' <summary>
    ''' intReport_layout is -1 when no stored layout is chosen; intGroupingTerm takes the values 1
    ''' or 2 offered by CreateListOfGroupingTerms.
    ''' </summary>
    Private intReport_layout As Integer
    Private intGroupingTerm As Integer
    Private bolShowSummation As Boolean

    ''' <summary>
    ''' Passes every argument unchanged to clsReports, then turns on the settings button for this
    ''' report.
    ''' </summary>
    Public Sub New(strReport_name As String, strXml_data As String, bolToPdf As Boolean, strFile_path As String, strFile_name As String, bolUse_custom_xml As Boolean, strCustom_xml As String, bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)
        MyBase.bolShowSettingsButton = True
    End Sub

    Protected Overrides Sub addReportSelectionControls()
        Dim intNext_pos_counter As Integer
        ' add_selection_standard_controls returns the next free position. The grouping combo and
        ' summation check box share that second coordinate, and the layout selector goes one step
        ' below.
        intNext_pos_counter = add_selection_standard_controls("date_and_time", "standard", True, False, False)
        ' The component names cmbGroupingTerm, ceShowSummation and ucReport_layout are the same
        ' keys that prepare later reads with get_tag_from_dictionary.
        Dim tmp1 As New clsDataObjectContainer("cmbGroupingTerm", New Point(0, intNext_pos_counter), clsDataObjectContainer.enmContainerType.ComboBox,
                                               clsData.enmDataType.StaticData, tlFensavo.Tl(3194))
        tmp1.listOfData = CreateListOfGroupingTerms()
        tmp1.OutputFormatString = "{t}"
        lstSelection_components.Add(tmp1)
        lstSelection_components.Add(New clsDataObjectContainer("ceShowSummation", New Point(1, intNext_pos_counter), clsDataObjectContainer.enmContainerType.CheckEdit,
                                                               clsData.enmDataType.None, tlFensavo.Tl(3710)))
        intNext_pos_counter += 1

        lstSelection_components.Add(New clsDataObjectContainer("ucReport_layout", New Point(0, intNext_pos_counter), clsDataObjectContainer.enmContainerType.ReportLayoutSelector, clsData.enmDataType.None, tlFensavo.Tl(2062)))
    End Sub

    Protected Overrides Sub PopulatePlaceholders()
        ' The base placeholders are filled first, and then the part range entries are added.
        MyBase.PopulatePlaceholders()

        dictPlaceholders.Add("<%part_from%>", strPart_from)
        dictPlaceholders.Add("<%part_to%>", strPart_to)
    End Sub

    Public Overrides Function prepare() As String
        ' The base prepare runs before any tag is read, and its return value is ignored; only
        ' generate_report decides the result.
        MyBase.prepare()

        ' Left(..., 10) keeps only the first ten characters of the date tag before a fixed
        ' start-of-day or end-of-day time is appended.
        dteStart_date = CDate(Left(get_tag_from_dictionary("dtpStart_date", ""), 10) + " 00:00:00")
        dteStop_date = CDate(Left(get_tag_from_dictionary("dtpStop_date", ""), 10) + " 23:59:59")

        strDepartment_from = get_tag_from_dictionary("cmbDepartment_ttv", "")
        strDepartment_from_description = get_tag_from_dictionary("cmbDepartment_ttv_description", "")
        strDepartment_to = get_tag_from_dictionary("cmbDepartment_to_ttv", "")
        strDepartment_to_description = get_tag_from_dictionary("cmbDepartment_to_ttv_description", "")
        strCategory_from = get_tag_from_dictionary("cmbCategory_from_ttv", "")
        strCategory_from_description = get_tag_from_dictionary("cmbCategory_from_ttv_description", "")
        strCategory_to = get_tag_from_dictionary("cmbCategory_to_ttv", "")
        strCategory_to_description = get_tag_from_dictionary("cmbCategory_to_ttv_description", "")
        strZone_from = get_tag_from_dictionary("cmbZone_from_ttv", "")
        strZone_from_description = get_tag_from_dictionary("cmbZone_from_ttv_description", "")
        strZone_to = get_tag_from_dictionary("cmbZone_to_ttv", "")
        strZone_to_description = get_tag_from_dictionary("cmbZone_to_ttv_description", "")

        strMachine_from = get_tag_from_dictionary("cmbMachine_ttv", "")
        strMachine_from_description = get_tag_from_dictionary("cmbMachine_ttv_description", "")
        strMachine_to = get_tag_from_dictionary("cmbMachine_to_ttv", "")
        strMachine_to_description = get_tag_from_dictionary("cmbMachine_to_ttv_description", "")
        ' The stored bounds join the date part of each picker tag to its time tag with a space, so
        ' a time chosen by the user narrows the period within the day.
        dteStart_date = CDate(Left(get_tag_from_dictionary("dtpStart_date", ""), 10) + " " + get_tag_from_dictionary("dtpStart_date_time", ""))
        dteStop_date = CDate(Left(get_tag_from_dictionary("dtpStop_date", ""), 10) + " " + get_tag_from_dictionary("dtpStop_date_time", ""))
        intShift_from = CInt(get_tag_from_dictionary("cmbShift_from_ttv", ""))
        strShift_from_description = get_tag_from_dictionary("cmbShift_from_ttv_description", "")
        intShift_to = CInt(get_tag_from_dictionary("cmbShift_to_ttv", ""))
        strShift_to_description = get_tag_from_dictionary("cmbShift_to_ttv_description", "")

        ' An empty or non-numeric layout tag makes CInt throw, which leaves -1; generate_report
        ' then skips loading a stored layout.
        Try
            intReport_layout = CInt(get_tag_from_dictionary("ucReport_layout", ""))
        Catch ex As Exception
            intReport_layout = -1
        End Try

        ' When the tag can't be converted, the code falls back to grouping term 1, the first entry
        ' of CreateListOfGroupingTerms.
        Try
            intGroupingTerm = CInt(get_tag_from_dictionary("cmbGroupingTerm", ""))
        Catch ex As Exception
            intGroupingTerm = 1
        End Try

        ' CBool throws on an empty string, so a missing check box tag reads as no summation.
        Try
            bolShowSummation = CBool(get_tag_from_dictionary("ceShowSummation", ""))
        Catch ex As Exception
            bolShowSummation = False
        End Try


        strReport_title = get_tag_from_dictionary("txtReport_title", "")

        Me.ReplaceTitlePlaceholders()

        ' The caller gets "ok" on success, or a message from tlFensavo.Tl otherwise.
        Return generate_report()
    End Function

    Private Function generate_report() As String
        Dim strFeedback As String = ""
        Dim intOldTimeOut As Integer

        Try
            ' The current objws timeout is saved before it is raised to 180000 for the layout
            ' request. The Finally block restores it on every path, including the early Return
            ' after a failed call.
            intOldTimeOut = objws.Timeout
            objws.Timeout = 180000

            ' The parameter names added below are the keys the server function receives, and the
            ' company id and key go with every call.
            Dim perform As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_report_production_report_parts_per_day) With {.company_id = StrCompany_id, .company_key = StrCompany_key}
            perform.AddValue("machine_from", strMachine_from)
            perform.AddValue("machine_to", strMachine_to)
            perform.AddValue("department_from", strDepartment_from)
            perform.AddValue("department_to", strDepartment_to)
            perform.AddValue("category_from", strCategory_from)
            perform.AddValue("category_to", strCategory_to)
            perform.AddValue("zone_from", strZone_from)
            perform.AddValue("zone_to", strZone_to)
            perform.AddValue("start_date", dteStart_date)
            perform.AddValue("stop_date", dteStop_date)
            perform.AddValue("shift_from", intShift_from)
            perform.AddValue("shift_to", intShift_to)
            perform.AddValue("username", usFensavo.Username)
            ' This timeout belongs to the JSON request alone and is separate from the objws
            ' timeout set above.
            perform.Timeout = 120000
            Dim result As FensavoReturnData = perform.Execute

            ' Any call_code other than NoError ends the method at once with the combined error
            ' message, and no report is built.
            If result.call_code = FensavoReturnData.Errors.NoError Then
                dsDataset = result.GetReturnValue
            Else
                Return tlFensavo.Tl(1663) + ", " + tlFensavo.Tl(1354)
            End If


            If ds_is_valid(dsDataset) Then
                ' Dates in the dataset are passed through convertFromLocalToDBTime before the
                ' report is bound to it.
                convertFromLocalToDBTime(dsDataset)

                ' An empty first table gets the same Tl(1662) message as an invalid dataset.
                If dsDataset.Tables(0).Rows.Count > 0 Then
                    Dim rptReport As New fensavo_report_production_report_parts_per_day

                    ' A stored layout is loaded only when one was selected and the server returns
                    ' a valid dataset; otherwise the built-in design is used.
                    If intReport_layout <> -1 Then
                        Dim ds_layout As DataSet
                        ds_layout = objws.fensavo_get_specific_devexpress_report_layout(StrCompany_id, StrCompany_key, Me.strReport_name, CInt(intReport_layout))
                        If ds_is_valid(ds_layout) Then
                            ' A DBNull layout column becomes Nothing, so a stored record without
                            ' layout bytes falls back to the built-in design.
                            Dim binOutput As Byte() = IIf(IsDBNull(ds_layout.Tables(0).Rows(0)("report_layout")), Nothing, ds_layout.Tables(0).Rows(0)("report_layout"))

                            If Not binOutput Is Nothing Then
                                Dim tmpMemoryStream As New IO.MemoryStream(binOutput)
                                ' The stream is rewound so that LoadLayout reads from the first
                                ' byte.
                                tmpMemoryStream.Position = 0
                                rptReport.LoadLayout(tmpMemoryStream)
                            End If
                        End If
                    End If

                    rptReport.lblCompany.Text = modShared.StrCompany_name
                    ' With no custom title, the default caption goes in lblTitle and
                    ' lblTitle_extra is cleared. With a custom title, the default caption moves
                    ' down to lblTitle_extra.
                    If Me.strReport_title = "" Then
                        rptReport.lblTitle.Text = tlFensavo.Tl(6851)
                        rptReport.lblTitle_extra.Text = ""
                    Else
                        rptReport.lblTitle.Text = Me.strReport_title
                        rptReport.lblTitle_extra.Text = tlFensavo.Tl(6851)
                    End If
                    rptReport.lblCreated_date.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")
                    ' Both bounds use yyyy-MM-dd HH:mm:ss, giving the label text Tl(41) + ": start
                    ' - stop".
                    rptReport.lblDateSelection.Text = tlFensavo.Tl(41) + ": " + dteStart_date.ToString("yyyy-MM-dd HH:mm:ss") + " - " + dteStop_date.ToString("yyyy-MM-dd HH:mm:ss")
                    rptReport.lblDepartment.Text = tlFensavo.Tl(2) + ": " + strDepartment_from_description + " - " + strDepartment_to_description
                    rptReport.lblZone.Text = tlFensavo.Tl(331) + ": " + strZone_from_description + " - " + strZone_to_description
                    rptReport.lblShift.Text = tlFensavo.Tl(245) + ": " + strShift_from_description + " - " + strShift_to_description
                    rptReport.lblCategory.Text = tlFensavo.Tl(332) + ": " + strCategory_from_description + " - " + strCategory_to_description
                    rptReport.lblMachineSelection.Text = tlFensavo.Tl(1) + ": " + strMachine_from_description + " - " + strMachine_to_description

                    rptReport.cellDate.Text = tlFensavo.Tl(41)
                    rptReport.cellMachine.Text = tlFensavo.Tl(1)
                    rptReport.cellPart.Text = tlFensavo.Tl(604)
                    rptReport.cellPart_info2.Text = tlFensavo.Tl(2298)
                    rptReport.cellPart_info3.Text = tlFensavo.Tl(2299)
                    rptReport.cellGoodQty.Text = tlFensavo.Tl(6557)
                    rptReport.cellRun_time.Text = tlFensavo.Tl(1179)
                    rptReport.cellProd_qty.Text = tlFensavo.Tl(1282)
                    rptReport.cellProd_qty_alt_unit.Text = tlFensavo.Tl(6252)
                    rptReport.lblScrap_reasons.Text = tlFensavo.Tl(2775)
                    rptReport.lblTotal.Text = tlFensavo.Tl(726)
                    rptReport.gfSummation.Visible = bolShowSummation
                    ' Grouping term 1 leaves the designed band levels unchanged. Term 2 moves
                    ' ghMachineSort to level 1 and ghDateSort to level 3, which changes which
                    ' group is nested inside the other.
                    If intGroupingTerm = 1 Then
                    ElseIf intGroupingTerm = 2 Then
                        rptReport.ghMachineSort.Level = 1
                        rptReport.ghDateSort.Level = 3
                    End If
                    ' When summation is hidden, the gfSummation footer is off and the header band
                    ' moves to group level 3.
                    If Not bolShowSummation Then
                        rptReport.ghHeaders.Level = 3
                    End If

                    ' Up to four scrap reasons are shown. The "ScrapReasons" table is read only
                    ' when the dataset has more than one table, and scrap_counter 0 to 3 fills
                    ' slots 1 to 4. Rows with other counters are ignored, and a later row with the
                    ' same counter overwrites an earlier one.
                    Dim strScrap_code_1 As String = ""
                    Dim strScrap_reason_1 As String
                    Dim strScrap_code_2 As String = ""
                    Dim strScrap_reason_2 As String
                    Dim strScrap_code_3 As String = ""
                    Dim strScrap_reason_3 As String
                    Dim strScrap_code_4 As String = ""
                    Dim strScrap_reason_4 As String
                    If dsDataset.Tables.Count > 1 Then
                        For Each tmp_row As DataRow In dsDataset.Tables("ScrapReasons").Rows
                            Select Case CInt(tmp_row.Item("scrap_counter"))
                                Case 0
                                    strScrap_code_1 = tmp_row.Item("code")
                                    strScrap_reason_1 = tmp_row.Item("description")
                                Case 1
                                    strScrap_code_2 = tmp_row.Item("code")
                                    strScrap_reason_2 = tmp_row.Item("description")
                                Case 2
                                    strScrap_code_3 = tmp_row.Item("code")
                                    strScrap_reason_3 = tmp_row.Item("description")
                                Case 3
                                    strScrap_code_4 = tmp_row.Item("code")
                                    strScrap_reason_4 = tmp_row.Item("description")
                            End Select
                        Next
                    End If

                    ' A slot that no row filled keeps its unassigned value, so its cell gets no
                    ' reason text.
                    rptReport.cellScrap_reason1.Text = strScrap_reason_1
                    rptReport.cellScrap_reason2.Text = strScrap_reason_2
                    rptReport.cellScrap_reason3.Text = strScrap_reason_3
                    rptReport.cellScrap_reason4.Text = strScrap_reason_4

                    ' The dataset is bound before export. The stream is rewound afterwards so that
                    ' whoever reads msMemory_stream starts at the PDF's first byte.
                    rptReport.DataSource = dsDataset
                    rptReport.ExportToPdf(msMemory_stream, Nothing)
                    msMemory_stream.Position = 0
                    strFeedback = "ok"

                    ' The local report object is also stored in the rptReport member, so it
                    ' remains available after this method returns.
                    Me.rptReport = rptReport
                Else
                    strFeedback = tlFensavo.Tl(1662)
                End If
            Else
                strFeedback = tlFensavo.Tl(1662)
            End If
        Catch ex As Exception
            ' Every exception is logged, recorded as a breadcrumb and sent to Bugsnag, and the
            ' caller receives the generic error message instead of "ok".
            logg("Errors occurred in clsReport_production_report_parts_per_day, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            strFeedback = tlFensavo.Tl(1663) + ", " + tlFensavo.Tl(1354)
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_parts_per_day - generate_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            objws.Timeout = intOldTimeOut
        End Try

        Return strFeedback
    End Function

    ''' <summary>
    ''' Values 1 and 2 are the only grouping terms offered, and they are the two cases
    ''' generate_report checks.
    ''' </summary>
    Private Function CreateListOfGroupingTerms() As List(Of TextToValue)
        Dim Result As New List(Of TextToValue)

        Result.Add(New TextToValue(1, tlFensavo.Tl(1)))
        Result.Add(New TextToValue(2, tlFensavo.Tl(1371)))

        Return Result
    End Function

End Class
