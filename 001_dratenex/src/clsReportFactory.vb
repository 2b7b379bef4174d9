' Keeps one report object per report name, creating each one on first request through a switch of
' known names, and drives the selection panel and a background worker that builds the chosen
' report. selectReport picks or creates the report and hands it to the selection factory.
' loadSelectedReportSelection then builds the viewer control from the report's selection list, so
' it does nothing until a report has been selected. A ShowReport click turns the panel's controls
' into settings XML and starts the worker. PrepareReport builds the report off the UI thread, and
' showReport displays it and relays the result text through ReportMessageUpdated, which also
' carries messages forwarded from every created report.
Imports System.ComponentModel

Public Class clsReportFactory
    ''' <summary>
    ''' Cache keyed by report name. addReport adds each name at most once, so selecting a report
    ''' again reuses the same object and its state; only ClearAllReports empties it.
    ''' </summary>
    Private dictReports As New Dictionary(Of String, clsReports)
    ''' <summary>
    ''' Current report, or Nothing when the last selected name had no entry after addReport ran.
    ''' </summary>
    Private selectedReport As clsReports
    Public Event buttonClickedEvent(sender As Object, e As EventArgs)
    ''' <summary>
    ''' Builds the selection controls, converts them to and from settings XML, and raises the button
    ''' event that buttonClicked relays outward.
    ''' </summary>
    Private WithEvents reportSelectionFactory As clsReportSelectionFactory
    Private frmReportSettings As frmReport_settings
    ''' <summary>
    ''' Handed to each settings form as it is created, through ReportRunner.
    ''' </summary>
    Private bolReportRunner As Boolean = False

    ''' <summary>
    ''' Its DoWork is handled by PrepareReport and its RunWorkerCompleted by showReport;
    ''' ucReportSelectionViewerShowReportClicked checks IsBusy so only one run is active at a time.
    ''' </summary>
    Friend WithEvents bgwBackgroundWorker As New BackgroundWorker()
    ''' <summary>
    ''' Raised from the UI thread, from PrepareReport on the worker thread, and on behalf of
    ''' individual reports through messageUpdated, so handlers may be called off the UI thread.
    ''' </summary>
    Public Event ReportMessageUpdated(strReportMessage As String)

    ''' <summary>
    ''' The data manager is only passed on to the selection factory; this class keeps no reference
    ''' to it.
    ''' </summary>
    Public Sub New(ByRef dataManager As clsDataManager)
        reportSelectionFactory = New clsReportSelectionFactory(dataManager)
    End Sub

#Region "Public methods"
    Public Sub ClearAllReports()
        ' "no report" matches no case in addReport, so selectReport takes its Else branch: the
        ' settings form is closed, the viewer disposed and selectedReport set to Nothing. This
        ' must run before the dictionary is cleared, while selectedReport is still set, because
        ' clearSelection only disposes the viewer when a report is selected.
        selectReport("no report")
        dictReports.Clear()
    End Sub
#End Region

#Region "Properties"
    Public WithEvents ucReportSelectionViewer As ucReport_selection_viewer
    ''' <summary>
    ''' Lazily creates the report, then checks the dictionary a second time because addReport may
    ''' add nothing. For example, "tool" matches a case with no body, so no entry exists and the
    ''' selection is cleared instead.
    ''' </summary>
    Public Sub selectReport(report As String)
        Try

            If Not dictReports.ContainsKey(report) Then
                addReport(report)
            End If

            If dictReports.ContainsKey(report) Then
                If selectedReport IsNot Nothing Then
                    ' The viewer and settings form are only torn down when switching to a
                    ' different name; reselecting the current report keeps them.
                    If selectedReport.report_name <> report Then
                        clearSelection()
                    End If
                End If

                selectedReport = dictReports(report)

                ' Adding the report to reportSelectionFactory and calling for loading of the form.
                reportSelectionFactory.reportName = report
                reportSelectionFactory.report = dictReports(report)
            Else
                ' clearSelection runs before selectedReport is reset, since it needs a selected
                ' report in order to dispose the viewer.
                clearSelection()
                selectedReport = Nothing
            End If
        Catch ex As Exception
            ' Failures are only logged; if one occurs part-way through, selectedReport may still
            ' hold the previous report.
            logg("Exception in clsReportFactory - selectReport, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Ladda en ny ucReportSelectionViewer tilldelad "report" kommer att vara den nuvarande "selectedReport"
    ''' </summary>
    Public Sub loadSelectedReportSelection()
        Try
            ' Add GUI controls for docked report with same name as the report, at the moment only modifiable variables.
            If selectedReport IsNot Nothing Then

                ' The viewer is rebuilt only when missing or disposed. clearSelection disposes it
                ' on a report switch, so the new report gets a fresh panel, while repeated calls
                ' for the same report keep the existing controls and their entered values.
                If ucReportSelectionViewer Is Nothing OrElse ucReportSelectionViewer.IsDisposed Then
                    ucReportSelectionViewer = New ucReport_selection_viewer
                    ucReportSelectionViewer.Name = "ucReportSelectionViewer"
                    ' These controls are the collection later serialized to XML on ShowReport and
                    ' handed to the settings form.
                    ucReportSelectionViewer.xscReport_selection.Controls.Add(reportSelectionFactory.loadReportSelection(selectedReport.getReportSelectionList))
                End If

                ' Updated on every call, including when the existing viewer is reused.
                ucReportSelectionViewer.ShowSettingsButton = selectedReport.ShowSettingsButton
            End If
        Catch ex As Exception
            logg("Exception in clsReportFactory - loadSelectedReportSelection, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub clearSelection()
        Try
            ' close settings form
            If Not frmReportSettings Is Nothing AndAlso Not frmReportSettings.IsDisposed Then
                frmReportSettings.Close()
                frmReportSettings.Dispose()
                frmReportSettings = Nothing
            End If

            ' Clear ucReportSelectionViewer if selectedReport already had one, otherwise it should remain null.

            If selectedReport IsNot Nothing AndAlso ucReportSelectionViewer IsNot Nothing Then
                ' The field is not set to Nothing; loadSelectedReportSelection recognizes the
                ' disposed control through IsDisposed and creates a new one.
                ucReportSelectionViewer.Dispose()
            End If
        Catch ex As Exception
            logg("Exception in clsReportFactory - clearSelection, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
#End Region

#Region "Background worker region"

    ''' <summary>
    ''' Runs when the worker finishes. A worker exception is logged, the status message cleared and
    ''' the error shown to the user.
    ''' </summary>
    Public Sub showReport(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwBackgroundWorker.RunWorkerCompleted
        Try
            If e.Error IsNot Nothing Then
                logg("Exception in clsReportFactory - PrepareReport, message: " & e.Error.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                RaiseEvent ReportMessageUpdated("")
                MsgBox(e.Error.Message)
            ElseIf ucReportSelectionViewer IsNot Nothing AndAlso
                Not ucReportSelectionViewer.IsDisposed AndAlso
            selectedReport IsNot Nothing Then
                selectedReport.show_report()

                ' "ok" in any letter case, or an empty result, clears the message; for example
                ' "OK" clears it, while any other text is shown as the message.
                If e.Result.ToString.ToLower = "ok" Or e.Result.ToString = "" Then
                    RaiseEvent ReportMessageUpdated("")
                Else
                    RaiseEvent ReportMessageUpdated(CType(e.Result, String))
                End If
            End If
        Catch ex As Exception
            logg("Exception in clsReportFactory - showReport, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and never reads controls; everything it needs arrives in the tuple
    ''' of report and settings XML.
    ''' </summary>
    Public Sub PrepareReport(sender As Object, e As DoWorkEventArgs) Handles bgwBackgroundWorker.DoWork
        Dim args As Tuple(Of clsReports, String) = TryCast(e.Argument, Tuple(Of clsReports, String))
        If args IsNot Nothing Then
            RaiseEvent ReportMessageUpdated(tlFensavo.Tl(5184))

            ' The settings XML must be written to the report before CreateReport, which builds the
            ' report from the values read from the selection panel when the button was clicked.
            args.Item1.xmlData = args.Item2
            Dim result As String = args.Item1.CreateReport()

            ' The string returned by CreateReport becomes e.Result, which showReport compares
            ' against "ok".
            e.Result = result
        Else
            ' Reached when the click handler started the worker with Nothing because no viewer or
            ' report was available.
            RaiseEvent ReportMessageUpdated(tlFensavo.Tl(6129))
        End If
    End Sub

#End Region

#Region "Get added reports, including reports that do not have a form in the main fensavo project"
    ''' <summary>
    ''' Cases with an empty body and names matching no case both add nothing, and selectReport
    ''' treats such names as unavailable. Each created report has its ReportMessageUpdated wired to
    ''' messageUpdated. Adding an existing key throws, which is caught and logged below;
    ''' selectReport only calls this when the key is missing.
    ''' </summary>
    Public Sub addReport(report As String)
        Try
            Select Case report

                Case "special_function_2"

                Case "consumption_analysis_tool"

                Case "consumption_tool_list"

                Case "consumption_tool_rack_instruction"

                Case "internal_activities"

                Case "followup_checklist"
                    Dim rpt As New clsReport_follow_up_checklist(report, "", False, "", "", False, "", False)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)

                Case "rejection_difference_list"

                Case "rejection_difference_week_graph"

                Case "availability"

                Case "tool"

                Case "tool_2"

                Case "plugg_connections_tool"
                    Dim rpt As New clsReport_cavities_in_tools(report, "", False, "", "", False, "", False)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)

                Case "process_value_analysis"

                Case "rejection_report"

                Case "process_log"

                Case "machine_hours"
                    ' "machine_hours" and "machine_hours_2" build the same class, but as separate
                    ' instances stored under their own names.
                    Dim rpt As New clsReport_machine_hours_2(report, "", False, "", "", False, "", False)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)
                Case "machine_hours_2"
                    Dim rpt As New clsReport_machine_hours_2(report, "", False, "", "", False, "", False)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)
                Case "time_distribution_department_list"
                    ' As with machine hours, both department list names use one class with
                    ' separate cached instances.
                    Dim rpt As New clsReport_time_distribution_department_list_2(report, "", False, "", "", False, "", False)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)

                Case "time_distribution_department_list_2"
                    Dim rpt As New clsReport_time_distribution_department_list_2(report, "", False, "", "", False, "", False)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)

                Case "time_distribution_department_graph"

                Case "time_distribution_department_graph_2"
                    Dim rpt As New clsReport_time_distribution_department_graph_2(report, "", False, "", "", False, "", False)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)

                Case "availability_per_week"

                Case "time_axis_analysis"

                Case "earned_machine_hours_department"

                Case "followup"

                Case "day_analysis"

                Case "day_analysis_2"
                    Dim rpt As New clsReport_day_analysis_2(report, "", False, "", "", False, "", False)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)

                Case "machine_analysis"

                Case "tak_material"

                Case "tak_material_2"
                    Dim rpt As New clsReport_OEE_material(report, "", False, "", "", False, "", False)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)

                Case "tak_material_pivot_graph"

                Case "mdt"

                Case "mtbf"

                Case "downtime_monitoring_week"

                Case "tak_analysis_department"

                Case "tak_material_excel"

                Case "tak_material_excel_2"
                    Dim rpt As New clsReport_oee_to_excel(report, "", False, "", "", False, "", False)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)

                Case "stop_list"

                Case "stop_list_2"
                    Dim rpt As New clsReport_stopp_list(report, "", False, "", "", False, "", False)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)

                Case "sql_pivot_graph"

                Case "sql_excel"
                    Dim rpt As New clsReport_sql_excel(report, "", False, "", "", False, "", False)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)

                Case "downtime_average"

                Case "downtime_average_2"

                Case "production_report"

                Case "production_report_2"

                Case "stop_reason_analysis"

                Case "stop_reason_analysis_old"

                Case "man_hour_machine"

                Case "failure_rate"

                Case "downtime_tool_list"

                Case "downtime_tool_list_2"

                Case "downtime_tool_graph"

                Case "production_report_machine"
                    Dim rpt As New clsReport_production_report_machine(report, "", False, "", "", False, "", False)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)

                Case "followup_internal_activities"
                    Dim rpt As New clsReport_follow_up_internal_activities(report, "", False, "", "", False, "", False)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)

                Case "production_report_different_unit"

                Case "production_report_machine_statistics"
                    Dim rpt As New clsReport_production_report_machine_statistics(report, "", False, "", "", False, "", False)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)

                Case "production_report_kilo_per_hour"

                Case "availability_per_week_report_2"

                Case "setup_time_deviation_list"

                Case "scrap_pivot_graph"

                Case "history_per_day_pivot_graph"

                Case "history_work_order_pivot_graph"

                Case "history_scrap_pivot_graph"

                Case "machine_stop_pivot_graph"

                Case "op_card_analysis"

                Case "production_setting_report"

                Case "performance_deviation_pivot_graph"

                Case "performance_deviation_list"

                Case "log_book_list"
                    Dim rpt As New clsReport_log_book_list(report, "", False, "", "", False, "", False)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)

                Case "production_pace_excel"
                    Dim rpt As New clsReport_production_pace_excel(report, "", False, "", "", False, "", False)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)

                Case "production_time_follow_up_excel"
                    Dim rpt As New clsReport_production_time_follow_up_excel(report, "", False, "", "", False, "", False)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)

                Case "production_report_detailed"
                    Dim rpt As New clsReport_production_report_details(report, "", False, "", "", False, "", False)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)

                Case "pallet_flag"
                    ' Unlike the other cases, this constructor also receives the company id and
                    ' key values plus two further arguments.
                    Dim rpt As New clsReport_pallet_flag(report, "", False, "", "", False, "", False, StrCompany_id, StrCompany_key, True, Nothing)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)

                Case "material_reciept"
                    Dim rpt As New clsReport_material_reciept(report, "", False, "", "", False, "", False)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)

                Case "production_report_work_order"
                    Dim rpt As New clsReport_production_report_work_order(report, "", False, "", "", False, "", False)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)

                Case "shift_handover_excel"
                    Dim rpt As New clsReport_shift_handover_to_excel(report, "", False, "", "", False, "", False)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)

                Case "oee_per_month"
                    Dim rpt As New clsReport_OEE_per_month(report, "", False, "", "", False, "", False)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)

                Case "checklist_numerical_values"
                    Dim rpt As New clsReport_checklist_numerical_values(report, "", False, "", "", False, "", False)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)

                Case "scrap_visualisation"
                    Dim rpt As New clsReport_scrap_visualisation(report, "", False, "", "", False, "", False)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)
                Case "production_report_part_per_day"
                    Dim rpt As New clsReport_production_report_parts_per_day(report, "", False, "", "", False, "", False)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)
                Case "production_follow_up_machine_per_day"
                    Dim rpt As New clsReport_production_follow_up_machine_per_day(report, "", False, "", "", False, "", False)
                    AddHandler rpt.ReportMessageUpdated, AddressOf messageUpdated
                    dictReports.Add(report, rpt)
            End Select
        Catch ex As Exception
            ' A failing constructor leaves no entry, so selectReport then clears the selection.
            logg("Exception in clsReportFactory - addReport, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
#End Region

#Region "Form - Get and Put XML"
    ''' <summary>
    ''' Delegates directly to the selection factory, which turns the given controls into a settings
    ''' XML string.
    ''' </summary>
    Public Function generateReportSettingsXml(ByRef colControls As Control.ControlCollection) As String
        Return reportSelectionFactory.generateReportSettingsXml(colControls)
    End Function

    ''' <summary>
    ''' Restores control values from the stored setting record with the given number, returning the
    ''' factory's result.
    ''' </summary>
    Public Function loadReportSettingsFromXml(ByRef colControls As Control.ControlCollection, report_setting_record_no As Integer) As Boolean
        Return reportSelectionFactory.loadReportSettingsFromXml(colControls, report_setting_record_no)
    End Function

    ''' <summary>
    ''' Relays the selection factory's button event unchanged, with the original sender, to whoever
    ''' listens on this class.
    ''' </summary>
    Private Sub buttonClicked(sender As Object, e As EventArgs) Handles reportSelectionFactory.buttonClickedEvent
        RaiseEvent buttonClickedEvent(sender, e)
    End Sub

    Public Sub ucReportSelectionViewerShowReportClicked(sender As Object, e As EventArgs) Handles ucReportSelectionViewer.ShowReport
        If Not bgwBackgroundWorker.IsBusy Then
            Dim args As Tuple(Of clsReports, String) = Nothing
            If ucReportSelectionViewer IsNot Nothing AndAlso
                Not ucReportSelectionViewer.IsDisposed AndAlso
                selectedReport IsNot Nothing Then
                ' The XML is generated here on the UI thread, so the worker receives only a string
                ' and never touches the controls.
                args = Tuple.Create(selectedReport, reportSelectionFactory.generateReportSettingsXml(ucReportSelectionViewer.xscReport_selection.Controls))
            End If
            ' Started even when args is Nothing; PrepareReport then reports that no report was
            ' available.
            bgwBackgroundWorker.RunWorkerAsync(args)
        Else
            MsgBox(tlFensavo.Tl(4680))
        End If
    End Sub

    Private Sub ucReportSelectionViewerOpenSettingsClicked(sender As Object, e As EventArgs) Handles ucReportSelectionViewer.OpenSettings
        Try
            ' Any earlier settings form is closed and disposed first, so at most one is open.
            If Not frmReportSettings Is Nothing Then
                frmReportSettings.Close()
                frmReportSettings.Dispose()
                frmReportSettings = Nothing
            End If

            ' The form receives the live control collection, the report name and this factory.
            ' With no selected report this throws, and the exception is only logged.
            frmReportSettings = New frmReport_settings(ucReportSelectionViewer.xscReport_selection.Controls, selectedReport.report_name, Me)
            ' The current ReportRunner value is handed to each newly created form.
            frmReportSettings.report_runner = ReportRunner
            frmReportSettings.Show()
        Catch ex As Exception
            logg("Exception in clsReportFactory - ucReportSelectionViewerOpenSettingsClicked, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Stored here and handed to each settings form as it opens.
    ''' </summary>
    Public Property ReportRunner() As Boolean
        Get
            Return bolReportRunner
        End Get
        Set(ByVal m_strProperty As Boolean)
            bolReportRunner = m_strProperty
        End Set
    End Property

    ''' <summary>
    ''' Shared handler for every report created in addReport; it re-raises the report's message as
    ''' this class's own event.
    ''' </summary>
    Private Sub messageUpdated(strReportMessageUpdated As String)
        RaiseEvent ReportMessageUpdated(strReportMessageUpdated)
    End Sub

End Class
