' Turns the saved report settings in dictXml into calls to four report routines: a downtime
' average report, two stop reason analyses and a failure rate report. Each builder reads its
' filter tags through get_tag_from_dictionary and splits each combo value into a value part and a
' description part. It then works out the start and stop moments and hands everything to
' setup_time_average_report_2, stopreason_analys, stopreason_analys_2 or deviations_report,
' returning that routine's string. The filter, date, title and result variables are not declared
' in these functions, so every call overwrites state the module shares. Only the first builder
' wraps its whole body in Try and returns "FAILED"; the others catch exceptions only around single
' optional settings.
Imports dratenex.modShared
Imports dotnetCHARTING
Imports Microsoft.Office.Interop
Imports System.Web.UI.WebControls
Imports Bugsnag
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet.Utils.Commands
Imports DevExpress.DataProcessing
Partial Module modReport


    ''' <summary>
    ''' Builds the downtime average report. It gathers the range filters, builds start and stop
    ''' strings in the fixed form yyyy-MM-dd HH:mm:ss, and maps the sort setting to a column name.
    ''' It then passes all of these to setup_time_average_report_2 and returns that routine's
    ''' result. Any exception anywhere in the body is logged and reported, and the function returns
    ''' "FAILED".
    ''' </summary>
    Private Function generate_downtime_average_report_2() As String
        Try
            ' Left keeps the first ten characters, the date part of the saved value. CDate throws
            ' on text it cannot read, and here that lands in the outer Catch; the Date values set
            ' by these lines are replaced further down.
            strStart_date = Left(get_tag_from_dictionary("dtpStart_date"), 10) & " " & "00:00:00"
            dteStart_date = CDate(strStart_date)
            strStop_date = Left(get_tag_from_dictionary("dtpStop_date"), 10) & " " & "23:59:59"
            dteStop_date = CDate(strStop_date)
            ' Each combo tag is read twice, once through get_value_in_string for the value and
            ' once through get_value_in_string_end for its description. From and to pairs give
            ' inclusive ranges for department, category, zone and machine.
            strDepartment_from = get_value_in_string(get_tag_from_dictionary("cmbDepartment"))
            strDepartment_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment"))
            strDepartment_to = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to"))
            strDepartment_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment_to"))
            strCategory_from = get_value_in_string(get_tag_from_dictionary("cmbCategory_from"))
            strCategory_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_from"))
            strCategory_to = get_value_in_string(get_tag_from_dictionary("cmbCategory_to"))
            strCategory_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_to"))

            strZone_from = get_value_in_string(get_tag_from_dictionary("cmbZone_from"))
            strZone_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbZone_from"))
            strZone_to = get_value_in_string(get_tag_from_dictionary("cmbZone_to"))
            strZone_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbZone_to"))

            strMachine_from = get_value_in_string(get_tag_from_dictionary("cmbMachine"))
            strMachine_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbMachine"))
            strMachine_to = get_value_in_string(get_tag_from_dictionary("cmbMachine_to"))
            strMachine_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbMachine_to"))

            ' Recomputes the start with the saved time by building text from the current culture's
            ' short date and long time formats and converting it back to Date. Without a
            ' start-time tag only the date text is converted, so the start falls at midnight.
            If dictXml.ContainsKey("dtpStart_time") Then
                dteStart_date = Date.Parse(get_tag_from_dictionary("dtpStart_date")).ToShortDateString() & " " & Date.Parse(get_tag_from_dictionary("dtpStart_time")).ToLongTimeString()
            Else
                dteStart_date = Date.Parse(get_tag_from_dictionary("dtpStart_date")).ToShortDateString()
            End If
            If dictXml.ContainsKey("dtpStop_time") Then
                dteStop_date = Date.Parse(get_tag_from_dictionary("dtpStop_date")).ToShortDateString() & " " &
                               Date.Parse(get_tag_from_dictionary("dtpStop_time")).ToLongTimeString()
            Else
                ' Without a saved stop time, the stop falls at 23:59:59 on the stop date.
                dteStop_date = Date.Parse(get_tag_from_dictionary("dtpStop_date")).ToShortDateString() & " " & "23:59:59"
            End If


            strShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from"))
            strShift_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbShift_from"))
            strShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to"))
            strShift_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbShift_to"))
            ' Both keys must exist before either tool id is read. Otherwise strTool_id_from and
            ' strTool_id_to keep whatever an earlier call left in them, because they are not
            ' declared here.
            If dictXml.ContainsKey("cmbTool_id_from") And dictXml.ContainsKey("cmbTool_id_to") Then
                strTool_id_from = get_value_in_string(get_tag_from_dictionary("cmbTool_id_from"))
                strTool_id_to = get_value_in_string(get_tag_from_dictionary("cmbTool_id_to"))
            End If
            Dim strStop_reason_from As String
            Dim strStop_reason_to As String
            Dim strSetup_type_from As String
            Dim strSetup_type_to As String
            ' Right keeps the last nine characters; a time tag ending in " 06:30:00" yields "
            ' 06:30:00" with its leading space, which is why the stop fallback below is written
            ' with a leading space too. Only the stop time has a fallback.
            strStart_time = Right(get_tag_from_dictionary("dtpStart_time"), 9)
            strStart_date = Left(get_tag_from_dictionary("dtpStart_date"), 10)
            strStop_time = Right(get_tag_from_dictionary("dtpStop_time"), 9)
            If Not dictXml.ContainsKey("dtpStop_time") Then strStop_time = " 23:59:59"
            strStop_date = Left(get_tag_from_dictionary("dtpStop_date"), 10)
            ' The date and time text is parsed and rewritten in a fixed, culture-independent form.
            ' With a start time of 06:30:00 the result ends in "06:30:00". These strings, not
            ' dteStart_date or dteStop_date, feed the title and the report call.
            strStart_date = CDate(strStart_date & " " & strStart_time).ToString("yyyy-MM-dd HH:mm:ss")
            strStop_date = CDate(strStop_date & " " & strStop_time).ToString("yyyy-MM-dd HH:mm:ss")

            ' An absent stop reason or setup type key gives an empty string, which is passed on
            ' unchanged to setup_time_average_report_2.
            If dictXml.ContainsKey("cmbStopreason_from") Then
                strStop_reason_from = get_value_in_string(get_tag_from_dictionary("cmbStopreason_from"))
            Else
                strStop_reason_from = ""
            End If
            If dictXml.ContainsKey("cmbStopreason_to") Then
                strStop_reason_to = get_value_in_string(get_tag_from_dictionary("cmbStopreason_to"))
            Else
                strStop_reason_to = ""
            End If

            If dictXml.ContainsKey("cmbSetup_type_from") Then
                strSetup_type_from = get_value_in_string(get_tag_from_dictionary("cmbSetup_type_from"))
            Else
                strSetup_type_from = ""
            End If
            If dictXml.ContainsKey("cmbSetup_type_to") Then
                strSetup_type_to = get_value_in_string(get_tag_from_dictionary("cmbSetup_type_to"))
            Else
                strSetup_type_to = ""
            End If
            Dim strSort_order As String = ""
            If dictXml.ContainsKey("cmbSort_order") Then
                ' Maps the sort setting to a column name: "1" gives machine_id and "2" gives
                ' machine_description. Any other value, such as "3", and an absent key both fall
                ' back to machine_id.
                Select Case get_value_in_string(get_tag_from_dictionary("cmbSort_order"))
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
            Try
                ' A failure while reading the title tag or filling its placeholders only blanks
                ' the title; the report is still built.
                strReport_title = get_tag_from_dictionary("txtReport_title")
                replace_title_placeholders_with_data(strReport_title, strDepartment_from, strDepartment_to, strZone_from, strZone_to, strCategory_from, strCategory_to, strMachine_from, strMachine_to, strShift_from, strShift_to, strStart_date, strStop_date, strTool_id_from, strTool_id_to)

            Catch ex As Exception
                strReport_title = ""
            End Try
            ' CInt throws on a non-numeric shift code. The outer Catch then handles it like any
            ' other failure, and "FAILED" is returned.
            strRes = setup_time_average_report_2(strDepartment_from, strDepartment_description_from, strDepartment_to, strDepartment_description_to, strCategory_from,
                                                  strCategory_description_from, strCategory_to, strCategory_description_to, strZone_from, strZone_description_from, strZone_to, strZone_description_to, strMachine_from,
                                                  strMachine_description_from, strMachine_to, strMachine_description_to, strStart_date, strStop_date, CInt(strShift_from), strShift_description_from, CInt(strShift_to),
                                                  strShift_description_to, strSetup_type_from, strSetup_type_to, strStop_reason_from, strStop_reason_to, strSort_order)
            Return strRes
        Catch ex As Exception
            ' Logs the message, leaves a breadcrumb and sends the exception to Bugsnag, then
            ' control falls out of the Try to the final return.
            logg("Exception in modReport - generate_downtime_average_report, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred modReport - generate_downtime_average_report")
            bugsnagClient.Notify(ex)
        End Try
        ' Reached only after an exception has been logged and sent to Bugsnag.
        Return "FAILED"
    End Function
    ''' <summary>
    ''' Builds the first stop reason analysis from the same range filters plus a type of date
    ''' choice. There is no Try here, so a bad date, a missing required tag or a failure inside
    ''' stopreason_analys reaches the caller.
    ''' </summary>
    Private Function generate_stop_reason_analysis_report() As String
        ' These CDate calls only check that the dates can be read; the Date values are replaced by
        ' the time-aware values below.
        strStart_date = Left(get_tag_from_dictionary("dtpStart_date"), 10) & " " & "00:00:00"
        dteStart_date = CDate(strStart_date)
        strStop_date = Left(get_tag_from_dictionary("dtpStop_date"), 10) & " " & "23:59:59"
        dteStop_date = CDate(strStop_date)


        strDepartment_from = get_value_in_string(get_tag_from_dictionary("cmbDepartment"))
        strDepartment_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment"))
        strDepartment_to = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to"))
        strDepartment_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment_to"))
        strCategory_from = get_value_in_string(get_tag_from_dictionary("cmbCategory_from"))
        strCategory_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_from"))
        strCategory_to = get_value_in_string(get_tag_from_dictionary("cmbCategory_to"))
        strCategory_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_to"))

        strZone_from = get_value_in_string(get_tag_from_dictionary("cmbZone_from"))
        strZone_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbZone_from"))
        strZone_to = get_value_in_string(get_tag_from_dictionary("cmbZone_to"))
        strZone_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbZone_to"))

        strMachine_from = get_value_in_string(get_tag_from_dictionary("cmbMachine"))
        strMachine_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbMachine"))
        strMachine_to = get_value_in_string(get_tag_from_dictionary("cmbMachine_to"))
        strMachine_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbMachine_to"))

        If dictXml.ContainsKey("dtpStart_time") Then
            dteStart_date = Date.Parse(get_tag_from_dictionary("dtpStart_date")).ToShortDateString() & " " & Date.Parse(get_tag_from_dictionary("dtpStart_time")).ToLongTimeString()
        Else
            dteStart_date = Date.Parse(get_tag_from_dictionary("dtpStart_date")).ToShortDateString()
        End If
        If dictXml.ContainsKey("dtpStop_time") Then
            dteStop_date = Date.Parse(get_tag_from_dictionary("dtpStop_date")).ToShortDateString() & " " &
                           Date.Parse(get_tag_from_dictionary("dtpStop_time")).ToLongTimeString()
        Else
            dteStop_date = Date.Parse(get_tag_from_dictionary("dtpStop_date")).ToShortDateString() & " " & "23:59:59"
        End If
        ' i carries the type of date choice as 1, 2 or 3, or -1 when the choice is not recognised.
        Dim i As Integer
        Dim strType_of_date As String

        strShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from"))
        strShift_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbShift_from"))
        strShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to"))
        strShift_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbShift_to"))
        If dictXml.ContainsKey("cmbTool_id_from") And dictXml.ContainsKey("cmbTool_id_to") Then
            strTool_id_from = get_value_in_string(get_tag_from_dictionary("cmbTool_id_from"))
            strTool_id_to = get_value_in_string(get_tag_from_dictionary("cmbTool_id_to"))
        End If
        ' The raw tag text is compared with the strings tlFensavo.Tl returns for three numbers,
        ' and only an exact match selects a type. Any other text, including an empty one, gives
        ' -1.
        strType_of_date = get_tag_from_dictionary("cmbType_of_date")
        Select Case strType_of_date
            Case tlFensavo.Tl(1371)
                i = 1
            Case tlFensavo.Tl(129)
                i = 2
            Case tlFensavo.Tl(912)
                i = 3
            Case Else
                i = -1
        End Select
        ' With -1 no report is built, and the warning is returned. The warning box appears only
        ' when not writing to PDF.
        If i < 0 Then
            ' The warning text becomes the return value, so the caller receives it instead of a
            ' report result.
            strRes = tlFensavo.Tl(172) & " " & tlFensavo.Tl(1370)
            If bolToPdf = False Then
                MsgBox(strRes, MsgBoxStyle.Exclamation, tlFensavo.Tl(34))
            End If
        Else
            ' Unlike the downtime builder, this call gets the Date values that include the saved
            ' times, along with the user's name and language settings from usFensavo.
            strRes = stopreason_analys(usFensavo.Username, usFensavo.Lang_code, usFensavo.System_language, dteStart_date, dteStop_date, strDepartment_from, strDepartment_to, strDepartment_description_from, strDepartment_description_to,
                                       strZone_from, strZone_to, strZone_description_from, strZone_description_to, strCategory_from, strCategory_to, strCategory_description_from, strCategory_description_to, strMachine_from, strMachine_to, strMachine_description_from,
                                       strMachine_description_to, strShift_from, strShift_to, strShift_description_from, strShift_description_to, i)
        End If
        Return strRes
    End Function

    ''' <summary>
    ''' Builds the second stop reason analysis. It reads everything the first version reads, plus a
    ''' layout choice, a from and to availability level and two multi-select filters for stop
    ''' reasons and stop reason groups. Each extra setting has its own Try, so a missing or
    ''' unreadable one falls back to a default instead of stopping the report.
    ''' </summary>
    Private Function generate_stop_reason_analysis_report_2() As String
        ' -1 marks the layout and availability levels as not set, and the empty lists mean no stop
        ' reason or group filter; these defaults stay whenever reading the setting fails.
        Dim iLayout_chooser As Integer = -1
        Dim iFrom_availability_level As Integer = -1
        Dim iTo_availability_level As Integer = -1
        Dim isLstStopreasonGroupFilter As New List(Of String)
        Dim isLstStopreasonFilter As New List(Of String)


        strStart_date = Left(get_tag_from_dictionary("dtpStart_date"), 10) & " " & "00:00:00"
        dteStart_date = CDate(strStart_date)
        strStop_date = Left(get_tag_from_dictionary("dtpStop_date"), 10) & " " & "23:59:59"
        dteStop_date = CDate(strStop_date)


        strDepartment_from = get_value_in_string(get_tag_from_dictionary("cmbDepartment"))
        strDepartment_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment"))
        strDepartment_to = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to"))
        strDepartment_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment_to"))

        strCategory_from = get_value_in_string(get_tag_from_dictionary("cmbCategory_from"))
        strCategory_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_from"))
        strCategory_to = get_value_in_string(get_tag_from_dictionary("cmbCategory_to"))
        strCategory_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_to"))

        strZone_from = get_value_in_string(get_tag_from_dictionary("cmbZone_from"))
        strZone_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbZone_from"))
        strZone_to = get_value_in_string(get_tag_from_dictionary("cmbZone_to"))
        strZone_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbZone_to"))

        strMachine_from = get_value_in_string(get_tag_from_dictionary("cmbMachine"))
        strMachine_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbMachine"))
        strMachine_to = get_value_in_string(get_tag_from_dictionary("cmbMachine_to"))
        strMachine_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbMachine_to"))

        If dictXml.ContainsKey("dtpStart_time") Then
            dteStart_date = Date.Parse(get_tag_from_dictionary("dtpStart_date")).ToShortDateString() & " " & Date.Parse(get_tag_from_dictionary("dtpStart_time")).ToLongTimeString()
        Else
            dteStart_date = Date.Parse(get_tag_from_dictionary("dtpStart_date")).ToShortDateString()
        End If
        If dictXml.ContainsKey("dtpStop_time") Then
            dteStop_date = Date.Parse(get_tag_from_dictionary("dtpStop_date")).ToShortDateString() & " " &
                           Date.Parse(get_tag_from_dictionary("dtpStop_time")).ToLongTimeString()
        Else
            ' Here a missing stop time gives 23:59:59, so the whole stop day is covered. Some other
            ' builders use midnight instead.
            dteStop_date = Date.Parse(get_tag_from_dictionary("dtpStop_date")).ToShortDateString() & " " & "23:59:59"
        End If
        Dim i As Integer
        Dim strType_of_date As String

        ' Shift values stay as strings here, so a non-numeric shift code does not fail at this
        ' point as it can in the downtime builder.
        strShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from"))
        strShift_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbShift_from"))
        strShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to"))
        strShift_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbShift_to"))
        If dictXml.ContainsKey("cmbTool_id_from") And dictXml.ContainsKey("cmbTool_id_to") Then
            strTool_id_from = get_value_in_string(get_tag_from_dictionary("cmbTool_id_from"))
            strTool_id_to = get_value_in_string(get_tag_from_dictionary("cmbTool_id_to"))
        End If
        strType_of_date = get_tag_from_dictionary("cmbType_of_date")
        Select Case strType_of_date
            Case tlFensavo.Tl(1371)
                i = 1
            Case tlFensavo.Tl(129)
                i = 2
            Case tlFensavo.Tl(912)
                i = 3
            Case Else
                i = -1
        End Select
        Try
            ' The tag text is converted implicitly to Integer. A failure while reading the tag or
            ' converting it leaves -1.
            iLayout_chooser = get_tag_from_dictionary("rvlcLayout_chooser")
        Catch ex As Exception
            iLayout_chooser = -1
        End Try
        Try
            ' Only the value part of the combo is converted; text that CInt cannot read, such as a
            ' description-only entry, leaves -1.
            iFrom_availability_level = CInt(get_value_in_string(get_tag_from_dictionary("cmbFrom_availability_level")))
        Catch ex As Exception
            iFrom_availability_level = -1
        End Try
        Try
            iTo_availability_level = CInt(get_value_in_string(get_tag_from_dictionary("cmbTo_availability_level")))
        Catch ex As Exception
            iTo_availability_level = -1
        End Try

        Try
            Dim strTemp() As String
            ' The tag is split on strString_separator and empty pieces are dropped. With a
            ' separator S, the text "A" S S "B" S gives the pieces "A", "", "B", "", and the list
            ' receives A and B.
            strTemp = Split(get_tag_from_dictionary("cmbMulti_select_stopreason"), strString_separator)
            For Each s In strTemp
                If s <> "" Then
                    isLstStopreasonFilter.Add(s)
                End If
            Next
        Catch ex As Exception
        End Try
        ' The group filter is parsed in the same way. A failure part way through keeps the entries
        ' already added.
        Try
            Dim strTemp() As String
            strTemp = Split(get_tag_from_dictionary("cmbMulti_select_stopreason_group"), strString_separator)
            For Each s In strTemp
                If s <> "" Then
                    isLstStopreasonGroupFilter.Add(s)
                End If
            Next
        Catch ex As Exception
        End Try
        Try
            ' strStart_date and strStop_date still hold the date text with 00:00:00 and 23:59:59
            ' from the top of this function, not the saved times, when they go into the title.
            strReport_title = get_tag_from_dictionary("txtReport_title")
            replace_title_placeholders_with_data(strReport_title, strDepartment_from, strDepartment_to, strZone_from, strZone_to, strCategory_from, strCategory_to, strMachine_from, strMachine_to, strShift_from, strShift_to, strStart_date, strStop_date, strTool_id_from, strTool_id_to)
        Catch ex As Exception
            strReport_title = ""
        End Try

        ' An unrecognised type of date skips the report and returns the warning text, just as in
        ' the first version.
        If i < 0 Then
            strRes = tlFensavo.Tl(172) & " " & tlFensavo.Tl(1370)
            If bolToPdf = False Then
                MsgBox(strRes, MsgBoxStyle.Exclamation, tlFensavo.Tl(34))
            End If
        Else
            ' The lists are passed even when empty, and the -1 defaults are passed unchanged, so
            ' stopreason_analys_2 receives every option in each call.
            strRes = stopreason_analys_2(usFensavo.Username, usFensavo.Lang_code, usFensavo.System_language, dteStart_date, dteStop_date, strDepartment_from, strDepartment_to, strDepartment_description_from, strDepartment_description_to,
                                     strZone_from, strZone_to, strZone_description_from, strZone_description_to, strCategory_from, strCategory_to, strCategory_description_from, strCategory_description_to, strMachine_from, strMachine_to, strMachine_description_from,
                                     strMachine_description_to, strShift_from, strShift_to, strShift_description_from, strShift_description_to, i, iLayout_chooser, iFrom_availability_level, iTo_availability_level, isLstStopreasonFilter, isLstStopreasonGroupFilter)
        End If

        Return strRes
    End Function

    ''' <summary>
    ''' Builds the failure rate report through deviations_report, with part range filters and
    ''' numeric shift codes. No Try guards this function, so date parsing errors and failures inside
    ''' deviations_report reach the caller.
    ''' </summary>
    Private Function generate_failure_rate_report() As String
        strStart_date = Left(get_tag_from_dictionary("dtpStart_date"), 10) & " " & "00:00:00"
        dteStart_date = CDate(strStart_date)
        strStop_date = Left(get_tag_from_dictionary("dtpStop_date"), 10) & " " & "23:59:59"
        dteStop_date = CDate(strStop_date)


        ' The same range filters as the other builders, read from the same tags.
        strDepartment_from = get_value_in_string(get_tag_from_dictionary("cmbDepartment"))
        strDepartment_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment"))
        strDepartment_to = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to"))
        strDepartment_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment_to"))

        strCategory_from = get_value_in_string(get_tag_from_dictionary("cmbCategory_from"))
        strCategory_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_from"))
        strCategory_to = get_value_in_string(get_tag_from_dictionary("cmbCategory_to"))
        strCategory_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_to"))

        strZone_from = get_value_in_string(get_tag_from_dictionary("cmbZone_from"))
        strZone_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbZone_from"))
        strZone_to = get_value_in_string(get_tag_from_dictionary("cmbZone_to"))
        strZone_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbZone_to"))

        strMachine_from = get_value_in_string(get_tag_from_dictionary("cmbMachine"))
        strMachine_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbMachine"))
        strMachine_to = get_value_in_string(get_tag_from_dictionary("cmbMachine_to"))
        strMachine_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbMachine_to"))

        ' dteStart_date and dteStop_date are filled here but not passed on; deviations_report
        ' receives dates converted back from the formatted strings instead.
        If dictXml.ContainsKey("dtpStart_time") Then
            dteStart_date = Date.Parse(get_tag_from_dictionary("dtpStart_date")).ToShortDateString() & " " & Date.Parse(get_tag_from_dictionary("dtpStart_time")).ToLongTimeString()
        Else
            dteStart_date = Date.Parse(get_tag_from_dictionary("dtpStart_date")).ToShortDateString()
        End If
        If dictXml.ContainsKey("dtpStop_time") Then
            dteStop_date = Date.Parse(get_tag_from_dictionary("dtpStop_date")).ToShortDateString() & " " &
                           Date.Parse(get_tag_from_dictionary("dtpStop_time")).ToLongTimeString()
        Else
            dteStop_date = Date.Parse(get_tag_from_dictionary("dtpStop_date")).ToShortDateString() & " " & "23:59:59"
        End If


        strShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from"))
        strShift_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbShift_from"))
        strShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to"))
        strShift_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbShift_to"))
        If dictXml.ContainsKey("cmbTool_id_from") And dictXml.ContainsKey("cmbTool_id_to") Then
            strTool_id_from = get_value_in_string(get_tag_from_dictionary("cmbTool_id_from"))
            strTool_id_to = get_value_in_string(get_tag_from_dictionary("cmbTool_id_to"))
        End If

        ' Both shift numbers start at 0 and change only for a numeric code.
        Dim i_shift_from As Integer
        Dim i_shift_to As Integer
        ' IsNumeric guards the conversion, so a shift code such as "A" leaves 0 and is passed as
        ' "0" instead of raising an error.
        If IsNumeric(strShift_from) Then i_shift_from = CInt(strShift_from)
        If IsNumeric(strShift_to) Then i_shift_to = CInt(strShift_to)
        ' Part values are passed as the raw tag text, without being split into a value and a
        ' description; an absent key gives an empty string.
        If dictXml.ContainsKey("cmbPart_from") Then
            strPart_from = get_tag_from_dictionary("cmbPart_from")
        Else
            strPart_from = ""
        End If
        If dictXml.ContainsKey("cmbPart_to") Then
            strPart_to = get_tag_from_dictionary("cmbPart_to")
        Else
            strPart_to = ""
        End If


        ' Same time extraction as in the downtime builder: the last nine characters of each time
        ' tag, with " 23:59:59" used when no stop time is saved.
        strStart_time = Right(get_tag_from_dictionary("dtpStart_time"), 9)
        strStart_date = Left(get_tag_from_dictionary("dtpStart_date"), 10)
        strStop_time = Right(get_tag_from_dictionary("dtpStop_time"), 9)
        If Not dictXml.ContainsKey("dtpStop_time") Then strStop_time = " 23:59:59"
        strStop_date = Left(get_tag_from_dictionary("dtpStop_date"), 10)
        ' The text is normalised to yyyy-MM-dd HH:mm:ss and converted back with CDate in the call
        ' below, so the report receives the start and stop with their saved times.
        strStart_date = CDate(strStart_date & " " & strStart_time).ToString("yyyy-MM-dd HH:mm:ss")
        strStop_date = CDate(strStop_date & " " & strStop_time).ToString("yyyy-MM-dd HH:mm:ss")
        strRes = deviations_report(strDepartment_from, strDepartment_description_from, strDepartment_to, strDepartment_description_to, strCategory_from, strCategory_description_from, strCategory_to, strCategory_description_to, strZone_from, strZone_description_from, strZone_to, strZone_description_to,
                                   strMachine_from, strMachine_description_from, strMachine_to, strMachine_description_to, CStr(i_shift_from), strShift_description_from, strShift_description_to, CStr(i_shift_to),
                                   strPart_from, strPart_to, CDate(strStart_date), CDate(strStop_date))
        ' Returns whatever deviations_report produced, with no check of its own.
        Return strRes
    End Function

End Module
