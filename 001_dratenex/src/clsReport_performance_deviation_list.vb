' Turns a report request's XML selections into a performance deviation PDF. prepare() calls the
' base class's prepare(), then copies the date, department, category, zone, machine, shift, part
' and status selections into fields. It fetches the dataset from the web service and hands off to
' generate_report(). generate_report() either loads a stored DevExpress layout or fills the
' default layout's labels with translated text and the chosen ranges. It then swaps placeholders,
' binds the data and exports the PDF into the shared msMemory_stream. PopulatePlaceholders() adds
' the part range to dictPlaceholders, which generate_report() later passes to
' replace_tags_in_report.
Imports System.IO
Imports DevExpress.XtraReports.UI

Public Class clsReport_performance_deviation_list

    Inherits clsReports

    Dim dteStart_date As Date
    Dim dteStop_date As Date
    Dim strDepartment_from As String
    Dim strDepartment_to As String
    Dim strDepartment_from_description As String
    Dim strDepartment_to_description As String
    Dim strMachine_from As String
    Dim strMachine_to As String
    Dim strMachine_from_description As String
    Dim strMachine_to_description As String
    Dim strZone_from As String
    Dim strZone_to As String
    Dim strZone_from_description As String
    Dim strZone_to_description As String
    Dim strCategory_from As String
    Dim strCategory_to As String
    Dim strCategory_from_description As String
    Dim strCategory_to_description As String
    Dim intShift_from As Integer
    Dim strShift_from_description As String
    Dim intShift_to As Integer
    Dim strShift_to_description As String
    Dim intProduction_time As Integer
    Dim strPart_from As String
    Dim strPart_to As String
    Dim lstStatuses() As Integer
    ''' <summary>
    ''' Holds -1 when no stored layout is chosen or the layout tag cannot be read; generate_report()
    ''' uses that value to pick the default, code-labelled layout.
    ''' </summary>
    Dim intReport_layout As Integer = -1

    ' ------------------------------------------------------------------------------------------------------------------
    ' Usage: Sub new
    '
    ' Modification history:
    '
    ' Date        Reason
    ' 02-21-2024  Sub created
    ' ------------------------------------------------------------------------------------------------------------------
    Public Sub New(strReport_name As String, strXml_data As String, bolToPdf As Boolean, strFile_path As String, strFile_name As String, bolUse_custom_xml As Boolean, strCustom_xml As String, bolEtouch As Boolean)
        ' All arguments go to the base class unchanged; this class keeps no constructor state of
        ' its own.
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)
    End Sub

    ' ------------------------------------------------------------------------------------------------------------------
    ' Usage: Populate strings with values from xml
    '
    ' Modification history:
    '
    ' Date        Reason
    ' 02-21-2024  Sub created
    ' ------------------------------------------------------------------------------------------------------------------
    Protected Overrides Sub PopulatePlaceholders()

        MyBase.PopulatePlaceholders()

        ' Both part values stay Nothing unless prepare() found the optional part tags, so the
        ' placeholders may map to Nothing.
        dictPlaceholders.Add("<%part_from%>", strPart_from)
        dictPlaceholders.Add("<%part_to%>", strPart_to)
    End Sub

    ' ------------------------------------------------------------------------------------------------------------------
    ' Usage: Check for stuff that should be done before launching the report in its specific class and then start
    '        that report if all goes well.
    ' Returns: OK or error message
    '
    ' Modification history:
    '
    ' Date        Reason
    ' 02-21-2024  Sub created
    ' ------------------------------------------------------------------------------------------------------------------
    Public Overrides Function prepare() As String

        Try

            ' The base result is discarded; only an exception from it stops this report.
            MyBase.prepare()

            Try
                ' A missing or non-numeric layout tag throws here and falls back to -1, so a bad
                ' value never aborts the report.
                intReport_layout = CInt(get_tag_from_dictionary("ucReport_layout"))
            Catch ex As Exception
                intReport_layout = -1
            End Try

            ' When a time tag exists, the chosen day is joined with the chosen time, so a time of
            ' 13:45:00 gives a start at 13:45 on that day. Without it the start is midnight. Both
            ' parts go through culture-dependent strings and are parsed back by CDate.
            If dictXml.ContainsKey("dtpStart_time") Then
                dteStart_date = CDate(DateTime.Parse(get_tag_from_dictionary("dtpStart_date")).ToShortDateString & " " & DateTime.Parse(get_tag_from_dictionary("dtpStart_time")).ToLongTimeString)
            Else
                dteStart_date = CDate(DateTime.Parse(get_tag_from_dictionary("dtpStart_date")).ToShortDateString)
            End If

            ' The stop date follows the same rule, so with no time tag the range ends at midnight
            ' at the start of the stop day.
            If dictXml.ContainsKey("dtpStop_time") Then
                dteStop_date = CDate(DateTime.Parse(get_tag_from_dictionary("dtpStop_date")).ToShortDateString & " " & DateTime.Parse(get_tag_from_dictionary("dtpStop_time")).ToLongTimeString)
            Else
                dteStop_date = CDate(DateTime.Parse(get_tag_from_dictionary("dtpStop_date")).ToShortDateString)
            End If

            ' Each combo tag is read twice: the first value goes to the web service query and the
            ' _end value becomes the label text in the default layout.
            strDepartment_from = get_value_in_string(get_tag_from_dictionary("cmbDepartment"))
            strDepartment_from_description = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment"))
            strDepartment_to = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to"))
            strDepartment_to_description = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment_to"))

            strCategory_from = get_value_in_string(get_tag_from_dictionary("cmbCategory_from"))
            strCategory_from_description = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_from"))
            strCategory_to = get_value_in_string(get_tag_from_dictionary("cmbCategory_to"))
            strCategory_to_description = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_to"))

            strZone_from = get_value_in_string(get_tag_from_dictionary("cmbZone_from"))
            strZone_from_description = get_value_in_string_end(get_tag_from_dictionary("cmbZone_from"))
            strZone_to = get_value_in_string(get_tag_from_dictionary("cmbZone_to"))
            strZone_to_description = get_value_in_string_end(get_tag_from_dictionary("cmbZone_to"))

            strMachine_from = get_value_in_string(get_tag_from_dictionary("cmbMachine"))
            strMachine_from_description = get_value_in_string_end(get_tag_from_dictionary("cmbMachine"))
            strMachine_to = get_value_in_string(get_tag_from_dictionary("cmbMachine_to"))
            strMachine_to_description = get_value_in_string_end(get_tag_from_dictionary("cmbMachine_to"))
            ' CInt throws on a non-numeric shift value, which ends prepare() through the outer
            ' Catch with the failure message.
            intShift_from = CInt(get_value_in_string(get_tag_from_dictionary("cmbShift_from")))
            strShift_from_description = get_value_in_string_end(get_tag_from_dictionary("cmbShift_from"))
            intShift_to = CInt(get_value_in_string(get_tag_from_dictionary("cmbShift_to")))
            strShift_to_description = get_value_in_string_end(get_tag_from_dictionary("cmbShift_to"))

            ' Part tags are optional; when absent the fields stay Nothing and are passed that way
            ' to the service and the parts label.
            If dictXml.ContainsKey("cmbPart_from") Then
                strPart_from = get_tag_from_dictionary("cmbPart_from")
            End If
            If dictXml.ContainsKey("cmbPart_to") Then
                strPart_to = get_tag_from_dictionary("cmbPart_to")
            End If

            Try
                Dim astrStatuses() As String
                Dim astrStatus As String
                Dim intStatus_count As Integer

                ' Split on an empty tag yields one empty element, so the array is first sized for
                ' it and then shrunk to length zero below.
                astrStatuses = Split(get_tag_from_dictionary("cmbMulti_select_status"), strString_separator)
                ' The array is sized for every piece, empty ones included, and shrunk by one for
                ' each empty piece. For "1" separator "3" separator "" it gets three slots, the
                ' empty piece cuts it to two, and it ends as {1, 3}. An empty piece in the middle
                ' still works, because intStatus_count only advances on non-empty pieces.
                ReDim Preserve lstStatuses(astrStatuses.Length - 1)
                intStatus_count = 0

                For Each astrStatus In astrStatuses
                    If astrStatus <> "" Then
                        lstStatuses(intStatus_count) = CInt(astrStatus)
                        intStatus_count = intStatus_count + 1
                    Else
                        ReDim Preserve lstStatuses(lstStatuses.Length - 2)
                    End If
                Next astrStatus
            Catch ex As Exception
            End Try

            ' The title must be stored before ReplaceTitlePlaceholders runs.
            strReport_title = get_tag_from_dictionary("txtReport_title")
            ReplaceTitlePlaceholders()
            ' Dates are sent in a fixed yyyy-MM-dd HH:mm:ss form regardless of culture, and shifts
            ' are sent back as strings.
            dsDataset = objws.fensavo_get_performance_deviation_data(StrCompany_id, StrCompany_key, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strZone_from, strZone_to, strMachine_from, strMachine_to, CStr(intShift_from), CStr(intShift_to), dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"), dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"), strPart_from, strPart_to, lstStatuses)
            ' Returns "OK" or generate_report()'s own failure text.
            Return generate_report()
        Catch ex As Exception
            logg("Exception in clsReport_performance_deviation_list - prepare, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred clsReport_performance_deviation_list - prepare")
            bugsnagClient.Notify(ex)
        End Try

        ' Reached only after an exception in prepare(), which has already been logged and
        ' reported.
        Return "Failed to generater report"
    End Function


    ' ------------------------------------------------------------------------------------------------------------------
    ' Usage: Insert datasets into report and return the final product
    ' Returns: Report file or error string
    '
    ' Modification history:
    '
    ' Date        Reason
    ' 02-21-2024  Sub created
    ' ------------------------------------------------------------------------------------------------------------------
    Private Function generate_report() As String

        Dim rptReport_layout As fensavo_report_performance_deviation_list
        Dim ds As DataSet
        Dim ar_report_content As Byte()
        Dim ms As IO.MemoryStream

        Try
            ' An invalid dataset skips everything and falls through to the failure string without
            ' any logging.
            If ds_is_valid(dsDataset) Then

                rptReport_layout = New fensavo_report_performance_deviation_list

                ' With a stored layout, none of the label assignments below run; the layout
                ' supplies its own texts, and placeholders are still replaced afterwards.
                If intReport_layout <> -1 Then
                    ds = objws.fensavo_get_specific_devexpress_report_layout(StrCompany_id, StrCompany_key, strReport_name, intReport_layout)

                    If ds_is_valid(ds) Then
                        ' A DBNull layout column yields Nothing, so no layout is loaded and the
                        ' report renders with the designer defaults and untranslated labels.
                        ar_report_content = CType(IIf(IsDBNull(ds.Tables(0).Rows(0).Item("report_layout")), Nothing, ds.Tables(0).Rows(0).Item("report_layout")), Byte())

                        If ar_report_content IsNot Nothing Then
                            ms = New MemoryStream(ar_report_content)
                            ms.Position = 0
                            rptReport_layout.LoadLayout(ms)
                        End If
                    End If
                Else
                    rptReport_layout.lblCompany.Text = StrCompany_name

                    ' With no custom title the translated default title is the main title. With a
                    ' custom title that becomes the main title and the default moves to the extra
                    ' line.
                    If strReport_title = "" Then
                        rptReport_layout.lblTitle.Text = tlFensavo.Tl(5041)
                        rptReport_layout.lblTitle_extra.Text = ""
                    Else
                        rptReport_layout.lblTitle.Text = strReport_title
                        rptReport_layout.lblTitle_extra.Text = tlFensavo.Tl(5041)
                    End If

                    rptReport_layout.lblCreated_date.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")
                    ' Unlike the created date, the range dates use the current culture's default
                    ' format.
                    rptReport_layout.lblDate.Text = tlFensavo.Tl(41) & ": " & dteStart_date.ToString & " - " & dteStop_date.ToString
                    rptReport_layout.lblDepartment.Text = tlFensavo.Tl(2) & ": " & strDepartment_from_description & " - " & strDepartment_to_description
                    rptReport_layout.lblZone.Text = tlFensavo.Tl(331) & ": " & strZone_from_description & " - " & strZone_to_description
                    rptReport_layout.lblCategory.Text = tlFensavo.Tl(332) & ": " & strCategory_from_description & " - " & strCategory_to_description
                    rptReport_layout.lblMachine_list.Text = tlFensavo.Tl(1) & ": " & strMachine_from_description & " - " & strMachine_to_description
                    rptReport_layout.lblShift.Text = tlFensavo.Tl(245) & ": " & strShift_from_description & " - " & strShift_to_description
                    rptReport_layout.lblParts.Text = tlFensavo.Tl(604) & ": " & strPart_from & " - " & strPart_to

                    rptReport_layout.lblFrom.Text = tlFensavo.Tl(77)
                    rptReport_layout.lblRuntime.Text = tlFensavo.Tl(187)
                    rptReport_layout.lblStopp_time.Text = tlFensavo.Tl(217)
                    rptReport_layout.lblDeviation_percent.Text = tlFensavo.Tl(1898)
                    rptReport_layout.lblCode.Text = tlFensavo.Tl(2690)
                    rptReport_layout.lblDeviation_description.Text = tlFensavo.Tl(5042)
                    rptReport_layout.lblStatus.Text = tlFensavo.Tl(32)
                    rptReport_layout.lblPart_no.Text = tlFensavo.Tl(393)
                    rptReport_layout.lblMachine.Text = tlFensavo.Tl(1) & ": "
                    rptReport_layout.lblSum.Text = tlFensavo.Tl(459)
                End If

                ' Runs after the label texts are set, so placeholder tags in those texts are also
                ' replaced.
                replace_tags_in_report(rptReport_layout, dictPlaceholders)
                rptReport_layout.DataSource = dsDataset
                ' The PDF goes into the shared stream, and the stream is rewound so callers read
                ' from its start; the report object is kept in rptReport as well.
                rptReport_layout.ExportToPdf(msMemory_stream)
                msMemory_stream.Position = 0
                rptReport = rptReport_layout
                Return "OK"
            End If
        Catch ex As Exception
            logg("Exception in clsReport_performance_deviation_list - generate_report, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred clsReport_performance_deviation_list - generate_report")
            bugsnagClient.Notify(ex)
        End Try

        ' Returned both after a caught exception and when the dataset is not valid.
        Return "Failed to generate report"
    End Function

    ''' <summary>
    ''' The override is empty, so this report adds nothing here.
    ''' </summary>
    Protected Overrides Sub addReportSelectionControls()

    End Sub

End Class
