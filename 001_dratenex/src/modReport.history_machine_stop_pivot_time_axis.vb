' Builds four filtered reports: a work-order history pivot graph, a scrap history pivot graph, a
' machine-stop pivot graph and a time-axis analysis, plus the dataset for an operation-card
' analysis. Each generate_ method reads the saved filter values through get_tag_from_dictionary
' and dictXml, and splits each combo text into a code and a description with the modShared
' helpers. It stores the results in module-level fields, resolves the report title into
' modReport.strReport_title, and then hands everything to a report function.
' machine_stop_pivot_graph reads that title field when it opens the viewer, so the generate_
' method has to set it first. Failures there are logged, left as breadcrumbs and sent to Bugsnag.
Imports Bugsnag


Partial Module modReport

    ''' <summary>
    ''' Collects the work-order history filters into the module fields and returns the string
    ''' produced by history_work_order_pivot_graph_report; shifts play no part in this report.
    ''' </summary>
    Private Function generate_history_work_order_pivot_graph() As String
        Dim intLayout_id As Integer = -1

        ' Shift fields are blanked because this report has no shift filter; otherwise the title
        ' placeholders below would pick up shift values left over from an earlier report.
        strShift_from = ""
        strShift_to = ""
        ' Only the first ten characters of the picker value are kept, and a midnight time is
        ' appended so the range starts at the very beginning of the chosen day; CDate throws if
        ' those ten characters are not a date.
        strStart_date = Strings.Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " 00:00:00"
        dteStart_date = CDate(strStart_date)

        ' The stop day gets 23:59:59, so the range covers the whole last day, e.g. picking the
        ' same day for both gives a single full day.
        strStop_date = Strings.Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " 23:59:59"
        dteStop_date = CDate(strStop_date)

        ' Each combo is read twice: get_value_in_string yields the code that filters the data, and
        ' get_value_in_string_end yields the description that is shown in the report header.
        strDepartment_from = modShared.get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
        strDepartment_description_from = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbDepartment", ""))
        strDepartment_to = modShared.get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
        strDepartment_description_to = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbDepartment_to", ""))

        strCategory_from = modShared.get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
        strCategory_description_from = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbCategory_from", ""))
        strCategory_to = modShared.get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
        strCategory_description_to = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbCategory_to", ""))

        strZone_from = modShared.get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
        strZone_description_from = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbZone_from", ""))
        strZone_to = modShared.get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
        strZone_description_to = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbZone_to", ""))

        strMachine_from = modShared.get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
        strMachine_description_from = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbMachine", ""))
        strMachine_to = modShared.get_value_in_string(get_tag_from_dictionary("cmbMachine_to", ""))
        strMachine_description_to = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbMachine_to", ""))

        ' The tool descriptions are local Object values rather than module fields, so only this
        ' call sees them; they start as "" in case the helper result is empty.
        Dim tool_id_from_description As Object = ""
        strTool_id_from = modShared.get_value_in_string(get_tag_from_dictionary("cmbTool_id_from", ""))
        tool_id_from_description = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbTool_id_from", ""))
        Dim tool_id_to_description As Object = ""
        strTool_id_to = modShared.get_value_in_string(get_tag_from_dictionary("cmbTool_id_to", ""))
        tool_id_to_description = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbTool_id_to", ""))

        ' The layout id arrives as text and is converted to Integer on assignment; a missing or
        ' non-numeric value throws, and -1 is then passed on as the no-layout marker.
        Try
            intLayout_id = get_tag_from_dictionary("rvlcLayout_chooser", "")
        Catch ex As Exception
            intLayout_id = -1
        End Try

        Dim strReport_title As String
        ' Any failure while reading or filling the title leaves an empty title, and an empty title
        ' keeps the viewer's own heading.
        Try
            strReport_title = get_tag_from_dictionary("txtReport_title", "")
            ' The raw title is passed along with every filter value so that
            ' replace_title_placeholders_with_data can put the selected range into it.
            replace_title_placeholders_with_data(strReport_title, strDepartment_from, strDepartment_to, strZone_from, strZone_to, strCategory_from, strCategory_to, strMachine_from, strMachine_to, strShift_from, strShift_to, strStart_date, strStop_date, strTool_id_from, strTool_id_to)
        Catch ex As Exception
            strReport_title = ""
        End Try

        ' The module-level field, not the local, is what the viewer code reads, so this assignment
        ' must come before the report call.
        modReport.strReport_title = strReport_title
        ' Dates are passed as yyyy-MM-dd HH:mm:ss text built from the parsed values, so the report
        ' receives one fixed format whatever the picker's own format.
        Return history_work_order_pivot_graph_report(strDepartment_from,
                                                 strDepartment_description_from,
                                                 strDepartment_to,
                                                 strDepartment_description_to,
                                                 strCategory_from,
                                                 strCategory_description_from,
                                                 strCategory_to,
                                                 strCategory_description_to,
                                                 strZone_from,
                                                 strZone_description_from,
                                                 strZone_to,
                                                 strZone_description_to,
                                                 strMachine_from,
                                                 strMachine_description_from,
                                                 strMachine_to,
                                                 strMachine_description_to,
                                                 strTool_id_from,
                                                 tool_id_from_description,
                                                 strTool_id_to,
                                                 tool_id_to_description,
                                                 dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"),
                                                dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"),
                                                 intLayout_id)
    End Function
    ''' <summary>
    ''' Same flow as the work-order graph, but it also reads the shift range and the part range and
    ''' passes both to history_scrap_pivot_graph_report.
    ''' </summary>
    Private Function generate_history_scrap_pivot_graph() As String
        Dim intLayout_id As Integer = -1

        strStart_date = Strings.Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " 00:00:00"
        dteStart_date = CDate(strStart_date)

        strStop_date = Strings.Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " 23:59:59"
        dteStop_date = CDate(strStop_date)

        strDepartment_from = modShared.get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
        strDepartment_description_from = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbDepartment", ""))
        strDepartment_to = modShared.get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
        strDepartment_description_to = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbDepartment_to", ""))

        strCategory_from = modShared.get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
        strCategory_description_from = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbCategory_from", ""))
        strCategory_to = modShared.get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
        strCategory_description_to = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbCategory_to", ""))

        strZone_from = modShared.get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
        strZone_description_from = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbZone_from", ""))
        strZone_to = modShared.get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
        strZone_description_to = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbZone_to", ""))

        strMachine_from = modShared.get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
        strMachine_description_from = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbMachine", ""))
        strMachine_to = modShared.get_value_in_string(get_tag_from_dictionary("cmbMachine_to", ""))
        strMachine_description_to = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbMachine_to", ""))

        ' Unlike the work-order graph, the shift codes and descriptions are read here, so the
        ' title placeholders see the selected shifts.
        strShift_from = modShared.get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
        strShift_description_from = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbShift_from", ""))
        strShift_to = modShared.get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
        strShift_description_to = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbShift_to", ""))

        Dim tool_id_from_description As Object = ""
        strTool_id_from = modShared.get_value_in_string(get_tag_from_dictionary("cmbTool_id_from", ""))
        tool_id_from_description = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbTool_id_from", ""))
        Dim tool_id_to_description As Object = ""
        strTool_id_to = modShared.get_value_in_string(get_tag_from_dictionary("cmbTool_id_to", ""))
        tool_id_to_description = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbTool_id_to", ""))

        ' Part values are passed through as raw combo text without a code/description split, and
        ' they fall back to empty when the key is absent from dictXml.
        If dictXml.ContainsKey("cmbPart_from") Then
            strPart_from = get_tag_from_dictionary("cmbPart_from", "")
        Else
            strPart_from = ""
        End If

        If dictXml.ContainsKey("cmbPart_to") Then
            strPart_to = get_tag_from_dictionary("cmbPart_to", "")
        Else
            strPart_to = ""
        End If

        Try
            intLayout_id = get_tag_from_dictionary("rvlcLayout_chooser", "")
        Catch ex As Exception
            intLayout_id = -1
        End Try
        Dim strReport_title As String
        Try
            strReport_title = get_tag_from_dictionary("txtReport_title", "")
            replace_title_placeholders_with_data(strReport_title, strDepartment_from, strDepartment_to, strZone_from, strZone_to, strCategory_from, strCategory_to, strMachine_from, strMachine_to, strShift_from, strShift_to, strStart_date, strStop_date, strTool_id_from, strTool_id_to)
        Catch ex As Exception
            strReport_title = ""
        End Try
        modReport.strReport_title = strReport_title
        ' The argument order matters: each code is followed by its description, and the part range
        ' and the two formatted dates come last, before the layout id.
        Return history_scrap_pivot_graph_report(strDepartment_from,
                                                 strDepartment_description_from,
                                                 strDepartment_to,
                                                 strDepartment_description_to,
                                                 strCategory_from,
                                                 strCategory_description_from,
                                                 strCategory_to,
                                                 strCategory_description_to,
                                                 strZone_from,
                                                 strZone_description_from,
                                                 strZone_to,
                                                 strZone_description_to,
                                                 strMachine_from,
                                                 strMachine_description_from,
                                                 strMachine_to,
                                                 strMachine_description_to,
                                                 strShift_from,
                                                 strShift_description_from,
                                                 strShift_to,
                                                 strShift_description_to,
                                                 strTool_id_from,
                                                 tool_id_from_description,
                                                 strTool_id_to,
                                                 tool_id_to_description,
                                                 strPart_from,
                                                 strPart_to,
                                                  dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"),
                                                dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"),
                                                 intLayout_id)


    End Function
    ''' <summary>
    ''' Builds the machine-stop filters, including optional clock times and a stop reason, and
    ''' returns the result string of machine_stop_pivot_graph.
    ''' </summary>
    Private Function generate_machine_stop_pivot_graph() As String
        Dim intLayout_id As Integer = -1
        ' These whole-day values are provisional: the date fields are rebuilt below from the date
        ' and time pickers before the report call.
        strStart_date = Strings.Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " 00:00:00"
        dteStart_date = CDate(strStart_date)
        strStop_date = Strings.Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " 23:59:59"
        dteStop_date = CDate(strStop_date)

        strDepartment_from = modShared.get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
        strDepartment_description_from = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbDepartment", ""))
        strDepartment_to = modShared.get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
        strDepartment_description_to = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbDepartment_to", ""))

        strCategory_from = modShared.get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
        strCategory_description_from = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbCategory_from", ""))
        strCategory_to = modShared.get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
        strCategory_description_to = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbCategory_to", ""))

        strZone_from = modShared.get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
        strZone_description_from = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbZone_from", ""))
        strZone_to = modShared.get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
        strZone_description_to = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbZone_to", ""))

        strMachine_from = modShared.get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
        strMachine_description_from = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbMachine", ""))
        strMachine_to = modShared.get_value_in_string(get_tag_from_dictionary("cmbMachine_to", ""))
        strMachine_description_to = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbMachine_to", ""))


        ' When a start time was saved, its long time string is joined to the short date string;
        ' without it the date alone parses as midnight.
        If dictXml.ContainsKey("dtpStart_time") Then
            dteStart_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString)
        Else
            dteStart_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString)
        End If
        ' The stop time works the same way, so without dtpStop_time the range ends at the stop
        ' day's midnight rather than at 23:59:59.
        If dictXml.ContainsKey("dtpStop_time") Then
            dteStop_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString)
        Else
            dteStop_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString)
        End If

        strShift_from = modShared.get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
        strShift_description_from = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbShift_from", ""))
        strShift_to = modShared.get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
        strShift_description_to = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbShift_to", ""))

        ' Tool ids are updated only when both combos exist; otherwise the module fields keep their
        ' previous values, which still reach the title placeholders.
        If dictXml.ContainsKey("cmbTool_id_from") And dictXml.ContainsKey("cmbTool_id_to") Then
            strTool_id_from = modShared.get_value_in_string(get_tag_from_dictionary("cmbTool_id_from", ""))
            strTool_id_to = modShared.get_value_in_string(get_tag_from_dictionary("cmbTool_id_to", ""))
        End If

        ' A missing stop-reason combo is treated like an empty selection.
        If dictXml.ContainsKey("cmbStopreason") Then
            strTemp = get_tag_from_dictionary("cmbStopreason", "")
        Else
            strTemp = ""
        End If

        ' Three cases are handled: "No stop reason" sends "-" as the code, "All" sends an empty
        ' code (the same as no selection), and any other text is split at its first colon.
        If strTemp <> "" Then
            If strTemp = "No stop reason" Then
                strStopreason = "-"
                strStopreason_description = strTemp
            Else
                If strTemp = "All" Then
                    strStopreason = ""
                Else
                    ' Example: "12 : Motor jam" has its colon at position 4, so the code is Left 3
                    ' trimmed to "12", and the description is Right(14 - 4) trimmed to "Motor
                    ' jam"; text without a colon makes Left receive -1, which raises an exception
                    ' that is not caught here.
                    intPlace = InStr(strTemp, ":")
                    strStopreason = Left(strTemp, intPlace - 1)
                    strStopreason = Trim(strStopreason)
                    intLen = strTemp.Length
                    strStopreason_description = Right(strTemp, intLen - intPlace)
                    strStopreason_description = Trim(strStopreason_description)
                End If
            End If
        Else
            strStopreason = ""
        End If

        ' The shift parameters of machine_stop_pivot_graph are Integer, so a non-numeric code
        ' would fail to convert; the widest range 0 to 999 is used instead.
        If Not IsNumeric(strShift_from) Then strShift_from = "0"
        If Not IsNumeric(strShift_to) Then strShift_to = "999"

        ' The final range strings take the last nine characters of each time value and the first
        ' ten of each date value, and are reformatted to yyyy-MM-dd HH:mm:ss; these strings feed
        ' both the title and the report call.
        strStart_time = Right(get_tag_from_dictionary("dtpStart_time", ""), 9)
        strStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10)
        strStop_time = Right(get_tag_from_dictionary("dtpStop_time", ""), 9)
        strStop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10)
        strStart_date = CDate(strStart_date & " " & strStart_time).ToString("yyyy-MM-dd HH:mm:ss")
        strStop_date = CDate(strStop_date & " " & strStop_time).ToString("yyyy-MM-dd HH:mm:ss")

        Try
            intLayout_id = get_tag_from_dictionary("rvlcLayout_chooser", "")
        Catch ex As Exception
            intLayout_id = -1
        End Try

        Dim strReport_title As String
        Try
            strReport_title = get_tag_from_dictionary("txtReport_title", "")
            ' The title is built from the reformatted date strings, so it shows the clock times as
            ' well as the days.
            replace_title_placeholders_with_data(strReport_title, strDepartment_from, strDepartment_to, strZone_from, strZone_to, strCategory_from, strCategory_to, strMachine_from, strMachine_to, strShift_from, strShift_to, strStart_date, strStop_date, strTool_id_from, strTool_id_to)
        Catch ex As Exception
            strReport_title = ""
        End Try
        modReport.strReport_title = strReport_title
        ' The dates are taken from the reformatted strings, not from dteStart_date and
        ' dteStop_date; the tool ids are not part of this report's arguments.
        strRes = machine_stop_pivot_graph(CDate(strStart_date),
                                   CDate(strStop_date),
                                   strDepartment_from,
                                   strDepartment_to,
                                   strMachine_from,
                                   strMachine_to,
                                   strDepartment_description_from,
                                   strDepartment_description_to,
                                   strMachine_description_from,
                                   strMachine_description_to,
                                   strZone_from,
                                   strZone_to,
                                   strZone_description_from,
                                   strZone_description_to,
                                   strCategory_from,
                                   strCategory_to,
                                   strCategory_description_from,
                                   strCategory_description_to,
                                   strShift_from,
                                   strShift_description_from,
                                   strShift_to,
                                   strShift_description_to,
                                   strStopreason,
                                   intLayout_id)

        Return strRes
    End Function

    ''' <summary>
    ''' Runs the machine-stop query through the objws web service, labels the filter values for the
    ''' report header, and then either exports the report to PDF or shows it in frmReport_viewer. It
    ''' returns "ok", a translated no-data message, or a translated error message.
    ''' </summary>
    Public Function machine_stop_pivot_graph(ByVal start_date As Date,
                               ByVal stop_date As Date,
                               ByVal department_from As String,
                               ByVal department_to As String,
                               ByVal machine_from As String,
                               ByVal machine_to As String,
                               ByVal department_from_description As String,
                               ByVal department_to_description As String,
                               ByVal machine_from_description As String,
                               ByVal machine_to_description As String,
                               ByVal zone_from As String,
                               ByVal zone_to As String,
                               ByVal zone_description_from As String,
                               ByVal zone_description_to As String,
                               ByVal category_from As String,
                               ByVal category_to As String,
                               ByVal category_description_from As String,
                               ByVal category_description_to As String,
                               ByVal shift_from As Integer,
                               ByVal shift_from_description As String,
                               ByVal shift_to As Integer,
                               ByVal shift_to_description As String,
                               ByVal stop_reason As String,
                               ByVal layout_id As Integer) As String

        ' The caller's timeout is saved so that the Finally block can put it back.
        Dim intTimeout As Integer
        Dim res As String = "failed"
        Dim ds As New DataSet
        ' These locals shadow the module fields of the same name; they hold the culture-formatted
        ' dates shown in the header.
        Dim strStart_date, strStop_date As String

        Dim dictStops As Dictionary(Of String, String) = New Dictionary(Of String, String)
        Try
            intTimeout = objws.Timeout
            strStart_date = start_date.ToString
            strStop_date = stop_date.ToString
            ' The timeout is raised to 600000 for these potentially long queries and restored in
            ' Finally, even when a call throws.
            objws.Timeout = 600000

            ' The three calls differ only in the last two integer arguments, (1,0), (0,0) and
            ' (0,1); ds is reassigned each time, so the checks below act on the result of the
            ' final call.
            ds = objws.fensavo_report_machine_stop(
                    StrCompany_id, StrCompany_key,
                    machine_from, machine_to,
                    start_date.ToString("yyyy-MM-dd HH:mm:ss"), stop_date.ToString("yyyy-MM-dd HH:mm:ss"),
                    stop_reason,
                    usFensavo.Username,
                    shift_from, shift_to,
                    category_from, category_to,
                    department_from, department_to,
                    zone_from, zone_to,
                    1, 0)

            ds = objws.fensavo_report_machine_stop(
                    StrCompany_id, StrCompany_key,
                    machine_from, machine_to,
                    start_date.ToString("yyyy-MM-dd HH:mm:ss"), stop_date.ToString("yyyy-MM-dd HH:mm:ss"),
                    stop_reason,
                    usFensavo.Username,
                    shift_from, shift_to,
                    category_from, category_to,
                    department_from, department_to,
                    zone_from, zone_to,
                    0, 0)

            ds = objws.fensavo_report_machine_stop(
                    StrCompany_id, StrCompany_key,
                    machine_from, machine_to,
                    start_date.ToString("yyyy-MM-dd HH:mm:ss"), stop_date.ToString("yyyy-MM-dd HH:mm:ss"),
                    stop_reason,
                    usFensavo.Username,
                    shift_from, shift_to,
                    category_from, category_to,
                    department_from, department_to,
                    zone_from, zone_to,
                    0, 1)

            ' Nothing is displayed unless ds_is_valid accepts the dataset; otherwise the
            ' translated message Tl(1662) is returned.
            If ds_is_valid(ds) Then
                ' The dataset's times are converted with convertFromLocalToDBTime before the
                ' viewer binds to it.
                convertFromLocalToDBTime(ds)
                ' The keys pair a From/Tom prefix with a translated label; Dictionary.Add throws
                ' on a duplicate key, so two labels translating to the same text would end in the
                ' Catch block.
                dictStops.Add("From " & tlFensavo.Tl(2), department_from_description)
                dictStops.Add("Tom " & tlFensavo.Tl(2), department_to_description)
                dictStops.Add("From " & tlFensavo.Tl(332), category_description_from)
                dictStops.Add("Tom " & tlFensavo.Tl(332), category_description_to)
                dictStops.Add("From " & tlFensavo.Tl(331), zone_description_from)
                dictStops.Add("Tom " & tlFensavo.Tl(331), zone_description_to)
                dictStops.Add("From " & tlFensavo.Tl(197), shift_from_description)
                dictStops.Add("Tom " & tlFensavo.Tl(197), shift_to_description)
                dictStops.Add("From " & tlFensavo.Tl(1), machine_from_description)
                dictStops.Add("Tom " & tlFensavo.Tl(1), machine_to_description)
                ' The period shows the culture-formatted strings made above, while the service
                ' received the fixed yyyy-MM-dd HH:mm:ss format.
                dictStops.Add("From " & tlFensavo.Tl(41), strStart_date)
                dictStops.Add("Tom " & tlFensavo.Tl(41), strStop_date)

                ' The viewer receives the report name, the header dictionary, the dataset, the
                ' layout id and the translated caption Tl(3988).
                Dim frmReport_viewer As New frmReport_viewer("machine_stop_pivot_graph",
                                                             dictStops, ds,
                                                             layout_id, tlFensavo.Tl(3988),
                                                             False, Nothing, -1, "", True)
                ' This reads the module field set by the generate_ method; an empty value keeps
                ' the viewer's default title.
                If strReport_title <> "" Then
                    frmReport_viewer.forced_title = strReport_title
                End If

                ' For PDF the form is never shown, so it is disposed right after export. A
                ' modeless form is left open for the user. ShowDialog blocks until the viewer closes,
                ' and the form is then disposed.
                If bolToPdf Then
                    frmReport_viewer.export_all(strFile_path & "\" & strFile_name)
                    frmReport_viewer.Dispose()
                Else
                    If bolShowModal Then
                        frmReport_viewer.ShowDialog()
                        frmReport_viewer.Dispose()
                    Else
                        frmReport_viewer.Show()
                    End If
                End If

                ' "ok" is set only after export or display, so an exception from the viewer still
                ' returns the error message.
                res = "ok"
            Else
                res = tlFensavo.Tl(1662)
            End If
        Catch ex As Exception
            ' On any exception the message is logged, a breadcrumb is left and Bugsnag is
            ' notified; the caller gets the two translated messages joined with a comma.
            logg("Errors occurred in stopreasons_stop_list, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            res = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)
            LeaveBreadCrumbs("Errors occurred modReport - stopreasons_stop_list", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            ' Runs on success and on failure, so later objws calls never keep the long timeout.
            objws.Timeout = intTimeout
        End Try
        Return res
    End Function

    ''' <summary>
    ''' Returns the operation-card dataset for one work order and operation, and also sets the
    ''' report title.
    ''' </summary>
    Private Function generate_op_card_analysis() As DataSet
        Try
            Dim strWork_order_no As String
            Dim strOp_number As String

            Try
                ' A failure to read either field leaves an empty value, which then skips the
                ' service call.
                strWork_order_no = get_tag_from_dictionary("txtWork_order_no", "")
            Catch ex As Exception
                strWork_order_no = ""
            End Try

            Try
                strOp_number = get_tag_from_dictionary("txtOp_number", "")
            Catch ex As Exception
                strOp_number = ""
            End Try

            Dim strReport_title As String
            ' The service is called only when both values are present; otherwise the function's
            ' return variable is never assigned and the result is Nothing.
            If strWork_order_no <> "" And strOp_number <> "" Then
                generate_op_card_analysis = objws.fensavo_report_op_card_analysis(StrCompany_id, StrCompany_key, strWork_order_no, strOp_number)
            End If
            Try
                strReport_title = get_tag_from_dictionary("txtReport_title", "")
                ' This method sets none of the filter fields, so the placeholders are filled from
                ' whatever values the module fields hold from earlier reports.
                replace_title_placeholders_with_data(strReport_title, strDepartment_from, strDepartment_to, strZone_from, strZone_to, strCategory_from, strCategory_to, strMachine_from, strMachine_to, strShift_from, strShift_to, strStart_date, strStop_date, strTool_id_from, strTool_id_to)
            Catch ex As Exception
                strReport_title = ""
            End Try
            modReport.strReport_title = strReport_title
        Catch ex As Exception
            ' Any error is logged and reported to Bugsnag, and the function still returns whatever
            ' dataset was assigned before the failure, or Nothing.
            logg("Errors occurred in modReport - generate_op_card_analysis, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred modReport - generate_op_card_analysis", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Function

    ''' <summary>
    ''' Builds a time-axis analysis that counts back a number of days from the stop date, applies a
    ''' machine sort order and an optional description flag, and returns the string from
    ''' time_axis_analysis_report. It sets neither a title nor a layout id.
    ''' </summary>
    Private Function generate_time_axis_analysis_report() As String

        strStop_date = Strings.Left(get_tag_from_dictionary("dtpStop_date", ""), 10)
        strStop_date = strStop_date & " " & "23:59:59"
        dteStop_date = CDate(strStop_date)

        strDepartment_from = modShared.get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
        strDepartment_description_from = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbDepartment", ""))
        strDepartment_to = modShared.get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
        strDepartment_description_to = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbDepartment_to", ""))

        strCategory_from = modShared.get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
        strCategory_description_from = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbCategory_from", ""))
        strCategory_to = modShared.get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
        strCategory_description_to = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbCategory_to", ""))

        strZone_from = modShared.get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
        strZone_description_from = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbZone_from", ""))
        strZone_to = modShared.get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
        strZone_description_to = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbZone_to", ""))

        strMachine_from = modShared.get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
        strMachine_description_from = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbMachine", ""))
        strMachine_to = modShared.get_value_in_string(get_tag_from_dictionary("cmbMachine_to", ""))
        strMachine_description_to = modShared.get_value_in_string_end(get_tag_from_dictionary("cmbMachine_to", ""))

        Dim strSort_order As String
        Dim bolShow_description As Boolean = False

        strStop_date = Strings.Left(get_tag_from_dictionary("dtpStop_date", ""), 10)
        strStop_date = Strings.Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " " & "23:59:59"
        ' The combo gives the number of days to include, and one is subtracted because the stop
        ' day itself counts; without the key the report covers only the stop day.
        If dictXml.ContainsKey("cmbStart_date") Then
            ' CInt throws if the saved value is not numeric, and nothing in this method catches
            ' it.
            intDays = CInt(get_tag_from_dictionary("cmbStart_date", "")) - 1
        Else
            intDays = 0
        End If

        ' The date is formatted as yyyy-MM-dd. The next line takes the first 10 characters as the
        ' date part.
        strStart_date = DateAdd(DateInterval.Day, -intDays, Date.Parse(get_tag_from_dictionary("dtpStop_date", ""))).ToString("yyyy-MM-dd")
        strStart_date = Strings.Left(strStart_date, 10) & " 00:00:00"

        ' Sort code "1" or any unknown code sorts by machine_id, and "2" sorts by
        ' machine_description; a missing combo also falls back to machine_id.
        If dictXml.ContainsKey("cmbSort_order") Then
            Dim sort = modShared.get_value_in_string(get_tag_from_dictionary("cmbSort_order", ""))
            Select Case sort
                Case "1"
                    strSort_order = "machine_id"
                Case "2"
                    strSort_order = "machine_description"
                Case Else
                    strSort_order = "machine_id"
            End Select
        Else
            strSort_order = "machine_id"
        End If

        ' Boolean.Parse accepts only true or false text in any case, so any other saved text
        ' raises a FormatException; a missing key defaults to "False".
        bolShow_description = Boolean.Parse(get_tag_from_dictionary("chkShow_description", "False"))

        ' The dates are passed as Date values parsed from the range strings, and intDays goes
        ' along unchanged so the report knows how many days back the range reaches.
        strRes = time_axis_analysis_report(strDepartment_from, strDepartment_description_from, strDepartment_to, strDepartment_description_to,
                           strCategory_from, strCategory_description_from, strCategory_to, strCategory_description_to,
                           strZone_from, strZone_description_from, strZone_to, strZone_description_to,
                           strMachine_from, strMachine_description_from, strMachine_to, strMachine_description_to,
                           CDate(strStart_date), CDate(strStop_date), intDays, strSort_order, bolShow_description)
        Return strRes
    End Function

End Module
