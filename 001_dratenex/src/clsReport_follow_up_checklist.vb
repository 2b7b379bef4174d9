''' <summary>
''' Builds the checklist follow-up report as a PDF from selection values. prepare copies each
''' selection from dictXml into the private fields, turns the "-" none choice of status and type
''' into an empty bound, sets the title and calls generate_report. generate_report builds a status
''' filter, a part type fragment and a row list, then fetches data through objws. It fills a header
''' report with an optional summary, one footer band per checklist action and an optional deviation
''' summation, and exports it to msMemory_stream. addReportSelectionControls declares the controls
''' whose names are the keys prepare reads, so renaming one means renaming the key there too.
''' </summary>
Public Class clsReport_follow_up_checklist
    Inherits clsReports
    ''' <summary>
    ''' Department bounds and their descriptions. prepare fills them either from a combined
    ''' cmbDepartment entry or from the _ttv keys; only the code values are used in the web service
    ''' calls and the header label.
    ''' </summary>
    Private department_from As String
    Private department_to As String
    Private department_from_description As String
    Private department_to_description As String
    ''' <summary>
    ''' Category bounds, filled the same way as the department pair and passed unchanged as the
    ''' category range of every objws call.
    ''' </summary>
    Private category_from As String
    Private category_to As String
    Private category_description_from As String
    Private category_description_to As String
    ''' <summary>
    ''' Zone bounds, read like the other ranges; the header shows them as "from - to" in the zone
    ''' label.
    ''' </summary>
    Private zone_from As String
    Private zone_to As String
    Private zone_description_from As String
    Private zone_description_to As String
    ''' <summary>
    ''' Machine bounds. The "from" key is cmbMachine with no suffix, unlike the other ranges, so
    ''' prepare must keep that asymmetry if the keys are changed.
    ''' </summary>
    Private machine_from As String
    Private machine_to As String
    Private machine_from_description As String
    Private machine_to_description As String
    ''' <summary>
    ''' Date bounds held as text in one of three shapes built by prepare: culture short date plus
    ''' long time, the first ten characters of the date value plus a separate time string, or the
    ''' short date alone.
    ''' </summary>
    Private start_date As String
    Private stop_date As String
    ''' <summary>
    ''' Status bounds. After prepare normalises them, an empty string stands for the "-" none
    ''' choice.
    ''' </summary>
    Private strStatus As String
    Private strTo_status As String
    ''' <summary>
    ''' Type bounds. Like the status pair, "-" becomes empty. From a combined combo entry, the
    ''' description is the second element when the entry is divided on ":".
    ''' </summary>
    Private strType As String
    Private strType_description As String
    Private strStatus_description As String
    Private strStatus_to_description As String
    Private strTo_type As String
    Private strTo_type_description As String
    ''' <summary>
    ''' Part bounds. The descriptions are set only when the values come from the _ttv keys.
    ''' </summary>
    Private strFrom_part As String
    Private strFrom_part_description As String
    Private strTo_part As String
    Private strTo_part_description As String
    ''' <summary>
    ''' Work order bounds, read as typed from the two text fields, with no "-" handling.
    ''' </summary>
    Private strFrom_wo As String
    Private strTo_wo As String
    ''' <summary>
    ''' Activity bounds. They set the range of the summary, checklist summary and action id calls
    ''' only; the per-action checklist call gets each action's record_link instead.
    ''' </summary>
    Private strActivity_from As String
    Private strActivity_from_description As String
    Private strActivity_to As String
    Private strActivity_to_description As String
    ''' <summary>
    ''' Switches read from check boxes. The list switch adds one band per checklist action, and the
    ''' summary switch adds the summary subreport under the header.
    ''' </summary>
    Private bolFollow_up_checklist_summary As Boolean
    Private bolFollow_up_checklist_list As Boolean

    Private strMulti_select_status As String
    ''' <summary>
    ''' Raw multi-select status value. generate_report splits it on "::;;::" to build a DataView row
    ''' filter, and an empty value means no filtering.
    ''' </summary>
    Private multiselect_status As String
    ''' <summary>
    ''' When set, checklist action ids are fetched even if the list is off, and rows with
    ''' checklist_status 4 or 5 are counted per action, machine and line.
    ''' </summary>
    Private bolShow_deviation_summation As Boolean = False
    ''' <summary>
    ''' Raw multi-select part type value, turned into a quoted "and part_type_id in (...)" fragment
    ''' for the web service calls.
    ''' </summary>
    Private strMultiselect_part_type As String
    ''' <summary>
    ''' Row selection text such as "1,3-5", which generate_report expands to the numbers 1, 3, 4 and
    ''' 5.
    ''' </summary>
    Private strRows As String
    ''' <summary>
    ''' Passes every argument straight to clsReports, then sets the inherited bolShowSettingsButton
    ''' flag.
    ''' </summary>
    Public Sub New(ByVal strReport_name As String, ByVal strXml_data As String, ByVal bolToPdf As Boolean, ByVal strFile_path As String, ByVal strFile_name As String, ByVal bolUse_custom_xml As Boolean, ByVal strCustom_xml As String, ByVal bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)
        bolShowSettingsButton = True
    End Sub


    ''' <summary>
    ''' Returns the result of generate_report converted to a string, or an empty string when any
    ''' step here throws. All reading must finish before generate_report runs, because that method
    ''' works only from the fields set here.
    ''' </summary>
    Public Overrides Function prepare() As String
        MyBase.prepare()
        Dim json_string As String
        Dim strReturn As String = ""
        Try
            ' Each range end has two sources. One is a combined combo entry under the plain key,
            ' from which both value and description are taken. The other is a pair of separate
            ' _ttv and _ttv_description keys whose names match the controls in
            ' addReportSelectionControls. The plain key wins when both exist.
            If dictXml.ContainsKey("cmbDepartment") Then
                department_from = get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
                department_from_description = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment", ""))
            Else
                department_from = get_tag_from_dictionary("cmbDepartment_ttv", "")
                department_from_description = get_tag_from_dictionary("cmbDepartment_ttv_description", "")
            End If
            If dictXml.ContainsKey("cmbDepartment_to") Then
                department_to = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
                department_to_description = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment_to", ""))
            Else
                department_to = get_tag_from_dictionary("cmbDepartment_to_ttv", "")
                department_to_description = get_tag_from_dictionary("cmbDepartment_to_ttv_description", "")
            End If
            If dictXml.ContainsKey("cmbCategory_from") Then
                category_from = get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
                category_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_from", ""))
            Else
                category_from = get_tag_from_dictionary("cmbCategory_from_ttv", "")
                category_description_from = get_tag_from_dictionary("cmbCategory_from_ttv_description", "")
            End If
            If dictXml.ContainsKey("cmbCategory_to") Then
                category_to = get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
                category_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_to", ""))
            Else
                category_to = get_tag_from_dictionary("cmbCategory_to_ttv", "")
                category_description_to = get_tag_from_dictionary("cmbCategory_to_ttv_description", "")
            End If

            If dictXml.ContainsKey("cmbZone_from") Then
                zone_from = get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
                zone_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbZone_from", ""))
            Else
                zone_from = get_tag_from_dictionary("cmbZone_from_ttv", "")
                zone_description_from = get_tag_from_dictionary("cmbZone_from_ttv_description", "")
            End If
            If dictXml.ContainsKey("cmbZone_to") Then
                zone_to = get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
                zone_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbZone_to", ""))
            Else
                zone_to = get_tag_from_dictionary("cmbZone_to_ttv", "")
                zone_description_to = get_tag_from_dictionary("cmbZone_to_ttv_description", "")
            End If

            If dictXml.ContainsKey("cmbMachine") Then
                machine_from = get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
                machine_from_description = get_value_in_string_end(get_tag_from_dictionary("cmbMachine", ""))
            Else
                machine_from = get_tag_from_dictionary("cmbMachine_ttv", "")
                machine_from_description = get_tag_from_dictionary("cmbMachine_ttv_description", "")
            End If
            If dictXml.ContainsKey("cmbMachine_to") Then
                machine_to = get_value_in_string(get_tag_from_dictionary("cmbMachine_to", ""))
                machine_to_description = get_value_in_string_end(get_tag_from_dictionary("cmbMachine_to", ""))
            Else
                machine_to = get_tag_from_dictionary("cmbMachine_to_ttv", "")
                machine_to_description = get_tag_from_dictionary("cmbMachine_to_ttv_description", "")
            End If

            ' Which time key exists decides the date format. In the first and third branches
            ' DateTime.Parse throws on text it cannot read, which sends prepare to its Catch so
            ' the report returns an empty string.
            If dictXml.ContainsKey("dtpStart_time") Then
                ' ToShortDateString and ToLongTimeString follow the current culture, so the text
                ' passed to the service depends on the regional settings of the running process.
                start_date = DateTime.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString & " " & DateTime.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString
            ElseIf dictXml.ContainsKey("dtpStart_date_time") Then
                ' No parsing happens here. The first ten characters of the stored date are kept as
                ' they are, and the separate time text is appended after a space.
                start_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " " & get_tag_from_dictionary("dtpStart_date_time", "")
            Else
                ' With no time key, the bound is the date alone with no time part.
                start_date = DateTime.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString
            End If

            ' The stop bound uses the same three formats, probed in the same order, as the start
            ' bound.
            If dictXml.ContainsKey("dtpStop_time") Then
                stop_date = DateTime.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " " & DateTime.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString
            ElseIf dictXml.ContainsKey("dtpStop_date_time") Then
                stop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " " & get_tag_from_dictionary("dtpStop_date_time", "")
            Else
                stop_date = DateTime.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString
            End If
            If dictXml.ContainsKey("cmbInternal_activities_status") Then
                strStatus = get_value_in_string(get_tag_from_dictionary("cmbInternal_activities_status", ""))
                strStatus_description = get_value_in_string_end(get_tag_from_dictionary("cmbInternal_activities_status", ""))
            Else
                strStatus = get_tag_from_dictionary("cmbInternal_activities_status_ttv", "")
                strStatus_description = get_tag_from_dictionary("cmbInternal_activities_status_ttv_description", "")
            End If
            ' The status "to" end reads the _end keys rather than _to like the other ranges.
            If dictXml.ContainsKey("cmbInternal_activities_status_end") Then
                strTo_status = get_value_in_string(get_tag_from_dictionary("cmbInternal_activities_status_end", ""))
                strStatus_to_description = get_value_in_string_end(get_tag_from_dictionary("cmbInternal_activities_status_end", ""))
            Else
                strTo_status = get_tag_from_dictionary("cmbInternal_activities_status_end_ttv", "")
                strStatus_to_description = get_tag_from_dictionary("cmbInternal_activities_status_end_ttv_description", "")
            End If
            ' For the type, the "-" none entry is checked before divide is called, because element
            ' 1 of the divide result is indexed without a length check.
            If dictXml.ContainsKey("cmbInternal_activities_type") Then
                strType = get_value_in_string(get_tag_from_dictionary("cmbInternal_activities_type", ""))
                If get_tag_from_dictionary("cmbInternal_activities_type", "") <> "-" Then
                    strType_description = divide(get_tag_from_dictionary("cmbInternal_activities_type", ""), ":")(1)
                Else
                    strType_description = ""
                End If

            Else
                strType = get_tag_from_dictionary("cmbInternal_activities_type_ttv", "")
                strType_description = get_tag_from_dictionary("cmbInternal_activities_type_ttv_description", "")
            End If
            If dictXml.ContainsKey("cmbInternal_activities_type_end") Then
                strTo_type = get_value_in_string(get_tag_from_dictionary("cmbInternal_activities_type_end", ""))
                If get_tag_from_dictionary("cmbInternal_activities_type_end", "") <> "-" Then
                    strTo_type_description = divide(get_tag_from_dictionary("cmbInternal_activities_type_end", ""), ":")(1)
                Else
                    strTo_type_description = ""
                End If

            Else
                strTo_type = get_tag_from_dictionary("cmbInternal_activities_type_end_ttv", "")
                strTo_type_description = get_tag_from_dictionary("cmbInternal_activities_type_end_ttv_description", "")
            End If
            ' Part values taken from the combined entry set no description; only the _ttv branch
            ' fills the part description fields.
            If dictXml.ContainsKey("cmbPart_from") Then
                strFrom_part = get_value_in_string(get_tag_from_dictionary("cmbPart_from", ""))
            Else
                strFrom_part = get_tag_from_dictionary("cmbPart_from_ttv", "")
                strFrom_part_description = get_tag_from_dictionary("cmbPart_from_ttv_description", "")
            End If
            If dictXml.ContainsKey("cmbPart_to") Then
                strTo_part = get_value_in_string(get_tag_from_dictionary("cmbPart_to", ""))
            Else
                strTo_part = get_tag_from_dictionary("cmbPart_to_ttv", "")
                strTo_part_description = get_tag_from_dictionary("cmbPart_to_ttv_description", "")


            End If
            ' Activity descriptions index element 1 of divide with no "-" check. If divide yields
            ' fewer than two elements, the index throws into the outer Catch and prepare returns
            ' an empty string.
            If dictXml.ContainsKey("cmbActivity_from") Then
                strActivity_from = get_value_in_string(get_tag_from_dictionary("cmbActivity_from", ""))
                strActivity_from_description = divide(get_tag_from_dictionary("cmbActivity_from", ""), ":")(1)
            Else
                strActivity_from = get_tag_from_dictionary("cmbActivity_from_ttv", "")
                strActivity_from_description = get_tag_from_dictionary("cmbActivity_from_ttv_description", "")
            End If
            If dictXml.ContainsKey("cmbActivity_to") Then
                strActivity_to = get_value_in_string(get_tag_from_dictionary("cmbActivity_to", ""))
                strActivity_to_description = divide(get_tag_from_dictionary("cmbActivity_to", ""), ":")(1)
            Else
                strActivity_to = get_tag_from_dictionary("cmbActivity_to_ttv", "")
                strActivity_to_description = get_tag_from_dictionary("cmbActivity_to_ttv_description", "")
            End If

            ' The stored text is converted implicitly to Boolean. Text that does not convert
            ' throws, and because these two lines have no Try of their own, the whole of prepare
            ' fails, unlike the deviation switch below.
            bolFollow_up_checklist_list = get_tag_from_dictionary("cbxFollowup_checklist_list", "")
            bolFollow_up_checklist_summary = get_tag_from_dictionary("cbxFollowup_checklist_summary", "")

            ' Work order bounds are passed through as typed, including empty text.
            strFrom_wo = get_tag_from_dictionary("txtInternal_activities_wo_start", "")
            strTo_wo = get_tag_from_dictionary("txtInternal_activities_wo_end", "")
            ' Each optional setting has its own Try, so a failed read leaves a neutral default
            ' instead of aborting the report.
            Try
                multiselect_status = get_tag_from_dictionary("cmbMulti_select_checklist_status", "")
            Catch ex As Exception
                multiselect_status = ""
            End Try
            Try
                ' This uses the same implicit Boolean conversion as the list switch, but a failure
                ' here only turns the deviation summation off.
                bolShow_deviation_summation = get_tag_from_dictionary("cbxFollowup_checklist_show_deviation_summation", "")
            Catch ex As Exception
                bolShow_deviation_summation = False
            End Try
            Try
                strMultiselect_part_type = get_tag_from_dictionary("cmbMulti_select_part_type", "")
            Catch ex As Exception
                strMultiselect_part_type = ""
            End Try
            Try
                ' The header also shows strRows verbatim in its rows label, in addition to the
                ' numbers expanded from it.
                strRows = get_tag_from_dictionary("txtRows", "")
            Catch ex As Exception
                strRows = ""
            End Try


            ' The "-" none value becomes an empty bound before any web service call sees it.
            If strType = "-" Then
                strType = ""
            End If
            If strTo_type = "-" Then
                strTo_type = ""
            End If
            Dim strReport_title As String
            ' This local strReport_title shadows the inherited member of the same name, which is
            ' why the assignment below needs Me.
            Try
                strReport_title = get_tag_from_dictionary("txtReport_title", "")
            Catch ex As Exception
                strReport_title = ""
            End Try


            ' Status bounds get the same "-" to empty normalisation as the type bounds.
            If strStatus = "-" Then
                strStatus = ""
            End If
            If strTo_status = "-" Then
                strTo_status = ""
            End If
            Me.strReport_title = strReport_title
            ' ReplaceTitlePlaceholders is called after the title member is set and before
            ' generate_report reads it for the header label.
            ReplaceTitlePlaceholders()
            ' generate_report returns a Boolean, which becomes its string form here; the PDF
            ' itself is written to msMemory_stream.
            json_string = generate_report()
            Return json_string
        Catch ex As Exception
            ' The error is logged, left as a breadcrumb and sent to Bugsnag before the jump to the
            ' empty-string return.
            logg("Could not show report in clsReport_follow_up_checklist - prepare, message = " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_follow_up_checklist - prepare", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            ' Jumping to error_handler makes the function return strReturn, which is still empty
            ' at this point.
            GoTo error_handler
        End Try
error_handler:

        Return strReturn
    End Function
    ''' <summary>
    ''' Fetches the data, lays out the report in xMainHeader and exports it as PDF into
    ''' msMemory_stream. bolReturn is never changed, so True comes back on every path, including
    ''' caught exceptions. Anything is exported only when the first summary is valid.
    ''' </summary>
    Private Function generate_report() As Boolean
        Dim bolReturn As Boolean = True
        Dim dsAll_checklist_summary As DataSet
        Dim dsAll_follow_up_summary As DataSet
        Dim dsAll_checklist As DataSet
        Dim dsAll_checklist_actions As DataSet
        Dim dsAll_deviation_summation As DataSet = Nothing
        Dim rowsToTransfer As New List(Of Integer)
        Dim myFilteredView As DataView = Nothing
        Dim dtFiltered As DataTable
        Dim xMainHeader As fensavo_report_checklist_follow_up_header
        Dim xChecklistSummary As fensavo_report_checklist_follow_up_summary
        Dim xSubReportChecklistSummary As DevExpress.XtraReports.UI.XRSubreport = Nothing
        Dim xDeviation As fensavo_report_checklist_followup_deviation = Nothing
        Dim xSubReportDeviation As DevExpress.XtraReports.UI.XRSubreport
        Dim xMain As fensavo_report_checklist_follow_up_main
        Dim xSubReportMain As DevExpress.XtraReports.UI.XRSubreport

        ' Client-side status filter for the per-action checklist tables. It is a DataView
        ' RowFilter expression and is not sent to the web service.
        Dim strFilter As String = ""
        Try
            logg("clsReport_follow_up_checklist - generate_report, creating filter string, multiselect: " & multiselect_status, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            If Not String.IsNullOrEmpty(multiselect_status) Then
                ' Example: "0::;;::4::;;::" splits into "0", "4" and "". The empty piece is
                ' skipped, and the result becomes "checklist_status in (0, 4)", with the values
                ' inserted unquoted as numeric literals.
                Dim Parts() As String = Split(multiselect_status, "::;;::")
                If Parts.Length > 0 Then

                    For Each strP In Parts
                        If strP <> "" Then
                            If strFilter = "" Then
                                strFilter = strP
                            Else
                                strFilter = strFilter & ", " & strP
                            End If
                        End If
                    Next
                End If
            End If
            ' When nothing was selected, strFilter stays empty and the list bands show every row
            ' returned.
            If strFilter <> "" Then
                strFilter = "checklist_status in (" & strFilter & ")"
            End If
            logg("modReport - checklist_action_list_report, creating filter string, filter: " & strFilter, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Catch ex As Exception
            logg("exception occured in clsReport_follow_up_checklist - generate_report, creating filter string, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_follow_up_checklist - generate_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        ' Part type fragment passed as the last argument of every objws call. It begins with " and
        ' ", and an empty value means no part type restriction.
        Dim strPart_type_filter As String = ""

        Try
            If Not String.IsNullOrEmpty(strMultiselect_part_type) Then
                Dim Parts() As String = Split(strMultiselect_part_type, "::;;::")
                If Parts.Length > 0 Then

                    For Each strP In Parts
                        If strP <> "" Then
                            ' The "-" none choice becomes an empty string literal, so selecting it
                            ' matches part_type_id = ''.
                            If strP = "-" Then
                                strP = ""
                            End If
                            If strPart_type_filter = "" Then
                                ' Single quotes inside a value are doubled before the value is
                                ' wrapped in quotes. For example, "P1::;;::-" yields " and
                                ' part_type_id in ('P1', '') ".
                                strPart_type_filter = "'" & strP.Replace("'", "''") & "'"
                            Else
                                strPart_type_filter = strPart_type_filter & ", '" & strP.Replace("'", "''") & "'"
                            End If
                        End If
                    Next

                End If
            End If
            If Not String.IsNullOrEmpty(strPart_type_filter) Then
                strPart_type_filter = " and part_type_id in (" & strPart_type_filter & ") "
            End If
        Catch ex As Exception
            ' Any failure while building the fragment drops the part type restriction altogether.
            strPart_type_filter = ""
        End Try
        Try
            Try
                ' Expands strRows into rowsToTransfer. Plain numbers are added as they are, and
                ' "a-b" items add every integer from a to b. For example, "1,3-5" gives 1, 3, 4,
                ' 5, while "7-5" adds nothing because the loop only runs upward.
                If Not String.IsNullOrEmpty(strRows) Then
                    For Each strR In strRows.Trim.Split(",")
                        ' A negative item such as "-2" passes IsNumeric and is added here as a
                        ' single number, before the range branch is tried.
                        If IsNumeric(strR) Then
                            rowsToTransfer.Add(strR)
                        ElseIf strR.Contains("-") Then
                            ' For an item like "3-4-6", only the first and last pieces are used,
                            ' so it covers 3 to 6.
                            Dim strPart() = strR.Trim.Split("-")
                            Dim s = CInt(strPart(0))
                            Dim e = CInt(strPart(strPart.Length - 1))
                            For i = s To e
                                rowsToTransfer.Add(i)
                            Next
                        End If
                    Next
                End If
            Catch ex As Exception
                ' One bad item, such as "a-b", throws in CInt and clears the whole list, so an
                ' empty array is passed instead of a partial one.
                rowsToTransfer.Clear()
            End Try
            ' The expansion result is logged one number per line after the input text.
            logg(strRows & " gives the following rows:", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            For Each r In rowsToTransfer
                logg(r.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Next

            ' First call: the overall summary. Its first row supplies the header's totals and
            ' proportions. If it is not valid, nothing else is fetched and no PDF is exported.
            dsAll_checklist_summary = objws.fensavo_get_internal_activity_follow_up_summary_23_1_0(StrCompany_id, StrCompany_key, start_date, stop_date, department_from, department_to, zone_from, zone_to, category_from, category_to, machine_from, machine_to, strFrom_part, strTo_part, strStatus, strTo_status, strType, strTo_type, rowsToTransfer.ToArray(), strActivity_from, strActivity_to, strFrom_wo, strTo_wo, strPart_type_filter)
            If Not ds_is_valid(dsAll_checklist_summary) Then
                logg("dsAll_checklist_summy was empty ...", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If
            If ds_is_valid(dsAll_checklist_summary) Then
                ' Only row 0 of table 0 is read for the header values.
                Dim drSummary_row As DataRow = dsAll_checklist_summary.Tables(0).Rows(0)
                xMainHeader = New fensavo_report_checklist_follow_up_header
                xMainHeader.lblActivity.Text = tlFensavo.Tl(28) & ": " & strActivity_from & " - " & strActivity_to
                ' A null total shows as 0 instead of failing in ToString.
                xMainHeader.lblAmount.Text = tlFensavo.Tl(574) & ": " & IIf(IsDBNull(drSummary_row("total_checklist_rows")), 0, drSummary_row("total_checklist_rows")).ToString
                xMainHeader.lblCategory.Text = tlFensavo.Tl(332) & ": " & category_from & " - " & category_to
                xMainHeader.lblCompany.Text = StrCompany_name
                xMainHeader.lblCreated_date.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")
                xMainHeader.lblDate.Text = tlFensavo.Tl(41) & ": " & start_date & " - " & stop_date
                xMainHeader.lblDepartment.Text = tlFensavo.Tl(2) & ": " & department_from & " - " & department_to
                xMainHeader.lblMachine.Text = tlFensavo.Tl(1) & ": " & machine_from & " - " & machine_to
                xMainHeader.lblPart.Text = tlFensavo.Tl(107) & ": " & strFrom_part & " - " & strTo_part
                ' Proportions are fractions formatted by FormatPercent, so 0.25 appears as 25
                ' percent with two decimals by default; a null value shows as 0 percent.
                xMainHeader.lblProportion_cancelled.Text = tlFensavo.Tl(3115) & ": " & FormatPercent(IIf(IsDBNull(drSummary_row("proportion_status_cancelled")), 0, drSummary_row("proportion_status_cancelled")))
                xMainHeader.lblProportion_new.Text = tlFensavo.Tl(3116) & ": " & FormatPercent(IIf(IsDBNull(drSummary_row("proportion_status_new")), 0, drSummary_row("proportion_status_new")))
                xMainHeader.lblProportion_performed.Text = tlFensavo.Tl(3117) & ": " & FormatPercent(IIf(IsDBNull(drSummary_row("proportion_status_ok")), 0, drSummary_row("proportion_status_ok")))
                xMainHeader.lblProportion_with_deviation.Text = tlFensavo.Tl(3118) & ": " & FormatPercent(IIf(IsDBNull(drSummary_row("proportion_status_ok_with_deviation")), 0, drSummary_row("proportion_status_ok_with_deviation")))
                xMainHeader.lblRows.Text = tlFensavo.Tl(4887) & ": " & strRows
                xMainHeader.lblStatus.Text = tlFensavo.Tl(32) & ": " & strStatus & " - " & strTo_status
                xMainHeader.lblWork_order.Text = tlFensavo.Tl(2832) & ": " & strFrom_wo & " - " & strTo_wo
                ' Without a custom title, the default text is the title and lblTitle_extra stays
                ' empty. With one, the custom title is shown and the default text moves to
                ' lblTitle_extra.
                If strReport_title = "" Then
                    xMainHeader.lblTitle.Text = tlFensavo.Tl(3182)
                    xMainHeader.lblTitle_extra.Text = ""
                Else
                    xMainHeader.lblTitle.Text = strReport_title
                    xMainHeader.lblTitle_extra.Text = tlFensavo.Tl(3182)
                End If

                ' Only the type "from" bound appears in the header; strTo_type is used only as a
                ' bound in the web service calls.
                xMainHeader.lblType.Text = tlFensavo.Tl(361) & ": " & strType
                xMainHeader.lblZone.Text = tlFensavo.Tl(331) & ": " & zone_from & " - " & zone_to


                ' Optional checklist summary, placed as a growing subreport directly under XrLine2
                ' in the header's Detail band.
                If bolFollow_up_checklist_summary Then
                    dsAll_follow_up_summary = objws.fensavo_get_internal_activity_follow_up_checklist_summary_23_1_0(StrCompany_id, StrCompany_key, start_date, stop_date, department_from, department_to, zone_from, zone_to, category_from, category_to, machine_from, machine_to, strFrom_part, strTo_part, strStatus, strTo_status, strType, strTo_type, rowsToTransfer.ToArray(), strActivity_from, strActivity_to, strFrom_wo, strTo_wo, strPart_type_filter)
                    If ds_is_valid(dsAll_follow_up_summary) Then
                        xChecklistSummary = New fensavo_report_checklist_follow_up_summary
                        xChecklistSummary.lblTitle.Text = tlFensavo.Tl(4714)
                        xChecklistSummary.lblStatus_ok.Text = tlFensavo.Tl(3170)
                        xChecklistSummary.lblStatus_new.Text = tlFensavo.Tl(3171)
                        xChecklistSummary.lblStatus_deviation.Text = tlFensavo.Tl(3172)
                        xChecklistSummary.lblStatus_cancelled.Text = tlFensavo.Tl(3173)
                        xChecklistSummary.lblDescription.Text = tlFensavo.Tl(19)
                        xChecklistSummary.lblAmount_of_rows.Text = tlFensavo.Tl(3131)
                        xChecklistSummary.DataSource = dsAll_follow_up_summary

                        xSubReportChecklistSummary = New DevExpress.XtraReports.UI.XRSubreport
                        xSubReportChecklistSummary.ReportSource = xChecklistSummary
                        xSubReportChecklistSummary.CanGrow = True
                        xSubReportChecklistSummary.TopF = xMainHeader.XrLine2.BottomF
                        xMainHeader.Detail.Controls.Add(xSubReportChecklistSummary)
                    End If
                End If
                ' Action ids are fetched when either the list or the deviation summation is
                ' wanted, because both walk the same per-action checklists.
                If bolFollow_up_checklist_list OrElse bolShow_deviation_summation Then
                    dsAll_checklist_actions = objws.fensavo_get_internal_activity_checklist_action_id_23_1_0(StrCompany_id, StrCompany_key, start_date, stop_date, department_from, department_to, zone_from, zone_to, category_from, category_to, machine_from, machine_to, strFrom_part, strTo_part, strStatus, strTo_status, strType, strTo_type, rowsToTransfer.ToArray, strActivity_from, strActivity_to, strFrom_wo, strTo_wo, strPart_type_filter)
                    If ds_is_valid(dsAll_checklist_actions) Then

                        Dim intRelPartNo As Integer = 0
                        If Not xSubReportChecklistSummary Is Nothing Then
                            intRelPartNo = xSubReportChecklistSummary.BottomF
                        Else
                            intRelPartNo = xMainHeader.XrLine2.BottomF
                        End If
                        ' These lookups are filled from deviating rows only: action id to action
                        ' description, and line record number to question. The first value seen
                        ' for a key is kept.
                        Dim xAction_id As New Dictionary(Of Integer, String)
                        Dim xLines_record_no As New Dictionary(Of Integer, String)
                        ' Nested counts go from action id to machine id to line record number,
                        ' ending in the number of deviating rows. The parts dictionary uses the
                        ' same keys and holds the distinct part numbers.
                        Dim dictDeviation_count As New Dictionary(Of Integer, Dictionary(Of String, Dictionary(Of String, Integer)))
                        Dim dictDeviation_parts As New Dictionary(Of Integer, Dictionary(Of String, Dictionary(Of Integer, List(Of String))))


                        ' The deviation subreport is created before the loop and added to Bands in
                        ' its own GroupFooterBand before the per-action bands. Its data source is
                        ' attached only after the loop, once every count is complete.
                        If bolShow_deviation_summation Then

                            xDeviation = New fensavo_report_checklist_followup_deviation
                            xDeviation.lblMachine_checklist_header.Text = tlFensavo.Tl(4835)
                            xDeviation.lblParts.Text = tlFensavo.Tl(84)
                            xDeviation.lblQuestion.Text = tlFensavo.Tl(434)
                            xDeviation.lblQuantity.Text = tlFensavo.Tl(574)
                            xSubReportDeviation = New DevExpress.XtraReports.UI.XRSubreport
                            xSubReportDeviation.ReportSource = xDeviation
                            xSubReportDeviation.CanGrow = True
                            Dim gfb As New DevExpress.XtraReports.UI.GroupFooterBand
                            ' KeepTogether keeps the band on one page where it fits. The band
                            ' starts at the subreport's height, and CanGrow lets the content
                            ' extend it.
                            gfb.KeepTogether = True
                            gfb.HeightF = xSubReportDeviation.HeightF
                            gfb.Controls.Add(xSubReportDeviation)
                            xMainHeader.Bands.Add(gfb)
                        End If
                        ' One web service call per action row. The action's record_link takes the
                        ' place of the activity range, and the part type column gets the oiaalcv.
                        ' prefix for this call.
                        For Each dr2 As DataRow In dsAll_checklist_actions.Tables(0).Rows
                            dsAll_checklist = objws.fensavo_get_internal_activity_follow_up_checklist_23_1_0(StrCompany_id, StrCompany_key, start_date, stop_date, department_from, department_to, zone_from, zone_to, category_from, category_to, machine_from, machine_to, strFrom_part, strTo_part, strStatus, strTo_status, strType, strTo_type, rowsToTransfer.ToArray(), dr2("record_link"), strFrom_wo, strTo_wo, strPart_type_filter.Replace("part_type_id", "oiaalcv.part_type_id"))
                            If bolShow_deviation_summation Then

                                Try
                                    ' Counting uses the unfiltered table, before the status filter
                                    ' below is applied for the list, so the multi-select status
                                    ' does not change the summation.
                                    For Each dr As DataRow In dsAll_checklist.Tables(0).Rows
                                        ' This local strStatus shadows the status field for the
                                        ' rest of the loop body.
                                        Dim strStatus As String = dr("checklist_status").ToString()
                                        Dim strMachine As String = dr("machine_id").ToString()
                                        ' action_id is converted implicitly. A null or non-numeric
                                        ' value throws, and the empty Catch then skips the
                                        ' remaining rows of this action without any log entry.
                                        Dim intActionid As Integer = dr("action_id")
                                        Dim strAction As String = dr("description").ToString()
                                        Dim strLines_record_no As String = dr("lines_record_no").ToString()
                                        Dim strQuestion As String = dr("question").ToString()
                                        Dim strPart_no As String = dr("part_no").ToString()
                                        ' Only checklist_status "4" or "5" counts here, and the
                                        ' comparison uses the text form of the column.
                                        If strStatus = "4" Or strStatus = "5" Then
                                            ' lines_record_no is read as a String, but the
                                            ' dictionary keys are Integer, so it is converted
                                            ' implicitly; non-numeric text throws into the same
                                            ' silent Catch.
                                            If Not xLines_record_no.ContainsKey(strLines_record_no) Then
                                                xLines_record_no.Add(strLines_record_no, strQuestion)
                                            End If
                                            If Not xAction_id.ContainsKey(intActionid) Then
                                                xAction_id.Add(intActionid, strAction)
                                            End If

                                            If Not dictDeviation_count.ContainsKey(intActionid) Then
                                                dictDeviation_count.Add(intActionid, New Dictionary(Of String, Dictionary(Of String, Integer)))
                                            End If
                                            If Not dictDeviation_count(intActionid).ContainsKey(strMachine) Then
                                                dictDeviation_count(intActionid).Add(strMachine, New Dictionary(Of String, Integer))
                                            End If
                                            ' Each deviating row adds one, so two rows for the
                                            ' same action, machine and line give a quantity of 2,
                                            ' even when they name the same part.
                                            If Not dictDeviation_count(intActionid)(strMachine).ContainsKey(strLines_record_no) Then
                                                dictDeviation_count(intActionid)(strMachine).Add(strLines_record_no, 1)
                                            Else
                                                dictDeviation_count(intActionid)(strMachine)(strLines_record_no) += 1
                                            End If
                                            If Not dictDeviation_parts.ContainsKey(intActionid) Then
                                                dictDeviation_parts.Add(intActionid, New Dictionary(Of String, Dictionary(Of Integer, List(Of String))))
                                            End If
                                            If Not dictDeviation_parts(intActionid).ContainsKey(strMachine) Then
                                                dictDeviation_parts(intActionid).Add(strMachine, New Dictionary(Of Integer, List(Of String)))
                                            End If
                                            ' Part numbers are kept distinct and in first-seen
                                            ' order, so parts P1, P2, P1 give the list P1, P2.
                                            If Not dictDeviation_parts(intActionid)(strMachine).ContainsKey(strLines_record_no) Then
                                                dictDeviation_parts(intActionid)(strMachine).Add(strLines_record_no, New List(Of String))
                                                dictDeviation_parts(intActionid)(strMachine)(strLines_record_no).Add(strPart_no)
                                            Else
                                                If Not dictDeviation_parts(intActionid)(strMachine)(strLines_record_no).Contains(strPart_no) Then
                                                    dictDeviation_parts(intActionid)(strMachine)(strLines_record_no).Add(strPart_no)
                                                End If
                                            End If
                                        End If
                                    Next
                                Catch ex As Exception

                                End Try
                            End If

                            ' The list section runs for each action. xMain and its subreport are
                            ' created even when the action has no rows, but only actions with rows
                            ' get a band.
                            If bolFollow_up_checklist_list Then
                                xMain = New fensavo_report_checklist_follow_up_main
                                xSubReportMain = New DevExpress.XtraReports.UI.XRSubreport

                                If ds_is_valid(dsAll_checklist) Then
                                    logg("clsReport_follow_up_checklist - generate_report, pre filter: " & dsAll_checklist.Tables(0).Rows.Count & ", filter: " & strFilter, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                    ' The filter runs through a DataView, and ToTable copies the
                                    ' matching rows. The original table is then replaced, so from
                                    ' here on Tables(0) holds only the filtered rows.
                                    If strFilter <> "" Then
                                        myFilteredView = New DataView(dsAll_checklist.Tables(0))
                                        myFilteredView.RowFilter = strFilter
                                        dtFiltered = myFilteredView.ToTable
                                        logg("clsReport_follow_up_checklist - generate_report, pre filter: " & dsAll_checklist.Tables(0).Rows.Count & ", post filter: " & dtFiltered.Rows.Count & ", filter: " & strFilter, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                        dsAll_checklist.Tables.Clear()
                                        dsAll_checklist.Tables.Add(dtFiltered)
                                    End If

                                    ' An action whose rows were all filtered out gets no band.
                                    If dsAll_checklist.Tables(0).Rows.Count > 0 Then
                                        'Adds the following columns (used in the subreport):
                                        '    status_text

                                        Dim intInput_Type As Integer = 0
                                        Dim intEntered_Value As Integer = 0
                                        Dim intChecklist_status As Integer = -1
                                        ' status_text holds the display text for checklist_status
                                        ' and is filled for each row below.
                                        dsAll_checklist.Tables(0).Columns.Add("status_text", Type.GetType("System.String"))
                                        For Each dr5 As DataRow In dsAll_checklist.Tables(0).Rows
                                            ' For any input_type other than 0, the limits and
                                            ' nominal value are blanked, so they show only for
                                            ' input type 0.
                                            intInput_Type = IIf(IsDBNull(dr5("input_type")), 0, dr5("input_type"))
                                            If intInput_Type <> 0 Then
                                                dr5("upper_limit") = DBNull.Value
                                                dr5("lower_limit") = DBNull.Value
                                                dr5("nominal_value") = DBNull.Value
                                            End If
                                            ' For input types 1, 2 and 8, an entered value of 1 or
                                            ' 0 is replaced by fixed texts and other values stay
                                            ' as they are. A conversion failure leaves the row
                                            ' unchanged.
                                            If intInput_Type = 1 Or intInput_Type = 2 Or intInput_Type = 8 Then
                                                Try
                                                    ' A null entered value becomes -1, so it matches
                                                    ' neither branch.
                                                    intEntered_Value = IIf(IsDBNull(dr5("entered_value")), -1, dr5("entered_value"))
                                                    If intEntered_Value = 1 Then
                                                        dr5("entered_value") = tlFensavo.Tl(2996)
                                                    ElseIf intEntered_Value = 0 Then
                                                        dr5("entered_value") = tlFensavo.Tl(2997)
                                                    End If
                                                Catch ex As Exception

                                                End Try
                                            End If

                                            Try
                                                intChecklist_status = IIf(IsDBNull(dr5("checklist_status")), -1, dr5("checklist_status"))
                                            Catch ex As Exception
                                                intChecklist_status = -1
                                            End Try
                                            ' Statuses 0 to 5 each get their own text; a null,
                                            ' unreadable or other value shows "-".
                                            Select Case intChecklist_status
                                                Case 0
                                                    dr5("status_text") = tlFensavo.Tl(3271)
                                                Case 1
                                                    dr5("status_text") = tlFensavo.Tl(3272)
                                                Case 2
                                                    dr5("status_text") = tlFensavo.Tl(3273)
                                                Case 3
                                                    dr5("status_text") = tlFensavo.Tl(3274)
                                                Case 4
                                                    dr5("status_text") = tlFensavo.Tl(3275)
                                                Case 5
                                                    dr5("status_text") = tlFensavo.Tl(3276)
                                                Case Else
                                                    dr5("status_text") = "-"
                                            End Select

                                        Next

                                        ' This binds the filtered dataset and sets the column
                                        ' captions of this action's subreport.
                                        xMain.DataSource = dsAll_checklist
                                        xMain.lblDeviation.Text = tlFensavo.Tl(1044)
                                        xMain.lblEmployee_no.Text = tlFensavo.Tl(3174)
                                        xMain.lblEntered_value.Text = tlFensavo.Tl(3278)
                                        xMain.lblFinsihed_date.Text = tlFensavo.Tl(4861)
                                        xMain.lblLower_limit.Text = tlFensavo.Tl(3638)
                                        xMain.lblNominal_value.Text = tlFensavo.Tl(3637)
                                        xMain.lblQuestion.Text = tlFensavo.Tl(942)
                                        xMain.lblStatus.Text = tlFensavo.Tl(32)

                                        ' The subreport title comes from row 0 only: create date,
                                        ' description, machine id with its description, status
                                        ' description, then work order and part number when
                                        ' present.
                                        Dim strDate As String
                                        Dim tid As Date
                                        ' When create_date is not a Date, the cast throws and the
                                        ' raw value is used instead, or "-" when it is null.
                                        Try
                                            tid = dsAll_checklist.Tables(0).Rows(0)("create_date")
                                            strDate = tid.ToString("yyyy-MM-dd HH:mm")
                                        Catch ex As Exception
                                            strDate = IIf(IsDBNull(dsAll_checklist.Tables(0).Rows(0)("create_date")), "-", dsAll_checklist.Tables(0).Rows(0)("create_date"))
                                        End Try
                                        xMain.lblTitle.Text = strDate

                                        xMain.lblTitle.Text &= " - " & dsAll_checklist.Tables(0).Rows(0)("description")
                                        xMain.lblTitle.Text &= " - " & IIf(IsDBNull(dsAll_checklist.Tables(0).Rows(0)("machine_id")), "", dsAll_checklist.Tables(0).Rows(0)("machine_id")) & ": " & IIf(IsDBNull(dsAll_checklist.Tables(0).Rows(0)("machine_description")), "", dsAll_checklist.Tables(0).Rows(0)("machine_description"))
                                        xMain.lblTitle.Text &= " - " & IIf(IsDBNull(dsAll_checklist.Tables(0).Rows(0)("status_description")), "-", dsAll_checklist.Tables(0).Rows(0)("status_description").ToString())
                                        ' A null work order or part number is left out rather than
                                        ' adding an empty " - " segment.
                                        If Not IsDBNull(dsAll_checklist.Tables(0).Rows(0)("work_order_no")) Then
                                            xMain.lblTitle.Text = xMain.lblTitle.Text + " - " + dsAll_checklist.Tables(0).Rows(0)("work_order_no")
                                        End If
                                        If Not IsDBNull(dsAll_checklist.Tables(0).Rows(0)("part_no")) Then
                                            xMain.lblTitle.Text = xMain.lblTitle.Text + " - " + dsAll_checklist.Tables(0).Rows(0)("part_no")
                                        End If
                                        xMain.lblUpper_limit.Text = tlFensavo.Tl(3636) 'Övre gränsvärde
                                        xSubReportMain.ReportSource = xMain
                                        xSubReportMain.CanGrow = True


                                        ' Each action gets its own GroupFooterBand holding its
                                        ' subreport, added to xMainHeader in the order the actions
                                        ' were returned; KeepTogether keeps the band on one page
                                        ' where it fits.
                                        Dim band1 As New DevExpress.XtraReports.UI.GroupFooterBand
                                        band1.KeepTogether = True
                                        band1.HeightF = xSubReportMain.HeightF
                                        band1.Controls.Add(xSubReportMain)
                                        xMainHeader.Bands.Add(band1)
                                    End If
                                End If
                            End If


                        Next

                        ' After the loop, the nested counts are flattened into the
                        ' DeviationSummation table that the deviation subreport shows.
                        If bolShow_deviation_summation Then


                            logg("clsReport_follow_up_checklist - generate_report, creating new table for deviation sumation", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                            Try

                                ' dsAll_deviation_summation starts as Nothing in this method, so
                                ' the table is built fresh on each run.
                                If dsAll_deviation_summation Is Nothing Then
                                    dsAll_deviation_summation = New DataSet
                                    Dim tbl1 As New DataTable("DeviationSummation")
                                    tbl1.Columns.Add("machine_id", Type.GetType("System.String"))
                                    tbl1.Columns.Add("activity", Type.GetType("System.Int32"))
                                    tbl1.Columns.Add("activity_name", Type.GetType("System.String"))
                                    tbl1.Columns.Add("quantity", Type.GetType("System.Int32"))
                                    tbl1.Columns.Add("question", Type.GetType("System.String"))
                                    tbl1.Columns.Add("part_no", Type.GetType("System.String"))
                                    dsAll_deviation_summation.Tables.Add(tbl1)


                                End If

                                Dim intCount = 0
                                logg("clsReport_follow_up_checklist - generate_report, looping through dictionaries for deviation sumation", Nothing, "yyyy-MM-dd HH:mm:ss", "")

                                For Each pair In dictDeviation_count
                                    For Each pair2 In pair.Value
                                        For Each pair3 In pair2.Value
                                            Dim drNew As DataRow
                                            drNew = dsAll_deviation_summation.Tables(0).NewRow()
                                            drNew("machine_id") = pair2.Key
                                            drNew("activity") = pair.Key
                                            drNew("quantity") = pair3.Value
                                            ' A missing lookup entry gives an empty question or
                                            ' activity name.
                                            drNew("question") = IIf(Not xLines_record_no.ContainsKey(pair3.Key), "", xLines_record_no.Item(pair3.Key))
                                            drNew("activity_name") = IIf(Not xAction_id.ContainsKey(pair.Key), "", xAction_id.Item(pair.Key))
                                            ' Parts are joined with ", ", so P1 and P2 give "P1,
                                            ' P2".
                                            Dim strParts As String = ""
                                            If dictDeviation_parts.ContainsKey(pair.Key) AndAlso
                                                dictDeviation_parts(pair.Key).ContainsKey(pair2.Key) AndAlso
                                                dictDeviation_parts(pair.Key)(pair2.Key).ContainsKey(pair3.Key) Then
                                                For Each strP In dictDeviation_parts(pair.Key)(pair2.Key)(pair3.Key)
                                                    If strParts = "" Then
                                                        strParts &= strP
                                                    Else
                                                        strParts &= ", " & strP
                                                    End If
                                                Next
                                            End If
                                            drNew("part_no") = strParts
                                            intCount += 1
                                            dsAll_deviation_summation.Tables(0).Rows.Add(drNew)

                                        Next
                                    Next
                                Next
                                logg("clsReport_follow_up_checklist - generate_report, creating new band, deviation sumation, row count: " & dsAll_deviation_summation.Tables(0).Rows.Count, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                ' The subreport already sits in its band, so binding it now shows
                                ' the finished totals. A failure in this block is logged, and the
                                ' report is exported without the summation data.
                                xDeviation.DataSource = dsAll_deviation_summation.Tables(0)
                                xDeviation.DataMember = dsAll_deviation_summation.Tables(0).TableName

                            Catch ex As Exception
                                logg("exception occured in clsReport_follow_up_checklist - generate_report, creating deviationsummary band, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                LeaveBreadCrumbs("Errors occurred clsReport_follow_up_checklist - generate_report", Bugsnag.BreadcrumbType.Log, Nothing)
                                bugsnagClient.Notify(ex)

                            End Try
                        End If

                    End If
                End If


                ' xMainHeader becomes the exported report, including every band and subreport
                ' added above.
                rptReport = xMainHeader
                rptReport.ExportToPdf(msMemory_stream)
                ' Rewinds the stream so the PDF is read from its first byte.
                msMemory_stream.Position = 0
            End If
        Catch ex As Exception
            ' A failure anywhere after the filters are built lands here, and the return value
            ' still stays True.
            logg("Could not show report in clsReport_follow_up_checklist - generate_report, message = " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_follow_up_checklist - generate_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try

        Return bolReturn
    End Function

    ''' <summary>
    ''' Declares the selection controls on a two-column grid, mostly as pairs with X 0 for "from"
    ''' and X 1 for "to", one pair per row starting after the standard date and time controls.
    ''' </summary>
    Protected Overrides Sub addReportSelectionControls()
        Dim intBegin_row As Integer
        ' The returned row number is the starting Y for the controls below, and it grows by one
        ' after each row.
        intBegin_row = add_selection_standard_controls("date_and_time", "standard", False, False, True)
        Dim intRows_location As Integer = -1
        ' The rows text box goes in column 1 on the same row as tipTime_interval_picker. If that
        ' control is absent, the rows box is not added; if several match, the last one decides.
        For Each dc In lstSelection_components
            If dc.name = "tipTime_interval_picker" Then intRows_location = dc.location.Y
        Next
        If intRows_location <> -1 Then
            Dim ctlRows_location As New clsDataObjectContainer("txtRows", New Point(1, intRows_location), clsDataObjectContainer.enmContainerType.TextEdit, clsData.enmDataType.None, tlFensavo.Tl(7185))
            lstSelection_components.Add(ctlRows_location)
        End If


        ' Status combos add a "-" none entry, with "-" as both value and description, which
        ' prepare turns into an empty bound.
        Dim ctlInternal_activities_status As New clsDataObjectContainer("cmbInternal_activities_status_ttv", New Point(0, intBegin_row), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.InternalActivityStatus, tlFensavo.Tl(3187))
        ctlInternal_activities_status.AddNone = True
        ctlInternal_activities_status.NoneValue = "-"
        ctlInternal_activities_status.NoneDescription = "-"
        lstSelection_components.Add(ctlInternal_activities_status)
        Dim ctlInternal_activities_status_to As New clsDataObjectContainer("cmbInternal_activities_status_end_ttv", New Point(1, intBegin_row), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.InternalActivityStatus, tlFensavo.Tl(3188))
        ctlInternal_activities_status_to.AddNone = True
        ctlInternal_activities_status_to.NoneValue = "-"
        ctlInternal_activities_status_to.NoneDescription = "-"
        lstSelection_components.Add(ctlInternal_activities_status_to)
        intBegin_row += 1

        ' Type combos use the same "-" none entry, and prepare normalises it the same way.
        Dim ctlInternal_activities_type As New clsDataObjectContainer("cmbInternal_activities_type_ttv", New Point(0, intBegin_row), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.InternalActivityType, tlFensavo.Tl(3185))
        ctlInternal_activities_type.AddNone = True
        ctlInternal_activities_type.NoneValue = "-"
        ctlInternal_activities_type.NoneDescription = "-"
        lstSelection_components.Add(ctlInternal_activities_type)
        Dim ctlInternal_activities_type_end As New clsDataObjectContainer("cmbInternal_activities_type_end_ttv", New Point(1, intBegin_row), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.InternalActivityType, tlFensavo.Tl(3186))
        ctlInternal_activities_type_end.AddNone = True
        ctlInternal_activities_type_end.NoneValue = "-"
        ctlInternal_activities_type_end.NoneDescription = "-"
        lstSelection_components.Add(ctlInternal_activities_type_end)
        intBegin_row += 1

        ' Part combos also offer "-", but prepare does not convert it, so "-" is passed as the
        ' part bound.
        Dim ctlFrom_part As New clsDataObjectContainer("cmbPart_from_ttv", New Point(0, intBegin_row), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Part, tlFensavo.Tl(3191))
        ctlFrom_part.AddNone = True
        ctlFrom_part.NoneValue = "-"
        ctlFrom_part.NoneDescription = "-"
        lstSelection_components.Add(ctlFrom_part)
        Dim ctlTo_part As New clsDataObjectContainer("cmbPart_to_ttv", New Point(1, intBegin_row), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Part, tlFensavo.Tl(3192))
        ctlTo_part.AddNone = True
        ctlTo_part.NoneValue = "-"
        ctlTo_part.NoneDescription = "-"
        lstSelection_components.Add(ctlTo_part)
        intBegin_row += 1

        ' Activity combos offer no none entry.
        Dim ctlFrom_activity As New clsDataObjectContainer("cmbActivity_from_ttv", New Point(0, intBegin_row), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.InternalActivityWithChecklist, tlFensavo.Tl(3250))
        lstSelection_components.Add(ctlFrom_activity)
        Dim ctlTo_activity As New clsDataObjectContainer("cmbActivity_to_ttv", New Point(1, intBegin_row), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.InternalActivityWithChecklist, tlFensavo.Tl(3251))
        lstSelection_components.Add(ctlTo_activity)
        intBegin_row += 1

        ' The list and summary switches both start checked.
        Dim ctlFollow_up_checklist_list As New clsDataObjectContainer("cbxFollowup_checklist_list", New Point(0, intBegin_row), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(3894))
        ctlFollow_up_checklist_list.checkEditChecked = True
        lstSelection_components.Add(ctlFollow_up_checklist_list)
        Dim ctlFollow_up_checklist_summary As New clsDataObjectContainer("cbxFollowup_checklist_summary", New Point(1, intBegin_row), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(3893))
        ctlFollow_up_checklist_summary.checkEditChecked = True
        lstSelection_components.Add(ctlFollow_up_checklist_summary)
        intBegin_row += 1

        ' Work order bounds are free text, passed on without conversion.
        Dim ctlWorkorder_from As New clsDataObjectContainer("txtInternal_activities_wo_start", New Point(0, intBegin_row), clsDataObjectContainer.enmContainerType.TextEdit, clsData.enmDataType.None, tlFensavo.Tl(3189))
        lstSelection_components.Add(ctlWorkorder_from)
        Dim ctlWorkorder_to As New clsDataObjectContainer("txtInternal_activities_wo_end", New Point(1, intBegin_row), clsDataObjectContainer.enmContainerType.TextEdit, clsData.enmDataType.None, tlFensavo.Tl(3190))
        lstSelection_components.Add(ctlWorkorder_to)
        intBegin_row += 1
        ' Multi-select status. prepare reads it as cmbMulti_select_checklist_status, and
        ' generate_report splits it on "::;;::".
        Dim ctl_multiselect_status As New clsDataObjectContainer("cmbMulti_select_checklist_status", New Point(0, intBegin_row), clsDataObjectContainer.enmContainerType.CheckedComboBoxEdit, clsData.enmDataType.InternalActivityStatus, tlFensavo.Tl(32))
        lstSelection_components.Add(ctl_multiselect_status)
        ' Deviation summation switch; when checked, action ids are fetched even without the list.
        Dim ctl_deviation_summation As New clsDataObjectContainer("cbxFollowup_checklist_show_deviation_summation", New Point(1, intBegin_row), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(6551))
        lstSelection_components.Add(ctl_deviation_summation)
        intBegin_row += 1
        ' The multi-select part types become the part_type_id fragment in generate_report.
        Dim ctl_multiselect_part_type As New clsDataObjectContainer("cmbMulti_select_part_type", New Point(0, intBegin_row), clsDataObjectContainer.enmContainerType.CheckedComboBoxEdit, clsData.enmDataType.PartType, tlFensavo.Tl(3646))
        lstSelection_components.Add(ctl_multiselect_part_type)
        intBegin_row += 1
    End Sub
End Class
