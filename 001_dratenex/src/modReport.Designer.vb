Partial Module modReport

    Public Function checklist_action_list_report(ByVal fromStart_date_time As String, ByVal fromStop_date_time As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows As String, ByVal activity_from As String, ByVal activity_to As String, ByVal show_summary As String, ByVal show_checklist As String, ByVal from_wo As String, ByVal to_wo As String, ByVal multiselect_status As String, ByVal show_deviation_summation As Boolean, ByVal strMultiselect_part_type As String) As String
        Dim strReturn As String = "failed"
        Dim intRows As New List(Of Integer)
        Dim ds_checklist As New DataSet
        Dim dsAll_checklist_summary As DataSet
        Dim dsAll_checklist_list As DataSet
        Dim dsAll_checklist As DataSet
        Dim header_rpt As fensavo_report_checklist_follow_up_header
        Dim summary_rpt As fensavo_report_checklist_follow_up_summary
        Dim rptSub_summary As DevExpress.XtraReports.UI.XRSubreport
        Dim strWhere_machine As String = ""
        Try
            logg("modReport - checklist_action_list_report, creating filter string, multiselect: " & multiselect_status, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            If Not String.IsNullOrEmpty(multiselect_status) Then
                Dim arrMultiselect_supplier() = Split(multiselect_status, "::;;::")
                If arrMultiselect_supplier.Length > 0 Then
                    For Each e In arrMultiselect_supplier
                        If e <> "" Then
                            If strWhere_machine = "" Then
                                strWhere_machine = e
                            Else
                                strWhere_machine = strWhere_machine & ", " & e
                            End If
                        End If
                    Next
                End If
            End If
            If Not strWhere_machine = "" Then
                strWhere_machine = "checklist_status in (" & strWhere_machine & ")"
            End If
            logg("modReport - checklist_action_list_report, creating filter string, filter: " & strWhere_machine, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Catch ex As Exception
            logg("exception occured in modReport - checklist_action_list_report, creating filter string, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmClient - checklist_action_list_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
        Dim strWhere_part_type_id As String = ""
        Try
            If Not String.IsNullOrEmpty(strMultiselect_part_type) Then
                Dim arrMultiselect_part_type() = Split(strMultiselect_part_type, "::;;::")
                If arrMultiselect_part_type.Length > 0 Then
                    For Each e In arrMultiselect_part_type
                        If Not e = "" Then
                            If e = "-" Then
                                e = ""
                            End If
                            e = e.Replace("'", "''")
                            If strWhere_part_type_id = "" Then
                                strWhere_part_type_id = "'" & e & "'"
                            Else
                                strWhere_part_type_id = strWhere_part_type_id & ", " & "'" & e & "'"
                            End If
                        End If
                    Next
                End If
            End If
            If Not String.IsNullOrEmpty(strWhere_part_type_id) Then
                strWhere_part_type_id = " and part_type_id in (" & strWhere_part_type_id & ") "
            End If
        Catch ex As Exception
            strWhere_part_type_id = ""
        End Try
        Dim dsDeviation_summary As DataSet = Nothing
        Try
            Try
                If Not String.IsNullOrEmpty(rows) Then
                    Dim strRows_tmp() = rows.Trim().Split(",")
                    For Each r In strRows_tmp
                        If IsNumeric(r) Then
                            intRows.Add(CInt(r))
                        ElseIf r.Contains("-") Then
                            Dim strRows_from_to() = r.Trim().Split("-")
                            Dim intRows_from As Integer = CInt(strRows_from_to(0))
                            Dim intRows_to As Integer = CInt(strRows_from_to(strRows_from_to.Length - 1))
                            For x = intRows_from To intRows_to
                                intRows.Add(x)
                            Next
                        End If
                    Next
                End If
            Catch ex As Exception
                intRows.Clear()
            End Try
            logg(rows & " gives the following rows:", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            For Each r In intRows
                logg(r.ToString(), Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Next

            dsAll_checklist_summary = objws.fensavo_get_internal_activity_follow_up_summary_23_1_0(StrCompany_id, StrCompany_key, fromStart_date_time, fromStop_date_time, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, intRows.ToArray, activity_from, activity_to, from_wo, to_wo, strWhere_part_type_id)
            If Not ds_is_valid(dsAll_checklist_summary) Then
                logg("dsAll_checklist_summy was empty ...", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If
            If ds_is_valid(dsAll_checklist_summary) Then
                Dim dr_summary As DataRow
                dr_summary = dsAll_checklist_summary.Tables(0).Rows(0)
                header_rpt = New fensavo_report_checklist_follow_up_header
                header_rpt.lblActivity.Text = tlFensavo.Tl(28) & ": " & activity_from & " - " & activity_to
                header_rpt.lblAmount.Text = tlFensavo.Tl(574) & ": " & IIf(IsDBNull(dr_summary("total_checklist_rows")), 0, dr_summary("total_checklist_rows")).ToString
                header_rpt.lblCategory.Text = tlFensavo.Tl(332) & ": " & from_cat & " - " & to_cat
                header_rpt.lblCompany.Text = StrCompany_name
                header_rpt.lblCreated_date.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")
                header_rpt.lblDate.Text = tlFensavo.Tl(41) & ": " & fromStart_date_time & " - " & fromStop_date_time
                header_rpt.lblDepartment.Text = tlFensavo.Tl(2) & ": " & from_dep & " - " & to_dep
                header_rpt.lblMachine.Text = tlFensavo.Tl(1) & ": " & from_machine & " - " & to_machine
                header_rpt.lblPart.Text = tlFensavo.Tl(107) & ": " & from_part & " - " & to_part
                header_rpt.lblProportion_cancelled.Text = tlFensavo.Tl(3115) & ": " & FormatPercent(IIf(IsDBNull(dr_summary("proportion_status_cancelled")), 0, dr_summary("proportion_status_cancelled")))
                header_rpt.lblProportion_new.Text = tlFensavo.Tl(3116) & ": " & FormatPercent(IIf(IsDBNull(dr_summary("proportion_status_new")), 0, dr_summary("proportion_status_new")))
                header_rpt.lblProportion_performed.Text = tlFensavo.Tl(3117) & ": " & FormatPercent(IIf(IsDBNull(dr_summary("proportion_status_ok")), 0, dr_summary("proportion_status_ok")))
                header_rpt.lblProportion_with_deviation.Text = tlFensavo.Tl(3118) & ": " & FormatPercent(IIf(IsDBNull(dr_summary("proportion_status_ok_with_deviation")), 0, dr_summary("proportion_status_ok_with_deviation")))
                header_rpt.lblRows.Text = tlFensavo.Tl(4887) & ": " & rows
                header_rpt.lblStatus.Text = tlFensavo.Tl(32) & ": " & from_internal_activity_status & " - " & to_internal_activity_status
                header_rpt.lblWork_order.Text = tlFensavo.Tl(2832) & ": " & from_wo & " - " & to_wo
                If strReport_title = "" Then
                    header_rpt.lblTitle.Text = tlFensavo.Tl(3182)
                    header_rpt.lblTitle_extra.Text = ""
                Else
                    header_rpt.lblTitle.Text = strReport_title
                    header_rpt.lblTitle_extra.Text = tlFensavo.Tl(3182)
                End If
                header_rpt.lblType.Text = tlFensavo.Tl(361) & ": " & from_internal_activity_type
                header_rpt.lblZone.Text = tlFensavo.Tl(331) & ": " & from_zone & " - " & to_zone
                If String.IsNullOrEmpty(show_summary) OrElse show_summary.ToLower = "true" Then
                    dsAll_checklist_list = objws.fensavo_get_internal_activity_follow_up_checklist_summary_23_1_0(StrCompany_id, StrCompany_key, fromStart_date_time, fromStop_date_time, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, intRows.ToArray, activity_from, activity_to, from_wo, to_wo, strWhere_part_type_id)
                    If ds_is_valid(dsAll_checklist_list) Then
                        summary_rpt = New fensavo_report_checklist_follow_up_summary
                        summary_rpt.lblTitle.Text = tlFensavo.Tl(4714)
                        summary_rpt.lblStatus_ok.Text = tlFensavo.Tl(3170)
                        summary_rpt.lblStatus_new.Text = tlFensavo.Tl(3171)
                        summary_rpt.lblStatus_deviation.Text = tlFensavo.Tl(3172)
                        summary_rpt.lblStatus_cancelled.Text = tlFensavo.Tl(3173)
                        summary_rpt.lblDescription.Text = tlFensavo.Tl(19)
                        summary_rpt.lblAmount_of_rows.Text = tlFensavo.Tl(3131)
                        summary_rpt.DataSource = dsAll_checklist_list
                        rptSub_summary = New DevExpress.XtraReports.UI.XRSubreport
                        rptSub_summary.ReportSource = summary_rpt
                        rptSub_summary.CanGrow = True
                        rptSub_summary.TopF = header_rpt.XrLine2.BottomF
                        header_rpt.Detail.Controls.Add(rptSub_summary)
                    End If
                End If
                If String.IsNullOrEmpty(show_checklist) OrElse show_checklist.ToLower = "true" OrElse show_deviation_summation Then
                    dsAll_checklist_list = objws.fensavo_get_internal_activity_checklist_action_id_23_1_0(StrCompany_id, StrCompany_key, fromStart_date_time, fromStop_date_time, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, intRows.ToArray, activity_from, activity_to, from_wo, to_wo, strWhere_part_type_id)
                    If ds_is_valid(dsAll_checklist_list) Then
                        Dim bandTopPosition As Single
                        If rptSub_summary IsNot Nothing Then
                            bandTopPosition = rptSub_summary.BottomF
                        Else
                            bandTopPosition = header_rpt.XrLine2.BottomF
                        End If

                        Dim activityStatus_status As New Dictionary(Of Integer, String) 'activity in keys
                        Dim activityQuestion_question As New Dictionary(Of Integer, String) 'line in keys
                        Dim activityLines_machineAmount As New Dictionary(Of Integer, Dictionary(Of String, Dictionary(Of String, Integer))) 'activity in keys, machine id next and then line. the amount in last
                        Dim activityLinesPartHas_activityLines_machine_part As New Dictionary(Of Integer, Dictionary(Of String, Dictionary(Of Integer, List(Of String)))) 'activity in keys, machine id next and then line. a list of parts in last

                        Dim rptDeviationSummary As fensavo_report_checklist_followup_deviation = Nothing

                        If show_deviation_summation Then
                            rptDeviationSummary = New fensavo_report_checklist_followup_deviation

                            rptDeviationSummary.lblMachine_checklist_header.Text = tlFensavo.Tl(4835)

                            rptDeviationSummary.lblParts.Text = tlFensavo.Tl(84)
                            rptDeviationSummary.lblQuestion.Text = tlFensavo.Tl(434)
                            rptDeviationSummary.lblQuantity.Text = tlFensavo.Tl(574)


                            Dim rptSub_deviationSummations As New DevExpress.XtraReports.UI.XRSubreport
                            rptSub_deviationSummations.ReportSource = rptDeviationSummary
                            rptSub_deviationSummations.CanGrow = True


                            Dim rptUsedGroupFooter As New DevExpress.XtraReports.UI.GroupFooterBand
                            rptUsedGroupFooter.KeepTogether = True
                            rptUsedGroupFooter.HeightF = rptSub_deviationSummations.HeightF

                            rptUsedGroupFooter.Controls.Add(rptSub_deviationSummations)

                            header_rpt.Bands.Add(rptUsedGroupFooter)

                        End If

                        'create groups and details
                        For Each r As DataRow In dsAll_checklist_list.Tables(0).Rows
                            dsAll_checklist = objws.fensavo_get_internal_activity_follow_up_checklist_23_1_0(StrCompany_id, StrCompany_key, fromStart_date_time, fromStop_date_time, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, intRows.ToArray, r("record_link"), from_wo, to_wo, strWhere_part_type_id)


                            Dim rptUsedGroupFooter As DevExpress.XtraReports.UI.GroupFooterBand


                            If show_deviation_summation AndAlso ds_is_valid(dsAll_checklist) Then
                                For Each dr As DataRow In dsAll_checklist.Tables(0).Rows
                                    Try
                                        Dim checklistStatus As String = dr.Item("checklist_status").ToString
                                        Dim machineID As String = dr.Item("machine_id").ToString
                                        Dim activity As Integer = dr.Item("action_id")
                                        Dim description As String = dr.Item("description").ToString
                                        Dim lines_record_no As String = dr.Item("lines_record_no").ToString
                                        Dim question As String = dr.Item("question").ToString
                                        Dim part_no As String = dr.Item("part_no").ToString

                                        If checklistStatus = "4" Or checklistStatus = "5" Then


                                            If Not activityQuestion_question.ContainsKey(CInt(lines_record_no)) Then
                                                activityQuestion_question.Add(CInt(lines_record_no), question)
                                            End If
                                            'create dic of activity 
                                            If Not activityStatus_status.ContainsKey(activity) Then
                                                activityStatus_status.Add(activity, description)
                                            End If
                                            If Not activityLines_machineAmount.ContainsKey(activity) Then
                                                activityLines_machineAmount.Add(activity, New Dictionary(Of String, Dictionary(Of String, Integer)))
                                            End If

                                            If Not activityLines_machineAmount.Item(activity).ContainsKey(machineID) Then
                                                activityLines_machineAmount.Item(activity).Add(machineID, New Dictionary(Of String, Integer))
                                            End If
                                            If Not activityLines_machineAmount.Item(activity).Item(machineID).ContainsKey(lines_record_no) Then
                                                activityLines_machineAmount.Item(activity).Item(machineID).Add(lines_record_no, 1)
                                            Else
                                                activityLines_machineAmount.Item(activity).Item(machineID).Item(lines_record_no) += 1
                                            End If

                                            If Not activityLinesPartHas_activityLines_machine_part.ContainsKey(activity) Then
                                                activityLinesPartHas_activityLines_machine_part.Add(activity, New Dictionary(Of String, Dictionary(Of Integer, List(Of String))))
                                            End If

                                            If Not activityLinesPartHas_activityLines_machine_part.Item(activity).ContainsKey(machineID) Then
                                                activityLinesPartHas_activityLines_machine_part.Item(activity).Add(machineID, New Dictionary(Of Integer, List(Of String)))
                                            End If
                                            If Not activityLinesPartHas_activityLines_machine_part.Item(activity).Item(machineID).ContainsKey(CInt(lines_record_no)) Then
                                                activityLinesPartHas_activityLines_machine_part.Item(activity).Item(machineID).Add(CInt(lines_record_no), New List(Of String))
                                                activityLinesPartHas_activityLines_machine_part.Item(activity).Item(machineID).Item(CInt(lines_record_no)).Add(part_no)
                                            Else
                                                If Not activityLinesPartHas_activityLines_machine_part.Item(activity).Item(machineID).Item(CInt(lines_record_no)).Contains(part_no) Then
                                                    activityLinesPartHas_activityLines_machine_part.Item(activity).Item(machineID).Item(CInt(lines_record_no)).Add(part_no)
                                                End If

                                            End If
                                        End If

                                    Catch ex As Exception
                                        logg("exception occured in modReport - checklist_action_list_report, deviation summation row, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                    End Try
                                Next
                            End If


                            If String.IsNullOrEmpty(show_checklist) OrElse show_checklist.ToLower = "true" Then

                                Dim rptMain As New fensavo_report_checklist_follow_up_main


                                Dim rptSub As New DevExpress.XtraReports.UI.XRSubreport

                                If ds_is_valid(dsAll_checklist) Then
                                    logg("modReport - checklist_action_list_report, pre filter: " & dsAll_checklist.Tables(0).Rows.Count & ", filter: " & strWhere_machine, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                    If (strWhere_machine <> "") Then
                                        Dim dtResult = New DataView(dsAll_checklist.Tables(0), strWhere_machine, Nothing, DataViewRowState.CurrentRows).ToTable()
                                        logg("modReport - checklist_action_list_report, pre filter: " & dsAll_checklist.Tables(0).Rows.Count & ", post filter: " & dtResult.Rows.Count & ", filter: " & strWhere_machine, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                        dsAll_checklist.Tables.Clear()
                                        dsAll_checklist.Tables.Add(dtResult)
                                    End If
                                    If dsAll_checklist.Tables(0).Rows.Count > 0 Then
                                        Dim input_type As Integer = 0
                                        Dim entered_value As Integer = 0
                                        Dim checklist_status As Integer = -1
                                        dsAll_checklist.Tables(0).Columns.Add("status_text", Type.GetType("System.String"))
                                        For Each dr As DataRow In dsAll_checklist.Tables(0).Rows
                                            input_type = IIf(IsDBNull(dr("input_type")), 0, dr("input_type"))
                                            If input_type <> 0 Then
                                                dr("upper_limit") = DBNull.Value
                                                dr("lower_limit") = DBNull.Value
                                                dr("nominal_value") = DBNull.Value
                                            End If
                                            If input_type = 1 Or input_type = 2 Or input_type = 8 Then
                                                Try
                                                    entered_value = IIf(IsDBNull(dr("entered_value")), -1, dr("entered_value"))
                                                    If entered_value = 1 Then
                                                        dr("entered_value") = tlFensavo.Tl(2996)
                                                    ElseIf entered_value = 0 Then
                                                        dr("entered_value") = tlFensavo.Tl(2997)
                                                    End If
                                                Catch ex1 As Exception
                                                End Try
                                            End If
                                            Try
                                                checklist_status = IIf(IsDBNull(dr("checklist_status")), -1, dr("checklist_status"))
                                            Catch ex As Exception
                                                checklist_status = -1
                                            End Try

                                            Select Case checklist_status
                                                Case 0
                                                    dr("status_text") = tlFensavo.Tl(3271)
                                                Case 1
                                                    dr("status_text") = tlFensavo.Tl(3272)
                                                Case 2
                                                    dr("status_text") = tlFensavo.Tl(3273)
                                                Case 3
                                                    dr("status_text") = tlFensavo.Tl(3274)
                                                Case 4
                                                    dr("status_text") = tlFensavo.Tl(3275)
                                                Case 5
                                                    dr("status_text") = tlFensavo.Tl(3276)
                                                Case Else
                                                    dr("status_text") = "-"
                                            End Select

                                        Next

                                        rptMain.DataSource = dsAll_checklist

                                        rptMain.lblDeviation.Text = tlFensavo.Tl(1044)
                                        rptMain.lblEmployee_no.Text = tlFensavo.Tl(3174)
                                        rptMain.lblEntered_value.Text = tlFensavo.Tl(3278)
                                        rptMain.lblFinsihed_date.Text = tlFensavo.Tl(4861)
                                        rptMain.lblLower_limit.Text = tlFensavo.Tl(3638)
                                        rptMain.lblNominal_value.Text = tlFensavo.Tl(3637)
                                        rptMain.lblQuestion.Text = tlFensavo.Tl(942)
                                        rptMain.lblStatus.Text = tlFensavo.Tl(32)
                                        Dim CreateDate As String
                                        Try
                                            Dim dt As Date = dsAll_checklist.Tables(0).Rows(0)("create_date")
                                            CreateDate = dt.ToString("yyyy-MM-dd HH:mm")
                                        Catch ex As Exception
                                            CreateDate = IIf(IsDBNull(dsAll_checklist.Tables(0).Rows(0)("create_date")), "-", dsAll_checklist.Tables(0).Rows(0)("create_date"))
                                        End Try
                                        rptMain.lblTitle.Text = CreateDate
                                        rptMain.lblTitle.Text &= " - " & dsAll_checklist.Tables(0).Rows(0)("description")
                                        rptMain.lblTitle.Text &= " - " & IIf(IsDBNull(dsAll_checklist.Tables(0).Rows(0)("machine_id")), "", dsAll_checklist.Tables(0).Rows(0)("machine_id")) & ": " & IIf(IsDBNull(dsAll_checklist.Tables(0).Rows(0)("machine_description")), "", dsAll_checklist.Tables(0).Rows(0)("machine_description"))
                                        rptMain.lblTitle.Text &= " - " & IIf(IsDBNull(dsAll_checklist.Tables(0).Rows(0)("status_description")), "-", dsAll_checklist.Tables(0).Rows(0)("status_description").ToString)
                                        If Not IsDBNull(dsAll_checklist.Tables(0).Rows(0)("work_order_no")) Then
                                            rptMain.lblTitle.Text = rptMain.lblTitle.Text + " - " + dsAll_checklist.Tables(0).Rows(0)("work_order_no")
                                        End If
                                        If Not IsDBNull(dsAll_checklist.Tables(0).Rows(0)("part_no")) Then
                                            rptMain.lblTitle.Text = rptMain.lblTitle.Text + " - " + dsAll_checklist.Tables(0).Rows(0)("part_no")
                                        End If
                                        rptMain.lblUpper_limit.Text = tlFensavo.Tl(3636)

                                        rptSub.ReportSource = rptMain
                                        rptSub.CanGrow = True

                                        rptUsedGroupFooter = New DevExpress.XtraReports.UI.GroupFooterBand
                                        rptUsedGroupFooter.KeepTogether = True
                                        rptUsedGroupFooter.HeightF = rptSub.HeightF

                                        rptUsedGroupFooter.Controls.Add(rptSub)
                                        header_rpt.Bands.Add(rptUsedGroupFooter)

                                    End If
                                End If
                            End If

                        Next

                        If show_deviation_summation Then

                            logg("modReport - checklist_action_list_report, creating new table for deviation sumation", Nothing, "yyyy-MM-dd HH:mm:ss", "")

                            Try
                                If dsDeviation_summary Is Nothing Then
                                    dsDeviation_summary = New DataSet()
                                    Dim retTable As New DataTable("DeviationSummation")
                                    retTable.Columns.Add("machine_id", Type.GetType("System.String"))
                                    retTable.Columns.Add("activity", Type.GetType("System.Int32"))
                                    retTable.Columns.Add("activity_name", Type.GetType("System.String"))
                                    retTable.Columns.Add("quantity", Type.GetType("System.Int32"))
                                    retTable.Columns.Add("question", Type.GetType("System.String"))
                                    retTable.Columns.Add("part_no", Type.GetType("System.String"))
                                    dsDeviation_summary.Tables.Add(retTable)
                                End If

                                Dim amount_of_rows As Integer = 0

                                logg("modReport - checklist_action_list_report, looping through dictionaries for deviation sumation", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                For Each activity In activityLines_machineAmount
                                    For Each machine In activity.Value
                                        For Each line In machine.Value
                                            Dim nRow As DataRow = dsDeviation_summary.Tables(0).NewRow
                                            nRow("machine_id") = machine.Key
                                            nRow("activity") = activity.Key
                                            nRow("quantity") = line.Value
                                            nRow("question") = IIf(Not activityQuestion_question.ContainsKey(CInt(line.Key)), "", activityQuestion_question(CInt(line.Key)))
                                            nRow("activity_name") = IIf(Not activityStatus_status.ContainsKey(activity.Key), "", activityStatus_status(activity.Key))

                                            Dim strParts As String = ""
                                            If activityLinesPartHas_activityLines_machine_part.ContainsKey(activity.Key) AndAlso activityLinesPartHas_activityLines_machine_part(activity.Key).ContainsKey(machine.Key) AndAlso activityLinesPartHas_activityLines_machine_part(activity.Key)(machine.Key).ContainsKey(CInt(line.Key)) Then
                                                For Each p As String In activityLinesPartHas_activityLines_machine_part(activity.Key)(machine.Key)(CInt(line.Key))
                                                    If strParts = "" Then
                                                        strParts &= p
                                                    Else
                                                        strParts &= ", " & p
                                                    End If
                                                Next
                                            End If
                                            nRow("part_no") = strParts
                                            amount_of_rows += 1
                                            dsDeviation_summary.Tables(0).Rows.Add(nRow)
                                        Next
                                    Next

                                Next
                                logg("modReport - checklist_action_list_report, creating new band, deviation sumation, row count: " & dsDeviation_summary.Tables(0).Rows.Count, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                rptDeviationSummary.DataSource = dsDeviation_summary.Tables(0)
                                rptDeviationSummary.DataMember = dsDeviation_summary.Tables(0).TableName

                            Catch ex As Exception
                                logg("exception occured in modReport - checklist_action_list_report, creating deviationsummary band, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                LeaveBreadCrumbs("Errors occurred frmClient - checklist_action_list_report", Bugsnag.BreadcrumbType.Log, Nothing)
                                bugsnagClient.Notify(ex)

                            End Try

                        End If
                    End If
                End If

                If bolToPdf Then
                    If Not strFile_path.EndsWith(System.IO.Path.DirectorySeparatorChar) And Not strFile_name.StartsWith(System.IO.Path.DirectorySeparatorChar) Then
                        strFile_path &= System.IO.Path.DirectorySeparatorChar
                    End If
                    If Not strFile_name.EndsWith(".pdf") Then
                        strFile_name &= ".pdf"
                    End If
                    header_rpt.CreateDocument()
                    header_rpt.ExportToPdf(strFile_path & strFile_name)
                    header_rpt.Dispose()
                Else
                    Dim printTool = New DevExpress.XtraReports.UI.ReportPrintTool(header_rpt)
                    printTool.ShowRibbonPreview()
                End If
            End If
            strReturn = "ok"
        Catch ex As Exception
            logg("Error checklist_action_list_report, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            strReturn = tlFensavo.Tl(1663) & " " & tlFensavo.Tl(1354)
        End Try
        checklist_action_list_report = strReturn
    End Function
End Module
