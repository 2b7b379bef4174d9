' Builds the internal-activities follow-up report and writes it as a PDF. prepare reads each
' from/to filter out of the inherited dictXml into the private fields. generate_report then passes
' those fields to the web service, fills the layout's labels and exports the bound layout into
' msMemory_stream. TranslateStatuses rewrites the status texts of the fetched rows just before
' binding. addReportSelectionControls defines the status, type, work order and part inputs whose
' names are the keys prepare looks up. Option Strict Off lets the late-bound dsStatuses.Tables(0)
' and the Object results of IIf compile.
Option Strict Off
Option Explicit On
Imports dratenex.modShared

''' <summary>
''' The fields below are written only by prepare and read by generate_report, which is private and
''' called only from prepare, so the two always run in that order.
''' </summary>
Public Class clsReport_follow_up_internal_activities
    Inherits clsReports

    ''' <summary>
    ''' Each filter is a from/to pair. The plain field holds the code sent to the web service, and
    ''' the matching _description field holds text used only for labels.
    ''' </summary>
    Private department_from As String
    Private department_to As String
    Private department_from_description As String
    Private department_to_description As String
    Private category_from As String
    Private category_to As String
    Private category_description_from As String
    Private category_description_to As String
    Private zone_from As String
    Private zone_to As String
    Private zone_description_from As String
    Private zone_description_to As String
    Private machine_from As String
    Private machine_to As String
    Private machine_from_description As String
    Private machine_to_description As String
    ''' <summary>
    ''' Kept as strings, not dates, so whichever format prepare builds is sent to the web service
    ''' and printed in lblDate unchanged.
    ''' </summary>
    Private start_date As String
    Private stop_date As String
    Private strStatus As String
    Private strTo_status As String
    Private strType As String
    Private strType_description As String
    Private strStatus_description As String
    Private strStatus_to_description As String
    Private strTo_type As String
    Private strTo_type_description As String
    Private strFrom_part As String
    Private strTo_part As String
    Private strFrom_wo As String
    Private strTo_wo As String

    ''' <summary>
    ''' Passes every argument unchanged to clsReports. bolShowSettingsButton is set afterwards, so
    ''' True replaces whatever the base constructor left there.
    ''' </summary>
    Public Sub New(ByVal strReport_name As String, ByVal strXml_data As String, ByVal bolToPdf As Boolean, ByVal strFile_path As String, ByVal strFile_name As String, ByVal bolUse_custom_xml As Boolean, ByVal strCustom_xml As String, ByVal bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)
        bolShowSettingsButton = True
    End Sub

    ''' <summary>
    ''' On any exception, including a failed DateTime.Parse, this logs to the log file and Bugsnag
    ''' and returns the empty strReturn instead of throwing. The Boolean from generate_report comes
    ''' back converted to "True" or "False", a conversion Option Strict Off permits.
    ''' </summary>
    Public Overrides Function prepare() As String
        MyBase.prepare()
        Dim prepare_Renamed As String
        Dim strReturn As String = ""

        Try

                ' Every combo filter has two possible sources. If the combined key exists, its one
                ' value holds both code and description, which get_value_in_string and
                ' get_value_in_string_end pull apart. Otherwise the code and the description come
                ' from separate _ttv and _ttv_description keys.
                If dictXml.ContainsKey("cmbDepartment") Then
                    department_from = get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
                    department_from_description = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment", ""))
                Else
                    department_from = get_tag_from_dictionary("cmbDepartment_ttv", "")
                    department_from_description = get_tag_from_dictionary("cmbDepartment_ttv_description", "")
                End If
                If dictXml.ContainsKey("cmbDepartment_to") Then
                    department_to = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
                    department_to_description = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment_to", ""))
                Else
                    department_to = get_tag_from_dictionary("cmbDepartment_to_ttv", "")
                    department_to_description = get_tag_from_dictionary("cmbDepartment_to_ttv_description", "")
                End If

                If dictXml.ContainsKey("cmbCategory_from") Then
                    category_from = get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
                    category_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_from", ""))
                Else
                    category_from = get_tag_from_dictionary("cmbCategory_from_ttv", "")
                    category_description_from = get_tag_from_dictionary("cmbCategory_from_ttv_description", "")
                End If
                If dictXml.ContainsKey("cmbCategory_to") Then
                    category_to = get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
                    category_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_to", ""))
                Else
                    category_to = get_tag_from_dictionary("cmbCategory_to_ttv", "")
                    category_description_to = get_tag_from_dictionary("cmbCategory_to_ttv_description", "")
                End If

                If dictXml.ContainsKey("cmbZone_from") Then
                    zone_from = get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
                    zone_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbZone_from", ""))
                Else
                    zone_from = get_tag_from_dictionary("cmbZone_from_ttv", "")
                    zone_description_from = get_tag_from_dictionary("cmbZone_from_ttv_description", "")
                End If
                If dictXml.ContainsKey("cmbZone_to") Then
                    zone_to = get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
                    zone_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbZone_to", ""))
                Else
                    zone_to = get_tag_from_dictionary("cmbZone_to_ttv", "")
                    zone_description_to = get_tag_from_dictionary("cmbZone_to_ttv_description", "")
                End If

                If dictXml.ContainsKey("cmbMachine") Then
                    machine_from = get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
                    machine_from_description = get_value_in_string_end(get_tag_from_dictionary("cmbMachine", ""))
                Else
                    machine_from = get_tag_from_dictionary("cmbMachine_ttv", "")
                    machine_from_description = get_tag_from_dictionary("cmbMachine_ttv_description", "")
                End If
                If dictXml.ContainsKey("cmbMachine_to") Then
                    machine_to = get_value_in_string(get_tag_from_dictionary("cmbMachine_to", ""))
                    machine_to_description = get_value_in_string_end(get_tag_from_dictionary("cmbMachine_to", ""))
                Else
                    machine_to = get_tag_from_dictionary("cmbMachine_to_ttv", "")
                    machine_to_description = get_tag_from_dictionary("cmbMachine_to_ttv_description", "")
                End If

                ' Three forms are tried in this order. Separate date and time keys are each parsed
                ' and joined as the current culture's short date plus long time. Otherwise a
                ' dtpStart_date_time key is appended as raw text to the first 10 characters of
                ' dtpStart_date, so a 19-character "yyyy-MM-dd HH:mm:ss" value keeps only
                ' "yyyy-MM-dd". Failing both, only the short date is kept.
                If dictXml.ContainsKey("dtpStart_time") Then
                    start_date = DateTime.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString + " " + DateTime.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString()
                ElseIf dictXml.ContainsKey("dtpStart_date_time") Then
                    start_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10) + " " + get_tag_from_dictionary("dtpStart_date_time", "")
                Else
                    ' DateTime.Parse throws on an empty or unreadable value, which ends prepare
                    ' through the outer Catch before generate_report runs.
                    start_date = DateTime.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString

                End If

                ' Built independently of the start date, so the two bounds can end up in different
                ' formats.
                If dictXml.ContainsKey("dtpStop_time") Then
                    stop_date = DateTime.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString + " " + DateTime.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString()
                ElseIf dictXml.ContainsKey("dtpStop_date_time") Then
                    stop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10) + " " + get_tag_from_dictionary("dtpStop_date_time", "")
                Else
                    stop_date = DateTime.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString
                End If

                ' On the _ttv path, choosing the combo's none entry leaves the code as "-". Unlike
                ' strType below, it is not cleared before the web service call.
                If dictXml.ContainsKey("cmbInternal_activities_status") Then
                    strStatus = get_value_in_string(get_tag_from_dictionary("cmbInternal_activities_status", ""))
                    strStatus_description = get_value_in_string_end(get_tag_from_dictionary("cmbInternal_activities_status", ""))
                Else
                    strStatus = get_tag_from_dictionary("cmbInternal_activities_status_ttv", "")
                    strStatus_description = get_tag_from_dictionary("cmbInternal_activities_status_ttv_description", "")
                End If
                If dictXml.ContainsKey("cmbInternal_activities_status_end") Then
                    strTo_status = get_value_in_string(get_tag_from_dictionary("cmbInternal_activities_status_end", ""))
                    strStatus_to_description = get_value_in_string_end(get_tag_from_dictionary("cmbInternal_activities_status_end", ""))
                Else
                    strTo_status = get_tag_from_dictionary("cmbInternal_activities_status_end_ttv", "")
                    strStatus_to_description = get_tag_from_dictionary("cmbInternal_activities_status_end_ttv_description", "")
                End If

                If dictXml.ContainsKey("cmbInternal_activities_type") Then
                    strType = get_value_in_string(get_tag_from_dictionary("cmbInternal_activities_type", ""))
                    ' "-" contains no ':', so the none entry is tested first and gets an empty
                    ' description. Any other value takes element 1 of divide's ':'-split result.
                    If Not get_tag_from_dictionary("cmbInternal_activities_type", "") = "-" Then
                        strType_description = divide(get_tag_from_dictionary("cmbInternal_activities_type", ""), ":")(1)
                    Else
                        strType_description = ""
                    End If
                Else
                    strType = get_tag_from_dictionary("cmbInternal_activities_type_ttv", "")
                    strType_description = get_tag_from_dictionary("cmbInternal_activities_type_ttv_description", "")
                End If
                If dictXml.ContainsKey("cmbInternal_activities_type_end") Then
                    strTo_type = get_value_in_string(get_tag_from_dictionary("cmbInternal_activities_type_end", ""))
                    If Not get_tag_from_dictionary("cmbInternal_activities_type_end", "") = "-" Then
                        strTo_type_description = divide(get_tag_from_dictionary("cmbInternal_activities_type_end", ""), ":")(1)
                    Else
                        strTo_type_description = ""
                    End If
                Else
                    strTo_type = get_tag_from_dictionary("cmbInternal_activities_type_end_ttv", "")
                    strTo_type_description = get_tag_from_dictionary("cmbInternal_activities_type_end_ttv_description", "")
                End If
                strFrom_wo = get_tag_from_dictionary("txtInternal_activities_wo_start", "")
                strTo_wo = get_tag_from_dictionary("txtInternal_activities_wo_end", "")
                strFrom_part = get_tag_from_dictionary("txtInternal_activities_part_start", "")
                strTo_part = get_tag_from_dictionary("txtInternal_activities_part_end", "")
                ' Only the from type is turned from "-" into an empty string here. strTo_type and
                ' both status codes keep what was read.
                If strType = "-" Then strType = ""
                ' The title read has its own Try. A failure there leaves an empty title, which
                ' generate_report treats as "use the default title", instead of aborting the whole
                ' report.
                Try
                    strReport_title = get_tag_from_dictionary("txtReport_title", "")
                Catch ex As Exception
                    strReport_title = ""
                End Try

                ' Runs only after every field, strReport_title included, has been set, and before
                ' generate_report reads strReport_title to choose the title labels.
                ReplaceTitlePlaceholders()
                prepare_Renamed = generate_report()

        Catch ex As Exception
            ' Only failures from reading the selections or from ReplaceTitlePlaceholders land
            ' here. generate_report catches its own errors, so those only show up as a False
            ' result.
            logg("Could not show report in clsReport_follow_up_internal_activities - prepare, message = " + ex.Message(), Nothing, "yyyy-MM-dd HH:mm:ss", "")
            modBugsnag.LeaveBreadCrumbs("Errors occurred clsReport_follow_up_internal_activities - prepare", Bugsnag.BreadcrumbType.Log, Nothing)
            modBugsnag.bugsnagClient.Notify(ex)
            prepare_Renamed = strReturn
        End Try

        Return prepare_Renamed
    End Function
    ''' <summary>
    ''' Returns True only when ds_is_valid accepts the web service result and the PDF has been
    ''' written. On an invalid dataset, rptReport and msMemory_stream are left untouched. Errors are
    ''' logged and sent to Bugsnag, not rethrown.
    ''' </summary>
    Private Function generate_report() As Boolean
        Dim generate_Report_Renamed As Boolean = False
        Try

                ' Filters go in by position and as codes, never descriptions: dates, machine,
                ' zone, category, department, status, type, part, then work order, each as from
                ' followed by to. Any change to the service signature must keep this order in
                ' step.
                Dim dsData_sub_1 As DataSet = objws.fensavo_report_followup_internal_activities_15_2_149(StrCompany_id, StrCompany_key, start_date, stop_date, machine_from, machine_to, zone_from, zone_to, category_from, category_to, department_from, department_to, strStatus, strTo_status, strType, strTo_type, strFrom_part, strTo_part, strFrom_wo, strTo_wo)
                Dim rptDetails As New fensavo_report_follow_up_internal_activities

                ' Shows start_date and stop_date exactly as prepare built them, so the label
                ' carries the same culture-dependent or raw format that was sent to the service.
                DirectCast(rptDetails.lblDate, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = tlFensavo.Tl(41) + ": " + start_date + " - " + stop_date
                DirectCast(rptDetails.lblMachine, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = tlFensavo.Tl(1) + ": " + machine_from + " - " + machine_to
                ' An empty part or work order bound is shown as tlFensavo.Tl(3193) rather than
                ' blank. Status and type do the same below, while department, machine, zone and
                ' category show their codes as given.
                DirectCast(rptDetails.lblPart_from_to, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = tlFensavo.Tl(107) + " : " + IIf(String.IsNullOrEmpty(strFrom_part), tlFensavo.Tl(3193), strFrom_part) + " - " + IIf(String.IsNullOrEmpty(strTo_part), tlFensavo.Tl(3193), strTo_part)
                DirectCast(rptDetails.lblWo_from_to, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = tlFensavo.Tl(586) + " : " + IIf(String.IsNullOrEmpty(strFrom_wo), tlFensavo.Tl(3193), strFrom_wo) + " - " + IIf(String.IsNullOrEmpty(strTo_wo), tlFensavo.Tl(3193), strTo_wo)
                ' With no custom title, the text of tlFensavo.Tl(4860) is the main title and
                ' lblTitle_extra is blanked. With a custom title, that text moves down to
                ' lblTitle_extra, so it appears exactly once either way.
                If strReport_title = "" Then
                    DirectCast(rptDetails.lblTitle, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = tlFensavo.Tl(4860)
                    DirectCast(rptDetails.lblTitle_extra, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = ""
                Else
                    DirectCast(rptDetails.lblTitle, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = strReport_title
                    DirectCast(rptDetails.lblTitle_extra, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = tlFensavo.Tl(4860)
                End If

                DirectCast(rptDetails.lblCategory, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = tlFensavo.Tl(378) + ": " + category_from + " - " + category_to
                DirectCast(rptDetails.lblCompany, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = StrCompany_name
                ' Uses the local clock in a fixed format, independent of the culture used for the
                ' filter dates.
                DirectCast(rptDetails.lblCreated_date, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = Now.ToString("yyyy-MM-dd HH:mm:ss")
                DirectCast(rptDetails.lblDepartment, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = tlFensavo.Tl(2) + ": " + department_from + " - " + department_to
                DirectCast(rptDetails.lblZone, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = tlFensavo.Tl(331) + ": " + zone_from + " - " + zone_to
                DirectCast(rptDetails.lblStatus, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = tlFensavo.Tl(32) + ": " + IIf(String.IsNullOrEmpty(strStatus_description), tlFensavo.Tl(3193), strStatus_description) & " - " & IIf(String.IsNullOrEmpty(strStatus_to_description), tlFensavo.Tl(3193), strStatus_to_description)
                DirectCast(rptDetails.lblType, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = tlFensavo.Tl(361) + ": " + IIf(String.IsNullOrEmpty(strType_description), tlFensavo.Tl(3193), strType_description) + " - " + IIf(String.IsNullOrEmpty(strTo_type_description), tlFensavo.Tl(3193), strTo_type_description)

                ' Column headers are set on every run, replacing the texts stored in the layout.
                ' Only the signature header is a fixed literal.
                DirectCast(rptDetails.XrTableCellBeskrivning, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = tlFensavo.Tl(19)
                DirectCast(rptDetails.XrTableCellWork_order, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = tlFensavo.Tl(3281)
                DirectCast(rptDetails.XrTableCellPart_no, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = tlFensavo.Tl(107)
                DirectCast(rptDetails.XrTableCellFinished, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = tlFensavo.Tl(4861)
                DirectCast(rptDetails.XrTableCellStatus, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = tlFensavo.Tl(32)
                DirectCast(rptDetails.XrTableSignature, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = "Sig"
                DirectCast(rptDetails.XrTableDeviationText, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = tlFensavo.Tl(2267)

                ' Order matters here. Times are converted and statuses rewritten before the
                ' dataset is bound, and the export happens after binding, so the PDF reflects both
                ' changes.
                If modShared.ds_is_valid(dsData_sub_1) Then
                    convertFromLocalToDBTime(dsData_sub_1)
                    TranslateStatuses(dsData_sub_1)
                    rptDetails.DataSource = dsData_sub_1
                    rptReport = rptDetails
                    ' Writing leaves the stream positioned at its end. Rewinding to 0 lets the
                    ' next reader of msMemory_stream start at the first byte.
                    rptDetails.ExportToPdf(msMemory_stream)
                    msMemory_stream.Position = 0

                    generate_Report_Renamed = True
                    Return generate_Report_Renamed
                End If
            Catch ex As Exception
                logg("Could not show report in clsReport_follow_up_internal_activities - generate_report, message = " + ex.Message(), Nothing, "yyyy-MM-dd HH:mm:ss", "")
                modBugsnag.LeaveBreadCrumbs("Errors occurred clsReport_follow_up_internal_activities - generate_report", Bugsnag.BreadcrumbType.Log, Nothing)
                modBugsnag.bugsnagClient.Notify(ex)
            End Try
            Return generate_Report_Renamed
    End Function


    ''' <summary>
    ''' Maps each internal_activity status code from the server to a display text, then overwrites
    ''' status_description on each report row whose status_code is in the map. Rows with unknown
    ''' codes keep their server text. If the server returns Nothing, no row changes.
    ''' </summary>
    Private Sub TranslateStatuses(ByRef dsData_sub_1 As DataSet)
        Dim dict As New Dictionary(Of Integer, String)

        ' Hent internal_activity statuskoder fra serveren
        Dim dsStatuses As Object = objws.fensavo_get_sys_status_2_6_I(StrCompany_id, StrCompany_key, "internal_activity")

        If Not dsStatuses Is Nothing Then
            convertFromLocalToDBTime(dsStatuses)
            For Each row As DataRow In dsStatuses.Tables(0).Rows
                ' CInt and CStr throw on DBNull or non-numeric values. Such an exception leaves
                ' this method and is caught in generate_report, which then returns False.
                Dim codeValue As Integer = CInt(row("code"))
                Dim translationCode As Integer = CInt(row("translation_code"))
                Dim description As String = CStr(row("description"))

                ' Oversæt til custom tekst hvis oversættelseskode er sat
                If translationCode <> 0 Then
                    description = tlFensavo.Tl(translationCode)
                End If

                ' If the server lists a code twice, the first row wins and later rows are skipped,
                ' so a duplicate never makes Dictionary.Add throw.
                If Not dict.ContainsKey(codeValue) Then
                    dict.Add(codeValue, description)
                End If
            Next
        End If

        For Each row As DataRow In dsData_sub_1.Tables(0).Rows
            ' Every row of table 0 needs a status_code column. Rows are changed in place, so the
            ' dataset generate_report binds afterwards carries the new texts.
            Dim statusCode As Integer = CInt(row("status_code"))
            If dict.ContainsKey(statusCode) Then
                row("status_description") = dict(statusCode)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Adds the report-specific inputs below the standard ones. add_selection_standard_controls
    ''' returns the grid row to start on. Each pair puts from in column 0 and to in column 1 on the
    ''' same row, and intY moves down one row per pair. The container names are the _ttv and txt
    ''' keys prepare reads.
    ''' </summary>
    Protected Overrides Sub addReportSelectionControls()
        ' INTERNAL ACTIVITIES STATUS
        Dim intY = add_selection_standard_controls("date_and_time", "standard", False, False, False)
        Dim cmbInternal_activities_status_ttv As New clsDataObjectContainer("cmbInternal_activities_status_ttv", New Point(0, intY), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.InternalActivityStatus, tlFensavo.Tl(3187))
        ' The none entry uses "-" for both value and description. prepare tests for this value
        ' when it blanks a type description and when it clears strType.
        cmbInternal_activities_status_ttv.AddNone = True
        cmbInternal_activities_status_ttv.NoneValue = "-"
        cmbInternal_activities_status_ttv.NoneDescription = "-"
        lstSelection_components.Add(cmbInternal_activities_status_ttv)

        Dim cmbInternal_activities_status_end_ttv As New clsDataObjectContainer("cmbInternal_activities_status_end_ttv", New Point(1, intY), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.InternalActivityStatus, tlFensavo.Tl(3188))
        cmbInternal_activities_status_end_ttv.AddNone = True
        cmbInternal_activities_status_end_ttv.NoneValue = "-"
        cmbInternal_activities_status_end_ttv.NoneDescription = "-"
        lstSelection_components.Add(cmbInternal_activities_status_end_ttv)
        intY += 1

        ' INTERNAL ACTIVITIES TYPE
        Dim cmbInternal_activities_type_ttv As New clsDataObjectContainer("cmbInternal_activities_type_ttv", New Point(0, intY), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.InternalActivityType, tlFensavo.Tl(3185))
        cmbInternal_activities_type_ttv.AddNone = True
        cmbInternal_activities_type_ttv.NoneValue = "-"
        cmbInternal_activities_type_ttv.NoneDescription = "-"
        lstSelection_components.Add(cmbInternal_activities_type_ttv)

        Dim cmbInternal_activities_type_end_ttv As New clsDataObjectContainer("cmbInternal_activities_type_end_ttv", New Point(1, intY), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.InternalActivityType, tlFensavo.Tl(3186))
        cmbInternal_activities_type_end_ttv.AddNone = True
        cmbInternal_activities_type_end_ttv.NoneValue = "-"
        cmbInternal_activities_type_end_ttv.NoneDescription = "-"
        lstSelection_components.Add(cmbInternal_activities_type_end_ttv)
        intY += 1

        ' INTERNAL ACTIVITIES WO
        Dim txtInternal_activities_wo_start As New clsDataObjectContainer("txtInternal_activities_wo_start", New Point(0, intY), clsDataObjectContainer.enmContainerType.TextEdit, clsData.enmDataType.None, tlFensavo.Tl(3189))
        lstSelection_components.Add(txtInternal_activities_wo_start)
        Dim txtInternal_activities_wo_end As New clsDataObjectContainer("txtInternal_activities_wo_end", New Point(1, intY), clsDataObjectContainer.enmContainerType.TextEdit, clsData.enmDataType.None, tlFensavo.Tl(3190))
        lstSelection_components.Add(txtInternal_activities_wo_end)
        intY += 1

        ' INTERNAL ACTIVITIES PART
        Dim txtInternal_activities_part_start As New clsDataObjectContainer("txtInternal_activities_part_start", New Point(0, intY), clsDataObjectContainer.enmContainerType.TextEdit, clsData.enmDataType.None, tlFensavo.Tl(3191))
        lstSelection_components.Add(txtInternal_activities_part_start)
        Dim txtInternal_activities_part_end As New clsDataObjectContainer("txtInternal_activities_part_end", New Point(1, intY), clsDataObjectContainer.enmContainerType.TextEdit, clsData.enmDataType.None, tlFensavo.Tl(3192))
        lstSelection_components.Add(txtInternal_activities_part_end)
        intY += 1

    End Sub

End Class
