' Builds five report types from the saved report parameters in dictXml. Each function reads range
' filters through get_tag_from_dictionary, splits each selection into a filter value and a
' description, and turns the date and time tags into a start and stop moment. It then passes these
' to a report routine and returns that routine's result as a string. No locals are shared: the
' functions write module-level variables such as strStart_date, dteStop_date and the shift, zone
' and tool fields, so each call overwrites what the previous report left there. The follow-up
' report draws into a chart on a new frmReports_graph and either shows it or prints it to PDF,
' depending on bolToPdf.
Imports System.Drawing.Printing
Imports System.Net.Mail
Imports System.Runtime.InteropServices.ComTypes
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Native
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraScheduler
Imports Okuma.ToolDataSystem.ToolInventorySystem

Partial Module modReport

    ''' <summary>
    ''' Collects department, category, zone, machine and shift ranges plus a time window, and passes
    ''' them to machine_earned_hour_report. Each selection is read twice from the same tag:
    ''' get_value_in_string gives the value used as the filter bound, and get_value_in_string_end
    ''' gives the text passed as its description.
    ''' </summary>
    Private Function generate_earned_machine_hours_departments_report() As String

        ' The first pass fixes the window to whole days. The first ten characters of the start tag
        ' get midnight appended, and the stop tag gets 23:59:59. Later steps replace these values.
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

        ' When a separate time tag exists, its time of day is joined to the date of the date tag.
        ' Date.Parse followed by ToShortDateString and ToLongTimeString renders both in the
        ' current culture, so CDate can read the combined text back. Without a time tag the start
        ' falls at midnight.
        If dictXml.ContainsKey("dtpStart_time") Then
            dteStart_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString)
        Else
            dteStart_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString)
        End If

        ' A missing stop time leaves dteStop_date at midnight of the stop day here, unlike
        ' generate_day_analysis_report, which appends 23:59:59.
        If dictXml.ContainsKey("dtpStop_time") Then
            dteStop_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString)
        Else
            dteStop_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString)
        End If


        ' Shift bounds are read without a ContainsKey check in this report, unlike the follow-up
        ' report, which substitutes an empty bound when a shift tag is absent.
        strShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
        strShift_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbShift_from", ""))

        strShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
        strShift_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbShift_to", ""))




        ' Tool ids are read only when both ends of the range are present. Otherwise
        ' strTool_id_from and strTool_id_to keep whatever an earlier call stored in them.
        If dictXml.ContainsKey("cmbTool_id_from") And dictXml.ContainsKey("cmbTool_id_to") Then
            strTool_id_from = get_value_in_string(get_tag_from_dictionary("cmbTool_id_from", ""))
            strTool_id_to = get_value_in_string(get_tag_from_dictionary("cmbTool_id_to", ""))
        End If


        ' Right(..., 9) keeps the last nine characters of the time tag; for a value ending in
        ' HH:mm:ss, that is the separator before the time plus the eight-character time. Left(...,
        ' 10) keeps the leading date portion of the date tag.
        strStart_time = Right(get_tag_from_dictionary("dtpStart_time", ""), 9)
        strStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10)

        strStop_time = Right(get_tag_from_dictionary("dtpStop_time", ""), 9)
        strStop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10)

        ' The joined date and time are rendered in the fixed yyyy-MM-dd HH:mm:ss layout, which
        ' keeps whole seconds only. The text is converted back with CDate in the call below.
        strStart_date = CDate(strStart_date & " " & strStart_time).ToString("yyyy-MM-dd HH:mm:ss")
        strStop_date = CDate(strStop_date & " " & strStop_time).ToString("yyyy-MM-dd HH:mm:ss")

        ' The report receives these rebuilt dates rather than dteStart_date and dteStop_date, so
        ' the raw date and time tag text decides the window. strRes is module-level and is
        ' returned as the routine produced it.
        strRes = machine_earned_hour_report(strDepartment_from, strDepartment_description_from, strDepartment_to, strDepartment_description_to, strCategory_from, strCategory_description_from, strCategory_to, strCategory_description_to, strZone_from, strZone_description_from, strZone_to, strZone_description_to, strMachine_from, strMachine_description_from, strMachine_to, strMachine_description_to, strShift_from, strShift_description_from, strShift_to, strShift_description_to, CDate(strStart_date), CDate(strStop_date))

        Return strRes

    End Function

    ''' <summary>
    ''' Reads the same range filters plus four chart switches, builds a multi-line chart title, and
    ''' lets follow_up_report_3_0_N fill the chart on a new frmReports_graph. The chart is then
    ''' shown on screen or printed to PDF according to bolToPdf, and the function returns True or
    ''' False as text.
    ''' </summary>
    Private Function generate_followup_report() As String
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

        ' Boolean.Parse accepts only True or False text, ignoring case and surrounding white
        ' space, and throws FormatException for anything else. These four tags must therefore hold
        ' a boolean.
        bolStop_reason_group = Boolean.Parse(get_tag_from_dictionary("cbxStop_choice", ""))
        bolProd = Boolean.Parse(get_tag_from_dictionary("cbxProd_choice", ""))

        bolRun_time = Boolean.Parse(get_tag_from_dictionary("cbxRun_time_choice", ""))
        bolProd_time = Boolean.Parse(get_tag_from_dictionary("cbxProd_time", ""))

        ' Shift bounds are optional for this report, and a missing tag yields an empty bound. The
        ' title still reads the shift descriptions straight from the same tags further down.
        If dictXml.ContainsKey("cmbShift_from") Then
            strShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
        Else
            strShift_from = ""
        End If
        If dictXml.ContainsKey("cmbShift_to") Then
            strShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
        Else
            strShift_to = ""
        End If

        ' Axis labels come from tlFensavo.Tl with fixed indices. Index 332 is also used as the
        ' category caption in the title below.
        strXaxis = tlFensavo.Tl(332)
        strYaxis = tlFensavo.Tl(633)


        strStart_date = dteStart_date.ToString
        strStop_date = strStop_date.ToString
        ' Dates are rebuilt from the raw tags as in the other reports, combining the first ten
        ' characters of each date tag with the last nine of its time tag.
        strStart_time = Right(get_tag_from_dictionary("dtpStart_time", ""), 9)
        strStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10)

        strStop_time = Right(get_tag_from_dictionary("dtpStop_time", ""), 9)
        strStop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10)




        ' CStr of the CDate result formats the moment in the current culture. The same strings
        ' appear in the chart title and are parsed again by CDate when the report routine is
        ' called, so both conversions rely on the same culture settings.
        strStart_date = CStr(CDate(strStart_date & " " & strStart_time))
        strStop_date = CStr(CDate(strStop_date & " " & strStop_time))

        ' Each title line pairs a caption with the description range in the form caption: from -
        ' to, and the lines are separated by vbCrLf. The first line is a heading, and the second
        ' carries the date window as formatted above.
        strChart_title = tlFensavo.Tl(671) & " " & tlFensavo.Tl(200) & vbCrLf &
                                 tlFensavo.Tl(41) & ": " & strStart_date & " - " &
                                 strStop_date & vbCrLf &
                                 tlFensavo.Tl(2) & ": " & strDepartment_description_from &
                                 " - " & strDepartment_description_to & vbCrLf &
                                 tlFensavo.Tl(331) & ": " & strZone_description_from & " - " & strZone_description_to & vbCrLf &
                                 tlFensavo.Tl(332) & ": " & strCategory_description_from &
                                 " - " & strCategory_description_to & vbCrLf &
                                 tlFensavo.Tl(1) & ": " & strMachine_description_from &
                                 " - " & strMachine_description_to & vbCrLf &
                                 tlFensavo.Tl(245) & ": " & get_value_in_string_end(get_tag_from_dictionary("cmbShift_from", "")) & " - " & get_value_in_string_end(get_tag_from_dictionary("cmbShift_to", ""))


        ' A new form is created on every call. Every branch below either shows it or disposes it,
        ' so no hidden form is left behind.
        Dim frmGraph As New frmReports_graph

        ' The chart receives its title and axis labels before the data routine fills it.
        chart_default(frmGraph.chReports,
                              strChart_title, strXaxis, strYaxis, 0, 0)

        ' follow_up_report_3_0_N fills frmGraph.chReports and reports success as a Boolean. The
        ' dates it receives are the culture-formatted strings parsed back with CDate, and the
        ' shift bounds may be empty when their tags were missing.
        bolOk = follow_up_report_3_0_N(frmGraph.chReports, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strZone_from,
                           strZone_to, strMachine_from, strMachine_to, CDate(strStart_date), CDate(strStop_date), bolStop_reason_group, bolProd, tlFensavo.Tl(689) & " " & tlFensavo.Tl(200), tlFensavo.Tl(687), tlFensavo.Tl(690), tlFensavo.Tl(688) & " " & tlFensavo.Tl(222), bolRun_time, tlFensavo.Tl(659), bolProd_time, strShift_from, strShift_to)

        If bolOk Then
            frmGraph.lblReports_graph.Text = tlFensavo.Tl(489)

            ' In PDF mode the form is never shown. The Finally block disposes it even when
            ' print_chart_to_pdf throws, and the exception still propagates to the caller.
            If bolToPdf Then
                Try
                    print_chart_to_pdf(frmGraph.chReports, strFile_name, False, strFile_path)
                Finally
                    frmGraph.Dispose()
                End Try
            Else
                ' Display the chart
                frmGraph.Show()
            End If
        Else
            ' The message box appears only in interactive mode, so a PDF run that produced no
            ' chart does not stop on a dialog. The form is disposed in both modes.
            If Not bolToPdf Then
                MsgBox(tlFensavo.Tl(475), MsgBoxStyle.OkOnly, tlFensavo.Tl(34))
            End If
            frmGraph.Dispose()
        End If
        ' The caller receives Boolean.ToString, that is, the text True or False.
        Return bolOk.ToString
    End Function

    ''' <summary>
    ''' Prepares the filters for machine_eff_per_24_report, which takes the dte start and stop
    ''' values directly together with a numeric grouping choice and its description.
    ''' </summary>
    Private Function generate_day_analysis_report() As String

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

        ' The start moment combines the date tag with the time tag when one exists, and otherwise
        ' falls at midnight of the start day.
        If dictXml.ContainsKey("dtpStart_time") Then
            dteStart_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString)
        Else
            dteStart_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString)
        End If

        ' Unlike the earned-hours and machine-analysis functions, a missing stop time here makes
        ' the window run to 23:59:59 on the stop day instead of stopping at midnight.
        If dictXml.ContainsKey("dtpStop_time") Then
            dteStop_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString)
        Else
            dteStop_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " 23:59:59")
        End If


        strShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
        strShift_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbShift_from", ""))

        strShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
        strShift_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbShift_to", ""))

        ' As elsewhere, tool ids are refreshed only when both range tags exist; otherwise the
        ' previous module-level values remain.
        If dictXml.ContainsKey("cmbTool_id_from") And dictXml.ContainsKey("cmbTool_id_to") Then
            strTool_id_from = get_value_in_string(get_tag_from_dictionary("cmbTool_id_from", ""))
            strTool_id_to = get_value_in_string(get_tag_from_dictionary("cmbTool_id_to", ""))
        End If
        ' The grouping tag supplies both a number and a description. CInt throws
        ' InvalidCastException when the extracted value cannot be converted. The description is
        ' element 1 of what divide returns for the whole tag and ':'.
        intGrouping_criteria = CInt(get_value_in_string(get_tag_from_dictionary("cmbGrouping_term", "")))
        strGrouping_criteria_description = divide(get_tag_from_dictionary("cmbGrouping_term", ""), ":")(1)



        ' dteStart_date and dteStop_date are passed as computed above, so the time tags affect the
        ' window only when they are present in dictXml.
        strRes = machine_eff_per_24_report(strDepartment_from, strDepartment_description_from, strDepartment_to, strDepartment_description_to, strCategory_from, strCategory_description_from, strCategory_to, strCategory_description_to, strZone_from, strZone_description_from, strZone_to, strZone_description_to, strMachine_from, strMachine_description_from, strMachine_to, strMachine_description_to, strShift_from, strShift_description_from, strShift_to, strShift_description_to, dteStart_date, dteStop_date, intGrouping_criteria, strGrouping_criteria_description)

        Return strRes
    End Function

    ''' <summary>
    ''' Prepares the filters for machine_analys_report, adding an optional group-by-group switch and
    ''' a show-description flag read from the parameters.
    ''' </summary>
    Private Function generate_machine_analysis_report() As String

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

        ' These dte values fall back to midnight when a time tag is absent, but the call below
        ' uses the window rebuilt from the tag text instead.
        If dictXml.ContainsKey("dtpStart_time") Then
            dteStart_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString)
        Else
            dteStart_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString)
        End If

        If dictXml.ContainsKey("dtpStop_time") Then
            dteStop_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString)
        Else
            dteStop_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString)
        End If

        ' The group switch is optional, and a missing tag means False. When present, Boolean.Parse
        ' requires True or False text.
        Dim bolGroup_by_group As Boolean
        If dictXml.ContainsKey("chkGroup_by_group") Then
            bolGroup_by_group = Boolean.Parse(get_tag_from_dictionary("chkGroup_by_group", ""))
        Else
            bolGroup_by_group = False
        End If

        strShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
        strShift_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbShift_from", ""))

        strShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
        strShift_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbShift_to", ""))

        If dictXml.ContainsKey("cmbTool_id_from") And dictXml.ContainsKey("cmbTool_id_to") Then
            strTool_id_from = get_value_in_string(get_tag_from_dictionary("cmbTool_id_from", ""))
            strTool_id_to = get_value_in_string(get_tag_from_dictionary("cmbTool_id_to", ""))
        End If

        ' As in generate_earned_machine_hours_departments_report, the window actually passed on is
        ' rebuilt from the date and time tag text and normalised through the yyyy-MM-dd HH:mm:ss
        ' layout.
        strStart_time = Right(get_tag_from_dictionary("dtpStart_time", ""), 9)
        strStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10)

        strStop_time = Right(get_tag_from_dictionary("dtpStop_time", ""), 9)
        strStop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10)

        strStart_date = CDate(strStart_date & " " & strStart_time).ToString("yyyy-MM-dd HH:mm:ss")
        strStop_date = CDate(strStop_date & " " & strStop_time).ToString("yyyy-MM-dd HH:mm:ss")

        ' chkShow_description is parsed without a ContainsKey check, so Boolean.Parse throws
        ' FormatException unless the tag holds True or False text. bolGroup_by_group is passed
        ' last.
        strRes = machine_analys_report(strDepartment_from, strDepartment_description_from, strDepartment_to, strDepartment_description_to,
                                        strCategory_from, strCategory_description_from, strCategory_to,
                                        strCategory_description_to, strZone_from, strZone_description_from,
                                        strZone_to, strZone_description_to, strMachine_from, strMachine_description_from,
                                        strMachine_to, strMachine_description_to, strShift_from, strShift_description_from,
                                        strShift_to, strShift_description_to, CDate(strStart_date), CDate(strStop_date), Boolean.Parse(get_tag_from_dictionary("chkShow_description", "")), False, bolGroup_by_group)

        Return strRes
    End Function

    ''' <summary>
    ''' Prepares the filters, sort column, negative-value switch and report title for
    ''' production_report_different_unit, which receives the dte window, the shift bounds and the
    ''' tool range.
    ''' </summary>
    Private Function generate_production_report_different_unit() As String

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

        ' The start uses the time tag when present and midnight otherwise.
        If dictXml.ContainsKey("dtpStart_time") Then
            dteStart_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString)
        Else
            dteStart_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString)
        End If

        ' A missing stop time extends the window to 23:59:59 on the stop day, matching
        ' generate_day_analysis_report.
        If dictXml.ContainsKey("dtpStop_time") Then
            dteStop_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString)
        Else
            dteStop_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " 23:59:59")
        End If

        strShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
        strShift_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbShift_from", ""))

        strShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
        strShift_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbShift_to", ""))


        ' Tool ids stay at their earlier module-level values unless both range tags are present.
        If dictXml.ContainsKey("cmbTool_id_from") And dictXml.ContainsKey("cmbTool_id_to") Then
            strTool_id_from = get_value_in_string(get_tag_from_dictionary("cmbTool_id_from", ""))
            strTool_id_to = get_value_in_string(get_tag_from_dictionary("cmbTool_id_to", ""))
        End If


        ' The sort choice maps to a column name: 1 gives machine_id, 2 gives machine_description,
        ' and any other value or a missing tag falls back to machine_id.
        Dim strSort_order As String = ""
        If dictXml.ContainsKey("cmbSort_order") Then
            Select Case get_value_in_string(get_tag_from_dictionary("cmbSort_order", ""))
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

        ' CBool converts the tag text. If the tag is absent, or the conversion throws, the switch
        ' stays False instead of failing the report.
        Dim bolSuppress_negative_values As Boolean = False

        Try
            If dictXml.ContainsKey("ceSuppress_negative_values") Then
                bolSuppress_negative_values = CBool(get_tag_from_dictionary("ceSuppress_negative_values", ""))
            Else
                bolSuppress_negative_values = False
            End If
        Catch ex As Exception
            bolSuppress_negative_values = False
        End Try

        ' strReport_title is module-level. replace_title_placeholders_with_data receives the date
        ' strings built at the top of this function (date plus 00:00:00 or 23:59:59), because this
        ' function never rebuilds them from the time tags. Any exception clears the title, so no
        ' text from an earlier report remains in it.
        Try
            strReport_title = get_tag_from_dictionary("txtReport_title", "")

            replace_title_placeholders_with_data(strReport_title, strDepartment_from, strDepartment_to, strZone_from, strZone_to, strCategory_from, strCategory_to, strMachine_from, strMachine_to, strShift_from, strShift_to, strStart_date, strStop_date, strTool_id_from, strTool_id_to)

        Catch ex As Exception
            strReport_title = ""
        End Try


        ' The call uses the dte window, the optional tool range, the chosen sort column and the
        ' negative-value switch. strRes is returned as the routine produced it.
        strRes = production_report_different_unit(strDepartment_from, strDepartment_description_from, strDepartment_to, strDepartment_description_to, strCategory_from, strCategory_description_from, strCategory_to, strCategory_description_to, strZone_from, strZone_description_from, strZone_to, strZone_description_to, strMachine_from, strMachine_description_from, strMachine_to, strMachine_description_to, dteStart_date, dteStop_date, strShift_from, strShift_to, strTool_id_from, strTool_id_to, strSort_order, bolSuppress_negative_values)

        Return strRes

    End Function


End Module
