' Four private builders turn the stored settings of a saved report into the arguments of one
' report function each, and return that function's String. The settings are read through
' get_tag_from_dictionary. Each builder reads the date range first, then the from/to ranges for
' department, category, zone, machine and shift, then its own selections, then the title. It then
' calls sql_pivot_graph, sql_excel, scrap_pivot_graph_report or
' history_per_day_pivot_graph_report. Most values are written to module-level fields such as
' dteStart_date, strDepartment_from and strReport_title, so each builder overwrites what the
' previous one left. The dates must be set before the title is built, because the title
' placeholders are filled with the formatted dates.
Imports System.Data.SqlClient

Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGauges.Win
Imports DevExpress.XtraGauges.Core.Base
Imports DevExpress.Pdf
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports Okuma.ToolDataSystem.ToolInventorySystem
Imports System.Web.UI
Imports DevExpress.XtraRichEdit.Import.Html
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraPivotGrid
Imports DevExpress.PivotGrid.OLAP.Mdx
Imports dorvario.fensavo_service
Imports Bugsnag
Imports eltevik.service_admin
Imports DevExpress.Data.ODataLinq.Helpers


Partial Module modReport


    ''' <summary>
    ''' Collects the settings for a pivot/graph report that uses one stored query selection, and
    ''' hands them to sql_pivot_graph. When no usable query number is stored, it returns a message
    ''' made of two translated texts joined by a comma instead of a report. Callers therefore
    ''' receive either the builder's result or that message through the same String return value.
    ''' </summary>
    Private Function generate_sql_pivot_graph() As String
        Dim strTitle As String
        Dim strSql_query As String = ""
        ' Both values keep these defaults when the stored entries are missing or cannot be
        ' converted. The layout defaults to -1 and the pivot flag to True.
        Dim strRvlcLayout As Integer = -1
        Dim intPivot_graph As Boolean = True

        ' This outer Try passes every error on to the caller without logging. The Return below
        ' runs only when all settings were read.
        Try

            If Not IsNothing(get_tag_from_dictionary("dtpStart_date", "")) AndAlso
                   Not IsNothing(get_tag_from_dictionary("dtpStart_time", "")) AndAlso
                   get_tag_from_dictionary("dtpStart_time", "").ToString() <> "" Then

                ' With a time entry, the date part of the stored date and the long time text of
                ' the stored time are joined and parsed back in the current culture. A stored time
                ' of 06:30 gives the stored day at 06:30:00.
                dteStart_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString)
            Else
                ' Without a time entry the start is midnight at the beginning of the stored day.
                dteStart_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString)
            End If
            If Not IsNothing(get_tag_from_dictionary("dtpStop_date", "")) AndAlso
                   Not IsNothing(get_tag_from_dictionary("dtpStop_time", "")) AndAlso
                   get_tag_from_dictionary("dtpStop_time", "").ToString() <> "" Then
                ' The stop date is combined the same way as the start date.
                dteStop_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString)
            Else
                ' A stop without a time entry is also midnight at the beginning of its day.
                ' generate_history_per_day_pivot_graph instead always extends the stop to
                ' 23:59:59.
                dteStop_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString)
            End If
            ' Each bound and its description come from the same stored entry: get_value_in_string
            ' gives the value and get_value_in_string_end gives the description. All of these are
            ' module-level fields, not locals.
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

            Try
                ' CInt followed by CStr turns the stored selection into whole-number text, so "12"
                ' stays "12". An empty, missing or non-numeric entry makes CInt throw, and the
                ' Catch then sets "-1".
                strSql_query = CStr(CInt(get_tag_from_dictionary("cmbsql_query", "")))
            Catch ex As Exception
                strSql_query = "-1"
            End Try
            ' -1 marks that no query was chosen. The comparison converts the string to a number.
            ' The message is also kept in the module-level strRes before it is returned.
            If strSql_query = -1 Then
                ' if no template selected, return info message
                strRes = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(5326)
                Return strRes
            End If

            Try
                ' The layout chooser value becomes the layout number. Any failure to read or
                ' convert it leaves -1.
                strRvlcLayout = CInt(get_tag_from_dictionary("rvlcLayout_chooser", ""))
            Catch ex As Exception
                strRvlcLayout = -1
            End Try
            Try
                ' CBool accepts True/False text or a number. Anything it cannot convert leaves the
                ' flag True, so the flag is False only when the stored value converts to False.
                intPivot_graph = CBool(get_tag_from_dictionary("cbxPivot_graph", ""))
            Catch ex As Exception
                intPivot_graph = True
            End Try

            Try
                ' The title template is filled with the raw range values and both dates in
                ' yyyy-MM-dd HH:mm:ss form. The shift bounds reach it before the 0/999 defaults
                ' below, so an empty shift appears in the title as its raw value. This function
                ' does not set the tool ID fields. The title therefore gets whatever earlier code
                ' left in them, such as the empty strings that
                ' generate_history_per_day_pivot_graph sets. Any exception leaves an empty title.
                strTitle = get_tag_from_dictionary("txtReport_title", "")
                replace_title_placeholders_with_data(strTitle, strDepartment_from, strDepartment_to,
                                                     strZone_from, strZone_to, strCategory_from, strCategory_to, strMachine_from,
                                                     strMachine_to, strShift_from, strShift_to, dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"),
                                                     dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"), strTool_id_from, strTool_id_to)
            Catch ex As Exception
                strTitle = ""
            End Try
            ' The filled title is kept in the module-level field and is also passed on to
            ' sql_pivot_graph.
            strReport_title = strTitle

            ' An unset shift range is widened to 0..999: a non-numeric start becomes "0" and a
            ' non-numeric end becomes "999". Numeric text is rounded to a whole number by CInt, so
            ' "2" stays "2". The CInt calls in the Return depend on this producing numeric text.
            If Not IsNumeric(strShift_from) Then strShift_from = "0" Else strShift_from = CInt(strShift_from)
            If Not IsNumeric(strShift_to) Then strShift_to = "999" Else strShift_to = CInt(strShift_to)

        Catch ex As Exception
            Throw
        End Try


        ' Dates are handed over as yyyy-MM-dd HH:mm:ss text, the shift bounds as integers and the
        ' query number as text.
        Return sql_pivot_graph(strDepartment_from, strDepartment_description_from, strDepartment_to, strDepartment_description_to,
                                        strCategory_from, strCategory_description_from, strCategory_to, strCategory_description_to,
                                        strZone_from, strZone_description_from, strZone_to, strZone_description_to,
                                        strMachine_from, strMachine_description_from, strMachine_to, strMachine_description_to,
                                        dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"), dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"),
                               CInt(strShift_from), CInt(strShift_to), strSql_query, strRvlcLayout, strTitle, intPivot_graph)

    End Function

    ''' <summary>
    ''' Collects the settings for an Excel-based report that can combine up to five stored query
    ''' selections with one template selection, and returns the result of sql_excel. Unlike
    ''' generate_sql_pivot_graph, nothing here is required and there is no early message. Any slot
    ''' without a usable number is passed on as "-1", and sql_excel decides what to do with it.
    ''' </summary>
    Private Function generate_sql_excel() As String
        Dim strTitle As String
        ' The part bounds are locals. Unlike the other ranges they are not split with
        ' get_value_in_string, so the full stored text goes to sql_excel.
        Dim strPart_from As String = ""
        Dim strPart_to As String = ""

        Dim strSql_query_1 As String = ""
        Dim strSql_query_2 As String = ""
        Dim strSql_query_3 As String = ""
        Dim strSql_query_4 As String = ""
        Dim strSql_query_5 As String = ""
        Dim strExcel_template As String = ""

        ' Unlike the pivot builder, failures here are logged and reported to Bugsnag. The error is
        ' then passed on to the caller, so sql_excel is not called.
        Try

            If Not IsNothing(get_tag_from_dictionary("dtpStart_date", "")) AndAlso
                   Not IsNothing(get_tag_from_dictionary("dtpStart_time", "")) AndAlso
                   get_tag_from_dictionary("dtpStart_time", "").ToString() <> "" Then

                ' The date and time are read exactly as in generate_sql_pivot_graph: with a time
                ' entry they are combined, otherwise the day starts at midnight.
                dteStart_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString)
            Else
                dteStart_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString)
            End If
            If Not IsNothing(get_tag_from_dictionary("dtpStop_date", "")) AndAlso
                   Not IsNothing(get_tag_from_dictionary("dtpStop_time", "")) AndAlso
                   get_tag_from_dictionary("dtpStop_time", "").ToString() <> "" Then
                dteStop_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString)
            Else
                dteStop_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString)
            End If
            ' These ranges are written to the same module-level fields that the other builders
            ' use.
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

            Try
                ' A failed read gives an empty part bound and does not stop the report.
                strPart_from = get_tag_from_dictionary("cmbPart_from", "")
            Catch ex As Exception
                strPart_from = ""
            End Try
            Try
                strPart_to = get_tag_from_dictionary("cmbPart_to", "")
            Catch ex As Exception
                strPart_to = ""
            End Try
            Try
                ' Each query slot is converted on its own, so one bad slot does not affect the
                ' others. Stored values "" and "4" in slots 1 and 2 give "-1" and "4".
                strSql_query_1 = CStr(CInt(get_tag_from_dictionary("cmbSql_query_1", "")))
            Catch ex As Exception
                strSql_query_1 = "-1"
            End Try
            Try
                strSql_query_2 = CStr(CInt(get_tag_from_dictionary("cmbSql_query_2", "")))
            Catch ex As Exception
                strSql_query_2 = "-1"
            End Try
            Try
                strSql_query_3 = CStr(CInt(get_tag_from_dictionary("cmbSql_query_3", "")))
            Catch ex As Exception
                strSql_query_3 = "-1"
            End Try
            Try
                strSql_query_4 = CStr(CInt(get_tag_from_dictionary("cmbSql_query_4", "")))
            Catch ex As Exception
                strSql_query_4 = "-1"
            End Try
            Try
                strSql_query_5 = CStr(CInt(get_tag_from_dictionary("cmbSql_query_5", "")))
            Catch ex As Exception
                strSql_query_5 = "-1"
            End Try
            Try
                ' The template selection follows the same rule as the query slots: whole-number
                ' text, or "-1" on any failure.
                strExcel_template = CStr(CInt(get_tag_from_dictionary("cmbExcel_template", "")))
            Catch ex As Exception
                strExcel_template = "-1"
            End Try


            Try
                ' The title is filled as in generate_sql_pivot_graph. It gets the module-level
                ' tool ID fields but not the part range.
                strTitle = get_tag_from_dictionary("txtReport_title", "")
                replace_title_placeholders_with_data(strTitle, strDepartment_from, strDepartment_to,
                                                     strZone_from, strZone_to, strCategory_from, strCategory_to, strMachine_from,
                                                     strMachine_to, strShift_from, strShift_to, dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"),
                                                     dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"), strTool_id_from, strTool_id_to)
            Catch ex As Exception
                strTitle = ""
            End Try
            strReport_title = strTitle

            ' The same 0/999 defaults apply to an unset shift range, so the CInt calls in the
            ' Return below receive numeric text.
            If Not IsNumeric(strShift_from) Then strShift_from = "0" Else strShift_from = CInt(strShift_from)
            If Not IsNumeric(strShift_to) Then strShift_to = "999" Else strShift_to = CInt(strShift_to)

        Catch ex As Exception
            logg("Exception in modReport - generate_sql_excel, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred modReport - generate_sql_excel", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            ' Throw without an argument passes on the original exception with its stack trace
            ' after it has been logged and reported.
            Throw
        End Try


        ' The five query slots and the template are passed as text, followed by the title and the
        ' part bounds.
        Return sql_excel(strDepartment_from, strDepartment_description_from, strDepartment_to, strDepartment_description_to,
                                        strCategory_from, strCategory_description_from, strCategory_to, strCategory_description_to,
                                        strZone_from, strZone_description_from, strZone_to, strZone_description_to,
                                        strMachine_from, strMachine_description_from, strMachine_to, strMachine_description_to,
                                        dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"), dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"),
                               CInt(strShift_from), CInt(strShift_to), strSql_query_1, strSql_query_2, strSql_query_3, strSql_query_4,
                               strSql_query_5, strExcel_template, strTitle, strPart_from, strPart_to)

    End Function

    ''' <summary>
    ''' Reads the saved settings for the scrap report, including tool, scrap reason and part ranges,
    ''' and passes them to scrap_pivot_graph_report. Nothing here is wrapped in a Try except the
    ''' layout, the flag and the title. A missing or unparsable date throws to the caller.
    ''' </summary>
    Private Function generate_scrap_pivot_graph_report() As String
        ' The tool, scrap reason, part and shift variables are locals that hide the module-level
        ' fields of the same names. This report therefore leaves the module-level tool ID fields
        ' unchanged, and the other builders pass those fields to their titles.
        Dim strTool_id_from As String = ""
        Dim strTool_id_to As String = ""
        Dim strPart_from As String = ""
        Dim strPart_to As String = ""
        Dim strScrap_reason_from As String = ""
        Dim strScrap_reason_to As String = ""
        Dim strPart_description_from As String = ""
        Dim strPart_description_to As String = ""
        Dim strTool_id_description_from As String = ""
        Dim strTool_id_description_to As String = ""
        Dim strScrap_reason_description_from As String = ""
        Dim strScrap_reason_description_to As String = ""
        Dim strShift_from As String = ""
        Dim strShift_to As String = ""
        ' The layout defaults to -1 and the produced-quantity option to False when their entries
        ' are missing or not convertible.
        Dim intRLayout As Integer = -1
        Dim ceShow_produced_quantity As Boolean = False

        ' A missing or empty time entry falls back to midnight of the stored date.
        If Not IsNothing(get_tag_from_dictionary("dtpStart_time", "")) AndAlso get_tag_from_dictionary("dtpStart_time", "").ToString() <> "" Then
            ' Only the time entry is checked. When it is present, date and time are combined as in
            ' the other builders, otherwise the start is midnight of the stored day.
            dteStart_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString)
        Else
            dteStart_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString)
        End If
        If Not IsNothing(get_tag_from_dictionary("dtpStop_time", "")) AndAlso get_tag_from_dictionary("dtpStop_time", "").ToString() <> "" Then
            dteStop_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString)
        Else
            dteStop_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString)
        End If
        ' Department, category, zone and machine still go to the module-level fields, because no
        ' locals with these names are declared here.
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

        ' The shift bounds go into the locals declared above, not into the module-level shift
        ' fields.
        strShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
        strShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))


        ' The tool, scrap reason and part entries are optional. When a key is absent from dictXml,
        ' both the value and its description stay empty strings and no exception is raised.
        If dictXml.ContainsKey("cmbTool_id_from") Then
            strTool_id_from = get_value_in_string(get_tag_from_dictionary("cmbTool_id_from", ""))
            strTool_id_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbTool_id_from", ""))
        Else
            strTool_id_from = ""
        End If
        If dictXml.ContainsKey("cmbTool_id_to") Then
            strTool_id_to = get_value_in_string(get_tag_from_dictionary("cmbTool_id_to", ""))
            strTool_id_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbTool_id_to", ""))
        Else
            strTool_id_to = ""
        End If
        If dictXml.ContainsKey("cmbScrap_reason_from") Then
            strScrap_reason_from = get_value_in_string(get_tag_from_dictionary("cmbScrap_reason_from", ""))
            strScrap_reason_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbScrap_reason_from", ""))
        Else
            strScrap_reason_from = ""
        End If
        If dictXml.ContainsKey("cmbScrap_reason_to") Then
            strScrap_reason_to = get_value_in_string(get_tag_from_dictionary("cmbScrap_reason_to", ""))
            strScrap_reason_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbScrap_reason_to", ""))
        Else
            strScrap_reason_to = ""
        End If
        ' For parts the value is the whole stored entry, and only the description is taken with
        ' get_value_in_string_end. The tool and scrap reason values, by contrast, are split with
        ' get_value_in_string.
        If dictXml.ContainsKey("cmbPart_from") Then
            strPart_from = get_tag_from_dictionary("cmbPart_from", "")
            strPart_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbPart_from", ""))
        Else
            strPart_from = ""
        End If
        If dictXml.ContainsKey("cmbPart_to") Then
            strPart_to = get_tag_from_dictionary("cmbPart_to", "")
            strPart_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbPart_to", ""))
        Else
            strPart_to = ""
        End If
        Try
            intRLayout = CInt(get_tag_from_dictionary("rvlcLayout_chooser", ""))
        Catch ex As Exception
            intRLayout = -1
        End Try

        Try
            ' CBool turns the stored option into a flag. Anything it cannot convert gives False,
            ' the opposite of the pivot flag's default in generate_sql_pivot_graph.
            ceShow_produced_quantity = CBool(get_tag_from_dictionary("ceShow_produced_quantity", ""))
        Catch ex As Exception
            ceShow_produced_quantity = False
        End Try


        Dim strTitle As String
        Try
            strTitle = get_tag_from_dictionary("txtReport_title", "")
            ' Here the title gets this report's own tool range, because the local tool variables
            ' are passed.
            replace_title_placeholders_with_data(strTitle, strDepartment_from, strDepartment_to,
                                                 strZone_from, strZone_to, strCategory_from, strCategory_to, strMachine_from,
                                                 strMachine_to, strShift_from, strShift_to, dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"),
                                                 dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"), strTool_id_from, strTool_id_to)
        Catch ex As Exception
            strTitle = ""
        End Try
        strReport_title = strTitle

        ' The local shift bounds get the 0/999 defaults so that CInt in the Return receives
        ' numeric text.
        If Not IsNumeric(strShift_from) Then strShift_from = "0" Else strShift_from = CInt(strShift_from)
        If Not IsNumeric(strShift_to) Then strShift_to = "999" Else strShift_to = CInt(strShift_to)

        ' The call passes every range with its description, the dates as yyyy-MM-dd HH:mm:ss text,
        ' the layout, the shifts as integers and the produced-quantity flag.
        Return scrap_pivot_graph_report(strDepartment_from, strDepartment_description_from, strDepartment_to, strDepartment_description_to,
                                        strCategory_from, strCategory_description_from, strCategory_to, strCategory_description_to,
                                        strZone_from, strZone_description_from, strZone_to, strZone_description_to,
                                        strMachine_from, strMachine_description_from, strMachine_to, strMachine_description_to,
                                        dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"), dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"),
                                        strTool_id_from, strTool_id_description_from, strTool_id_to, strTool_id_description_to,
                                        strScrap_reason_from, strScrap_reason_description_from, strScrap_reason_to, strScrap_reason_description_to,
                                        strPart_from, strPart_description_from, strPart_to, strPart_description_to,
                                        intRLayout, CInt(strShift_from), CInt(strShift_to), ceShow_produced_quantity)

    End Function

    ''' <summary>
    ''' Builds a per-day history report over whole days. The start is set to 00:00:00 and the stop
    ''' to 23:59:59 of the stored dates, and the stored time entries are not read. Unlike the other
    ''' builders, the shift values are passed as text with their descriptions and get no 0/999
    ''' defaults. Nothing here is wrapped in a Try except the title and the layout, so a date that
    ''' cannot be converted throws to the caller.
    ''' </summary>
    Private Function generate_history_per_day_pivot_graph() As String
        Dim strTitle As String
        Dim strRvlcLayout As Integer = -1

        ' Clears the module-level tool ID fields. They stay empty afterwards for
        ' generate_sql_pivot_graph and generate_sql_excel, which read them but do not set them.
        strTool_id_from = ""
        strTool_id_to = ""

        ' Left keeps the first ten characters of the stored date text, and the start of the day is
        ' appended. A stored value of ten date characters followed by a time therefore loses its
        ' time and gets 00:00:00. CDate then parses the result in the current culture.
        strStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " 00:00:00"
        dteStart_date = CDate(strStart_date)

        ' The stop becomes the last second of its day, so a range whose start and stop are the
        ' same day runs from 00:00:00 to 23:59:59.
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

        strShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
        ' Only this builder reads the shift descriptions, and it stores them in module-level
        ' fields.
        strShift_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbShift_from", ""))
        strShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
        strShift_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbShift_to", ""))

        Try
            strTitle = get_tag_from_dictionary("txtReport_title", "")
            ' The title gets strStart_date and strStop_date as built above, with their fixed
            ' 00:00:00 and 23:59:59 times, rather than dates reformatted from dteStart_date and
            ' dteStop_date.
            replace_title_placeholders_with_data(strTitle, strDepartment_from, strDepartment_to,
                                                 strZone_from, strZone_to, strCategory_from, strCategory_to, strMachine_from,
                                                 strMachine_to, strShift_from, strShift_to, strStart_date,
                                                 strStop_date, strTool_id_from, strTool_id_to)
        Catch ex As Exception
            strTitle = ""
        End Try
        strReport_title = strTitle

        Try
            ' The layout is read after the title. Any failure to read or convert it leaves -1.
            strRvlcLayout = CInt(get_tag_from_dictionary("rvlcLayout_chooser", ""))
        Catch ex As Exception
            strRvlcLayout = -1
        End Try

        ' The dates are reformatted from the parsed values to yyyy-MM-dd HH:mm:ss, so the builder
        ' gets the same text layout as the other reports even though the title used the text built
        ' above.
        Return history_per_day_pivot_graph_report(strDepartment_from, strDepartment_description_from, strDepartment_to, strDepartment_description_to,
                                                  strCategory_from, strCategory_description_from, strCategory_to, strCategory_description_to,
                                                  strZone_from, strZone_description_from, strZone_to, strZone_description_to,
                                                  strMachine_from, strMachine_description_from, strMachine_to, strMachine_description_to,
                                                  strShift_from, strShift_description_from, strShift_to, strShift_description_to,
                                                  dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"), dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"),
                                                  strRvlcLayout)

    End Function


End Module
