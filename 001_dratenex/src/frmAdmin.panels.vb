Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The admin panels that the menu handlers create the first time their tab is opened and keep
    ''' for the rest of the session (Nothing until then).
    ''' </summary>
    Private ctrlTool_inserts_possible As ucTool_inserts_possible
    Private ucAdmin_BELVOZA_date_codes As ucAdmin_BELVOZA_date_codes
    Private ucAdmin_SF_by_machine As ucAdmin_SF_by_machine
    Private ucAdmin_auto_stopreasons As ucAdmin_auto_stopreasons
    Private ucAdmin_general_company_settings As ucAdmin_general_company_settings
    Private ucAdmin_list As ucAdmin_list
    Private ucAdmin_machine_alarms_shown As ucAdmin_machine_alarms_shown
    Private ucAdmin_machine_by_SF As ucAdmin_machine_by_SF
    Private ucAdmin_machine_lines As ucAdmin_machine_line
    Private ucAdmin_machine_specific_scrap_reasons As ucAdmin_machine_specific_scrap_reasons
    Private ucAdmin_machine_specific_stop_reasons As ucAdmin_machine_specific_stop_reasons
    Private ucAdmin_machines_having_scrap_reasons As ucAdmin_machines_having_scrap_reasons
    Private ucAdmin_machines_having_stop_reasons As ucAdmin_machines_having_stop_reasons
    Private ucAdmin_message_groups As ucAdmin_message_group
    Private ucAdmin_perf_dev_code_by_machine As ucAdmin_performance_deviations_by_machine
    Private ucAdmin_perf_dev_machine_by_code As ucAdmin_machine_by_performance_deviations
    Private ucAdmin_report_settings As ucAdmin_report_settings
    Private ucAdmin_shift_overhand_create_schedule As ucInternal_activity_schedule_admin
    Private ucAdmin_shift_overhand_schedule As ucAdmin_shift_overhand_schedules
    Private ucAdmin_stop_statistic_group As ucAdmin_stop_statistic_group
    Private ucAdmin_units As ucAdmin_unit_types
    Private ucAdmin_worker_recource As ucAdmin_human_worker_resources
    Private ucApprovedDownloadFolders As ucApprovedDownloadFolders
    Private ucData_sources As ucData_sources_admin
    Private ucErp_reporting As ucErp_reporting_SAP_idoc
    Private ucInstructions As ucAssembly_admin_instructions
    Private ucInternal_activities_certificate As ucInternal_activities_certificate
    Private ucInternal_activity As ucInternal_activity_admin
    Private ucInternal_activity_checklist As ucInternal_activity_checklist_admin
    Private ucInternal_activity_events As ucInternal_activity_events_admin
    Private ucInternal_activity_files As ucInternal_activities_pdf_handler
    Private ucInternal_activity_schedule As ucInternal_activity_schedule_admin
    Private ucLarm_codes As ucLarm_codes_admin
    Private ucManual_doc_links As ucManually_linked_documents
    Private ucModule_settings As ucModule_settings
    Private ucOPC_items As ucAssembly_instructor_OPC_items
    Private ucParts As ucAssembly_instructor_parts
    Private ucPerformance_deviations_codes As ucAdmin_performance_deviation_codes
    Private ucPerformance_deviations_group_values As ucAdmin_performance_deviation_group
    Private ucPerformance_monitor_database As ucPerformance_monitor_database
    Private ucPerformance_monitor_index As ucPerformance_monitor_index
    Private ucPerformance_monitor_table_sizes As ucPerformance_monitor_table_sizes
    Private ucPerformance_monitor_transaction_density As ucPerformance_monitor_transaction_density_machine
    Private ucPerformance_monitor_webservice As ucPerformance_monitor_webservice
    Private ucSql_queries As ucSql_query_admin

    ''' <summary>
    ''' calendar_id and record_no of each calendar, in the order of cmbCalendar_create_calendar.
    ''' </summary>
    Private arrCalendar_id() As String
    Private arrCalendar_record_no() As Integer
    ''' <summary>
    ''' The eTouch layouts offered in cmbeTouch_parameters_layout, as the service returned them.
    ''' </summary>
    Private dseTouch_layouts As DataSet
    ''' <summary>
    ''' The layout chosen for the eTouch parameters being edited; -1 when none is chosen.
    ''' </summary>
    Private inteTouch_parameters_layout As Integer = -1
    ''' <summary>
    ''' Milliseconds left before the timed status message is cleared; -999 when none is running.
    ''' </summary>
    Private iCountdown_timer As Integer = -999

    ''' <summary>
    ''' Shows the eTouch parameters of every machine in gcEtouch_parameters. The grid keeps its rows
    ''' when the service gives no valid data.
    ''' </summary>
    Private Sub load_etouch_parameter_grid()
        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            Dim ds As DataSet = objws.fensavo_get_object_touch_parameters_list(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then
                gcEtouch_parameters.DataSource = ds.Tables(0)
            End If
        Catch ex As Exception
            logg("Errors occurred in load_etouch_parameter_grid, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_etouch_parameter_grid", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
End Class
