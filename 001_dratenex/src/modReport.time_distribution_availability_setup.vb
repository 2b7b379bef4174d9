' Turns the saved form values in dictXml into parameter sets for four reports: a stop-reason time
' graph, two availability-per-week reports and a setup-time deviation report. Each generate
' function reads tags through get_tag_from_dictionary and splits each combo value into a code
' (get_value_in_string) and a description (get_value_in_string_end). It stores the results in
' module-level fields shared across the partial module, such as strStart_date, dteStart_date and
' strDepartment_from, then passes them to a report builder and returns that builder's string. A
' field this file does not reassign keeps whatever an earlier call left in it.
Imports dratenex.modShared

Partial Module modReport

#Region "GENERATE_FUNCTIONS"

    ''' <summary>
    ''' Reads the date, time and range tags, then calls time_per_stopreason_report_graph. The report
    ''' receives strStart_date and strStop_date as rebuilt near the end of this function, so the
    ''' earlier assignments here only fill the shared fields along the way.
    ''' </summary>
    Private Function generate_time_distribution_department_graph_report() As String
        ' Left(...,10) keeps the first ten characters, the date part of a yyyy-MM-dd style value,
        ' and midnight is appended so the range begins at the start of that day.
        strStart_date = Microsoft.VisualBasic.Left(get_tag_from_dictionary("dtpStart_date", ""), 10) + " 00:00:00"
        dteStart_date = CDate(strStart_date)
        ' The stop date is padded to 23:59:59, so a one-day range covers the whole day.
        strStop_date = Microsoft.VisualBasic.Left(get_tag_from_dictionary("dtpStop_date", ""), 10) + " 23:59:59"
        dteStop_date = CDate(strStop_date)
        ' Each range bound is read twice from the same combo tag: once for its code and once for
        ' its description text.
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
        ' This checks only that the key exists. If the key is present but holds empty text,
        ' DateTime.Parse throws and the exception leaves this function.
        If dictXml.ContainsKey("dtpStart_time") Then
            ' The date part of one tag and the time part of another are joined as text and
            ' implicitly converted back to a Date, using the current culture's short date and long
            ' time formats.
            dteStart_date = DateTime.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString + " " + DateTime.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString
        Else
            dteStart_date = DateTime.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString
        End If
        If dictXml.ContainsKey("dtpStop_time") Then
            dteStop_date = DateTime.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString + " " + DateTime.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString
        Else
            dteStop_date = DateTime.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString
        End If
        strShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
        strShift_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbShift_from", ""))
        strShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
        strShift_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbShift_to", ""))
        ' The tool range is set only when this key is present. Otherwise strTool_id_from and
        ' strTool_id_to keep their previous values.
        If dictXml.ContainsKey("cmbTool_id_from") And dictXml.ContainsKey("cmbTool_id_from") Then
            strTool_id_from = get_value_in_string(get_tag_from_dictionary("cmbTool_id_from", ""))
            strTool_id_to = get_value_in_string(get_tag_from_dictionary("cmbTool_id_to", ""))
        End If

        ' Boolean.Parse accepts only True or False text, in any case, so a missing or empty
        ' checkbox tag raises an exception here.
        bolRun_time = Boolean.Parse(get_tag_from_dictionary("cbxRun_time_choice", ""))
        ' Right(...,9) keeps the last nine characters. For a value ending in a clock time such as
        ' 14:30:00, that is the time plus the one character before it.
        strStart_time = Microsoft.VisualBasic.Right(get_tag_from_dictionary("dtpStart_time", ""), 9)
        strStart_date = Microsoft.VisualBasic.Left(get_tag_from_dictionary("dtpStart_date", ""), 10)
        strStop_time = Microsoft.VisualBasic.Right(get_tag_from_dictionary("dtpStop_time", ""), 9)
        strStop_date = Microsoft.VisualBasic.Left(get_tag_from_dictionary("dtpStop_date", ""), 10)


        ' The date and time text are merged and normalized to yyyy-MM-dd HH:mm:ss. The call below
        ' converts this back with CDate, so both halves must parse together.
        strStart_date = CDate(strStart_date + " " + strStart_time).ToString("yyyy-MM-dd HH:mm:ss")
        strStop_date = CDate(strStop_date + " " + strStop_time).ToString("yyyy-MM-dd HH:mm:ss")


        strRes = time_per_stopreason_report_graph(bolRun_time, strDepartment_from, strDepartment_description_from, strDepartment_to, strDepartment_description_to, strCategory_from, strCategory_description_from, strCategory_to, strCategory_description_to, strZone_from, strZone_description_from, strZone_to, strZone_description_to, strMachine_from, strMachine_description_from, strMachine_to, strMachine_description_to, strShift_from, strShift_description_from, strShift_to, strShift_description_to, CDate(strStart_date), CDate(strStop_date))

        Return strRes
    End Function
    ''' <summary>
    ''' Builds the first availability-per-week report. Unlike the other reports, its start and stop
    ''' bounds are passed as raw text, not as dates.
    ''' </summary>
    Private Function generate_availability_per_week_report() As String
        ' Only the first six characters of the start and stop text boxes are kept. They are passed
        ' through unparsed and unchecked.
        strStart_date = Microsoft.VisualBasic.Left(get_tag_from_dictionary("txtStart_date", ""), 6)
        strStop_date = Microsoft.VisualBasic.Left(get_tag_from_dictionary("txtStop_date", ""), 6)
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
        ' Shift codes are read before shift descriptions here. The order does not matter because
        ' each call reads the same tag on its own.
        strShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
        strShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
        strShift_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbShift_from", ""))
        strShift_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbShift_to", ""))

        ' The argument order must match machine_eff_week_report's parameter list exactly, since
        ' every argument is a String and a swap would not be caught.
        strRes = machine_eff_week_report(strDepartment_from, strDepartment_description_from, strDepartment_to, strDepartment_description_to, strCategory_from, strCategory_description_from, strCategory_to, strCategory_description_to, strZone_from, strZone_description_from, strZone_to, strZone_description_to, strMachine_from, strMachine_description_from, strMachine_to, strMachine_description_to, strShift_from, strShift_description_from, strShift_to, strShift_description_to, strStart_date, strStop_date)

        Return strRes
    End Function

    ''' <summary>
    ''' Builds the second availability-per-week report. It adds layout, grouping, production-time,
    ''' availability-level and comparison-period options to the usual ranges. Each option falls back
    ''' to a fixed default when reading it throws, so a bad or missing value never stops the report.
    ''' </summary>
    Private Function generate_availability_per_week_report_2() As String
        Dim intId As Integer
        Dim intGrouping_term_time As Integer
        Dim intGrouping_term_object As Integer
        Dim intProd_time As Integer
        ' -1 is the value handed over when an availability level cannot be read. It is set here
        ' and again in each Catch.
        Dim intAvailability_from_level As Integer = -1
        Dim intAvailability_to_level As Integer = -1
        ' These stay empty in this function. They are only handed to the title placeholder
        ' replacement.
        Dim strOrgenisational_unit As String = ""
        Dim strOrgenisational_unit_description As String = ""
        Dim bolCom_timespan As Boolean
        Dim dteCom_start_date As Date
        Dim dteCom_stop_date As Date
        Dim intCom_layout_id As Integer
        Dim strAvailability_data_type As String
        Dim strTemp_title As String
        ' A time is appended only when the lookup returns non-empty text. Otherwise the start is
        ' midnight of the chosen date.
        If Not String.IsNullOrEmpty(get_tag_from_dictionary("dtpStart_time", "")) Then
            dteStart_date = DateTime.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString + " " + DateTime.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString
        Else
            dteStart_date = DateTime.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString
        End If
        If Not String.IsNullOrEmpty(get_tag_from_dictionary("dtpStop_time", "")) Then
            dteStop_date = DateTime.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString + " " + DateTime.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString
        Else
            dteStop_date = DateTime.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString
        End If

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
        strShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
        strShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
        strShift_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbShift_from", ""))
        strShift_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbShift_to", ""))

        Try
            ' CInt throws on empty or non-numeric text, so a missing layout choice becomes -1.
            intId = CInt(get_tag_from_dictionary("rvlcLayout_chooser", ""))
        Catch ex As Exception
            intId = -1
        End Try
        Try
            intGrouping_term_time = CInt(get_tag_from_dictionary("cmbGrouping_term_time", ""))
        Catch ex As Exception
            ' Unlike the other numeric options, the time grouping falls back to 3, not -1.
            intGrouping_term_time = 3
        End Try
        Try
            intGrouping_term_object = CInt(get_tag_from_dictionary("cmbGrouping_term_object", ""))
        Catch ex As Exception
            intGrouping_term_object = -1
        End Try
        Try
            ' Only the text before the first colon is converted. For example, "2:some label" gives
            ' 2, and text without a colon is converted whole.
            intProd_time = CInt(get_tag_from_dictionary("cmbProduction_time_chooser", "").Split(":"c)(0))
        Catch ex As Exception
            intProd_time = -1
        End Try

        Try
            ' The level is the code part of the combo value. If that code is not an integer, the
            ' Catch sets -1.
            intAvailability_from_level = CInt(get_value_in_string(get_tag_from_dictionary("cmbFrom_availability_level", "")))
        Catch ex As Exception
            intAvailability_from_level = -1
        End Try
        Try
            intAvailability_to_level = CInt(get_value_in_string(get_tag_from_dictionary("cmbTo_availability_level", "")))
        Catch ex As Exception
            intAvailability_to_level = -1
        End Try

        Try
            ' CBool of empty or unrecognized text throws, which leaves the comparison switched
            ' off.
            bolCom_timespan = CBool(get_tag_from_dictionary("cbxComparing_timespan", ""))
        Catch ex As Exception
            bolCom_timespan = False
        End Try
        ' The comparison period is built the same way as the main period. On any parse failure,
        ' each bound becomes Now, which includes the current time of day rather than midnight.
        Try
            If Not String.IsNullOrEmpty(get_tag_from_dictionary("dtpSecond_start_time", "")) Then
                dteCom_start_date = DateTime.Parse(get_tag_from_dictionary("dtpSecond_start_date", "")).ToShortDateString + " " + DateTime.Parse(get_tag_from_dictionary("dtpSecond_start_time", "")).ToLongTimeString
            Else
                dteCom_start_date = DateTime.Parse(get_tag_from_dictionary("dtpSecond_start_date", "")).ToShortDateString
            End If
        Catch ex As Exception
            dteCom_start_date = Now
        End Try
        Try
            If Not String.IsNullOrEmpty(get_tag_from_dictionary("dtpSecond_stop_time", "")) Then
                dteCom_stop_date = DateTime.Parse(get_tag_from_dictionary("dtpSecond_stop_date", "")).ToShortDateString + " " + DateTime.Parse(get_tag_from_dictionary("dtpSecond_stop_time", "")).ToLongTimeString
            Else
                dteCom_stop_date = DateTime.Parse(get_tag_from_dictionary("dtpSecond_stop_date", "")).ToShortDateString
            End If
        Catch ex As Exception
            dteCom_stop_date = Now
        End Try
        ' The layout for the comparison period falls back to -1, like the main layout.
        Try
            intCom_layout_id = CInt(get_tag_from_dictionary("rvlcSecond_layout_chooser", ""))
        Catch ex As Exception
            intCom_layout_id = -1
        End Try
        Try
            ' The "availability" fallback applies only if the lookup itself raises. An empty
            ' result is passed on as empty text.
            strAvailability_data_type = get_tag_from_dictionary("cmbAvailability_data_type", "")
        Catch ex As Exception
            strAvailability_data_type = "availability"
        End Try
        Try
            ' The title template's placeholders are filled from the selected ranges and main
            ' dates, and the two comparison-date placeholders are filled afterwards. Any exception
            ' while doing so leaves the title empty rather than failing the report.
            strTemp_title = get_tag_from_dictionary("txtReport_title", "")
            replace_title_placeholders_with_data(strTemp_title, strDepartment_from, strDepartment_to, strZone_from, strZone_to, strCategory_from, strCategory_to, strMachine_from, strMachine_to, strShift_from, strShift_to, dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"), dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"), strOrgenisational_unit, strOrgenisational_unit_description)
            strTemp_title = strTemp_title.Replace("<%date_from_2%>", dteCom_start_date.ToString("yyyy-MM-dd HH:mm:ss"))
            strTemp_title = strTemp_title.Replace("<%date_to_2%>", dteCom_stop_date.ToString("yyyy-MM-dd HH:mm:ss"))
        Catch ex As Exception
            strTemp_title = ""
        End Try
        ' strReport_title is a shared field, and it is assigned before machine_eff_week_report_2
        ' runs.
        strReport_title = strTemp_title

        ' All dates are passed as yyyy-MM-dd HH:mm:ss text. The argument order must match the
        ' callee's parameter list, because many neighbouring parameters share a type.
        strRes = machine_eff_week_report_2(strDepartment_from, strDepartment_description_from, strDepartment_to, strDepartment_description_to, strCategory_from, strCategory_description_from, strCategory_to, strCategory_description_to,
                                           strZone_from, strZone_description_from, strZone_to, strZone_description_to, strMachine_from, strMachine_description_from, strMachine_to, strMachine_description_to,
                                           strShift_from, strShift_description_from, strShift_to, strShift_description_to, dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"), dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"), intId, intGrouping_term_time, intGrouping_term_object,
                                           intProd_time, bolCom_timespan, dteCom_start_date.ToString("yyyy-MM-dd HH:mm:ss"), dteCom_stop_date.ToString("yyyy-MM-dd HH:mm:ss"), intCom_layout_id, intAvailability_from_level, intAvailability_to_level, strAvailability_data_type)

        Return strRes
    End Function

    ''' <summary>
    ''' Builds the setup-time deviation report. Optional tags are checked with ContainsKey and given
    ''' defaults when absent. An unusable deviation value shows a message and returns "ok" without
    ''' building the report.
    ''' </summary>
    Private Function generate_setup_time_deviation_report() As String
        Dim strSetup_type_from As String = ""
        Dim strSetup_type_to As String = ""
        Dim strDeviation_type As String = ""
        Dim strAllowed_negative_deviation As String = ""
        Dim strAllowed_positive_deviation As String = ""
        Dim bolExclude_orders As Boolean = False
        Dim strDate_choice As String = ""
        Dim strGrouping_term As String = ""
        Dim bolShow_summation As Boolean = False

        Dim strOrgenisational_unit As String = ""
        Dim strOrgenisational_unit_description As String = ""
        Dim strTemp_title As String
        ' These locals hide the shared shift fields inside this function, so the title
        ' placeholders always receive empty shift values here.
        Dim strShift_from As String = ""
        Dim strShift_to As String = ""

        ' A time is appended only when the lookup returns non-empty text, as in the second
        ' availability report.
        If Not String.IsNullOrEmpty(get_tag_from_dictionary("dtpStart_time", "")) Then
            dteStart_date = DateTime.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString + " " + DateTime.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString
        Else
            dteStart_date = DateTime.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString
        End If
        If Not String.IsNullOrEmpty(get_tag_from_dictionary("dtpStop_time", "")) Then
            dteStop_date = DateTime.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString + " " + DateTime.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString
        Else
            dteStop_date = DateTime.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString
        End If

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
        ' When a setup type bound is absent, empty text is passed instead.
        If dictXml.ContainsKey("cmbSetup_type_from") Then
            strSetup_type_from = get_value_in_string(get_tag_from_dictionary("cmbSetup_type_from", ""))
        Else
            strSetup_type_from = ""
        End If
        If dictXml.ContainsKey("cmbSetup_type_to") Then
            strSetup_type_to = get_value_in_string(get_tag_from_dictionary("cmbSetup_type_to", ""))
        Else
            strSetup_type_to = ""
        End If

        ' The deviation type is taken as the code part of the tag. Type "1" lets the deviation
        ' checks below accept non-numeric text.
        If dictXml.ContainsKey("cbxDeviation_type") Then
            strDeviation_type = get_value_in_string(get_tag_from_dictionary("cbxDeviation_type", ""))
        Else
            strDeviation_type = ""
        End If

        ' When present, the tag must be text CBool understands, or the exception leaves this
        ' function.
        If dictXml.ContainsKey("cbxExclude_orders") Then
            bolExclude_orders = CBool(get_tag_from_dictionary("cbxExclude_orders", ""))
        Else
            bolExclude_orders = False
        End If
        ' A negative deviation is accepted when the type is "1" or the text is numeric. Every
        ' minus sign is stripped first, so "-5" and "5" both give 5. The converted number is
        ' stored back into a String variable.
        If dictXml.ContainsKey("txtAllowed_negative_deviation") Then
            Dim strTemp = get_tag_from_dictionary("txtAllowed_negative_deviation", "")
            If strDeviation_type = "1" Or IsNumeric(strTemp) Then
                strTemp = strTemp.Replace("-", "")
                strAllowed_negative_deviation = StringToDouble(strTemp)
            Else
                ' The warning is shown only when the output is not going to PDF. Either way, "ok"
                ' is returned and no report is built.
                If Not bolToPdf Then MsgBox(tlFensavo.Tl(3621), MsgBoxStyle.Exclamation)
                Return "ok"
            End If
        Else
            strAllowed_negative_deviation = ""
        End If
        ' The positive bound keeps any minus sign, so "-5" stays negative, unlike the negative
        ' bound above.
        If dictXml.ContainsKey("txtAllowed_positive_deviation") Then
            Dim strTemp = get_tag_from_dictionary("txtAllowed_positive_deviation", "")
            If strDeviation_type = "1" Or IsNumeric(strTemp) Then
                strAllowed_positive_deviation = StringToDouble(strTemp)
            Else
                If Not bolToPdf Then MsgBox(tlFensavo.Tl(3621), MsgBoxStyle.Exclamation)
                Return "ok"
            End If
        Else
            strAllowed_positive_deviation = ""
        End If

        ' Without a date choice, "1" is used.
        If dictXml.ContainsKey("cmbDate_choice") Then
            strDate_choice = get_tag_from_dictionary("cmbDate_choice", "")
        Else
            strDate_choice = "1"
        End If

        ' This value is read straight from dictXml rather than through get_tag_from_dictionary, so
        ' it is passed through as stored. Without the key, "-" is used.
        If dictXml.ContainsKey("cmbGrouping_term") Then
            strGrouping_term = dictXml("cmbGrouping_term")
        Else
            strGrouping_term = "-"
        End If
        ' CBool on the stored value throws if it is not boolean or numeric text.
        If dictXml.ContainsKey("cbxShow_summation") Then
            bolShow_summation = CBool(dictXml("cbxShow_summation"))
        Else
            bolShow_summation = False
        End If

        ' The title is built without the comparison-date placeholders used in the availability
        ' report, and it becomes empty if the replacement throws.
        Try
            strTemp_title = get_tag_from_dictionary("txtReport_title", "")
            replace_title_placeholders_with_data(strTemp_title, strDepartment_from, strDepartment_to, strZone_from, strZone_to, strCategory_from, strCategory_to, strMachine_from, strMachine_to, strShift_from, strShift_to, dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"), dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"), strOrgenisational_unit, strOrgenisational_unit_description)
        Catch ex As Exception
            strTemp_title = ""
        End Try
        strReport_title = strTemp_title

        ' Each date goes through ToString and back through CDate, so it round-trips via the
        ' current culture's text format. No shift range is passed to this report.
        strRes = setup_time_deviation_report(strDepartment_from, strDepartment_description_from, strDepartment_to, strDepartment_description_to, strCategory_from, strCategory_description_from, strCategory_to, strCategory_description_to,
                                             strZone_from, strZone_description_from, strZone_to, strZone_description_to, strMachine_from, strMachine_description_from, strMachine_to, strMachine_description_to,
                                             CDate(dteStart_date.ToString), CDate(dteStop_date.ToString), strSetup_type_from, strSetup_type_to, strDeviation_type, strAllowed_negative_deviation, strAllowed_positive_deviation,
                                             bolExclude_orders, strDate_choice, strGrouping_term, bolShow_summation)

        ' The builder's result is returned unchanged. Only the deviation checks above return "ok"
        ' early.
        Return strRes

    End Function

#End Region
End Module
