' Builds a pivot and graph report of machine data over department, category, zone, machine and
' shift ranges, a date-time window and a chosen grouping interval. prepare clears any earlier
' viewer and calls load_report, which normalises each selection into fields and then calls
' generate_report. generate_report calls the web service with a temporarily raised timeout, adds a
' text column when grouping 4 is chosen, and stores a frmReport_viewer in reportViewer.
' show_report and toPdf act only on that stored viewer, so they do nothing until a prepare has
' succeeded.
Imports dratenex.balt_service_reference
Imports DevExpress.XtraCharts
Imports DevExpress.DXperience
Imports System.Drawing
Imports System.Data
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPivotGrid.Customization
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraCharts.Native
Public Class clsReport_day_analysis_2
    Inherits clsReports

    Private strStart_date As String
    Private dteStart_date As Date
    Private strStop_date As String
    Private dteStop_date As Date
    Private strDepartment_from As String
    Private strDepartment_description_from As String
    Private strDepartment_to As String
    Private strDepartment_description_to As String
    Private strCategory_from As String
    Private strCategory_description_from As String
    Private strCategory_to As String
    Private strCategory_description_to As String
    Private strZone_from As String
    Private strZone_description_from As String
    Private strZone_to As String
    Private strZone_description_to As String
    Private strMachine_from As String
    Private strMachine_description_from As String
    Private strMachine_to As String
    Private strMachine_description_to As String
    Private strShift_from As String
    Private strShift_description_from As String
    Private strShift_to As String
    Private strShift_description_to As String
    Private strTool_id_from As String
    Private strTool_id_to As String
    ''' <summary>
    ''' Holds the grouping value from the list in CreateGroupingTermList (1 to 5). It is also sent
    ''' to the web service.
    ''' </summary>
    Private intGrouping_criteria As Integer
    Private strGrouping_criteria_description As String
    ''' <summary>
    ''' Holds the layout chosen in the layout selector, or -1 when the stored tag cannot be turned
    ''' into an integer.
    ''' </summary>
    Private intLayoutId As Integer
    ''' <summary>
    ''' Set by generate_report only when the data holds rows. It is read by show_report and toPdf.
    ''' </summary>
    Private reportViewer As frmReport_viewer

    Public Sub New(strReport_name As String, strXml_data As String, bolToPdf As Boolean, strFile_path As String, strFile_name As String, bolUse_custom_xml As Boolean, strCustom_xml As String, bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)
        bolShowSettingsButton = True
    End Sub
    Public Overrides Function prepare() As String
        MyBase.prepare()
        ' Clearing the viewer first means that a failed run leaves show_report and toPdf with
        ' nothing to act on, instead of an older report.
        reportViewer = Nothing
        Return load_report()
    End Function
    Private Function load_report() As String
        Try
            ' Each range bound can arrive in one of two forms. A plain combo key holds one tag,
            ' from which both the id and the description are derived. Otherwise the separate
            ' "_ttv" and "_ttv_description" keys are read.
            If dictXml.ContainsKey("cmbDepartment") Then
                strDepartment_from = get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
                strDepartment_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment", ""))
            Else
                strDepartment_from = get_tag_from_dictionary("cmbDepartment_ttv", "")
                strDepartment_description_from = get_tag_from_dictionary("cmbDepartment_ttv_description", "")
            End If

            If dictXml.ContainsKey("cmbDepartment_to") Then
                strDepartment_to = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
                strDepartment_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment_to", ""))
            Else
                strDepartment_to = get_tag_from_dictionary("cmbDepartment_to_ttv", "")
                strDepartment_description_to = get_tag_from_dictionary("cmbDepartment_to_ttv_description", "")
            End If

            If dictXml.ContainsKey("cmbCategory_from") Then
                strCategory_from = get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
                strCategory_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_from", ""))
            Else
                strCategory_from = get_tag_from_dictionary("cmbCategory_from_ttv", "")
                strCategory_description_from = get_tag_from_dictionary("cmbCategory_from_ttv_description", "")
            End If

            If dictXml.ContainsKey("cmbCategory_to") Then
                strCategory_to = get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
                strCategory_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_to", ""))
            Else
                strCategory_to = get_tag_from_dictionary("cmbCategory_to_ttv", "")
                strCategory_description_to = get_tag_from_dictionary("cmbCategory_to_ttv_description", "")
            End If

            If dictXml.ContainsKey("cmbZone_from") Then
                strZone_from = get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
                strZone_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbZone_from", ""))
            Else
                strZone_from = get_tag_from_dictionary("cmbZone_from_ttv", "")
                strZone_description_from = get_tag_from_dictionary("cmbZone_from_ttv_description", "")
            End If


            If dictXml.ContainsKey("cmbZone_to") Then
                strZone_to = get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
                strZone_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbZone_to", ""))
            Else
                strZone_to = get_tag_from_dictionary("cmbZone_to_ttv", "")
                strZone_description_to = get_tag_from_dictionary("cmbZone_to_ttv_description", "")
            End If

            If dictXml.ContainsKey("cmbMachine") Then
                strMachine_from = get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
                strMachine_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbMachine", ""))
            Else
                strMachine_from = get_tag_from_dictionary("cmbMachine_ttv", "")
                strMachine_description_from = get_tag_from_dictionary("cmbMachine_ttv_description", "")
            End If

            If dictXml.ContainsKey("cmbMachine_to") Then
                strMachine_to = get_value_in_string(get_tag_from_dictionary("cmbMachine_to", ""))
                strMachine_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbMachine_to", ""))
            Else
                strMachine_to = get_tag_from_dictionary("cmbMachine_to_ttv", "")
                strMachine_description_to = get_tag_from_dictionary("cmbMachine_to_ttv_description", "")
            End If

            ' If a separate time tag exists, the date part and the long time part are joined into
            ' one string. That string is then converted implicitly to Date.
            If dictXml.ContainsKey("dtpStart_time") Then
                dteStart_date = DateTime.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString & " " & DateTime.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString
            ElseIf dictXml.ContainsKey("dtpStart_date_time") Then
                ' Keeps the first 10 characters of the date tag and appends the stored time tag as
                ' it is.
                dteStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " " & get_tag_from_dictionary("dtpStart_date_time", "")

            Else
                ' With no time given, the start converts to midnight of the chosen day.
                dteStart_date = DateTime.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString
            End If

            If dictXml.ContainsKey("dtpStop_time") Then
                dteStop_date = DateTime.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " " & DateTime.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString
            ElseIf dictXml.ContainsKey("dtpStop_date_time") Then
                dteStop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " " & get_tag_from_dictionary("dtpStop_date_time", "")
            Else
                ' With no time given, the stop is pinned to 23:59:59, so the whole stop day is
                ' included.
                dteStop_date = DateTime.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " 23:59:59"
            End If

            If dictXml.ContainsKey("cmbShift_from") Then
                strShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
                strShift_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbShift_from", ""))
            Else
                strShift_from = get_tag_from_dictionary("cmbShift_from_ttv", "")
                strShift_description_from = get_tag_from_dictionary("cmbShift_from_ttv_description", "")
            End If

            If dictXml.ContainsKey("cmbShift_to") Then
                strShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
                strShift_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbShift_to", ""))
            Else
                strShift_to = get_tag_from_dictionary("cmbShift_to_ttv", "")
                strShift_description_to = get_tag_from_dictionary("cmbShift_to_ttv_description", "")
            End If

            Try
                ' Assigning the tag string to an Integer throws when the text is empty or not
                ' numeric. The Catch block then falls back to -1.
                intLayoutId = get_tag_from_dictionary("rvlcLayout_chooser", "")
            Catch ex As Exception
                intLayoutId = -1
            End Try
            If dictXml.ContainsKey("cmbGrouping_term") Then
                Try
                    ' A value that is not numeric falls back to grouping 1. The description is
                    ' still taken from index 1 of what divide returns for the ":" separator.
                    intGrouping_criteria = get_value_in_string(get_tag_from_dictionary("cmbGrouping_term", ""))
                Catch ex As Exception
                    intGrouping_criteria = 1
                End Try
                strGrouping_criteria_description = divide(get_tag_from_dictionary("cmbGrouping_term", ""), ":")(1)
            ElseIf dictXml.ContainsKey("cmbGrouping_term_ttv") Then
                intGrouping_criteria = get_tag_from_dictionary("cmbGrouping_term_ttv", "")
                strGrouping_criteria_description = get_tag_from_dictionary("cmbGrouping_term_ttv_description", "")

            End If
            ' Tl(3198) is the label of grouping value "4" in CreateGroupingTermList. That label is
            ' swapped for Tl(3655), so the header built later in generate_report shows the
            ' alternative text.
            If strGrouping_criteria_description = tlFensavo.Tl(3198) Then
                strGrouping_criteria_description = tlFensavo.Tl(3655)
            End If

            strReport_title = get_tag_from_dictionary("txtReport_title", "")
            ReplaceTitlePlaceholders()
            ' Any exception while reading selections lands below. The method then returns the
            ' fixed failure text, and reportViewer stays Nothing.
            Return generate_report()
        Catch ex As Exception
            LeaveBreadCrumbs("Errors occurred clsReport_day_analysis_2 - load_report", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
        Return "failed to generate report"
    End Function

    Private Function generate_report() As String
        Dim strResult As String = "failed"
        Dim strParameterList As New Dictionary(Of String, String)
        Dim lngTimeout As Integer
        Dim dsDataset As DataSet

        Try
            ' Saves the current timeout so that the Finally block can restore it even when the
            ' service call throws. The longer limit therefore applies only to this call.
            lngTimeout = objws.Timeout

            strStart_date = dteStart_date.ToString()
            strStop_date = dteStop_date.ToString()

            objws.Timeout = 180000

            ' Both dates are formatted as "yyyy-MM-dd HH:mm:ss", so the service receives the same
            ' text whatever the local culture's date format is.
            dsDataset = objws.fensavo_report_machine_eff_per_interval(StrCompany_id, StrCompany_key, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strZone_from, strZone_to, strMachine_from, strMachine_to, strShift_from, strShift_to, dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"), dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"), intGrouping_criteria)

            ' These are the parameters handed to the viewer. Dictionary.Add throws on a repeated
            ' key, so each key here must stay distinct.
            strParameterList.Add("Company ID", StrCompany_id)
            strParameterList.Add("From department", strDepartment_from)
            strParameterList.Add("To department", strDepartment_to)
            strParameterList.Add("From category", strCategory_from)
            strParameterList.Add("To category", strCategory_to)
            strParameterList.Add("From zone", strZone_from)
            strParameterList.Add("To zone", strZone_to)
            strParameterList.Add("From machine", strMachine_from)
            strParameterList.Add("To machine", strMachine_to)
            strParameterList.Add("From shift", strShift_from)
            strParameterList.Add("To shift", strShift_to)
            strParameterList.Add("Start date", dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"))
            strParameterList.Add("Stop date", dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"))
            strParameterList.Add("Groupingcriteria", strGrouping_criteria_description)

            If ds_is_valid(dsDataset) Then
                convertFromLocalToDBTime(dsDataset)
                ' An empty transaction table gets the same Tl(1662) message as an invalid dataset,
                ' and no viewer is created.
                If dsDataset.Tables(("object_transaction_hour")).Rows.Count > 0 Then

                    ' Grouping 4 gets an extra text column that is rebuilt from six_minute_part.
                    If intGrouping_criteria = 4 Then
                        dsDataset.Tables(("object_transaction_hour")).Columns.Add("six_minute_part_str", Type.GetType("System.String"))

                        For Each dr As DataRow In dsDataset.Tables(("object_transaction_hour")).Rows
                            Dim strhelp As String = dr("six_minute_part").ToString
                            ' The code slices one string into three parts. Remove(1,3) keeps the
                            ' first character plus everything from index 4 on.
                            ' Remove(3,1).Remove(0,1) drops index 3 and then index 0. Remove(0,3)
                            ' keeps everything from index 3 on. For "abcd" this gives "a-bc-d". A
                            ' value shorter than four characters makes Remove throw, which sends
                            ' control to the outer Catch block.
                            Dim strhelp2 = strhelp.Remove(1, 3) & "-" & strhelp.Remove(3, 1).Remove(0, 1) & "-" & strhelp.Remove(0, 3)
                            dr("six_minute_part_str") = strhelp2
                        Next
                    End If
                    Dim report_description As String = tlFensavo.Tl(487) & " " & vbNewLine &
                                                      tlFensavo.Tl(41) & ": " & dteStart_date & " - " & dteStop_date & vbNewLine &
                                                      tlFensavo.Tl(2) & ": " & strDepartment_description_from & " - " & strDepartment_description_to & vbNewLine &
                                                      tlFensavo.Tl(331) & ": " & strZone_description_from & " - " & strZone_description_to & vbNewLine &
                                                      tlFensavo.Tl(332) & ": " & strCategory_description_from & " - " & strCategory_description_to & vbNewLine &
                                                      tlFensavo.Tl(1) & ": " & strMachine_description & " - " & strMachine_description_to
                    ' The header combines a translated label, a percent sign and the grouping
                    ' description, including the swapped text for grouping 4.
                    Dim strCollectionheader As String = tlFensavo.Tl(3553) & " % - " & strGrouping_criteria_description
                    ' The viewer is built here but not shown. Showing waits for show_report, and
                    ' exporting waits for toPdf.
                    Dim rpt As New frmReport_viewer("day_analysis_2", strParameterList, dsDataset, intLayoutId, strCollectionheader, False, Nothing, -1, "", True)
                    ' A non-empty title from txtReport_title overrides the viewer's own title.
                    If strReport_title <> "" Then rpt.forced_title = strReport_title
                    reportViewer = rpt


                    strResult = "ok"

                Else
                    strResult = tlFensavo.Tl(1662)

                End If
            Else
                strResult = tlFensavo.Tl(1662)

            End If

        Catch exc As Exception
            logg("Errors occurred in Errors occurred clsReport_day_analysis_2 - generate_report, message : " & exc.Message)
            LeaveBreadCrumbs("Errors occurred clsReport_day_analysis_2 - generate_report", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(exc)
            ' Exceptions from the service call or from building the data turn into a translated
            ' error text instead of reaching the caller.
            strResult = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)
        Finally
            objws.Timeout = lngTimeout
        End Try

        Return strResult

    End Function
    Protected Overrides Sub addReportSelectionControls()
        ' add_selection_standard_controls adds the shared inputs and returns the next free row.
        ' The layout chooser and the grouping combo share that row.
        Dim intRow As Integer = add_selection_standard_controls("date", "standard", True, False, False)

        lstSelection_components.Add(New clsDataObjectContainer("rvlcLayout_chooser", New Point(0, intRow), clsDataObjectContainer.enmContainerType.ReportLayoutSelectorPivotGraph, clsData.enmDataType.None, tlFensavo.Tl(2062)))
        ' The grouping combo is registered under the "_ttv" key, so its value and description are
        ' read through the cmbGrouping_term_ttv branch of load_report.
        Dim clsContainer As New clsDataObjectContainer("cmbGrouping_term_ttv", New Point(1, intRow), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.StaticData, tlFensavo.Tl(3194))
        clsContainer.listOfData = CreateGroupingTermList()
        lstSelection_components.Add(clsContainer)

        intRow += 1

    End Sub
    ''' <summary>
    ''' Pairs each value "1" to "5" with a translated label. load_report turns the chosen value into
    ''' intGrouping_criteria.
    ''' </summary>
    Private Function CreateGroupingTermList() As List(Of TextToValue)
        Dim list As New List(Of TextToValue)
        list.Add(New TextToValue("1", tlFensavo.Tl(3195)))
        list.Add(New TextToValue("2", tlFensavo.Tl(3196)))
        list.Add(New TextToValue("3", tlFensavo.Tl(3197)))
        list.Add(New TextToValue("4", tlFensavo.Tl(3198)))
        list.Add(New TextToValue("5", tlFensavo.Tl(3199)))
        Return list
    End Function
    Public Overrides Function show_report() As String
        Try
            If reportViewer IsNot Nothing Then
                ' Show_report_as_modal chooses between a dialog, which blocks until it is closed,
                ' and a window, which does not block.
                If Show_report_as_modal Then
                    reportViewer.ShowDialog()
                Else
                    reportViewer.Show()
                End If
            End If
        Catch ex As Exception
            logg("Exception occured in clsReport_day_analysis_2 - show_report, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred clsReport_day_analysis_2 - show_report", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
        ' Always returns an empty string, and failures are reported only through logging.
        Return ""
    End Function

    Public Overrides Function toPdf() As Boolean

        Try
            If reportViewer IsNot Nothing Then
                ' The file path and file name are joined with a backslash. The viewer is disposed
                ' after the export, so it cannot be shown again afterwards.
                reportViewer.export_all(strFile_path & "\" & strFile_name)
                reportViewer.Dispose()
            End If
        Catch ex As Exception
            logg("Exception occured in clsReport_day_analysis_2 - toPdf, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred clsReport_day_analysis_2 - toPdf", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
        ' Returns True even when there was no viewer or the export threw.
        Return True

    End Function

End Class
