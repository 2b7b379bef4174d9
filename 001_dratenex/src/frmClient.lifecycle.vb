Imports System.ComponentModel

Partial Public Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The machine overview bgwLoad_overview fetched last and nobody has shown yet; show_overview
    ''' hands it to ttOverview_table and clears it.
    ''' </summary>
    Private dsOverview As DataSet

    ''' <summary>
    ''' The report list bgwReports fetched, shown by its RunWorkerCompleted.
    ''' </summary>
    Private dsReports As DataSet

    ''' <summary>
    ''' Creates the timers and background workers that the designer pieces declare and set up but
    ''' that no piece creates. Called from InitializeComponentPart4, before the later parts set
    ''' their intervals.
    ''' </summary>
    Private Sub create_timers_and_workers()
        Me.tmrUpdate_overview = New System.Windows.Forms.Timer(Me.components)
        Me.tmrOverview_variant1 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrGet_translation = New System.Windows.Forms.Timer(Me.components)
        Me.tmrGUI_scroll_list = New System.Windows.Forms.Timer(Me.components)
        Me.tmrGet_system_messages = New System.Windows.Forms.Timer(Me.components)
        Me.tmrCheck_software_update = New System.Windows.Forms.Timer(Me.components)
        Me.tmrSign_in = New System.Windows.Forms.Timer(Me.components)
        Me.tmrShow_internal_activity_warning = New System.Windows.Forms.Timer(Me.components)
        Me.tmrDelete_log_files = New System.Windows.Forms.Timer(Me.components)
        Me.tmrLoadBackgroundData = New System.Windows.Forms.Timer(Me.components)
        Me.tmrBrowse = New System.Windows.Forms.Timer(Me.components)
        Me.bgwLoad_company_settings = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_users = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_stopreason_array = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_overview = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_other = New System.ComponentModel.BackgroundWorker()
        Me.bgwGet_translation = New System.ComponentModel.BackgroundWorker()
        Me.bgwGet_system_messages = New System.ComponentModel.BackgroundWorker()
        Me.bgwCheck_software_update = New System.ComponentModel.BackgroundWorker()
        Me.bgwSign_in = New System.ComponentModel.BackgroundWorker()
        Me.bgwShow_internal_activity_warning = New System.ComponentModel.BackgroundWorker()
        Me.bgwReports = New System.ComponentModel.BackgroundWorker()
        Me.bgwGUI_scroll_list = New System.ComponentModel.BackgroundWorker()
        Me.bgwOverview_variant1 = New System.ComponentModel.BackgroundWorker()
        Me.bgwGPH_overview_calculate = New System.ComponentModel.BackgroundWorker()
    End Sub

#Region "Load, closing"

    ''' <summary>
    ''' The client's first screen after login: the logged-in user, the overview, parts and
    ''' transaction controls, then the start loads side by side (translation, company settings,
    ''' users, stop reasons, overview, security). The form goes on once all of them have ended,
    ''' shows the overview and starts the timers that keep the data fresh.
    ''' </summary>
    Private Sub frmClient_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            usClient = usFensavo
            tlFensavo.Lang_code = usClient.Lang_code

            add_overview_department_controls()
            ' Each table takes the place of the designer's rows of its tab, which it covers.
            ttOverview_table.BringToFront()
            add_overview_parts_controls()
            show_list("Overview_parts")
            add_transactions_controls()
            ttTransaction_table_transactions_today.BringToFront()
            ttTransaction_table_transactions_historical.BringToFront()
            ttTransaction_table_transactions_historical_hour.BringToFront()

            Dim start_loads() As BackgroundWorker = {bgwGet_translation, bgwLoad_company_settings, bgwLoad_users, bgwLoad_stopreason_array, bgwLoad_overview, bgwLoad_other}
            For Each bgw As BackgroundWorker In start_loads
                bgw.RunWorkerAsync()
            Next
            ' A worker is busy until its completion has been handed back to this thread, so the
            ' messages are pumped while waiting.
            Do While start_loads.Any(Function(bgw) bgw.IsBusy)
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            Loop

            show_overview()
            create_overview_menu("Overview")
            ' The saved overviews and pivots, each in its menu.
            PopulateOverviews()
            bolSql_overview = True
            PopulatePivotGrid()

            rfReportFactory = New clsReportFactory(DataManager)
            ' The report list takes the place of the designer's list box on the reports tab, right
            ' of the side toolbar's 166 pixels as the other tabs' tables.
            ttReport_list.Bounds = lstReports.Bounds
            ttReport_list.Left = 166
            ttReport_list.Anchor = lstReports.Anchor
            tabpReports.Controls.Add(ttReport_list)
            ttReport_list.BringToFront()
            bgwReports.RunWorkerAsync()

            tmrUpdate_overview.Enabled = True
            tmrShow_internal_activity_warning.Enabled = True
            tmrDelete_log_files.Enabled = True
        Catch ex As Exception
            logg("Exception in frmClient - frmClient_Load, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred in frmClient - frmClient_Load")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the window's position and size for the user's next start (load_size_file reads it).
    ''' </summary>
    Private Sub frmClient_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        save_size_file(usClient.Username, Me)
    End Sub

    ''' <summary>
    ''' The client runs in Application.Run without a main form (modStart), so the application ends
    ''' here.
    ''' </summary>
    Private Sub frmClient_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        Application.Exit()
    End Sub

#End Region

#Region "Start loads"

    Private Sub bgwLoad_company_settings_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_company_settings.DoWork
        load_company_settings(usClient)
    End Sub

    Private Sub bgwLoad_users_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_users.DoWork
        load_users()
    End Sub

    Private Sub bgwLoad_stopreason_array_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_stopreason_array.DoWork
        load_stop_reason_array(usClient.Lang_code, usClient.System_language)
    End Sub

    ''' <summary>
    ''' Security per page, which check_security reads before the client's reports and dialogs.
    ''' </summary>
    Private Sub bgwLoad_other_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_other.DoWork
        load_security()
    End Sub

    ''' <summary>
    ''' The status of the machines over the user's overview period (usClient.Overview: 1 per day,
    ''' 2 per shift, 3 per 24 h, 4 per calendar), for the user's sites: the user's own machines,
    ''' those of the chosen priority, or those of the chosen department, zone or category (all
    ''' machines while none is chosen).
    ''' </summary>
    Private Sub bgwLoad_overview_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_overview.DoWork
        Try
            Dim strTime_span As String = Choose(Math.Max(1, Math.Min(4, CInt(Val(usClient.Overview)))), "Today", "Shift", "24h", "Calendar")
            Dim strCriteria As String = "all"
            Dim strCriteria_value As String = ""
            If usClient.Department_show AndAlso usClient.Chosen_department <> "" Then
                strCriteria = "department"
                strCriteria_value = usClient.Chosen_department
            ElseIf usClient.Zone_show AndAlso usClient.Chosen_zone <> "" Then
                strCriteria = "zone"
                strCriteria_value = usClient.Chosen_zone
            ElseIf usClient.Category_show AndAlso usClient.Chosen_category <> "" Then
                strCriteria = "category"
                strCriteria_value = usClient.Chosen_category
            End If
            If bolPrivate_my_machines Then
                dsOverview = objws.fensavo_get_my_machines_3_0_R(StrCompany_id, StrCompany_key, usClient.Username, strTime_span)
            ElseIf bolPriority Then
                dsOverview = objws.fensavo_get_priority_overview_3_0_R(StrCompany_id, StrCompany_key, usClient.Chosen_priority, usClient.Username, strTime_span)
            Else
                dsOverview = objws.fensavo_get_overview_client_3_0_Q(StrCompany_id, StrCompany_key, usClient.Site, usClient.Username, strTime_span, strCriteria, strCriteria_value)
            End If
        Catch ex As Exception
            logg("Exception in frmClient - bgwLoad_overview_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The overview is shown as soon as its load has ended.
    ''' </summary>
    Private Sub bgwLoad_overview_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_overview.RunWorkerCompleted
        show_overview()
    End Sub

    ''' <summary>
    ''' Hands the overview bgwLoad_overview fetched to the overview table, and its machines to
    ''' AlOverview, the list the overview's rows and scroll buttons read; a failed or empty load
    ''' leaves both as they were.
    ''' </summary>
    Private Sub show_overview()
        Dim ds As DataSet = dsOverview
        dsOverview = Nothing
        If ds_is_valid(ds) Then
            ttOverview_table.data_source = ds.Tables(0)
            AlOverview.Clear()
            For Each row As DataRow In ds.Tables(0).Rows
                Dim workTransaction As New Transaction
                workTransaction.Machine_id = row("machine_id").ToString
                If ds.Tables(0).Columns.Contains("object_description") Then
                    workTransaction.Machine_description = row("object_description").ToString
                End If
                workTransaction.Status = row("status").ToString
                AlOverview.Add(workTransaction)
            Next
        End If
    End Sub

    Private Sub tmrUpdate_overview_Tick(sender As Object, e As EventArgs) Handles tmrUpdate_overview.Tick
        If Not bgwLoad_overview.IsBusy Then bgwLoad_overview.RunWorkerAsync()
    End Sub

#End Region

#Region "Translation"

    Private Sub bgwGet_translation_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwGet_translation.DoWork
        tlFensavo.translate_texts(StrCompany_id, StrCompany_key, True)
    End Sub

    ''' <summary>
    ''' Translates the form once the texts are there; while they are missing (translate_texts leaves
    ''' no table when the download gave none, or text 1 empty, as ucSF238 tests), the form keeps its
    ''' own texts and tmrGet_translation asks again later.
    ''' </summary>
    Private Sub bgwGet_translation_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwGet_translation.RunWorkerCompleted
        If tlFensavo.strTl IsNot Nothing AndAlso tlFensavo.Tl(1) <> "" Then
            translate_form()
        Else
            tmrGet_translation.Enabled = True
        End If
    End Sub

    Private Sub tmrGet_translation_Tick(sender As Object, e As EventArgs) Handles tmrGet_translation.Tick
        tmrGet_translation.Enabled = False
        If Not bgwGet_translation.IsBusy Then bgwGet_translation.RunWorkerAsync()
    End Sub

#End Region

#Region "Reports"

    ''' <summary>
    ''' The user's report list, fetched as ucReport_list and frmQuick_reports fetch it.
    ''' </summary>
    Private Sub bgwReports_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwReports.DoWork
        Try
            Dim objJson_send_data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_report_list)
            objJson_send_data.AddValue("username", usClient.Username)
            dsReports = objJson_send_data.Execute().GetReturnValue
        Catch ex As Exception
            logg("Exception in frmClient - bgwReports_DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwReports_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwReports.RunWorkerCompleted
        If ds_is_valid(dsReports) Then
            ttReport_list.data_source = dsReports.Tables(0)
        End If
    End Sub

    Private Sub rfReportFactory_ReportMessageUpdated(strReportMessage As String) Handles rfReportFactory.ReportMessageUpdated
        lblMessage.Text = strReportMessage
    End Sub

    ''' <summary>
    ''' A report picked in the list: the report factory's selection viewer for it goes beside the
    ''' list (once; a report the factory does not know leaves none), as frmLog_book shows the log
    ''' book list's; its show button builds and shows the report.
    ''' </summary>
    Private Sub ttReport_list_RowSelected(sender As Object, e As EventArgs) Handles ttReport_list.RowSelected
        Try
            rfReportFactory.selectReport(ttReport_list.Selected_report_identity)
            rfReportFactory.loadSelectedReportSelection()
            Dim ctlViewer As Control = rfReportFactory.ucReportSelectionViewer
            If ctlViewer IsNot Nothing AndAlso Not ctlViewer.IsDisposed AndAlso Not tabpReports.Controls.Contains(ctlViewer) Then
                ctlViewer.Location = New Point(ttReport_list.Right + intReport_component_x_dist, ttReport_list.Top)
                ctlViewer.Height = lstReports.Height
                ctlViewer.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left
                tabpReports.Controls.Add(ctlViewer)
            End If
        Catch ex As Exception
            logg("Exception in frmClient - ttReport_list_RowSelected, message: " & ex.Message)
        End Try
    End Sub

    Private Sub reportButtonClicked(sender As Object, e As EventArgs) Handles rfReportFactory.buttonClickedEvent
        Try
            Select Case CType(sender, DevExpress.XtraEditors.SimpleButton).Name
                Case "btnShow_report"
                    rfReportFactory.ucReportSelectionViewerShowReportClicked(Nothing, Nothing)
            End Select
        Catch ex As Exception
            logg("Exception in frmClient - reportButtonClicked, message: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "Internal activity warning, software update, scroll buttons, log files"

    Private Sub tmrShow_internal_activity_warning_Tick(sender As Object, e As EventArgs) Handles tmrShow_internal_activity_warning.Tick
        If Not bgwShow_internal_activity_warning.IsBusy Then bgwShow_internal_activity_warning.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' get_own_ia_count counts the user's internal activities due for a warning into
    ''' iIa_warning_count.
    ''' </summary>
    Private Sub bgwShow_internal_activity_warning_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwShow_internal_activity_warning.DoWork
        get_own_ia_count()
    End Sub

    ''' <summary>
    ''' Shows the count in the status bar, with the same text 574 the eTouch's warning button
    ''' shows; no warning clears it.
    ''' </summary>
    Private Sub bgwShow_internal_activity_warning_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwShow_internal_activity_warning.RunWorkerCompleted
        If iIa_warning_count > 0 Then
            lblMessage2.Text = tlFensavo.Tl(574) & " : " & iIa_warning_count
        Else
            lblMessage2.Text = ""
        End If
    End Sub

    Private Sub tmrCheck_software_update_Tick(sender As Object, e As EventArgs) Handles tmrCheck_software_update.Tick
        If Not bgwCheck_software_update.IsBusy Then bgwCheck_software_update.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Starts the loader when the service reports a new version for this computer and program,
    ''' as frmAttention does.
    ''' </summary>
    Private Sub bgwCheck_software_update_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwCheck_software_update.DoWork
        Try
            If objws.fensavo_check_version_upgrade(StrCompany_id, StrCompany_key, get_mac_address(), StrApp) Then
                Loader.get_new_version_loader()
            End If
        Catch ex As Exception
            logg("Exception in frmClient - bgwCheck_software_update_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' While a scroll button is held down, its list moves one more row (frmClient.panels).
    ''' </summary>
    Private Sub tmrGUI_scroll_list_Tick(sender As Object, e As EventArgs) Handles tmrGUI_scroll_list.Tick
        scroll_held_list()
    End Sub

    ''' <summary>
    ''' Once, shortly after the start: old log files go.
    ''' </summary>
    Private Sub tmrDelete_log_files_Tick(sender As Object, e As EventArgs) Handles tmrDelete_log_files.Tick
        tmrDelete_log_files.Enabled = False
        delete_old_mem_logs()
    End Sub

#End Region

#Region "Data manager, order text"

    ''' <summary>
    ''' Fills each registered combo box of the loaded data type, as the other users of the shared
    ''' data manager do; the time stamp keeps one load from filling a box twice.
    ''' </summary>
    Private Sub DataManager_dataLoaded(data As clsData) Handles DataManager.dataLoaded
        Try
            For Each datObject As KeyValuePair(Of String, clsDataObjectContainer) In dictDataManagerObjects
                If datObject.Value.DataTimeStamp <> data.tmsLastUpdate AndAlso datObject.Value.dataType = data.getDataType Then
                    LoadComboBox(data, datObject.Value)
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmClient - DataManager_dataLoaded, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The order text has been saved: back to the planned, running and finished work orders.
    ''' </summary>
    Private Sub ucOrder_text_view_work_orders() Handles ucOrder_text.view_work_orders
        tabClient.SelectTab(tabpWork_order_p_r_f)
    End Sub

#End Region

End Class
