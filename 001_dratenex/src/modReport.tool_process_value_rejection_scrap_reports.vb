' Builds several reports from the saved report settings: the tool report, the process-value
' analysis, the rejection (scrap) chart, the historical process log and the time-distribution
' stop-reason list. Each generate_ function reads control values from the settings dictionary
' through get_tag_from_dictionary, normalizes dates, ranges and multi-select lists, and passes
' them to a report routine or web-service call, returning a status string. Dates, ranges, titles
' and results go into variables not declared in these methods, such as strStart_date,
' dteStart_date, strTool_id_from, strReport_title and strRes, so they stay set after the call and
' the next report overwrites them. The bolToPdf flag decides between on-screen output with message
' boxes and PDF output without dialogs. scrap_chart is the only public function and is what
' generate_rejection_report ends in.
Imports dotnetCHARTING
Imports dratenex.modXml
Imports WinForms = System.Windows.Forms
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPdfViewer
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPivotGrid.Localization
Imports DevExpress.XtraReports.UI
Imports DevExpress.DataAccess.ConnectionParameters
Imports DevExpress.DataAccess.Sql
Imports DevExpress.XtraEditors
Imports DrateNex.modOffline_state

Partial Module modReport




#Region "Funktioner"
    ''' <summary>
    ''' Collects the tool report filters and passes them to tool_report_2, returning its result. The
    ''' date range is widened to whole days, the multi-select service codes become a list of
    ''' integers, and the layout id falls back to -1 when its tag cannot be converted.
    ''' </summary>
    Private Function generate_tool_report(ByVal new_version As Boolean) As String
        Dim str_ServiceList As New List(Of Integer)
        Dim report_layout_id As Integer = -1

        ' Only the first ten characters of the date tag are kept, so any time part is dropped and
        ' the start of the day is appended; CDate then throws if those ten characters are not a
        ' date.
        strStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " 00:00:00"
        dteStart_date = CDate(strStart_date)

        ' Same truncation as the start date, but padded to the last second of the day so records
        ' from the whole stop date fall inside the range.
        strStop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " 23:59:59"
        dteStop_date = CDate(strStop_date)

        strTool_id_from = get_tag_from_dictionary("cmbTool_id_from", "")
        strTool_id_to = get_tag_from_dictionary("cmbTool_id_to", "")

        Dim strTool_description_from As String
        Dim strTool_description_to As String

        Dim strTool_type_from_id As String
        Dim strTool_type_from_description As String
        ' The same combo tag is read twice: get_value_in_string supplies the id and
        ' get_value_in_string_end the description, and both go to tool_report_2.
        strTool_type_from_id = get_value_in_string(get_tag_from_dictionary("cmbTool_type_from", ""))
        strTool_type_from_description = get_value_in_string_end(get_tag_from_dictionary("cmbTool_type_from", ""))

        Dim strTool_type_to_id As String
        Dim strTool_type_to_description As String
        strTool_type_to_id = get_value_in_string(get_tag_from_dictionary("cmbTool_type_to", ""))
        strTool_type_to_description = get_value_in_string_end(get_tag_from_dictionary("cmbTool_type_to", ""))

        Dim strTool_service_id As String
        strTool_service_id = get_value_in_string(get_tag_from_dictionary("cmbTool_service_number", ""))

        Dim intTool_marginal_to_intervall As Integer
        ' A blank or non-numeric margin becomes 0 instead of raising an error.
        If Not Integer.TryParse(get_tag_from_dictionary("txtTool_marginal_to_intervall", ""), intTool_marginal_to_intervall) Then
            intTool_marginal_to_intervall = 0
        End If

        Dim bolInclude_service_interval As Boolean

        Dim strTitle As String


        ' Codes are converted with CInt one at a time; an unparsable code throws, the empty Catch
        ' ends the loop, and only the codes before it stay in the list. For the pieces 3, x, 5 the
        ' list holds just 3.
        Try

            For Each strService_code As String In Split(get_tag_from_dictionary("cmbMulti_select_service", ""), strString_separator)
                ' Empty pieces, such as the one a trailing separator produces, are skipped.
                If strService_code = "" Then
                Else
                    str_ServiceList.Add(CInt(strService_code))
                End If
            Next
        Catch ex As Exception

        End Try
        ' This parse is not guarded: a tag holding anything other than True or False makes
        ' Boolean.Parse throw out of this method.
        bolInclude_service_interval = Boolean.Parse(get_tag_from_dictionary("cbxInclude_service_interval", ""))

        'report_layout_id
        Try
            ' CInt fails on an empty or non-numeric tag, so a missing layout choice ends up as -1.
            report_layout_id = CInt(get_tag_from_dictionary("ucReport_layout", ""))
        Catch ex As Exception
            report_layout_id = -1
        End Try

        ' A failed lookup or placeholder replacement leaves an empty title instead of aborting the
        ' report.
        Try

            strTitle = get_tag_from_dictionary("txtReport_title", "")
            ' The ten empty strings sit where the time-distribution report passes department,
            ' zone, category, machine and shift ranges, so only the date and tool placeholders
            ' receive data here.
            replace_title_placeholders_with_data(strTitle, "", "", "", "", "", "", "", "", "", "", dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"), dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"), strTool_id_from, strTool_id_to)
        Catch ex As Exception
            strTitle = ""
        End Try
        ' The title is kept in strReport_title rather than passed as an argument.
        strReport_title = strTitle

        ' The result is stored in strRes as well as returned.
        strRes = tool_report_2(strTool_id_from, strTool_description_from, strTool_id_to, strTool_description_to, strTool_type_from_id, strTool_type_from_description, strTool_type_to_id, strTool_type_to_description, bolInclude_service_interval, dteStart_date, dteStop_date, intTool_marginal_to_intervall, strTool_service_id, str_ServiceList, report_layout_id)

        Return strRes
    End Function

    ''' <summary>
    ''' Validates the process-value analysis settings and, when validation answers OK, exports the
    ''' analysis through process_value_analysis_excel. Returns "error" when no process value is
    ''' selected or an exception occurs, otherwise StrMessage.
    ''' </summary>
    Private Function generate_process_value_analysis_report() As String

        Try

            ' These date variables get whole-day bounds, but validation and export receive the raw
            ' date tags read further down.
            strStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " 00:00:00"
            dteStart_date = CDate(strStart_date)

            strStop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " 23:59:59"
            dteStop_date = CDate(strStop_date)

            Dim strTool_id As String
            Dim strTool_type As String
            Dim strTool_description As String
            Dim strStartdate As String
            Dim strStopdate As String
            Dim strPart_from As String
            Dim strPart_to As String
            Dim strMachine As String
            Dim report_layout_id As String

            ' The selection list separates values with "%"; replacing it with ":" gives a
            ' colon-separated string, e.g. "A%B" becomes "A:B".
            Dim strProcess_values As String = get_tag_from_dictionary("lstProcess_values_selected", "")
            If IsNothing(strProcess_values) Then
                strProcess_values = ""
            End If
            strProcess_values = strProcess_values.Replace("%", ":")

            ' With nothing selected the message box appears only when bolToPdf is off, and the
            ' method stops before any validation.
            If strProcess_values.Length = 0 Then
                If bolToPdf = False Then
                    MsgBox(tlFensavo.Tl(1659) + " " + tlFensavo.Tl(1596), MsgBoxStyle.Exclamation, "Fensavo")
                End If

                Return "error"
            End If

            ' Tool and machine keep only the id part of their combo tags, while part and
            ' work-order bounds are passed as stored.
            strTool_id = get_value_in_string(get_tag_from_dictionary("cmbTool_id_from", ""))
            strStartdate = get_tag_from_dictionary("dtpStart_date", "")
            strStopdate = get_tag_from_dictionary("dtpStop_date", "")
            strPart_from = get_tag_from_dictionary("cmbPart_from", "")
            strPart_to = get_tag_from_dictionary("cmbPart_to", "")
            strMachine = get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))

            Dim strProcessWorkOrderFrom = get_tag_from_dictionary("cmbProcess_work_order_no_from", "")
            Dim strProcessWorkOrderTo = get_tag_from_dictionary("cmbProcess_work_order_no_to", "")

            strRes = validate_process_parameters(strTool_id, strTool_type, strTool_description, strStartdate, strStopdate, strPart_from,
                                                 strPart_to, strMachine, report_layout_id)

            ' UCase makes the check case-insensitive, so "ok" or "Ok" also passes; any other
            ' answer is kept in StrMessage and returned.
            If UCase(strRes) = "OK" Then
                strRes = process_value_analysis_excel(strTool_id, strTool_type, strTool_description, strStartdate, strStopdate, strPart_from,
                                                      strPart_to, strMachine, report_layout_id, usFensavo.Username, strProcessWorkOrderFrom, strProcessWorkOrderTo, strProcess_values)
            Else
                StrMessage = strRes
            End If
        Catch exception As Exception
            ' Any exception, including a failed CDate on the date tags, is logged and reported as
            ' "error".
            logg("Exception in modReport - generate_process_value_analysis_report, message: " & exception.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Return "error"
        End Try

        Return StrMessage
    End Function

    ''' <summary>
    ''' Gathers the rejection filters and draws the scrap chart through scrap_chart, returning its
    ''' status. Range bounds come from the id part of each combo tag, and the start and stop moments
    ''' join the date part of the date tags with the time part of the time tags.
    ''' </summary>
    Private Function generate_rejection_report() As String

        Dim bolShow_percentage_good_qty As Boolean = False
        Dim show_cycles As Boolean = False
        Dim strScrap_reason As String = ""
        Dim weighted_scrap As Boolean = False
        strDepartment_from = get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
        strDepartment_to = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
        strZone_from = get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
        strZone_to = get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
        strCategory_from = get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
        strCategory_to = get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
        strMachine_from = get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
        strMachine_to = get_value_in_string(get_tag_from_dictionary("cmbMachine_to", ""))
        strShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
        strShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))

        ' Without the scrap-reason key the filter stays empty, which in scrap_chart also changes
        ' the mode passed to update_scrap_chart.
        If dictXml.ContainsKey("cmbScrap_reason") Then
            strScrap_reason = get_value_in_string(get_tag_from_dictionary("cmbScrap_reason", ""))
        Else
            strScrap_reason = ""
        End If

        ' A "-" in a tool tag becomes an empty tool bound. IIf evaluates both branches, so each
        ' tag is looked up twice. Unlike the time-distribution report, the whole tag is used, not
        ' its id part.
        strTool_id_from = IIf(get_tag_from_dictionary("cmbTool_id_from", "") <> "-", get_tag_from_dictionary("cmbTool_id_from", ""), "")
        strTool_id_to = IIf(get_tag_from_dictionary("cmbTool_id_to", "") <> "-", get_tag_from_dictionary("cmbTool_id_to", ""), "")

        ' These two flags are parsed without a guard, so a value other than True or False throws
        ' out of the method; weighted_scrap below is guarded and falls back to False.
        bolShow_percentage_good_qty = Boolean.Parse(get_tag_from_dictionary("cbxShow_percentage_good_qty", "false"))

        show_cycles = Boolean.Parse(get_tag_from_dictionary("cbxShow_cycles", "false"))

        Try
            weighted_scrap = Boolean.Parse(get_tag_from_dictionary("cbxWeighted_scrap", "false"))
        Catch ex As Exception
            weighted_scrap = False
        End Try

        ' Right keeps the last nine characters of the time tag and Left the first ten of the date
        ' tag, so the code relies on the date opening and the time closing those strings.
        strStart_time = Right(get_tag_from_dictionary("dtpStart_time", ""), 9)
        strStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10)

        strStop_time = Right(get_tag_from_dictionary("dtpStop_time", ""), 9)
        strStop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10)

        ' The moments stay text here; scrap_chart hands these strings to the web service without
        ' converting them.
        strStart_date = strStart_date & " " & strStart_time
        strStop_date = strStop_date & " " & strStop_time

        ' Passing Nothing for the card numbers makes scrap_chart build its title from the filter
        ' ranges.
        strRes = scrap_chart(strMachine_from, strMachine_to, strDepartment_from, strDepartment_to, strZone_from, strZone_to, strCategory_from, strCategory_to, strShift_from, strShift_to, strStart_date, strStop_date, bolShow_percentage_good_qty, Nothing, strScrap_reason, strTool_id_from, strTool_id_to, show_cycles, weighted_scrap)

        Return strRes
    End Function

    ''' <summary>
    ''' Fetches scrap data from the web service for the given ranges, draws it as a stacked chart on
    ''' a new frmReports_graph, and either shows the form or prints the chart to PDF. Returns "ok"
    ''' on success, a translated message from tlFensavo when the data set is not valid, and "failed"
    ''' when an exception was caught.
    ''' </summary>
    Public Function scrap_chart(ByVal machine_from As String, ByVal machine_to As String, ByVal strDepartment_from As String, ByVal strDepartment_to As String, ByVal strzone_from As String, ByVal strzone_to As String, ByVal strcategory_from As String, ByVal strcategory_to As String, ByVal strShift_from As String, ByVal strshift_to As String, ByVal dtdate_from As String, ByVal dtDate_to As String, ByVal bolShow_percentage_good_qty As Boolean,
                        ByVal strCard_no() As String, ByVal strScrap_reason As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal show_cycles As Boolean, ByVal weighted_scrap As Boolean) As String

        Dim strRes As String = "failed"
        Dim dsScrap As New DataSet()
        Dim strChart_title As String = ""
        ' The current timeout is saved so the Finally block can restore it; objws is not local to
        ' this method, and the longer limit is meant to cover only this call.
        Dim intTimeout As Integer = objws.Timeout
        Try
            objws.Timeout = 180000 '3 minutes
            dsScrap = objws.fensavo_scrap_chart_16_1_91(StrCompany_id, StrCompany_key, usFensavo.Username, machine_from, machine_to, strDepartment_from, strDepartment_to, strzone_from, strzone_to, strcategory_from, strcategory_to, strShift_from, strshift_to, dtdate_from, dtDate_to, Nothing, strScrap_reason, tool_id_from, tool_id_to, bolShow_percentage_good_qty, show_cycles)

            ' Times are converted only for a valid data set, before any values reach the chart.
            If ds_is_valid(dsScrap) Then
                convertFromLocalToDBTime(dsScrap)


                Dim frmReports_Graph As New frmReports_graph()
                frmReports_Graph.lblReports_graph.Text = ""

                ' Only this first title line goes to the form label; the filter details appended
                ' below appear only in the chart's title box.
                If bolShow_percentage_good_qty Then
                    strChart_title = tlFensavo.Tl(65) & " " & tlFensavo.Tl(1791)
                Else
                    strChart_title = tlFensavo.Tl(574) & " " & LCase$(tlFensavo.Tl(65))
                End If

                frmReports_Graph.lblReports_graph.Text = strChart_title

                ' With no card numbers the title lists every filter range on its own line, adding
                ' the tool line only when a tool start bound is given; with card numbers the title
                ' is replaced by them, e.g. {"12", "15"} gives "12, 15".
                If IsNothing(strCard_no) Then
                    strChart_title = strChart_title & vbCrLf & CStr(tlFensavo.Tl(2)) & ": " & strDepartment_from & " - " & strDepartment_to
                    strChart_title = strChart_title & vbCrLf & CStr(tlFensavo.Tl(332)) & ": " & strcategory_from & " - " & strcategory_to
                    strChart_title = strChart_title & vbCrLf & CStr(tlFensavo.Tl(331)) & ": " & strzone_from & " - " & strzone_to
                    strChart_title = strChart_title & vbCrLf & CStr(tlFensavo.Tl(1)) & ": " & machine_from & " - " & machine_to
                    strChart_title = strChart_title & vbCrLf & CStr(tlFensavo.Tl(197)) & ": " & strShift_from & " - " & strshift_to
                    strChart_title = strChart_title & vbCrLf & CStr(tlFensavo.Tl(41)) & ": " & dtdate_from.ToString & " - " & dtDate_to.ToString
                    If tool_id_from <> "" Then
                        strChart_title = strChart_title & vbCrLf & CStr(tlFensavo.Tl(777)) & ": " & tool_id_from & " - " & tool_id_to
                    End If
                Else
                    strChart_title = String.Join(", ", strCard_no)
                End If

                chart_default(frmReports_Graph.chReports, strChart_title, "", "", 0, 0)
                ' A stacked Y scale makes the series drawn by update_scrap_chart accumulate on
                ' each other at each X value.
                frmReports_Graph.chReports.YAxis.Scale = dotnetCHARTING.WinForms.Scale.Stacked
                ' The fourth argument is True only when no scrap reason is set and percentage mode
                ' is off; a set scrap reason forces False in either mode, and percentage mode
                ' without a reason also gives False.
                If Len(strScrap_reason) > 0 Then
                    update_scrap_chart(frmReports_Graph.chReports, dsScrap, bolShow_percentage_good_qty, False, weighted_scrap)
                ElseIf Not bolShow_percentage_good_qty Then
                    update_scrap_chart(frmReports_Graph.chReports, dsScrap, bolShow_percentage_good_qty, True, weighted_scrap)
                Else

                    update_scrap_chart(frmReports_Graph.chReports, dsScrap, bolShow_percentage_good_qty, False, weighted_scrap)
                End If

                ' The title box gets a bold 10-point generic sans-serif font, and X tick labels
                ' use the library's automatic rotation.
                Dim fam As FontFamily = FontFamily.GenericSansSerif
                frmReports_Graph.chReports.TitleBox.Label.Font = New Font(fam, 10, FontStyle.Bold)

                frmReports_Graph.chReports.XAxis.TickLabelMode = dotnetCHARTING.WinForms.TickLabelMode.AutoRotate

                ' The refresh comes after all settings so the chart is rendered with them before
                ' it is printed or shown.
                frmReports_Graph.chReports.RefreshChart()


                ' In PDF mode the form is never shown. It is disposed in Finally even when
                ' print_chart_to_pdf throws, and that exception still reaches the outer Catch. In
                ' interactive mode the form is shown non-modally and the method returns at once.
                If bolToPdf Then
                    Try
                        print_chart_to_pdf(frmReports_Graph.chReports, strFile_name, False, strFile_path)
                    Finally
                        frmReports_Graph.Dispose()
                    End Try
                Else
                    frmReports_Graph.Show()
                End If
                ' "ok" is set only after output succeeded, so a print failure leaves strRes at
                ' "failed".
                strRes = "ok"
            Else
                strRes = tlFensavo.Tl(1662)
            End If
        Catch ex As Exception

            ' Errors are logged, left as a breadcrumb and sent to Bugsnag, then swallowed; the
            ' caller only sees "failed".
            logg("Errors occurred in scrap_chart, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred modReport - scrap_chart", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            ' Restores the saved timeout on every path, including after exceptions.
            objws.Timeout = intTimeout
        End Try

        Return strRes

    End Function

    ''' <summary>
    ''' Opens the historical process data window for the chosen process values, machine, time span
    ''' and optional work order, operation, part and material filters. The selection is merged from
    ''' the list box and the radio-button user control into one colon-separated string. In PDF mode
    ''' nothing is fetched or shown and "ok" is still returned; "error" comes back only when no
    ''' process value is chosen.
    ''' </summary>
    Private Function generate_process_log_report() As String


        Dim dsProcess_values As DataSet = New DataSet()
        Dim str_process_values_list As New List(Of String)

        strStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " 00:00:00"
        dteStart_date = CDate(strStart_date)

        strStop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " 23:59:59"
        dteStop_date = CDate(strStop_date)


        Dim str_mmms_parts As DataSet

        ' Same "%" to ":" conversion as the analysis report.
        Dim strMulti_select_process_values As String = get_tag_from_dictionary("lstProcess_values_selected", "")
        If IsNothing(strMulti_select_process_values) Then
            strMulti_select_process_values = ""
        End If
        strMulti_select_process_values = strMulti_select_process_values.Replace("%", ":")

        Dim strUserControlRadioButtons = get_tag_from_dictionary("ucpceProcessValues", "")
        If IsNothing(strUserControlRadioButtons) Then
            strUserControlRadioButtons = ""
        End If

        ' The user control separates its values with "::;;::"; after the replacement "C::;;::D"
        ' reads "C:D", matching the list format.
        strUserControlRadioButtons = strUserControlRadioButtons.Replace("::;;::", ":")

        ' A ":" joins the two parts unless the list part is empty or already ends in one, e.g.
        ' "A:B" plus "C:D" gives "A:B:C:D", while an empty list part gives just "C:D".
        If Not String.IsNullOrEmpty(strUserControlRadioButtons) Then
            If strMulti_select_process_values.Length > 0 AndAlso Not strMulti_select_process_values.EndsWith(":") Then
                strMulti_select_process_values += ":"
            End If
            strMulti_select_process_values += strUserControlRadioButtons
        End If

        ' Checked after merging, so a choice in either control is enough.
        If strMulti_select_process_values.Length = 0 Then
            If bolToPdf = False Then
                MsgBox(tlFensavo.Tl(1659) + " " + tlFensavo.Tl(1596), MsgBoxStyle.Exclamation, "Fensavo")
            End If

            Return "error"
        End If


        strStart_time = Right(get_tag_from_dictionary("dtpStart_time", ""), 9)
        strStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10)

        strStop_time = Right(get_tag_from_dictionary("dtpStop_time", ""), 9)
        strStop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10)

        ' Unlike the rejection report, date and time go through CDate and are reformatted as
        ' yyyy-MM-dd HH:mm:ss, so the service gets one fixed format; an unparsable combination
        ' throws out of the method, as there is no Try here.
        strStart_date = CDate(strStart_date & " " & strStart_time).ToString("yyyy-MM-dd HH:mm:ss")
        strStop_date = CDate(strStop_date & " " & strStop_time).ToString("yyyy-MM-dd HH:mm:ss")

        Dim report_layout_id As Integer
        Try
            ' This report reads its layout from rvlcLayout_chooser, not from ucReport_layout as
            ' the tool report does; an unusable value again gives -1.
            report_layout_id = CInt(get_tag_from_dictionary("rvlcLayout_chooser", ""))
        Catch ex As Exception
            report_layout_id = -1
        End Try

        Dim strWork_order_from As String
        Dim strWork_order_to As String

        Dim strOperation_from As String
        Dim strOperation_to As String

        Dim strPart_from As String
        Dim strPart_to As String

        ' If any lookup throws, all six bounds are reset to empty, including ones already read.
        Try
            strWork_order_from = get_tag_from_dictionary("txtWork_order_from", "")
            strWork_order_to = get_tag_from_dictionary("txtWork_order_to", "")
            strOperation_from = get_tag_from_dictionary("txtOperation_from", "")
            strOperation_to = get_tag_from_dictionary("txtOperation_to", "")
            strPart_from = get_tag_from_dictionary("txtPart_from", "")
            strPart_to = get_tag_from_dictionary("txtPart_to", "")
        Catch ex As Exception
            strWork_order_from = ""
            strWork_order_to = ""
            strOperation_from = ""
            strOperation_to = ""
            strPart_from = ""
            strPart_to = ""
        End Try

        ' Materials are sent as a one-column "Materials" table. Several pieces give one row per
        ' non-empty piece, e.g. M1, separator, M2 gives two rows and M1 with a trailing separator
        ' gives one; a single non-empty value gives one row; an empty tag leaves str_mmms_parts as
        ' Nothing, and any error here is ignored.
        Try
            Dim strMaterial_ids As String = get_tag_from_dictionary("cmbMulti_select_material_no", "")

            Dim materials As String() = Split(strMaterial_ids, StrString_separator)
            If materials.Length > 1 Then
                str_mmms_parts = New DataSet()
                Dim tblPart_list As DataTable = New DataTable("Materials")
                str_mmms_parts.Tables.Add(tblPart_list)

                str_mmms_parts.Tables("Materials").Columns.Add(New DataColumn("material"))
                For Each strMaterial_no As String In materials
                    If strMaterial_no = "" Then
                    Else

                        Dim rowFile_settings As DataRow = str_mmms_parts.Tables("Materials").NewRow
                        rowFile_settings("material") = strMaterial_no
                        str_mmms_parts.Tables("Materials").Rows.Add(rowFile_settings)

                    End If
                Next

            ElseIf Not String.IsNullOrEmpty(strMaterial_ids) Then

                str_mmms_parts = New DataSet()
                Dim tblPart_list As DataTable = New DataTable("Materials")
                str_mmms_parts.Tables.Add(tblPart_list)

                str_mmms_parts.Tables("Materials").Columns.Add(New DataColumn("material"))

                Dim rowFile_settings As DataRow = str_mmms_parts.Tables("Materials").NewRow
                rowFile_settings("material") = strMaterial_ids
                str_mmms_parts.Tables("Materials").Rows.Add(rowFile_settings)

            End If

        Catch ex As Exception

        End Try


        ' The whole fetch and display step is skipped in PDF mode.
        If bolToPdf = False Then
            Dim strMachine As String = get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
            dsProcess_values = objws.fensavo_get_historical_process_values_16_1_122(StrCompany_id, StrCompany_key, strMachine, strMulti_select_process_values, strStart_date, strStop_date, strWork_order_from, strWork_order_to, strOperation_from, strOperation_to, strPart_from, strPart_to, str_mmms_parts)
            ' Here times are converted before ds_is_valid is checked, the reverse of the order in
            ' scrap_chart.
            convertFromLocalToDBTime(dsProcess_values)
            If ds_is_valid(dsProcess_values) Then
                ' The form receives the machine id, the data set and the layout id through an
                ' object initializer and is shown non-modally.
                Dim frmHistProcesdata As New frmHistorical_process_data With {.machine_id = strMachine, .historical_process_data = dsProcess_values, .layoutID = report_layout_id}
                frmHistProcesdata.Show()
            Else
                ' An empty or invalid result goes to show_three_second_message instead of opening
                ' the data window.
                Dim msg As String = tlFensavo.Tl(6782)
                Dim message_window As Control = Nothing
                show_three_second_message(msg, message_window, Nothing, 6)
            End If
        End If

        Return "ok"
    End Function

    ''' <summary>
    ''' Gathers department, category, zone, machine, shift, tool, part, variant and card-number
    ''' ranges plus machine and stop-reason selections, and passes them with ids and descriptions to
    ''' time_per_stopreason_report_list_2. Returns that result, or "error" after logging any
    ''' exception.
    ''' </summary>
    Private Function generate_time_distribution_department_list_report_2() As String 'REport 142
        Try
            strStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " 00:00:00"
            dteStart_date = CDate(strStart_date)

            strStop_date = Left(get_tag_from_dictionary("dtpStop_time", ""), 10) & " 23:59:59"
            dteStop_date = CDate(strStop_date)

            ' Each range bound is read twice from the same combo tag: get_value_in_string gives
            ' the id and get_value_in_string_end the description passed next to it.
            strDepartment_from = get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
            strDepartment_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment", ""))

            strDepartment_to = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
            strDepartment_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment_to", ""))

            strCategory_from = get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
            strCategory_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_from", ""))

            strCategory_to = get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
            strCategory_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_to", ""))

            strZone_from = get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
            strZone_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbZone_from", ""))

            strZone_to = get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
            strZone_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbZone_to", ""))

            strMachine_from = get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
            strMachine_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbMachine", ""))

            strMachine_to = get_value_in_string(get_tag_from_dictionary("cmbMachine_to", ""))
            strMachine_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbMachine_to", ""))
            ' dteStart_date is rebuilt from the date tag plus, when present, the time tag; the
            ' string converts back to a Date implicitly, so without a time tag it falls at
            ' midnight. These values feed only the title placeholders; the report itself receives
            ' the strings formed further down.
            If dictXml.ContainsKey("dtpStart_time") Then
                dteStart_date = DateTime.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString & " " & DateTime.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString
            Else
                dteStart_date = DateTime.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString
            End If
            If dictXml.ContainsKey("dtpStop_time") Then
                dteStop_date = DateTime.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " " & DateTime.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString
            Else
                dteStop_date = DateTime.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString
            End If

            strShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
            strShift_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbShift_from", ""))

            strShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
            strShift_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbShift_to", ""))


            ' The combo tool bounds are used only when both keys exist; otherwise both start
            ' empty.
            If dictXml.ContainsKey("cmbTool_id_from") And dictXml.ContainsKey("cmbTool_id_to") Then
                strTool_id_from = get_value_in_string(get_tag_from_dictionary("cmbTool_id_from", ""))
                strTool_id_to = get_value_in_string(get_tag_from_dictionary("cmbTool_id_to", ""))
            Else
                strTool_id_from = ""
                strTool_id_to = ""
            End If


            ' An unparsable run-time flag throws into the outer Catch, so the whole report ends as
            ' "error".
            bolRun_time = Boolean.Parse(get_tag_from_dictionary("cbxRun_time_choice", ""))


            ' The text-field tool tags are read with the combo values as the second argument, and
            ' what they return replaces the tool bounds.
            strTool_id_from = get_tag_from_dictionary("txtTool_id_from", strTool_id_from)
            strTool_id_to = get_tag_from_dictionary("txtTool_id_to", strTool_id_to)

            strPart_no_from = get_tag_from_dictionary("cmbPart_from", "")
            strPart_no_to = get_tag_from_dictionary("cmbPart_to", "")
            strVariant = get_value_in_string(get_tag_from_dictionary("cmbVariant", ""))

            ' Card numbers are trimmed of surrounding spaces.
            strStart_card_no = Trim(get_tag_from_dictionary("txtFrom_card_no", ""))
            strEnd_card_no = Trim(get_tag_from_dictionary("txtTo_card_no", ""))

            ' Same Right and Left split as the other reports, then CDate and reformatting to
            ' yyyy-MM-dd HH:mm:ss; the report gets these strings converted back with CDate.
            strStart_time = Right(get_tag_from_dictionary("dtpStart_time", ""), 9)
            strStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10)

            strStop_time = Right(get_tag_from_dictionary("dtpStop_time", ""), 9)
            strStop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10)

            strStart_date = CDate(strStart_date & " " & strStart_time).ToString("yyyy-MM-dd HH:mm:ss")
            strStop_date = CDate(strStop_date & " " & strStop_time).ToString("yyyy-MM-dd HH:mm:ss")

            ' On any error the machine list is cleared so a partial selection is never passed on;
            ' the stop-reason list below keeps whatever was added before an error.
            Dim str_machine_list As New List(Of String)
            Try
                For Each strMachine_id As String In Split(get_tag_from_dictionary("cmbMulti_select_machines", ""), StrString_separator)
                    If strMachine_id = "" Then
                    Else

                        str_machine_list.Add(strMachine_id)
                    End If
                Next
            Catch ex As Exception
                str_machine_list.Clear()
            End Try

            Dim str_stoppreason_list As New List(Of String)
            Try
                For Each strStop_reason As String In Split(get_tag_from_dictionary("cmbMulti_select_stopreason", ""), StrString_separator)
                    If strStop_reason = "" Then
                    Else

                        str_stoppreason_list.Add(strStop_reason)
                    End If
                Next
            Catch ex As Exception

            End Try

            Dim strTitle As String
            ' Unlike the tool report, every range is filled into the title placeholders.
            Try
                strTitle = get_tag_from_dictionary("txtReport_title", "")
                replace_title_placeholders_with_data(strTitle, strDepartment_from, strDepartment_to,
                                                 strZone_from, strZone_to, strCategory_from, strCategory_to,
                                                 strMachine_from, strMachine_to, strShift_from, strShift_to, dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"), dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"), strTool_id_from, strTool_id_to)
            Catch ex As Exception
                strTitle = ""
            End Try
            strReport_title = strTitle


            strRes = time_per_stopreason_report_list_2(bolRun_time,
                                                       strDepartment_from, strDepartment_description_from, strDepartment_to, strDepartment_description_to,
                                                       strCategory_from, strCategory_description_from, strCategory_to, strCategory_description_to,
                                                       strZone_from, strZone_description_from, strZone_to, strZone_description_to,
                                                       strMachine_from, strMachine_description_from, strMachine_to, strMachine_description_to,
                                                       strShift_from, strShift_description_from, strShift_to, strShift_description_to,
                                                       CDate(strStart_date), CDate(strStop_date),
                                                       strTool_id_from, strTool_id_to,
                                                       strPart_no_from, strPart_no_to, strVariant, strStart_card_no, strEnd_card_no,
                                                       str_machine_list, str_stoppreason_list)


            Return strRes
        Catch ex As Exception
            ' ex.InnerException?.Message adds the inner message when there is one and nothing
            ' otherwise.
            logg("Exception in modReport - generate_time_distribution_department_list_report, message: " & vbCrLf & ex.Message & vbCrLf & ex.InnerException?.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred modReport - generate_time_distribution_department_list_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        ' Reached only through the Catch, since the Try block returns on success.
        Return "error"
    End Function

#End Region

End Module
