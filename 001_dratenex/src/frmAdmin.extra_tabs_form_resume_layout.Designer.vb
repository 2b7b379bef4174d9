Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart40()
        Me.lblStop_reason_machines_title.Location = New System.Drawing.Point(34, 11)
        Me.lblStop_reason_machines_title.Name = "lblStop_reason_machines_title"
        Me.lblStop_reason_machines_title.Size = New System.Drawing.Size(955, 20)
        Me.lblStop_reason_machines_title.TabIndex = 0
        Me.lblStop_reason_machines_title.Text = "Machines for specific stop reason"
        '
        'tabpInternal_activity_schedule
        '
        Me.tabpInternal_activity_schedule.Location = New System.Drawing.Point(4, 22)
        Me.tabpInternal_activity_schedule.Name = "tabpInternal_activity_schedule"
        Me.tabpInternal_activity_schedule.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpInternal_activity_schedule.Size = New System.Drawing.Size(999, 637)
        Me.tabpInternal_activity_schedule.TabIndex = 88
        Me.tabpInternal_activity_schedule.Text = "tabpInternal_activity_schedule"
        Me.tabpInternal_activity_schedule.UseVisualStyleBackColor = True
        '
        'tabpInternal_activity
        '
        Me.tabpInternal_activity.Location = New System.Drawing.Point(4, 22)
        Me.tabpInternal_activity.Name = "tabpInternal_activity"
        Me.tabpInternal_activity.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpInternal_activity.Size = New System.Drawing.Size(999, 637)
        Me.tabpInternal_activity.TabIndex = 89
        Me.tabpInternal_activity.Text = "tabpInternal_activity"
        Me.tabpInternal_activity.UseVisualStyleBackColor = True
        '
        'tabpInternal_activity_checklist
        '
        Me.tabpInternal_activity_checklist.Location = New System.Drawing.Point(4, 22)
        Me.tabpInternal_activity_checklist.Name = "tabpInternal_activity_checklist"
        Me.tabpInternal_activity_checklist.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpInternal_activity_checklist.Size = New System.Drawing.Size(999, 637)
        Me.tabpInternal_activity_checklist.TabIndex = 90
        Me.tabpInternal_activity_checklist.Text = "tabpInternal_activity_checklist"
        Me.tabpInternal_activity_checklist.UseVisualStyleBackColor = True
        '
        'tabpOdbc_data_sources
        '
        Me.tabpOdbc_data_sources.Location = New System.Drawing.Point(4, 22)
        Me.tabpOdbc_data_sources.Name = "tabpOdbc_data_sources"
        Me.tabpOdbc_data_sources.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpOdbc_data_sources.Size = New System.Drawing.Size(999, 637)
        Me.tabpOdbc_data_sources.TabIndex = 91
        Me.tabpOdbc_data_sources.Text = "tabpOdbc_data_sources"
        Me.tabpOdbc_data_sources.UseVisualStyleBackColor = True
        '
        'tabpInternal_activity_events
        '
        Me.tabpInternal_activity_events.Location = New System.Drawing.Point(4, 22)
        Me.tabpInternal_activity_events.Name = "tabpInternal_activity_events"
        Me.tabpInternal_activity_events.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpInternal_activity_events.Size = New System.Drawing.Size(999, 637)
        Me.tabpInternal_activity_events.TabIndex = 92
        Me.tabpInternal_activity_events.Text = "tabpInternal_activity_events"
        Me.tabpInternal_activity_events.UseVisualStyleBackColor = True
        '
        'tabpLarm_codes
        '
        Me.tabpLarm_codes.Location = New System.Drawing.Point(4, 22)
        Me.tabpLarm_codes.Name = "tabpLarm_codes"
        Me.tabpLarm_codes.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpLarm_codes.Size = New System.Drawing.Size(999, 637)
        Me.tabpLarm_codes.TabIndex = 93
        Me.tabpLarm_codes.Text = "tabpLarm_codes"
        Me.tabpLarm_codes.UseVisualStyleBackColor = True
        '
        'tabpProcess_value_limits
        '
        Me.tabpProcess_value_limits.Location = New System.Drawing.Point(4, 22)
        Me.tabpProcess_value_limits.Name = "tabpProcess_value_limits"
        Me.tabpProcess_value_limits.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpProcess_value_limits.Size = New System.Drawing.Size(999, 637)
        Me.tabpProcess_value_limits.TabIndex = 94
        Me.tabpProcess_value_limits.Text = "tabpProcess_value_limits"
        Me.tabpProcess_value_limits.UseVisualStyleBackColor = True
        '
        'tabpProcess_group_values
        '
        Me.tabpProcess_group_values.Location = New System.Drawing.Point(4, 22)
        Me.tabpProcess_group_values.Name = "tabpProcess_group_values"
        Me.tabpProcess_group_values.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpProcess_group_values.Size = New System.Drawing.Size(999, 637)
        Me.tabpProcess_group_values.TabIndex = 96
        Me.tabpProcess_group_values.Text = "tabpProcess_group_values"
        Me.tabpProcess_group_values.UseVisualStyleBackColor = True
        '
        'tabpInternal_activities_machine
        '
        Me.tabpInternal_activities_machine.Location = New System.Drawing.Point(4, 22)
        Me.tabpInternal_activities_machine.Name = "tabpInternal_activities_machine"
        Me.tabpInternal_activities_machine.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpInternal_activities_machine.Size = New System.Drawing.Size(999, 637)
        Me.tabpInternal_activities_machine.TabIndex = 97
        Me.tabpInternal_activities_machine.Text = "tabpInternal_activities_machine"
        Me.tabpInternal_activities_machine.UseVisualStyleBackColor = True
        '
        'tabpSQL_overview
        '
        Me.tabpSQL_overview.Location = New System.Drawing.Point(4, 22)
        Me.tabpSQL_overview.Name = "tabpSQL_overview"
        Me.tabpSQL_overview.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpSQL_overview.Size = New System.Drawing.Size(999, 637)
        Me.tabpSQL_overview.TabIndex = 98
        Me.tabpSQL_overview.Text = "tabpSQL_overview"
        Me.tabpSQL_overview.UseVisualStyleBackColor = True
        '
        'tabpInternal_activities_user
        '
        Me.tabpInternal_activities_user.Location = New System.Drawing.Point(4, 22)
        Me.tabpInternal_activities_user.Name = "tabpInternal_activities_user"
        Me.tabpInternal_activities_user.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpInternal_activities_user.Size = New System.Drawing.Size(999, 637)
        Me.tabpInternal_activities_user.TabIndex = 99
        Me.tabpInternal_activities_user.Text = "tabpInternal_activities_users"
        Me.tabpInternal_activities_user.UseVisualStyleBackColor = True
        '
        'tabpOPC_actions
        '
        Me.tabpOPC_actions.Location = New System.Drawing.Point(4, 22)
        Me.tabpOPC_actions.Name = "tabpOPC_actions"
        Me.tabpOPC_actions.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpOPC_actions.Size = New System.Drawing.Size(999, 637)
        Me.tabpOPC_actions.TabIndex = 100
        Me.tabpOPC_actions.Text = "tabpOPC_actions"
        Me.tabpOPC_actions.UseVisualStyleBackColor = True
        '
        'tabpOPC_action_items
        '
        Me.tabpOPC_action_items.Location = New System.Drawing.Point(4, 22)
        Me.tabpOPC_action_items.Name = "tabpOPC_action_items"
        Me.tabpOPC_action_items.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpOPC_action_items.Size = New System.Drawing.Size(999, 637)
        Me.tabpOPC_action_items.TabIndex = 101
        Me.tabpOPC_action_items.Text = "tabpOPC_action_items"
        Me.tabpOPC_action_items.UseVisualStyleBackColor = True
        '
        'tabpAdmin_translations
        '
        Me.tabpAdmin_translations.Location = New System.Drawing.Point(4, 22)
        Me.tabpAdmin_translations.Name = "tabpAdmin_translations"
        Me.tabpAdmin_translations.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpAdmin_translations.Size = New System.Drawing.Size(999, 637)
        Me.tabpAdmin_translations.TabIndex = 102
        Me.tabpAdmin_translations.Text = "tabpTranslations"
        Me.tabpAdmin_translations.UseVisualStyleBackColor = True
        '
        'tabpTool_structures
        '
        Me.tabpTool_structures.Location = New System.Drawing.Point(4, 22)
        Me.tabpTool_structures.Name = "tabpTool_structures"
        Me.tabpTool_structures.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpTool_structures.Size = New System.Drawing.Size(999, 637)
        Me.tabpTool_structures.TabIndex = 103
        Me.tabpTool_structures.Text = "tabpTool_structures"
        Me.tabpTool_structures.UseVisualStyleBackColor = True
        '
        'tabpRecipes
        '
        Me.tabpRecipes.Location = New System.Drawing.Point(4, 22)
        Me.tabpRecipes.Name = "tabpRecipes"
        Me.tabpRecipes.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpRecipes.Size = New System.Drawing.Size(999, 637)
        Me.tabpRecipes.TabIndex = 104
        Me.tabpRecipes.Text = "tabpRecipes"
        Me.tabpRecipes.UseVisualStyleBackColor = True
        '
        'tabpAlarm_user_settings
        '
        Me.tabpAlarm_user_settings.Location = New System.Drawing.Point(4, 22)
        Me.tabpAlarm_user_settings.Name = "tabpAlarm_user_settings"
        Me.tabpAlarm_user_settings.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpAlarm_user_settings.Size = New System.Drawing.Size(999, 637)
        Me.tabpAlarm_user_settings.TabIndex = 105
        Me.tabpAlarm_user_settings.Text = "Alarm user setting"
        Me.tabpAlarm_user_settings.UseVisualStyleBackColor = True
        '
        'tabpTool_insert_possible
        '
        Me.tabpTool_insert_possible.Location = New System.Drawing.Point(4, 22)
        Me.tabpTool_insert_possible.Name = "tabpTool_insert_possible"
        Me.tabpTool_insert_possible.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpTool_insert_possible.Size = New System.Drawing.Size(999, 637)
        Me.tabpTool_insert_possible.TabIndex = 106
        Me.tabpTool_insert_possible.Text = "tabpTool_insert_possible"
        Me.tabpTool_insert_possible.UseVisualStyleBackColor = True
        '
        'tabpInternal_activity_files
        '
        Me.tabpInternal_activity_files.Location = New System.Drawing.Point(4, 22)
        Me.tabpInternal_activity_files.Name = "tabpInternal_activity_files"
        Me.tabpInternal_activity_files.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpInternal_activity_files.Size = New System.Drawing.Size(999, 637)
        Me.tabpInternal_activity_files.TabIndex = 106
        Me.tabpInternal_activity_files.Text = "tabpInternal_activity_files"
        Me.tabpInternal_activity_files.UseVisualStyleBackColor = True
        '
        'tabpAuto_stopreasons
        '
        Me.tabpAuto_stopreasons.Location = New System.Drawing.Point(4, 22)
        Me.tabpAuto_stopreasons.Name = "tabpAuto_stopreasons"
        Me.tabpAuto_stopreasons.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpAuto_stopreasons.Size = New System.Drawing.Size(999, 637)
        Me.tabpAuto_stopreasons.TabIndex = 107
        Me.tabpAuto_stopreasons.Text = "tabpAuto_stopreasons"
        Me.tabpAuto_stopreasons.UseVisualStyleBackColor = True
        '
        'tabpErp_reporting
        '
        Me.tabpErp_reporting.Location = New System.Drawing.Point(4, 22)
        Me.tabpErp_reporting.Name = "tabpErp_reporting"
        Me.tabpErp_reporting.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpErp_reporting.Size = New System.Drawing.Size(999, 637)
        Me.tabpErp_reporting.TabIndex = 108
        Me.tabpErp_reporting.Text = "tabpErp_reporting"
        Me.tabpErp_reporting.UseVisualStyleBackColor = True
        '
        'tabpSF_at_machine
        '
        Me.tabpSF_at_machine.Location = New System.Drawing.Point(4, 22)
        Me.tabpSF_at_machine.Name = "tabpSF_at_machine"
        Me.tabpSF_at_machine.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpSF_at_machine.Size = New System.Drawing.Size(999, 637)
        Me.tabpSF_at_machine.TabIndex = 109
        Me.tabpSF_at_machine.Text = "tabpSF_at_machine"
        Me.tabpSF_at_machine.UseVisualStyleBackColor = True
        '
        'tabpMachine_having_SF
        '
        Me.tabpMachine_having_SF.Location = New System.Drawing.Point(4, 22)
        Me.tabpMachine_having_SF.Name = "tabpMachine_having_SF"
        Me.tabpMachine_having_SF.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpMachine_having_SF.Size = New System.Drawing.Size(999, 637)
        Me.tabpMachine_having_SF.TabIndex = 110
        Me.tabpMachine_having_SF.Text = "tabpMachine_having_SF"
        Me.tabpMachine_having_SF.UseVisualStyleBackColor = True
        '
        'tabpPerf_dev_groups
        '
        Me.tabpPerf_dev_groups.Location = New System.Drawing.Point(4, 22)
        Me.tabpPerf_dev_groups.Name = "tabpPerf_dev_groups"
        Me.tabpPerf_dev_groups.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpPerf_dev_groups.Size = New System.Drawing.Size(999, 637)
        Me.tabpPerf_dev_groups.TabIndex = 111
        Me.tabpPerf_dev_groups.Text = "tabpPerf_dev_groups"
        Me.tabpPerf_dev_groups.UseVisualStyleBackColor = True
        '
        'tabpPerf_dev_codes
        '
        Me.tabpPerf_dev_codes.Location = New System.Drawing.Point(4, 22)
        Me.tabpPerf_dev_codes.Name = "tabpPerf_dev_codes"
        Me.tabpPerf_dev_codes.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpPerf_dev_codes.Size = New System.Drawing.Size(999, 637)
        Me.tabpPerf_dev_codes.TabIndex = 112
        Me.tabpPerf_dev_codes.Text = "tabpPerf_dev_codes"
        Me.tabpPerf_dev_codes.UseVisualStyleBackColor = True
        '
        'tabpMachine_having_perf_dev
        '
        Me.tabpMachine_having_perf_dev.Location = New System.Drawing.Point(4, 22)
        Me.tabpMachine_having_perf_dev.Name = "tabpMachine_having_perf_dev"
        Me.tabpMachine_having_perf_dev.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpMachine_having_perf_dev.Size = New System.Drawing.Size(999, 637)
        Me.tabpMachine_having_perf_dev.TabIndex = 113
        Me.tabpMachine_having_perf_dev.Text = "tabpMachine_having_perf_dev"
        Me.tabpMachine_having_perf_dev.UseVisualStyleBackColor = True
        '
        'tabpPerf_dev_at_machine
        '
        Me.tabpPerf_dev_at_machine.Location = New System.Drawing.Point(4, 22)
        Me.tabpPerf_dev_at_machine.Name = "tabpPerf_dev_at_machine"
        Me.tabpPerf_dev_at_machine.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpPerf_dev_at_machine.Size = New System.Drawing.Size(999, 637)
        Me.tabpPerf_dev_at_machine.TabIndex = 114
        Me.tabpPerf_dev_at_machine.Text = "tabpPerf_dev_at_machine"
        Me.tabpPerf_dev_at_machine.UseVisualStyleBackColor = True
        '
        'tabpDocument_links
        '
        Me.tabpDocument_links.Location = New System.Drawing.Point(4, 22)
        Me.tabpDocument_links.Name = "tabpDocument_links"
        Me.tabpDocument_links.Size = New System.Drawing.Size(999, 637)
        Me.tabpDocument_links.TabIndex = 115
        Me.tabpDocument_links.Text = "tabpDocument_links"
        Me.tabpDocument_links.UseVisualStyleBackColor = True
        '
        'tabpList_admin
        '
        Me.tabpList_admin.Location = New System.Drawing.Point(4, 22)
        Me.tabpList_admin.Name = "tabpList_admin"
        Me.tabpList_admin.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpList_admin.Size = New System.Drawing.Size(999, 637)
        Me.tabpList_admin.TabIndex = 116
        Me.tabpList_admin.Text = "tabpList_admin"
        Me.tabpList_admin.UseVisualStyleBackColor = True
        '
        'tabpMachine_lines
        '
        Me.tabpMachine_lines.Location = New System.Drawing.Point(4, 22)
        Me.tabpMachine_lines.Name = "tabpMachine_lines"
        Me.tabpMachine_lines.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpMachine_lines.Size = New System.Drawing.Size(999, 637)
        Me.tabpMachine_lines.TabIndex = 117
        Me.tabpMachine_lines.Text = "Machine lines"
        Me.tabpMachine_lines.UseVisualStyleBackColor = True
        '
        'tabpStop_statistic_group
        '
        Me.tabpStop_statistic_group.Location = New System.Drawing.Point(4, 22)
        Me.tabpStop_statistic_group.Name = "tabpStop_statistic_group"
        Me.tabpStop_statistic_group.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpStop_statistic_group.Size = New System.Drawing.Size(999, 637)
        Me.tabpStop_statistic_group.TabIndex = 118
        Me.tabpStop_statistic_group.Text = "Stop statitics group"
        Me.tabpStop_statistic_group.UseVisualStyleBackColor = True
        '
        'tabpModule_settings
        '
        Me.tabpModule_settings.Location = New System.Drawing.Point(4, 22)
        Me.tabpModule_settings.Name = "tabpModule_settings"
        Me.tabpModule_settings.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpModule_settings.Size = New System.Drawing.Size(999, 637)
        Me.tabpModule_settings.TabIndex = 119
        Me.tabpModule_settings.Text = "Module_settings"
        Me.tabpModule_settings.UseVisualStyleBackColor = True
        '
        'tabpGeneral_company_settings
        '
        Me.tabpGeneral_company_settings.Location = New System.Drawing.Point(4, 22)
        Me.tabpGeneral_company_settings.Name = "tabpGeneral_company_settings"
        Me.tabpGeneral_company_settings.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpGeneral_company_settings.Size = New System.Drawing.Size(999, 637)
        Me.tabpGeneral_company_settings.TabIndex = 120
        Me.tabpGeneral_company_settings.Text = "General company settings"
        Me.tabpGeneral_company_settings.UseVisualStyleBackColor = True
        '
        'tabpMessage_groups
        '
        Me.tabpMessage_groups.Location = New System.Drawing.Point(4, 22)
        Me.tabpMessage_groups.Name = "tabpMessage_groups"
        Me.tabpMessage_groups.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpMessage_groups.Size = New System.Drawing.Size(999, 637)
        Me.tabpMessage_groups.TabIndex = 121
        Me.tabpMessage_groups.Text = "Message groups"
        Me.tabpMessage_groups.UseVisualStyleBackColor = True
        '
        'tabpMachine_specific_scrap_reasons
        '
        Me.tabpMachine_specific_scrap_reasons.Location = New System.Drawing.Point(4, 22)
        Me.tabpMachine_specific_scrap_reasons.Name = "tabpMachine_specific_scrap_reasons"
        Me.tabpMachine_specific_scrap_reasons.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpMachine_specific_scrap_reasons.Size = New System.Drawing.Size(999, 637)
        Me.tabpMachine_specific_scrap_reasons.TabIndex = 122
        Me.tabpMachine_specific_scrap_reasons.Text = "Machine specific scrap reasons"
        Me.tabpMachine_specific_scrap_reasons.UseVisualStyleBackColor = True
        '
        'tabpMachines_having_scrap_reasons
        '
        Me.tabpMachines_having_scrap_reasons.Location = New System.Drawing.Point(4, 22)
        Me.tabpMachines_having_scrap_reasons.Name = "tabpMachines_having_scrap_reasons"
        Me.tabpMachines_having_scrap_reasons.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpMachines_having_scrap_reasons.Size = New System.Drawing.Size(999, 637)
        Me.tabpMachines_having_scrap_reasons.TabIndex = 123
        Me.tabpMachines_having_scrap_reasons.Text = "Machines having scrap reasons"
        Me.tabpMachines_having_scrap_reasons.UseVisualStyleBackColor = True
        '
        'tabpReport_settings
        '
        Me.tabpReport_settings.Location = New System.Drawing.Point(4, 22)
        Me.tabpReport_settings.Name = "tabpReport_settings"
        Me.tabpReport_settings.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpReport_settings.Size = New System.Drawing.Size(999, 637)
        Me.tabpReport_settings.TabIndex = 124
        Me.tabpReport_settings.Text = "Report settings"
        Me.tabpReport_settings.UseVisualStyleBackColor = True
        '
        'tabpCopy_settings_machine
        '
        Me.tabpCopy_settings_machine.Location = New System.Drawing.Point(4, 22)
        Me.tabpCopy_settings_machine.Name = "tabpCopy_settings_machine"
        Me.tabpCopy_settings_machine.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpCopy_settings_machine.Size = New System.Drawing.Size(999, 637)
        Me.tabpCopy_settings_machine.TabIndex = 125
        Me.tabpCopy_settings_machine.Text = "Copy settings machine"
        Me.tabpCopy_settings_machine.UseVisualStyleBackColor = True
        '
        'tabpMachine_specific_stop_reasons
        '
        Me.tabpMachine_specific_stop_reasons.Location = New System.Drawing.Point(4, 22)
        Me.tabpMachine_specific_stop_reasons.Name = "tabpMachine_specific_stop_reasons"
        Me.tabpMachine_specific_stop_reasons.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpMachine_specific_stop_reasons.Size = New System.Drawing.Size(999, 637)
        Me.tabpMachine_specific_stop_reasons.TabIndex = 126
        Me.tabpMachine_specific_stop_reasons.Text = "Machine specific stop reasons"
        Me.tabpMachine_specific_stop_reasons.UseVisualStyleBackColor = True
        '
        'tabpMachines_having_stop_reasons
        '
        Me.tabpMachines_having_stop_reasons.Location = New System.Drawing.Point(4, 22)
        Me.tabpMachines_having_stop_reasons.Name = "tabpMachines_having_stop_reasons"
        Me.tabpMachines_having_stop_reasons.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpMachines_having_stop_reasons.Size = New System.Drawing.Size(999, 637)
        Me.tabpMachines_having_stop_reasons.TabIndex = 127
        Me.tabpMachines_having_stop_reasons.Text = "Machines having stop reasons"
        Me.tabpMachines_having_stop_reasons.UseVisualStyleBackColor = True
        '
        'tabpCertificate
        '
        Me.tabpCertificate.Location = New System.Drawing.Point(4, 22)
        Me.tabpCertificate.Name = "tabpCertificate"
        Me.tabpCertificate.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpCertificate.Size = New System.Drawing.Size(999, 637)
        Me.tabpCertificate.TabIndex = 128
        Me.tabpCertificate.Text = "Certificate"
        Me.tabpCertificate.UseVisualStyleBackColor = True
        '
        'tabpShift_overhand_schedule
        '
        Me.tabpShift_overhand_schedule.Location = New System.Drawing.Point(4, 22)
        Me.tabpShift_overhand_schedule.Name = "tabpShift_overhand_schedule"
        Me.tabpShift_overhand_schedule.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpShift_overhand_schedule.Size = New System.Drawing.Size(999, 637)
        Me.tabpShift_overhand_schedule.TabIndex = 128
        Me.tabpShift_overhand_schedule.Text = "tabpShift_overhand_schedule"
        Me.tabpShift_overhand_schedule.UseVisualStyleBackColor = True
        '
        'tabpShift_overhand_report_schedules
        '
        Me.tabpShift_overhand_report_schedules.Location = New System.Drawing.Point(4, 22)
        Me.tabpShift_overhand_report_schedules.Name = "tabpShift_overhand_report_schedules"
        Me.tabpShift_overhand_report_schedules.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpShift_overhand_report_schedules.Size = New System.Drawing.Size(999, 637)
        Me.tabpShift_overhand_report_schedules.TabIndex = 129
        Me.tabpShift_overhand_report_schedules.Text = "tabpShift_overhand_report_schedules"
        Me.tabpShift_overhand_report_schedules.UseVisualStyleBackColor = True
        '
        'tabpShift_overhand_create_report
        '
        Me.tabpShift_overhand_create_report.Location = New System.Drawing.Point(4, 22)
        Me.tabpShift_overhand_create_report.Name = "tabpShift_overhand_create_report"
        Me.tabpShift_overhand_create_report.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpShift_overhand_create_report.Size = New System.Drawing.Size(999, 637)
        Me.tabpShift_overhand_create_report.TabIndex = 130
        Me.tabpShift_overhand_create_report.Text = "tabpShift_overhand_create_report"
        Me.tabpShift_overhand_create_report.UseVisualStyleBackColor = True
        '
        'tabpBELVOZA_date_codes
        '
        Me.tabpBELVOZA_date_codes.Location = New System.Drawing.Point(4, 22)
        Me.tabpBELVOZA_date_codes.Name = "tabpBELVOZA_date_codes"
        Me.tabpBELVOZA_date_codes.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpBELVOZA_date_codes.Size = New System.Drawing.Size(999, 637)
        Me.tabpBELVOZA_date_codes.TabIndex = 131
        Me.tabpBELVOZA_date_codes.Text = "BELVOZA - Date codes"
        Me.tabpBELVOZA_date_codes.UseVisualStyleBackColor = True
        '
        'tabpPerformance_monitor
        '
        Me.tabpPerformance_monitor.Controls.Add(Me.xtabcPerformance_monitor)
        Me.tabpPerformance_monitor.Location = New System.Drawing.Point(4, 22)
        Me.tabpPerformance_monitor.Name = "tabpPerformance_monitor"
        Me.tabpPerformance_monitor.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpPerformance_monitor.Size = New System.Drawing.Size(999, 637)
        Me.tabpPerformance_monitor.TabIndex = 132
        Me.tabpPerformance_monitor.Text = "Perfromance monitor"
        Me.tabpPerformance_monitor.UseVisualStyleBackColor = True
        '
        'xtabcPerformance_monitor
        '
        Me.xtabcPerformance_monitor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xtabcPerformance_monitor.Location = New System.Drawing.Point(3, 3)
        Me.xtabcPerformance_monitor.Name = "xtabcPerformance_monitor"
        Me.xtabcPerformance_monitor.SelectedTabPage = Me.xtabpPerformance_webservice
        Me.xtabcPerformance_monitor.Size = New System.Drawing.Size(993, 631)
        Me.xtabcPerformance_monitor.TabIndex = 0
        Me.xtabcPerformance_monitor.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtabpPerformance_webservice, Me.xtabpPerformance_database, Me.xtabpPerformance_database_index, Me.xtabpPerformance_database_table_sizes, Me.xtabpPerformance_database_transaction_density})
        '
        'xtabpPerformance_webservice
        '
        Me.xtabpPerformance_webservice.Name = "xtabpPerformance_webservice"
        Me.xtabpPerformance_webservice.Size = New System.Drawing.Size(991, 606)
        Me.xtabpPerformance_webservice.Text = "Webservice"
        '
        'xtabpPerformance_database
        '
        Me.xtabpPerformance_database.Name = "xtabpPerformance_database"
        Me.xtabpPerformance_database.Size = New System.Drawing.Size(991, 606)
        Me.xtabpPerformance_database.Text = "Database"
        '
        'xtabpPerformance_database_index
        '
        Me.xtabpPerformance_database_index.Name = "xtabpPerformance_database_index"
        Me.xtabpPerformance_database_index.Size = New System.Drawing.Size(991, 606)
        Me.xtabpPerformance_database_index.Text = "Indexes"
        '
        'xtabpPerformance_database_table_sizes
        '
        Me.xtabpPerformance_database_table_sizes.Name = "xtabpPerformance_database_table_sizes"
        Me.xtabpPerformance_database_table_sizes.Size = New System.Drawing.Size(991, 606)
        Me.xtabpPerformance_database_table_sizes.Text = "Table sizes"
        '
        'xtabpPerformance_database_transaction_density
        '
        Me.xtabpPerformance_database_transaction_density.Name = "xtabpPerformance_database_transaction_density"
        Me.xtabpPerformance_database_transaction_density.Size = New System.Drawing.Size(991, 606)
        Me.xtabpPerformance_database_transaction_density.Text = "Transaction density"
        '
        'tabpUnits
        '
        Me.tabpUnits.Location = New System.Drawing.Point(4, 22)
        Me.tabpUnits.Name = "tabpUnits"
        Me.tabpUnits.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpUnits.Size = New System.Drawing.Size(999, 637)
        Me.tabpUnits.TabIndex = 133
        Me.tabpUnits.Text = "Units"
        Me.tabpUnits.UseVisualStyleBackColor = True
        '
        'tabpWorkResource
        '
        Me.tabpWorkResource.Location = New System.Drawing.Point(4, 22)
        Me.tabpWorkResource.Name = "tabpWorkResource"
        Me.tabpWorkResource.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpWorkResource.Size = New System.Drawing.Size(999, 637)
        Me.tabpWorkResource.TabIndex = 134
        Me.tabpWorkResource.Text = "WorkResource"
        Me.tabpWorkResource.UseVisualStyleBackColor = True
        '
        'tabpServer_document_folder
        '
        Me.tabpServer_document_folder.Location = New System.Drawing.Point(4, 22)
        Me.tabpServer_document_folder.Name = "tabpServer_document_folder"
        Me.tabpServer_document_folder.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpServer_document_folder.Size = New System.Drawing.Size(999, 637)
        Me.tabpServer_document_folder.TabIndex = 135
        Me.tabpServer_document_folder.Text = "Server document folder"
        Me.tabpServer_document_folder.UseVisualStyleBackColor = True
        '
        'tabpAdmin_target_schedules
        '
        Me.tabpAdmin_target_schedules.Location = New System.Drawing.Point(4, 22)
        Me.tabpAdmin_target_schedules.Name = "tabpAdmin_target_schedules"
        Me.tabpAdmin_target_schedules.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpAdmin_target_schedules.Size = New System.Drawing.Size(999, 637)
        Me.tabpAdmin_target_schedules.TabIndex = 136
        Me.tabpAdmin_target_schedules.Text = "Admin_target_schedules"
        Me.tabpAdmin_target_schedules.UseVisualStyleBackColor = True
        '
        'tabpAdmin_userspecific_stopreasons
        '
        Me.tabpAdmin_userspecific_stopreasons.Location = New System.Drawing.Point(4, 22)
        Me.tabpAdmin_userspecific_stopreasons.Name = "tabpAdmin_userspecific_stopreasons"
        Me.tabpAdmin_userspecific_stopreasons.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpAdmin_userspecific_stopreasons.Size = New System.Drawing.Size(999, 637)
        Me.tabpAdmin_userspecific_stopreasons.TabIndex = 137
        Me.tabpAdmin_userspecific_stopreasons.Text = "Userspecific stopreasons"
        Me.tabpAdmin_userspecific_stopreasons.UseVisualStyleBackColor = True
        '
        'tabpMeasurement_methods
        '
        Me.tabpMeasurement_methods.Location = New System.Drawing.Point(4, 22)
        Me.tabpMeasurement_methods.Name = "tabpMeasurement_methods"
        Me.tabpMeasurement_methods.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpMeasurement_methods.Size = New System.Drawing.Size(999, 637)
        Me.tabpMeasurement_methods.TabIndex = 138
        Me.tabpMeasurement_methods.Text = "measurement methods"
        Me.tabpMeasurement_methods.UseVisualStyleBackColor = True
        '
        'lblMessage
        '
        Me.lblMessage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.Location = New System.Drawing.Point(346, 700)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(296, 20)
        Me.lblMessage.TabIndex = 30
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVersion
        '
        Me.lblVersion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.Location = New System.Drawing.Point(910, 700)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(94, 27)
        Me.lblVersion.TabIndex = 31
        Me.lblVersion.Text = "Version" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2.3"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ofdAdminKPI_instructions_path
        '
        Me.ofdAdminKPI_instructions_path.FileName = "OpenFileDialog1"
        '
        'ofdeTouch_lable_types_path
        '
        Me.ofdeTouch_lable_types_path.FileName = "OpenFileDialog1"
        '
        'ofdAdmin_attention_slides_backdrop_path
        '
        Me.ofdAdmin_attention_slides_backdrop_path.FileName = "OpenFileDialog1"
        '
        'tmrTimed_statusmessage
        '
        Me.tmrTimed_statusmessage.Enabled = True
        Me.tmrTimed_statusmessage.Interval = 1000
        '
        'frmAdmin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 729)
        Me.Controls.Add(Me.tabAdmin)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.msClient)
        Me.IconOptions.Image = Global.dratenex.My.Resources.Resources.fensavo_icon
        Me.MinimumSize = New System.Drawing.Size(1010, 761)
        Me.Name = "frmAdmin"
        Me.Text = "Administration"
        Me.msClient.ResumeLayout(False)
        Me.msClient.PerformLayout()
        Me.tabAdmin.ResumeLayout(False)
        Me.tabpeTouch_parameters.ResumeLayout(False)
        Me.gpbeTouch_parameters.ResumeLayout(False)
        CType(Me.gcEtouch_parameters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvEtouch_parameters, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabeTouch_parameters.ResumeLayout(False)
        Me.tabpeTouch_parameters1.ResumeLayout(False)
        Me.tabpeTouch_parameters1.PerformLayout()
        Me.tabpeTouch_parameters2.ResumeLayout(False)
        Me.tabpeTouch_parameters2.PerformLayout()
        CType(Me.cbxeTouch_parameters_document_printer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxPalletflag_printer_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbeTouch_parameters_head.ResumeLayout(False)
        CType(Me.piceTouch_parameters, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpeTouch_scrapreason_category.ResumeLayout(False)
        Me.gpbScrap_reason_category.ResumeLayout(False)
        Me.gpbScrap_reason_category.PerformLayout()
        CType(Me.dgvScrap_reason_category, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbScrap_reason_category_head.ResumeLayout(False)
        CType(Me.picScrap_reason_category, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpeTouch_scrap_reasons.ResumeLayout(False)
        Me.gpbeTouch_scrap_reasons.ResumeLayout(False)
        Me.TableLayoutPanel35.ResumeLayout(False)
        Me.TableLayoutPanel35.PerformLayout()
        CType(Me.gceTouch_scrap_reasons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gveTouch_scrap_reasons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbeTouch_scrap_reasons_head.ResumeLayout(False)
        CType(Me.piceTouch_scrap_reasons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpeTouch_printers.ResumeLayout(False)
        Me.gpbeTouch_printers.ResumeLayout(False)
        Me.gpbeTouch_printers.PerformLayout()
        CType(Me.dgveTouch_printers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbeTouch_printers_head.ResumeLayout(False)
        CType(Me.piceTouch_printers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpeTouch_label_types.ResumeLayout(False)
        Me.gpbeTouch_label_types.ResumeLayout(False)
        Me.gpbeTouch_label_types.PerformLayout()
        CType(Me.dgveTouch_label_types, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbeTouch_label_types_head.ResumeLayout(False)
        CType(Me.piceTouch_label_types, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpeTouch_menu.ResumeLayout(False)
        Me.tabpeTouch_menu.PerformLayout()
        Me.gpbeTouch_menu.ResumeLayout(False)
        Me.gpbeTouch_menu.PerformLayout()
        Me.TableLayoutPanel31.ResumeLayout(False)
        Me.TableLayoutPanel31.PerformLayout()
        CType(Me.dgveTouch_menu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbeTouch_menu_head.ResumeLayout(False)
        CType(Me.piceTouch_menu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpShift.ResumeLayout(False)
        Me.gpbShifts.ResumeLayout(False)
        Me.gpbShifts.PerformLayout()
        CType(Me.dgvShifts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShifts_head.ResumeLayout(False)
        CType(Me.picShifts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpDaytype.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.gpbDaytype.ResumeLayout(False)
        Me.gpbDaytype.PerformLayout()
        CType(Me.gcDaytypes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDaytypes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbDaytype_schedule.ResumeLayout(False)
        CType(Me.gcDaytype_schedules, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDaytype_schedules, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbDaytype_head.ResumeLayout(False)
        CType(Me.picDaytype, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpCalendar_template.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.gpbCalendar_name_template.ResumeLayout(False)
        Me.gpbCalendar_name_template.PerformLayout()
        CType(Me.dgvCalendar_template_name, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbCalendar_template_schedule.ResumeLayout(False)
        Me.gpbCalendar_template_schedule.PerformLayout()
        CType(Me.dgvCalendar_template_schedule, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbCalendar_template.ResumeLayout(False)
        CType(Me.picCalendar_template, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpCalendar.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.gpbCalendar_create.ResumeLayout(False)
        CType(Me.dgvCalendar_create_list, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbCalendar_name.ResumeLayout(False)
        Me.gpbCalendar_name.PerformLayout()
        CType(Me.dgvCalendar_name, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbCreate_calendar_head.ResumeLayout(False)
        CType(Me.picCreate_calendar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpShow_calendar.ResumeLayout(False)
        Me.gpbShow_calendar.ResumeLayout(False)
        CType(Me.dgvShow_calendar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShow_calendar_head.ResumeLayout(False)
        CType(Me.picShow_calendar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpCalendar_delete.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.gpbCalendar_delete_all.ResumeLayout(False)
        CType(Me.dgvCalendar_delete, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbCalendar_delete_part.ResumeLayout(False)
        Me.gpbCalendar_delete.ResumeLayout(False)
        CType(Me.picCalendar_delete, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpUser.ResumeLayout(False)
        Me.gpbUser.ResumeLayout(False)
        Me.tcAdmin_users.ResumeLayout(False)
        Me.tpUser_settings_1.ResumeLayout(False)
        Me.tlpAdmin_user_settings_1.ResumeLayout(False)
        Me.tlpAdmin_user_settings_1.PerformLayout()
        Me.tpUser_settings_3.ResumeLayout(False)
        Me.tlpUser_settings_3.ResumeLayout(False)
        Me.tlpUser_settings_3.PerformLayout()
        CType(Me.txtValid_until.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValid_until.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpUser_settings_2.ResumeLayout(False)
        Me.tlpAdmin_user_settings_2.ResumeLayout(False)
        Me.tlpAdmin_user_settings_2.PerformLayout()
        CType(Me.ccbeVisibleMachines.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcUsers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvUsers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbUser_head.ResumeLayout(False)
        CType(Me.picUser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpMachines.ResumeLayout(False)
        Me.gpbMachines.ResumeLayout(False)
        CType(Me.gcMachines, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvMachines, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMachines_parameters.ResumeLayout(False)
        Me.tabpMachines_parameters1.ResumeLayout(False)
        Me.tabpMachines_parameters1.PerformLayout()
        Me.tabpMachines_parameters_templates.ResumeLayout(False)
        Me.tabpMachines_parameters_templates.PerformLayout()
        CType(Me.cbxMachines_parameters6_template_eTouch_parameters.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxMachines_parameters6_template_scrap_reasons.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxMachines_parameters6_template_stop_reasons.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxMachines_parameters6_template_special_functions.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpMachines_parameters2.ResumeLayout(False)
        Me.tabpMachines_parameters2.PerformLayout()
        Me.tabpMachines_parameters3.ResumeLayout(False)
        Me.tabpMachines_parameters3.PerformLayout()
        Me.tabpMachines_parameters4.ResumeLayout(False)
        Me.tabpMachines_parameters4.PerformLayout()
        CType(Me.seOee_yellow_limit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seOee_green_limit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seMachine_start_cycle_time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seMinimum_machne_tun_time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teMachine_break_time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpMachines_parameters5.ResumeLayout(False)
        Me.tabpMachines_parameters5.PerformLayout()
        CType(Me.seMachine_line_position.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.meMachine_machine_configuration_note.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpMachine_parameters_6.ResumeLayout(False)
        Me.tabpMachine_parameters_6.PerformLayout()
        CType(Me.slueScrap_weight_process_value.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slueTotal_weight_process_value.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slueUnit_weight_process_value.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seWeightTimeInterval.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpMachines_parameters_collector1.ResumeLayout(False)
        Me.tabpMachines_parameters_collector1.PerformLayout()
        Me.tabpMachines_parameters_collector2.ResumeLayout(False)
        Me.tabpMachines_parameters_collector2.PerformLayout()
        Me.gpbMachine_remap_machine_port.ResumeLayout(False)
        Me.gpbMachine_remap_machine_port.PerformLayout()
        Me.tabpMachines_parameters_collector3.ResumeLayout(False)
        Me.tblpMachine_settings_collector3.ResumeLayout(False)
        Me.tblpMachine_settings_collector3.PerformLayout()
        Me.gpbMachine.ResumeLayout(False)
        CType(Me.picMachines, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpDepartment.ResumeLayout(False)
        Me.gpbDepartment.ResumeLayout(False)
        Me.gpbDepartment.PerformLayout()
        CType(Me.dgvDepartment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbDepartment_head.ResumeLayout(False)
        CType(Me.picDepartment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpCategory.ResumeLayout(False)
        Me.gpbCategory_head.ResumeLayout(False)
        CType(Me.picCategory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbCategory.ResumeLayout(False)
        Me.gpbCategory.PerformLayout()
        CType(Me.dgvCategory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpZone.ResumeLayout(False)
        Me.gpbZone_head.ResumeLayout(False)
        CType(Me.picZone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbZone.ResumeLayout(False)
        Me.gpbZone.PerformLayout()
        CType(Me.dgvZone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpStopreason.ResumeLayout(False)
        Me.gpbStopreason.ResumeLayout(False)
        CType(Me.gcStop_reasons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvStop_reasons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tcStop_reason.ResumeLayout(False)
        Me.tbpStop_reason1.ResumeLayout(False)
        Me.tbpStop_reason1.PerformLayout()
        CType(Me.ccbeAdmin_stopreasons_machine_multi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpStop_reason2.ResumeLayout(False)
        Me.tblpStop_reasons2.ResumeLayout(False)
        Me.tblpStop_reasons2.PerformLayout()
        Me.tbpStop_reason3.ResumeLayout(False)
        Me.tlpStop_reason3.ResumeLayout(False)
        Me.tlpStop_reason3.PerformLayout()
        Me.gpbStopreason_head.ResumeLayout(False)
        CType(Me.pixStopreason, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpStopreason_group.ResumeLayout(False)
        Me.gpbStopreason_group.ResumeLayout(False)
        Me.gpbStopreason_group.PerformLayout()
        CType(Me.seStopReasonGroupUserLevel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbStopreason_group_color.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvStopreason_group, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbStopreason_group_head.ResumeLayout(False)
        CType(Me.picStopreason_group, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpStopreason_categories.ResumeLayout(False)
        Me.gpbStopreason_category.ResumeLayout(False)
        Me.gpbStopreason_category.PerformLayout()
        CType(Me.dgvStopreason_category, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbStopreason_category_head.ResumeLayout(False)
        CType(Me.picStop_reason_categories, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpSecurity_site.ResumeLayout(False)
        Me.gpbSecurity_per_site.ResumeLayout(False)
        Me.gpbSecurity_per_site.PerformLayout()
        CType(Me.dgvSecurity_per_site, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSecurity_per_site_head.ResumeLayout(False)
        CType(Me.picSecurity_per_data, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpSecurity_site_web.ResumeLayout(False)
        Me.gpbSecurity_site_web.ResumeLayout(False)
        Me.gpbSecurity_site_web.PerformLayout()
        CType(Me.dgvSecurity_site_web, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSecurity_site_web_head.ResumeLayout(False)
        CType(Me.picSecurity_site_web, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpAvalability_levels.ResumeLayout(False)
        Me.gpbAvailability_level.ResumeLayout(False)
        Me.gpbAvailability_level.PerformLayout()
        CType(Me.dgvAvailability_level, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbAvailability_level_head.ResumeLayout(False)
        CType(Me.picAvailability_level, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpAttention_text.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.gpbAttention_texts.ResumeLayout(False)
        Me.gpbAttention_texts.PerformLayout()
        CType(Me.dgvAttention_text, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbAttention_text_content.ResumeLayout(False)
        Me.gpbAttention_text_content.PerformLayout()
        CType(Me.dgvAttention_text_content, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbAttention_text.ResumeLayout(False)
        CType(Me.picAttention_text, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpAttention_symbols.ResumeLayout(False)
        Me.gpbAttention_symbols.ResumeLayout(False)
        Me.gpbAttention_symbols.PerformLayout()
        CType(Me.dgvAttention_symbols, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbAttention_symbols_head.ResumeLayout(False)
        CType(Me.picAttention_symbols, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpAttention_graphics_view.ResumeLayout(False)
        Me.gpbAttention_graphics_view_head.ResumeLayout(False)
        CType(Me.picAttention_graphics_view, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbAttention_graphics_view.ResumeLayout(False)
        Me.gpbAttention_graphics_view.PerformLayout()
        CType(Me.dgvAttention_graphics_view, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpAttention_slide.ResumeLayout(False)
        Me.gpbAttention_slide.ResumeLayout(False)
        Me.gpbAttention_slide.PerformLayout()
        CType(Me.dgvAttention_slides, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbAttention_slide_head.ResumeLayout(False)
        CType(Me.picAttention_slide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpAttention_slide_show.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.gpbAttention_slide_show.ResumeLayout(False)
        Me.gpbAttention_slide_show.PerformLayout()
        CType(Me.dgvAttention_slide_show, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbAttention_slide_show_order.ResumeLayout(False)
        Me.gpbAttention_slide_show_order.PerformLayout()
        CType(Me.dgvAttention_slide_show_order, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbAttention_slide_shows.ResumeLayout(False)
        CType(Me.picAttention_slide_show, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpLog_book_category.ResumeLayout(False)
        Me.gpbLog_book_category.ResumeLayout(False)
        Me.gpbLog_book_category.PerformLayout()
        CType(Me.dgvLog_book_category, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbLog_book_category_head.ResumeLayout(False)
        CType(Me.picLog_book_category, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpLog_book_location.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.gpbLog_book_location_location.ResumeLayout(False)
        Me.gpbLog_book_location_location.PerformLayout()
        CType(Me.dgvLog_book_location, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbLog_book_location_detail.ResumeLayout(False)
        Me.gpbLog_book_location_detail.PerformLayout()
        CType(Me.dgvLog_book_location_detail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbLog_book_location.ResumeLayout(False)
        CType(Me.picLog_book_locations, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpTarget_overview.ResumeLayout(False)
        Me.gpbTarget_overview.ResumeLayout(False)
        Me.gpbTarget_overview.PerformLayout()
        CType(Me.dgvTarget_overview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTarget_overview_head.ResumeLayout(False)
        CType(Me.picTarget_overview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpTarget_details.ResumeLayout(False)
        Me.gpbTarget_detail.ResumeLayout(False)
        Me.gpbTarget_detail.PerformLayout()
        CType(Me.dgvTarget_detail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTarget_detail_head.ResumeLayout(False)
        CType(Me.picTarget_detail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpMachine_priority.ResumeLayout(False)
        Me.gpbMachine_priority_head.ResumeLayout(False)
        CType(Me.picMachine_priority, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbMachine_priority.ResumeLayout(False)
        Me.gpbMachine_priority.PerformLayout()
        CType(Me.dgvMachine_priority, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpTool_type.ResumeLayout(False)
        Me.gpbTool_type.ResumeLayout(False)
        Me.gpbTool_type.PerformLayout()
        CType(Me.dgvTool_type, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTool_type_head.ResumeLayout(False)
        CType(Me.picTool_type, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpParts.ResumeLayout(False)
        Me.gpbParts.ResumeLayout(False)
        CType(Me.gcParts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvParts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpDefine_parts_header.ResumeLayout(False)
        Me.tabpDefine_parts_subpage_1.ResumeLayout(False)
        Me.tblParts_1.ResumeLayout(False)
        Me.tblParts_1.PerformLayout()
        CType(Me.seParts_full_scrap_qty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seParts_alternative_unit2_recalc_factor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seParts_alternative_unit_recalc_factor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbParts_tool_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seParts_man_factor_run.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seParts_man_factor_setup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPart_default_unit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPart_alternative_unit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbParts_alternative_unit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpDefine_parts_subpage_2.ResumeLayout(False)
        Me.tlpParts_Partinfo_2.ResumeLayout(False)
        Me.tlpParts_Partinfo_2.PerformLayout()
        Me.tabpDefine_parts_subpage_3.ResumeLayout(False)
        Me.TableLayoutPanel22.ResumeLayout(False)
        Me.TableLayoutPanel22.PerformLayout()
        Me.tabpDefine_parts_subpage_4.ResumeLayout(False)
        Me.TableLayoutPanel23.ResumeLayout(False)
        Me.TableLayoutPanel23.PerformLayout()
        Me.tabpDefine_parts_subpage_5.ResumeLayout(False)
        Me.TableLayoutPanel24.ResumeLayout(False)
        Me.TableLayoutPanel24.PerformLayout()
        Me.tabpDefine_parts_subpage_6.ResumeLayout(False)
        Me.TableLayoutPanel25.ResumeLayout(False)
        Me.TableLayoutPanel25.PerformLayout()
        Me.tabpDefine_parts_subpage_7.ResumeLayout(False)
        Me.TableLayoutPanel26.ResumeLayout(False)
        Me.TableLayoutPanel26.PerformLayout()
        Me.tabpDefine_parts_subpage_8.ResumeLayout(False)
        Me.TableLayoutPanel27.ResumeLayout(False)
        Me.TableLayoutPanel27.PerformLayout()
        Me.tabpDefine_parts_subpage_9.ResumeLayout(False)
        Me.TableLayoutPanel28.ResumeLayout(False)
        Me.TableLayoutPanel28.PerformLayout()
        Me.tabpDefine_parts_subpage_10.ResumeLayout(False)
        Me.TableLayoutPanel29.ResumeLayout(False)
        Me.TableLayoutPanel29.PerformLayout()
        Me.tabpDefine_parts_subpage_11.ResumeLayout(False)
        Me.TableLayoutPanel30.ResumeLayout(False)
        Me.TableLayoutPanel30.PerformLayout()
        Me.gpbParts_head.ResumeLayout(False)
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpPart_type.ResumeLayout(False)
        Me.tabpPart_type.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPart_type_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPart_type_note.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPart_type_description.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcPart_type, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPart_type, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpOrder_types.ResumeLayout(False)
        Me.gpbOrder_types.ResumeLayout(False)
        Me.gpbOrder_types.PerformLayout()
        CType(Me.dgvOrder_types, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbOrder_types_head.ResumeLayout(False)
        CType(Me.picOrder_types, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpColor.ResumeLayout(False)
        Me.gpbColor.ResumeLayout(False)
        Me.gpbColor.PerformLayout()
        CType(Me.dgvColor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbColor_head.ResumeLayout(False)
        CType(Me.picColor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpConsumption_tool_cabin.ResumeLayout(False)
        Me.gpbCabin.ResumeLayout(False)
        Me.gpbCabin.PerformLayout()
        CType(Me.dgvCabin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbCabin_head.ResumeLayout(False)
        CType(Me.picCabin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpConsumption_tool.ResumeLayout(False)
        Me.gpbConsumption_tool.ResumeLayout(False)
        Me.gpbConsumption_tool.PerformLayout()
        CType(Me.dgvConsumption_tool, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbConsumption_tool_head.ResumeLayout(False)
        CType(Me.picConsumption_tool, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpConsumption_tool_group.ResumeLayout(False)
        Me.gpbConsumption_tool_group.ResumeLayout(False)
        Me.gpbConsumption_tool_group.PerformLayout()
        CType(Me.dgvConsumption_tool_group, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbConsumption_tool_group_head.ResumeLayout(False)
        CType(Me.picConsumption_tool_group, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpConsumption_tool_combination.ResumeLayout(False)
        Me.gpbConsumption_tool_combination_machine_part.ResumeLayout(False)
        Me.gpbConsumption_tool_combination_machine_part.PerformLayout()
        Me.gpbConsumption_tool_combination_head2.ResumeLayout(False)
        Me.gpbConsumption_tool_combination_head2.PerformLayout()
        Me.gpbConsumption_tool_combination.ResumeLayout(False)
        Me.gpbConsumption_tool_combination.PerformLayout()
        CType(Me.dgvConsumption_tool_combination, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbConsumption_tool_combination_head.ResumeLayout(False)
        CType(Me.picConsumption_tool_combination, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpMachine_position.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.gpbMachine_position_machine.ResumeLayout(False)
        Me.gpbMachine_position.ResumeLayout(False)
        Me.gpbMachine_position.PerformLayout()
        CType(Me.dgvMachine_position, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbMachine_position_head.ResumeLayout(False)
        CType(Me.picMachine_position, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpDocumentviewer.ResumeLayout(False)
        Me.gpbDocumentviewer.ResumeLayout(False)
        Me.gpbDocumentviewer.PerformLayout()
        Me.gpbDocumentviewer_head.ResumeLayout(False)
        CType(Me.picDocumentviewer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpDocument_groups.ResumeLayout(False)
        Me.gpbDocument_groups.ResumeLayout(False)
        Me.gpbDocument_groups.PerformLayout()
        CType(Me.dgvDocument_groups, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbDocument_groups_head.ResumeLayout(False)
        CType(Me.picDocument_group, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpInternal_activity_types.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgvInternal_activity_types, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInternal_activity_types_head.ResumeLayout(False)
        CType(Me.picInternal_activity_types_gpbInternal_activity_types, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpInternal_activity_action.ResumeLayout(False)
        Me.gpbInternal_activity_actions.ResumeLayout(False)
        Me.gpbInternal_activity_actions.PerformLayout()
        Me.gpbInternal_activity_actions_message_to.ResumeLayout(False)
        Me.gpbInternal_activity_actions_message_to.PerformLayout()
        Me.gpbInternal_activity_actions_selection.ResumeLayout(False)
        Me.gpbInternal_activity_actions_create_for.ResumeLayout(False)
        CType(Me.dgvInternal_activity_actions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInternal_activity_actions_head.ResumeLayout(False)
        CType(Me.picInternal_activity_actions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpInternal_activity_groups.ResumeLayout(False)
        Me.gpbInternal_activity_groups.ResumeLayout(False)
        Me.gpbInternal_activity_groups.PerformLayout()
        CType(Me.dgvInternal_activity_group, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInternal_activity_groups_head.ResumeLayout(False)
        CType(Me.picInternal_activity_groups, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpInternal_activity_schema.ResumeLayout(False)
        Me.gpbInternal_activity_schema_head.ResumeLayout(False)
        CType(Me.picInternal_activity_schema, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInternal_activity_schema.ResumeLayout(False)
        Me.gpbInternal_activity_schema.PerformLayout()
        CType(Me.dgvInternal_activity_schema, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpInternal_activity_schema_lines.ResumeLayout(False)
        Me.gpbInternal_activity_schema_lines.ResumeLayout(False)
        Me.gpbInternal_activity_schema_lines.PerformLayout()
        CType(Me.dgvInternal_activity_schema_lines, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInternal_activity_schema_lines_head.ResumeLayout(False)
        CType(Me.picInternal_activity_schema_lines, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpExtended_checklist_lines.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpKPI.ResumeLayout(False)
        Me.gpbKPI_KPI.ResumeLayout(False)
        Me.gpbKPI_KPI.PerformLayout()
        CType(Me.dgvKPI_KPI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKPI_KPI_head.ResumeLayout(False)
        CType(Me.picKPI_KPI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpKPI_groups.ResumeLayout(False)
        Me.gpbKPI_groups.ResumeLayout(False)
        Me.gpbKPI_groups.PerformLayout()
        CType(Me.dgvKPI_groups, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKPI_groups_head.ResumeLayout(False)
        CType(Me.picKPI_groups, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpKPI_A_level.ResumeLayout(False)
        Me.gpbKPI_A_level.ResumeLayout(False)
        Me.gpbKPI_A_level.PerformLayout()
        CType(Me.dgvKPI_A_level, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKPI_A_level_head.ResumeLayout(False)
        CType(Me.picKPI_A_level, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpKPI_B_level.ResumeLayout(False)
        Me.gpbKPI_B_level.ResumeLayout(False)
        Me.gpbKPI_B_level.PerformLayout()
        CType(Me.dgvKPI_B_level, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKPI_B_level_head.ResumeLayout(False)
        CType(Me.picKPI_B_level, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpKPI_C_level.ResumeLayout(False)
        Me.gpbKPI_C_level.ResumeLayout(False)
        Me.gpbKPI_C_level.PerformLayout()
        CType(Me.dgvKPI_C_level, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKPI_C_level_head.ResumeLayout(False)
        CType(Me.picKPI_C_level, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpKPI_stakeholder_level.ResumeLayout(False)
        Me.gpbKPI_stakeholder_level.ResumeLayout(False)
        Me.gpbKPI_stakeholder_level.PerformLayout()
    End Sub

End Class
