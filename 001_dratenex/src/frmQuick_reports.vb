' Lists a user's saved quick report settings in a DevExpress grid and lets the user show, print,
' email, archive or tool-search one selected row. Loading is split over two background workers.
' One fetches the settings rows that fill the grid. The other fetches report identities and
' display names, and when it finishes the grid is refreshed so the unbound report-name column can
' swap identities for names. Showing a report first rewrites the row's stored XML with a fresh
' time interval and normalised dates, then passes either one-shot searched settings or
' caller-supplied custom settings to the generator. The touch flag given to the constructor steers
' the user name sent, the layout files, fonts, which buttons are shown and whether the schedule
' button only closes the form.
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraSplashScreen
Imports System.Globalization

Public Class frmQuick_reports
    ''' <summary>
    ''' Filled by bgwLoad_grid on a worker thread; its first table becomes the grid source only once
    ''' that worker completes.
    ''' </summary>
    Private dsQuickReports As DataSet
    ''' <summary>
    ''' Rows map a report_identity to its report_name; read by the unbound column handler, which
    ''' shows the raw identity while this is still Nothing.
    ''' </summary>
    Private dsReport_names As DataSet
    Private ttTranslate As Translate_Tables
    ''' <summary>
    ''' Declared WithEvents so its events can be handled here; created in New with the grid and
    ''' configured there before restore_xml_settings reads its files.
    ''' </summary>
    Private WithEvents lhLayout_handler As Layout_Handler
    ''' <summary>
    ''' Shared state: update_time_interval sets an interval on it and then reads back start_date and
    ''' stop_date, so those reads must follow that call.
    ''' </summary>
    Private tscTime_span_converter As New Time_span_converter
    Private bolClose_after_report_shown As Boolean = False

    Public Event evtQuick_reports_form_closed()

    ''' <summary>
    ''' One-shot settings built by the tool search; ShowSelectedReport uses them instead of
    ''' dictCustom_settings once and then resets this to Nothing.
    ''' </summary>
    Dim dictSearched_settings As Dictionary(Of String, String)
    ''' <summary>
    ''' Settings supplied by the caller through Custom_settings; converted to XML and handed on as
    ''' the override XML when showing or printing.
    ''' </summary>
    Dim dictCustom_settings As Dictionary(Of String, String)

    ''' <summary>
    ''' Target printer; set through Printer, which also decides whether the print button is visible.
    ''' </summary>
    Dim strPrinter As String
    ''' <summary>
    ''' Machine id from the constructor; in touch mode it names the layout files and replaces the
    ''' user name when printing.
    ''' </summary>
    Dim strMachine_id As String

    Dim boleTouch As Boolean

    ''' <summary>
    ''' When True, ShowSelectedReport closes this form right after show_report returns.
    ''' </summary>
    Property Close_after_report_shown() As Boolean
        Get
            Return bolClose_after_report_shown
        End Get
        Set(ByVal value As Boolean)
            bolClose_after_report_shown = value
        End Set
    End Property

    Property Custom_settings As Dictionary(Of String, String)
        Get
            Return dictCustom_settings
        End Get
        Set(ByVal value As Dictionary(Of String, String))
            dictCustom_settings = value
        End Set
    End Property

    ''' <summary>
    ''' An empty or Nothing printer hides the print button, so printing is only offered once a
    ''' printer name is known.
    ''' </summary>
    Property Printer As String
        Get
            Return strPrinter
        End Get
        Set(ByVal value As String)
            strPrinter = value
            If Not String.IsNullOrEmpty(strPrinter) Then
                btnPrint_report.Visible = True
            Else
                btnPrint_report.Visible = False
            End If
        End Set
    End Property

    Private _app_starting_me As String
    Public Property app_starting_me As String
        Get
            Return _app_starting_me
        End Get
        Set(value As String)
            _app_starting_me = value
        End Set
    End Property

    ''' <summary>
    ''' eTouch selects the touch setup: the layout handler is owned by the machine, uses per-machine
    ''' XML files and gets forced admin rights; otherwise the logged-in user owns the layout. With
    ''' the empty default machine_id the touch file names end in an underscore followed by .xml.
    ''' </summary>
    Sub New(ByVal eTouch As Boolean, Optional machine_id As String = "")

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ttTranslate = New Translate_Tables
        ttTranslate.load_translation()

        strMachine_id = machine_id
        boleTouch = eTouch

        lhLayout_handler = New Layout_Handler(gcSchedules)
        If eTouch Then
            app_starting_me = "eTouch"
            lhLayout_handler.Owner = machine_id
            ' Both paths are built from the current working directory, so they depend on where the
            ' process was started; for machine id 7 the first is
            ' user_files\eTouch_XML\quick_reports_machine_7.xml below it.
            lhLayout_handler.Functionspecific_settings_file = IO.Directory.GetCurrentDirectory() & "\user_files\eTouch_XML\quick_reports_machine_" & machine_id & ".xml"
            lhLayout_handler.alternative_standard_settings_file = IO.Directory.GetCurrentDirectory() & "\user_files\eTouch_XML\default_quick_reports_machine_" & machine_id & ".xml"
            lhLayout_handler.forced_admin_rights = True
        Else
            app_starting_me = "unknown"
            lhLayout_handler.Owner = usFensavo.Username
        End If

        lhLayout_handler.function_name = "client_scheduled_reports_table"
        lhLayout_handler.custom_overview_menu_name = "table"

        ' The tool-search button is shown only for these two company id values; its click handler
        ' further requires a production_setting_report row to be selected.
        If StrCompany_id = "5054" Or StrCompany_id = "1001" Then
            btnSearch_tool_quick_report.Visible = True
        End If

        ' The archive controls are made visible only outside touch mode; in touch mode they keep
        ' their designer visibility.
        If boleTouch = False Then
            btnSave_to_archive.Visible = True
            lblSave_to_archive.Visible = True
            seSave_to_archive.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Both loads run in the background so the form appears at once; the IsBusy checks keep
    ''' RunWorkerAsync from throwing if a worker is already running.
    ''' </summary>
    Private Sub load_form() Handles Me.Load
        Me.CenterToParent()
        translate_form()
        If bgwLoad_grid.IsBusy = False Then
            bgwLoad_grid.RunWorkerAsync()
        End If
        If bgwLoadReportNames.IsBusy = False Then
            bgwLoadReportNames.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Texts come from the translation table by index; the schedule button gets a different text in
    ''' touch mode, where clicking it only closes the form.
    ''' </summary>
    Private Sub translate_form()
        If boleTouch = True Then
            btnSchedule_report.Text = tlFensavo.Tl(792)
        Else
            btnSchedule_report.Text = tlFensavo.Tl(3866)
        End If
        btnShow_report.Text = tlFensavo.Tl(477)
        btnPrint_report.Text = tlFensavo.Tl(426)
        Me.Text = tlFensavo.Tl(3830)
        btnSearch_tool_quick_report.Text = tlFensavo.Tl(6054) 'söktool
        lblMessage.Text = ""
        btnSave_to_archive.Text = tlFensavo.Tl(6288)
        lblSave_to_archive.Text = tlFensavo.Tl(6289)
    End Sub

    ''' <summary>
    ''' Runs off the UI thread, so it only stores the result in dsQuickReports and leaves binding to
    ''' the completed handler. Exceptions are logged and swallowed, so the completed handler still
    ''' runs and must check the dataset itself.
    ''' </summary>
    Private Sub bgwLoad_grid_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_grid.DoWork
        Try
            Dim dtsNow As Date = Now
            Dim objJson_send_data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_quick_reports_list)
            Dim strUsername As String = ""
            ' Touch mode sends a fixed user name together with the etouch flag instead of the
            ' logged-in user.
            If boleTouch Then
                strUsername = "aaa"
            Else
                strUsername = usFensavo.Username
            End If
            objJson_send_data.AddValue("username", strUsername)
            objJson_send_data.AddValue("etouch", boleTouch)
            Dim objReturn_data As FensavoReturnData = objJson_send_data.Execute()
            ' Only call_code 0 replaces the dataset; any other code keeps the previous value,
            ' which is Nothing on first load and leaves the grid unbound.
            If objReturn_data.call_code = 0 Then
                dsQuickReports = objReturn_data.GetReturnValue
            End If
            Dim tspTimespan As TimeSpan = Now - dtsNow
            logg("loading quick reports took " & tspTimespan.TotalMilliseconds & "ms")
        Catch ex As Exception
            logg("Errors occurred in frmQuick_reports - bgwLoad_grid_DoWork, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after bgwLoad_grid. The data source is bound before the saved layout
    ''' is restored so the layout has real columns to apply to, and captions are translated last,
    ''' after the layout is in place.
    ''' </summary>
    Private Sub update_grid() Handles bgwLoad_grid.RunWorkerCompleted
        If ds_is_valid(dsQuickReports) Then
            gcSchedules.DataSource = dsQuickReports.Tables(0)
            Dim dtsNow As Date = Now
            restore_xml_settings(gcSchedules, lhLayout_handler)
            Dim tspTimespan As TimeSpan = Now - dtsNow
            logg("loading xml settings took " & tspTimespan.TotalMilliseconds & "ms")
            translate_columns()
        End If
    End Sub

    ''' <summary>
    ''' Loads the identity-to-name list for the unbound column; it uses the logged-in user name in
    ''' both modes.
    ''' </summary>
    Private Sub bgwLoadReportNames_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoadReportNames.DoWork
        Try
            Dim dtsNow As Date = Now
            Dim objJson_send_data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_report_list)
            Dim objReturn_data As New FensavoReturnData

            objJson_send_data.AddValue("username", usFensavo.Username)
            objReturn_data = objJson_send_data.Execute()
            dsReport_names = objReturn_data.GetReturnValue
            Dim tspTimespan As TimeSpan = Now - dtsNow
            logg("loading reports names took " & tspTimespan.TotalMilliseconds & "ms")
        Catch ex As Exception
            logg("Errors occurred in frmQuick_reports - bgwLoad_grid_DoWork, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Refreshing makes the grid request unbound values again, so rows drawn before the names
    ''' arrived switch from report identity to display name.
    ''' </summary>
    Private Sub bgwLoadReportNames_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoadReportNames.RunWorkerCompleted
        gvSchedules.RefreshData()
    End Sub

    Private Sub btnShow_report_Click(sender As Object, e As EventArgs) Handles btnShow_report.Click
        ShowSelectedReport()
    End Sub

    ''' <summary>
    ''' Acts only when exactly one row is selected. The row's stored XML is refreshed first, because
    ''' update_time_interval writes the new xml_data into the same row that is read right after it.
    ''' </summary>
    Private Sub ShowSelectedReport()
        Try
            If gvSchedules.SelectedRowsCount = 1 Then
                ' DoEvents lets the wait form and message paint before report generation blocks
                ' the UI thread; the Finally block closes the wait form on every path.
                SplashScreenManager.ShowDefaultWaitForm()
                Application.DoEvents()
                lblMessage.Text = "Generating report"
                Dim dtRow As DataRow = gvSchedules.GetDataRow(gvSchedules.GetSelectedRows(0))
                Dim strReport_name As String = Trim(dtRow("report_name"))
                update_time_interval(dtRow)
                Dim strXml_data As String = dtRow("xml_data")
                Dim boleUse_Custom_XML As Boolean
                Try
                    ' A missing or null use_custom_xml column is treated as False.
                    boleUse_Custom_XML = dtRow("use_custom_xml")
                Catch ex As Exception
                    boleUse_Custom_XML = False
                End Try

                Dim strNewXml_data As String

                Try
                    ' Searched settings win over custom settings for one run only and are cleared
                    ' here, so the next show falls back to dictCustom_settings; a conversion
                    ' failure sends an empty override string.
                    If dictSearched_settings Is Nothing Then
                        strNewXml_data = DictionaryToXml(dictCustom_settings)
                    Else
                        strNewXml_data = DictionaryToXml(dictSearched_settings)
                        dictSearched_settings = Nothing
                    End If
                Catch ex As Exception
                    strNewXml_data = ""
                End Try

                ' The result is either a status string or a clsReports object; any other type only
                ' leaves the status label as it was.
                Dim objReports As Object = generate_report_from_xml(strReport_name, strXml_data, False, "", "", boleUse_Custom_XML, strNewXml_data, boleTouch)
                If TypeOf (objReports) Is String Then
                    lblMessage.Text = objReports
                    ' Status handling: "ok" in any case is only shown in the label, "FAILED" in
                    ' any case also raises an error dialog and a log line, other non-empty text is
                    ' logged, and an empty string just clears the label.
                    If objReports.ToLower <> "ok" Then
                        If UCase(objReports) = "FAILED" Then
                            MsgBox(tlFensavo.Tl(3970), MsgBoxStyle.Critical, tlFensavo.Tl(3871))

                            logg("Failed to generate quick_report, result: " & objReports)
                        ElseIf objReports <> "" Then
                            logg("Failed to generate quick_report, result: " & objReports)
                        End If
                    End If
                Else
                    Dim objOuputReport As clsReports = TryCast(objReports, clsReports)
                    If objOuputReport IsNot Nothing Then
                        ' Subscribed before CreateReport so progress messages sent during
                        ' generation reach lblMessage; CreateReport's returned text then replaces
                        ' the label.
                        AddHandler objOuputReport.ReportMessageUpdated, AddressOf ReportMessageUpdated
                        lblMessage.Text = objOuputReport.CreateReport
                        ' Touch mode asks for a modal report window; the optional close follows
                        ' show_report.
                        objOuputReport.Show_report_as_modal = boleTouch
                        objOuputReport.show_report(Me)
                        If Me.Close_after_report_shown Then
                            Me.Close()
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in frmQuick_reports - btnShow_report_Click, message : " & ex.Message)
        Finally
            SplashScreenManager.CloseDefaultWaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Receives clsReports progress messages and mirrors them in the status label.
    ''' </summary>
    Private Sub ReportMessageUpdated(message As String)
        lblMessage.Text = message
    End Sub

    ''' <summary>
    ''' Parses the row's xml_data into a flat dictionary, recalculates the start and stop dates from
    ''' the stored interval, normalises date strings and writes the result back as a Root element
    ''' with one child per key. A null row or XML that fails to load leaves the row untouched.
    ''' </summary>
    Public Sub update_time_interval(dtRow As DataRow)
        If dtRow IsNot Nothing Then
            Dim xml_content As Dictionary(Of String, String) = load_report_settings_from_xml(dtRow)
            If xml_content IsNot Nothing Then
                update_time_interval(xml_content)
                update_time_to_yyyy_MM_hh(xml_content)

                ' Only each element's name and text were kept, so the rebuilt XML is flat: one
                ' child per key in dictionary order, without attributes or nesting.
                Dim root As XElement =
                    New XElement("Root",
                    From keyValue In xml_content
                    Select New XElement(keyValue.Key, keyValue.Value)
                                 )

                dtRow("xml_data") = root.ToString
            End If
        End If
    End Sub

    ''' <summary>
    ''' Acts only when tipTime_interval_picker holds a non-empty value; the converter turns it into
    ''' concrete dates that overwrite dtpStart_date and dtpStop_date, adding those keys if absent.
    ''' The dates are written with DateTime.ToString, so in the current culture's format.
    ''' </summary>
    Private Sub update_time_interval(ByVal dictXml As Dictionary(Of String, String))
        Try
            If dictXml.ContainsKey("tipTime_interval_picker") AndAlso Not String.IsNullOrEmpty(dictXml("tipTime_interval_picker")) Then
                tscTime_span_converter.update_time_interval(dictXml("tipTime_interval_picker"))
                dictXml("dtpStart_date") = tscTime_span_converter.start_date.ToString
                dictXml("dtpStop_date") = tscTime_span_converter.stop_date.ToString
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler update_time_interval, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Keys are the local names of the root's direct children and values their text. A duplicate
    ''' child name makes Dictionary.Add throw, and like any parse error that is logged and Nothing
    ''' is returned.
    ''' </summary>
    Private Function load_report_settings_from_xml(dtRow As DataRow) As Dictionary(Of String, String)
        Try
            Dim xml_content As XElement = XElement.Parse(dtRow("xml_data"))
            Dim dictReturn As New Dictionary(Of String, String)
            For Each element As XElement In xml_content.Elements
                dictReturn.Add(element.Name.LocalName, element.Value)
            Next
            Return dictReturn
        Catch ex As Exception
            logg("Exception in frmScheduler - load_report_settings_from_xml, message: " & ex.Message)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Each of the four keys is rewritten only if the current culture cannot parse it but the
    ''' invariant pattern day/month/year hour:minute:second matches; it then becomes year-month-day
    ''' with a 24-hour time. Values the culture already parses, or that match neither, stay as they
    ''' are. Under a month-first culture, for example, a value with a day above 12 fails TryParse,
    ''' matches the exact pattern and is reordered.
    ''' </summary>
    Private Sub update_time_to_yyyy_MM_hh(ByVal dictXml As Dictionary(Of String, String))
        Try
            Dim dtTime As DateTime
            If dictXml.ContainsKey("dtpStart_date") AndAlso Not String.IsNullOrEmpty(dictXml("dtpStart_date")) Then
                If DateTime.TryParse(dictXml("dtpStart_date"), dtTime) = False Then
                    Dim strTime As String = dictXml("dtpStart_date")
                    ' InvariantInfo makes the slash and colon plain separators, independent of the
                    ' machine's culture.
                    If DateTime.TryParseExact(dictXml("dtpStart_date"), "dd/MM/yyyy HH:mm:ss", DateTimeFormatInfo.InvariantInfo, Globalization.DateTimeStyles.None, dtTime) Then

                        dictXml("dtpStart_date") = dtTime.ToString("yyyy-MM-dd HH:mm:ss")
                    End If
                End If
            End If

            If dictXml.ContainsKey("dtpStop_date") AndAlso Not String.IsNullOrEmpty(dictXml("dtpStop_date")) Then
                If DateTime.TryParse(dictXml("dtpStop_date"), dtTime) = False Then
                    Dim strTime As String = dictXml("dtpStop_date")
                    If DateTime.TryParseExact(dictXml("dtpStop_date"), "dd/MM/yyyy HH:mm:ss", DateTimeFormatInfo.InvariantInfo, Globalization.DateTimeStyles.None, dtTime) Then

                        dictXml("dtpStop_date") = dtTime.ToString("yyyy-MM-dd HH:mm:ss")
                    End If
                End If
            End If

            ' The time fields get the same full date-time treatment as the dates, so a time stored
            ' with its date in that pattern is reordered the same way.
            If dictXml.ContainsKey("dtpStart_time") AndAlso Not String.IsNullOrEmpty(dictXml("dtpStart_time")) Then
                If DateTime.TryParse(dictXml("dtpStart_time"), dtTime) = False Then
                    Dim strTime As String = dictXml("dtpStart_time")
                    If DateTime.TryParseExact(dictXml("dtpStart_time"), "dd/MM/yyyy HH:mm:ss", DateTimeFormatInfo.InvariantInfo, Globalization.DateTimeStyles.None, dtTime) Then

                        dictXml("dtpStart_time") = dtTime.ToString("yyyy-MM-dd HH:mm:ss")
                    End If
                End If
            End If

            If dictXml.ContainsKey("dtpStop_time") AndAlso Not String.IsNullOrEmpty(dictXml("dtpStop_time")) Then
                If DateTime.TryParse(dictXml("dtpStop_time"), dtTime) = False Then
                    Dim strTime As String = dictXml("dtpStop_time")
                    If DateTime.TryParseExact(dictXml("dtpStop_time"), "dd/MM/yyyy HH:mm:ss", DateTimeFormatInfo.InvariantInfo, Globalization.DateTimeStyles.None, dtTime) Then

                        dictXml("dtpStop_time") = dtTime.ToString("yyyy-MM-dd HH:mm:ss")
                    End If
                End If
            End If

        Catch ex As Exception
            logg("Exception in frmScheduler update_time_to_yyyy_MM_hh, message: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' In touch mode this button only closes the form. Otherwise it sends a save_report_settings
    ''' request with command create_once for the selected setting, identified by record_no, together
    ''' with the user's e-mail address.
    ''' </summary>
    Private Sub btnSchedule_report_Click(sender As Object, e As EventArgs) Handles btnSchedule_report.Click
        Try
            If boleTouch Then
                Me.Close()
            Else
                If gvSchedules.SelectedRowsCount = 1 Then
                    Dim dtRow As DataRow = gvSchedules.GetDataRow(gvSchedules.GetSelectedRows(0))

                    Dim intRecord_no As Integer
                    Dim strEmail As String = ""
                    Try
                        ' -1 marks a row without a usable record number; that, or an empty e-mail
                        ' address, blocks the request and shows a warning instead.
                        intRecord_no = dtRow("record_no")
                    Catch ex As Exception
                        intRecord_no = -1
                    End Try

                    Try
                        strEmail = usFensavo.EMail
                    Catch ex As Exception
                        strEmail = ""
                    End Try


                    If intRecord_no <> -1 And strEmail <> "" Then

                        Dim objData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.save_report_settings)
                        objData.AddValue("username", usFensavo.Username)
                        objData.AddValue("command", "create_once")
                        objData.AddValue("email", strEmail)
                        objData.AddValue("record_no", intRecord_no)

                        ' ValidReturnData decides between the confirmation, which shows the target
                        ' address, and a failure message.
                        If objData.Execute().ValidReturnData Then
                            MsgBox(tlFensavo.Tl(3860) & vbCrLf & strEmail, MsgBoxStyle.Information, tlFensavo.Tl(3830))
                        Else
                            MsgBox(tlFensavo.Tl(2059), MsgBoxStyle.Exclamation, tlFensavo.Tl(3830))
                        End If
                    Else

                        MsgBox(tlFensavo.Tl(3843), MsgBoxStyle.Exclamation, tlFensavo.Tl(3830))
                    End If

                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in frmQuick_reports - btnSchedule_report_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Layout sources are tried in order: the user's overview XML file, then, in touch mode only,
    ''' the per-machine file, then the alternative default file; when none exists a default layout
    ''' is built. The lhLayout_handler parameter hides the field of the same name.
    ''' </summary>
    Private Sub restore_xml_settings(ByRef gcTable As GridControl, ByRef lhLayout_handler As Layout_Handler)
        Try
            If gcTable IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                lhLayout_handler.load_settings()
            End If


            Dim gvTable As GridView = gcTable.ViewCollection(0)

            ' The unbound column is added before any layout is restored so a saved layout that
            ' refers to unbound_report_name finds it.
            create_unbound_columns(gvTable)

            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            ElseIf boleTouch = True AndAlso My.Computer.FileSystem.FileExists(lhLayout_handler.Functionspecific_settings_file) Then
                gcTable.MainView.RestoreLayoutFromXml(lhLayout_handler.Functionspecific_settings_file)
            ElseIf My.Computer.FileSystem.FileExists(lhLayout_handler.alternative_standard_settings_file) Then
                gcTable.MainView.RestoreLayoutFromXml(lhLayout_handler.alternative_standard_settings_file)
            Else
                ' Default layout: hide every column, then show five setting columns at visible
                ' indexes 0 to 4, grouped by the translated report name.
                For Each column As GridColumn In gvTable.Columns
                    column.Visible = False
                Next
                ' The column already exists from the earlier call, so this adds nothing when that
                ' call succeeded.
                create_unbound_columns(gvTable)

                gvTable.ClearGrouping()
                ' Leaving out the {0} caption placeholder makes group rows show the report name
                ' and summary without the column caption.
                gvTable.GroupFormat = "[#image]{1} {2}"
                gvTable.Columns("unbound_report_name").Group()
                gvTable.Columns("unbound_report_name").Visible = True
                gvTable.Columns("setting_name").Visible = True
                gvTable.Columns("user_name").Visible = True
                gvTable.Columns("schedule_type").Visible = True
                gvTable.Columns("most_recently_generated").Visible = True
                ' "G" shows the general date-time pattern, date plus long time, in the current
                ' culture.
                gvTable.Columns("most_recently_generated").DisplayFormat.FormatString = "G"
                gvTable.Columns("next_report_run").Visible = True
                gvTable.Columns("next_report_run").DisplayFormat.FormatString = "G"

                gvTable.Columns("setting_name").VisibleIndex = 0
                gvTable.Columns("user_name").VisibleIndex = 1
                gvTable.Columns("schedule_type").VisibleIndex = 2
                gvTable.Columns("most_recently_generated").VisibleIndex = 3
                gvTable.Columns("next_report_run").VisibleIndex = 4

                If boleTouch Then
                    ' Touch mode enlarges row and header text to 15 points, keeping the current
                    ' font family.
                    gvTable.Appearance.Row.Font = New System.Drawing.Font(gvTable.Appearance.Row.Font.FontFamily.Name, 15)
                    gvTable.Appearance.HeaderPanel.Font = New System.Drawing.Font(gvTable.Appearance.HeaderPanel.Font.FontFamily.Name, 15)
                End If


                gvTable.ExpandAllGroups()
                gvTable.BestFitColumns()
                ' Turning off auto width keeps the best-fit widths instead of stretching columns
                ' to the grid width.
                gvTable.OptionsView.ColumnAutoWidth = False
            End If
            ' Groups are expanded on every path, also after a restored layout.
            gvTable.ExpandAllGroups()

        Catch ex As Exception
            logg("Errors occurred in frmQuick_reports - load_xml_settings message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds an object-typed, read-only unbound column named unbound_report_name unless the view
    ''' already has one, so repeated calls are harmless. Its values come from
    ''' load_unbound_column_data.
    ''' </summary>
    Private Sub create_unbound_columns(ByRef gvTable As GridView)
        If gvTable.Columns("unbound_report_name") Is Nothing Then
            Dim gcolUnbound As New GridColumn
            gcolUnbound.UnboundType = DevExpress.Data.UnboundColumnType.Object
            gcolUnbound.Caption = "unbound_report_name"
            gcolUnbound.FieldName = "unbound_report_name"
            gcolUnbound.Name = "unbound_report_name"
            gcolUnbound.MaxWidth = gcolUnbound.GetBestWidth

            With gcolUnbound
                .OptionsColumn.AllowEdit = False
                .Visible = True
                .AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            End With
            gvTable.Columns.Add(gcolUnbound)
        End If
    End Sub

    ''' <summary>
    ''' Supplies unbound_report_name values: the row's trimmed report_name is looked up as
    ''' report_identity in dsReport_names by a linear scan and replaced by its display name at the
    ''' first match. With no names loaded or no match, the trimmed identity itself is shown.
    ''' </summary>
    Private Sub load_unbound_column_data(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles gvSchedules.CustomUnboundColumnData
        Try
            If IsDBNull(e.Column.FieldName) Then
                Return
            Else
                Dim dtRowView As DataRowView = e.Row
                Dim strReport_name As String = ""
                If e.Column.FieldName = "unbound_report_name" Then
                    strReport_name = Trim(dtRowView("report_name"))
                    If ds_is_valid(dsReport_names) Then
                        For Each dtRow As DataRow In dsReport_names.Tables(0).Rows
                            If strReport_name = dtRow("report_identity") Then
                                strReport_name = dtRow("report_name")
                                Exit For
                            End If
                        Next
                    End If
                    e.Value = strReport_name
                End If
            End If
        Catch ex As Exception
            logg("Error in frmQuick_reports - load_unbound_column_data, message: " & ex.Message)
        End Try

    End Sub

    Private Sub translate_columns()
        ' Each caption is looked up by field name, so the unbound column's caption comes from the
        ' key unbound_report_name.
        For Each gcolColumn As GridColumn In gvSchedules.Columns
            gcolColumn.Caption = ttTranslate.translate(gcolColumn.FieldName)
        Next
    End Sub

    ''' <summary>
    ''' Sends the selected setting to objws for printing on strPrinter, with the company id and key,
    ''' the machine id in touch mode or the user name otherwise, the record number and the settings
    ''' XML.
    ''' </summary>
    Private Sub btnPrint_report_Click(sender As Object, e As EventArgs) Handles btnPrint_report.Click
        Try
            If gvSchedules.SelectedRowsCount = 1 Then
                If Not String.IsNullOrEmpty(strPrinter) Then
                    Dim dtRow As DataRow = gvSchedules.GetDataRow(gvSchedules.GetSelectedRows(0))
                    Dim strReport_name As String = Trim(dtRow("setting_name"))
                    Dim intReport_no As Integer = dtRow("record_no")
                    Dim strXml_data As String = dtRow("xml_data")
                    Dim boleUse_Custom_XML As Boolean
                    Dim strNewXml_data As String
                    Try
                        boleUse_Custom_XML = dtRow("use_custom_xml")
                    Catch ex As Exception
                        boleUse_Custom_XML = False
                    End Try

                    Try
                        strNewXml_data = DictionaryToXml(dictCustom_settings)
                    Catch ex As Exception
                        strNewXml_data = ""
                    End Try

                    Dim boleResult As Boolean

                    ' With use_custom_xml set, the caller's custom settings replace the row's
                    ' stored XML; unlike ShowSelectedReport, no time-interval refresh or searched
                    ' settings are applied here.
                    If boleUse_Custom_XML Then
                        boleResult = objws.fensavo_print_scheduled_report(StrCompany_id, StrCompany_key, IIf(boleTouch, strMachine_id, usFensavo.Username), intReport_no, strNewXml_data, strPrinter)
                    Else
                        boleResult = objws.fensavo_print_scheduled_report(StrCompany_id, StrCompany_key, IIf(boleTouch, strMachine_id, usFensavo.Username), intReport_no, strXml_data, strPrinter)
                    End If

                    If boleResult Then
                        ' The messages use setting_name, not report_name.
                        MsgBox(strReport_name & " is sent to printer.", MsgBoxStyle.Information, "Printed")
                    Else
                        MsgBox("Failed to print " & strReport_name, MsgBoxStyle.Exclamation, "Failed")
                    End If
                Else
                    MsgBox("Unable to print report. No document printer set on machine.", MsgBoxStyle.Exclamation, "Print")
                End If
            End If
        Catch ex As Exception
            logg("Error in frmQuick_reports - btnPrint_report_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only for a selected production_setting_report row: repeatedly asks for a tool id on the
    ''' on-screen keyboard until objws returns an order that used that tool on this machine, or the
    ''' user cancels.
    ''' </summary>
    Private Sub btnSearch_tool_quick_report_Click(sender As Object, e As EventArgs) Handles btnSearch_tool_quick_report.Click
        Try
            If gvSchedules.SelectedRowsCount = 1 Then
                Dim dtRow As DataRow = gvSchedules.GetDataRow(gvSchedules.GetSelectedRows(0))
                Dim report_name As String = Trim(dtRow("report_name"))

                If report_name = "production_setting_report" Then
                    Dim strTool_id As String
                    Dim ds As DataSet

                    Dim boleAccepted_value As Boolean = False

                    Do

                        Dim formKeyboard As New frmKeyboard
                        formKeyboard.show_input_form(strTool_id, "tabpInput_long_text", tlFensavo, , , 10, "Fensavo", tlFensavo.Tl(6055), , , Nothing)
                        If formKeyboard.Cancelled Then
                            Exit Do
                        End If

                        ' An empty entry or a tool with no result loops back to the keyboard; only
                        ' a valid dataset ends the loop with an accepted value.
                        If Not String.IsNullOrEmpty(strTool_id) Then


                            ds = objws.fensavo_get_last_order_with_tool_on_machine(StrCompany_id, StrCompany_key, strMachine_id, strTool_id)

                            If ds_is_valid(ds) Then

                                ' The searched settings start as a copy of dictCustom_settings,
                                ' which must therefore be set, and the found order then overrides
                                ' machine, work order, operation and the order-started flag.
                                dictSearched_settings = New Dictionary(Of String, String)
                                For Each kvp As KeyValuePair(Of String, String) In dictCustom_settings
                                    dictSearched_settings.Add(kvp.Key, kvp.Value)
                                Next

                                ' This local machine id, taken from the first result row, hides
                                ' the field of the same name; DBNull columns become empty strings.
                                Dim strMachine_id As String = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("machine_id")), "", ds.Tables(0).Rows(0).Item("machine_id"))
                                Dim strWork_order_no As String = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("work_order_no")), "", ds.Tables(0).Rows(0).Item("work_order_no"))
                                Dim strOp_number As String = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("op_number")), "", ds.Tables(0).Rows(0).Item("op_number"))
                                ' Machine combos receive the id followed by " : ", so id 12
                                ' becomes "12 : ".
                                SetSearchedSettings("cmbMachine", strMachine_id & " : ")
                                SetSearchedSettings("cmbMachine_to", strMachine_id & " : ")
                                SetSearchedSettings("txtWork_order_no", strWork_order_no)
                                SetSearchedSettings("txtOp_number", strOp_number)
                                SetSearchedSettings("cbxOrder_started", True.ToString)

                                boleAccepted_value = True
                            End If
                        End If
                    Loop While boleAccepted_value = False

                    If boleAccepted_value Then
                        ' ShowSelectedReport uses dictSearched_settings once and then clears it.
                        ShowSelectedReport()
                    End If

                Else
                    MsgBox("Var god välj en snabbrapport av typ Produktionsinställningar.", MsgBoxStyle.Information, "Sök verktyg")

                End If

            Else
                MsgBox("Välj rapport.", MsgBoxStyle.Information, "Sök verktyg")

            End If
        Catch ex As Exception
            logg("Exception in frmQuick_reports - btnSearch_tool_quick_report_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Missing keys are added and existing ones overwritten, so the final value is always the one
    ''' passed in.
    ''' </summary>
    Private Sub SetSearchedSettings(setting As String, value As String)
        If Not dictSearched_settings.ContainsKey(setting) Then
            dictSearched_settings.Add(setting, "")
        End If
        dictSearched_settings(setting) = value
    End Sub

    Private Sub update_grid(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_grid.RunWorkerCompleted

    End Sub

    Private Sub frmQuick_reports_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

    End Sub

    ''' <summary>
    ''' Raised after the form has closed, including when ShowSelectedReport closes it after showing
    ''' a report.
    ''' </summary>
    Private Sub frmQuick_reports_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        RaiseEvent evtQuick_reports_form_closed()
    End Sub

    ''' <summary>
    ''' Sends a save_report_settings request with command create_once and an archive flag for the
    ''' selected setting, keeping it for the number of days in seSave_to_archive; the button is made
    ''' visible only outside touch mode.
    ''' </summary>
    Private Sub btnSave_to_archive_Click(sender As Object, e As EventArgs) Handles btnSave_to_archive.Click
        Try
            If gvSchedules.SelectedRowsCount = 1 Then
                Dim dtRow As DataRow = gvSchedules.GetDataRow(gvSchedules.GetSelectedRows(0))
                Dim strXml_data As String = dtRow("xml_data")
                Dim intRecord_no As Integer = dtRow("record_no")
                Dim objData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.save_report_settings)
                Dim strSave_report_settings_function As String = FensavoJsonFunctions.Functions.save_report_settings.ToString
                objData.AddValue("username", usFensavo.Username)
                objData.AddValue("command", "create_once")
                objData.AddValue("save_to_archive", True.ToString)
                objData.AddValue("archive_days", seSave_to_archive.Value)
                objData.AddValue("record_no", intRecord_no)

                If objData.Execute.ValidReturnData Then
                    MsgBox(tlFensavo.Tl(1992))
                Else
                    MsgBox(tlFensavo.Tl(2059))
                End If
            End If

        Catch ex As Exception
            logg("Errors occurred in frmQuick_reports - btnSchedule_report_Click, message : " & ex.Message)
        End Try
    End Sub

End Class
