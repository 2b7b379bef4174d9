' Builds a PDF report that is filtered by a tool id range, a tool type range and a date range.
' addReportSelectionControls declares the selection inputs. prepare copies the chosen values out
' of the selection dictionary into the private fields and then calls generateReport.
' generateReport queries the web service with those fields, fills the report's captions and data
' source, and exports the result as PDF into msMemory_stream. The caller gets "ok" or a failure
' text, and reportMessage carries the user-facing status.
Imports dratenex.balt_service_reference

Public Class clsReport_cavities_in_tools
    Inherits clsReports
    Private strTool_id_from As String
    Private strTool_id_to As String
    Private strTool_id_description_from As String
    Private strTool_id_description_to As String
    Private strTool_type_from As String
    Private strTool_type_to As String
    Private strTool_type_description_from As String
    Private strTool_type_description_to As String
    Private strStart_date As String
    Private strStop_date As String
    Public Sub New(strReport_name As String, strXml_data As String, bolToPdf As Boolean, strFile_path As String, strFile_name As String, bolUse_custom_xml As Boolean, strCustom_xml As String, bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)
        ' Turns on the settings button for this report, as the day analysis report does.
        bolShowSettingsButton = True
    End Sub
    ''' <summary>
    ''' Each control sits at a grid point: column 0 holds the "from" input, column 1 holds the "to"
    ''' input, and intRow moves to the next line after each pair.
    ''' </summary>
    Protected Overrides Sub addReportSelectionControls()
        Dim intRow As Integer = 0
        'line 1
        lstSelection_components.Add(New clsDataObjectContainer("cmbTool_id_from", New Point(0, intRow), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Tool, tlFensavo.Tl(3804)))
        lstSelection_components.Add(New clsDataObjectContainer("cmbTool_id_to", New Point(1, intRow), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Tool, tlFensavo.Tl(3805)))
        intRow += 1
        'line2
        lstSelection_components.Add(New clsDataObjectContainer("cmbTool_type_from", New Point(0, intRow), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.ToolType, tlFensavo.Tl(5178)))
        lstSelection_components.Add(New clsDataObjectContainer("cmbTool_type_to", New Point(1, intRow), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.ToolType, tlFensavo.Tl(5179)))
        intRow += 1
        'line 3
        lstSelection_components.Add(New clsDataObjectContainer("dtpStart_date", New Point(0, intRow), clsDataObjectContainer.enmContainerType.DateEdit, clsData.enmDataType.None, tlFensavo.Tl(5180)))
        lstSelection_components.Add(New clsDataObjectContainer("dtpStop_date", New Point(1, intRow), clsDataObjectContainer.enmContainerType.DateEdit, clsData.enmDataType.None, tlFensavo.Tl(5181)))
        intRow += 1
        'line 4
        lstSelection_components.Add(New clsDataObjectContainer("tipTime_interval_picker", New Point(0, intRow), clsDataObjectContainer.enmContainerType.TimeIntervalPicker, clsData.enmDataType.None, tlFensavo.Tl(1974)))
        intRow += 1
    End Sub
    Public Overrides Function prepare() As String
        ' Runs the base preparation first, before any selection tag is read.
        MyBase.prepare()
        ' This value is returned only if an exception is thrown before generateReport produces its
        ' own result.
        Dim strResult As String = "failed"
        Try
            ' This status message stays in place if reading the selection throws, because the
            ' Catch block does not replace it.
            reportMessage = tlFensavo.Tl(5184) & ": " & tlFensavo.Tl(797)
            'retrieve class variables from selection
            strStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " 00:00:00"
            strStop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " 23:59:59"
            strTool_id_from = get_tag_from_dictionary("cmbTool_id_from", "")
            strTool_id_description_from = get_tag_from_dictionary("cmbTool_id_from", "")
            strTool_id_to = get_tag_from_dictionary("cmbTool_id_to", "")
            strTool_id_description_to = get_tag_from_dictionary("cmbTool_id_to", "")
            strTool_type_from = get_tag_from_dictionary("cmbTool_type_from", "")
            strTool_type_description_from = get_tag_from_dictionary("cmbTool_type_from", "")
            strTool_type_to = get_tag_from_dictionary("cmbTool_type_to", "")
            strTool_type_description_to = get_tag_from_dictionary("cmbTool_type_to", "")

            ' The result of generateReport is passed straight back to the caller.
            strResult = generateReport()

        Catch ex As Exception
            logg("Exception in clsReport_cavities_in_tools - prepare, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred clsReport_cavities_in_tools - prepare", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try

        Return strResult
    End Function
    Private Function generateReport() As String
        Dim strResult As String = "Failed to generate report"
        Try
            ' The range bounds are sent exactly as they were read, so an empty bound is passed as
            ' an empty string.
            dsDataset = objws.fensavo_report_cavity_reduction_in_tool_15_2_15(StrCompany_id, StrCompany_key, strTool_id_from, strTool_id_to, strTool_type_from, strTool_type_to, strStart_date, strStop_date)
            ' An invalid dataset leaves strResult as "Failed to generate report" and sets a
            ' translated message for the user.
            If ds_is_valid(dsDataset) Then
                Dim rpt As New fensavo_report_cavities_in_tools
                rpt.lblTitle.Text = tlFensavo.Tl(797)
                rpt.lblCompany.Text = StrCompany_name
                rpt.lblDate_selection.Text = tlFensavo.Tl(1582) & ": " & strStart_date & " - " & strStop_date
                rpt.lblTool_selection.Text = tlFensavo.Tl(704) & ": " & strTool_id_from & " - " & strTool_id_to
                rpt.lblTool_type_selection.Text = tlFensavo.Tl(775) & ": " & strTool_type_from & " - " & strTool_type_to
                rpt.lblTool.Text = tlFensavo.Tl(704)
                rpt.lblTool_type.Text = tlFensavo.Tl(775)
                rpt.lblCavitiy_location.Text = tlFensavo.Tl(5182)
                rpt.lblCavity_id.Text = tlFensavo.Tl(5183)
                rpt.lblDate.Text = tlFensavo.Tl(41)
                rpt.lblReason.Text = tlFensavo.Tl(631)
                rpt.lblEmployee.Text = tlFensavo.Tl(578)
                rpt.lblSample_saved.Text = tlFensavo.Tl(794)
                rpt.lblActivity.Text = tlFensavo.Tl(28)
                rpt.lblWO.Text = tlFensavo.Tl(610)
                'assign data source
                rpt.DataSource = dsDataset.Tables(0)

                'export to pdf
                rpt.ExportToPdf(msMemory_stream)
                ' Rewinds the stream after the export so that whoever reads the PDF next starts at
                ' its first byte.
                msMemory_stream.Position = 0

                strResult = "ok"
                ' rptReport and the cleared reportMessage are set only on this success path.
                rptReport = rpt
                reportMessage = ""
            Else
                reportMessage = tlFensavo.Tl(5166)
            End If
        Catch ex As Exception
            ' The same translated message is shown for an exception as for an invalid dataset, and
            ' strResult keeps its failure text.
            reportMessage = tlFensavo.Tl(5166)
            logg("Exception in clsReport_cavities_in_tools - generateReport, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred clsReport_cavities_in_tools - generateReport", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
        Return strResult
    End Function

End Class
