' Turns saved report settings into a downtime-per-tool report. The two generate functions read
' each setting from dictXml through get_tag_from_dictionary and fill variables declared outside
' them: department, category, zone, machine, shift, tool and setup-type ranges with their
' descriptions. They then rewrite start and stop as yyyy-MM-dd HH:mm:ss text and hand everything
' to setup_time_per_tool_2 (list) or setup_time_per_tool (graph), returning that string. Because
' those variables are shared, each call overwrites what an earlier report left, and any date or
' time text that cannot be parsed throws out of the function. A validator returns "ok" or a
' translated message, and a helper flattens an XML document's top-level elements into a
' name-to-text dictionary.
Imports System.Xml.Linq
Imports dratenex.dorvario
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPivotGrid
Imports DevExpress.Utils
Imports dotnetCHARTING.WinForms.ItemTransform
Imports DevExpress.XtraEditors
Imports System.Net.Mime.MediaTypeNames
Imports System.Data.SqlClient
Imports DevExpress.XtraBars

Partial Module modReport

    ''' <summary>
    ''' Builds the list form of the report and is the only one of the two generators that fills
    ''' strReport_title; its result is exactly what setup_time_per_tool_2 returns.
    ''' </summary>
    Private Function generate_downtime_tool_list_report_2() As String

        ' Left(...,10) keeps only the first ten characters of the saved date text, so the date
        ' must lead the tag value; the day is then widened to run from 00:00:00 to 23:59:59.
        strStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " 00:00:00"
        dteStart_date = CDate(strStart_date)
        strStop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " 23:59:59"
        dteStop_date = CDate(strStop_date)

        ' Each range end is read twice from the same entry: get_value_in_string gives the bound
        ' and get_value_in_string_end gives its description, and the two travel as a pair to the
        ' query call. The department and machine lower bounds use tags without a _from suffix.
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
        ' The Date variable receives concatenated text, so an implicit string-to-date conversion
        ' runs here using the current culture's short date and long time formats; with no saved
        ' start time it lands at midnight of the start day.
        If dictXml.ContainsKey("dtpStart_time") Then
            dteStart_date = DateTime.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString & " " & DateTime.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString
        Else
            dteStart_date = DateTime.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString
        End If

        ' Without a stop time, the Date value is midnight at the start of the stop day; the text
        ' range sent to the query gets its end-of-day time separately further down.
        If dictXml.ContainsKey("dtpStop_time") Then
            dteStop_date = DateTime.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " " & DateTime.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString
        Else
            dteStop_date = DateTime.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString
        End If
        strShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
        strShift_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbShift_from", ""))
        strShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
        strShift_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbShift_to", ""))


        If dictXml.ContainsKey("cmbTool_id_from") And dictXml.ContainsKey("cmbTool_id_to") Then
            strTool_id_from = get_value_in_string(get_tag_from_dictionary("cmbTool_id_from", ""))
            strTool_id_to = get_value_in_string(get_tag_from_dictionary("cmbTool_id_to", ""))
        End If


        ' Category and zone ids are never read from the settings; all four stay "-" for this
        ' report.
        Dim strCategory_from_id As String = "-"
        Dim strCategory_to_id As String = "-"
        Dim strZone_from_id As String = "-"
        Dim strZone_to_id As String = "-"
        ' These assignments run after the combo branch above, so the txtTool_id tags decide the
        ' tool range that reaches the query and the title.
        strTool_id_from = get_tag_from_dictionary("txtTool_id_from", "")
        strTool_id_to = get_tag_from_dictionary("txtTool_id_to", "")

        ' A variant filter is applied only when the settings contain cmbVariant; otherwise an
        ' empty string is passed.
        If dictXml.ContainsKey("cmbVariant") Then
            strVariant = get_value_in_string(get_tag_from_dictionary("cmbVariant", ""))
        Else
            strVariant = ""
        End If

        Dim strCategory_type_from As String = ""
        Dim strCategory_type_from_description As String = ""
        strTemp = get_tag_from_dictionary("cmbSetup_type_from", "")
        ' When the saved setup type equals the translated text tlFensavo.Tl(580), both the code
        ' and the description are sent as empty strings instead of being split out of the entry.
        If strTemp = tlFensavo.Tl(580) Then
            strCategory_type_from = ""
            strCategory_type_from_description = ""
        Else
            strCategory_type_from = get_value_in_string(get_tag_from_dictionary("cmbSetup_type_from", ""))
            strCategory_type_from_description = get_value_in_string_end(get_tag_from_dictionary("cmbSetup_type_from", ""))
        End If
        Dim strCategory_type_to As String = ""
        Dim strCategory_type_to_description As String = ""
        strTemp = get_tag_from_dictionary("cmbSetup_type_to", "")
        If strTemp = tlFensavo.Tl(580) Then
            strCategory_type_to = ""
            strCategory_type_to_description = ""
        Else
            strCategory_type_to = get_value_in_string(get_tag_from_dictionary("cmbSetup_type_to", ""))
            strCategory_type_to_description = get_value_in_string_end(get_tag_from_dictionary("cmbSetup_type_to", ""))
        End If
        ' Right(...,9) keeps the last nine characters, e.g. a time tag ending in " 07:30:00"
        ' yields " 07:30:00". The stop fallback " 23:59:59" has the same leading space, so a
        ' missing stop time covers the stop day to its last second. The start time has no such
        ' fallback.
        strStart_time = Right(get_tag_from_dictionary("dtpStart_time", ""), 9)
        strStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10)
        strStop_time = Right(get_tag_from_dictionary("dtpStop_time", ""), 9)
        If Not dictXml.ContainsKey("dtpStop_time") Then strStop_time = " 23:59:59"
        strStop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10)
        'end parameters

        'replace in title the placeholders with appropriate data
        strStart_date = CDate(strStart_date & " " & strStart_time).ToString("yyyy-MM-dd HH:mm:ss")
        ' Like the start line above, this rebuilds date plus time and formats it as yyyy-MM-dd
        ' HH:mm:ss. That gives both the title and the report a text form that does not depend on
        ' the culture. A time that cannot be parsed makes CDate throw here.
        strStop_date = CDate(strStop_date & " " & strStop_time).ToString("yyyy-MM-dd HH:mm:ss")
        Dim strTitle As String
        ' Any exception while reading the title tag or filling its placeholders leaves an empty
        ' title instead of stopping the report. The placeholders receive the already normalized
        ' start and stop strings.
        Try
            strTitle = get_tag_from_dictionary("txtReport_title", "")
            replace_title_placeholders_with_data(strTitle, strDepartment_from, strDepartment_to, strZone_from, strZone_to, strCategory_from, strCategory_to, strMachine_from, strMachine_to, strShift_from, strShift_to, strStart_date, strStop_date, strTool_id_from, strTool_id_to)
        Catch ex As Exception
            strTitle = ""
        End Try
        ' The graph generator never assigns this variable, so after a graph run it still holds the
        ' title from the last list run.
        strReport_title = strTitle


        ' The list report calls the _2 query routine with 0 as its first argument; the graph
        ' report calls setup_time_per_tool with 1. Argument order must match that routine's
        ' signature exactly, because every range value is a positional String.
        strRes = setup_time_per_tool_2(0, strDepartment_from, strDepartment_description_from, strDepartment_to, strDepartment_description_to, strCategory_from, strCategory_description_from, strCategory_to, strCategory_description_to, strZone_from, strZone_description_from, strZone_to, strZone_description_to, strMachine_from, strMachine_description_from, strMachine_to, strMachine_description_to, strShift_from, strShift_description_from, strShift_to, strShift_description_to, strCategory_from_id, strCategory_to_id, strZone_from_id, strZone_to_id, strTool_id_from, strTool_id_to, strCategory_type_from, strCategory_type_from_description, strCategory_type_to, strCategory_type_to_description, strStart_date, strStop_date, strVariant)

        generate_downtime_tool_list_report_2 = strRes

    End Function

    ''' <summary>
    ''' Follows the same parameter reading as the list report. It differs in three ways: the variant
    ''' is always empty, no title is built, and the result comes from setup_time_per_tool with 1 as
    ''' its first argument.
    ''' </summary>
    Private Function generate_downtime_tool_graph_report() As String

        strStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " 00:00:00"
        dteStart_date = CDate(strStart_date)
        strStop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " 23:59:59"
        dteStop_date = CDate(strStop_date)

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


        If dictXml.ContainsKey("cmbTool_id_from") And dictXml.ContainsKey("cmbTool_id_to") Then
            strTool_id_from = get_value_in_string(get_tag_from_dictionary("cmbTool_id_from", ""))
            strTool_id_to = get_value_in_string(get_tag_from_dictionary("cmbTool_id_to", ""))
        End If


        Dim strCategory_from_id As String = "-"
        Dim strCategory_to_id As String = "-"
        Dim strZone_from_id As String = "-"
        Dim strZone_to_id As String = "-"
        strTool_id_from = get_tag_from_dictionary("txtTool_id_from", "")
        strTool_id_to = get_tag_from_dictionary("txtTool_id_to", "")
        ' The graph ignores any saved cmbVariant and always sends an empty variant.
        strVariant = ""

        Dim strCategory_type_from As String = ""
        Dim strCategory_type_from_description As String = ""
        strTemp = get_tag_from_dictionary("cmbSetup_type_from", "")
        ' A setup type equal to the translated text Tl(580) becomes an empty code and description,
        ' the same rule the list report applies.
        If strTemp = tlFensavo.Tl(580) Then
            strCategory_type_from = ""
            strCategory_type_from_description = ""
        Else
            strCategory_type_from = get_value_in_string(get_tag_from_dictionary("cmbSetup_type_from", ""))
            strCategory_type_from_description = get_value_in_string_end(get_tag_from_dictionary("cmbSetup_type_from", ""))
        End If
        Dim strCategory_type_to As String = ""
        Dim strCategory_type_to_description As String = ""
        strTemp = get_tag_from_dictionary("cmbSetup_type_to", "")
        If strTemp = tlFensavo.Tl(580) Then
            strCategory_type_to = ""
            strCategory_type_to_description = ""
        Else
            strCategory_type_to = get_value_in_string(get_tag_from_dictionary("cmbSetup_type_to", ""))
            strCategory_type_to_description = get_value_in_string_end(get_tag_from_dictionary("cmbSetup_type_to", ""))
        End If
        ' As in the list report, the stop time falls back to " 23:59:59" when no stop time tag
        ' exists, while a missing start time has no fallback.
        strStart_time = Right(get_tag_from_dictionary("dtpStart_time", ""), 9)
        strStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10)
        strStop_time = Right(get_tag_from_dictionary("dtpStop_time", ""), 9)
        If Not dictXml.ContainsKey("dtpStop_time") Then strStop_time = " 23:59:59"
        strStop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10)
        'end parameters

        'replace in title the placeholders with appropriate data
        strStart_date = CDate(strStart_date & " " & strStart_time).ToString("yyyy-MM-dd HH:mm:ss")
        ' Both bounds end up as culture-independent yyyy-MM-dd HH:mm:ss text; CDate throws on text
        ' it cannot parse, and nothing here catches that.
        strStop_date = CDate(strStop_date & " " & strStop_time).ToString("yyyy-MM-dd HH:mm:ss")

        ' The returned string is passed straight back to the caller without inspection.
        strRes = setup_time_per_tool(1, strDepartment_from, strDepartment_description_from, strDepartment_to, strDepartment_description_to, strCategory_from, strCategory_description_from, strCategory_to, strCategory_description_to, strZone_from, strZone_description_from, strZone_to, strZone_description_to, strMachine_from, strMachine_description_from, strMachine_to, strMachine_description_to, strShift_from, strShift_description_from, strShift_to, strShift_description_to, strCategory_from_id, strCategory_to_id, strZone_from_id, strZone_to_id, strTool_id_from, strTool_id_to, strCategory_type_from, strCategory_type_from_description, strCategory_type_to, strCategory_type_to_description, strStart_date, strStop_date, strVariant)

        generate_downtime_tool_graph_report = strRes

    End Function


    ''' <summary>
    ''' Returns "ok" when every check passes, otherwise a message built from translated fragments.
    ''' Only the two dates and the two process values are checked; the other parameters do not
    ''' affect the result.
    ''' </summary>
    Private Function validate_process_parameters(strTool_id As String, fromProcess_value As String, toProcess_value As String, fromDate As String, toDate As String, fromPart As String, toPart As String, fromMachine As String, toMachine As String) As String
        Dim strRes As String = "ok"

        Try


            ' The checks run in order and each failure overwrites strRes, so only the last failing
            ' check is reported. For example, with both dates blank and process values filled, the
            ' result is the Tl(1072) message, not the Tl(1015) one. Trim treats Nothing as empty,
            ' so a missing value counts as blank.
            If Trim(fromDate) = "" Then
                strRes = tlFensavo.tl(1015) & " " & LCase(tlFensavo.tl(41)) & LCase(tlFensavo.tl(1350))
            End If
            If Trim(toDate) = "" Then
                strRes = tlFensavo.tl(1072) & " " & LCase(tlFensavo.tl(41)) & LCase(tlFensavo.tl(1350))
            End If

            ' For company id "1001", empty process values are accepted, and only the date checks
            ' can fail.
            If StrCompany_id <> "1001" Then
                If Trim(fromProcess_value) = "" Then
                    strRes = tlFensavo.tl(1015) & " " & LCase(tlFensavo.tl(1659)) & LCase(tlFensavo.tl(1350))
                End If
                If Trim(toProcess_value) = "" Then
                    strRes = tlFensavo.tl(1072) & " " & LCase(tlFensavo.tl(1659)) & LCase(tlFensavo.tl(1350))
                End If
            End If

        Catch ex As Exception
            ' On an exception the error is logged, a breadcrumb is left and Bugsnag is notified.
            ' The function then still returns whatever strRes held at that point, which can be
            ' "ok".
            logg("Errors occurred in validate_process_parameters, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred modReport - validate_process_parameters", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        validate_process_parameters = strRes

    End Function

    ''' <summary>
    ''' Malformed XML makes XElement.Parse throw, and nothing here catches it; an empty root element
    ''' yields an empty dictionary.
    ''' </summary>
    Private Function xml_to_dictionary(strXml As String) As Dictionary(Of String, String)
        Dim xDoc As XElement = XElement.Parse(strXml)
        Dim dict As New Dictionary(Of String, String)

        ' Only direct children of the root are read. Keys use LocalName, so namespaces are
        ' dropped. Value joins all text inside the element, including nested elements. A repeated
        ' element name makes Dictionary.Add throw an ArgumentException.
        For Each element As XElement In xDoc.Elements
            dict.Add(element.Name.LocalName, element.Value)
        Next

        xml_to_dictionary = dict

    End Function

End Module
