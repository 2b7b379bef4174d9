' Builds a multi-section machine production report as a PDF from a user's saved selection.
' addReportSelectionControls declares the selection controls. prepare reads their saved values
' back into the fields below. new_production_report_machine then uses those fields to query the
' web service once per machine for each enabled section. The per-machine results are merged into
' one table per section, linked to the machine table by relations from object_no to machine_id,
' bound to the DevExpress report and exported into msMemory_stream. prepare must run before
' new_production_report_machine, because every query reads the fields that prepare fills.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
''' <summary>
''' Relies on members not declared in this class, such as dictXml, objws, dsDataset, rptReport,
''' reportMessage and msMemory_stream, together with the logging and Bugsnag helpers.
''' </summary>
Public Class clsReport_production_report_machine
    Inherits clsReports

    ''' <summary>
    ''' Selection state filled by prepare and read by new_production_report_machine. Each dimension
    ''' keeps a from/to code pair plus matching descriptions. The two dates are later rendered as
    ''' fixed-pattern strings in strStart_date and strStop_date.
    ''' </summary>
    Dim dteStart_date As Date
    Dim dteStop_date As Date
    Dim strShift_from, strShift_description_from As String
    Dim strShift_to, strShift_description_to As String
    Dim strDepartment_from, strDepartment_description_from As String
    Dim strDepartment_to, strDepartment_description_to As String
    Dim strCategory_from, strCategory_description_from As String
    Dim strCategory_to, strCategory_description_to As String
    Dim strZone_from, strZone_description_from As String
    Dim strZone_to, strZone_description_to As String
    Dim strMachine_from, strMachine_description_from As String
    Dim strMachine_to, strMachine_description_to As String
    Dim strStart_time As String
    Dim strStart_date As String
    Dim strStop_time As String
    Dim strStop_date As String
    Dim strPart_from As String
    Dim strPart_to As String

    ''' <summary>
    ''' Section switches. Each one decides whether the matching per-machine query runs, and each is
    ''' also handed to the report object.
    ''' </summary>
    Dim bolShow_efficiency_production As Boolean
    Dim bolShow_n_top_deviations As Boolean
    Dim bolShow_parts_production As Boolean
    Dim bolShow_statistics_production As Boolean
    Dim bolShow_n_scrap_reasons As Boolean
    ''' <summary>
    ''' These defaults are overwritten by prepare on every run, either from the saved tag or from
    ''' the catch fallback.
    ''' </summary>
    Dim bolShowShiftInformation As Boolean = False
    Dim bolShowParts As Boolean = False
    Dim strParts As String = ""

    ''' <summary>
    ''' A single table named "parts" with one string column, part_no, built from the checked part
    ''' list. It is passed to the part summary query and the shift information query.
    ''' </summary>
    Dim dsParts As DataSet

    ''' <summary>
    ''' Index of a stored report layout. The value -1 means none was chosen or the tag was not an
    ''' integer, and in that case the designed layout is kept.
    ''' </summary>
    Dim intReport_layout As Integer

    ''' <summary>
    ''' Passes every argument to the base constructor unchanged, then turns on the settings button
    ''' for this report.
    ''' </summary>
    Sub New(ByVal strReport_name As String, ByVal strXml_data As String, ByVal bolToPdf As Boolean, ByVal strFile_path As String, ByVal strFile_name As String, ByVal bolUse_custom_xml As Boolean, ByVal strCustom_xml As String, ByVal bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)
        bolShowSettingsButton = True
    End Sub
    ''' <summary>
    ''' Declares the selection form. Each control sits on a grid cell given as Point(column, row),
    ''' where column is 0 or 1 and row comes from intYposition. Rows start at the value returned by
    ''' the standard controls and advance after each row is filled. The string names are the exact
    ''' keys prepare reads from dictXml, so renaming a control here without changing its key in
    ''' prepare makes prepare fall back to defaults.
    ''' </summary>
    Protected Overrides Sub addReportSelectionControls()
        Dim intYposition As Integer

        ' The standard date-and-time controls take the first rows, and the returned value is the
        ' next free row index.
        intYposition = add_selection_standard_controls("date_and_time", "standard", True, False, False)

        ' The part range combos feed strPart_from and strPart_to, which every per-machine query
        ' receives.
        Dim parts_from As New clsDataObjectContainer("cmbPart_from", New Point(0, intYposition), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Part, tlFensavo.Tl(3191))
        ' The "all" entry maps to an empty string, and prepare passes that string on unchanged as
        ' the part bound.
        parts_from.AddAll = True
        parts_from.AllValue = ""
        lstSelection_components.Add(parts_from)

        Dim parts_to As New clsDataObjectContainer("cmbPart_to", New Point(1, intYposition), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Part, tlFensavo.Tl(3192))
        parts_to.AddAll = True
        parts_to.AllValue = ""
        lstSelection_components.Add(parts_to)
        ' Both part combos share one row, so the counter advances only after the second column is
        ' placed.
        intYposition += 1

        ' Checked by default. prepare also treats a missing or non-boolean value for this key as
        ' True.
        Dim cbxEfficiency_production As New clsDataObjectContainer("cbxShow_efficiency_production", New Point(0, intYposition), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(5171))
        cbxEfficiency_production.checkEditChecked = True
        lstSelection_components.Add(cbxEfficiency_production)

        ' This key has no trailing "s", and prepare reads exactly "cbxShow_n_top_deviation".
        Dim cbxn_top_deviations As New clsDataObjectContainer("cbxShow_n_top_deviation", New Point(1, intYposition), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(5172))
        cbxn_top_deviations.checkEditChecked = True
        lstSelection_components.Add(cbxn_top_deviations)
        intYposition += 1

        Dim cbxParts_production As New clsDataObjectContainer("cbxShow_parts_production", New Point(0, intYposition), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(5173))
        cbxParts_production.checkEditChecked = True
        lstSelection_components.Add(cbxParts_production)

        Dim cbxStatistics_production As New clsDataObjectContainer("cbxShow_statistics_production", New Point(1, intYposition), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(3413))
        cbxStatistics_production.checkEditChecked = True
        lstSelection_components.Add(cbxStatistics_production)
        intYposition += 1

        ' Checked by default here, yet if its saved value is missing or unreadable, prepare falls
        ' back to False for this switch, unlike the four switches above.
        Dim cbxFive_largest_scrap As New clsDataObjectContainer("ceFive_largest_scrap", New Point(0, intYposition), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(6157))
        cbxFive_largest_scrap.checkEditChecked = True
        lstSelection_components.Add(cbxFive_largest_scrap)
        intYposition += 1

        ' This switch and ceShowParts both trigger the buffered table insert in
        ' new_production_report_machine, so enabling either one adds service calls per machine.
        Dim cbx_ShowShiftInformation As New clsDataObjectContainer("ceShowShiftInformation", New Point(0, intYposition), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(6553))
        cbx_ShowShiftInformation.checkEditChecked = False
        lstSelection_components.Add(cbx_ShowShiftInformation)
        intYposition += 1

        Dim cbx_ShowParts As New clsDataObjectContainer("ceShowParts", New Point(0, intYposition), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(6567))
        cbx_ShowParts.checkEditChecked = False
        lstSelection_components.Add(cbx_ShowParts)

        ' Multi-select part list placed on the same row as ceShowParts. prepare splits its saved
        ' value on strString_separator to build dsParts.
        Dim ccbe_Parts As New clsDataObjectContainer("ccbeParts", New Point(1, intYposition), clsDataObjectContainer.enmContainerType.CheckedComboBoxEdit, clsData.enmDataType.Part, tlFensavo.Tl(84))
        ccbe_Parts.AddAll = True
        lstSelection_components.Add(ccbe_Parts)

        intYposition += 1

    End Sub

    ''' <summary>
    ''' Reads the saved selection into the fields, then builds the report. The result is "ok" or
    ''' "FAILED" from new_production_report_machine. If an exception escapes into the outer catch,
    ''' the initial failure text is returned instead.
    ''' </summary>
    Public Overrides Function prepare() As String
        Dim strValue As String = "Failed to generate report"
        Try
            MyBase.prepare()
            dteStart_date = CDate(Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " " & "00:00:00")
            dteStop_date = CDate(Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " " & "23:59:59")
            ' Every from/to dimension below follows the same rule. If the combo key itself is
            ' present, the code and the description are both taken from that one tag by
            ' get_value_in_string and get_value_in_string_end. Otherwise the separate _ttv and
            ' _ttv_description keys are read, with "" passed as the default.
            If dictXml.ContainsKey("cmbDepartment") = True Then
                strDepartment_from = get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
                strDepartment_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment", ""))
            Else
                strDepartment_from = get_tag_from_dictionary("cmbDepartment_ttv", "")
                strDepartment_description_from = get_tag_from_dictionary("cmbDepartment_ttv_description", "")
            End If
            If dictXml.ContainsKey("cmbDepartment_to") = True Then
                strDepartment_to = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
                strDepartment_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment_to", ""))
            Else
                strDepartment_to = get_tag_from_dictionary("cmbDepartment_to_ttv", "")
                strDepartment_description_to = get_tag_from_dictionary("cmbDepartment_to_ttv_description", "")
            End If
            If dictXml.ContainsKey("cmbCategory_from") = True Then
                strCategory_from = get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
                strCategory_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_from", ""))
            Else
                strCategory_from = get_tag_from_dictionary("cmbCategory_from_ttv", "")
                strCategory_description_from = get_tag_from_dictionary("cmbCategory_from_ttv_description", "")
            End If
            If dictXml.ContainsKey("cmbCategory_to") = True Then
                strCategory_to = get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
                strCategory_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_to", ""))
            Else
                strCategory_to = get_tag_from_dictionary("cmbCategory_to_ttv", "")
                strCategory_description_to = get_tag_from_dictionary("cmbCategory_to_ttv_description", "")
            End If
            If dictXml.ContainsKey("cmbZone_from") = True Then
                strZone_from = get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
                strZone_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbZone_from", ""))
            Else
                strZone_from = get_tag_from_dictionary("cmbZone_from_ttv", "")
                strZone_description_from = get_tag_from_dictionary("cmbZone_from_ttv_description", "")
            End If
            If dictXml.ContainsKey("cmbZone_to") = True Then
                strZone_to = get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
                strZone_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbZone_to", ""))
            Else
                strZone_to = get_tag_from_dictionary("cmbZone_to_ttv", "")
                strZone_description_to = get_tag_from_dictionary("cmbZone_to_ttv_description", "")
            End If
            ' The machine bounds also select which machines the first service query returns, and
            ' they appear as codes in the report header.
            If dictXml.ContainsKey("cmbMachine") = True Then
                strMachine_from = get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
                strMachine_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbMachine", ""))
            Else
                strMachine_from = get_tag_from_dictionary("cmbMachine_ttv", "")
                strMachine_description_from = get_tag_from_dictionary("cmbMachine_ttv_description", "")
            End If
            If dictXml.ContainsKey("cmbMachine_to") = True Then
                strMachine_to = get_value_in_string(get_tag_from_dictionary("cmbMachine_to", ""))
                strMachine_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbMachine_to", ""))
            Else
                strMachine_to = get_tag_from_dictionary("cmbMachine_to_ttv", "")
                strMachine_description_to = get_tag_from_dictionary("cmbMachine_to_ttv_description", "")
            End If

            ' All three branches below set the start moment. With a separate time tag, the date
            ' and the time are each parsed and joined as culture-formatted text for CDate. With a
            ' date_time tag, the first ten characters of the date tag are joined with the raw time
            ' text.
            If dictXml.ContainsKey("dtpStart_time") = True Then
                dteStart_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString() & " " & Date.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString)
            ElseIf dictXml.ContainsKey("dtpStart_date_time") Then
                dteStart_date = CDate(Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " " & get_tag_from_dictionary("dtpStart_date_time", ""))
            Else
                ' With no time key, the date parses to midnight. For the stop date, the last second
                ' of the chosen day is used instead.
                dteStart_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString)
            End If

            ' Trace for the case with no time tag: midnight of day D plus one day gives midnight
            ' of day D+1, and minus one second gives 23:59:59 on day D. The selected day is
            ' therefore included up to its last second.
            If dictXml.ContainsKey("dtpStop_time") = True Then
                dteStop_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString() & " " & Date.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString)
            ElseIf dictXml.ContainsKey("dtpStop_date_time") Then
                dteStop_date = CDate(Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " " & get_tag_from_dictionary("dtpStop_date_time", ""))
            Else
                dteStop_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString).AddDays(1).AddSeconds(-1)
            End If
            ' The shift pairs use the same combo-or-_ttv rule as the dimensions above.
            If dictXml.ContainsKey("cmbShift_from") = True Then
                strShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
                strShift_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbShift_from", ""))
            Else
                strShift_from = get_tag_from_dictionary("cmbShift_from_ttv", "")
                strShift_description_from = get_tag_from_dictionary("cmbShift_from_ttv_description", "")
            End If
            If dictXml.ContainsKey("cmbShift_to") = True Then
                strShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
                strShift_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbShift_to", ""))
            Else
                strShift_to = get_tag_from_dictionary("cmbShift_to_ttv", "")
                strShift_description_to = get_tag_from_dictionary("cmbShift_to_ttv_description", "")
            End If
            ' An empty shift bound is replaced by the range "0" to "999". These codes are what the
            ' queries receive and what the shift header line then shows.
            If String.IsNullOrEmpty(strShift_from) Then
                strShift_from = "0"
            End If

            If String.IsNullOrEmpty(strShift_to) Then
                strShift_to = "999"
            End If

            ' Each part bound is assigned only when its key exists. Otherwise it keeps its value
            ' from an earlier run of this instance, or Nothing on the first run.
            If dictXml.ContainsKey("cmbPart_from") = True Then
                strPart_from = get_tag_from_dictionary("cmbPart_from", "")
            End If

            If dictXml.ContainsKey("cmbPart_to") = True Then
                strPart_to = get_tag_from_dictionary("cmbPart_to", "")
            End If

            ' Every service call and the date header receive these strings, built with the fixed
            ' "yyyy-MM-dd HH:mm:ss" pattern rather than the culture's default format.
            strStart_date = dteStart_date.ToString("yyyy-MM-dd HH:mm:ss")
            strStop_date = dteStop_date.ToString("yyyy-MM-dd HH:mm:ss")

            ' Each switch is converted with CBool inside its own Try, and CBool of an empty or
            ' non-boolean string throws. A bad tag therefore only sets that one switch to its
            ' default: True for the four sections here, and False for scrap reasons, shift
            ' information and parts.
            Try
                bolShow_efficiency_production = CBool(get_tag_from_dictionary("cbxShow_efficiency_production", ""))
            Catch ex As Exception
                bolShow_efficiency_production = True
            End Try
            Try
                bolShow_n_top_deviations = CBool(get_tag_from_dictionary("cbxShow_n_top_deviation", ""))
            Catch ex As Exception
                bolShow_n_top_deviations = True
            End Try
            Try
                bolShow_parts_production = CBool(get_tag_from_dictionary("cbxShow_parts_production", ""))
            Catch ex As Exception
                bolShow_parts_production = True
            End Try
            Try
                bolShow_statistics_production = CBool(get_tag_from_dictionary("cbxShow_statistics_production", ""))
            Catch ex As Exception
                bolShow_statistics_production = True
            End Try
            Try
                ' CInt of an empty or non-numeric tag throws and leaves -1, which
                ' new_production_report_machine reads as meaning no stored layout.
                intReport_layout = CInt(get_tag_from_dictionary("ucReport_layout", ""))
                Dim x As Integer = intReport_layout
            Catch ex As Exception
                intReport_layout = -1
            End Try
            Try
                bolShow_n_scrap_reasons = CBool(get_tag_from_dictionary("ceFive_largest_scrap", ""))
            Catch ex As Exception
                bolShow_n_scrap_reasons = False
            End Try
            Try
                bolShowShiftInformation = CBool(get_tag_from_dictionary("ceShowShiftInformation", ""))
            Catch ex As Exception
                bolShowShiftInformation = False
            End Try
            Try
                bolShowParts = CBool(get_tag_from_dictionary("ceShowParts", ""))
            Catch ex As Exception
                bolShowParts = False
            End Try
            ' A fresh dataset is built on each run, so parts checked in an earlier run do not
            ' carry over.
            Try
                dsParts = New DataSet
                dsParts.Tables.Add("parts")
                dsParts.Tables("parts").Columns.Add("part_no", GetType(String))
                strParts = get_tag_from_dictionary("ccbeParts", "")
                ' Empty pieces are dropped. A value that splits into "A", "", "B" and "" yields
                ' two rows. An empty selection yields an empty table rather than no table.
                For Each part As String In Split(strParts, strString_separator)
                    If part <> "" Then
                        dsParts.Tables("parts").Rows.Add(part)
                    End If
                Next
            Catch ex As Exception

            End Try

            ' The title is read before ReplaceTitlePlaceholders runs.
            ' new_production_report_machine later checks whether strReport_title is empty to
            ' decide how the title lines are laid out.
            strReport_title = get_tag_from_dictionary("txtReport_title", "")
            ReplaceTitlePlaceholders()

            ' Runs only after every field above has been set, because each query in the builder
            ' reads them.
            strValue = new_production_report_machine()

        Catch ex As Exception
            ' Logs the error, leaves a breadcrumb and notifies Bugsnag. It then returns the
            ' initial failure text, because the GoTo lands on the same Return that the success
            ' path reaches.
            logg("Exception occured in clsReport_production_report_machine - prepare, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_machine - prepare", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            GoTo finished
        End Try

finished:
        Return strValue
    End Function

    ''' <summary>
    ''' Queries the machines in the selected ranges. For each machine it calls one service query per
    ''' enabled section and appends the rows to a running table for that section. After the loop,
    ''' each running table is copied into dsDataset with a relation from machines.object_no to its
    ''' machine_id. The dataset becomes the report's data source, and the report is exported to
    ''' msMemory_stream. Returns "ok" on success or "FAILED" when a step throws.
    ''' </summary>
    Private Function new_production_report_machine()
        Dim OldTimeOut As Integer
        Dim rptReport As fensavo_report_production_report_machine2
        Try
            ' The client timeout is raised to 1000*60*6 = 360000 for the many per-machine calls.
            ' It is restored in Finally, which runs after both the "ok" return and the failure
            ' path.
            OldTimeOut = objws.Timeout
            objws.Timeout = 1000 * 60 * 6
            Dim dsMachines As DataSet
            Dim bolUse_custom_query As Boolean = False
            ' For companies 5075 and 5109, the machine list comes from fensavo_get_parent_machines
            ' and bolUse_custom_query is set; the MTBF query below receives that flag. All other
            ' companies use the standard machine query.
            If StrCompany_id = "5075" Or StrCompany_id = "5109" Then
                bolUse_custom_query = True
                dsMachines = objws.fensavo_get_parent_machines(StrCompany_id, StrCompany_key, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strZone_from, strZone_to, strMachine_from, strMachine_to)
            Else
                dsMachines = objws.fensavo_get_machines_16_1_13(StrCompany_id, StrCompany_key, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strZone_from, strZone_to, strMachine_from, strMachine_to, True)
            End If
            ' Without a valid machine result no report object is created, so the export after this
            ' block throws and the method returns "FAILED".
            If ds_is_valid(dsMachines) Then
                dsDataset = New DataSet
                ' The machine table is renamed "machines" because every relation below looks it up
                ' by that name. A copy is stored so rows can be removed from dsDataset while the
                ' loop still walks dsMachines.
                dsMachines.Tables(0).TableName = "machines"
                dsDataset.Tables.Add(dsMachines.Tables(0).Copy)

                ' The section switches are handed to the report object, and only the enabled
                ' sections also receive data below.
                rptReport = New fensavo_report_production_report_machine2
                rptReport.bolShow_efficiency_production = bolShow_efficiency_production
                rptReport.bolShow_n_top_deviations = bolShow_n_top_deviations
                rptReport.bolShow_parts_production = bolShow_parts_production
                rptReport.bolShow_statistics_production = bolShow_statistics_production
                rptReport.bolShow_n_scrap_reasons = bolShow_n_scrap_reasons
                rptReport.bolShow_parts_alternative = bolShowParts
                rptReport.bolShow_shift_alternative = bolShowShiftInformation

                ' A chosen layout is fetched by its index and loaded from the stored bytes. A
                ' DBNull layout column, or an invalid result, keeps the designed layout.
                If intReport_layout <> -1 Then
                    Dim dsReports As DataSet = objws.fensavo_get_specific_devexpress_report_layout(StrCompany_id, StrCompany_key, strReport_name, intReport_layout)
                    If ds_is_valid(dsReports) Then
                        Dim bLayout() As Byte = IIf(IsDBNull(dsReports.Tables(0).Rows(0).Item("report_layout")) = True, Nothing, dsReports.Tables(0).Rows(0).Item("report_layout"))
                        If bLayout IsNot Nothing Then
                            Dim msReport_layout As New System.IO.MemoryStream(bLayout)
                            ' The stream is positioned at 0, so LoadLayout reads from the first
                            ' byte of the stored layout.
                            msReport_layout.Position = 0
                            rptReport.LoadLayout(msReport_layout)
                        End If
                    End If
                End If

                ' With no custom title, the default translated title fills the main line and the
                ' extra line stays blank. With a custom title, the default text moves to the extra
                ' line beneath it.
                If strReport_title = "" Then
                    rptReport.lblTitle.Text = tlFensavo.Tl(4829)
                    rptReport.lblTitle_extra.Text = ""
                Else
                    rptReport.lblTitle.Text = strReport_title
                    rptReport.lblTitle_extra.Text = tlFensavo.Tl(4829)
                End If
                ' The header lines show raw selection codes and the fixed-pattern dates, so an
                ' unset shift range appears as "0 - 999".
                rptReport.lblDate.Text = tlFensavo.Tl(41) & ": " & strStart_date & " - " & strStop_date
                rptReport.lblMachine.Text = tlFensavo.Tl(1) & ": " & strMachine_from & " - " & strMachine_to
                rptReport.lblCategory.Text = tlFensavo.Tl(332) & ": " & strCategory_from & " - " & strCategory_to
                rptReport.lblCompany.Text = StrCompany_name
                rptReport.lblCreated_date.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")
                rptReport.lblDepartment.Text = tlFensavo.Tl(2) & ": " & strDepartment_from & " - " & strDepartment_to
                rptReport.lblZone.Text = tlFensavo.Tl(331) & ": " & strZone_from & " - " & strZone_to
                rptReport.lblShift.Text = tlFensavo.Tl(245) & ": " & strShift_from & " - " & strShift_to
                rptReport.lblTop_deviation_title.Text = tlFensavo.Tl(6090)
                rptReport.lblDeviations.Text = tlFensavo.Tl(4835)
                rptReport.XrTableCell37.Text = tlFensavo.Tl(6177)
                ' For company 5075 the two part column captions are swapped compared with every
                ' other company.
                If StrCompany_id = "5075" Then
                    rptReport.lblPart_title.Text = tlFensavo.Tl(2510)
                    rptReport.lblPart_no.Text = tlFensavo.Tl(84)
                Else
                    rptReport.lblPart_title.Text = tlFensavo.Tl(84)
                    rptReport.lblPart_no.Text = tlFensavo.Tl(2510)
                End If
                rptReport.lblPart_description.Text = tlFensavo.Tl(107)
                rptReport.lblPlan_per_hour.Text = tlFensavo.Tl(6092)
                rptReport.lblProduced_per_hour.Text = tlFensavo.Tl(6094)
                ' Companies 5075, 5109 and 1001 keep the layout's own binding for cellVG_parts,
                ' with a literal "VG" caption. Every other company gets a rebound expression that
                ' multiplies three ratios, forces each ratio to 0 when its guard fails, and scales
                ' the result by 100.
                If StrCompany_id = "5075" Or StrCompany_id = "5109" Or StrCompany_id = "1001" Then
                    rptReport.lblVG.Text = "VG"
                    rptReport.lblAverage_speed.Text = tlFensavo.Tl(6093)
                Else
                    rptReport.lblVG.Text = tlFensavo.Tl(599)
                    ' Clearing first replaces the layout's Text binding instead of adding a second
                    ' binding beside it.
                    rptReport.cellVG_parts.ExpressionBindings.Clear()
                    ' The three factors are (run + performance loss stop) / (run + stop), then
                    ' (earned + scrap) / (run + performance loss stop), then earned / (earned +
                    ' scrap), all summed over the summary range. Example: run 6, stop 2,
                    ' performance loss stop 1, earned 5 and scrap 1 give 7/8 × 6/7 × 5/6 = 0.625,
                    ' shown as 62.5.
                    rptReport.cellVG_parts.ExpressionBindings.Add(New DevExpress.XtraReports.UI.ExpressionBinding("Text", "IIf(sumSum([run_time]+[stop_time]) <> 0, (sumSum([run_time]+[performance_loss_stop_time])) / sumSum([run_time]+[stop_time]), 0)*IIf(sumSum([run_time]+[performance_loss_stop_time]) > 0, sumSum([earned_hours] + [scrap_hours]) / sumSum([run_time]+[performance_loss_stop_time]), 0)*IIf(sumSum([earned_hours]) > 0, sumSum([earned_hours]) / sumSum([earned_hours] + [scrap_hours]), 0)*100"))
                    rptReport.lblAverage_speed.Text = tlFensavo.Tl(6112)
                End If
                ' For 5109 and 1001, the part average is the summed process value divided by the
                ' summed row count, or 0 when there are no rows. For example, 120 over 4 rows
                ' gives 30, so every row carries the same weight.
                If StrCompany_id = "5109" Or StrCompany_id = "1001" Then
                    rptReport.cellAverage_parts.ExpressionBindings.Clear()
                    rptReport.cellAverage_parts.ExpressionBindings.Add(New DevExpress.XtraReports.UI.ExpressionBinding("Text", "iif(sumSum(process_value_row_count) = 0, 0, sumSum(sum_process_value) / sumSum(process_value_row_count))"))
                End If
                rptReport.lblTitle_vg.Text = tlFensavo.Tl(6097)
                rptReport.lblShift_vg.Text = tlFensavo.Tl(197)
                rptReport.lblShift_start.Text = tlFensavo.Tl(51)
                rptReport.lblShift_end.Text = tlFensavo.Tl(53)
                rptReport.lblShift_planned.Text = tlFensavo.Tl(2697)
                rptReport.lblShift_real.Text = tlFensavo.Tl(4542)
                rptReport.lblUsed_prime_qty.Text = tlFensavo.Tl(6099)
                rptReport.lblUsed_prime_qty.Tag = tlFensavo.Tl(6099)
                rptReport.lblNo_prod_time.Text = tlFensavo.Tl(687)
                ' For 5075 and 5109 the used-quantity caption and the VG caption stay as set
                ' above. Other companies get a different caption, lose that label's bindings, and
                ' have VG per shift and in total rebound to the same three-factor formula. Their
                ' base roll cells are also rebound to scrap quantity.
                If StrCompany_id = "5075" Or StrCompany_id = "5109" Then
                    rptReport.lblUsed_prime_qty.Text = tlFensavo.Tl(6099)
                    rptReport.lblUsed_prime_qty.Tag = tlFensavo.Tl(6099)
                    rptReport.lblVG_vg.Text = "VG"
                Else
                    rptReport.lblUsed_prime_qty.Text = tlFensavo.Tl(554)
                    ' After clearing, the label shows only the Text set on the line above instead
                    ' of a bound value.
                    rptReport.lblUsed_prime_qty.ExpressionBindings.Clear()
                    rptReport.lblVG_vg.Text = tlFensavo.Tl(599)

                    rptReport.cellVG_shift.ExpressionBindings.Clear()
                    rptReport.cellVG_tot.ExpressionBindings.Clear()

                    ' The per-row form has no summary function, so each shift row computes its
                    ' value from its own fields. cellVG_tot applies the same factors to summed
                    ' fields, which generally differs from averaging the row values.
                    rptReport.cellVG_shift.ExpressionBindings.Add(New DevExpress.XtraReports.UI.ExpressionBinding("Text", "IIf([run_time]+[stop_time] <> 0, ([run_time]+[performance_loss_stop_time]) / ([run_time]+[stop_time]), 0)*IIf([run_time]+[performance_loss_stop_time] > 0, ([earned_hours] + [scrap_hours]) / ([run_time]+[performance_loss_stop_time]), 0)*IIf([earned_hours] > 0, [earned_hours] / ([earned_hours] + [scrap_hours]), 0)*100"))
                    rptReport.cellVG_tot.ExpressionBindings.Add(New DevExpress.XtraReports.UI.ExpressionBinding("Text", "IIf(sumSum([run_time]+[stop_time]) <> 0, sumSum([run_time]+[performance_loss_stop_time]) / sumSum([run_time]+[stop_time]), 0)*IIf(sumSum([run_time]+[performance_loss_stop_time]) > 0, (sumsum([earned_hours]) + sumsum([scrap_hours])) / sumsum([run_time]+[performance_loss_stop_time]), 0)*IIf(sumsum([earned_hours]) > 0, (sumsum([earned_hours]) / (sumsum([earned_hours]) + sumsum([scrap_hours]))), 0)*100"))


                    rptReport.cellBase_roll.ExpressionBindings.Clear()
                    rptReport.cellBase_roll_tot.ExpressionBindings.Clear()

                    ' The base roll cells show scrap_qty for each row and its summed total.
                    rptReport.cellBase_roll.ExpressionBindings.Add(New DevExpress.XtraReports.UI.ExpressionBinding("Text", "[scrap_qty]"))
                    rptReport.cellBase_roll_tot.ExpressionBindings.Add(New DevExpress.XtraReports.UI.ExpressionBinding("Text", "sumSum([scrap_qty])"))
                End If

                ' The remaining captions are translated texts or fixed abbreviations. They change
                ' only label text, not bindings.
                rptReport.lblPart_summary.Text = tlFensavo.Tl(2291)
                rptReport.lblParts.Text = tlFensavo.Tl(84)
                rptReport.lblPart_desc.Text = tlFensavo.Tl(2510)
                rptReport.lblAvailable_time.Text = tlFensavo.Tl(1209)
                rptReport.lblRun_time.Text = tlFensavo.Tl(6566)
                rptReport.lblAverage_speed_alt_unit.Text = tlFensavo.Tl(6558)

                rptReport.lblShift_information.Text = tlFensavo.Tl(6475)
                rptReport.lblShift_shift.Text = tlFensavo.Tl(197)
                rptReport.lblAvailable_time_h.Text = tlFensavo.Tl(1209)
                rptReport.lblRun_time_h.Text = tlFensavo.Tl(6566)
                rptReport.lblShift_average_speed.Text = tlFensavo.Tl(6558)
                rptReport.lblShift_average_speed_8h.Text = tlFensavo.Tl(6559)


                rptReport.cellSum.Text = tlFensavo.Tl(459)

                rptReport.lblStatistics_title.Text = tlFensavo.Tl(446)
                rptReport.lblMachine_id.Text = tlFensavo.Tl(179)
                rptReport.cellDescription.Text = tlFensavo.Tl(1739)
                rptReport.lblMTBS.Text = "MTBS"
                rptReport.lblMST.Text = "MST"
                rptReport.lblStop_quantity.Text = tlFensavo.Tl(2772)
                rptReport.lblStop_time.Text = tlFensavo.Tl(2007)
                rptReport.lblRuntime.Text = tlFensavo.Tl(6098)
                rptReport.lblT.Text = tlFensavo.Tl(2101)
                rptReport.lblMTBF.Text = "MTBF"
                rptReport.lblMDT.Text = "MDT"

                rptReport.lblFive_largest_scrap_title.Text = tlFensavo.Tl(6157)
                rptReport.lblScrap_reason.Text = tlFensavo.Tl(357)
                rptReport.lblScrap_quantity.Text = tlFensavo.Tl(4688)


                ' Passed as the count argument to both top-N queries below: top deviations and top
                ' scrap reasons.
                Dim intNumber_of_machines As Integer = 5
                ' A 1-based progress counter. For example, reportMessage ends in "3/10" while the
                ' third of ten machine rows is processed.
                Dim intRows_counter As Integer = 1

                ' One running table per section. Each stays Nothing until the first machine whose
                ' query returns at least one table, and only the non-Nothing ones are added to
                ' dsDataset after the loop.
                Dim dsTop_deviation_tot As DataSet
                Dim dsParts_production_report_machine As DataSet
                Dim dsEfficiency_production_report_machine As DataSet
                Dim dsEfficiency_sum_production_report_machine As DataSet
                Dim dsMtbf_production_report_machine As DataSet
                Dim dsMTBF_production_report_machine_tot As DataSet
                Dim dsTop_scrap_reason_tot As DataSet
                Dim dsParts_summary_tot As DataSet
                Dim dsShift_information_tot As DataSet

                Dim lstMachine_nos As New List(Of String)

                ' Each enabled section is queried with the machine number, the date strings, the
                ' shift bounds and the part bounds. A machine whose object_no is null or empty
                ' skips every query and is then removed as having no data.
                For Each drMachine As DataRow In dsMachines.Tables(0).Rows
                    Dim bolHas_data As Boolean = False
                    ' A DBNull number or description becomes "".
                    Dim str_machine_no As String = IIf(IsDBNull(drMachine.Item("object_no")) = True, "", drMachine.Item("object_no")).ToString
                    Dim str_machine_name As String = IIf(IsDBNull(drMachine.Item("object_description")) = True, "", drMachine.Item("object_description")).ToString

                    ' The progress text is updated before any query, so it names the machine
                    ' currently being fetched.
                    reportMessage = "Bearbetare post " & intRows_counter.ToString & "/" & dsMachines.Tables(0).Rows.Count.ToString
                    If String.IsNullOrEmpty(str_machine_no) = False Then
                        ' The same pattern repeats for each section. The first result that has a
                        ' table supplies the schema through Clone, which copies structure only.
                        ' The table is renamed to the name the relation code expects, and every
                        ' machine's rows are appended with ImportRow. A returned table with zero
                        ' rows still creates the running table but does not mark the machine as
                        ' having data.
                        If bolShow_n_top_deviations Then
                            Dim dsTop_deviation As DataSet = objws.fensavo_get_n_top_deviations_15_2_155(StrCompany_id, StrCompany_key, intNumber_of_machines, str_machine_no, strStart_date, strStop_date, strShift_from, strShift_to, strPart_from, strPart_to)
                            ' A Nothing result, or a result without tables, is skipped for this
                            ' machine.
                            If dsTop_deviation IsNot Nothing AndAlso dsTop_deviation.Tables.Count > 0 Then
                                If dsTop_deviation.Tables(0).Rows.Count > 0 Then bolHas_data = True
                                If dsTop_deviation_tot Is Nothing Then
                                    dsTop_deviation_tot = New DataSet
                                    dsTop_deviation_tot.Tables.Add(dsTop_deviation.Tables(0).Clone)
                                    dsTop_deviation_tot.Tables(0).TableName = "n_top_deviations"
                                End If

                                For Each drOrder As DataRow In dsTop_deviation.Tables(0).Rows
                                    dsTop_deviation_tot.Tables(0).ImportRow(drOrder)
                                Next
                            End If
                        End If

                        If bolShow_parts_production Then
                            Dim dsParts_production_report_machine_tmp As DataSet = objws.fensavo_get_parts_production_report_machine_21_13_0(StrCompany_id, StrCompany_key, str_machine_no, strStart_date, strStop_date, strShift_from, strShift_to, strPart_from, strPart_to)
                            If dsParts_production_report_machine_tmp IsNot Nothing AndAlso dsParts_production_report_machine_tmp.Tables.Count > 0 Then
                                If dsParts_production_report_machine_tmp.Tables(0).Rows.Count > 0 Then bolHas_data = True
                                If dsParts_production_report_machine Is Nothing Then
                                    dsParts_production_report_machine = New DataSet
                                    dsParts_production_report_machine.Tables.Add(dsParts_production_report_machine_tmp.Tables(0).Clone)
                                    dsParts_production_report_machine.Tables(0).TableName = "parts_production_report_machine"
                                End If

                                For Each drOrder As DataRow In dsParts_production_report_machine_tmp.Tables(0).Rows
                                    dsParts_production_report_machine.Tables(0).ImportRow(drOrder)
                                Next
                            End If
                        End If
                        ' Both efficiency queries run, but only rows from the first query count
                        ' toward bolHas_data. The summary query's rows never mark a machine as
                        ' having data.
                        If bolShow_efficiency_production Then
                            Dim dsEfficiency_production_report_machine_tmp As DataSet = objws.fensavo_get_efficiency_production_report_machine_15_2_126(StrCompany_id, StrCompany_key, str_machine_no, strStart_date, strStop_date, strShift_from, strShift_to, strPart_from, strPart_to)
                            Dim dsEfficiency_sum_production_report_machine_tmp As DataSet = objws.fensavo_get_efficiency_sum_production_report_machine_15_2_126(StrCompany_id, StrCompany_key, str_machine_no, strStart_date, strStop_date, strShift_from, strShift_to, strPart_from, strPart_to)
                            If dsEfficiency_production_report_machine_tmp IsNot Nothing AndAlso dsEfficiency_production_report_machine_tmp.Tables.Count > 0 Then
                                If dsEfficiency_production_report_machine_tmp.Tables(0).Rows.Count > 0 Then bolHas_data = True
                                If dsEfficiency_production_report_machine Is Nothing Then
                                    dsEfficiency_production_report_machine = New DataSet
                                    dsEfficiency_production_report_machine.Tables.Add(dsEfficiency_production_report_machine_tmp.Tables(0).Clone)
                                    dsEfficiency_production_report_machine.Tables(0).TableName = "efficiency_production_report_machine"
                                End If

                                For Each drOrder As DataRow In dsEfficiency_production_report_machine_tmp.Tables(0).Rows
                                    dsEfficiency_production_report_machine.Tables(0).ImportRow(drOrder)
                                Next
                            End If


                            If dsEfficiency_sum_production_report_machine_tmp IsNot Nothing AndAlso dsEfficiency_sum_production_report_machine_tmp.Tables.Count > 0 Then
                                If dsEfficiency_sum_production_report_machine Is Nothing Then
                                    dsEfficiency_sum_production_report_machine = New DataSet
                                    dsEfficiency_sum_production_report_machine.Tables.Add(dsEfficiency_sum_production_report_machine_tmp.Tables(0).Clone)
                                    dsEfficiency_sum_production_report_machine.Tables(0).TableName = "efficiency_sum_production_report_machine"
                                End If

                                For Each drOrder As DataRow In dsEfficiency_sum_production_report_machine_tmp.Tables(0).Rows
                                    dsEfficiency_sum_production_report_machine.Tables(0).ImportRow(drOrder)
                                Next
                            End If
                        End If
                        If bolShow_statistics_production Then
                            ' bolUse_custom_query comes from the machine query choice made at the
                            ' start of this method.
                            Dim dsMtbf_production_report_machine_tmp As DataSet = objws.fensavo_get_mtbf_production_report_machine_16_1_15(StrCompany_id, StrCompany_key, str_machine_no, strStart_date, strStop_date, strShift_from, strShift_to, strPart_from, strPart_to, False, bolUse_custom_query)
                            If dsMtbf_production_report_machine_tmp IsNot Nothing AndAlso dsMtbf_production_report_machine_tmp.Tables.Count > 0 Then
                                If dsMtbf_production_report_machine_tmp.Tables(0).Rows.Count > 0 Then bolHas_data = True
                                If dsMtbf_production_report_machine Is Nothing Then
                                    dsMtbf_production_report_machine = New DataSet
                                    dsMtbf_production_report_machine.Tables.Add(dsMtbf_production_report_machine_tmp.Tables(0).Clone)
                                    dsMtbf_production_report_machine.Tables(0).TableName = "mtbf_production_report_machine"
                                End If

                                For Each drOrder As DataRow In dsMtbf_production_report_machine_tmp.Tables(0).Rows
                                    dsMtbf_production_report_machine.Tables(0).ImportRow(drOrder)
                                Next
                            End If
                        End If
                        If bolShow_n_scrap_reasons Then
                            ' The same count value is used here as for top deviations.
                            Dim dsTop_scrap_reason As DataSet = objws.fensavo_get_n_top_scrap_reasons(StrCompany_id, StrCompany_key, intNumber_of_machines, str_machine_no, strStart_date, strStop_date, strShift_from, strShift_to, strPart_from, strPart_to)
                            If dsTop_scrap_reason IsNot Nothing AndAlso dsTop_scrap_reason.Tables.Count > 0 Then
                                If dsTop_scrap_reason.Tables(0).Rows.Count > 0 Then bolHas_data = True
                                If dsTop_scrap_reason_tot Is Nothing Then
                                    dsTop_scrap_reason_tot = New DataSet
                                    dsTop_scrap_reason_tot.Tables.Add(dsTop_scrap_reason.Tables(0).Clone)
                                    dsTop_scrap_reason_tot.Tables(0).TableName = "n_top_scrap_deviations"
                                End If

                                For Each drOrder As DataRow In dsTop_scrap_reason.Tables(0).Rows
                                    dsTop_scrap_reason_tot.Tables(0).ImportRow(drOrder)
                                Next
                            End If

                        End If

                        ' Fills a buffered table keyed by "brprm_" plus the user name, using this
                        ' machine's fensavo_get_machine_buffered result. The part summary and
                        ' shift information queries below receive the same key, so this call has
                        ' to come first for each machine.
                        If bolShowParts OrElse bolShowShiftInformation Then
                            Dim dsTotalTime As DataSet = objws.fensavo_get_machine_buffered(StrCompany_id, StrCompany_key, str_machine_no, False)
                            objws.fensavo_report_TAK_data_insert_table_20_0_18(StrCompany_id, StrCompany_key, "", "", "", "", "", "", dsTotalTime, strStart_date, strStop_date, "brprm_" & usFensavo.Username, strShift_from, strShift_to, "", "", "isnull(part_no, '-')", 0, 6, "", "")
                        End If
                        If bolShowParts Then
                            ' Besides the usual bounds, the part summary query receives dsParts
                            ' and the same buffered table key.
                            Dim dsParts_summary_tmp As DataSet = objws.fensavo_get_part_summation_production_report_machine_24_3_0(StrCompany_id, StrCompany_key, str_machine_no, strStart_date, strStop_date, strShift_from, strShift_to, strPart_from, strPart_to, dsParts, "brprm_" & usFensavo.Username)
                            If dsParts_summary_tmp IsNot Nothing AndAlso dsParts_summary_tmp.Tables.Count > 0 Then
                                If dsParts_summary_tmp.Tables(0).Rows.Count > 0 Then bolHas_data = True
                                If dsParts_summary_tot Is Nothing Then
                                    dsParts_summary_tot = New DataSet
                                    dsParts_summary_tot.Tables.Add(dsParts_summary_tmp.Tables(0).Clone)
                                    dsParts_summary_tot.Tables(0).TableName = "parts_summary"
                                End If

                                For Each drOrder As DataRow In dsParts_summary_tmp.Tables(0).Rows
                                    dsParts_summary_tot.Tables(0).ImportRow(drOrder)
                                Next
                            End If
                        End If
                        If bolShowShiftInformation Then
                            Dim dsShift_information_tmp As DataSet = objws.fensavo_get_production_report_machine_shift_information_24_3_0(StrCompany_id, StrCompany_key, str_machine_no, strStart_date, strStop_date, strShift_from, strShift_to, strPart_from, strPart_to, dsParts, "brprm_" & usFensavo.Username)
                            If dsShift_information_tmp IsNot Nothing AndAlso dsShift_information_tmp.Tables.Count > 0 Then
                                If dsShift_information_tmp.Tables(0).Rows.Count > 0 Then bolHas_data = True
                                If dsShift_information_tot Is Nothing Then
                                    dsShift_information_tot = New DataSet
                                    dsShift_information_tot.Tables.Add(dsShift_information_tmp.Tables(0).Clone)
                                    dsShift_information_tot.Tables(0).TableName = "shift_information"
                                End If

                                For Each drOrder As DataRow In dsShift_information_tmp.Tables(0).Rows
                                    dsShift_information_tot.Tables(0).ImportRow(drOrder)
                                Next
                            End If
                        End If
                    End If

                    ' A machine with no rows in any counted section is dropped from dsDataset's
                    ' machine copy, so the report has no empty entry for it. Only the first row
                    ' with a matching object_no is removed, and dsMachines, which the outer loop
                    ' walks, is left unchanged.
                    If bolHas_data = False Then 'remove data if there are no report data
                        Dim drRemove As DataRow = Nothing
                        For Each drMachine2 As DataRow In dsDataset.Tables(0).Rows
                            If drMachine2.Item("object_no").ToString = str_machine_no Then
                                drRemove = drMachine2
                                Exit For
                            End If
                        Next
                        If drRemove IsNot Nothing Then dsDataset.Tables(0).Rows.Remove(drRemove)
                    End If
                    intRows_counter += 1
                Next

                Dim intReports_count As Integer = lstMachine_nos.Count

                Try
                    ' Each section is added inside its own Try, so a failure in one section leaves
                    ' the others in place. DataRelation creates constraints by default: a unique
                    ' constraint on machines.object_no and a foreign key on machine_id. A
                    ' duplicate machine number, or a child row whose machine_id has no machine
                    ' row, makes the Add throw; the catch logs it, and that section's table stays
                    ' without its relation.
                    If dsTop_deviation_tot IsNot Nothing Then
                        dsDataset.Tables.Add(dsTop_deviation_tot.Tables(0).Copy)
                        dsDataset.Relations.Add(New DataRelation("machine-n_top_deviations", dsDataset.Tables("machines").Columns("object_no"), dsDataset.Tables("n_top_deviations").Columns("machine_id")))
                    End If
                Catch ex As Exception
                    logg("Exception occured in clsReport_production_report_machine when adding dsData_sub_1_all to dataset, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    LeaveBreadCrumbs("Errors occurred clsReport_production_report_machine - dsData_sub_1_all", Bugsnag.BreadcrumbType.Log, Nothing)
                    bugsnagClient.Notify(ex)
                End Try

                Try
                    If dsParts_production_report_machine IsNot Nothing Then
                        dsDataset.Tables.Add(dsParts_production_report_machine.Tables(0).Copy)
                        dsDataset.Relations.Add(New DataRelation("machine-parts_production_report_machine", dsDataset.Tables("machines").Columns("object_no"), dsDataset.Tables("parts_production_report_machine").Columns("machine_id")))
                    End If
                Catch ex As Exception
                    logg("Exception occured in clsReport_production_report_machine when adding dsData_sub_2_all to dataset, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    LeaveBreadCrumbs("Errors occurred clsReport_production_report_machine - dsData_sub_2_all", Bugsnag.BreadcrumbType.Log, Nothing)
                    bugsnagClient.Notify(ex)
                End Try

                Try
                    If dsEfficiency_production_report_machine IsNot Nothing Then
                        dsDataset.Tables.Add(dsEfficiency_production_report_machine.Tables(0).Copy)
                        dsDataset.Relations.Add(New DataRelation("machine-efficiency_production_report_machine", dsDataset.Tables("machines").Columns("object_no"), dsDataset.Tables("efficiency_production_report_machine").Columns("machine_id")))
                    End If
                Catch ex As Exception
                    logg("Exception occured in clsReport_production_report_machine when adding dsData_sub_3_all to dataset, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    LeaveBreadCrumbs("Errors occurred clsReport_production_report_machine - dsData_sub_3_all", Bugsnag.BreadcrumbType.Log, Nothing)
                    bugsnagClient.Notify(ex)
                End Try

                Try
                    If dsEfficiency_sum_production_report_machine IsNot Nothing Then
                        dsDataset.Tables.Add(dsEfficiency_sum_production_report_machine.Tables(0).Copy)
                        dsDataset.Relations.Add(New DataRelation("machine-efficiency_sum_production_report_machine", dsDataset.Tables("machines").Columns("object_no"), dsDataset.Tables("efficiency_sum_production_report_machine").Columns("machine_id")))
                    End If
                Catch ex As Exception
                    logg("Exception occured in clsReport_production_report_machine when adding dsAverage_efficiancy_all to dataset, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    LeaveBreadCrumbs("Errors occurred clsReport_production_report_machine - dsAverage_efficiancy_all", Bugsnag.BreadcrumbType.Log, Nothing)
                    bugsnagClient.Notify(ex)
                End Try

                Try
                    If dsMtbf_production_report_machine IsNot Nothing Then
                        dsDataset.Tables.Add(dsMtbf_production_report_machine.Tables(0).Copy)
                        dsDataset.Relations.Add(New DataRelation("machine-mtbf_production_report_machine", dsDataset.Tables("machines").Columns("object_no"), dsDataset.Tables("mtbf_production_report_machine").Columns("machine_id")))
                    End If
                Catch ex As Exception
                    logg("Exception occured in clsReport_production_report_machine when adding dsData_sub_4_all to dataset, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    LeaveBreadCrumbs("Errors occurred clsReport_production_report_machine - dsData_sub_4_all", Bugsnag.BreadcrumbType.Log, Nothing)
                    bugsnagClient.Notify(ex)
                End Try

                Try
                    If dsTop_scrap_reason_tot IsNot Nothing Then
                        dsDataset.Tables.Add(dsTop_scrap_reason_tot.Tables(0).Copy)
                        dsDataset.Relations.Add(New DataRelation("machine-n_top_scrap_deviations", dsDataset.Tables("machines").Columns("object_no"), dsDataset.Tables("n_top_scrap_deviations").Columns("machine_id")))
                    End If
                Catch ex As Exception
                    logg("Exception occured in clsReport_production_report_machine when adding dsData_sub_5_all to dataset, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    LeaveBreadCrumbs("Errors occurred clsReport_production_report_machine - dsData_sub_5_all", Bugsnag.BreadcrumbType.Log, Nothing)
                    bugsnagClient.Notify(ex)
                End Try

                Try
                    If dsParts_summary_tot IsNot Nothing Then
                        dsDataset.Tables.Add(dsParts_summary_tot.Tables(0).Copy)
                        dsDataset.Relations.Add(New DataRelation("machine-parts_summary", dsDataset.Tables("machines").Columns("object_no"), dsDataset.Tables("parts_summary").Columns("machine_id")))
                    End If
                Catch ex As Exception
                    logg("Exception occured in clsReport_production_report_machine when adding dsData_sub_6_all to dataset, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    LeaveBreadCrumbs("Errors occurred clsReport_production_report_machine - dsData_sub_6_all", Bugsnag.BreadcrumbType.Log, Nothing)
                    bugsnagClient.Notify(ex)
                End Try

                Try
                    If dsShift_information_tot IsNot Nothing Then
                        dsDataset.Tables.Add(dsShift_information_tot.Tables(0).Copy)
                        dsDataset.Relations.Add(New DataRelation("machine-shift_information", dsDataset.Tables("machines").Columns("object_no"), dsDataset.Tables("shift_information").Columns("machine_id")))
                    End If
                Catch ex As Exception
                    logg("Exception occured in clsReport_production_report_machine when adding dsData_sub_7_all to dataset, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    LeaveBreadCrumbs("Errors occurred clsReport_production_report_machine - dsData_sub_7_all", Bugsnag.BreadcrumbType.Log, Nothing)
                    bugsnagClient.Notify(ex)
                End Try

                ' The data source is assigned only after all section tables and relations are in
                ' place.
                rptReport.DataSource = dsDataset
            End If
            ' The report object is also stored on the instance.
            Me.rptReport = rptReport
            ' Writes the PDF into msMemory_stream. The position is then reset to 0 so a reader
            ' starts at the first byte, and reportMessage is cleared to end the progress text.
            rptReport.ExportToPdf(msMemory_stream)
            msMemory_stream.Position = 0
            reportMessage = ""
            Return "ok"
        Catch ex As Exception
            ' Any failure above, including an export attempted when no report was built, is
            ' logged, breadcrumbed and sent to Bugsnag, and then "FAILED" is returned.
            logg("Exception in clsReport_production_report_machine - new_production_report_machine, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_machine - new_production_report_machine", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            GoTo finished
        Finally
            objws.Timeout = OldTimeOut
        End Try
finished:
        Return "FAILED"
    End Function

End Class
