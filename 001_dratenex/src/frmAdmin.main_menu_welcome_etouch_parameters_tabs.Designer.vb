Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.tsmiBasic_category.Text = "Category"
        '
        'tsmiBasic_zone
        '
        Me.tsmiBasic_zone.Name = "tsmiBasic_zone"
        Me.tsmiBasic_zone.Size = New System.Drawing.Size(253, 22)
        Me.tsmiBasic_zone.Text = "Zone"
        '
        'tsmiBasic_document_sep
        '
        Me.tsmiBasic_document_sep.Name = "tsmiBasic_document_sep"
        Me.tsmiBasic_document_sep.Size = New System.Drawing.Size(250, 6)
        '
        'tsmiDocuments
        '
        Me.tsmiDocuments.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiManually_linked_documents2, Me.tsmiBasic_document2, Me.tsmiBasic_document_groups2, Me.tsmiServer_document_folder})
        Me.tsmiDocuments.Name = "tsmiDocuments"
        Me.tsmiDocuments.Size = New System.Drawing.Size(253, 22)
        Me.tsmiDocuments.Text = "document"
        '
        'tsmiManually_linked_documents2
        '
        Me.tsmiManually_linked_documents2.Name = "tsmiManually_linked_documents2"
        Me.tsmiManually_linked_documents2.Size = New System.Drawing.Size(221, 22)
        Me.tsmiManually_linked_documents2.Text = "Manually linked documents"
        '
        'tsmiBasic_document2
        '
        Me.tsmiBasic_document2.Name = "tsmiBasic_document2"
        Me.tsmiBasic_document2.Size = New System.Drawing.Size(221, 22)
        Me.tsmiBasic_document2.Text = "documentviewer"
        '
        'tsmiBasic_document_groups2
        '
        Me.tsmiBasic_document_groups2.Name = "tsmiBasic_document_groups2"
        Me.tsmiBasic_document_groups2.Size = New System.Drawing.Size(221, 22)
        Me.tsmiBasic_document_groups2.Text = "document group"
        '
        'tsmiServer_document_folder
        '
        Me.tsmiServer_document_folder.Name = "tsmiServer_document_folder"
        Me.tsmiServer_document_folder.Size = New System.Drawing.Size(221, 22)
        Me.tsmiServer_document_folder.Text = "server document folders"
        '
        'tsmiBasic_mother_sep
        '
        Me.tsmiBasic_mother_sep.Name = "tsmiBasic_mother_sep"
        Me.tsmiBasic_mother_sep.Size = New System.Drawing.Size(250, 6)
        '
        'tsmiBasic_mother
        '
        Me.tsmiBasic_mother.Name = "tsmiBasic_mother"
        Me.tsmiBasic_mother.Size = New System.Drawing.Size(253, 22)
        Me.tsmiBasic_mother.Text = "Associated company"
        '
        'tsmiBasicDeviations_sep
        '
        Me.tsmiBasicDeviations_sep.Name = "tsmiBasicDeviations_sep"
        Me.tsmiBasicDeviations_sep.Size = New System.Drawing.Size(250, 6)
        '
        'tsmiBasic_deviations
        '
        Me.tsmiBasic_deviations.Name = "tsmiBasic_deviations"
        Me.tsmiBasic_deviations.Size = New System.Drawing.Size(253, 22)
        Me.tsmiBasic_deviations.Text = "Deviations"
        '
        'tsmiSetup_type_sep
        '
        Me.tsmiSetup_type_sep.Name = "tsmiSetup_type_sep"
        Me.tsmiSetup_type_sep.Size = New System.Drawing.Size(250, 6)
        '
        'tsmiBasic_setup_type
        '
        Me.tsmiBasic_setup_type.Name = "tsmiBasic_setup_type"
        Me.tsmiBasic_setup_type.Size = New System.Drawing.Size(253, 22)
        Me.tsmiBasic_setup_type.Text = "Setup type"
        '
        'tsmiBasic_company_translation
        '
        Me.tsmiBasic_company_translation.Name = "tsmiBasic_company_translation"
        Me.tsmiBasic_company_translation.Size = New System.Drawing.Size(253, 22)
        Me.tsmiBasic_company_translation.Text = "Companyspecific translation"
        '
        'tsmiTranslations
        '
        Me.tsmiTranslations.Name = "tsmiTranslations"
        Me.tsmiTranslations.Size = New System.Drawing.Size(253, 22)
        Me.tsmiTranslations.Text = "Translations"
        '
        'tsmiEmployee_management
        '
        Me.tsmiEmployee_management.Name = "tsmiEmployee_management"
        Me.tsmiEmployee_management.Size = New System.Drawing.Size(253, 22)
        Me.tsmiEmployee_management.Text = "Employee management"
        '
        'tsmiReport_management
        '
        Me.tsmiReport_management.Name = "tsmiReport_management"
        Me.tsmiReport_management.Size = New System.Drawing.Size(253, 22)
        Me.tsmiReport_management.Text = "Report mangement"
        '
        'tsmiBasic_SQL_query_admin
        '
        Me.tsmiBasic_SQL_query_admin.Name = "tsmiBasic_SQL_query_admin"
        Me.tsmiBasic_SQL_query_admin.Size = New System.Drawing.Size(253, 22)
        Me.tsmiBasic_SQL_query_admin.Text = "SQL Frågor"
        '
        'tsmiOdbc_data_sources
        '
        Me.tsmiOdbc_data_sources.Name = "tsmiOdbc_data_sources"
        Me.tsmiOdbc_data_sources.Size = New System.Drawing.Size(253, 22)
        Me.tsmiOdbc_data_sources.Text = "Data sources"
        '
        'tsmiAlarms_shown
        '
        Me.tsmiAlarms_shown.Name = "tsmiAlarms_shown"
        Me.tsmiAlarms_shown.Size = New System.Drawing.Size(253, 22)
        Me.tsmiAlarms_shown.Text = "Alarms shown"
        '
        'tsmiAlarm_codes
        '
        Me.tsmiAlarm_codes.Name = "tsmiAlarm_codes"
        Me.tsmiAlarm_codes.Size = New System.Drawing.Size(253, 22)
        Me.tsmiAlarm_codes.Text = "Larmkoder"
        '
        'tsmiFile_store
        '
        Me.tsmiFile_store.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiFile_store_categories, Me.tsmiFile_store_files})
        Me.tsmiFile_store.Name = "tsmiFile_store"
        Me.tsmiFile_store.Size = New System.Drawing.Size(253, 22)
        Me.tsmiFile_store.Text = "Filestorage"
        '
        'tsmiFile_store_categories
        '
        Me.tsmiFile_store_categories.Name = "tsmiFile_store_categories"
        Me.tsmiFile_store_categories.Size = New System.Drawing.Size(130, 22)
        Me.tsmiFile_store_categories.Text = "Categories"
        '
        'tsmiFile_store_files
        '
        Me.tsmiFile_store_files.Name = "tsmiFile_store_files"
        Me.tsmiFile_store_files.Size = New System.Drawing.Size(130, 22)
        Me.tsmiFile_store_files.Text = "Files"
        '
        'tsmiRecipes
        '
        Me.tsmiRecipes.Name = "tsmiRecipes"
        Me.tsmiRecipes.Size = New System.Drawing.Size(253, 22)
        Me.tsmiRecipes.Text = "recepies"
        '
        'tsmiPerformance_deviations
        '
        Me.tsmiPerformance_deviations.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiPerformance_deviation_groups, Me.tsmiPerformance_deviation_codes, Me.tsmiPerformance_deviation_code_by_machine, Me.tsmiPerformance_deviation_machine_by_code})
        Me.tsmiPerformance_deviations.Name = "tsmiPerformance_deviations"
        Me.tsmiPerformance_deviations.Size = New System.Drawing.Size(253, 22)
        Me.tsmiPerformance_deviations.Text = "Performance deviations"
        '
        'tsmiPerformance_deviation_groups
        '
        Me.tsmiPerformance_deviation_groups.Name = "tsmiPerformance_deviation_groups"
        Me.tsmiPerformance_deviation_groups.Size = New System.Drawing.Size(291, 22)
        Me.tsmiPerformance_deviation_groups.Text = "Performance deviationgroups"
        '
        'tsmiPerformance_deviation_codes
        '
        Me.tsmiPerformance_deviation_codes.Name = "tsmiPerformance_deviation_codes"
        Me.tsmiPerformance_deviation_codes.Size = New System.Drawing.Size(291, 22)
        Me.tsmiPerformance_deviation_codes.Text = "Performance deviationcodes"
        '
        'tsmiPerformance_deviation_code_by_machine
        '
        Me.tsmiPerformance_deviation_code_by_machine.Name = "tsmiPerformance_deviation_code_by_machine"
        Me.tsmiPerformance_deviation_code_by_machine.Size = New System.Drawing.Size(291, 22)
        Me.tsmiPerformance_deviation_code_by_machine.Text = "Performance deviation, code by machine"
        '
        'tsmiPerformance_deviation_machine_by_code
        '
        Me.tsmiPerformance_deviation_machine_by_code.Name = "tsmiPerformance_deviation_machine_by_code"
        Me.tsmiPerformance_deviation_machine_by_code.Size = New System.Drawing.Size(291, 22)
        Me.tsmiPerformance_deviation_machine_by_code.Text = "Performance deviation, machine by code"
        '
        'tsmiList_admin
        '
        Me.tsmiList_admin.Name = "tsmiList_admin"
        Me.tsmiList_admin.Size = New System.Drawing.Size(253, 22)
        Me.tsmiList_admin.Text = "List"
        '
        'tsmiMessage_groups
        '
        Me.tsmiMessage_groups.Name = "tsmiMessage_groups"
        Me.tsmiMessage_groups.Size = New System.Drawing.Size(253, 22)
        Me.tsmiMessage_groups.Text = "Meddelandegrupper"
        '
        'tsmiReport_settings
        '
        Me.tsmiReport_settings.Name = "tsmiReport_settings"
        Me.tsmiReport_settings.Size = New System.Drawing.Size(253, 22)
        Me.tsmiReport_settings.Text = "Report settings"
        '
        'tsmiCopy_settings_machine
        '
        Me.tsmiCopy_settings_machine.Name = "tsmiCopy_settings_machine"
        Me.tsmiCopy_settings_machine.Size = New System.Drawing.Size(253, 22)
        Me.tsmiCopy_settings_machine.Text = "Copy settings machine"
        Me.tsmiCopy_settings_machine.Visible = False
        '
        'tsmiUnits
        '
        Me.tsmiUnits.Name = "tsmiUnits"
        Me.tsmiUnits.Size = New System.Drawing.Size(253, 22)
        Me.tsmiUnits.Text = "Units"
        '
        'tsmiWorkResource
        '
        Me.tsmiWorkResource.Name = "tsmiWorkResource"
        Me.tsmiWorkResource.Size = New System.Drawing.Size(253, 22)
        Me.tsmiWorkResource.Text = "work resource"
        '
        'tsmiCalendar
        '
        Me.tsmiCalendar.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiCalendar_shift, Me.tsmiCalendat_daytype, Me.tsmiCalendar_calendar_template, Me.tsmiCalendar_calendar, Me.tsmiCalendar_delete, Me.tsmiRecreate_calendar})
        Me.tsmiCalendar.Name = "tsmiCalendar"
        Me.tsmiCalendar.Size = New System.Drawing.Size(66, 19)
        Me.tsmiCalendar.Text = "Calendar"
        '
        'tsmiCalendar_shift
        '
        Me.tsmiCalendar_shift.Name = "tsmiCalendar_shift"
        Me.tsmiCalendar_shift.Size = New System.Drawing.Size(172, 22)
        Me.tsmiCalendar_shift.Text = "Shift"
        '
        'tsmiCalendat_daytype
        '
        Me.tsmiCalendat_daytype.Name = "tsmiCalendat_daytype"
        Me.tsmiCalendat_daytype.Size = New System.Drawing.Size(172, 22)
        Me.tsmiCalendat_daytype.Text = "Daytype"
        '
        'tsmiCalendar_calendar_template
        '
        Me.tsmiCalendar_calendar_template.Name = "tsmiCalendar_calendar_template"
        Me.tsmiCalendar_calendar_template.Size = New System.Drawing.Size(172, 22)
        Me.tsmiCalendar_calendar_template.Text = "Calendar template"
        '
        'tsmiCalendar_calendar
        '
        Me.tsmiCalendar_calendar.Name = "tsmiCalendar_calendar"
        Me.tsmiCalendar_calendar.Size = New System.Drawing.Size(172, 22)
        Me.tsmiCalendar_calendar.Text = "Calendar"
        '
        'tsmiCalendar_delete
        '
        Me.tsmiCalendar_delete.Name = "tsmiCalendar_delete"
        Me.tsmiCalendar_delete.Size = New System.Drawing.Size(172, 22)
        Me.tsmiCalendar_delete.Text = "Delete Calendar"
        '
        'tsmiRecreate_calendar
        '
        Me.tsmiRecreate_calendar.Name = "tsmiRecreate_calendar"
        Me.tsmiRecreate_calendar.Size = New System.Drawing.Size(172, 22)
        Me.tsmiRecreate_calendar.Text = "Re-create calendar"
        '
        'tsmiEtouch
        '
        Me.tsmiEtouch.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmie_touch_parameters, Me.tsmie_touch_scrapreasons, Me.tsmie_touch_scrapreason_category, Me.tsmie_touch_printers, Me.tsmie_touch_menu, Me.tsmie_touch_label_types, Me.tsmie_touch_label_types_sep, Me.tsmi_touch_MachineBySF_New, Me.tsmi_touch_SF_by_machine, Me.tsmi_touch_MachineBySF_sep, Me.tsmieTouch_version_management, Me.tsmiLayout_codes})
        Me.tsmiEtouch.Name = "tsmiEtouch"
        Me.tsmiEtouch.Size = New System.Drawing.Size(57, 19)
        Me.tsmiEtouch.Text = "eTouch"
        '
        'tsmie_touch_parameters
        '
        Me.tsmie_touch_parameters.Name = "tsmie_touch_parameters"
        Me.tsmie_touch_parameters.Size = New System.Drawing.Size(184, 22)
        Me.tsmie_touch_parameters.Text = "Define parameters"
        '
        'tsmie_touch_scrapreasons
        '
        Me.tsmie_touch_scrapreasons.Name = "tsmie_touch_scrapreasons"
        Me.tsmie_touch_scrapreasons.Size = New System.Drawing.Size(184, 22)
        Me.tsmie_touch_scrapreasons.Text = "Scrapreasons"
        '
        'tsmie_touch_scrapreason_category
        '
        Me.tsmie_touch_scrapreason_category.Name = "tsmie_touch_scrapreason_category"
        Me.tsmie_touch_scrapreason_category.Size = New System.Drawing.Size(184, 22)
        Me.tsmie_touch_scrapreason_category.Text = "Scrapreasoncategory"
        '
        'tsmie_touch_printers
        '
        Me.tsmie_touch_printers.Name = "tsmie_touch_printers"
        Me.tsmie_touch_printers.Size = New System.Drawing.Size(184, 22)
        Me.tsmie_touch_printers.Text = "Define printers"
        '
        'tsmie_touch_menu
        '
        Me.tsmie_touch_menu.Name = "tsmie_touch_menu"
        Me.tsmie_touch_menu.Size = New System.Drawing.Size(184, 22)
        Me.tsmie_touch_menu.Text = "Define eTouch menu"
        '
        'tsmie_touch_label_types
        '
        Me.tsmie_touch_label_types.Name = "tsmie_touch_label_types"
        Me.tsmie_touch_label_types.Size = New System.Drawing.Size(184, 22)
        Me.tsmie_touch_label_types.Text = "Labeltypes"
        '
        'tsmie_touch_label_types_sep
        '
        Me.tsmie_touch_label_types_sep.Name = "tsmie_touch_label_types_sep"
        Me.tsmie_touch_label_types_sep.Size = New System.Drawing.Size(181, 6)
        Me.tsmie_touch_label_types_sep.Visible = False
        '
        'tsmi_touch_MachineBySF_New
        '
        Me.tsmi_touch_MachineBySF_New.Name = "tsmi_touch_MachineBySF_New"
        Me.tsmi_touch_MachineBySF_New.Size = New System.Drawing.Size(184, 22)
        Me.tsmi_touch_MachineBySF_New.Text = "Machine by SF"
        Me.tsmi_touch_MachineBySF_New.Visible = False
        '
        'tsmi_touch_SF_by_machine
        '
        Me.tsmi_touch_SF_by_machine.Name = "tsmi_touch_SF_by_machine"
        Me.tsmi_touch_SF_by_machine.Size = New System.Drawing.Size(184, 22)
        Me.tsmi_touch_SF_by_machine.Text = "SF by machine"
        Me.tsmi_touch_SF_by_machine.Visible = False
        '
        'tsmi_touch_MachineBySF_sep
        '
        Me.tsmi_touch_MachineBySF_sep.Name = "tsmi_touch_MachineBySF_sep"
        Me.tsmi_touch_MachineBySF_sep.Size = New System.Drawing.Size(181, 6)
        Me.tsmi_touch_MachineBySF_sep.Visible = False
        '
        'tsmieTouch_version_management
        '
        Me.tsmieTouch_version_management.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmieTouch_version_management_update})
        Me.tsmieTouch_version_management.Name = "tsmieTouch_version_management"
        Me.tsmieTouch_version_management.Size = New System.Drawing.Size(184, 22)
        Me.tsmieTouch_version_management.Text = "Versionmanagement"
        '
        'tsmieTouch_version_management_update
        '
        Me.tsmieTouch_version_management_update.Name = "tsmieTouch_version_management_update"
        Me.tsmieTouch_version_management_update.Size = New System.Drawing.Size(112, 22)
        Me.tsmieTouch_version_management_update.Text = "Update"
        '
        'tsmiLayout_codes
        '
        Me.tsmiLayout_codes.Name = "tsmiLayout_codes"
        Me.tsmiLayout_codes.Size = New System.Drawing.Size(184, 22)
        Me.tsmiLayout_codes.Text = "Layout codes"
        '
        'tsmiAttention
        '
        Me.tsmiAttention.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiAttention_text, Me.tsmiAttention_symbols, Me.tsmiAttention_graphics_view, Me.tsmiAttention_slides, Me.tsmiAttention_slide_show, Me.tssepAttention_smartgrid, Me.tsmiAttention_smartchart, Me.tsmiAttention_smart_gauge, Me.tsmiAttention_smartgrid, Me.tsmiAttention_smartPDF, Me.tsmiAttention_smart_web, Me.ToolStripSeparator8, Me.tsmiAttention_smart_fourpack, Me.tsmiAttention_smart_slide, Me.tsmiAttention_smart_three_step_indicator})
        Me.tsmiAttention.Name = "tsmiAttention"
        Me.tsmiAttention.Size = New System.Drawing.Size(69, 19)
        Me.tsmiAttention.Text = "Attention"
        '
        'tsmiAttention_text
        '
        Me.tsmiAttention_text.Name = "tsmiAttention_text"
        Me.tsmiAttention_text.Size = New System.Drawing.Size(209, 22)
        Me.tsmiAttention_text.Text = "Text"
        '
        'tsmiAttention_symbols
        '
        Me.tsmiAttention_symbols.Name = "tsmiAttention_symbols"
        Me.tsmiAttention_symbols.Size = New System.Drawing.Size(209, 22)
        Me.tsmiAttention_symbols.Text = "Symbols"
        '
        'tsmiAttention_graphics_view
        '
        Me.tsmiAttention_graphics_view.Name = "tsmiAttention_graphics_view"
        Me.tsmiAttention_graphics_view.Size = New System.Drawing.Size(209, 22)
        Me.tsmiAttention_graphics_view.Text = "Slide layout"
        '
        'tsmiAttention_slides
        '
        Me.tsmiAttention_slides.Name = "tsmiAttention_slides"
        Me.tsmiAttention_slides.Size = New System.Drawing.Size(209, 22)
        Me.tsmiAttention_slides.Text = "Slides"
        '
        'tsmiAttention_slide_show
        '
        Me.tsmiAttention_slide_show.Name = "tsmiAttention_slide_show"
        Me.tsmiAttention_slide_show.Size = New System.Drawing.Size(209, 22)
        Me.tsmiAttention_slide_show.Text = "Slide show"
        '
        'tssepAttention_smartgrid
        '
        Me.tssepAttention_smartgrid.Name = "tssepAttention_smartgrid"
        Me.tssepAttention_smartgrid.Size = New System.Drawing.Size(206, 6)
        '
        'tsmiAttention_smartchart
        '
        Me.tsmiAttention_smartchart.Name = "tsmiAttention_smartchart"
        Me.tsmiAttention_smartchart.Size = New System.Drawing.Size(209, 22)
        Me.tsmiAttention_smartchart.Text = "Smartchart"
        '
        'tsmiAttention_smart_gauge
        '
        Me.tsmiAttention_smart_gauge.Name = "tsmiAttention_smart_gauge"
        Me.tsmiAttention_smart_gauge.Size = New System.Drawing.Size(209, 22)
        Me.tsmiAttention_smart_gauge.Text = "SmartGauge"
        '
        'tsmiAttention_smartgrid
        '
        Me.tsmiAttention_smartgrid.Name = "tsmiAttention_smartgrid"
        Me.tsmiAttention_smartgrid.Size = New System.Drawing.Size(209, 22)
        Me.tsmiAttention_smartgrid.Text = "Smartgrid"
        '
        'tsmiAttention_smartPDF
        '
        Me.tsmiAttention_smartPDF.Name = "tsmiAttention_smartPDF"
        Me.tsmiAttention_smartPDF.Size = New System.Drawing.Size(209, 22)
        Me.tsmiAttention_smartPDF.Text = "SmartPDF"
        '
        'tsmiAttention_smart_web
        '
        Me.tsmiAttention_smart_web.Name = "tsmiAttention_smart_web"
        Me.tsmiAttention_smart_web.Size = New System.Drawing.Size(209, 22)
        Me.tsmiAttention_smart_web.Text = "SmartWeb"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(206, 6)
        '
        'tsmiAttention_smart_fourpack
        '
        Me.tsmiAttention_smart_fourpack.Name = "tsmiAttention_smart_fourpack"
        Me.tsmiAttention_smart_fourpack.Size = New System.Drawing.Size(209, 22)
        Me.tsmiAttention_smart_fourpack.Text = "SmartFourpack"
        '
        'tsmiAttention_smart_slide
        '
        Me.tsmiAttention_smart_slide.Name = "tsmiAttention_smart_slide"
        Me.tsmiAttention_smart_slide.Size = New System.Drawing.Size(209, 22)
        Me.tsmiAttention_smart_slide.Text = "Smartslide"
        '
        'tsmiAttention_smart_three_step_indicator
        '
        Me.tsmiAttention_smart_three_step_indicator.Name = "tsmiAttention_smart_three_step_indicator"
        Me.tsmiAttention_smart_three_step_indicator.Size = New System.Drawing.Size(209, 22)
        Me.tsmiAttention_smart_three_step_indicator.Text = "SmartThree step indicator"
        '
        'tsmiTarget
        '
        Me.tsmiTarget.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiTarget_target_overview, Me.tsmiTarget_target_detail, Me.tsmiProductionTargetSchedules})
        Me.tsmiTarget.Name = "tsmiTarget"
        Me.tsmiTarget.Size = New System.Drawing.Size(51, 19)
        Me.tsmiTarget.Text = "Target"
        '
        'tsmiTarget_target_overview
        '
        Me.tsmiTarget_target_overview.Name = "tsmiTarget_target_overview"
        Me.tsmiTarget_target_overview.Size = New System.Drawing.Size(222, 22)
        Me.tsmiTarget_target_overview.Text = "Target overview"
        '
        'tsmiTarget_target_detail
        '
        Me.tsmiTarget_target_detail.Name = "tsmiTarget_target_detail"
        Me.tsmiTarget_target_detail.Size = New System.Drawing.Size(222, 22)
        Me.tsmiTarget_target_detail.Text = "target detail"
        '
        'tsmiProductionTargetSchedules
        '
        Me.tsmiProductionTargetSchedules.Name = "tsmiProductionTargetSchedules"
        Me.tsmiProductionTargetSchedules.Size = New System.Drawing.Size(222, 22)
        Me.tsmiProductionTargetSchedules.Text = "production target schedules"
        '
        'tsmiTools
        '
        Me.tsmiTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiTool_tools, Me.tsmiTool_tool_type, Me.tsmiTool_inserts, Me.tsmiTool_structure, Me.tsmiTool_insert_possible, Me.tsmiChange_tool_ID, Me.tsmiProduction_settings_saved_points_in_tool})
        Me.tsmiTools.Name = "tsmiTools"
        Me.tsmiTools.Size = New System.Drawing.Size(46, 19)
        Me.tsmiTools.Text = "Tools"
        '
        'tsmiTool_tools
        '
        Me.tsmiTool_tools.Name = "tsmiTool_tools"
        Me.tsmiTool_tools.Size = New System.Drawing.Size(174, 22)
        Me.tsmiTool_tools.Text = "Tools"
        '
        'tsmiTool_tool_type
        '
        Me.tsmiTool_tool_type.Name = "tsmiTool_tool_type"
        Me.tsmiTool_tool_type.Size = New System.Drawing.Size(174, 22)
        Me.tsmiTool_tool_type.Text = "Tool type"
        '
        'tsmiTool_inserts
        '
        Me.tsmiTool_inserts.Name = "tsmiTool_inserts"
        Me.tsmiTool_inserts.Size = New System.Drawing.Size(174, 22)
        Me.tsmiTool_inserts.Text = "Tool inserts"
        '
        'tsmiTool_structure
        '
        Me.tsmiTool_structure.Name = "tsmiTool_structure"
        Me.tsmiTool_structure.Size = New System.Drawing.Size(174, 22)
        Me.tsmiTool_structure.Text = "Tool structure"
        '
        'tsmiTool_insert_possible
        '
        Me.tsmiTool_insert_possible.Name = "tsmiTool_insert_possible"
        Me.tsmiTool_insert_possible.Size = New System.Drawing.Size(174, 22)
        Me.tsmiTool_insert_possible.Text = "Tool insert possible"
        '
        'tsmiChange_tool_ID
        '
        Me.tsmiChange_tool_ID.Name = "tsmiChange_tool_ID"
        Me.tsmiChange_tool_ID.Size = New System.Drawing.Size(174, 22)
        Me.tsmiChange_tool_ID.Text = "Change tool ID"
        '
        'tsmiProduction_settings_saved_points_in_tool
        '
        Me.tsmiProduction_settings_saved_points_in_tool.Name = "tsmiProduction_settings_saved_points_in_tool"
        Me.tsmiProduction_settings_saved_points_in_tool.Size = New System.Drawing.Size(174, 22)
        Me.tsmiProduction_settings_saved_points_in_tool.Text = "Saved Points"
        '
        'tsmiParts
        '
        Me.tsmiParts.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiParts_parts, Me.tsmiParts_part_type, Me.tsmiParts_update_gold_parts})
        Me.tsmiParts.Name = "tsmiParts"
        Me.tsmiParts.Size = New System.Drawing.Size(45, 19)
        Me.tsmiParts.Text = "Parts"
        '
        'tsmiParts_parts
        '
        Me.tsmiParts_parts.Name = "tsmiParts_parts"
        Me.tsmiParts_parts.Size = New System.Drawing.Size(168, 22)
        Me.tsmiParts_parts.Text = "Parts"
        '
        'tsmiParts_part_type
        '
        Me.tsmiParts_part_type.Name = "tsmiParts_part_type"
        Me.tsmiParts_part_type.Size = New System.Drawing.Size(168, 22)
        Me.tsmiParts_part_type.Text = "Part type"
        '
        'tsmiParts_update_gold_parts
        '
        Me.tsmiParts_update_gold_parts.Name = "tsmiParts_update_gold_parts"
        Me.tsmiParts_update_gold_parts.Size = New System.Drawing.Size(168, 22)
        Me.tsmiParts_update_gold_parts.Text = "Update gold parts"
        Me.tsmiParts_update_gold_parts.Visible = False
        '
        'tsmiInternal_activities
        '
        Me.tsmiInternal_activities.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiInternal_activities_actions, Me.tsmiInternal_activities_schema, Me.tsmiInternal_activities_checklist, Me.TypeToolStripMenuItem, Me.tsmiInternal_activities_events, Me.tsmiInternal_activities_machine, Me.tsmiInternal_activities_warn_by_machine, Me.tsmiInternal_activities_user, Me.tsmiInternal_activities_files, Me.tsmiInternal_activities_certificate, Me.tsmiInternal_activities_measurement_methods})
        Me.tsmiInternal_activities.Name = "tsmiInternal_activities"
        Me.tsmiInternal_activities.Size = New System.Drawing.Size(108, 19)
        Me.tsmiInternal_activities.Text = "Internal activities"
        '
        'tsmiInternal_activities_actions
        '
        Me.tsmiInternal_activities_actions.Name = "tsmiInternal_activities_actions"
        Me.tsmiInternal_activities_actions.Size = New System.Drawing.Size(197, 22)
        Me.tsmiInternal_activities_actions.Text = "Activity"
        '
        'tsmiInternal_activities_schema
        '
        Me.tsmiInternal_activities_schema.Name = "tsmiInternal_activities_schema"
        Me.tsmiInternal_activities_schema.Size = New System.Drawing.Size(197, 22)
        Me.tsmiInternal_activities_schema.Text = "Schema"
        '
        'tsmiInternal_activities_checklist
        '
        Me.tsmiInternal_activities_checklist.Name = "tsmiInternal_activities_checklist"
        Me.tsmiInternal_activities_checklist.Size = New System.Drawing.Size(197, 22)
        Me.tsmiInternal_activities_checklist.Text = "Checklist"
        '
        'TypeToolStripMenuItem
        '
        Me.TypeToolStripMenuItem.Name = "TypeToolStripMenuItem"
        Me.TypeToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.TypeToolStripMenuItem.Text = "Type"
        '
        'tsmiInternal_activities_events
        '
        Me.tsmiInternal_activities_events.Name = "tsmiInternal_activities_events"
        Me.tsmiInternal_activities_events.Size = New System.Drawing.Size(197, 22)
        Me.tsmiInternal_activities_events.Text = "Events"
        '
        'tsmiInternal_activities_machine
        '
        Me.tsmiInternal_activities_machine.Name = "tsmiInternal_activities_machine"
        Me.tsmiInternal_activities_machine.Size = New System.Drawing.Size(197, 22)
        Me.tsmiInternal_activities_machine.Text = "Perform at machine"
        '
        'tsmiInternal_activities_warn_by_machine
        '
        Me.tsmiInternal_activities_warn_by_machine.Name = "tsmiInternal_activities_warn_by_machine"
        Me.tsmiInternal_activities_warn_by_machine.Size = New System.Drawing.Size(197, 22)
        Me.tsmiInternal_activities_warn_by_machine.Text = "Warn by machine"
        '
        'tsmiInternal_activities_user
        '
        Me.tsmiInternal_activities_user.Name = "tsmiInternal_activities_user"
        Me.tsmiInternal_activities_user.Size = New System.Drawing.Size(197, 22)
        Me.tsmiInternal_activities_user.Text = "User"
        '
        'tsmiInternal_activities_files
        '
        Me.tsmiInternal_activities_files.Name = "tsmiInternal_activities_files"
        Me.tsmiInternal_activities_files.Size = New System.Drawing.Size(197, 22)
        Me.tsmiInternal_activities_files.Text = "Files"
        '
        'tsmiInternal_activities_certificate
        '
        Me.tsmiInternal_activities_certificate.Name = "tsmiInternal_activities_certificate"
        Me.tsmiInternal_activities_certificate.Size = New System.Drawing.Size(197, 22)
        Me.tsmiInternal_activities_certificate.Text = "Certificate"
        '
        'tsmiInternal_activities_measurement_methods
        '
        Me.tsmiInternal_activities_measurement_methods.Name = "tsmiInternal_activities_measurement_methods"
        Me.tsmiInternal_activities_measurement_methods.Size = New System.Drawing.Size(197, 22)
        Me.tsmiInternal_activities_measurement_methods.Text = "measurement methods"
        '
        'tsmiLog_book
        '
        Me.tsmiLog_book.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiLog_book_category, Me.tsmiLog_book_location, Me.ToolStripSeparator5, Me.tsmiLog_book_order_types, Me.ToolStripSeparator6, Me.tsmiLog_book_color})
        Me.tsmiLog_book.Name = "tsmiLog_book"
        Me.tsmiLog_book.Size = New System.Drawing.Size(69, 19)
        Me.tsmiLog_book.Text = "Log book"
        Me.tsmiLog_book.Visible = False
        '
        'tsmiLog_book_category
        '
        Me.tsmiLog_book_category.Name = "tsmiLog_book_category"
        Me.tsmiLog_book_category.Size = New System.Drawing.Size(175, 22)
        Me.tsmiLog_book_category.Text = "Log book Category"
        '
        'tsmiLog_book_location
        '
        Me.tsmiLog_book_location.Name = "tsmiLog_book_location"
        Me.tsmiLog_book_location.Size = New System.Drawing.Size(175, 22)
        Me.tsmiLog_book_location.Text = "Location"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(172, 6)
        '
        'tsmiLog_book_order_types
        '
        Me.tsmiLog_book_order_types.Name = "tsmiLog_book_order_types"
        Me.tsmiLog_book_order_types.Size = New System.Drawing.Size(175, 22)
        Me.tsmiLog_book_order_types.Text = "Order types"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(172, 6)
        '
        'tsmiLog_book_color
        '
        Me.tsmiLog_book_color.Name = "tsmiLog_book_color"
        Me.tsmiLog_book_color.Size = New System.Drawing.Size(175, 22)
        Me.tsmiLog_book_color.Text = "Colors"
        '
        'tsmiConsumption_tool
        '
        Me.tsmiConsumption_tool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiConsumption_tool_cabin, Me.ToolStripSeparator7, Me.tsmiConsumption_tool_machine_position, Me.ToolStripSeparator4, Me.tsmiConsumption_tool_group, Me.tsmiConsumption_tool_tool, Me.tsmiConsumption_tool_combination})
        Me.tsmiConsumption_tool.Name = "tsmiConsumption_tool"
        Me.tsmiConsumption_tool.Size = New System.Drawing.Size(116, 19)
        Me.tsmiConsumption_tool.Text = "Consumption tool"
        Me.tsmiConsumption_tool.Visible = False
        '
        'tsmiConsumption_tool_cabin
        '
        Me.tsmiConsumption_tool_cabin.Name = "tsmiConsumption_tool_cabin"
        Me.tsmiConsumption_tool_cabin.Size = New System.Drawing.Size(242, 22)
        Me.tsmiConsumption_tool_cabin.Text = "Cabin"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(239, 6)
        '
        'tsmiConsumption_tool_machine_position
        '
        Me.tsmiConsumption_tool_machine_position.Name = "tsmiConsumption_tool_machine_position"
        Me.tsmiConsumption_tool_machine_position.Size = New System.Drawing.Size(242, 22)
        Me.tsmiConsumption_tool_machine_position.Text = "Machine position"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(239, 6)
        '
        'tsmiConsumption_tool_group
        '
        Me.tsmiConsumption_tool_group.Name = "tsmiConsumption_tool_group"
        Me.tsmiConsumption_tool_group.Size = New System.Drawing.Size(242, 22)
        Me.tsmiConsumption_tool_group.Text = "Consumption tool group"
        '
        'tsmiConsumption_tool_tool
        '
        Me.tsmiConsumption_tool_tool.Name = "tsmiConsumption_tool_tool"
        Me.tsmiConsumption_tool_tool.Size = New System.Drawing.Size(242, 22)
        Me.tsmiConsumption_tool_tool.Text = "Consumption tool"
        '
        'tsmiConsumption_tool_combination
        '
        Me.tsmiConsumption_tool_combination.Name = "tsmiConsumption_tool_combination"
        Me.tsmiConsumption_tool_combination.Size = New System.Drawing.Size(242, 22)
        Me.tsmiConsumption_tool_combination.Text = "Consumption tool combination"
        '
        'tsmiKPI
        '
        Me.tsmiKPI.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiKPI_KPI, Me.tsmiKPI_groups, Me.tsmiKPI_A_level, Me.tsmiKPI_B_level, Me.tsmiKPI_C_level, Me.tsmiKPI_stakeholder_level, Me.tsmiKPI_process_level, Me.tsmiKPI_types, Me.tsmiKPI_dates})
        Me.tsmiKPI.Name = "tsmiKPI"
        Me.tsmiKPI.Size = New System.Drawing.Size(36, 19)
        Me.tsmiKPI.Text = "KPI"
        '
        'tsmiKPI_KPI
        '
        Me.tsmiKPI_KPI.Name = "tsmiKPI_KPI"
        Me.tsmiKPI_KPI.Size = New System.Drawing.Size(163, 22)
        Me.tsmiKPI_KPI.Text = "KPI"
        '
        'tsmiKPI_groups
        '
        Me.tsmiKPI_groups.Name = "tsmiKPI_groups"
        Me.tsmiKPI_groups.Size = New System.Drawing.Size(163, 22)
        Me.tsmiKPI_groups.Text = "Groups"
        '
        'tsmiKPI_A_level
        '
        Me.tsmiKPI_A_level.Name = "tsmiKPI_A_level"
        Me.tsmiKPI_A_level.Size = New System.Drawing.Size(163, 22)
        Me.tsmiKPI_A_level.Text = "A level"
        '
        'tsmiKPI_B_level
        '
        Me.tsmiKPI_B_level.Name = "tsmiKPI_B_level"
        Me.tsmiKPI_B_level.Size = New System.Drawing.Size(163, 22)
        Me.tsmiKPI_B_level.Text = "B level"
        '
        'tsmiKPI_C_level
        '
        Me.tsmiKPI_C_level.Name = "tsmiKPI_C_level"
        Me.tsmiKPI_C_level.Size = New System.Drawing.Size(163, 22)
        Me.tsmiKPI_C_level.Text = "C level"
        '
        'tsmiKPI_stakeholder_level
        '
        Me.tsmiKPI_stakeholder_level.Name = "tsmiKPI_stakeholder_level"
        Me.tsmiKPI_stakeholder_level.Size = New System.Drawing.Size(163, 22)
        Me.tsmiKPI_stakeholder_level.Text = "Stakeholder level"
        '
        'tsmiKPI_process_level
        '
        Me.tsmiKPI_process_level.Name = "tsmiKPI_process_level"
        Me.tsmiKPI_process_level.Size = New System.Drawing.Size(163, 22)
        Me.tsmiKPI_process_level.Text = "Process level"
        '
        'tsmiKPI_types
        '
        Me.tsmiKPI_types.Name = "tsmiKPI_types"
        Me.tsmiKPI_types.Size = New System.Drawing.Size(163, 22)
        Me.tsmiKPI_types.Text = "Types"
        '
        'tsmiKPI_dates
        '
        Me.tsmiKPI_dates.Name = "tsmiKPI_dates"
        Me.tsmiKPI_dates.Size = New System.Drawing.Size(163, 22)
        Me.tsmiKPI_dates.Text = "Dates"
        '
        'tsmiSmart_guide
        '
        Me.tsmiSmart_guide.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiSmart_guide_OPC_items, Me.tsmiSmart_guide_Instructions, Me.tsmiSmart_guide_parts})
        Me.tsmiSmart_guide.Name = "tsmiSmart_guide"
        Me.tsmiSmart_guide.Size = New System.Drawing.Size(84, 19)
        Me.tsmiSmart_guide.Text = "Smart Guide"
        '
        'tsmiSmart_guide_OPC_items
        '
        Me.tsmiSmart_guide_OPC_items.Name = "tsmiSmart_guide_OPC_items"
        Me.tsmiSmart_guide_OPC_items.Size = New System.Drawing.Size(136, 22)
        Me.tsmiSmart_guide_OPC_items.Text = "OPC Items"
        '
        'tsmiSmart_guide_Instructions
        '
        Me.tsmiSmart_guide_Instructions.Name = "tsmiSmart_guide_Instructions"
        Me.tsmiSmart_guide_Instructions.Size = New System.Drawing.Size(136, 22)
        Me.tsmiSmart_guide_Instructions.Text = "Instructions"
        '
        'tsmiSmart_guide_parts
        '
        Me.tsmiSmart_guide_parts.Name = "tsmiSmart_guide_parts"
        Me.tsmiSmart_guide_parts.Size = New System.Drawing.Size(136, 22)
        Me.tsmiSmart_guide_parts.Text = "Parts"
        '
        'tsmiProcess_value
        '
        Me.tsmiProcess_value.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiProcess_parameters, Me.tsmiProcess_value_limits, Me.tsmiProcess_value_group, Me.tsmiProcess_actions, Me.tsmiProcess_action_items, Me.tsmiModule_settings})
        Me.tsmiProcess_value.Name = "tsmiProcess_value"
        Me.tsmiProcess_value.Size = New System.Drawing.Size(95, 19)
        Me.tsmiProcess_value.Text = "Process values"
        '
        'tsmiProcess_parameters
        '
        Me.tsmiProcess_parameters.Name = "tsmiProcess_parameters"
        Me.tsmiProcess_parameters.Size = New System.Drawing.Size(182, 22)
        Me.tsmiProcess_parameters.Text = "Process parameters"
        '
        'tsmiProcess_value_limits
        '
        Me.tsmiProcess_value_limits.Name = "tsmiProcess_value_limits"
        Me.tsmiProcess_value_limits.Size = New System.Drawing.Size(182, 22)
        Me.tsmiProcess_value_limits.Text = "Process value limits"
        '
        'tsmiProcess_value_group
        '
        Me.tsmiProcess_value_group.Name = "tsmiProcess_value_group"
        Me.tsmiProcess_value_group.Size = New System.Drawing.Size(182, 22)
        Me.tsmiProcess_value_group.Text = "Process value group"
        '
        'tsmiProcess_actions
        '
        Me.tsmiProcess_actions.Name = "tsmiProcess_actions"
        Me.tsmiProcess_actions.Size = New System.Drawing.Size(182, 22)
        Me.tsmiProcess_actions.Text = "Process actions"
        '
        'tsmiProcess_action_items
        '
        Me.tsmiProcess_action_items.Name = "tsmiProcess_action_items"
        Me.tsmiProcess_action_items.Size = New System.Drawing.Size(182, 22)
        Me.tsmiProcess_action_items.Text = "Process action items"
        '
        'tsmiModule_settings
        '
        Me.tsmiModule_settings.Name = "tsmiModule_settings"
        Me.tsmiModule_settings.Size = New System.Drawing.Size(182, 22)
        Me.tsmiModule_settings.Text = "Modulinställningar"
        '
        'tsmiPager
        '
        Me.tsmiPager.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiPager_groups, Me.tsmiPager_pager})
        Me.tsmiPager.Name = "tsmiPager"
        Me.tsmiPager.Size = New System.Drawing.Size(49, 19)
        Me.tsmiPager.Text = "Pager"
        '
        'tsmiPager_groups
        '
        Me.tsmiPager_groups.Name = "tsmiPager_groups"
        Me.tsmiPager_groups.Size = New System.Drawing.Size(144, 22)
        Me.tsmiPager_groups.Text = "Pager groups"
        '
        'tsmiPager_pager
        '
        Me.tsmiPager_pager.Name = "tsmiPager_pager"
        Me.tsmiPager_pager.Size = New System.Drawing.Size(144, 22)
        Me.tsmiPager_pager.Text = "Pager"
        '
        'tsmiOther
        '
        Me.tsmiOther.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiPerformanceMonitor, Me.tsmiAllow_update, Me.tsmiBlock_update, Me.tsmiUpdate_Monitor_views, Me.tsmiChange_machine_ID, Me.tsmiRecreate_history_per_day_interval, Me.tsmiChange_company_id, Me.tsmiCalculateHistoryPerDay, Me.tsmiClearAllBuffers})
        Me.tsmiOther.Name = "tsmiOther"
        Me.tsmiOther.Size = New System.Drawing.Size(49, 19)
        Me.tsmiOther.Text = "Other"
        '
        'tsmiPerformanceMonitor
        '
        Me.tsmiPerformanceMonitor.Name = "tsmiPerformanceMonitor"
        Me.tsmiPerformanceMonitor.Size = New System.Drawing.Size(205, 22)
        Me.tsmiPerformanceMonitor.Text = "Performance Monitor"
        '
        'tsmiAllow_update
        '
        Me.tsmiAllow_update.Name = "tsmiAllow_update"
        Me.tsmiAllow_update.Size = New System.Drawing.Size(205, 22)
        Me.tsmiAllow_update.Text = "Allow update"
        '
        'tsmiBlock_update
        '
        Me.tsmiBlock_update.Name = "tsmiBlock_update"
        Me.tsmiBlock_update.Size = New System.Drawing.Size(205, 22)
        Me.tsmiBlock_update.Text = "Block update"
        '
        'tsmiUpdate_Monitor_views
        '
        Me.tsmiUpdate_Monitor_views.Name = "tsmiUpdate_Monitor_views"
        Me.tsmiUpdate_Monitor_views.Size = New System.Drawing.Size(205, 22)
        Me.tsmiUpdate_Monitor_views.Text = "Update Monitor views"
        '
        'tsmiChange_machine_ID
        '
        Me.tsmiChange_machine_ID.Name = "tsmiChange_machine_ID"
        Me.tsmiChange_machine_ID.Size = New System.Drawing.Size(205, 22)
        Me.tsmiChange_machine_ID.Text = "Change machine ID"
        '
        'tsmiRecreate_history_per_day_interval
        '
        Me.tsmiRecreate_history_per_day_interval.Name = "tsmiRecreate_history_per_day_interval"
        Me.tsmiRecreate_history_per_day_interval.Size = New System.Drawing.Size(205, 22)
        Me.tsmiRecreate_history_per_day_interval.Text = "Re-create history per day"
        Me.tsmiRecreate_history_per_day_interval.Visible = False
        '
        'tsmiChange_company_id
        '
        Me.tsmiChange_company_id.Name = "tsmiChange_company_id"
        Me.tsmiChange_company_id.Size = New System.Drawing.Size(205, 22)
        Me.tsmiChange_company_id.Text = "Change company ID"
        '
        'tsmiCalculateHistoryPerDay
        '
        Me.tsmiCalculateHistoryPerDay.Name = "tsmiCalculateHistoryPerDay"
        Me.tsmiCalculateHistoryPerDay.Size = New System.Drawing.Size(205, 22)
        Me.tsmiCalculateHistoryPerDay.Text = "Calculate history per day"
        '
        'tsmiClearAllBuffers
        '
        Me.tsmiClearAllBuffers.Name = "tsmiClearAllBuffers"
        Me.tsmiClearAllBuffers.Size = New System.Drawing.Size(205, 22)
        Me.tsmiClearAllBuffers.Text = "Clear all buffers"
        '
        'tsmiProduction_settings_main
        '
        Me.tsmiProduction_settings_main.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiProduction_settings_parts, Me.tsmiProduction_settings_parts_machine, Me.tsmiProduction_settings_tools, Me.tsmiProduction_settings_tools_machine, Me.tsmiProduction_settings_group, Me.tsmiProduction_settings_machine, Me.tsmiInput_group, Me.tsmiProduction_settings_saved_points, Me.tsmiBELVOZA_date_codes})
        Me.tsmiProduction_settings_main.Name = "tsmiProduction_settings_main"
        Me.tsmiProduction_settings_main.Size = New System.Drawing.Size(122, 19)
        Me.tsmiProduction_settings_main.Text = "Production settings"
        '
        'tsmiProduction_settings_parts
        '
        Me.tsmiProduction_settings_parts.Name = "tsmiProduction_settings_parts"
        Me.tsmiProduction_settings_parts.Size = New System.Drawing.Size(168, 22)
        Me.tsmiProduction_settings_parts.Text = "Parts"
        '
        'tsmiProduction_settings_parts_machine
        '
        Me.tsmiProduction_settings_parts_machine.Name = "tsmiProduction_settings_parts_machine"
        Me.tsmiProduction_settings_parts_machine.Size = New System.Drawing.Size(168, 22)
        Me.tsmiProduction_settings_parts_machine.Text = "Parts/Machine"
        '
        'tsmiProduction_settings_tools
        '
        Me.tsmiProduction_settings_tools.Name = "tsmiProduction_settings_tools"
        Me.tsmiProduction_settings_tools.Size = New System.Drawing.Size(168, 22)
        Me.tsmiProduction_settings_tools.Text = "Tools"
        '
        'tsmiProduction_settings_tools_machine
        '
        Me.tsmiProduction_settings_tools_machine.Name = "tsmiProduction_settings_tools_machine"
        Me.tsmiProduction_settings_tools_machine.Size = New System.Drawing.Size(168, 22)
        Me.tsmiProduction_settings_tools_machine.Text = "Tools/Machine"
        '
        'tsmiProduction_settings_group
        '
        Me.tsmiProduction_settings_group.Name = "tsmiProduction_settings_group"
        Me.tsmiProduction_settings_group.Size = New System.Drawing.Size(168, 22)
        Me.tsmiProduction_settings_group.Text = "Group"
        '
        'tsmiProduction_settings_machine
        '
        Me.tsmiProduction_settings_machine.Name = "tsmiProduction_settings_machine"
        Me.tsmiProduction_settings_machine.Size = New System.Drawing.Size(168, 22)
        Me.tsmiProduction_settings_machine.Text = "Machine"
        '
        'tsmiInput_group
        '
        Me.tsmiInput_group.Name = "tsmiInput_group"
        Me.tsmiInput_group.Size = New System.Drawing.Size(168, 22)
        Me.tsmiInput_group.Text = "Input group"
        '
        'tsmiProduction_settings_saved_points
        '
        Me.tsmiProduction_settings_saved_points.Name = "tsmiProduction_settings_saved_points"
        Me.tsmiProduction_settings_saved_points.Size = New System.Drawing.Size(168, 22)
        Me.tsmiProduction_settings_saved_points.Text = "Saved points"
        '
        'tsmiBELVOZA_date_codes
        '
        Me.tsmiBELVOZA_date_codes.Name = "tsmiBELVOZA_date_codes"
        Me.tsmiBELVOZA_date_codes.Size = New System.Drawing.Size(168, 22)
        Me.tsmiBELVOZA_date_codes.Text = "BELVOZA - Date codes"
        '
        'tsmiShift_overhand_meny
        '
        Me.tsmiShift_overhand_meny.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiCreate_scheduled_report, Me.tsmiShift_handover, Me.tsmiShift_handover_schedule})
        Me.tsmiShift_overhand_meny.Name = "tsmiShift_overhand_meny"
        Me.tsmiShift_overhand_meny.Size = New System.Drawing.Size(96, 19)
        Me.tsmiShift_overhand_meny.Text = "Shift handover"
        '
        'tsmiCreate_scheduled_report
        '
        Me.tsmiCreate_scheduled_report.Name = "tsmiCreate_scheduled_report"
        Me.tsmiCreate_scheduled_report.Size = New System.Drawing.Size(201, 22)
        Me.tsmiCreate_scheduled_report.Text = "Create scheduled report"
        '
        'tsmiShift_handover
        '
        Me.tsmiShift_handover.Name = "tsmiShift_handover"
        Me.tsmiShift_handover.Size = New System.Drawing.Size(201, 22)
        Me.tsmiShift_handover.Text = "Shift handover"
        Me.tsmiShift_handover.Visible = False
        '
        'tsmiShift_handover_schedule
        '
        Me.tsmiShift_handover_schedule.Name = "tsmiShift_handover_schedule"
        Me.tsmiShift_handover_schedule.Size = New System.Drawing.Size(201, 22)
        Me.tsmiShift_handover_schedule.Text = "Shift handover schedule"
        '
        'tabAdmin
        '
        Me.tabAdmin.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabAdmin.Controls.Add(Me.tabpWelcome)
        Me.tabAdmin.Controls.Add(Me.tabpeTouch_parameters)
        Me.tabAdmin.Controls.Add(Me.tabpeTouch_scrapreason_category)
        Me.tabAdmin.Controls.Add(Me.tabpeTouch_scrap_reasons)
        Me.tabAdmin.Controls.Add(Me.tabpeTouch_printers)
        Me.tabAdmin.Controls.Add(Me.tabpeTouch_label_types)
        Me.tabAdmin.Controls.Add(Me.tabpeTouch_menu)
        Me.tabAdmin.Controls.Add(Me.tabpShift)
        Me.tabAdmin.Controls.Add(Me.tabpDaytype)
        Me.tabAdmin.Controls.Add(Me.tabpCalendar_template)
        Me.tabAdmin.Controls.Add(Me.tabpCalendar)
        Me.tabAdmin.Controls.Add(Me.tabpShow_calendar)
        Me.tabAdmin.Controls.Add(Me.tabpCalendar_delete)
        Me.tabAdmin.Controls.Add(Me.tabpUser)
        Me.tabAdmin.Controls.Add(Me.tabpMachines)
        Me.tabAdmin.Controls.Add(Me.tabpDepartment)
        Me.tabAdmin.Controls.Add(Me.tabpCategory)
        Me.tabAdmin.Controls.Add(Me.tabpZone)
        Me.tabAdmin.Controls.Add(Me.tabpStopreason)
        Me.tabAdmin.Controls.Add(Me.tabpStopreason_group)
        Me.tabAdmin.Controls.Add(Me.tabpStopreason_categories)
        Me.tabAdmin.Controls.Add(Me.tabpSecurity_site)
        Me.tabAdmin.Controls.Add(Me.tabpSecurity_site_web)
        Me.tabAdmin.Controls.Add(Me.tabpAvalability_levels)
        Me.tabAdmin.Controls.Add(Me.tabpAttention_text)
        Me.tabAdmin.Controls.Add(Me.tabpAttention_symbols)
        Me.tabAdmin.Controls.Add(Me.tabpAttention_graphics_view)
        Me.tabAdmin.Controls.Add(Me.tabpAttention_slide)
        Me.tabAdmin.Controls.Add(Me.tabpAttention_slide_show)
        Me.tabAdmin.Controls.Add(Me.tabpLog_book_category)
        Me.tabAdmin.Controls.Add(Me.tabpLog_book_location)
        Me.tabAdmin.Controls.Add(Me.tabpTarget_overview)
        Me.tabAdmin.Controls.Add(Me.tabpTarget_details)
        Me.tabAdmin.Controls.Add(Me.tabpMachine_priority)
        Me.tabAdmin.Controls.Add(Me.tabpTool_type)
        Me.tabAdmin.Controls.Add(Me.tabpTool_inserts)
        Me.tabAdmin.Controls.Add(Me.tabpParts)
        Me.tabAdmin.Controls.Add(Me.tabpPart_type)
        Me.tabAdmin.Controls.Add(Me.tabpOrder_types)
        Me.tabAdmin.Controls.Add(Me.tabpColor)
        Me.tabAdmin.Controls.Add(Me.tabpConsumption_tool_cabin)
        Me.tabAdmin.Controls.Add(Me.tabpConsumption_tool)
        Me.tabAdmin.Controls.Add(Me.tabpConsumption_tool_group)
        Me.tabAdmin.Controls.Add(Me.tabpConsumption_tool_combination)
        Me.tabAdmin.Controls.Add(Me.tabpMachine_position)
        Me.tabAdmin.Controls.Add(Me.tabpDocumentviewer)
        Me.tabAdmin.Controls.Add(Me.tabpDocument_groups)
        Me.tabAdmin.Controls.Add(Me.tabpInternal_activity_types)
        Me.tabAdmin.Controls.Add(Me.tabpInternal_activity_action)
        Me.tabAdmin.Controls.Add(Me.tabpInternal_activity_groups)
        Me.tabAdmin.Controls.Add(Me.tabpInternal_activity_schema)
        Me.tabAdmin.Controls.Add(Me.tabpInternal_activity_schema_lines)
        Me.tabAdmin.Controls.Add(Me.tabpExtended_checklist_lines)
        Me.tabAdmin.Controls.Add(Me.tabpKPI)
        Me.tabAdmin.Controls.Add(Me.tabpKPI_groups)
        Me.tabAdmin.Controls.Add(Me.tabpKPI_A_level)
        Me.tabAdmin.Controls.Add(Me.tabpKPI_B_level)
        Me.tabAdmin.Controls.Add(Me.tabpKPI_C_level)
        Me.tabAdmin.Controls.Add(Me.tabpKPI_stakeholder_level)
        Me.tabAdmin.Controls.Add(Me.tabpKPI_process_level)
        Me.tabAdmin.Controls.Add(Me.tabpKPI_types)
        Me.tabAdmin.Controls.Add(Me.tabpKPI_dates)
        Me.tabAdmin.Controls.Add(Me.tabpChecklist)
        Me.tabAdmin.Controls.Add(Me.tabpChecklist_lines)
        Me.tabAdmin.Controls.Add(Me.tabpChecklist_queries)
        Me.tabAdmin.Controls.Add(Me.tabpAssociated_company)
        Me.tabAdmin.Controls.Add(Me.tabpPager_groups)
        Me.tabAdmin.Controls.Add(Me.tabpPager_pager)
        Me.tabAdmin.Controls.Add(Me.tabpDeviations)
        Me.tabAdmin.Controls.Add(Me.tabpSetup_types)
        Me.tabAdmin.Controls.Add(Me.tabpCompany_settings)
        Me.tabAdmin.Controls.Add(Me.tabpMachine_stop_reasons)
        Me.tabAdmin.Controls.Add(Me.tabpVersion_update)
        Me.tabAdmin.Controls.Add(Me.tabpProcess_values)
        Me.tabAdmin.Controls.Add(Me.tabpTranslation)
        Me.tabAdmin.Controls.Add(Me.tabpEmployee)
        Me.tabAdmin.Controls.Add(Me.tabpReport_management)
        Me.tabAdmin.Controls.Add(Me.tabpStopreason_at_machines)
        Me.tabAdmin.Controls.Add(Me.tabpMachines_having_stopreason)
        Me.tabAdmin.Controls.Add(Me.tabpSmart_guide_instructions)
        Me.tabAdmin.Controls.Add(Me.tabpSmart_guide_opc_items)
        Me.tabAdmin.Controls.Add(Me.tabpSmart_guide_parts)
        Me.tabAdmin.Controls.Add(Me.tabpStop_reason_machines)
        Me.tabAdmin.Controls.Add(Me.tabpInternal_activity_schedule)
        Me.tabAdmin.Controls.Add(Me.tabpInternal_activity)
        Me.tabAdmin.Controls.Add(Me.tabpInternal_activity_checklist)
        Me.tabAdmin.Controls.Add(Me.tabpOdbc_data_sources)
        Me.tabAdmin.Controls.Add(Me.tabpInternal_activity_events)
        Me.tabAdmin.Controls.Add(Me.tabpLarm_codes)
        Me.tabAdmin.Controls.Add(Me.tabpProcess_value_limits)
        Me.tabAdmin.Controls.Add(Me.tabpProcess_group_values)
        Me.tabAdmin.Controls.Add(Me.tabpInternal_activities_machine)
        Me.tabAdmin.Controls.Add(Me.tabpSQL_overview)
        Me.tabAdmin.Controls.Add(Me.tabpInternal_activities_user)
        Me.tabAdmin.Controls.Add(Me.tabpOPC_actions)
        Me.tabAdmin.Controls.Add(Me.tabpOPC_action_items)
        Me.tabAdmin.Controls.Add(Me.tabpAdmin_translations)
        Me.tabAdmin.Controls.Add(Me.tabpTool_structures)
        Me.tabAdmin.Controls.Add(Me.tabpRecipes)
        Me.tabAdmin.Controls.Add(Me.tabpAlarm_user_settings)
        Me.tabAdmin.Controls.Add(Me.tabpTool_insert_possible)
        Me.tabAdmin.Controls.Add(Me.tabpInternal_activity_files)
        Me.tabAdmin.Controls.Add(Me.tabpAuto_stopreasons)
        Me.tabAdmin.Controls.Add(Me.tabpErp_reporting)
        Me.tabAdmin.Controls.Add(Me.tabpSF_at_machine)
        Me.tabAdmin.Controls.Add(Me.tabpMachine_having_SF)
        Me.tabAdmin.Controls.Add(Me.tabpPerf_dev_groups)
        Me.tabAdmin.Controls.Add(Me.tabpPerf_dev_codes)
        Me.tabAdmin.Controls.Add(Me.tabpMachine_having_perf_dev)
        Me.tabAdmin.Controls.Add(Me.tabpPerf_dev_at_machine)
        Me.tabAdmin.Controls.Add(Me.tabpDocument_links)
        Me.tabAdmin.Controls.Add(Me.tabpList_admin)
        Me.tabAdmin.Controls.Add(Me.tabpMachine_lines)
        Me.tabAdmin.Controls.Add(Me.tabpStop_statistic_group)
        Me.tabAdmin.Controls.Add(Me.tabpModule_settings)
        Me.tabAdmin.Controls.Add(Me.tabpGeneral_company_settings)
        Me.tabAdmin.Controls.Add(Me.tabpMessage_groups)
        Me.tabAdmin.Controls.Add(Me.tabpMachine_specific_scrap_reasons)
        Me.tabAdmin.Controls.Add(Me.tabpMachines_having_scrap_reasons)
        Me.tabAdmin.Controls.Add(Me.tabpReport_settings)
        Me.tabAdmin.Controls.Add(Me.tabpCopy_settings_machine)
        Me.tabAdmin.Controls.Add(Me.tabpMachine_specific_stop_reasons)
        Me.tabAdmin.Controls.Add(Me.tabpMachines_having_stop_reasons)
        Me.tabAdmin.Controls.Add(Me.tabpCertificate)
        Me.tabAdmin.Controls.Add(Me.tabpShift_overhand_schedule)
        Me.tabAdmin.Controls.Add(Me.tabpShift_overhand_report_schedules)
        Me.tabAdmin.Controls.Add(Me.tabpShift_overhand_create_report)
        Me.tabAdmin.Controls.Add(Me.tabpBELVOZA_date_codes)
        Me.tabAdmin.Controls.Add(Me.tabpPerformance_monitor)
        Me.tabAdmin.Controls.Add(Me.tabpUnits)
        Me.tabAdmin.Controls.Add(Me.tabpWorkResource)
        Me.tabAdmin.Controls.Add(Me.tabpServer_document_folder)
        Me.tabAdmin.Controls.Add(Me.tabpAdmin_target_schedules)
        Me.tabAdmin.Controls.Add(Me.tabpAdmin_userspecific_stopreasons)
        Me.tabAdmin.Controls.Add(Me.tabpMeasurement_methods)
        Me.tabAdmin.Location = New System.Drawing.Point(0, 34)
        Me.tabAdmin.Name = "tabAdmin"
        Me.tabAdmin.SelectedIndex = 0
        Me.tabAdmin.Size = New System.Drawing.Size(1007, 663)
        Me.tabAdmin.TabIndex = 13
        Me.tabAdmin.TabStop = False
        '
        'tabpWelcome
        '
        Me.tabpWelcome.Location = New System.Drawing.Point(4, 22)
        Me.tabpWelcome.Name = "tabpWelcome"
        Me.tabpWelcome.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpWelcome.Size = New System.Drawing.Size(999, 637)
        Me.tabpWelcome.TabIndex = 0
        Me.tabpWelcome.Text = "Welcome"
        Me.tabpWelcome.UseVisualStyleBackColor = True
        '
        'tabpeTouch_parameters
        '
        Me.tabpeTouch_parameters.Controls.Add(Me.gpbeTouch_parameters)
        Me.tabpeTouch_parameters.Controls.Add(Me.btneTouch_parameters_update)
        Me.tabpeTouch_parameters.Controls.Add(Me.btneTouch_parameters_edit)
        Me.tabpeTouch_parameters.Controls.Add(Me.btneTouch_parameters_delete)
        Me.tabpeTouch_parameters.Controls.Add(Me.btneTouch_parameters_save)
        Me.tabpeTouch_parameters.Controls.Add(Me.btneTouch_parameters_cancel)
        Me.tabpeTouch_parameters.Controls.Add(Me.gpbeTouch_parameters_head)
        Me.tabpeTouch_parameters.Location = New System.Drawing.Point(4, 22)
        Me.tabpeTouch_parameters.Name = "tabpeTouch_parameters"
        Me.tabpeTouch_parameters.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpeTouch_parameters.Size = New System.Drawing.Size(999, 637)
        Me.tabpeTouch_parameters.TabIndex = 1
        Me.tabpeTouch_parameters.Text = "eTouch parameters"
        Me.tabpeTouch_parameters.UseVisualStyleBackColor = True
        '
        'gpbeTouch_parameters
        '
        Me.gpbeTouch_parameters.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbeTouch_parameters.Controls.Add(Me.gcEtouch_parameters)
        Me.gpbeTouch_parameters.Controls.Add(Me.tabeTouch_parameters)
        Me.gpbeTouch_parameters.Location = New System.Drawing.Point(1, 34)
        Me.gpbeTouch_parameters.Name = "gpbeTouch_parameters"
        Me.gpbeTouch_parameters.Size = New System.Drawing.Size(1003, 563)
        Me.gpbeTouch_parameters.TabIndex = 87
        Me.gpbeTouch_parameters.TabStop = False
        '
        'gcEtouch_parameters
        '
        Me.gcEtouch_parameters.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcEtouch_parameters.Location = New System.Drawing.Point(6, 374)
        Me.gcEtouch_parameters.MainView = Me.gvEtouch_parameters
        Me.gcEtouch_parameters.Name = "gcEtouch_parameters"
        Me.gcEtouch_parameters.Size = New System.Drawing.Size(991, 183)
        Me.gcEtouch_parameters.TabIndex = 132
        Me.gcEtouch_parameters.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvEtouch_parameters})
        '
        'gvEtouch_parameters
        '
        Me.gvEtouch_parameters.GridControl = Me.gcEtouch_parameters
        Me.gvEtouch_parameters.Name = "gvEtouch_parameters"
        Me.gvEtouch_parameters.OptionsBehavior.Editable = False
        Me.gvEtouch_parameters.OptionsView.ShowGroupPanel = False
        '
        'tabeTouch_parameters
        '
        Me.tabeTouch_parameters.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabeTouch_parameters.Controls.Add(Me.tabpeTouch_parameters1)
        Me.tabeTouch_parameters.Controls.Add(Me.tabpeTouch_parameters2)
        Me.tabeTouch_parameters.Location = New System.Drawing.Point(6, 12)
        Me.tabeTouch_parameters.Name = "tabeTouch_parameters"
        Me.tabeTouch_parameters.SelectedIndex = 0
        Me.tabeTouch_parameters.Size = New System.Drawing.Size(991, 360)
        Me.tabeTouch_parameters.TabIndex = 74
        '
        'tabpeTouch_parameters1
        '
        Me.tabpeTouch_parameters1.Controls.Add(Me.lbleTouch_parameters_op_card_printer)
        Me.tabpeTouch_parameters1.Controls.Add(Me.cmbeTouch_parameters_op_card_printer)
        Me.tabpeTouch_parameters1.Controls.Add(Me.cmbeTouch_parameters_prepare_code_beyond)
        Me.tabpeTouch_parameters1.Controls.Add(Me.lbleTouch_parameters_prepare_code_beyond)
        Me.tabpeTouch_parameters1.Controls.Add(Me.txtMark_order_red_percent)
        Me.tabpeTouch_parameters1.Controls.Add(Me.lbleTouch_parameters_mark_order_red_percent)
        Me.tabpeTouch_parameters1.Controls.Add(Me.txteTouch_parameters_overreporting_allowed_pct)
        Me.tabpeTouch_parameters1.Controls.Add(Me.lbleTouch_parameters_overreporting_allowed_pct)
        Me.tabpeTouch_parameters1.Controls.Add(Me.cbxDefault_smart_slide)
        Me.tabpeTouch_parameters1.Controls.Add(Me.lblDefault_smart_slide)
        Me.tabpeTouch_parameters1.Controls.Add(Me.txteTouch_parameters_max_manual_qty)
        Me.tabpeTouch_parameters1.Controls.Add(Me.lbleTouch_parameters_max_manual_qty)
        Me.tabpeTouch_parameters1.Controls.Add(Me.cmbeTouch_parameters_internal_activity_user)
        Me.tabpeTouch_parameters1.Controls.Add(Me.lbleTouch_parameters_internal_activity_user)
        Me.tabpeTouch_parameters1.Controls.Add(Me.lbleTouch_parameters_menu_size)
        Me.tabpeTouch_parameters1.Controls.Add(Me.txteTouch_parameters_menu_size)
        Me.tabpeTouch_parameters1.Controls.Add(Me.cmbeTouch_parameters_default_group_by)
        Me.tabpeTouch_parameters1.Controls.Add(Me.lbleTouch_parameters_default_group_by)
        Me.tabpeTouch_parameters1.Controls.Add(Me.cmbeTouch_parameters_stop_order_code)
        Me.tabpeTouch_parameters1.Controls.Add(Me.lbleTouch_parameters_stop_order_code)
        Me.tabpeTouch_parameters1.Controls.Add(Me.cmbeTouch_parameters_scrap_transaction)
        Me.tabpeTouch_parameters1.Controls.Add(Me.lbleTouch_parameters_scrap_transaction)
        Me.tabpeTouch_parameters1.Controls.Add(Me.txteTouch_parameters_divide_cycle)
        Me.tabpeTouch_parameters1.Controls.Add(Me.lbleTouch_parameters_divide_cycle)
        Me.tabpeTouch_parameters1.Controls.Add(Me.cmbeTouch_parameters_prepare_code)
        Me.tabpeTouch_parameters1.Controls.Add(Me.cmbeTouch_parameters_lang_code)
        Me.tabpeTouch_parameters1.Controls.Add(Me.lbleTouch_parameters_lang_code)
        Me.tabpeTouch_parameters1.Controls.Add(Me.cmbeTouch_parameters_red_card_printer)
        Me.tabpeTouch_parameters1.Controls.Add(Me.cmbeTouch_parameters_green_card_printer)
        Me.tabpeTouch_parameters1.Controls.Add(Me.cmbeTouch_parameters_status_method)
        Me.tabpeTouch_parameters1.Controls.Add(Me.txteTouch_parameters_status_intervall)
        Me.tabpeTouch_parameters1.Controls.Add(Me.lbleTouch_parameters_status_intervall)
        Me.tabpeTouch_parameters1.Controls.Add(Me.lbleTouch_parameters_status_method)
        Me.tabpeTouch_parameters1.Controls.Add(Me.cmbeTouch_parameters_order_qty_calc)
        Me.tabpeTouch_parameters1.Controls.Add(Me.lbleTouch_parameters_order_qty_calc)
        Me.tabpeTouch_parameters1.Controls.Add(Me.txteTouch_parameters_max_start_up_scrap)
        Me.tabpeTouch_parameters1.Controls.Add(Me.lbleTouch_parameters_max_start_up_scrap)
        Me.tabpeTouch_parameters1.Controls.Add(Me.cmbeTouch_parameters_machine_id)
        Me.tabpeTouch_parameters1.Controls.Add(Me.txteTouch_parameters_scrap_code_setup)
        Me.tabpeTouch_parameters1.Controls.Add(Me.txteTouch_parameters_first_piece_code)
        Me.tabpeTouch_parameters1.Controls.Add(Me.lbleTouch_parameters_scrap_code_setup)
        Me.tabpeTouch_parameters1.Controls.Add(Me.lbleTouch_parameters_red_card_printer)
        Me.tabpeTouch_parameters1.Controls.Add(Me.lbleTouch_parameters_first_piece_code)
        Me.tabpeTouch_parameters1.Controls.Add(Me.lbleTouch_parameters_green_card_printer)
        Me.tabpeTouch_parameters1.Controls.Add(Me.lbleTouch_parameters_prepare_text)
        Me.tabpeTouch_parameters1.Controls.Add(Me.lbleTouch_parameters_prepare_code)
        Me.tabpeTouch_parameters1.Controls.Add(Me.txteTouch_parameters_prepare_text)
        Me.tabpeTouch_parameters1.Controls.Add(Me.lbleTouch_parameters_ort_code)
        Me.tabpeTouch_parameters1.Controls.Add(Me.lbleTouch_parameters_IP_address)
        Me.tabpeTouch_parameters1.Controls.Add(Me.txteTouch_parameters_ort_code)
        Me.tabpeTouch_parameters1.Controls.Add(Me.txteTouch_parameters_IP_address)
        Me.tabpeTouch_parameters1.Controls.Add(Me.lbleTouch_parameters_machine_id)
        Me.tabpeTouch_parameters1.Location = New System.Drawing.Point(4, 22)
        Me.tabpeTouch_parameters1.Name = "tabpeTouch_parameters1"
        Me.tabpeTouch_parameters1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpeTouch_parameters1.Size = New System.Drawing.Size(983, 334)
        Me.tabpeTouch_parameters1.TabIndex = 0
        Me.tabpeTouch_parameters1.Text = "eTouch parameters 1"
        Me.tabpeTouch_parameters1.UseVisualStyleBackColor = True
        '
        'lbleTouch_parameters_op_card_printer
        '
        Me.lbleTouch_parameters_op_card_printer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_parameters_op_card_printer.Location = New System.Drawing.Point(696, 64)
        Me.lbleTouch_parameters_op_card_printer.Name = "lbleTouch_parameters_op_card_printer"
        Me.lbleTouch_parameters_op_card_printer.Size = New System.Drawing.Size(135, 47)
        Me.lbleTouch_parameters_op_card_printer.TabIndex = 248
        Me.lbleTouch_parameters_op_card_printer.Text = "Op.card_printer"
        '
        'cmbeTouch_parameters_op_card_printer
        '
        Me.cmbeTouch_parameters_op_card_printer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbeTouch_parameters_op_card_printer.DropDownWidth = 282
        Me.cmbeTouch_parameters_op_card_printer.FormattingEnabled = True
        Me.cmbeTouch_parameters_op_card_printer.Location = New System.Drawing.Point(836, 62)
        Me.cmbeTouch_parameters_op_card_printer.Name = "cmbeTouch_parameters_op_card_printer"
        Me.cmbeTouch_parameters_op_card_printer.Size = New System.Drawing.Size(141, 21)
        Me.cmbeTouch_parameters_op_card_printer.TabIndex = 26
        '
        'cmbeTouch_parameters_prepare_code_beyond
        '
        Me.cmbeTouch_parameters_prepare_code_beyond.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbeTouch_parameters_prepare_code_beyond.FormattingEnabled = True
        Me.cmbeTouch_parameters_prepare_code_beyond.Location = New System.Drawing.Point(234, 143)
        Me.cmbeTouch_parameters_prepare_code_beyond.Name = "cmbeTouch_parameters_prepare_code_beyond"
        Me.cmbeTouch_parameters_prepare_code_beyond.Size = New System.Drawing.Size(141, 21)
        Me.cmbeTouch_parameters_prepare_code_beyond.TabIndex = 6
        '
        'lbleTouch_parameters_prepare_code_beyond
        '
        Me.lbleTouch_parameters_prepare_code_beyond.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lbleTouch_parameters_prepare_code_beyond.Location = New System.Drawing.Point(6, 145)
        Me.lbleTouch_parameters_prepare_code_beyond.Name = "lbleTouch_parameters_prepare_code_beyond"
    End Sub

End Class
