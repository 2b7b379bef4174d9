''' <summary>
''' Builds a scrap visualisation report: it declares the selection controls, reads the chosen
''' filters back from the XML dictionary, fetches scrap rows from the web service and binds them to
''' a DevExpress report. prepare must run first, because it fills the filter fields, the machine
''' dataset, the show flags and the scrap-reason list that generate_report reads. generate_report
''' then converts times, drops unselected scrap reasons and adds percentage and colour columns to
''' the first table of dsDataset. Only after that does it assign labels, flags and an optional
''' stored layout. The finished report is left in rptReport, and the outcome message goes to
''' reportMessage and the return value.
''' </summary>
Public Class clsReport_scrap_visualisation : Inherits clsReports
#Region "Class attributes"
    ''' <summary>
    ''' Range filters come in from/to pairs; the *_description fields are filled only when the plain
    ''' combo key is missing and the _ttv variant is read instead, otherwise they stay as they were.
    ''' </summary>
    Dim strDepartment_from, strDepartment_to As String
    Dim strDepartment_description_from, strDepartment_description_to As String
    Dim strZone_from, strZone_to As String
    Dim strZone_description_from, strZone_description_to As String
    Dim strCategory_from, strCategory_to As String
    Dim strCategory_description_from, strCategory_description_to As String
    Dim strMachine_from, strMachine_to As String
    Dim strMachine_description_from, strMachine_description_to As String
    ''' <summary>
    ''' Shift bounds are Integer, so the text read from the dictionary is converted implicitly;
    ''' non-numeric text throws and ends up in prepare's outer handler.
    ''' </summary>
    Dim intShift_from, intShift_to As Integer
    Dim strShift_description_from, strShift_description_to As String
    ''' <summary>
    ''' Kept as "yyyy-MM-dd HH:mm:ss" text; they are sent to the web service in that form and shown
    ''' in the date label.
    ''' </summary>
    Dim strStart_date, strStop_date As String
    ''' <summary>
    ''' Holds -1 when no stored layout is to be applied; any other value is passed to the layout
    ''' lookup as the layout id.
    ''' </summary>
    Dim intReport_layout As Integer
    Dim strMachines As String
    ''' <summary>
    ''' Rebuilt on each prepare call with one "machines" table holding a single object_no column,
    ''' one row per selected machine; it is sent to the web service as the machine filter.
    ''' </summary>
    Dim dsMachines As DataSet

    ''' <summary>
    ''' The six show flags are copied onto the report instance, which uses them to decide which
    ''' sections appear.
    ''' </summary>
    Dim bolShowScrapPerMachine As Boolean
    Dim bolShowScrapPerMachineAltUnit As Boolean
    Dim bolShowScrapResult As Boolean
    Dim bolShowScrapCost As Boolean
    Dim bolShowScrapPerScrapReason As Boolean
    Dim bolShowScrapPerScrapReasonAltUnit As Boolean

    Dim strScrapReasons As String
    ''' <summary>
    ''' Distinct selected scrap reasons; an empty list means no reason filter is applied, either
    ''' because "&lt;all&gt;" was chosen or because nothing was selected.
    ''' </summary>
    Dim lstScrapReasons As New List(Of String)

    ''' <summary>
    ''' Worked out once per instance from the current working directory, adding a separator only
    ''' when the directory lacks one, so the path always ends in
    ''' user_files\report_scrap_visalisation.xlsx with one separator between parts.
    ''' </summary>
    Dim strResultFile As String = If(System.IO.Directory.GetCurrentDirectory.EndsWith(System.IO.Path.DirectorySeparatorChar), System.IO.Directory.GetCurrentDirectory, System.IO.Directory.GetCurrentDirectory() + System.IO.Path.DirectorySeparatorChar) + "user_files" + System.IO.Path.DirectorySeparatorChar + "report_scrap_visalisation.xlsx"
#End Region
#Region "Constructors"
    Public Sub New(ByVal strReport_name As String, ByVal strXml_data As String, ByVal bolToPdf As Boolean,
        ByVal strFile_path As String, ByVal strFile_name As String, ByVal bolUse_custom_xml As Boolean, ByVal strCustom_xml As String, ByVal bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)
        ' Turns on the settings button for this report, as set on the base class.
        Me.bolShowSettingsButton = True
    End Sub
#End Region
#Region "Added controls"
    ''' <summary>
    ''' Controls are placed on a grid with Point(column, row): each check box pair shares a row,
    ''' column 0 on the left and 1 on the right, and intRow moves down after each pair.
    ''' </summary>
    Protected Overrides Sub addReportSelectionControls()
        ' The standard date/time and range controls come first, and the returned row is where the
        ' report-specific controls start.
        Dim intRow As Integer = add_selection_standard_controls("date_and_time", "CheckedComboBoxEdit", True, False, False)

        ' The value chosen in this layout selector is read back in prepare under the
        ' "ucReport_layout" key.
        Me.lstSelection_components.Add(New clsDataObjectContainer("ucReport_layout", New System.Drawing.Point(0, intRow), clsDataObjectContainer.enmContainerType.ReportLayoutSelector, clsData.enmDataType.None, tlFensavo.Tl(2062)))
        intRow += 1

        Dim ccbeScrap_reasons As New clsDataObjectContainer("ccbeScrapReasons", New System.Drawing.Point(0, intRow), clsDataObjectContainer.enmContainerType.CheckedComboBoxEdit, clsData.enmDataType.ScrapReason, tlFensavo.Tl(5464))
        ' AddAll offers an "<all>" entry, which prepare treats as "no scrap reason filter".
        ccbeScrap_reasons.AddAll = True
        Me.lstSelection_components.Add(ccbeScrap_reasons)
        intRow += 1

        Dim ceShowScrapPerMachine As New clsDataObjectContainer("ceShowScrapPerMachine", New System.Drawing.Point(0, intRow), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(6739))
        ' Every show option starts checked, so by default all report sections are shown.
        ceShowScrapPerMachine.checkEditChecked = True
        Me.lstSelection_components.Add(ceShowScrapPerMachine)

        Dim ceShowScrapPerMachineAltUnit As New clsDataObjectContainer("ceShowScrapPerMachineAltUnit", New System.Drawing.Point(1, intRow), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(6747))
        ceShowScrapPerMachineAltUnit.checkEditChecked = True
        Me.lstSelection_components.Add(ceShowScrapPerMachineAltUnit)
        intRow += 1

        Dim ceShowScrapResult As New clsDataObjectContainer("ceShowScrapResult", New System.Drawing.Point(0, intRow), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(6741))
        ceShowScrapResult.checkEditChecked = True
        Me.lstSelection_components.Add(ceShowScrapResult)

        Dim ceShowScrapCost As New clsDataObjectContainer("ceShowScrapCost", New System.Drawing.Point(1, intRow), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(6742))
        ceShowScrapCost.checkEditChecked = True
        Me.lstSelection_components.Add(ceShowScrapCost)
        intRow += 1

        Dim ceShowScrapPerScrapReason As New clsDataObjectContainer("ceShowScrapPerScrapReason", New System.Drawing.Point(0, intRow), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(6743))
        ceShowScrapPerScrapReason.checkEditChecked = True
        Me.lstSelection_components.Add(ceShowScrapPerScrapReason)

        Dim ceShowScrapPerScrapReasonAltUnit As New clsDataObjectContainer("ceShowScrapPerScrapReasonAltUnit", New System.Drawing.Point(1, intRow), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(6746))
        ceShowScrapPerScrapReasonAltUnit.checkEditChecked = True
        Me.lstSelection_components.Add(ceShowScrapPerScrapReasonAltUnit)
        intRow += 1
    End Sub
#End Region
#Region "Prepare"
    ''' <summary>
    ''' Returns "" on success or a user message on failure, and also stores that result in
    ''' reportMessage; any exception thrown while reading selections is logged, reported to Bugsnag
    ''' and turned into the generic message.
    ''' </summary>
    Public Overrides Function prepare() As String
        ' The base prepare runs first so that dictXml and the other shared state are ready before
        ' the keys are read below.
        MyBase.prepare()
        Dim strReport_message As String = ""

        'delete old report file
        Try
            ' Any error while deleting the old result file is ignored, so a locked file does not
            ' stop the report.
            If System.IO.File.Exists(strResultFile) Then
                System.IO.File.Delete(strResultFile)
            End If
        Catch ex As Exception
            'do nothing
        End Try

        Try
            ' Both datasets are cleared first, so a failure further on cannot leave data from an
            ' earlier run in place.
            dsMachines = Nothing
            dsDataset = Nothing

            ' Each range bound comes from one of two key forms: the plain combo key, unwrapped by
            ' get_value_in_string, or a "_ttv" key together with its own "_description" key.
            If Me.dictXml.ContainsKey("cmbDepartment") Then
                strDepartment_from = get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
            Else
                strDepartment_from = get_tag_from_dictionary("cmbDepartment_ttv", "")
                strDepartment_description_from = get_tag_from_dictionary("cmbDepartment_ttv_description", "")
            End If

            If Me.dictXml.ContainsKey("cmbDepartment_to") Then
                strDepartment_to = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
            Else
                strDepartment_to = get_tag_from_dictionary("cmbDepartment_to_ttv", "")
                strDepartment_description_to = get_tag_from_dictionary("cmbDepartment_to_ttv_description", "")
            End If

            If Me.dictXml.ContainsKey("cmbCategory_from") Then
                strCategory_from = get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
            Else
                strCategory_from = get_tag_from_dictionary("cmbCategory_from_ttv", "")
                strCategory_description_from = get_tag_from_dictionary("cmbCategory_from_ttv_description", "")
            End If

            If Me.dictXml.ContainsKey("cmbCategory_to") Then
                strCategory_to = get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
            Else
                strCategory_to = get_tag_from_dictionary("cmbCategory_to_ttv", "")
                strCategory_description_to = get_tag_from_dictionary("cmbCategory_to_ttv_description", "")
            End If

            If Me.dictXml.ContainsKey("cmbZone_from") Then
                strZone_from = get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
            Else
                strZone_from = get_tag_from_dictionary("cmbZone_from_ttv", "")
                strZone_description_from = get_tag_from_dictionary("cmbZone_from_ttv_description", "")
            End If

            If Me.dictXml.ContainsKey("cmbZone_to") Then
                strZone_to = get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
            Else
                strZone_to = get_tag_from_dictionary("cmbZone_to_ttv", "")
                strZone_description_to = get_tag_from_dictionary("cmbZone_to_ttv_description", "")
            End If

            If Me.dictXml.ContainsKey("cmbShift_from") Then
                intShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
            Else
                intShift_from = get_tag_from_dictionary("cmbShift_from_ttv", "")
                strShift_description_from = get_tag_from_dictionary("cmbShift_from_ttv_description", "")
            End If

            If Me.dictXml.ContainsKey("cmbShift_to") Then
                intShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
            Else
                intShift_to = get_tag_from_dictionary("cmbShift_to_ttv", "")
                strShift_description_to = get_tag_from_dictionary("cmbShift_to_ttv_description", "")
            End If

            Try
                ' The first 10 characters of the date tag (the date part) are joined with the
                ' separate time tag. If parsing fails, the start and stop strings keep their
                ' earlier values, because the exception is swallowed.
                Dim dtmStart_date As Date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10) + " " + get_tag_from_dictionary("dtpStart_date_time", "")
                Dim dtmStop_date As Date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10) + " " + get_tag_from_dictionary("dtpStop_date_time", "")
                ' The fixed invariant format does not depend on regional settings, so the service
                ' gets a stable date text.
                strStart_date = dtmStart_date.ToString("yyyy-MM-dd HH:mm:ss")
                strStop_date = dtmStop_date.ToString("yyyy-MM-dd HH:mm:ss")
            Catch ex1 As Exception
                'Do nothing
            End Try

            Try
                ' A missing or non-numeric value throws on conversion, and -1 then means no stored
                ' layout.
                intReport_layout = get_tag_from_dictionary("ucReport_layout", "")
            Catch ex As Exception
                intReport_layout = -1
            End Try

            Try
                '"object_no"
                'create the dataset
                dsMachines = New DataSet
                ' The table is created before the split, so an empty selection still sends a
                ' dataset with zero machine rows.
                dsMachines.Tables.Add("machines")
                dsMachines.Tables("machines").Columns.Add("object_no", GetType(String))
                'get the machines
                strMachines = get_tag_from_dictionary("ccbeMachine", "")
                'now split the machines
                For Each strValue As String In Split(strMachines, strString_separator)
                    If strValue <> "" Then
                        dsMachines.Tables("machines").Rows.Add(strValue)
                    End If
                Next
            Catch ex As Exception
            End Try

            Try
                ' Each flag is converted from the tag text; a value that fails to convert falls
                ' back to False and hides that section.
                bolShowScrapPerMachine = get_tag_from_dictionary("ceShowScrapPerMachine", "")
            Catch ex As Exception
                bolShowScrapPerMachine = False
            End Try

            Try
                bolShowScrapPerMachineAltUnit = get_tag_from_dictionary("ceShowScrapPerMachineAltUnit", "")
            Catch ex As Exception
                bolShowScrapPerMachineAltUnit = False
            End Try

            Try
                bolShowScrapResult = get_tag_from_dictionary("ceShowScrapResult", "")
            Catch ex As Exception
                bolShowScrapResult = False
            End Try

            Try
                bolShowScrapCost = get_tag_from_dictionary("ceShowScrapCost", "")
            Catch ex As Exception
                bolShowScrapCost = False
            End Try

            Try
                bolShowScrapPerScrapReason = get_tag_from_dictionary("ceShowScrapPerScrapReason", "")
            Catch ex As Exception
                bolShowScrapPerScrapReason = False
            End Try

            Try
                bolShowScrapPerScrapReasonAltUnit = get_tag_from_dictionary("ceShowScrapPerScrapReasonAltUnit", "")
            Catch ex As Exception
                bolShowScrapPerScrapReasonAltUnit = False
            End Try

            Try
                'get the scrap resons
                strScrapReasons = get_tag_from_dictionary("ccbeScrapReasons", "")
                'now split the scrap reasons
                Dim arrScrap As String() = Split(strScrapReasons, strString_separator)
                ' The list is emptied before parsing because the field lives across prepare calls.
                lstScrapReasons.Clear()
                For Each strScrap_reason In arrScrap
                    ' Once "<all>" is seen the list is emptied and parsing stops, so even reasons
                    ' listed before it are dropped and no reason filter is applied.
                    If strScrap_reason = "<all>" Then
                        lstScrapReasons.Clear()
                        Exit For
                    End If

                    ' Duplicate and empty entries are ignored; for example "3|3||7" (with | as the
                    ' separator) yields ["3","7"].
                    If strScrap_reason <> "" AndAlso lstScrapReasons.Contains(strScrap_reason) = False Then
                        lstScrapReasons.Add(strScrap_reason)
                    End If
                Next
            Catch ex As Exception
            End Try

            strReport_title = get_tag_from_dictionary("txtReport_title", "")
            ' Placeholders in the title are replaced before generate_report puts the title on the
            ' report label.
            ReplaceTitlePlaceholders()

            ' The report message is whatever generate_report returns, which is "" when the report
            ' was built.
            strReport_message = generate_report()
        Catch ex1 As Exception
            strReport_message = tlFensavo.Tl(5166) 'There have been difficulties loading parts of the data, please try again and if it does not work, restart the program.
            logg("Exception in clsReport_scrap_visualisation - prepare, message: " & ex1.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_scrap_visualisation - prepare", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex1)
        End Try

        ' Set after the Try so that the success message and the error message both reach
        ' reportMessage.
        Me.reportMessage = strReport_message
        Return strReport_message
    End Function

    ''' <summary>
    ''' Calls the web service with a longer timeout, filters and enriches the returned rows, then
    ''' configures the report. It returns "" on success, the no-data text when the dataset is not
    ''' valid, or the generic error message after logging the exception.
    ''' </summary>
    Private Function generate_report() As String
        Dim intTimeout As Integer
        Dim strMessage As String = ""
        Try

            ' The current timeout is saved so that the Finally block can restore it whatever
            ' happens.
            intTimeout = objws.Timeout
            objws.Timeout = 600000 '10 minutes : value is in milliseconds;

            ' reportMessage is updated at each stage so progress can be shown while the long call
            ' runs.
            reportMessage = tlFensavo.Tl(1817) 'message: loading data, this might take a while....
            Dim dtmBefore As Date = Now
            ' Every filter collected in prepare is sent in one service call, with dsMachines as
            ' the machine list.
            dsDataset = objws.fensavo_report_scrap_visualisation(StrCompany_id, StrCompany_key, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strZone_from, strZone_to, intShift_from, intShift_to, strStart_date, strStop_date, dsMachines)
            Dim dtmAfter As Date = Now
            Try
                logg("Generating report production report work order. Time to load fensavo_report_production_report_detailed = " + (dtmAfter - dtmBefore).TotalMinutes.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Catch ex As Exception

            End Try

            If ds_is_valid(dsDataset) Then
                ' Time conversion runs before filtering and percentage work, and only on a valid
                ' dataset.
                convertFromLocalToDBTime(dsDataset)

                ' Filtering comes before CalculatePercentages so that the totals and shares count
                ' only rows that survive the scrap-reason filter.
                RemoveUnvantedScrapReasons()
                ' Adds the percentage and colour columns to the table; this works only on a fresh
                ' dataset, because adding columns that already exist would throw.
                CalculatePercentages()

                reportMessage = tlFensavo.Tl(5288) 'message: preparing report...

                Dim rpt As New fensavo_report_scrap_visualisation

                rpt.DataSource = dsDataset

                CType(rpt.lblCompany, DevExpress.XtraReports.UI.XRLabel).Text = StrCompany_name
                ' With a custom title, the default report name moves to the extra title line;
                ' without one, it becomes the main title and the extra line is blanked.
                If strReport_title <> "" Then
                    CType(rpt.lblTitle, DevExpress.XtraReports.UI.XRLabel).Text = strReport_title
                    CType(rpt.lblTitle_extra, DevExpress.XtraReports.UI.XRLabel).Text = tlFensavo.Tl(6738)
                Else
                    CType(rpt.lblTitle, DevExpress.XtraReports.UI.XRLabel).Text = tlFensavo.Tl(6738)
                    CType(rpt.lblTitle_extra, DevExpress.XtraReports.UI.XRLabel).Text = ""
                End If
                ' The range labels show descriptions, which are filled only when the filter was
                ' read through its "_ttv" keys; otherwise they may be empty around the dash.
                CType(rpt.lblDate, DevExpress.XtraReports.UI.XRLabel).Text = tlFensavo.Tl(41) + ": " + strStart_date.ToString() + " - " + strStop_date.ToString()
                CType(rpt.lblDepartment, DevExpress.XtraReports.UI.XRLabel).Text = tlFensavo.Tl(2) + ": " + strDepartment_description_from + " - " + strDepartment_description_to
                CType(rpt.lblZone, DevExpress.XtraReports.UI.XRLabel).Text = tlFensavo.Tl(331) + ": " + strZone_description_from + " - " + strZone_description_to
                CType(rpt.lblCategory, DevExpress.XtraReports.UI.XRLabel).Text = tlFensavo.Tl(332) + ": " + strCategory_description_from + " - " + strCategory_description_to
                CType(rpt.lblShift, DevExpress.XtraReports.UI.XRLabel).Text = tlFensavo.Tl(245) + ": " + strShift_description_from + " - " + strShift_description_to

                CType(rpt.lblScrapPerMachine, DevExpress.XtraReports.UI.XRLabel).Text = tlFensavo.Tl(6739) 'Scrap per machine
                CType(rpt.lblScrapPerMachineAltUnit, DevExpress.XtraReports.UI.XRLabel).Text = tlFensavo.Tl(6740) 'Alt unit
                CType(rpt.lblTargetResultPerMachine, DevExpress.XtraReports.UI.XRLabel).Text = tlFensavo.Tl(6748) 'Target result per machine
                CType(rpt.lblScrapCost, DevExpress.XtraReports.UI.XRLabel).Text = tlFensavo.Tl(6742) 'Scrap costs
                CType(rpt.lblScrapReason, DevExpress.XtraReports.UI.XRLabel).Text = tlFensavo.Tl(6743) 'Scrap per scrap reason
                CType(rpt.lblScrapReasonAltUnit, DevExpress.XtraReports.UI.XRLabel).Text = tlFensavo.Tl(6744) 'Alt unit

                ' The flags are passed unchanged from the check boxes read in prepare.
                rpt.bolShowScrapPerMachine = bolShowScrapPerMachine
                rpt.bolShowScrapPerMachineAltUnit = bolShowScrapPerMachineAltUnit
                rpt.bolShowScrapResult = bolShowScrapResult
                rpt.bolShowScrapCost = bolShowScrapCost
                rpt.bolShowScrapPerScrapReason = bolShowScrapPerScrapReason
                rpt.bolShowScrapPerScrapReasonAltUnit = bolShowScrapPerScrapReasonAltUnit

                CType(rpt.lblCreated_date, DevExpress.XtraReports.UI.XRLabel).Text = Now.ToString()


                ' A stored layout is loaded only when a layout id was read; it is fetched by
                ' report name and id, and a null layout column leaves the built-in layout in
                ' place.
                If intReport_layout <> -1 Then
                    Dim dsOutput As DataSet
                    dsOutput = objws.fensavo_get_specific_devexpress_report_layout(StrCompany_id, StrCompany_key, strReport_name, intReport_layout)
                    If ds_is_valid(dsOutput) Then
                        ' The IIf maps a DB null to Nothing, so the stream is built only from real
                        ' layout bytes.
                        Dim bytBytes As Byte() = IIf(IsDBNull(dsOutput.Tables(0).Rows(0)("report_layout")), Nothing, dsOutput.Tables(0).Rows(0)("report_layout"))
                        If bytBytes IsNot Nothing Then
                            Dim msMemory_stream As New System.IO.MemoryStream(bytBytes)
                            ' Position is reset to 0 so LoadLayout reads the layout from its
                            ' start.
                            msMemory_stream.Position = 0
                            rpt.LoadLayout(msMemory_stream)
                        End If
                    End If
                End If

                ' Company and title are set again after a layout may have been loaded, since a
                ' stored layout can bring its own label texts.
                CType(rpt.lblCompany, DevExpress.XtraReports.UI.XRLabel).Text = StrCompany_name
                If strReport_title <> "" Then
                    CType(rpt.lblTitle, DevExpress.XtraReports.UI.XRLabel).Text = strReport_title
                    CType(rpt.lblTitle_extra, DevExpress.XtraReports.UI.XRLabel).Text = tlFensavo.Tl(6737) 'Scrap visualization
                Else
                    CType(rpt.lblTitle, DevExpress.XtraReports.UI.XRLabel).Text = tlFensavo.Tl(6737)
                    CType(rpt.lblTitle_extra, DevExpress.XtraReports.UI.XRLabel).Text = ""
                End If

                rpt.ExportToPdf(msMemory_stream)

                ' The configured report is handed to the base class through rptReport; clearing
                ' reportMessage shows that no error message remains.
                rptReport = rpt
                reportMessage = ""
            Else
                ' This no-data text is not translated, unlike the other messages.
                reportMessage = "Failed to generate the report, the selection returned no data."
                strMessage = reportMessage
            End If
        Catch ex As Exception
            ' strMessage and reportMessage both get the generic text so that callers see the
            ' failure either way.
            strMessage = tlFensavo.Tl(5166) 'There have been difficulties loading parts of the data, please try again and if it does not work, restart the program.
            reportMessage = tlFensavo.Tl(5166)
            logg("Exception in clsReport_scrap_visualisation - generate_report, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_scrap_visualisation - generate_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            ' Runs on every path, so the ten-minute timeout never remains on the shared service
            ' object.
            objws.Timeout = intTimeout
        End Try
        Return strMessage
    End Function

    ''' <summary>
    ''' Keeps every row with production plus the scrap rows of the selected reasons; for reasons
    ''' ["3","7"] the filter is "good_qty &lt;&gt; 0 or scrap_reason in (3, 7)". Reason values are
    ''' added without quotes, so they are compared as they appear in the data.
    ''' </summary>
    Private Sub RemoveUnvantedScrapReasons()
        ' An empty list means all reasons were chosen or none were selected, and the table is left
        ' unfiltered.
        If Me.lstScrapReasons.Count > 0 Then
            ' Rows with good_qty <> 0 are kept whatever their reason, so machine output totals in
            ' CalculatePercentages still include good production.
            Dim strRowFilter As String = "good_qty <> 0 or scrap_reason in ("
            Dim strScrap_reasons As String = ""

            For Each intScrap_reason In Me.lstScrapReasons
                If strScrap_reasons = "" Then
                    strScrap_reasons += intScrap_reason
                Else
                    strScrap_reasons += ", " + intScrap_reason
                End If
            Next
            strRowFilter += strScrap_reasons + ")"

            ' The filter is applied through a DataView, and a new table is built from the view's
            ' visible rows.
            Dim dtvFiltered_table As New DataView(Me.dsDataset.Tables(0))

            dtvFiltered_table.RowFilter = strRowFilter
            dtvFiltered_table.ToTable()

            Me.ds.Tables.Clear()
            Me.ds.Tables.Add(dtvFiltered_table.ToTable())
        End If
    End Sub 'RemoveUnvantedScrapReasons

    ''' <summary>
    ''' Makes two passes over the first table. The first sums scrap quantity and cost per machine,
    ''' per reason and overall, plus output (good + scrap) per machine. The second writes each row's
    ''' share of those sums and a colour for the machine.
    ''' </summary>
    Private Sub CalculatePercentages()
        'calculate the percentages
        'object_no, q_yellow_limit, q_green_limit,machine_q_percent, machine_q_color
        Dim dicMachine_scrap_qty As New Dictionary(Of String, Double)
        Dim dicScrap_reason_qty As New Dictionary(Of String, Double)
        Dim dicMachine_scrap_cost As New Dictionary(Of String, Double)
        Dim dicScrap_reason_cost As New Dictionary(Of String, Double)

        ' The grand totals use one fixed key "1", so each dictionary holds at most one entry.
        Dim dicTotal_qty As New Dictionary(Of String, Double)
        Dim dicTotal_cost As New Dictionary(Of String, Double)

        ' Per-machine output, i.e. good plus scrap quantity over all rows of that machine; used as
        ' the base for machine_q_percent and for the colour.
        Dim dicMachine_result As New Dictionary(Of String, Double)
        Dim dicColors As New Dictionary(Of String, String)

        ' Null cells read as "" or 0, so a row with nulls still adds up without throwing.
        For Each drow As DataRow In dsDataset.Tables(0).Rows
            Dim strMachine As String = IIf(IsDBNull(drow("machine_id")), "", drow("machine_id"))
            Dim strScrap_reason As String = IIf(IsDBNull(drow("scrap_reason")), "", drow("scrap_reason"))
            Dim dblScrap_qty As Double = IIf(IsDBNull(drow("scrap_qty")), 0, drow("scrap_qty"))
            Dim dblScrap_cost As Double = IIf(IsDBNull(drow("scrap_cost")), 0, drow("scrap_cost"))
            Dim dblGood_qty As Double = IIf(IsDBNull(drow("good_qty")), 0, drow("good_qty"))

            ' Rows without a machine id, or with zero scrap and zero good quantity, add nothing to
            ' any total.
            If strMachine <> "" Then
                If dblScrap_qty <> 0 OrElse dblGood_qty <> 0 Then

                    If Not dicMachine_scrap_qty.ContainsKey(strMachine) Then
                        dicMachine_scrap_qty.Add(strMachine, 0.0)
                    End If

                    If Not dicScrap_reason_qty.ContainsKey(strScrap_reason) Then
                        dicScrap_reason_qty.Add(strScrap_reason, 0.0)
                    End If

                    If Not dicMachine_scrap_cost.ContainsKey(strMachine) Then
                        dicMachine_scrap_cost.Add(strMachine, 0.0)
                    End If

                    If Not dicScrap_reason_cost.ContainsKey(strScrap_reason) Then
                        dicScrap_reason_cost.Add(strScrap_reason, 0.0)
                    End If

                    If Not dicTotal_qty.ContainsKey("1") Then
                        dicTotal_qty.Add("1", 0.0)
                    End If

                    If Not dicTotal_cost.ContainsKey("1") Then
                        dicTotal_cost.Add("1", 0.0)
                    End If

                    If Not dicMachine_result.ContainsKey(strMachine) Then
                        dicMachine_result.Add(strMachine, 0.0)
                    End If


                    dicScrap_reason_qty(strScrap_reason) += dblScrap_qty
                    dicMachine_scrap_qty(strMachine) += dblScrap_qty
                    dicTotal_qty("1") += dblScrap_qty

                    dicScrap_reason_cost(strScrap_reason) += dblScrap_cost
                    dicMachine_scrap_cost(strMachine) += dblScrap_cost
                    dicTotal_cost("1") += dblScrap_cost

                    ' Example: machine M1 has rows (reason A, scrap 2), (reason B, scrap 3) and
                    ' (no reason, good 95), giving a result of 2 + 3 + 95 = 100 and a scrap
                    ' quantity of 5.
                    dicMachine_result(strMachine) += dblGood_qty + dblScrap_qty
                End If
            End If
        Next
        ' The new columns start as DBNull; the second pass sets each of them on every row except
        ' machine_q_color, which is set only on rows that get percentages.
        dsDataset.Tables(0).Columns.Add("scrap_percent", GetType(Double))
        dsDataset.Tables(0).Columns.Add("machine_percent", GetType(Double))
        dsDataset.Tables(0).Columns.Add("scrap_cost_percent", GetType(Double))
        dsDataset.Tables(0).Columns.Add("machine_cost_percent", GetType(Double))

        dsDataset.Tables(0).Columns.Add("total_quantity_percent", GetType(Double))
        dsDataset.Tables(0).Columns.Add("total_cost_percent", GetType(Double))
        dsDataset.Tables(0).Columns.Add("machine_q_percent", GetType(Double))
        dsDataset.Tables(0).Columns.Add("machine_q_color", GetType(String))

        'setting the color for the machine bar
        For Each kvpKeyValuePair In dicMachine_result
            If Not dicColors.ContainsKey(kvpKeyValuePair.Key) Then
                dicColors.Add(kvpKeyValuePair.Key, "red")
            End If
        Next

        'set the percentages
        For Each drow As DataRow In dsDataset.Tables(0).Rows
            Dim strMachine As String = IIf(IsDBNull(drow("machine_id")), "", drow("machine_id"))
            Dim strScrap_reason As String = IIf(IsDBNull(drow("scrap_reason")), "", drow("scrap_reason"))
            Dim dblScrap_qty As Double = IIf(IsDBNull(drow("scrap_qty")), 0, drow("scrap_qty"))
            Dim dblScrap_cost As Double = IIf(IsDBNull(drow("scrap_cost")), 0, drow("scrap_cost"))
            Dim dblGood_qty As Double = IIf(IsDBNull(drow("good_qty")), 0, drow("good_qty"))

            ' Unlike the first pass, rows without a scrap reason go to the zero block below, so
            ' pure production rows get zero shares and no colour.
            If strMachine <> "" AndAlso strScrap_reason <> "" Then
                If dblScrap_qty <> 0 OrElse dblGood_qty <> 0 Then

                    'set the percentages
                    If dicMachine_scrap_qty.ContainsKey(strMachine) AndAlso dicMachine_scrap_qty(strMachine) > 0 Then
                        ' Using the M1 example, row A gets 2 / 5 = 0.4 of the machine's scrap.
                        drow("machine_percent") = dblScrap_qty / dicMachine_scrap_qty(strMachine)
                    Else
                        drow("machine_percent") = 0
                    End If

                    If dicScrap_reason_qty.ContainsKey(strScrap_reason) AndAlso dicScrap_reason_qty(strScrap_reason) > 0 Then
                        drow("scrap_percent") = dblScrap_qty / dicScrap_reason_qty(strScrap_reason)
                    Else
                        drow("scrap_percent") = 0
                    End If

                    If dicMachine_scrap_cost.ContainsKey(strMachine) AndAlso dicMachine_scrap_cost(strMachine) > 0 Then
                        drow("machine_cost_percent") = dblScrap_cost / dicMachine_scrap_cost(strMachine)
                    Else
                        drow("machine_cost_percent") = 0
                    End If

                    If dicScrap_reason_cost.ContainsKey(strScrap_reason) AndAlso dicScrap_reason_cost(strScrap_reason) > 0 Then
                        drow("scrap_cost_percent") = dblScrap_cost / dicScrap_reason_cost(strScrap_reason)
                    Else
                        drow("scrap_cost_percent") = 0
                    End If

                    If dicTotal_qty.ContainsKey("1") AndAlso dicTotal_qty("1") > 0 Then
                        drow("total_quantity_percent") = dblScrap_qty / dicTotal_qty("1")
                    Else
                        drow("total_quantity_percent") = 0
                    End If

                    If dicTotal_cost.ContainsKey("1") AndAlso dicTotal_cost("1") > 0 Then
                        drow("total_cost_percent") = dblScrap_cost / dicTotal_cost("1")
                    Else
                        drow("total_cost_percent") = 0
                    End If

                    ' Share of the machine's whole output: row A gets 2 / 100 = 0.02.
                    If dicMachine_result.ContainsKey(strMachine) AndAlso dicMachine_result(strMachine) > 0 Then
                        drow("machine_q_percent") = dblScrap_qty / dicMachine_result(strMachine)
                    Else
                        drow("machine_q_percent") = 0
                    End If

                    If dicMachine_result.ContainsKey(strMachine) AndAlso dicMachine_result(strMachine) > 0 AndAlso dicMachine_scrap_qty.ContainsKey(strMachine) Then
                        ' This is the machine's total scrap as a percent of its output (times 100
                        ' here), despite the variable's name: for M1 it is 100 * 5 / 100 = 5.
                        Dim dblGood_qty_percent As Double = 100 * dicMachine_scrap_qty(strMachine) / dicMachine_result(strMachine)
                        Dim dblYellow_percent As Double = IIf(IsDBNull(drow("q_yellow_limit")), 0, drow("q_yellow_limit"))
                        Dim dblGreen_percent As Double = IIf(IsDBNull(drow("q_green_limit")), 0, drow("q_green_limit"))

                        Dim strColor As String = "red"
                        ' The limits are read from the current row. Green applies when the scrap
                        ' percent is at most 100 - green limit, and yellow when it is at most 100
                        ' - yellow limit. With green 97 and yellow 90, a value of 5 fails 5 <= 3
                        ' but passes 5 <= 10, so the colour is yellow.
                        If dblGood_qty_percent <= 100 - dblGreen_percent Then
                            strColor = "green"
                        ElseIf dblGood_qty_percent <= 100 - dblYellow_percent Then
                            strColor = "yellow"
                        Else
                            strColor = "red"
                        End If

                        drow("machine_q_color") = strColor
                    Else
                        ' A machine with no output is always coloured
                        ' red here.
                        drow("machine_q_color") = "red"
                    End If
                    ' Skips the zeroing below, which applies only to rows that failed the checks
                    ' above.
                    Continue For
                End If
            End If

            ' Rows left out of the calculation get explicit zeros instead of DBNull.
            drow("scrap_percent") = 0
            drow("machine_percent") = 0
            drow("scrap_cost_percent") = 0
            drow("machine_cost_percent") = 0

            drow("total_quantity_percent") = 0
            drow("total_cost_percent") = 0
            drow("machine_q_percent") = 0
        Next
    End Sub 'CalculatePercentages
#End Region
End Class
