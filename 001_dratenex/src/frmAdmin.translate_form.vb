' Fills the visible text of the admin form's menus, labels, buttons, group boxes and tab pages
' from tlFensavo.Tl, which takes a numeric id. Control runs straight down one long sequence of
' property assignments. Many captions join two or three looked-up entries with spaces, slashes,
' commas or hyphens, or add fixed literals such as " *", " 2" or " C2". Besides the captions, the
' method sets the Visible flag of three menu items and clears one status label. Whatever
' tlFensavo.Tl reads must already be loaded before this runs, because a failure is only logged and
' reported, never retried.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.Net.Http
Imports System.Runtime.Serialization.Formatters.Binary
Imports Bugsnag
Imports DevExpress.Data.Filtering
Imports DevExpress.DataAccess.ConnectionParameters
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraReports.UI
Imports Newtonsoft.Json
Imports Okuma.ToolDataSystem.ToolInventorySystem
Imports OpcLabs.EasyOpc.DataAccess
Imports OpcLabs.EasyOpc.UA
Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sets the caption of every menu item, label, button, group box and tab page on the admin form
    ''' from the current translation table. Each text is looked up by a numeric id in tlFensavo.Tl.
    ''' All assignments sit in one Try block, so the first exception stops the method. Every control
    ''' after that point keeps the text it already had, and the caller gets no error because nothing
    ''' is rethrown.
    ''' </summary>
    Private Sub translate_form_admin()
        ' Each statement assigns a complete value and never appends to the current text. Running
        ' the method a second time therefore overwrites each caption it reaches with a fresh
        ' lookup. Suffixes such as " *" or " 2" do not pile up on repeated runs, and no caption is
        ' read back or compared.
        Try

            ' The order of these assignments only matters when one fails. Everything after the
            ' failing line keeps its designer or previous text, so a caption placed near the end
            ' of this method is the most likely to stay untranslated.
            tsmiFile.Text = tlFensavo.Tl(424)
            ' Menu captions come first. The edit-panel labels, buttons and tab pages are all set
            ' further down, so an exception anywhere in this menu block leaves every panel with
            ' the text it had before.
            tsmiFile_exit.Text = tlFensavo.Tl(428)
            ' The basic-data heading takes its own id. Each of its sub-items below takes a
            ' separate id, so the heading and the items under it are translated independently of
            ' each other.
            tsmiBasic_data.Text = tlFensavo.Tl(224)
            tsmiBasic_category.Text = tlFensavo.Tl(332)
            ' Id 13 is also used for lblCompany_settings_head. Once both are set, this menu entry
            ' and that panel heading show the same text, and editing the entry changes both.
            tsmiBasic_company_settings.Text = tlFensavo.Tl(13)
            ' The department panel heading uses id 540 and the department field labels use id 2.
            ' The wording of this menu entry and the wording on that panel can therefore differ.
            tsmiBasic_departments.Text = tlFensavo.Tl(16)
            ' Id 17 is reused for the production-settings machine item and for the
            ' available-machines header of the machines-having-stop-reasons panel. It also appears
            ' after a slash in the parts/machine and tools/machine captions, so editing it changes
            ' all of those.
            tsmiBasic_machines.Text = tlFensavo.Tl(17)
            ' This caption is built from two table entries joined with a single space. The word
            ' order is fixed here in code, so a language that needs the other order cannot get it
            ' by changing the translation table alone.
            tsmiBasic_machine_priority.Text = tlFensavo.Tl(1) + " " + tlFensavo.Tl(702)
            ' The security-per-data item and the per-site web item share their first id, 240, and
            ' differ in the second id: 419 here, 418 there. The per-site and web panel headings
            ' further down are also built from 240 and 418.
            tsmiBasic_security_per_data.Text = tlFensavo.Tl(240) + " " + tlFensavo.Tl(419)
            ' This per-site item reads a single entry, 5138. The heading of the per-site panel is
            ' built from 240 and 418 instead, so the menu entry and that heading can read
            ' differently.
            tsmiBasic_security_per_site.Text = tlFensavo.Tl(5138)
            ' The " - web" suffix is a literal and stays the same in every language. It is the
            ' only thing that tells this item apart from the per-site security item built from the
            ' same ids.
            tsmiBasic_security_per_site_web.Text = tlFensavo.Tl(240) + " " + tlFensavo.Tl(418) + " - web"
            ' Id 640 is shared with the stop-reason-group panel heading, so the menu entry and
            ' that heading change together.
            tsmiBasic_stop_reason_groups.Text = tlFensavo.Tl(640)
            ' Id 423 also supplies the stop-reason field label, with a " *" marker added, and the
            ' stop-reason entry on the eTouch-menu panel.
            tsmiBasic_stop_reasons.Text = tlFensavo.Tl(423)
            ' Id 5281 also labels the stop-statistic-group field on the stop-reason panel, so the
            ' two captions match.
            tsmiStop_statistic_group.Text = tlFensavo.Tl(5281)
            ' Id 654 is reused for the stop-category label on the machines panel. The
            ' stop-reason-category panel heading uses 653, the id just before it.
            tsmiBasic_stop_reasons_category.Text = tlFensavo.Tl(654)
            ' Id 1627 reappears as the second part of the availability-level panel heading, after
            ' the shared heading prefix 494.
            tsmiBasic_avalability_level.Text = tlFensavo.Tl(1627)
            tsmiBasic_translate_stop_reason.Text = tlFensavo.Tl(408)
            ' Id 14 is shared with the internal-activities user item. It is also the second part
            ' of the user panel heading, after 494.
            tsmiBasic_users.Text = tlFensavo.Tl(14)
            ' Id 331 is reused by the zone labels on the user, machine, zone and
            ' internal-activity-action panels. Only the zone panel's own field adds the " *"
            ' marker to it.
            tsmiBasic_zone.Text = tlFensavo.Tl(331)
            tsmiBasic_document2.Text = tlFensavo.Tl(873)
            ' The same two ids, 871 and 905, make up the end of the document-groups panel heading,
            ' which puts 494 in front of them. Editing either entry changes this menu item and
            ' that heading.
            tsmiBasic_document_groups2.Text = tlFensavo.Tl(871) + " " + tlFensavo.Tl(905)
            ' Id 1315 is used three more times on the company-translation panel: for the heading,
            ' for the daughter label, and as the first part of the key label, whose second part is
            ' lower-cased.
            tsmiBasic_mother.Text = tlFensavo.Tl(1315)
            ' Id 6083 comes right after the four cadas field labels on the machines panel, which
            ' use 6079 to 6082.
            tsmiLayout_codes.Text = tlFensavo.Tl(6083)
            tsmiBasic_deviations.Text = tlFensavo.Tl(1415)
            tsmiBasic_setup_type.Text = tlFensavo.Tl(1442)
            ' Id 1836 also supplies lblTranslation_header, so this item and that header stay in
            ' step.
            tsmiBasic_company_translation.Text = tlFensavo.Tl(1836)
            tsmiBasic_Auto_stopreasons.Text = tlFensavo.Tl(4547)
            ' Id 871 stands alone here and on the eTouch-menu document label. Elsewhere it is the
            ' first part of the joined document-group and checklist captions.
            tsmiDocuments.Text = tlFensavo.Tl(871)
            tsmiServer_document_folder.Text = tlFensavo.Tl(6610)
            tsmiManually_linked_documents2.Text = tlFensavo.Tl(4983)
            ' This item and the next one share id 5197, so both menu entries always show the same
            ' text. Changing that table entry renames both.
            tsmiProduction_settings_saved_points.Text = tlFensavo.Tl(5197)
            tsmiProduction_settings_saved_points_in_tool.Text = tlFensavo.Tl(5197)
            ' The performance-deviation items take the consecutive ids 4947 to 4949, then 4974 and
            ' 4975. The machines panel's performance-deviation labels use the block just below,
            ' 4942 to 4946.
            tsmiPerformance_deviations.Text = tlFensavo.Tl(4947)
            tsmiPerformance_deviation_groups.Text = tlFensavo.Tl(4948)
            tsmiPerformance_deviation_codes.Text = tlFensavo.Tl(4949)
            tsmiPerformance_deviation_code_by_machine.Text = tlFensavo.Tl(4974)
            tsmiPerformance_deviation_machine_by_code.Text = tlFensavo.Tl(4975)
            tsmiList_admin.Text = tlFensavo.Tl(460)
            tsmiGeneral_company_settings.Text = tlFensavo.Tl(5327)
            ' This item and the one after it share id 2173. Changing that entry in the table
            ' changes both captions.
            tsmiMachine_specific_stopreasons.Text = tlFensavo.Tl(2173)
            tsmiMachinespecific_stopreason_SMI_machine_specific_stopreasons.Text = tlFensavo.Tl(2173)
            ' Id 2172 is also the heading of the stop-reason-at-machines panel and the header of
            ' its list of machines having the selected stop reason.
            tsmiMachinespecific_stopreason_SMI_stopreasons_at_machine.Text = tlFensavo.Tl(2172)
            ' Id 2321 is shared with tsmiStop_reason_machines and with the stop-reason-machines
            ' panel title, so three captions change together.
            tsmiMachinespecific_stopreason_SMI_machines_having_stopreason.Text = tlFensavo.Tl(2321)
            tsmiPerformanceMonitor.Text = tlFensavo.Tl(5996)
            ' As with the machine-specific stop reasons above, the parent and child items here
            ' share one id, 5453, and read the same.
            tsmiMachine_specific_scrap_reason.Text = tlFensavo.Tl(5453)
            tsmiMachine_specific_scrap_reasons.Text = tlFensavo.Tl(5453)
            ' Id 5463 is followed by 5464, which the templates panel uses for its scrap-reasons
            ' label.
            tsmiMachines_having_scrap_reasons.Text = tlFensavo.Tl(5463)
            tsmiMachine_lines.Text = tlFensavo.Tl(939)
            tsmiBasic_SQL_query_admin.Text = tlFensavo.Tl(2296)
            tsmiTranslations.Text = tlFensavo.Tl(3814)
            ' Id 18 is widely reused. It stands alone on several calendar and machine labels, is
            ' joined after 281 in the calendar-delete captions and after 221 on an eTouch label,
            ' and carries a " *" marker on the calendar-create field.
            tsmiCalendar.Text = tlFensavo.Tl(18)
            ' Id 256 also labels the calendar-template fields on the calendar-template and
            ' calendar-create panels.
            tsmiCalendar_calendar_template.Text = tlFensavo.Tl(256)
            ' Id 159 is shared with the calendar panel heading and the calendar-create group box.
            tsmiCalendar_calendar.Text = tlFensavo.Tl(159)
            ' Id 245 is shared with the shift-code label of the target-detail panel. The shift
            ' panel itself uses 251 for its heading and 250 for its code field, so those can read
            ' differently from this menu item.
            tsmiCalendar_shift.Text = tlFensavo.Tl(245)
            ' Id 246 recurs on the daytype, calendar-template and calendar-show panels, and as the
            ' second part of the update-daytype button.
            tsmiCalendat_daytype.Text = tlFensavo.Tl(246)
            ' The calendar-delete heading further down uses the same 281 + 18 pair. Changing
            ' either table entry changes both captions.
            tsmiCalendar_delete.Text = tlFensavo.Tl(281) + " " + tlFensavo.Tl(18)
            tsmiRecreate_calendar.Text = tlFensavo.Tl(4007)
            ' This caption is a fixed literal and is not looked up in the translation table, so it
            ' reads the same in every language.
            tsmiEtouch.Text = "eTouch"
            ' Id 336 is also the heading of the eTouch-parameters panel.
            tsmie_touch_parameters.Text = tlFensavo.Tl(336)
            ' Id 406 is also the heading of the printers panel.
            tsmie_touch_printers.Text = tlFensavo.Tl(406)
            ' Id 357 is shared with the scrap-reason field, which adds " *". The scrap-reasons
            ' panel heading uses the neighbouring id 356 instead.
            tsmie_touch_scrapreasons.Text = tlFensavo.Tl(357)
            ' Id 774 also captions the machines panel's scrap category and the
            ' scrap-reason-category code label. It is also the second part of that panel's
            ' heading, after 494.
            tsmie_touch_scrapreason_category.Text = tlFensavo.Tl(774)
            ' Id 854 also heads the eTouch-menu panel.
            tsmie_touch_menu.Text = tlFensavo.Tl(854)
            ' Id 1177 also heads the eTouch-label-types panel.
            tsmie_touch_label_types.Text = tlFensavo.Tl(1177)
            ' This caption is also a fixed literal that skips translation, unlike its sub-items,
            ' which are translated.
            tsmiAttention.Text = "Attention"
            tsmiAttention_smartPDF.Text = tlFensavo.Tl(3238)
            ' Id 379 follows 494 in the slide-show heading and group box. It also stands alone on
            ' the slide-id label of the slide-show-order group.
            tsmiAttention_slide_show.Text = tlFensavo.Tl(379)
            ' Id 366 is reused with " 1" to " 5" appended for the five attention text-content
            ' labels. It is also the second part of the stop-help-text label, after 91.
            tsmiAttention_text.Text = tlFensavo.Tl(366)
            ' Id 751 is shared with the machine-priority symbol field and the symbols panel
            ' heading. Followed by 361, it also forms the KPI symbol-type label.
            tsmiAttention_symbols.Text = tlFensavo.Tl(751)
            tsmiAttention_graphics_view.Text = tlFensavo.Tl(1606)
            tsmiAttention_smart_three_step_indicator.Text = tlFensavo.Tl(3041)
            ' Id 692 alone names this log-book menu and the log-book labels of the machines and
            ' stop-reason panels. The next two items append 332 and 573 to it.
            tsmiLog_book.Text = tlFensavo.Tl(692)
            ' The stop-reason log-book-category label is built from the same 692 and 332 pair. The
            ' log-book-category panel heading instead joins 542 and 692 with " - ", so this menu
            ' entry and that heading read differently.
            tsmiLog_book_category.Text = tlFensavo.Tl(692) + " " + tlFensavo.Tl(332)
            tsmiLog_book_location.Text = tlFensavo.Tl(692) + " " + tlFensavo.Tl(573)
            ' Id 832 alone labels several colour fields, for example on the scrap-reason,
            ' stop-reason and KPI level panels. It is also the second part of the KPI target,
            ' trend and value colour labels.
            tsmiLog_book_color.Text = tlFensavo.Tl(832)
            tsmiLog_book_order_types.Text = tlFensavo.Tl(831)
            ' Id 729 is reused after the literal "EE " and after 26 for the machine targets, and
            ' on the KPI target field and the KPI target-colour label.
            tsmiTarget.Text = tlFensavo.Tl(729)
            tsmiTarget_target_detail.Text = tlFensavo.Tl(723)
            tsmiTarget_target_overview.Text = tlFensavo.Tl(721)
            tsmiTools.Text = tlFensavo.Tl(496)
            ' Id 704 is the base of the slash-joined tools/machine caption, the tool-1 label, and
            ' the x, y and z labels of the consumption-tool combination.
            tsmiTool_tools.Text = tlFensavo.Tl(704)
            tsmiTool_tool_type.Text = tlFensavo.Tl(775)
            tsmiTool_inserts.Text = tlFensavo.Tl(783)
            ' The parent and child share id 473. The production-settings parts item and the
            ' smart-guide parts item use it too.
            tsmiParts.Text = tlFensavo.Tl(473)
            tsmiParts_parts.Text = tlFensavo.Tl(473)
            tsmiParts_part_type.Text = tlFensavo.Tl(2965)
            tsmiParts_update_gold_parts.Text = tlFensavo.Tl(5381)
            ' Id 841 names both this parent and its tool child. It is also the first part of the
            ' cabin label on the eTouch-parameters panel.
            tsmiConsumption_tool.Text = tlFensavo.Tl(841)
            tsmiConsumption_tool_cabin.Text = tlFensavo.Tl(842)
            tsmiConsumption_tool_machine_position.Text = tlFensavo.Tl(845)
            tsmiConsumption_tool_tool.Text = tlFensavo.Tl(841)
            ' Id 1326 is also the second part of the consumption-tool-group panel heading.
            tsmiConsumption_tool_group.Text = tlFensavo.Tl(1326)
            tsmiConsumption_tool_combination.Text = tlFensavo.Tl(1336)
            ' Id 898 is shared with the internal-activities tab page on the process-values panel.
            tsmiInternal_activities.Text = tlFensavo.Tl(898)
            tsmiInternal_activities_actions.Text = tlFensavo.Tl(899)
            ' Id 2999 is also used by the file-store files item, so two menu entries in different
            ' menus show the same text.
            tsmiInternal_activities_files.Text = tlFensavo.Tl(2999)
            ' This item lacks the tsmi prefix the other menu items use, but it is translated the
            ' same way. Id 361 is shared with many type labels, including the KPI types item
            ' below.
            TypeToolStripMenuItem.Text = tlFensavo.Tl(361)
            tsmiInternal_activities_events.Text = tlFensavo.Tl(2863)
            tsmiInternal_activities_schema.Text = tlFensavo.Tl(1037)
            tsmiInternal_activities_checklist.Text = tlFensavo.Tl(938)
            tsmiInternal_activities_machine.Text = tlFensavo.Tl(5829)
            tsmiInternal_activities_warn_by_machine.Text = tlFensavo.Tl(5830)
            tsmiInternal_activities_user.Text = tlFensavo.Tl(14)
            tsmiInternal_activities_certificate.Text = tlFensavo.Tl(5242)
            tsmiInternal_activities_measurement_methods.Text = tlFensavo.Tl(8112)
            ' The parent and child share id 761. The same entry also carries the four numbered KPI
            ' labels of the slides panel and is the second part of the KPI panel heading.
            tsmiKPI.Text = tlFensavo.Tl(761)
            tsmiKPI_KPI.Text = tlFensavo.Tl(761)
            tsmiKPI_dates.Text = tlFensavo.Tl(41)
            tsmiKPI_groups.Text = tlFensavo.Tl(905)
            tsmiKPI_types.Text = tlFensavo.Tl(361)
            ' The A level uses 1133, while the B, C, stakeholder and process levels use the
            ' consecutive ids 1114 to 1117. The same five ids return on the KPI panel's level
            ' fields and as the second part of each level panel's heading.
            tsmiKPI_A_level.Text = tlFensavo.Tl(1133)
            tsmiKPI_B_level.Text = tlFensavo.Tl(1114)
            tsmiKPI_C_level.Text = tlFensavo.Tl(1115)
            tsmiKPI_stakeholder_level.Text = tlFensavo.Tl(1116)
            tsmiKPI_process_level.Text = tlFensavo.Tl(1117)
            ' Id 827 names both the pager parent and child. It is also the second part of the
            ' pager panel heading and the first part of the stop-reason pager-message-text label.
            tsmiPager.Text = tlFensavo.Tl(827)
            tsmiPager_groups.Text = tlFensavo.Tl(830)
            tsmiPager_pager.Text = tlFensavo.Tl(827)
            tsmiStop_reason_machines.Text = tlFensavo.Tl(2321)
            tsmiOdbc_data_sources.Text = tlFensavo.Tl(4869)
            ' Id 2598 is also the alarm-code-for-trigger label on the process-values panel.
            tsmiAlarm_codes.Text = tlFensavo.Tl(2598)
            tsmiAlarms_shown.Text = tlFensavo.Tl(4298)
            tsmiProcess_value_limits.Text = tlFensavo.Tl(2971)
            tsmiProcess_value_group.Text = tlFensavo.Tl(3497)
            ' Id 3759 also captions the OPC-action label on the stop-reason panel.
            tsmiProcess_actions.Text = tlFensavo.Tl(3759)
            tsmiProcess_action_items.Text = tlFensavo.Tl(3760)
            tsmiRecipes.Text = tlFensavo.Tl(4092)
            ' Id 225 is also used for the special-functions template label, so both labels change
            ' together.
            lblProcess_values_special_function.Text = tlFensavo.Tl(225)
            ' This label, the special-function label just before it, and lblScrap_cycle further
            ' down are set inside the menu block. A failure among the menu items leaves them
            ' untranslated together with the rest.
            lblSend_to_websockets.Text = tlFensavo.Tl(7261)
            tsmiFile_store.Text = tlFensavo.Tl(2998)
            tsmiFile_store_files.Text = tlFensavo.Tl(2999)
            ' The three file-store items use the consecutive ids 2998 to 3000 in order.
            tsmiFile_store_categories.Text = tlFensavo.Tl(3000)
            tsmiProcess_value.Text = tlFensavo.Tl(3111)
            tsmiProduction_settings_main.Text = tlFensavo.Tl(3551)
            tsmiProduction_settings_parts.Text = tlFensavo.Tl(473)
            ' For table texts A and B the result is A/B, with no spaces around the slash. Any
            ' spacing would have to come from the entries themselves.
            tsmiProduction_settings_parts_machine.Text = tlFensavo.Tl(473) + "/" + tlFensavo.Tl(17)
            tsmiProduction_settings_tools.Text = tlFensavo.Tl(704)
            tsmiProduction_settings_tools_machine.Text = tlFensavo.Tl(704) + "/" + tlFensavo.Tl(17)
            ' Id 905 is shared with the KPI groups item, the consumption-tool group label, the
            ' internal-activity-action group field and the document-group captions.
            tsmiProduction_settings_group.Text = tlFensavo.Tl(905)
            tsmiProduction_settings_machine.Text = tlFensavo.Tl(17)
            tsmiInput_group.Text = tlFensavo.Tl(5005)
            tsmiMessage_groups.Text = tlFensavo.Tl(5365)
            tsmiReport_settings.Text = tlFensavo.Tl(5714)
            tsmiCopy_settings_machine.Text = tlFensavo.Tl(5731)
            ' Id 5832 is used by three items: this one, tsmiShift_handover, and the first part of
            ' the handover-schedule caption.
            tsmiShift_overhand_meny.Text = tlFensavo.Tl(5832)
            tsmiCreate_scheduled_report.Text = tlFensavo.Tl(5835)
            tsmiShift_handover.Text = tlFensavo.Tl(5832)
            ' ToLower uses the current culture. If Tl ever returned Nothing here, the call would
            ' throw and end the method. LCase, used elsewhere in this method, returns Nothing for
            ' Nothing without throwing.
            tsmiShift_handover_schedule.Text = tlFensavo.Tl(5832) + " " + tlFensavo.Tl(4882).ToLower()
            tsmiRecreate_history_per_day_interval.Text = tlFensavo.Tl(6006)
            tsmiUnits.Text = tlFensavo.Tl(6248)
            tsmiProductionTargetSchedules.Text = tlFensavo.Tl(6981)
            tsmiBasic_userspecific_stopreasons.Text = tlFensavo.Tl(7188)
            lblScrap_cycle.Text = tlFensavo.Tl(7655)
            ' The work-resource menu is hidden every time captions are applied, whatever the
            ' language. If an earlier assignment throws, this line is never reached and the item
            ' keeps its designer visibility.
            tsmiWorkResource.Visible = False

            'eTouch_parameters

            lbleTouch_parameters_autostart.Text = tlFensavo.Tl(339)
            ' The assignments in this block do not depend on each other, so their order only
            ' matters for which captions stay untranslated when a lookup throws.
            lbleTouch_parameters_first_piece_code.Text = tlFensavo.Tl(352)
            lbleTouch_parameters_first_piece_control.Text = tlFensavo.Tl(351)
            lbleTouch_parameters_green_card_printer.Text = tlFensavo.Tl(348)
            ' The panel heading reuses id 336 from the eTouch-parameters menu item.
            lbleTouch_parameters_head.Text = tlFensavo.Tl(336)
            lbleTouch_parameters_IP_address.Text = tlFensavo.Tl(340)
            lbleTouch_parameters_log_enable.Text = tlFensavo.Tl(338)
            ' The trailing " *" is added in code and is not part of the translated text. Every
            ' language therefore shows the same marker, and a translation must not add its own.
            lbleTouch_parameters_machine_id.Text = tlFensavo.Tl(1) + " *"
            lbleTouch_parameters_multi_orders.Text = tlFensavo.Tl(341)
            lbleTouch_parameters_ort_code.Text = tlFensavo.Tl(343)
            lbleTouch_parameters_prepare_code.Text = tlFensavo.Tl(345)
            lbleTouch_parameters_prepare_code_beyond.Text = tlFensavo.Tl(6120)
            lbleTouch_parameters_prepare_text.Text = tlFensavo.Tl(346)
            lbleTouch_parameters_red_card_printer.Text = tlFensavo.Tl(350)
            lbleTouch_parameters_op_card_printer.Text = tlFensavo.Tl(6206)
            lbleTouch_parameters_scrap_code_setup.Text = tlFensavo.Tl(353)
            lbleTouch_parameters_unique_stopreasons.Text = tlFensavo.Tl(344)
            lbleTouch_parameters_stopreason_by_group.Text = tlFensavo.Tl(556)
            lbleTouch_parameters_status_method.Text = tlFensavo.Tl(557)
            lbleTouch_parameters_status_intervall.Text = tlFensavo.Tl(7148)
            lbleTouch_parameters_order_qty_calc.Text = tlFensavo.Tl(560)
            lbleTouch_parameters_int_code_on_op_end.Text = tlFensavo.Tl(562)
            lbleTouch_parameters_materiel_control.Text = tlFensavo.Tl(563)
            lbleTouch_parameters_max_start_up_scrap.Text = tlFensavo.Tl(565)
            lbleTouch_parameters_ask_for_cavities.Text = tlFensavo.Tl(571)
            ' Both entry labels start with id 582 and differ only in the second id, 554 or 581.
            ' Editing 582 changes both captions.
            lbleTouch_parameters_enter_scrap.Text = tlFensavo.Tl(582) + " " + tlFensavo.Tl(554)
            lbleTouch_parameters_enter_good.Text = tlFensavo.Tl(582) + " " + tlFensavo.Tl(581)
            lbleTouch_parameters_printer_option.Text = tlFensavo.Tl(583)
            ' Id 221 also begins the green and yellow bar-limit labels of the machines panel. Here
            ' it is joined with the calendar id 18.
            lbleTouch_parameters_machine_eff_calendar.Text = tlFensavo.Tl(221) + " " + tlFensavo.Tl(18)
            lbleTouch_parameters_start_order_stop_reason.Text = tlFensavo.Tl(663)
            lbleTouch_parameters_lang_code.Text = tlFensavo.Tl(265)
            lbleTouch_parameters_locations.Text = tlFensavo.Tl(681)
            lbleTouch_parameters_max_cavities.Text = tlFensavo.Tl(740)
            lbleTouch_parameters_divide_cycle.Text = tlFensavo.Tl(769)
            ' The menu uses 842 alone for its cabin item, while this label puts 841 in front of
            ' it.
            lbleTouch_parameters_consumption_tool_cabin.Text = tlFensavo.Tl(841) + " " + tlFensavo.Tl(842)
            lbleTouch_parameters_consumption_tool.Text = tlFensavo.Tl(841)
            lbleTouch_parameters_manual_machine.Text = tlFensavo.Tl(880)
            lbleTouch_parameters_no_order_calendar_time.Text = tlFensavo.Tl(892)
            lbleTouch_parameters_pallet_flag_scrap_code.Text = tlFensavo.Tl(893)
            lbleTouch_parameters_pallet_flag_print.Text = tlFensavo.Tl(894)
            lbleTouch_parameters_scrap_pallet_flag.Text = tlFensavo.Tl(895)
            lbleTouch_parameters_warning_uncoded_stops.Text = tlFensavo.Tl(1035)
            lbleTouch_parameters_machine_trace_folder.Text = tlFensavo.Tl(1112)
            lbleTouch_parameters_automatic_print_op_card.Text = tlFensavo.Tl(1174)
            lbleTouch_parameters_friend.Text = tlFensavo.Tl(1182)
            lbleTouch_parameters_scrap_transaction.Text = tlFensavo.Tl(1184)
            lbleTouch_parameters_predefined_stop_reason.Text = tlFensavo.Tl(1321)
            lbleTouch_parameters_stop_order_code.Text = tlFensavo.Tl(1342)
            lbleTouch_parameters_default_group_by.Text = tlFensavo.Tl(1370)
            lbleTouch_parameters_menu_size.Text = tlFensavo.Tl(1505)
            lbleTouch_parameters_internal_activity_user.Text = tlFensavo.Tl(1521)
            lbleTouch_parameters_max_manual_qty.Text = tlFensavo.Tl(1577)
            lbleTouch_parameters_overreporting_allowed_pct.Text = tlFensavo.Tl(4431)
            ' The eTouch-parameter buttons use the same five ids as every other edit panel in this
            ' method: 484, 515, 281, 506 and 169. Changing one of those table entries relabels
            ' that button on every panel at once.
            btneTouch_parameters_cancel.Text = tlFensavo.Tl(484)
            btneTouch_parameters_save.Text = tlFensavo.Tl(515)
            btneTouch_parameters_delete.Text = tlFensavo.Tl(281)
            btneTouch_parameters_edit.Text = tlFensavo.Tl(506)
            btneTouch_parameters_update.Text = tlFensavo.Tl(169)
            ' The scrap and quantity report headings use the adjacent ids 1712 and 1713.
            lbleTouch_parameters_scrap_report_heading.Text = tlFensavo.Tl(1712)
            lbleTouch_parameters_qty_report_heading.Text = tlFensavo.Tl(1713)
            lbleTouch_parameters_mark_order_red_percent.Text = tlFensavo.Tl(4486)
            lbleTouch_parameters_document_printer.Text = tlFensavo.Tl(5039)
            lbleTouch_parameters_label_layout_name.Text = tlFensavo.Tl(5100)
            lbleTouch_DB_homepage.Text = tlFensavo.Tl(5119)
            ' The printer number is appended in code. The translation for id 894 must therefore
            ' stay free of a number, or the caption will show two.
            lbleTouch_parameters_pallet_flag_printer2.Text = tlFensavo.Tl(894) + " 2"
            lbleTouch_parameters_pallet_flag_layout.Text = tlFensavo.Tl(5375)
            lbleTouch_parameters_label_layout.Text = tlFensavo.Tl(7824)

            'templates
            lblMachines_configuration_template.Text = tlFensavo.Tl(6238)
            ' Id 225 here matches the process-values special-function label set in the menu block.
            lblMachines_parameters6_template_eTouch_parameters.Text = tlFensavo.Tl(6323)
            lblMachines_parameters6_template_special_functions.Text = tlFensavo.Tl(225)
            ' Id 614 is the same entry that is appended to the available and selected stop-reason
            ' headers of the machine-stop-reason panel.
            lblMachines_parameters6_template_stop_reasons.Text = tlFensavo.Tl(614)
            ' Id 5464 is the neighbour of the scrap-reason menu id 5463.
            lblMachines_parameters6_template_scrap_reasons.Text = tlFensavo.Tl(5464)

            'scrap reasons

            lblScrap_reason_exclude_from_erp_scrap_reporting.Text = tlFensavo.Tl(7739)
            lblERP_Scrap_code_header.Text = tlFensavo.Tl(7662)
            ' The panel heading uses 356, while the scrap-reason field and its menu item both use
            ' 357.
            lbleTouch_scrap_reasons_head.Text = tlFensavo.Tl(356)
            ' Ids 19 (description) and 115 (notes) are reused by almost every panel below. A
            ' change to either entry shows up on all of them.
            lbleTouch_scrap_reason.Text = tlFensavo.Tl(357) + " *"
            lblScrap_reason_adjust_material.Text = tlFensavo.Tl(5196)
            lblScrap_reason_exclude_from_oee.Text = tlFensavo.Tl(6835)
            lbleTouch_scrap_reasons_description.Text = tlFensavo.Tl(19) + " *"
            lbleTouch_scrap_reasons_notes.Text = tlFensavo.Tl(115)
            ' Id 264 is the view-order caption. It is shared with the stop-reason,
            ' stop-reason-group, KPI and document-group panels, and only some of them add the " *"
            ' marker.
            lbleTouch_scrap_reasons_view_order.Text = tlFensavo.Tl(264)
            lbleTouch_scrap_reason_text.Text = tlFensavo.Tl(739) + " *"
            lbleTouch_scrap_reason_only_as_good_qty_red.Text = tlFensavo.Tl(747) + " *"
            ' Id 332 appears here without a marker. The category and stop-reason-category panels
            ' add " *" to the same id.
            lbleTouch_scrap_reasons_category.Text = tlFensavo.Tl(332)
            lblScrap_reason_color.Text = tlFensavo.Tl(832)
            btneTouch_scrap_reasons_cancel.Text = tlFensavo.Tl(484)
            btneTouch_scrap_reasons_save.Text = tlFensavo.Tl(515)
            btneTouch_scrap_reasons_delete.Text = tlFensavo.Tl(281)
            btneTouch_scrap_reasons_edit.Text = tlFensavo.Tl(506)
            btneTouch_scrap_reasons_update.Text = tlFensavo.Tl(169)

            'printers

            lbleTouch_printers_head.Text = tlFensavo.Tl(406)
            ' The printer name, number and choice fields take ids 403, 402 and 567 with the " *"
            ' marker. The description field, id 19, has none.
            lbleTouch_printer_name.Text = tlFensavo.Tl(403) + " *"
            lbleTouch_printer_description.Text = tlFensavo.Tl(19)
            lbleTouch_printer_no.Text = tlFensavo.Tl(402) + " *"
            lbleTouch_printer_choice.Text = tlFensavo.Tl(567) + " *"
            btneTouch_printers_cancel.Text = tlFensavo.Tl(484)
            btneTouch_printers_save.Text = tlFensavo.Tl(515)
            btneTouch_printers_delete.Text = tlFensavo.Tl(281)
            btneTouch_printers_edit.Text = tlFensavo.Tl(506)
            btneTouch_printers_update.Text = tlFensavo.Tl(169)

            'shift

            lblShift_head.Text = tlFensavo.Tl(251)
            ' Id 250 is shared with the shift field of the daytype schedule group, which also
            ' carries the marker.
            lblShift_code.Text = tlFensavo.Tl(250) + " *"
            lblShift_description.Text = tlFensavo.Tl(19) + " *"
            lblShift_notes.Text = tlFensavo.Tl(115)
            btnShift_cancel.Text = tlFensavo.Tl(484)
            btnShift_save.Text = tlFensavo.Tl(515)
            btnShift_delete.Text = tlFensavo.Tl(281)
            btnShift_edit.Text = tlFensavo.Tl(506)
            btnShift_update.Text = tlFensavo.Tl(169)
            ' Id 5418 is also the code-reference label on the process-values stop-reason tab.
            lblShift_code_reference.Text = tlFensavo.Tl(5418)

            'daytype

            gpbDaytype.Text = tlFensavo.Tl(533)
            ' The two daytype group boxes use the adjacent ids 533 and 534, and the panel heading
            ' uses 252.
            gpbDaytype_schedule.Text = tlFensavo.Tl(534)
            lblDaytype_head.Text = tlFensavo.Tl(252)
            lblDaytype_daytype.Text = tlFensavo.Tl(246) + " *"
            lblDaytype_description.Text = tlFensavo.Tl(19) + " *"
            lblDaytype_notes.Text = tlFensavo.Tl(115)
            btnDaytype_cancel.Text = tlFensavo.Tl(484)
            btnDaytype_delete.Text = tlFensavo.Tl(281)
            btnDaytype_edit.Text = tlFensavo.Tl(506)
            btnDaytype_save.Text = tlFensavo.Tl(515)
            btnDaytype_update.Text = tlFensavo.Tl(169)
            ' The schedule group repeats the daytype id 246 with a marker, so the upper and lower
            ' daytype fields show the same caption.
            lblDaytype_schedule.Text = tlFensavo.Tl(246) + " *"
            lblDaytype_schedule_shift.Text = tlFensavo.Tl(250) + " *"
            ' The start- and stop-time ids 462 and 463 are reused without markers on the attention
            ' text-content panel.
            lblDaytype_schedule_starttime.Text = tlFensavo.Tl(462) + " *"
            lblDaytype_schedule_stoptime.Text = tlFensavo.Tl(463) + " *"
            btnDaytype_schedule_cancel.Text = tlFensavo.Tl(484)
            btnDaytype_schedule_delete.Text = tlFensavo.Tl(281)
            btnDaytype_schedule_edit.Text = tlFensavo.Tl(506)
            btnDaytype_schedule_save.Text = tlFensavo.Tl(515)
            btnDaytype_schedule_update.Text = tlFensavo.Tl(169)

            'calendar template

            lblCalendar_template_head.Text = tlFensavo.Tl(257)
            ' The calendar-template panel uses 257 three times: for the heading, the list label
            ' and the schedule group box. This name group box uses 512.
            gpbCalendar_name_template.Text = tlFensavo.Tl(512)
            lblCalendar_template_name_id.Text = tlFensavo.Tl(266) + " *"
            lblCalendar_template_name_description.Text = tlFensavo.Tl(19) + " *"
            lblCalendar_template_name_note.Text = tlFensavo.Tl(115)
            lblCalendar_template_list.Text = tlFensavo.Tl(257)
            btnCalendar_template_update.Text = tlFensavo.Tl(169)
            btnCalendar_template_cancel.Text = tlFensavo.Tl(484)
            btnCalendar_template_delete.Text = tlFensavo.Tl(281)
            btnCalendar_template_edit.Text = tlFensavo.Tl(506)
            btnCalendar_template_save.Text = tlFensavo.Tl(515)
            gpbCalendar_template_schedule.Text = tlFensavo.Tl(257)
            ' The template field and its show-field label both use 256, the same entry as the
            ' calendar-template menu item.
            lblCalendar_template_schedule_calendar_template.Text = tlFensavo.Tl(256)
            lblCalendar_template_schedule_calendar_template_show.Text = tlFensavo.Tl(256)
            lblCalendar_template_schedule_day_type.Text = tlFensavo.Tl(246) + " *"
            lblCalendar_template_schedule_day_no.Text = tlFensavo.Tl(258) + " *"
            ' Id 401 captions this add button. Id 516, on the show button below, is also the first
            ' part of several show-option labels on the user panel.
            btnCalendar_template_schedule_add.Text = tlFensavo.Tl(401)
            btnCalendar_template_schedule_cancel.Text = tlFensavo.Tl(484)
            btnCalendar_template_schedule_delete.Text = tlFensavo.Tl(281)
            btnCalendar_template_schedule_show.Text = tlFensavo.Tl(516)

            'calendar name

            lblCalendar_head.Text = tlFensavo.Tl(159)
            ' The calendar-name group box uses 519, and the calendar id field uses 255 with a
            ' marker.
            gpbCalendar_name.Text = tlFensavo.Tl(519)
            lblCalendar_name_calendar_id.Text = tlFensavo.Tl(255) + " *"
            lblCalendar_name_calendar_description.Text = tlFensavo.Tl(19) + " *"
            lblCalendar_name_calendar_note.Text = tlFensavo.Tl(115)
            lblCalendar_name_calendar.Text = tlFensavo.Tl(18)
            btnCalendar_name_update.Text = tlFensavo.Tl(169)
            btnCalendar_name_edit.Text = tlFensavo.Tl(506)
            btnCalendar_name_delete.Text = tlFensavo.Tl(281)
            btnCalendar_name_save.Text = tlFensavo.Tl(515)
            btnCalendar_name_cancel.Text = tlFensavo.Tl(484)

            'calendar create

            gpbCalendar_create.Text = tlFensavo.Tl(159)
            ' Every field in this group carries the " *" marker except the list heading, which
            ' uses id 18 alone.
            lblCalendar_create_calendar.Text = tlFensavo.Tl(18) + " *"
            lblCalendar_create_calendar_template.Text = tlFensavo.Tl(256) + " *"
            ' The from and to labels share the second id, 41. For table texts A (77), B (41) and C
            ' (78) they read "A B *" and "C B *". The calendar-delete date labels reuse the same
            ' pairs without the marker.
            lblCalendar_create_from_date.Text = tlFensavo.Tl(77) + " " + tlFensavo.Tl(41) + " *"
            lblCalendar_create_to_date.Text = tlFensavo.Tl(78) + " " + tlFensavo.Tl(41) + " *"
            lblCalendar_create_list_head.Text = tlFensavo.Tl(18)
            btnCalendar_create_show.Text = tlFensavo.Tl(516)
            ' The new-calendar button takes id 515, the same entry the save buttons of the edit
            ' panels use.
            btnCalendar_create_new.Text = tlFensavo.Tl(515)
            btnCalendar_create_cancel.Text = tlFensavo.Tl(484)

            'calendar show

            lblShow_calendar_head.Text = tlFensavo.Tl(18)
            lblShow_calendar_description.Text = tlFensavo.Tl(19)
            lblShow_calendar_daytype.Text = tlFensavo.Tl(246)
            ' For entries U (169) and D (246) the button reads "U D": the update caption followed
            ' by the daytype caption.
            btnShow_calendar_update_daytype.Text = tlFensavo.Tl(169) + " " + tlFensavo.Tl(246)
            btnShow_calendar_edit.Text = tlFensavo.Tl(506)
            btnShow_calendar_cancel.Text = tlFensavo.Tl(484)

            'calendar delete

            lblCalendar_delete_head.Text = tlFensavo.Tl(281) + " " + tlFensavo.Tl(18)
            ' The group-box and button captions are built from the same pieces: 281, 18 and 576
            ' for the whole calendar, and 281, 18 and 575 for part of it.
            gpbCalendar_delete_all.Text = tlFensavo.Tl(281) + " " + tlFensavo.Tl(18) + " " + tlFensavo.Tl(576)
            lblCalendar_delete_calendar_list.Text = tlFensavo.Tl(18)
            gpbCalendar_delete_part.Text = tlFensavo.Tl(281) + " " + tlFensavo.Tl(18) + " " + tlFensavo.Tl(575)
            lblCalendar_delete_calendar.Text = tlFensavo.Tl(18)
            lblCalendar_delete_from_date.Text = tlFensavo.Tl(77) + " " + tlFensavo.Tl(41)
            lblCalendar_delete_to_date.Text = tlFensavo.Tl(78) + " " + tlFensavo.Tl(41)
            ' These buttons reuse only the first and last pieces of their group-box captions. For
            ' entries X, Y and Z the group box reads "X Y Z" and the button reads "X Z".
            btnCalendar_delete_all.Text = tlFensavo.Tl(281) + " " + tlFensavo.Tl(576)
            btnCalendar_delete_part.Text = tlFensavo.Tl(281) + " " + tlFensavo.Tl(575)
            btnCalendar_delete_cancel.Text = tlFensavo.Tl(484)

            'security_per_page

            lblSecurity_per_site_head.Text = tlFensavo.Tl(240) + " " + tlFensavo.Tl(418)
            ' The page-name field uses 238 with a marker on both the per-site and the web panels.
            lblSecurity_per_site_page_name.Text = tlFensavo.Tl(238) + " *"
            ' The "(1-9)" text is part of the caption only; nothing in this method limits the
            ' entered value. It is appended with no space before the parenthesis, so any gap has
            ' to come from the translation of id 239.
            lblSecurity_per_site_security_level.Text = tlFensavo.Tl(239) + "(1-9) *"
            lblSecurity_per_site_notes.Text = tlFensavo.Tl(115)
            btnSecurity_per_site_cancel.Text = tlFensavo.Tl(484)
            btnSecurity_per_site_delete.Text = tlFensavo.Tl(281)
            btnSecurity_per_site_edit.Text = tlFensavo.Tl(506)
            btnSecurity_per_site_save.Text = tlFensavo.Tl(515)
            btnSecurity_per_site_update.Text = tlFensavo.Tl(169)

            ' The web security panel reuses the same ids as the per-site panel above, so the two
            ' headings always read alike.
            lblSecurity_site_web.Text = tlFensavo.Tl(240) + " " + tlFensavo.Tl(418)
            lblSecurity_site_web_note.Text = tlFensavo.Tl(115)
            lblSecurity_site_web_page_name.Text = tlFensavo.Tl(238) + " *"
            ' This caption uses the same "(1-9) *" literal as the per-site level label, with the
            ' same spacing rule.
            lblSecurity_site_web_sec_level.Text = tlFensavo.Tl(239) + "(1-9) *"
            btnSecurity_site_web_cancel.Text = tlFensavo.Tl(484)
            btnSecurity_site_web_delete.Text = tlFensavo.Tl(281)
            btnSecurity_site_web_edit.Text = tlFensavo.Tl(506)
            btnSecurity_site_web_save.Text = tlFensavo.Tl(515)
            btnSecurity_site_web_update.Text = tlFensavo.Tl(169)

            'users

            lblValid_until_header.Text = tlFensavo.Tl(7633)
            lblIP_whitelist.Text = tlFensavo.Tl(7486)
            ' The password button and the password field share id 7, and the field adds " *". Id 7
            ' is also used by the HTTP and MQTT password labels.
            btnSet_user_password.Text = tlFensavo.Tl(7)
            lblUser_show_tool_menu_in_client.Text = tlFensavo.Tl(6037)
            lblActive_user.Text = tlFensavo.Tl(5991)
            ' Id 494 is the common first part of many panel headings in this method, such as the
            ' parts, colour and KPI headings. Changing it alters every one of them.
            lblUser_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(14)
            lblUser_direct_phone.Text = tlFensavo.Tl(329)
            lblUser_email.Text = tlFensavo.Tl(131)
            lblUser_first_name.Text = tlFensavo.Tl(119) + " *"
            lblUser_last_name.Text = tlFensavo.Tl(118) + " *"
            lblUser_mobile.Text = tlFensavo.Tl(330)
            lblUser_password.Text = tlFensavo.Tl(7) + " *"
            ' The security, signature and username fields take ids 121, 120 and 117, each with a
            ' marker.
            lblUser_security.Text = tlFensavo.Tl(121) + " *"
            lblUser_signature.Text = tlFensavo.Tl(120) + " *"
            ' Id 117 is shared with the HTTP and MQTT username labels, which show it without a
            ' marker.
            lblUser_username.Text = tlFensavo.Tl(117) + " *"
            lblUser_category.Text = tlFensavo.Tl(332)
            ' Id 2 is the department caption reused on the machine, department, parts,
            ' internal-activity-action and target panels.
            lblUser_department.Text = tlFensavo.Tl(2) + " *"
            ' Id 265 is also used by the eTouch language-code label and by lblLanguage on the
            ' translation panel.
            lblUser_language.Text = tlFensavo.Tl(265) + " *"
            ' Id 420 is shared with the machines panel's site label.
            lblUser_site.Text = tlFensavo.Tl(420)
            lblUser_zone.Text = tlFensavo.Tl(331)
            lblUser_employee.Text = tlFensavo.Tl(763)
            lblUser_my_machines_directly.Text = tlFensavo.Tl(333)
            lblUser_system_messages.Text = tlFensavo.Tl(553)
            ' The user show-option labels share the prefix 516 and differ in the second part: 388,
            ' 26, the literal "EE", 756 and 646.
            lblUser_show_cavity_reduction.Text = tlFensavo.Tl(516) + " " + tlFensavo.Tl(388)
            ' This label is built the same way as the machine-priority menu item, from 1 and 702.
            lblUser_show_machine_priority.Text = tlFensavo.Tl(1) + " " + tlFensavo.Tl(702)
            lblUser_show_quality.Text = tlFensavo.Tl(516) + " " + tlFensavo.Tl(26)
            ' "EE" is appended as a fixed literal and is not translated.
            lblUser_show_ee.Text = tlFensavo.Tl(516) + " EE"
            lblUser_show_warning.Text = tlFensavo.Tl(516) + " " + tlFensavo.Tl(756)
            lblUser_show_overview_type.Text = tlFensavo.Tl(762)
            lblUser_show_cavities.Text = tlFensavo.Tl(516) + " " + tlFensavo.Tl(646)
            ' Id 3 alone captions this label and the eTouch-menu overview label. The overview-info
            ' label below appends 440 to it.
            lblUser_overview.Text = tlFensavo.Tl(3)
            lblUser_consumption_mail.Text = tlFensavo.Tl(849)
            ' Id 881 is shared with the machines panel's order-ready warning label.
            lblUser_show_warning_order_ready.Text = tlFensavo.Tl(881)
            lblUser_order_remaining_time.Text = tlFensavo.Tl(882)
            lblUser_KPI_group.Text = tlFensavo.Tl(907)
            ' This caption joins 1032 and 1033. The internal-activity-types function field uses
            ' 1031, the id just before them.
            lblUser_internal_activity_function.Text = tlFensavo.Tl(1032) + " " + tlFensavo.Tl(1033)
            ' Id 1035 is also the uncoded-stops warning label on the eTouch-parameters panel.
            lblUser_show_warning_uncoded_stops.Text = tlFensavo.Tl(1035)
            lblShow_warning_internal_activities.Text = tlFensavo.Tl(3763)
            lblShow_alarm_in_client.Text = tlFensavo.Tl(4294)
            lblUser_overview_info.Text = tlFensavo.Tl(3) + " " + tlFensavo.Tl(440)
            btnUser_cancel.Text = tlFensavo.Tl(484)
            btnUser_delete.Text = tlFensavo.Tl(281)
            btnUser_edit.Text = tlFensavo.Tl(506)
            ' This line assigns the same value as the line before it. The final caption is the
            ' same either way.
            btnUser_edit.Text = tlFensavo.Tl(506)
            btnUser_save.Text = tlFensavo.Tl(515)
            btnUser_update.Text = tlFensavo.Tl(169)
            ' These two eTouch-parameter labels are set inside the user block, apart from the rest
            ' of their panel. They are translated only if every user-panel lookup before them
            ' succeeds.
            lbleTouch_parameters_excluded_ar_artkod.Text = tlFensavo.Tl(1704)
            lbleTouch_parameters_material_restock_code.Text = tlFensavo.Tl(1706)
            lblUser_view_order_overview.Text = tlFensavo.Tl(6532)
            lblUser_domainuser.Text = tlFensavo.Tl(4413)
            lblEmployee_pin_code.Text = tlFensavo.Tl(6503)

            tpUser_settings_1.Text = tlFensavo.Tl(7420)
            tpUser_settings_2.Text = tlFensavo.Tl(6547)
            ' The " 2" suffix is appended in code. The first and third tab pages therefore share
            ' id 7420 and differ only by this number.
            tpUser_settings_3.Text = tlFensavo.Tl(7420) & " 2"
            ' The three web-user labels use the consecutive ids 6548 to 6550.
            lblAdmin_user_web_only_machine_interface.Text = tlFensavo.Tl(6548)
            lblAdmin_user_web_webuser.Text = tlFensavo.Tl(6549)
            lblAdmin_user_web_visible_machines.Text = tlFensavo.Tl(6550)
            lblResource_planning.Text = tlFensavo.Tl(6645)
            lblUser_dashboard_only.Text = tlFensavo.Tl(6722)
            lblOnly_IA.Text = tlFensavo.Tl(7227)
            lblWidget_template.Text = tlFensavo.Tl(7228)
            ' The push-notice key and turn-off labels use the adjacent ids 7415 and 7416.
            lblPush_notice_key.Text = tlFensavo.Tl(7415)
            lblTurn_off_notices.Text = tlFensavo.Tl(7416)

            'machines

            lblMachines_force_stop_io.Text = tlFensavo.Tl(7106)
            lblAdmin_machines_remaining_pallet_warning.Text = tlFensavo.Tl(6335)
            ' The tab number is appended after one shared caption (id 1547). Adding a seventh tab
            ' needs a new line here, because no loop generates these captions.
            tabpMachines_parameters1.Text = tlFensavo.Tl(1547) + " 1"
            tabpMachines_parameters2.Text = tlFensavo.Tl(1547) + " 2"
            tabpMachines_parameters3.Text = tlFensavo.Tl(1547) + " 3"
            tabpMachines_parameters4.Text = tlFensavo.Tl(1547) + " 4"
            tabpMachines_parameters5.Text = tlFensavo.Tl(1547) + " 5"
            tabpMachine_parameters_6.Text = tlFensavo.Tl(1547) + " 6"
            ' The templates tab uses 6322. The eTouch-parameters template label uses the next id,
            ' 6323.
            tabpMachines_parameters_templates.Text = tlFensavo.Tl(6322)
            ' The collector tabs follow the same pattern as the parameter tabs, with id 1548 plus
            ' an appended number.
            tabpMachines_parameters_collector1.Text = tlFensavo.Tl(1548) + " 1"
            tabpMachines_parameters_collector2.Text = tlFensavo.Tl(1548) + " 2"
            tabpMachines_parameters_collector3.Text = tlFensavo.Tl(1548) + " 3"

            ' The four cadas labels use 6079 to 6082 in assignment order. The next id, 6083,
            ' belongs to the layout-codes menu item.
            lblMachine_settings_cadas_counter_field.Text = tlFensavo.Tl(6079)
            lblMachine_settings_cadas_db_name.Text = tlFensavo.Tl(6080)
            lblMachine_settings_cadas_table_name.Text = tlFensavo.Tl(6081)
            lblMachine_settings_cadas_time_field.Text = tlFensavo.Tl(6082)
            ' The machine panel heading uses 539. The department, zone and category headings use
            ' the next ids, 540, 541 and 542.
            lblMachine_head.Text = tlFensavo.Tl(539)
            lblMachine_calendar.Text = tlFensavo.Tl(18)
            lblMachine_category.Text = tlFensavo.Tl(332)
            lblMachine_department.Text = tlFensavo.Tl(2) + " *"
            lblMachine_description.Text = tlFensavo.Tl(19) + " *"
            lblMachine_erp_connected.Text = tlFensavo.Tl(504)
            ' The machine-id field uses 179, as do the machine-id labels on the stop-reason,
            ' checklist, process-value and available-stop-reason panels. Several other machine
            ' labels use id 1 instead.
            lblMachine_machine_id.Text = tlFensavo.Tl(179) + " *"
            lblMachine_site.Text = tlFensavo.Tl(420)
            lblMachine_zone.Text = tlFensavo.Tl(331)
            lblMachine_order_qty_calc.Text = tlFensavo.Tl(560)
            lblMachine_stop_category.Text = tlFensavo.Tl(654)
            ' The green and yellow bar limits share the prefix 221 and take 679 and 680 as their
            ' second parts.
            lblMachine_bar_green_limit.Text = tlFensavo.Tl(221) + " " + tlFensavo.Tl(679)
            lblMachine_bar_yellow_limit.Text = tlFensavo.Tl(221) + " " + tlFensavo.Tl(680)
            lblMachine_cycle_recalc_factor.Text = tlFensavo.Tl(682)
            lblMachine_cycle_recalc_unit.Text = tlFensavo.Tl(683)
            ' "EE " is a fixed prefix placed before the translated word. The word order therefore
            ' stays the same in every language.
            lblMachine_EE_target.Text = "EE " + tlFensavo.Tl(729)
            lblMachine_quality_target.Text = tlFensavo.Tl(26) + " " + tlFensavo.Tl(729)
            lblMachine_scrap_category.Text = tlFensavo.Tl(774)
            lblMachine_divide_cycle_time.Text = tlFensavo.Tl(769)
            lblMachine_automatic_order_restart.Text = tlFensavo.Tl(889)
            lblMachine_show_warning_order_ready.Text = tlFensavo.Tl(881)
            lblMachine_min_stop_time_for_coding.Text = tlFensavo.Tl(1034)
            lblMachine_checklist.Text = tlFensavo.Tl(938)
            ' " C2" is appended as a literal. The base caption comes from the same id as the
            ' first-cycle factor above.
            lblMachine_cycle2_recalc_factor.Text = tlFensavo.Tl(682) + " C2"
            lblMachine_cycle2_recalc_unit.Text = tlFensavo.Tl(683) + " C2"
            lblMachine_cycle_calculate_method.Text = tlFensavo.Tl(1055)
            lblMachine_log_book_enable.Text = tlFensavo.Tl(692)
            lblMachine_erp_connection_type.Text = tlFensavo.Tl(1390)
            lblMachine_manual_machine.Text = tlFensavo.Tl(880)
            ' Id 906 is shared with the KPI unit field.
            lblMachine_cycle_time_unit.Text = tlFensavo.Tl(222) + " " + tlFensavo.Tl(906)
            lblMachine_scrap_alarm_percent.Text = tlFensavo.Tl(1409)
            lblMachine_box_type.Text = tlFensavo.Tl(1420)
            lblMachine_terminal_type.Text = tlFensavo.Tl(1421)
            lblMachine_settings_box_type_ip_adress.Text = tlFensavo.Tl(6077)
            ' The terminal IP label joins 642 and 1422. The box-type IP label above uses a single
            ' entry, 6077.
            lblMachine_terminal_ip_address.Text = tlFensavo.Tl(642) + " " + tlFensavo.Tl(1422)
            lblMachine_max_cycle_time.Text = tlFensavo.Tl(1423) + " " + tlFensavo.Tl(206)
            ' The status index 0, 1 or 2 is appended in code to one shared caption, id 1424.
            lblMachine_block_status0.Text = tlFensavo.Tl(1424) + " 0"
            lblMachine_block_status1.Text = tlFensavo.Tl(1424) + " 1"
            lblMachine_block_status2.Text = tlFensavo.Tl(1424) + " 2"
            ' These ten labels take the consecutive ids 1425 to 1434 in assignment order. The
            ' blocking label after them jumps to 6078.
            lblMachine_smart_calc_add_percent.Text = tlFensavo.Tl(1425)
            lblMachine_fixed_stop_add_time.Text = tlFensavo.Tl(1426)
            lblMachine_multi_order_func.Text = tlFensavo.Tl(1427)
            lblMachine_use_smart_calc.Text = tlFensavo.Tl(1428)
            lblMachine_use_core_process.Text = tlFensavo.Tl(1429)
            lblMachine_use_other_core_process.Text = tlFensavo.Tl(1430)
            lblMachine_max_other_core_process_time.Text = tlFensavo.Tl(1431)
            lblMachine_core_delay_before_stop.Text = tlFensavo.Tl(1432)
            lblMachine_other_core_delay_before_stop.Text = tlFensavo.Tl(1433)
            lblMachine_core_process_value.Text = tlFensavo.Tl(1434)
            lblMachine_setting_use_machine_blocking.Text = tlFensavo.Tl(6078)
            lblMachine_use_other_core_process.Text = tlFensavo.Tl(1435)
            ' The port and direct-save labels use 1436 and 1437. The remap group box and its
            ' enable label further down use 1438 and 1439.
            lblMachine_core_process_port.Text = tlFensavo.Tl(1436)
            lblMachine_direct_qty_save.Text = tlFensavo.Tl(1437)

            ' Port captions 1 to 15 all use id 573 with the port number appended. The number shown
            ' always equals the control's numeric suffix.
            lblMachine_location_port1.Text = tlFensavo.Tl(573) + " 1"
            lblMachine_location_port2.Text = tlFensavo.Tl(573) + " 2"
            lblMachine_location_port3.Text = tlFensavo.Tl(573) + " 3"
            lblMachine_location_port4.Text = tlFensavo.Tl(573) + " 4"
            lblMachine_location_port5.Text = tlFensavo.Tl(573) + " 5"
            lblMachine_location_port6.Text = tlFensavo.Tl(573) + " 6"
            lblMachine_location_port7.Text = tlFensavo.Tl(573) + " 7"
            lblMachine_location_port8.Text = tlFensavo.Tl(573) + " 8"
            lblMachine_location_port9.Text = tlFensavo.Tl(573) + " 9"
            lblMachine_location_port10.Text = tlFensavo.Tl(573) + " 10"
            lblMachine_location_port11.Text = tlFensavo.Tl(573) + " 11"
            lblMachine_location_port12.Text = tlFensavo.Tl(573) + " 12"
            lblMachine_location_port13.Text = tlFensavo.Tl(573) + " 13"
            lblMachine_location_port14.Text = tlFensavo.Tl(573) + " 14"
            lblMachine_location_port15.Text = tlFensavo.Tl(573) + " 15"
            ' The enable label uses the bare id 573, the same text as each port caption without a
            ' number.
            lblMachine_location_port_enabled.Text = tlFensavo.Tl(573)
            gpbMachine_remap_machine_port.Text = tlFensavo.Tl(1438)
            lblMachine_remap_enabled.Text = tlFensavo.Tl(1439)
            lblMachine_erp_resource.Text = tlFensavo.Tl(1520)
            ' The quality and speed-deviation limits take 1524 to 1527, with yellow before green.
            ' In the bar limits above, green (679) comes before yellow (680).
            lblMachine_q_yellow_limit.Text = tlFensavo.Tl(1524)
            lblMachine_q_green_limit.Text = tlFensavo.Tl(1525)
            lblMachine_speed_deviation_yellow_limit.Text = tlFensavo.Tl(1526)
            lblMachine_speed_deviation_green_limit.Text = tlFensavo.Tl(1527)
            lblMachine_tool_counter.Text = tlFensavo.Tl(1588)
            lblMachines_my_cycles_from_c2.Text = tlFensavo.Tl(4308)
            lblMachine_auto_scrap_code.Text = tlFensavo.Tl(1613)
            ' Id 7482 is also used for the scrap-reason-for-trigger setup label in the
            ' process-values section. Both labels change together.
            lblMachine_auto_scrap_code_setup_time.Text = tlFensavo.Tl(7482)
            lblMachine_auto_scrap_io.Text = tlFensavo.Tl(1614)
            lblMachine_speed_over_100.Text = tlFensavo.Tl(1616)
            lblMachines_use_io_io_diff_scrap.Text = tlFensavo.Tl(1619)
            lblMachine_box_max_counter.Text = tlFensavo.Tl(1620)
            lblMachine_full_count_65535.Text = tlFensavo.Tl(1621)
            lblMachine_erp_reporting_resource.Text = tlFensavo.Tl(1631)
            lblMachine_show_description.Text = tlFensavo.Tl(1646)
            btnMachine_cancel.Text = tlFensavo.Tl(484)
            btnMachine_delete.Text = tlFensavo.Tl(281)
            btnMachine_edit.Text = tlFensavo.Tl(506)
            btnMachine_save.Text = tlFensavo.Tl(515)
            btnMachine_update.Text = tlFensavo.Tl(169)
            ' The counter ids are not numbered in step. The C3 factor is 1688 and the C4 factor
            ' 4277, while the auto-scrap codes are 1690 for C2, 1689 for C3 and 4278 for C4.
            lblMachine_cycle3_recalc_factor.Text = tlFensavo.Tl(1688)
            lblMachine_cycle4_recalc_factor.Text = tlFensavo.Tl(4277)
            lblMachine_autoscrapcode_c2.Text = tlFensavo.Tl(1690)
            lblMachine_autoscrapcode_c3.Text = tlFensavo.Tl(1689)
            lblMachine_autoscrapcode_c4.Text = tlFensavo.Tl(4278)
            ' The counter names C2, C3 and C4 are literals appended to id 1819 and are not
            ' translated.
            lblMachine_activate_autoscrap_c3.Text = tlFensavo.Tl(1819) + " C3"
            lblMachine_activate_autoscrap_c4.Text = tlFensavo.Tl(1819) + " C4"
            lblMachine_planned_unit_time_recalc_factor.Text = tlFensavo.Tl(1691)
            ' The three status colour labels use the consecutive ids 1717 to 1719 for stopped, off
            ' and running.
            lblMachine_color_stopped.Text = tlFensavo.Tl(1717)
            lblMachine_color_off.Text = tlFensavo.Tl(1718)
            lblMachine_color_running.Text = tlFensavo.Tl(1719)
            ' The three stat-value type labels share 1727 and differ only in the number appended.
            lblMachine_stat_value_1_type.Text = tlFensavo.Tl(1727) + " 1"
            lblMachine_stat_value_2_type.Text = tlFensavo.Tl(1727) + " 2"
            lblMachine_stat_value_3_type.Text = tlFensavo.Tl(1727) + " 3"
            ' These four labels take 1731, 1730, 1728 and 1732, so the ids do not follow the
            ' assignment order.
            lblSumC1C4_to_cycles.Text = tlFensavo.Tl(1731)
            lblForce_cavities_to.Text = tlFensavo.Tl(1730)
            lblCapacity_factor.Text = tlFensavo.Tl(1728)
            lblAutomatic_stop_reason.Text = tlFensavo.Tl(1732)
            lblReset_stop_reason_code.Text = tlFensavo.Tl(1733)
            ' The two run-image labels use the adjacent ids 5277 and 5278. The stop-reason panel's
            ' image labels use 4570 and 4571.
            lblRun_image.Text = tlFensavo.Tl(5277)
            lblRun_image_2.Text = tlFensavo.Tl(5278)
            lblCalc_on_toolcount.Text = tlFensavo.Tl(1735)
            lblMachines_automatic_scrap_percent.Text = tlFensavo.Tl(6241)

            ' The three labels for ignoring the ASR function use the consecutive ids 1744 to 1746.
            lblIgnore_activate_ASR_header.Text = tlFensavo.Tl(1744)
            lblIO_to_ignore_ASR_function.Text = tlFensavo.Tl(1745)
            lblPortvalue_to_ignore_ASR_function.Text = tlFensavo.Tl(1746)
            lblShort_stop_autocode.Text = tlFensavo.Tl(1777)
            lblMachine_stop_reasons_heading.Text = tlFensavo.Tl(1778)
            lblMachine_picking_location.Text = tlFensavo.Tl(1790)
            ' The C2 activation label is set here, after its C3 and C4 siblings above. A failure
            ' between those points would leave C2 untranslated while C3 and C4 are already
            ' translated.
            lblMachine_activate_autoscrap_c2.Text = tlFensavo.Tl(1819) + " C2"
            lblCounter2_scrap_as_qty.Text = tlFensavo.Tl(4651)
            lblBlock_status_order_full.Text = tlFensavo.Tl(1832)
            lblPlanned_order_delete_percent.Text = tlFensavo.Tl(5793)
            ' The week-start and day-break labels use the adjacent ids 1844 and 1845.
            lblMachine_week_start_day.Text = tlFensavo.Tl(1844)
            lblMachine_day_break_time.Text = tlFensavo.Tl(1845)
            lblAdmin_machines_active_machine.Text = tlFensavo.Tl(2223)
            lblAdmin_machines_opc_item_for_cycle_time.Text = tlFensavo.Tl(2325)
            lblMachines_automatic_stop_reason_morder_zero.Text = tlFensavo.Tl(3711)
            lblMinimum_machine_run_time.Text = tlFensavo.Tl(3772)
            ' The OEE green and yellow limits use 3922 and 3923, green first.
            lblOee_green_limit.Text = tlFensavo.Tl(3922)
            lblOee_yellow_limit.Text = tlFensavo.Tl(3923)
            lblMachine_start_cycle_time.Text = tlFensavo.Tl(4101)
            lblMachine_cycle_time_seconds.Text = tlFensavo.Tl(4508)
            lblMachines_MAC_address.Text = tlFensavo.Tl(4589)
            lblReport_qty_alternate_unit.Text = tlFensavo.Tl(5784)
            ' The five performance-deviation labels use 4942 to 4946 in order, just below the
            ' menu's 4947 to 4949.
            lblAdmin_machines_PD_enable_performance_deviation.Text = tlFensavo.Tl(4942)
            lblAdmin_machines_PD_interval.Text = tlFensavo.Tl(4943)
            lblAdmin_machines_PD_min_run_to_calc_min.Text = tlFensavo.Tl(4944)
            lblAdmin_machines_PD_performance_loss_percent.Text = tlFensavo.Tl(4945)
            lblAdmin_machines_PD_performance_gain_percent.Text = tlFensavo.Tl(4946)
            lblAdmin_machines_manual_machine_wo_man.Text = tlFensavo.Tl(5038)
            ' The manufacturer, type and size labels map to 5187, 5185 and 5186, so the id order
            ' differs from the assignment order.
            lblMachine_manufacture.Text = tlFensavo.Tl(5187)
            lblMachine_type.Text = tlFensavo.Tl(5185)
            lblMachine_size.Text = tlFensavo.Tl(5186)
            lblMachine_machine_configuration_note.Text = tlFensavo.Tl(5257)
            lblAdmin_machines_line_enable_mother.Text = tlFensavo.Tl(5279)
            lblAdmin_machines_machine_line.Text = tlFensavo.Tl(5280)
            lblMultiple_machines_on_card_no.Text = tlFensavo.Tl(5310)
            lblCorrect_runtime_at_machinestart.Text = tlFensavo.Tl(5386)
            lblMachine_line_position.Text = tlFensavo.Tl(6265)
            ' The three ERP-exclusion labels take 7063 to 7065 in order.
            lblMachine_exclude_qty_from_erp_reporting.Text = tlFensavo.Tl(7063)
            lblMachine_exclude_man_time_from_erp_reporting.Text = tlFensavo.Tl(7064)
            lblMachine_exclude_machine_time_from_erp_reporting.Text = tlFensavo.Tl(7065)
            ' The weight labels use 6316 to 6318, while the scrap-weight label uses 6957.
            lblWeight_time_interval.Text = tlFensavo.Tl(6316)
            lblTotal_weight_process_value.Text = tlFensavo.Tl(6317)
            lblUnit_weight_process_value.Text = tlFensavo.Tl(6318)
            lblScrap_weight_process_value.Text = tlFensavo.Tl(6957)
            lblReport_pallet_qty_in_alternative_unit.Text = tlFensavo.Tl(6572)
            lblMachine_resource_type.Text = tlFensavo.Tl(6647)
            lblMachine_planning_resource.Text = tlFensavo.Tl(6646)
            lblMaintenance_ID.Text = tlFensavo.Tl(7554)

            'departments

            lblDepartment_head.Text = tlFensavo.Tl(540)
            ' The department panel has two sets of labels. The edit fields carry " *" markers, and
            ' a plain set below uses the same ids 2, 19 and 115 without markers.
            lblDepartment_department.Text = tlFensavo.Tl(2) + " *"
            lblDepartment_description.Text = tlFensavo.Tl(19) + " *"
            lblDepartment_note.Text = tlFensavo.Tl(115)
            btnDepartment_cancel.Text = tlFensavo.Tl(484)
            btnDepartment_delete.Text = tlFensavo.Tl(281)
            btnDepartment_edit.Text = tlFensavo.Tl(506)
            btnDepartment_save.Text = tlFensavo.Tl(515)
            btnDepartment_update.Text = tlFensavo.Tl(169)
            lblDepartment.Text = tlFensavo.Tl(2)
            lblDescription_department.Text = tlFensavo.Tl(19)
            lblDepartment_notes.Text = tlFensavo.Tl(115)

            'zone
            lblZone_head.Text = tlFensavo.Tl(541)
            ' The zone and category panels repeat the description-and-notes pattern with their own
            ' code fields, 331 and 332, each marked.
            lblZone_description.Text = tlFensavo.Tl(19) + " *"
            lblZone_note.Text = tlFensavo.Tl(115)
            lblZone_zone.Text = tlFensavo.Tl(331) + " *"
            btnZone_cancel.Text = tlFensavo.Tl(484)
            btnZone_delete.Text = tlFensavo.Tl(281)
            btnZone_edit.Text = tlFensavo.Tl(506)
            btnZone_save.Text = tlFensavo.Tl(515)
            btnZone_update.Text = tlFensavo.Tl(169)

            'category
            lblCategory_head.Text = tlFensavo.Tl(542)
            lblCategory_description.Text = tlFensavo.Tl(19) + " *"
            lblCategory_note.Text = tlFensavo.Tl(115)
            lblCategory_category.Text = tlFensavo.Tl(332) + " *"
            btnCategory_cancel.Text = tlFensavo.Tl(484)
            btnCategory_delete.Text = tlFensavo.Tl(281)
            btnCategory_edit.Text = tlFensavo.Tl(506)
            btnCategory_save.Text = tlFensavo.Tl(515)
            btnCategory_update.Text = tlFensavo.Tl(169)

            'stopreasons

            lblStopreason_head.Text = tlFensavo.Tl(543)
            ' The stop-reason flags use ids 122 to 128, spread over the following lines. Among
            ' them, only the scrap-percentage, reuse-time and code-type labels (126, 127 and 123)
            ' carry the " *" marker.
            lblStop_reason_scrap_percentage.Text = tlFensavo.Tl(126) + " *"
            lblStopreason_disable_forced_stop.Text = tlFensavo.Tl(125)
            lblStopreason_reset_stop_code.Text = tlFensavo.Tl(128)
            lblStopreason_description.Text = tlFensavo.Tl(19) + " *"
            lblStopreason_forced_stop.Text = tlFensavo.Tl(122)
            ' Id 202 labels the group field here, while the stop-reason-group panel's id field
            ' uses 199.
            lblStopreason_group.Text = tlFensavo.Tl(202) + " *"
            lblStopreason_part_unique.Text = tlFensavo.Tl(201)
            lblStopreason_note.Text = tlFensavo.Tl(115)
            lblStopreason_prod_time.Text = tlFensavo.Tl(200)
            lblStopreason_stopreason.Text = tlFensavo.Tl(423) + " *"
            lblStopreason_trigger_ort.Text = tlFensavo.Tl(124)
            lblStopreason_stop_code_reuse_time.Text = tlFensavo.Tl(127) + " *"
            lblStopreason_code_type.Text = tlFensavo.Tl(123) + " *"
            lblStopreason_vieworder.Text = tlFensavo.Tl(264) + " *"
            lblStopreason_stop_text_flag.Text = tlFensavo.Tl(505)
            lblStopreason_order_time.Text = tlFensavo.Tl(564)
            lblStop_reason_category.Text = tlFensavo.Tl(332)
            lblStop_reason_message_group.Text = tlFensavo.Tl(5406)
            lblStopreason_setup_time.Text = tlFensavo.Tl(661)
            lblStopreason_log_book.Text = tlFensavo.Tl(692)
            ' This label matches the log-book-category menu item, since both are built from 692
            ' and 332.
            lblStopreason_log_book_category.Text = tlFensavo.Tl(692) + " " + tlFensavo.Tl(332)
            ' MDT and MTBF are fixed abbreviations appended after the translated word, and they
            ' are not translated.
            lblStopreason_include_in_mdt.Text = tlFensavo.Tl(807) + " MDT"
            lblStopreason_include_in_mtbf.Text = tlFensavo.Tl(807) + " MTBF"
            lblStopreason_consumption_tool_list.Text = tlFensavo.Tl(843)
            lblStopreason_count_on_force_stop.Text = tlFensavo.Tl(850)
            lblSet_reason_to_whole_line.Text = tlFensavo.Tl(2989)
            ' The disable and enable cycle-count labels use the adjacent ids 932 and 933.
            lblStopreason_disable_cycle_count.Text = tlFensavo.Tl(932)
            lblStopreason_enable_cycle_count.Text = tlFensavo.Tl(933)
            lblStopreason_active.Text = tlFensavo.Tl(786)
            lblStopreason_color.Text = tlFensavo.Tl(832)
            ' For entries S (91) and T (366) the caption reads "S T". Id 366 is the same entry
            ' used by the attention text labels.
            lblStopreason_stop_help_text.Text = tlFensavo.Tl(91) + " " + tlFensavo.Tl(366)
            ' The three pager-message labels end with the same id, 1372. Their first parts, 829,
            ' 830 and 827, are the ids used for pager id, pager group and pager on the pager
            ' panels.
            lblStopreason_pager_id_message.Text = tlFensavo.Tl(829) + " " + tlFensavo.Tl(1372)
            lblStopreason_pager_group_message.Text = tlFensavo.Tl(830) + " " + tlFensavo.Tl(1372)
            lblStopreason_pager_message_text.Text = tlFensavo.Tl(827) + " " + tlFensavo.Tl(1372)
            ' The auto-scrap code and its enable flag use 1579 and 1578.
            lblStopreason_auto_scrap_code.Text = tlFensavo.Tl(1579)
            lblStopreason_auto_scrap_code_enabled.Text = tlFensavo.Tl(1578)
            lblStopreason_availibility_level.Text = tlFensavo.Tl(1590)
            lblStopreason_view_order_statistics.Text = tlFensavo.Tl(1598)
            btnStopreason_cancel.Text = tlFensavo.Tl(484)
            btnStopreason_delete.Text = tlFensavo.Tl(281)
            btnStopreason_edit.Text = tlFensavo.Tl(506)
            btnStopreason_save.Text = tlFensavo.Tl(515)
            btnStopreason_update.Text = tlFensavo.Tl(169)
            ' The two time-limit labels use the adjacent ids 1707 and 1708.
            lblMax_stop_duration_seconds.Text = tlFensavo.Tl(1707)
            lblMax_time_before_reset_ASR.Text = tlFensavo.Tl(1708)
            ' Both & and + concatenate strings here. Because + binds tighter than &, the result is
            ' still id 2822, a space, then id 927 in parentheses. For example, "Countdown" and
            ' "sec" give "Countdown (sec)".
            lblCountdown_time_seconds.Text = tlFensavo.Tl(2822) & " (" + tlFensavo.Tl(927) & ")"
            lblExternal_command.Text = tlFensavo.Tl(2896)
            ' Stop-reason tab pages 1 to 3 share id 2322 and are told apart only by the appended
            ' number.
            tbpStop_reason1.Text = tlFensavo.Tl(2322) + " 1"
            tbpStop_reason2.Text = tlFensavo.Tl(2322) + " 2"
            tbpStop_reason3.Text = tlFensavo.Tl(2322) + " 3"
            lblRemove_stop_reason_on_reset_header.Text = tlFensavo.Tl(1776)

            ' Setup-down uses 3585 and setup-up uses 3584, so the ids run opposite to the
            ' assignment order.
            lblSetup_down_time.Text = tlFensavo.Tl(3585)
            lblSetup_up_time.Text = tlFensavo.Tl(3584)
            lblStopreason_opc_action.Text = tlFensavo.Tl(3759)
            lblStopreason_reset_code.Text = tlFensavo.Tl(4502)
            lblStop_text_color.Text = tlFensavo.Tl(4559)
            lblStop_image1.Text = tlFensavo.Tl(4570)
            lblStop_image2.Text = tlFensavo.Tl(4571)
            lblStopreason_at_reset.Text = tlFensavo.Tl(4715)
            lblStopreason_stop_statistic_group.Text = tlFensavo.Tl(5281)
            lblPerformance_loss.Text = tlFensavo.Tl(5797)
            ' Id 179 again, as on the machines panel's machine-id field, but here without the
            ' marker.
            lblStop_reasons_machine_id.Text = tlFensavo.Tl(179)
            lblAdmin_stopreasons_machine_multi.Text = tlFensavo.Tl(6039)

            ' The stop-reason-group heading reuses 640 from its menu item.
            lblStopreason_group_head.Text = tlFensavo.Tl(640)
            lblStopreason_group_description.Text = tlFensavo.Tl(19) + " *"
            ' Id 199 labels group and id fields on many panels: here, and on the KPI-groups,
            ' pager-groups, document-groups, internal-activity-groups and consumption-tool-group
            ' panels.
            lblStopreason_group_id.Text = tlFensavo.Tl(199) + " *"
            lblStopreason_group_note.Text = tlFensavo.Tl(115)
            lblStopreason_group_code_order.Text = tlFensavo.Tl(264)
            ' Id 1598 is the same view-order-statistics caption used on the stop-reason panel.
            lblStopreason_group_view_order_statstics.Text = tlFensavo.Tl(1598)
            btnStopreason_group_cancel.Text = tlFensavo.Tl(484)
            btnStopreason_group_delete.Text = tlFensavo.Tl(281)
            btnStopreason_group_edit.Text = tlFensavo.Tl(506)
            btnStopreason_group_save.Text = tlFensavo.Tl(515)
            btnStopreason_group_update.Text = tlFensavo.Tl(169)
            lblStopreason_group_color.Text = tlFensavo.Tl(832)
            ' Id 239 appears here on its own. The two security panels append "(1-9) *" to it.
            lblStopReasonGroupUserLevel.Text = tlFensavo.Tl(239)

            'attention
            lblAttention_text.Text = tlFensavo.Tl(670)
            ' The attention text panel uses 367 and 368 for its two group boxes and 670 for its
            ' heading.
            gpbAttention_texts.Text = tlFensavo.Tl(367)
            ' Id 364 labels the text-id field in both groups, each time with a marker.
            lblAttention_text_text_id.Text = tlFensavo.Tl(364) + " *"
            ' Id 37 is also the second part of the consumption-tool supplier-name label.
            lblAttention_text_name.Text = tlFensavo.Tl(37) + " *"
            lblAttention_text_description.Text = tlFensavo.Tl(19)
            btnAttention_text_update.Text = tlFensavo.Tl(169)
            btnAttention_text_edit.Text = tlFensavo.Tl(506)
            btnAttention_text_save.Text = tlFensavo.Tl(515)
            btnAttention_text_delete.Text = tlFensavo.Tl(281)
            btnAttention_text_cancel.Text = tlFensavo.Tl(484)
            gpbAttention_text_content.Text = tlFensavo.Tl(368)
            lblAttention_text_content_text_id.Text = tlFensavo.Tl(364) + " *"
            lblAttention_text_content_text_1.Text = tlFensavo.Tl(366) + " 1"
            lblAttention_text_content_text_2.Text = tlFensavo.Tl(366) + " 2"
            lblAttention_text_content_text_3.Text = tlFensavo.Tl(366) + " 3"
            lblAttention_text_content_text_4.Text = tlFensavo.Tl(366) + " 4"
            lblAttention_text_content_text_5.Text = tlFensavo.Tl(366) + " 5"
            ' The start and stop dates, 457 and 458, also label the internal-activity-action date
            ' fields. The times, 462 and 463, match the daytype schedule fields.
            lblAttention_text_content_start_date.Text = tlFensavo.Tl(457)
            lblAttention_text_content_start_time.Text = tlFensavo.Tl(462)
            lblAttention_text_content_stop_date.Text = tlFensavo.Tl(458)
            lblAttention_text_content_stop_time.Text = tlFensavo.Tl(463)
            btnAttention_text_content_update.Text = tlFensavo.Tl(169)
            btnAttention_text_content_edit.Text = tlFensavo.Tl(506)
            btnAttention_text_content_save.Text = tlFensavo.Tl(515)
            btnAttention_text_content_delete.Text = tlFensavo.Tl(281)
            btnAttention_text_content_cancel.Text = tlFensavo.Tl(484)

            ' The slides heading joins 494 and 371.
            lblAttention_slides.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(371)
            lblAttention_slides_slide_type.Text = tlFensavo.Tl(808)
            lblAttention_slides_slide_id.Text = tlFensavo.Tl(373)
            lblAttention_slides_slide_content.Text = tlFensavo.Tl(374)
            lblAttention_slides_slide_heading.Text = tlFensavo.Tl(39)
            lblAttention_slides_slide_description.Text = tlFensavo.Tl(19)
            ' The four KPI labels share 761, with " 1" to " 4" appended.
            lblAttention_slides_KPI1.Text = tlFensavo.Tl(761) + " 1"
            lblAttention_slides_KPI2.Text = tlFensavo.Tl(761) + " 2"
            lblAttention_slides_KPI3.Text = tlFensavo.Tl(761) + " 3"
            lblAttention_slides_KPI4.Text = tlFensavo.Tl(761) + " 4"
            ' The backdrop labels use 1610 to 1612. The backdrop-path button below reuses 1610.
            lblAttention_slides_backdrop.Text = tlFensavo.Tl(1610)
            lblAttention_slides_backdropsize_height.Text = tlFensavo.Tl(1611)
            lblAttention_slides_backdropsize_width.Text = tlFensavo.Tl(1612)

            btnAttention_slides_backdrop_path.Text = tlFensavo.Tl(1610)
            btnAttention_slides_update.Text = tlFensavo.Tl(169)
            btnAttention_slides_cancel.Text = tlFensavo.Tl(484)
            btnAttention_slides_delete.Text = tlFensavo.Tl(281)
            btnAttention_slides_edit.Text = tlFensavo.Tl(506)
            btnAttention_slides_save.Text = tlFensavo.Tl(515)


            ' This label and the group box are built from the same pair, 494 and 379.
            lblAttention_slide_shows.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(379)
            gpbAttention_slide_show.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(379)
            lblAttention_slide_show_id.Text = tlFensavo.Tl(381)
            lblAttention_slide_show_description.Text = tlFensavo.Tl(19)
            btnAttention_slide_show_update.Text = tlFensavo.Tl(169)
            btnAttention_slide_show_cancel.Text = tlFensavo.Tl(484)
            btnAttention_slide_show_delete.Text = tlFensavo.Tl(281)
            btnAttention_slide_show_edit.Text = tlFensavo.Tl(506)
            btnAttention_slide_show_save.Text = tlFensavo.Tl(515)
            btnAttention_slide_show_show.Text = tlFensavo.Tl(516)
            ' The order group box uses 772. Its slide-id label reuses the slide-show id 379.
            gpbAttention_slide_show_order.Text = tlFensavo.Tl(772)
            lblAttention_slide_show_order_slide_id.Text = tlFensavo.Tl(379)
            lblAttention_slide_show_order_slide_order.Text = tlFensavo.Tl(382)
            lblAttention_slide_show_order_slide_content.Text = tlFensavo.Tl(374)
            lblAttention_slide_show_order_slide_heading.Text = tlFensavo.Tl(39)
            lblAttention_slide_show_order_slide_time.Text = tlFensavo.Tl(385)
            lblAttention_slide_show_order_slide_type_description.Text = tlFensavo.Tl(375)
            btnAttention_slide_show_order_update.Text = tlFensavo.Tl(169)
            btnAttention_slide_show_order_cancel.Text = tlFensavo.Tl(484)
            btnAttention_slide_show_order_delete.Text = tlFensavo.Tl(281)
            btnAttention_slide_show_order_edit.Text = tlFensavo.Tl(506)
            btnAttention_slide_show_order_save.Text = tlFensavo.Tl(515)


            'smart slides menu
            tsmiAttention_smartgrid.Text = tlFensavo.Tl(4769)
            ' The smart grid and chart items use 4769 and 4783. The four items below add a
            ' lower-cased suffix instead.
            tsmiAttention_smartchart.Text = tlFensavo.Tl(4783)
            ' The suffix word from id 11 is lower-cased with the current culture so it reads as
            ' part of the same phrase. The same suffix is added to the next three items.
            tsmiAttention_smart_gauge.Text = tlFensavo.Tl(4862) + " " + LCase(tlFensavo.Tl(11))
            tsmiAttention_smart_web.Text = tlFensavo.Tl(4863) + " " + LCase(tlFensavo.Tl(11))
            ' The fourpack item uses 4865 and the slide item uses 4864, so the id order and the
            ' menu order differ.
            tsmiAttention_smart_fourpack.Text = tlFensavo.Tl(4865) + " " + LCase(tlFensavo.Tl(11))
            tsmiAttention_smart_slide.Text = tlFensavo.Tl(4864) + " " + LCase(tlFensavo.Tl(11))

            'stopreasons category

            lblStopreason_categories.Text = tlFensavo.Tl(653)
            ' The stop-reason-category panel uses heading 653 and the same marked category id,
            ' 332, as the general category panel.
            lblStopreason_category_category.Text = tlFensavo.Tl(332) + " *"
            lblStopreason_category_description.Text = tlFensavo.Tl(19) + " *"
            lblStopreason_category_note.Text = tlFensavo.Tl(115)
            btnStopreason_category_cancel.Text = tlFensavo.Tl(484)
            btnStopreason_category_delete.Text = tlFensavo.Tl(281)
            btnStopreason_category_edit.Text = tlFensavo.Tl(506)
            btnStopreason_category_save.Text = tlFensavo.Tl(515)
            btnStopreason_category_update.Text = tlFensavo.Tl(169)

            'logbook category
            lblLog_book_category.Text = tlFensavo.Tl(542) + " - " + tlFensavo.Tl(692)
            ' The log-book-category fields carry no " *" markers, unlike the general category
            ' panel, which marks 332 and 19.
            lblLog_book_category_category.Text = tlFensavo.Tl(332)
            lblLog_book_category_description.Text = tlFensavo.Tl(19)
            lblLog_book_category_note.Text = tlFensavo.Tl(115)
            lblLog_book_category_location_mandatory.Text = tlFensavo.Tl(744)
            btnLog_book_category_cancel.Text = tlFensavo.Tl(484)
            btnLog_book_category_delete.Text = tlFensavo.Tl(281)
            btnLog_book_category_edit.Text = tlFensavo.Tl(506)
            btnLog_book_category_save.Text = tlFensavo.Tl(515)
            btnLog_book_category_update.Text = tlFensavo.Tl(169)

            'location
            gpbLog_book_location_location.Text = tlFensavo.Tl(573)
            ' The location and location-detail captions share 573, and the detail ones append 66.
            gpbLog_book_location_detail.Text = tlFensavo.Tl(573) + " " + tlFensavo.Tl(66)
            ' For entries P (494), L (573) and B (692) this heading reads "P L - B", with a hyphen
            ' between the location part and the log-book part.
            lblLog_book_locations.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(573) + " - " + tlFensavo.Tl(692)
            lblLog_book_location_location.Text = tlFensavo.Tl(573)
            lblLog_book_location_description.Text = tlFensavo.Tl(19)
            lblLog_book_location_note.Text = tlFensavo.Tl(115)
            lblLog_book_location_category.Text = tlFensavo.Tl(332)
            lblLog_book_location_detail_location.Text = tlFensavo.Tl(573)
            lblLog_book_location_detail.Text = tlFensavo.Tl(573) + " " + tlFensavo.Tl(66)
            lblLog_book_location_detail_description.Text = tlFensavo.Tl(19)
            lblLog_book_location_detail_notes.Text = tlFensavo.Tl(115)

            ' The location and detail buttons are interleaved here, but each set uses the same
            ' five ids.
            btnLog_book_location_cancel.Text = tlFensavo.Tl(484)
            btnLog_book_location_delete.Text = tlFensavo.Tl(281)
            btnLog_book_location_detail_cancel.Text = tlFensavo.Tl(484)
            btnLog_book_location_detail_delete.Text = tlFensavo.Tl(281)
            btnLog_book_location_detail_edit.Text = tlFensavo.Tl(506)
            btnLog_book_location_detail_save.Text = tlFensavo.Tl(515)
            btnLog_book_location_detail_update.Text = tlFensavo.Tl(169)
            btnLog_book_location_edit.Text = tlFensavo.Tl(506)
            btnLog_book_location_save.Text = tlFensavo.Tl(515)
            btnLog_book_location_update.Text = tlFensavo.Tl(169)

            'target
            lblTarget_overview.Text = tlFensavo.Tl(721)
            ' Only department 1 gets the " *" marker. Departments 2 to 5 show the plain caption
            ' with their number appended.
            lblTarget_overview_department1.Text = tlFensavo.Tl(2) + " 1 *"
            lblTarget_overview_department2.Text = tlFensavo.Tl(2) + " 2"
            lblTarget_overview_department3.Text = tlFensavo.Tl(2) + " 3"
            lblTarget_overview_department4.Text = tlFensavo.Tl(2) + " 4"
            lblTarget_overview_department5.Text = tlFensavo.Tl(2) + " 5"
            ' Id 722 is the target-id field shared with the target-detail panel.
            lblTarget_overview_description.Text = tlFensavo.Tl(19) + " *"
            lblTarget_overview_id.Text = tlFensavo.Tl(722) + " *"
            btnTarget_overview_cancel.Text = tlFensavo.Tl(484)
            btnTarget_overview_delete.Text = tlFensavo.Tl(281)
            btnTarget_overview_edit.Text = tlFensavo.Tl(506)
            btnTarget_overview_save.Text = tlFensavo.Tl(515)
            btnTarget_overview_update.Text = tlFensavo.Tl(169)

            'target_detail
            lblTarget_detail.Text = tlFensavo.Tl(723)
            ' Every target-detail field is marked except the shift-length label, which uses 736.
            lblTarget_detail_date.Text = tlFensavo.Tl(41) + " *"
            lblTarget_detail_id.Text = tlFensavo.Tl(722) + " *"
            lblTarget_detail_shift_code.Text = tlFensavo.Tl(245) + " *"
            lblTarget_detail_target_hour_scrap.Text = tlFensavo.Tl(724) + " *"
            lblTarget_detail_target_hours.Text = tlFensavo.Tl(725) + " *"
            lblTarget_detail_time.Text = tlFensavo.Tl(27) + " *"
            lblTarget_detail_target_shift_length.Text = tlFensavo.Tl(736)
            btnTarget_detail_cancel.Text = tlFensavo.Tl(484)
            btnTarget_detail_delete.Text = tlFensavo.Tl(281)
            btnTarget_detail_edit.Text = tlFensavo.Tl(506)
            btnTarget_detail_save.Text = tlFensavo.Tl(515)
            btnTarget_detail_update.Text = tlFensavo.Tl(169)

            'machine_priority
            lblMachine_priority_head.Text = tlFensavo.Tl(750)
            ' Id 702 is the same entry that follows id 1 in the machine-priority menu item and in
            ' the user's machine-priority label.
            lblMachine_priority_code.Text = tlFensavo.Tl(702) + " *"
            lblMachine_priority_description.Text = tlFensavo.Tl(19) + " *"
            lblMachine_priority_symbol.Text = tlFensavo.Tl(751) + " *"
            btnMachine_priority_cancel.Text = tlFensavo.Tl(484)
            btnMachine_priority_delete.Text = tlFensavo.Tl(281)
            btnMachine_priority_edit.Text = tlFensavo.Tl(506)
            btnMachine_priority_save.Text = tlFensavo.Tl(515)
            btnMachine_priority_update.Text = tlFensavo.Tl(169)

            'scrap_reason_category
            lblScrap_reason_category_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(774)
            ' The scrap-reason-category fields have no markers. Their heading joins 494 and 774.
            lblScrap_reason_category_code.Text = tlFensavo.Tl(774)
            lblScrap_reason_category_description.Text = tlFensavo.Tl(19)
            lblScrap_reason_category_notes.Text = tlFensavo.Tl(115)
            btnScrap_reason_category_cancel.Text = tlFensavo.Tl(484)
            btnScrap_reason_category_delete.Text = tlFensavo.Tl(281)
            btnScrap_reason_category_edit.Text = tlFensavo.Tl(506)
            btnScrap_reason_category_save.Text = tlFensavo.Tl(515)
            btnScrap_reason_category_update.Text = tlFensavo.Tl(169)

            'tool type
            tsmiChange_tool_ID.Text = tlFensavo.Tl(5220)
            ' The tool-type heading joins 494 and 775. The tool-type label uses 775 alone, the
            ' same as the tool-type menu item.
            lblTool_type_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(775)
            lblTool_type.Text = tlFensavo.Tl(775)
            lblTool_type_description.Text = tlFensavo.Tl(19)
            lblTool_type_mode.Text = tlFensavo.Tl(782)
            btnTool_type_cancel.Text = tlFensavo.Tl(484)
            btnTool_type_delete.Text = tlFensavo.Tl(281)
            btnTool_type_edit.Text = tlFensavo.Tl(506)
            btnTool_type_save.Text = tlFensavo.Tl(515)
            btnTool_type_update.Text = tlFensavo.Tl(169)

            'parts
            tabpDefine_parts_subpage_1.Text = tlFensavo.Tl(6425)
            tabpDefine_parts_subpage_2.Text = tlFensavo.Tl(6426)
            tabpDefine_parts_subpage_3.Text = tlFensavo.Tl(6427)
            tabpDefine_parts_subpage_4.Text = tlFensavo.Tl(6428)
            tabpDefine_parts_subpage_5.Text = tlFensavo.Tl(6429)
            tabpDefine_parts_subpage_6.Text = tlFensavo.Tl(6430)
            tabpDefine_parts_subpage_7.Text = tlFensavo.Tl(6431)
            tabpDefine_parts_subpage_8.Text = tlFensavo.Tl(6432)
            tabpDefine_parts_subpage_9.Text = tlFensavo.Tl(6433)
            tabpDefine_parts_subpage_10.Text = tlFensavo.Tl(6434)
            tabpDefine_parts_subpage_11.Text = tlFensavo.Tl(6435)

            lblQuantity_per_package.Text = tlFensavo.Tl(6700)
            lblParts.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(473)
            ' The operation name and number use 814 and 603. Id 603 is also the operation-number
            ' label of the consumption-tool combination.
            lblParts_op_name.Text = tlFensavo.Tl(814) + " *"
            lblParts_op_no.Text = tlFensavo.Tl(603) + " *"
            ' The part description (394) and part number (393) use adjacent ids. Id 393 is also
            ' used by the checklist and consumption-tool-combination part labels.
            lblParts_part_description.Text = tlFensavo.Tl(394) + " *"
            lblParts_part_type.Text = tlFensavo.Tl(3646)
            lblParts_machine_id.Text = tlFensavo.Tl(1)
            lblParts_part_no.Text = tlFensavo.Tl(393) + " *"
            ' The unit in parentheses comes from a separate table entry (id 633). The brackets and
            ' the marker are added in code.
            lblParts_planned_setup_time.Text = tlFensavo.Tl(954) + " (" + tlFensavo.Tl(633) + ") *"
            ' Planned speed, 967, sits next to planned unit time, 966, but gets no unit suffix.
            lblParts_planned_speed.Text = tlFensavo.Tl(967) + " *"
            ' This caption follows the same pattern as the setup-time label, with the unit from id
            ' 927. Id 927 is also used in the countdown caption of the stop-reason panel.
            lblParts_planned_unit_time.Text = tlFensavo.Tl(966) + " (" + tlFensavo.Tl(927) + ") *"
            ' Quantity per cycle and capacity factor use 816 and 817, both marked. The machines
            ' panel's capacity-factor label uses 1728 instead.
            lblParts_quantity_per_cycle.Text = tlFensavo.Tl(816) + " *"
            lblParts_capacity_factor.Text = tlFensavo.Tl(817) + " *"
            lblParts_setup_info.Text = tlFensavo.Tl(1324)
            btnParts_cancel.Text = tlFensavo.Tl(484)
            btnParts_delete.Text = tlFensavo.Tl(281)
            btnParts_edit.Text = tlFensavo.Tl(506)
            btnParts_save.Text = tlFensavo.Tl(515)
            btnParts_update.Text = tlFensavo.Tl(169)
            ' This header reuses the department id 2 without a marker.
            lblParts_department_header.Text = tlFensavo.Tl(2)
            ' The man-factor labels use 4021 for run and 4020 for setup.
            lblParts_man_factor_run.Text = tlFensavo.Tl(4021)
            lblParts_man_factor_setup.Text = tlFensavo.Tl(4020)
            lblYearly_quantity.Text = tlFensavo.Tl(5324)
            ' Id 777 is shared with the consumption-tool id label.
            lblTool_id.Text = tlFensavo.Tl(777)
            ' The alternative-unit factors use 6147 and 6148. The unit labels below use 5001 with
            ' " 1" and " 2" appended.
            lblParts_alternative_unit_recalc_factor.Text = tlFensavo.Tl(6147)
            lblParts_alternative_unit2_recalc_factor.Text = tlFensavo.Tl(6148)
            lblPart_alternative_unit1.Text = tlFensavo.Tl(5001) + " 1"
            lblPart_alternative_unit2.Text = tlFensavo.Tl(5001) + " 2"
            lblPart_default_unit.Text = tlFensavo.Tl(6207)
            ' Part-info labels 1 to 10 use ids 2297 to 2306, which is 2296 + n. Label 5, for
            ' example, uses 2301.
            lblDefine_parts_partinfo_1.Text = tlFensavo.Tl(2297)
            lblDefine_parts_partinfo_2.Text = tlFensavo.Tl(2298)
            lblDefine_parts_partinfo_3.Text = tlFensavo.Tl(2299)
            lblDefine_parts_partinfo_4.Text = tlFensavo.Tl(2300)
            lblDefine_parts_partinfo_5.Text = tlFensavo.Tl(2301)
            lblDefine_parts_partinfo_6.Text = tlFensavo.Tl(2302)
            lblDefine_parts_partinfo_7.Text = tlFensavo.Tl(2303)
            lblDefine_parts_partinfo_8.Text = tlFensavo.Tl(2304)
            lblDefine_parts_partinfo_9.Text = tlFensavo.Tl(2305)
            lblDefine_parts_partinfo_10.Text = tlFensavo.Tl(2306)
            ' Labels 11 to 25 come from a second id range, 4612 to 4626, which is 4601 + n. Label
            ' 11 uses 4612 and label 25 uses 4626.
            lblDefine_parts_partinfo_11.Text = tlFensavo.Tl(4612)
            lblDefine_parts_partinfo_12.Text = tlFensavo.Tl(4613)
            lblDefine_parts_partinfo_13.Text = tlFensavo.Tl(4614)
            lblDefine_parts_partinfo_14.Text = tlFensavo.Tl(4615)
            lblDefine_parts_partinfo_15.Text = tlFensavo.Tl(4616)
            lblDefine_parts_partinfo_16.Text = tlFensavo.Tl(4617)
            lblDefine_parts_partinfo_17.Text = tlFensavo.Tl(4618)
            lblDefine_parts_partinfo_18.Text = tlFensavo.Tl(4619)
            lblDefine_parts_partinfo_19.Text = tlFensavo.Tl(4620)
            lblDefine_parts_partinfo_20.Text = tlFensavo.Tl(4621)
            lblDefine_parts_partinfo_21.Text = tlFensavo.Tl(4622)
            lblDefine_parts_partinfo_22.Text = tlFensavo.Tl(4623)
            lblDefine_parts_partinfo_23.Text = tlFensavo.Tl(4624)
            lblDefine_parts_partinfo_24.Text = tlFensavo.Tl(4625)
            lblDefine_parts_partinfo_25.Text = tlFensavo.Tl(4626)
            ' Labels 26 to 100 use ids 6350 to 6424, which is 6324 + n. Label 26 uses 6350 and
            ' label 100 uses 6424. The next id, 6425, already belongs to sub-page tab 1, so an
            ' extra label cannot simply take the next number in this range.
            lblDefine_parts_partinfo_26.Text = tlFensavo.Tl(6350)
            lblDefine_parts_partinfo_27.Text = tlFensavo.Tl(6351)
            lblDefine_parts_partinfo_28.Text = tlFensavo.Tl(6352)
            lblDefine_parts_partinfo_29.Text = tlFensavo.Tl(6353)
            lblDefine_parts_partinfo_30.Text = tlFensavo.Tl(6354)
            lblDefine_parts_partinfo_31.Text = tlFensavo.Tl(6355)
            lblDefine_parts_partinfo_32.Text = tlFensavo.Tl(6356)
            lblDefine_parts_partinfo_33.Text = tlFensavo.Tl(6357)
            lblDefine_parts_partinfo_34.Text = tlFensavo.Tl(6358)
            lblDefine_parts_partinfo_35.Text = tlFensavo.Tl(6359)
            lblDefine_parts_partinfo_36.Text = tlFensavo.Tl(6360)
            lblDefine_parts_partinfo_37.Text = tlFensavo.Tl(6361)
            lblDefine_parts_partinfo_38.Text = tlFensavo.Tl(6362)
            lblDefine_parts_partinfo_39.Text = tlFensavo.Tl(6363)
            lblDefine_parts_partinfo_40.Text = tlFensavo.Tl(6364)
            lblDefine_parts_partinfo_41.Text = tlFensavo.Tl(6365)
            lblDefine_parts_partinfo_42.Text = tlFensavo.Tl(6366)
            lblDefine_parts_partinfo_43.Text = tlFensavo.Tl(6367)
            lblDefine_parts_partinfo_44.Text = tlFensavo.Tl(6368)
            lblDefine_parts_partinfo_45.Text = tlFensavo.Tl(6369)
            lblDefine_parts_partinfo_46.Text = tlFensavo.Tl(6370)
            lblDefine_parts_partinfo_47.Text = tlFensavo.Tl(6371)
            lblDefine_parts_partinfo_48.Text = tlFensavo.Tl(6372)
            lblDefine_parts_partinfo_49.Text = tlFensavo.Tl(6373)
            lblDefine_parts_partinfo_50.Text = tlFensavo.Tl(6374)
            lblDefine_parts_partinfo_51.Text = tlFensavo.Tl(6375)
            lblDefine_parts_partinfo_52.Text = tlFensavo.Tl(6376)
            lblDefine_parts_partinfo_53.Text = tlFensavo.Tl(6377)
            lblDefine_parts_partinfo_54.Text = tlFensavo.Tl(6378)
            lblDefine_parts_partinfo_55.Text = tlFensavo.Tl(6379)
            lblDefine_parts_partinfo_56.Text = tlFensavo.Tl(6380)
            lblDefine_parts_partinfo_57.Text = tlFensavo.Tl(6381)
            lblDefine_parts_partinfo_58.Text = tlFensavo.Tl(6382)
            lblDefine_parts_partinfo_59.Text = tlFensavo.Tl(6383)
            lblDefine_parts_partinfo_60.Text = tlFensavo.Tl(6384)
            lblDefine_parts_partinfo_61.Text = tlFensavo.Tl(6385)
            lblDefine_parts_partinfo_62.Text = tlFensavo.Tl(6386)
            lblDefine_parts_partinfo_63.Text = tlFensavo.Tl(6387)
            lblDefine_parts_partinfo_64.Text = tlFensavo.Tl(6388)
            lblDefine_parts_partinfo_65.Text = tlFensavo.Tl(6389)
            lblDefine_parts_partinfo_66.Text = tlFensavo.Tl(6390)
            lblDefine_parts_partinfo_67.Text = tlFensavo.Tl(6391)
            lblDefine_parts_partinfo_68.Text = tlFensavo.Tl(6392)
            lblDefine_parts_partinfo_69.Text = tlFensavo.Tl(6393)
            lblDefine_parts_partinfo_70.Text = tlFensavo.Tl(6394)
            lblDefine_parts_partinfo_71.Text = tlFensavo.Tl(6395)
            lblDefine_parts_partinfo_72.Text = tlFensavo.Tl(6396)
            lblDefine_parts_partinfo_73.Text = tlFensavo.Tl(6397)
            lblDefine_parts_partinfo_74.Text = tlFensavo.Tl(6398)
            lblDefine_parts_partinfo_75.Text = tlFensavo.Tl(6399)
            lblDefine_parts_partinfo_76.Text = tlFensavo.Tl(6400)
            lblDefine_parts_partinfo_77.Text = tlFensavo.Tl(6401)
            lblDefine_parts_partinfo_78.Text = tlFensavo.Tl(6402)
            lblDefine_parts_partinfo_79.Text = tlFensavo.Tl(6403)
            lblDefine_parts_partinfo_80.Text = tlFensavo.Tl(6404)
            lblDefine_parts_partinfo_81.Text = tlFensavo.Tl(6405)
            lblDefine_parts_partinfo_82.Text = tlFensavo.Tl(6406)
            lblDefine_parts_partinfo_83.Text = tlFensavo.Tl(6407)
            lblDefine_parts_partinfo_84.Text = tlFensavo.Tl(6408)
            lblDefine_parts_partinfo_85.Text = tlFensavo.Tl(6409)
            lblDefine_parts_partinfo_86.Text = tlFensavo.Tl(6410)
            lblDefine_parts_partinfo_87.Text = tlFensavo.Tl(6411)
            lblDefine_parts_partinfo_88.Text = tlFensavo.Tl(6412)
            lblDefine_parts_partinfo_89.Text = tlFensavo.Tl(6413)
            lblDefine_parts_partinfo_90.Text = tlFensavo.Tl(6414)
            lblDefine_parts_partinfo_91.Text = tlFensavo.Tl(6415)
            lblDefine_parts_partinfo_92.Text = tlFensavo.Tl(6416)
            lblDefine_parts_partinfo_93.Text = tlFensavo.Tl(6417)
            lblDefine_parts_partinfo_94.Text = tlFensavo.Tl(6418)
            lblDefine_parts_partinfo_95.Text = tlFensavo.Tl(6419)
            lblDefine_parts_partinfo_96.Text = tlFensavo.Tl(6420)
            lblDefine_parts_partinfo_97.Text = tlFensavo.Tl(6421)
            lblDefine_parts_partinfo_98.Text = tlFensavo.Tl(6422)
            lblDefine_parts_partinfo_99.Text = tlFensavo.Tl(6423)
            lblDefine_parts_partinfo_100.Text = tlFensavo.Tl(6424)
            ' The full-scrap label is set after all hundred part-info labels, so it is translated
            ' only if each of those lookups succeeds.
            lblParts_full_scrap_qty.Text = tlFensavo.Tl(668)

            'part type
            lblPart_type_header.Text = tlFensavo.Tl(2965)
            ' The part-type notes use 638, the same id as the eTouch-menu notes label, instead of
            ' the 115 that most panels use.
            lblPart_type_description.Text = tlFensavo.Tl(19) + " *"
            lblPart_type_note.Text = tlFensavo.Tl(638)
            ' The part-type id field uses 3386, while the parts panel's part-type label uses 3646.
            lblPart_type_id.Text = tlFensavo.Tl(3386) + " *"
            btnPart_type_update.Text = tlFensavo.Tl(169)
            btnPart_type_edit.Text = tlFensavo.Tl(506)
            btnPart_type_delete.Text = tlFensavo.Tl(281)
            btnPart_type_save.Text = tlFensavo.Tl(515)
            btnPart_type_cancel.Text = tlFensavo.Tl(484)

            'Order types
            lblOrder_types_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(831)
            ' Id 831 is also the log-book order-types menu item and the second part of this
            ' panel's heading.
            lblOrder_types_id.Text = tlFensavo.Tl(831) + " *"
            lblOrder_types_description.Text = tlFensavo.Tl(19) + " *"
            lblOrder_types_note.Text = tlFensavo.Tl(115)
            btnOrder_types_cancel.Text = tlFensavo.Tl(484)
            btnOrder_types_delete.Text = tlFensavo.Tl(281)
            btnOrder_types_edit.Text = tlFensavo.Tl(506)
            btnOrder_types_save.Text = tlFensavo.Tl(515)
            btnOrder_types_update.Text = tlFensavo.Tl(169)


            'Color
            lblColor_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(832)
            ' Id 832 is both the second part of the heading and the marked id field.
            lblColor_id.Text = tlFensavo.Tl(832) + " *"
            lblColor_description.Text = tlFensavo.Tl(19) + " *"
            lblColor_note.Text = tlFensavo.Tl(115)
            btnColor_cancel.Text = tlFensavo.Tl(484)
            btnColor_delete.Text = tlFensavo.Tl(281)
            btnColor_edit.Text = tlFensavo.Tl(506)
            btnColor_save.Text = tlFensavo.Tl(515)
            btnColor_update.Text = tlFensavo.Tl(169)



            ' The cabin heading uses 840 and its id field uses 839. The cabin menu item uses 842.
            lblCabin_head.Text = tlFensavo.Tl(840)
            lblCabin_id.Text = tlFensavo.Tl(839) + " *"
            lblCabin_description.Text = tlFensavo.Tl(19) + " *"
            lblCabin_application.Text = tlFensavo.Tl(413)
            ' Id 856 is also the MQTT port label.
            lblCabin_port.Text = tlFensavo.Tl(856)
            lblCabin_server_id.Text = tlFensavo.Tl(857)
            btnCabin_cancel.Text = tlFensavo.Tl(484)
            btnCabin_delete.Text = tlFensavo.Tl(281)
            btnCabin_edit.Text = tlFensavo.Tl(506)
            btnCabin_save.Text = tlFensavo.Tl(515)
            btnCabin_update.Text = tlFensavo.Tl(169)

            'machine_postion
            lblMachine_position_head.Text = tlFensavo.Tl(844)
            ' The machine group box joins 172 and 1. The chooser label and the machine field use 1
            ' alone, and only the field has a marker.
            gpbMachine_position_machine.Text = tlFensavo.Tl(172) + " " + tlFensavo.Tl(1)
            lblMachine_position_chose_machine.Text = tlFensavo.Tl(1)
            lblMachine_position_desciption.Text = tlFensavo.Tl(19) + " *"
            lblMachine_position_machine.Text = tlFensavo.Tl(1) + " *"
            ' Id 846 is the tool-position caption shared with the combination group's position
            ' label.
            lblMachine_position_tool_position.Text = tlFensavo.Tl(846)
            btnMachine_position_show_machine.Text = tlFensavo.Tl(516)
            btnMachine_position_cancel.Text = tlFensavo.Tl(484)
            btnMachine_position_delete.Text = tlFensavo.Tl(281)
            btnMachine_position_edit.Text = tlFensavo.Tl(506)
            btnMachine_position_save.Text = tlFensavo.Tl(515)
            btnMachine_position_update.Text = tlFensavo.Tl(169)

            'consumption_tool
            lblConsumption_tool_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(841)
            lblConsumption_tool_cost.Text = tlFensavo.Tl(776)
            lblConsumption_tool_description.Text = tlFensavo.Tl(19)
            lblConsumption_tool_group.Text = tlFensavo.Tl(905)
            lblConsumption_tool_id.Text = tlFensavo.Tl(777)
            lblConsumption_tool_storage.Text = tlFensavo.Tl(1325)
            lblConsumption_tool_supplier_id.Text = tlFensavo.Tl(781)
            ' The supplier id and name share the first part, 781, and the name label appends 37.
            lblConsumption_tool_supplier_name.Text = tlFensavo.Tl(781) + " " + tlFensavo.Tl(37)
            btnConsumption_tool_cancel.Text = tlFensavo.Tl(484)
            btnConsumption_tool_delete.Text = tlFensavo.Tl(281)
            btnConsumption_tool_edit.Text = tlFensavo.Tl(506)
            btnConsumption_tool_save.Text = tlFensavo.Tl(515)
            btnConsumption_tool_update.Text = tlFensavo.Tl(169)

            'consumption_tool_group
            lblConsumption_tool_group_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(1326)
            lblConsumption_tool_group_description.Text = tlFensavo.Tl(19)
            ' The group id field uses 199, as on the other group panels, but without a marker.
            lblConsumption_tool_group_id.Text = tlFensavo.Tl(199)
            btnConsumption_tool_group_cancel.Text = tlFensavo.Tl(484)
            btnConsumption_tool_group_delete.Text = tlFensavo.Tl(281)
            btnConsumption_tool_group_edit.Text = tlFensavo.Tl(506)
            btnConsumption_tool_group_save.Text = tlFensavo.Tl(515)
            btnConsumption_tool_group_update.Text = tlFensavo.Tl(169)

            'consumption_tool_combination
            lblConsumption_tool_combination_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(1336)
            lblConsumption_tool_combination_machine_id.Text = tlFensavo.Tl(1)
            lblConsumption_tool_combination_part_no.Text = tlFensavo.Tl(393)
            lblConsumption_tool_combination_op_number.Text = tlFensavo.Tl(603)
            btnConsumption_tool_combination_show.Text = tlFensavo.Tl(516)

            ' The machine-part group uses 1381 to 1384, 1478, 1479 and 1486, assigned out of
            ' numeric order, and it has only an update button.
            gpbConsumption_tool_combination_machine_part.Text = tlFensavo.Tl(1381)
            lblConsumption_tool_combination_machine_part_ups.Text = tlFensavo.Tl(1486)
            lblConsumption_tool_combination_machine_part_dimension.Text = tlFensavo.Tl(1382)
            lblConsumption_tool_combination_machine_part_ejectors.Text = tlFensavo.Tl(1383)
            lblConsumption_tool_combination_machine_part_setup.Text = tlFensavo.Tl(1384)
            lblConsumption_tool_combination_machine_part_magasin_part_length.Text = tlFensavo.Tl(1478)
            lblConsumption_tool_combination_machine_part_magasin_facing_length.Text = tlFensavo.Tl(1479)
            btnConsumption_tool_combination_machine_part_update.Text = tlFensavo.Tl(169)


            gpbConsumption_tool_combination.Text = tlFensavo.Tl(1336)
            lblConsumption_tool_combination_position.Text = tlFensavo.Tl(846)
            ' Only the first tool label is numbered. The holder, interval and note fields that
            ' follow use their own ids.
            lblConsumption_tool_combination_tool_1.Text = tlFensavo.Tl(704) + " 1"
            lblConsumption_tool_combination_base_holder.Text = tlFensavo.Tl(1337)
            lblConsumption_tool_combination_steel_holder.Text = tlFensavo.Tl(1339)
            lblConsumption_tool_combination_intervall.Text = tlFensavo.Tl(1338)
            ' This note label uses id 19, which elsewhere captions description fields.
            lblConsumption_tool_combination_note.Text = tlFensavo.Tl(19)
            lblConsumption_tool_combination_comp_no.Text = tlFensavo.Tl(1341)
            lblConsumption_tool_combination_comp_note.Text = tlFensavo.Tl(1386)
            ' The axis letters x, y and z are literals appended to one shared caption, id 704.
            lblConsumption_tool_combination_l1.Text = tlFensavo.Tl(704) + " x"
            lblConsumption_tool_combination_l2.Text = tlFensavo.Tl(704) + " y"
            lblConsumption_tool_combination_l3.Text = tlFensavo.Tl(704) + " z"
            ' Id 361 is the widely shared type caption. Ids 1295 and 1379 label the cut position
            ' and the radius.
            lblConsumption_tool_combination_type.Text = tlFensavo.Tl(361)
            lblConsumption_tool_combination_cut_position.Text = tlFensavo.Tl(1295)
            lblConsumption_tool_combination_radie.Text = tlFensavo.Tl(1379)
            btnConsumption_tool_combination_cancel.Text = tlFensavo.Tl(484)
            btnConsumption_tool_combination_delete.Text = tlFensavo.Tl(281)
            btnConsumption_tool_combination_edit.Text = tlFensavo.Tl(506)
            btnConsumption_tool_combination_save.Text = tlFensavo.Tl(515)
            btnConsumption_tool_combination_show.Text = tlFensavo.Tl(516)
            btnConsumption_tool_combination_update.Text = tlFensavo.Tl(169)

            'eTouch_menu
            lbleTouch_menu_head.Text = tlFensavo.Tl(854)
            ' The eTouch-menu labels reuse ids from other parts of the form, such as 841, 1, 3,
            ' 423 and 871, so a change to those entries shows up here too.
            lbleTouch_menu_consumption_tool.Text = tlFensavo.Tl(841)
            lbleTouch_menu_machine.Text = tlFensavo.Tl(1)
            lbleTouch_menu_machine_list.Text = tlFensavo.Tl(587)
            lbleTouch_menu_notes.Text = tlFensavo.Tl(638)
            lbleTouch_menu_other.Text = tlFensavo.Tl(572)
            lbleTouch_menu_overview.Text = tlFensavo.Tl(3)
            lbleTouch_menu_print.Text = tlFensavo.Tl(426)
            lbleTouch_menu_scrap.Text = tlFensavo.Tl(65)
            lbleTouch_menu_statistics.Text = tlFensavo.Tl(446)
            lbleTouch_menu_stop_reason.Text = tlFensavo.Tl(423)
            lbleTouch_menu_material.Text = tlFensavo.Tl(699)
            lbleTouch_menu_good_qty.Text = tlFensavo.Tl(588)
            lbleTouch_menu_document.Text = tlFensavo.Tl(871)
            lbleTouch_menu_traceability.Text = tlFensavo.Tl(886)
            lbleTouch_menu_label.Text = tlFensavo.Tl(1178)
            lbleTouch_menu_friend.Text = tlFensavo.Tl(1182)
            lbleTouch_menu_show_order.Text = tlFensavo.Tl(1183)
            lbleTouch_menu_part_question.Text = tlFensavo.Tl(1344)
            ' This panel has only cancel, edit and update buttons, using the same ids as
            ' elsewhere.
            btneTouch_menu_cancel.Text = tlFensavo.Tl(484)
            btneTouch_menu_edit.Text = tlFensavo.Tl(506)
            btneTouch_menu_update.Text = tlFensavo.Tl(169)

            'document viewer
            lblDocumentviewer.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(873)
            ' The folder and type fields are marked. The path button uses 877, which is also the
            ' checklist document-path label and the label-types path caption.
            lblDocumentviewer_folder.Text = tlFensavo.Tl(874) + " *"
            lblDocumentviewer_type.Text = tlFensavo.Tl(361) + " *"
            btnDocumentviewer_path.Text = tlFensavo.Tl(877)
            btnDocumentviewer_cancel.Text = tlFensavo.Tl(484)
            btnDocumentviewer_update.Text = tlFensavo.Tl(169)

            'internal_activity_types
            lblInternal_activity_types_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(896)
            ' The internal-activity-types panel uses 896 in its heading and 897 for its code. The
            ' function field's 1031 comes just before the user panel's 1032 and 1033.
            lblInternal_activity_types_code.Text = tlFensavo.Tl(897) + " *"
            lblInternal_activity_types_description.Text = tlFensavo.Tl(19) + " *"
            lblInternal_activity_types_function.Text = tlFensavo.Tl(1031) + " *"
            btnInternal_activity_types_cancel.Text = tlFensavo.Tl(484)
            btnInternal_activity_types_delete.Text = tlFensavo.Tl(281)
            btnInternal_activity_types_edit.Text = tlFensavo.Tl(506)
            btnInternal_activity_types_save.Text = tlFensavo.Tl(515)
            btnInternal_activity_types_update.Text = tlFensavo.Tl(169)

            'internal_activity_actions
            lblInternal_activity_actions_head.Text = tlFensavo.Tl(900)
            lblInternal_activity_actions_description.Text = tlFensavo.Tl(19) + " *"
            ' The "(min)" unit is a fixed literal, so it is not translated.
            lblInternal_activity_actions_duration.Text = tlFensavo.Tl(389) + " (min)"
            ' The message-to group box uses 1014. The e-mail, pager-group, pager-id and SMS fields
            ' inside it use 131, 830, 829 and 99.
            gpbInternal_activity_actions_message_to.Text = tlFensavo.Tl(1014)
            lblInternal_activity_actions_email.Text = tlFensavo.Tl(131)
            lblInternal_activity_actions_id.Text = tlFensavo.Tl(901) + " *"
            lblInternal_activity_actions_pager_group.Text = tlFensavo.Tl(830)
            lblInternal_activity_actions_pager_id.Text = tlFensavo.Tl(829)
            lblInternal_activity_actions_sms.Text = tlFensavo.Tl(99)
            lblInternal_activity_actions_group.Text = tlFensavo.Tl(905) + " *"
            lblInternal_activity_actions_type.Text = tlFensavo.Tl(361) + " *"
            lblInternal_activity_actions_schema.Text = tlFensavo.Tl(978)
            lblInternal_activity_actions_checklist.Text = tlFensavo.Tl(940)
            ' The rules, create-for and frequency captions use 1007, 1008 and 1006. Id 1006 is
            ' also the frequency field on the schedule-lines panel.
            lblInternal_activity_actions_rules.Text = tlFensavo.Tl(1007) + " *"
            gpbInternal_activity_actions_create_for.Text = tlFensavo.Tl(1008)
            lblInternal_activity_actions_frequency.Text = tlFensavo.Tl(1006) + " *"
            ' The selection group reuses the department, zone, category and machine ids 2, 331,
            ' 332 and 1, without markers.
            gpbInternal_activity_actions_selection.Text = tlFensavo.Tl(480)
            lblInternal_activity_actions_department.Text = tlFensavo.Tl(2)
            lblInternal_activity_actions_zone.Text = tlFensavo.Tl(331)
            lblInternal_activity_actions_category.Text = tlFensavo.Tl(332)
            lblInternal_activity_actions_machine.Text = tlFensavo.Tl(1)
            ' The start and end dates reuse 457 and 458 from the attention text-content panel,
            ' here with markers.
            lblInternal_activity_actions_start_date.Text = tlFensavo.Tl(457) + " *"
            lblInternal_activity_actions_end_date.Text = tlFensavo.Tl(458) + " *"
            btnInternal_activity_actions_cancel.Text = tlFensavo.Tl(484)
            btnInternal_activity_actions_delete.Text = tlFensavo.Tl(281)
            btnInternal_activity_actions_edit.Text = tlFensavo.Tl(506)
            btnInternal_activity_actions_save.Text = tlFensavo.Tl(515)
            btnInternal_activity_actions_update.Text = tlFensavo.Tl(169)

            'internal_activity_groups
            lblInternal_activity_groups_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(904)
            ' The internal-activity-groups heading is 494 plus 904. The id (199) and description
            ' (19) fields are both marked.
            lblInternal_activity_groups_id.Text = tlFensavo.Tl(199) + " *"
            lblInternal_activity_groups_description.Text = tlFensavo.Tl(19) + " *"
            btnInternal_activity_group_cancel.Text = tlFensavo.Tl(484)
            btnInternal_activity_group_delete.Text = tlFensavo.Tl(281)
            btnInternal_activity_group_edit.Text = tlFensavo.Tl(506)
            btnInternal_activity_group_save.Text = tlFensavo.Tl(515)
            btnInternal_activity_group_update.Text = tlFensavo.Tl(169)

            'KPI KPI
            lblKPI_KPI_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(761)
            ' The KPI code field and the KPI menu items share id 761.
            lblKPI_KPI_code.Text = tlFensavo.Tl(761) + " *"
            lblKPI_KPI_description.Text = tlFensavo.Tl(19) + " *"
            lblKPI_KPI_unit.Text = tlFensavo.Tl(906) + " *"
            lblKPI_KPI_target.Text = tlFensavo.Tl(729) + " *"
            lblKPI_KPI_owner.Text = tlFensavo.Tl(778) + " *"
            ' The "2" is appended with no space before it, unlike the numbered captions elsewhere,
            ' so it appears directly after the translated word.
            lblKPI_KPI_owner2.Text = tlFensavo.Tl(778) + "2 *"
            lblKPI_KPI_group.Text = tlFensavo.Tl(199) + " *"
            lblKPI_KPI_view_order.Text = tlFensavo.Tl(264) + " *"
            lblKPI_KPI_notes.Text = tlFensavo.Tl(115)
            ' The level fields reuse the five level ids, 1133 and 1114 to 1117, with markers.
            ' These are the same ids as the level menu items.
            lblKPI_KPI_A_level.Text = tlFensavo.Tl(1133) + " *"
            lblKPI_KPI_B_level.Text = tlFensavo.Tl(1114) + " *"
            lblKPI_KPI_C_level.Text = tlFensavo.Tl(1115) + " *"
            lblKPI_KPI_stakeholder_level.Text = tlFensavo.Tl(1116) + " *"
            lblKPI_KPI_process_level.Text = tlFensavo.Tl(1117) + " *"
            lblKPI_KPI_show_value.Text = tlFensavo.Tl(1130)
            ' The target, trend and value colour labels each end with 832. For entries T (729) and
            ' C (832) the first reads "T C".
            lblKPI_KPI_target_color.Text = tlFensavo.Tl(729) + " " + tlFensavo.Tl(832)
            lblKPI_KPI_trend_color.Text = tlFensavo.Tl(1131) + " " + tlFensavo.Tl(832)
            lblKPI_KPI_value_color.Text = tlFensavo.Tl(921) + " " + tlFensavo.Tl(832)
            ' The min and max y-value labels use 1129 and 1128, so the max caption has the lower
            ' id.
            lblKPI_KPI_min_y_value.Text = tlFensavo.Tl(1129)
            lblKPI_KPI_max_y_value.Text = tlFensavo.Tl(1128)
            lblKPI_KPI_value_should_be.Text = tlFensavo.Tl(1132)
            lblKPI_KPI_formula.Text = tlFensavo.Tl(1146)
            lblKPI_KPI_formula_decimals.Text = tlFensavo.Tl(1147)
            ' The four value-heading labels use 1148 to 1151 for w, x, y and z, in order.
            lblKPI_KPI_value_heading_w.Text = tlFensavo.Tl(1148)
            lblKPI_KPI_value_heading_x.Text = tlFensavo.Tl(1149)
            lblKPI_KPI_value_heading_y.Text = tlFensavo.Tl(1150)
            lblKPI_KPI_value_heading_z.Text = tlFensavo.Tl(1151)
            lblKPI_KPI_document_instruction.Text = tlFensavo.Tl(1152)
            lblKPI_KPI_formula_type.Text = tlFensavo.Tl(1153)
            lblKPI_KPI_symbol_type.Text = tlFensavo.Tl(751) + " " + tlFensavo.Tl(361)
            lblKPI_KPI_has_target.Text = tlFensavo.Tl(1157)
            lblKPI_KPI_target_type.Text = tlFensavo.Tl(1159)
            ' The percent sign is added in code after a space.
            lblKPI_KPI_target_limit.Text = tlFensavo.Tl(1160) + " %"
            ' The aggregation labels use the adjacent ids 1318 and 1319.
            lblKPI_KPI_aggregate_from_daughter.Text = tlFensavo.Tl(1318)
            lblKPI_KPI_get_average_from_mother.Text = tlFensavo.Tl(1319)
            btnKPI_KPI_cancel.Text = tlFensavo.Tl(484)
            btnKPI_KPI_delete.Text = tlFensavo.Tl(281)
            btnKPI_KPI_edit.Text = tlFensavo.Tl(506)
            btnKPI_KPI_save.Text = tlFensavo.Tl(515)
            btnKPI_KPI_update.Text = tlFensavo.Tl(169)

            'kpi group
            lblKPI_groups_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(907)
            ' The KPI-groups heading ends with 907, the same id as the user panel's KPI-group
            ' label, while the KPI-groups menu item uses 905.
            lblKPI_groups_code.Text = tlFensavo.Tl(199)
            lblKPI_groups_description.Text = tlFensavo.Tl(19)
            lblKPI_groups_type.Text = tlFensavo.Tl(361)
            btnKPI_groups_cancel.Text = tlFensavo.Tl(484)
            btnKPI_groups_delete.Text = tlFensavo.Tl(281)
            btnKPI_groups_edit.Text = tlFensavo.Tl(506)
            btnKPI_groups_save.Text = tlFensavo.Tl(515)
            btnKPI_groups_update.Text = tlFensavo.Tl(169)


            'a_level
            lblKPI_A_level_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(1133)
            ' " ID" is a literal suffix, and the same pattern is repeated for the B, C,
            ' stakeholder and process levels.
            lblKPI_A_level_id.Text = tlFensavo.Tl(1133) + " ID"
            ' Each level panel has a description (19) and a colour (832) without markers.
            lblKPI_A_level_description.Text = tlFensavo.Tl(19)
            lblKPI_A_level_color.Text = tlFensavo.Tl(832)
            btnKPI_A_level_cancel.Text = tlFensavo.Tl(484)
            btnKPI_A_level_delete.Text = tlFensavo.Tl(281)
            btnKPI_A_level_edit.Text = tlFensavo.Tl(506)
            btnKPI_A_level_save.Text = tlFensavo.Tl(515)
            btnKPI_A_level_update.Text = tlFensavo.Tl(169)

            'b_levels
            lblKPI_B_level_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(1114)
            lblKPI_B_level_id.Text = tlFensavo.Tl(1114) + " ID"
            lblKPI_B_level_description.Text = tlFensavo.Tl(19)
            lblKPI_B_level_color.Text = tlFensavo.Tl(832)
            btnKPI_B_level_cancel.Text = tlFensavo.Tl(484)
            btnKPI_B_level_delete.Text = tlFensavo.Tl(281)
            btnKPI_B_level_edit.Text = tlFensavo.Tl(506)
            btnKPI_B_level_save.Text = tlFensavo.Tl(515)
            btnKPI_B_level_update.Text = tlFensavo.Tl(169)


            'c_level
            lblKPI_C_level_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(1115)
            lblKPI_C_level_id.Text = tlFensavo.Tl(1115) + " ID"
            lblKPI_C_level_description.Text = tlFensavo.Tl(19)
            lblKPI_C_level_color.Text = tlFensavo.Tl(832)
            btnKPI_C_level_cancel.Text = tlFensavo.Tl(484)
            btnKPI_C_level_delete.Text = tlFensavo.Tl(281)
            btnKPI_C_level_edit.Text = tlFensavo.Tl(506)
            btnKPI_C_level_save.Text = tlFensavo.Tl(515)
            btnKPI_C_level_update.Text = tlFensavo.Tl(169)


            'stakeholder_level
            lblKPI_stakeholder_level_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(1116)
            lblKPI_stakeholder_level_id.Text = tlFensavo.Tl(1116) + " ID"
            lblKPI_stakeholder_level_description.Text = tlFensavo.Tl(19)
            lblKPI_stakeholder_level_color.Text = tlFensavo.Tl(832)
            btnKPI_stakeholder_level_cancel.Text = tlFensavo.Tl(484)
            btnKPI_stakeholder_level_delete.Text = tlFensavo.Tl(281)
            btnKPI_stakeholder_level_edit.Text = tlFensavo.Tl(506)
            btnKPI_stakeholder_level_save.Text = tlFensavo.Tl(515)
            btnKPI_stakeholder_level_update.Text = tlFensavo.Tl(169)


            'process_level
            lblKPI_process_level_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(1117)
            lblKPI_process_level_id.Text = tlFensavo.Tl(1117) + " ID"
            lblKPI_process_level_description.Text = tlFensavo.Tl(19)
            lblKPI_process_level_color.Text = tlFensavo.Tl(832)
            btnKPI_process_level_cancel.Text = tlFensavo.Tl(484)
            btnKPI_process_level_delete.Text = tlFensavo.Tl(281)
            btnKPI_process_level_edit.Text = tlFensavo.Tl(506)
            btnKPI_process_level_save.Text = tlFensavo.Tl(515)
            btnKPI_process_level_update.Text = tlFensavo.Tl(169)

            'KPI_types
            lblKPI_types_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(908)
            ' The KPI-types heading ends with 908, while the code field and the KPI-types menu
            ' item both use 361.
            lblKPI_types_code.Text = tlFensavo.Tl(361)
            lblKPI_types_description.Text = tlFensavo.Tl(19)
            btnKPI_types_cancel.Text = tlFensavo.Tl(484)
            btnKPI_types_delete.Text = tlFensavo.Tl(281)
            btnKPI_types_edit.Text = tlFensavo.Tl(506)
            btnKPI_types_save.Text = tlFensavo.Tl(515)
            btnKPI_types_update.Text = tlFensavo.Tl(169)

            'KPI dates
            lblKPI_dates_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(909)
            ' The KPI-dates heading ends with 909. The date field uses 41, like the target-detail
            ' date.
            lblKPI_dates_type.Text = tlFensavo.Tl(361)
            lblKPI_dates_date.Text = tlFensavo.Tl(41)
            lblKPI_dates_notes.Text = tlFensavo.Tl(115)
            btnKPI_dates_show.Text = tlFensavo.Tl(516)
            btnKPI_dates_cancel.Text = tlFensavo.Tl(484)
            btnKPI_dates_delete.Text = tlFensavo.Tl(281)
            btnKPI_dates_edit.Text = tlFensavo.Tl(506)
            btnKPI_dates_save.Text = tlFensavo.Tl(515)
            btnKPI_dates_update.Text = tlFensavo.Tl(169)

            'checklist
            lblChecklist_head.Text = tlFensavo.Tl(1846)
            ' The checklist id, 940, also appears on the checklist-lines panel and the
            ' internal-activity-action checklist label. The op number uses 1269, and the document
            ' group joins 871 and 199.
            lblChecklist_id.Text = tlFensavo.Tl(940) + " *"
            lblChecklist_description.Text = tlFensavo.Tl(19) + " *"
            lblChecklist_part_no.Text = tlFensavo.Tl(393)
            lblChecklist_document_group.Text = tlFensavo.Tl(871) + " " + tlFensavo.Tl(199)
            btnChecklist_cancel.Text = tlFensavo.Tl(484)
            btnChecklist_delete.Text = tlFensavo.Tl(281)
            btnChecklist_edit.Text = tlFensavo.Tl(506)
            btnChecklist_save.Text = tlFensavo.Tl(515)
            btnChecklist_update.Text = tlFensavo.Tl(169)
            lblChecklist_document_path.Text = tlFensavo.Tl(877)
            lblChecklist_machineID.Text = tlFensavo.Tl(179)
            lblChecklist_op_no.Text = tlFensavo.Tl(1269)

            'checklist_lines
            lblChecklist_line_head.Text = tlFensavo.Tl(938) + " " + tlFensavo.Tl(939)
            ' Id 939 in the heading is also the machine-lines menu item.
            lblChecklist_line_checklist_id.Text = tlFensavo.Tl(940) + " *"
            ' Id 434 labels the query field and is the second part of the checklist-query heading.
            lblChecklist_line_query.Text = tlFensavo.Tl(434) + " *"
            ' Id 943 is the row-number caption shared with the schedule-lines panel.
            lblChecklist_line_rownumber.Text = tlFensavo.Tl(943) + " *"
            btnChecklist_line_show.Text = tlFensavo.Tl(516)
            btnChecklist_line_cancel.Text = tlFensavo.Tl(484)
            btnChecklist_line_delete.Text = tlFensavo.Tl(281)
            btnChecklist_line_edit.Text = tlFensavo.Tl(506)
            btnChecklist_line_save.Text = tlFensavo.Tl(515)
            btnChecklist_line_update.Text = tlFensavo.Tl(169)

            'checklist_query
            lblChecklist_query_head.Text = tlFensavo.Tl(938) + " " + tlFensavo.Tl(434)
            ' The query id and question use the adjacent ids 941 and 942.
            lblChecklist_query_id.Text = tlFensavo.Tl(941) + " *"
            lblChecklist_query_question.Text = tlFensavo.Tl(942) + " *"
            lblChecklist_query_question_note.Text = tlFensavo.Tl(115)
            btnChecklist_query_cancel.Text = tlFensavo.Tl(484)
            btnChecklist_query_delete.Text = tlFensavo.Tl(281)
            btnChecklist_query_edit.Text = tlFensavo.Tl(506)
            btnChecklist_query_save.Text = tlFensavo.Tl(515)
            btnChecklist_query_update.Text = tlFensavo.Tl(169)

            'documents
            lbldocument_groups_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(871) + " " + tlFensavo.Tl(905)
            ' The document-groups panel marks its id and description fields, but not view order or
            ' notes.
            lblDocument_groups_id.Text = tlFensavo.Tl(199) + " *"
            lblDocument_groups_description.Text = tlFensavo.Tl(19) + " *"
            lblDocument_groups_view_order.Text = tlFensavo.Tl(264)
            lblDocument_groups_note.Text = tlFensavo.Tl(115)
            btnDocument_groups_cancel.Text = tlFensavo.Tl(484)
            btnDocument_groups_delete.Text = tlFensavo.Tl(281)
            btnDocument_groups_edit.Text = tlFensavo.Tl(506)
            btnDocument_groups_save.Text = tlFensavo.Tl(515)
            btnDocument_groups_update.Text = tlFensavo.Tl(169)

            'internal_activity_schema
            lblInternal_activity_schema_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(974)
            ' Id 978 is the schema code here. It is also the id field of the schedule-lines panel
            ' and the schema label of the internal-activity actions.
            lblInternal_activity_schema_code.Text = tlFensavo.Tl(978) + " *"
            lblInternal_activity_schema_description.Text = tlFensavo.Tl(19) + " *"
            btnInternal_activity_schema_cancel.Text = tlFensavo.Tl(484)
            btnInternal_activity_schema_delete.Text = tlFensavo.Tl(281)
            btnInternal_activity_schema_edit.Text = tlFensavo.Tl(506)
            btnInternal_activity_schema_save.Text = tlFensavo.Tl(515)
            btnInternal_activity_schema_update.Text = tlFensavo.Tl(169)

            'internal_activity_schema_lines
            lblInternal_activity_schema_lines_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(1036)
            ' The cancel, create, end and start times take 975, 976, 977 and 979. Id 978, between
            ' them, is used for the id field.
            lblInternal_activity_schema_lines_cancel_time.Text = tlFensavo.Tl(975) + " *"
            lblInternal_activity_schema_lines_create_time.Text = tlFensavo.Tl(976) + " *"
            lblInternal_activity_schema_lines_end_time.Text = tlFensavo.Tl(977) + " *"
            lblInternal_activity_schema_lines_id.Text = tlFensavo.Tl(978) + " *"
            lblInternal_activity_schema_lines_rownumber.Text = tlFensavo.Tl(943) + " *"
            lblInternal_activity_schema_lines_start_time.Text = tlFensavo.Tl(979) + " *"
            lblInternal_activity_schema_lines_frequency.Text = tlFensavo.Tl(1006) + " *"
            btnInternal_activity_schema_lines_show.Text = tlFensavo.Tl(516)
            btnInternal_activity_schema_lines_cancel.Text = tlFensavo.Tl(484)
            btnInternal_activity_schema_lines_delete.Text = tlFensavo.Tl(281)
            btnInternal_activity_schema_lines_edit.Text = tlFensavo.Tl(506)
            btnInternal_activity_schema_lines_save.Text = tlFensavo.Tl(515)
            btnInternal_activity_schema_lines_update.Text = tlFensavo.Tl(169)
            ' This checklist label uses 1857 and is set inside the schedule-lines block.
            lblChecklist_lines_operator_query.Text = tlFensavo.Tl(1857)

            ' These labels use ids from 1851 to 1859 out of order: 1858, 1851, 1859, 1852, 1853,
            ' 1855 and 1854. The document link uses the shared path caption, 877.
            lblInternal_activities_schema_lines_query_type.Text = tlFensavo.Tl(1858)
            lblInternal_activities_schema_lines_position_reference.Text = tlFensavo.Tl(1851)
            lblInternal_activities_schema_lines_nominal_value.Text = tlFensavo.Tl(1859)
            lblInternal_activities_schema_lines_upper_bound.Text = tlFensavo.Tl(1852)
            lblInternal_activities_schema_lines_lower_bound.Text = tlFensavo.Tl(1853)
            lblInternal_activities_schema_lines_document_link.Text = tlFensavo.Tl(877)
            lblInternal_activities_schema_lines_input_type.Text = tlFensavo.Tl(1855)
            lblInternal_activities_schema_lines_value_unit.Text = tlFensavo.Tl(1854)

            'eTouch_label_types
            lbleTouch_label_types_head.Text = tlFensavo.Tl(1177)
            ' The label-type code, 1175, is marked. The selection-types label uses 1176 and the
            ' heading uses 1177.
            lbleTouch_label_types_code.Text = tlFensavo.Tl(1175) + " *"
            lbleTouch_label_types_path.Text = tlFensavo.Tl(877)
            lbleTouch_label_types_description.Text = tlFensavo.Tl(19)
            lbleTouch_label_types_selection_types.Text = tlFensavo.Tl(1176)
            btneTouch_label_types_path.Text = tlFensavo.Tl(877)
            btneTouch_label_types_cancel.Text = tlFensavo.Tl(484)
            btneTouch_label_types_delete.Text = tlFensavo.Tl(281)
            btneTouch_label_types_edit.Text = tlFensavo.Tl(506)
            btneTouch_label_types_save.Text = tlFensavo.Tl(515)
            btneTouch_label_types_update.Text = tlFensavo.Tl(169)

            'company_translation
            lblAssociated_company_head.Text = tlFensavo.Tl(1315)
            lblAssociated_company_daughter.Text = tlFensavo.Tl(1315)
            ' The second word is lower-cased with the current culture so it reads as one phrase
            ' with the first. Mixing + and & gives the same string here.
            lblAssociated_company_key.Text = tlFensavo.Tl(1315) + " " & LCase(tlFensavo.Tl(337))
            btnAssociated_company_cancel.Text = tlFensavo.Tl(484)
            btnAssociated_company_delete.Text = tlFensavo.Tl(281)
            btnAssociated_company_edit.Text = tlFensavo.Tl(506)
            btnAssociated_company_save.Text = tlFensavo.Tl(515)
            btnAssociated_company_update.Text = tlFensavo.Tl(169)

            'pager_groups
            lblPager_group_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(830)
            ' The pager-group id uses 199, and the pager panel uses the same 199 for its
            ' pager-group field.
            lblPager_group_id.Text = tlFensavo.Tl(199)
            lblPager_group_description.Text = tlFensavo.Tl(19)
            btnPager_groups_cancel.Text = tlFensavo.Tl(484)
            btnPager_groups_delete.Text = tlFensavo.Tl(281)
            btnPager_groups_edit.Text = tlFensavo.Tl(506)
            btnPager_groups_save.Text = tlFensavo.Tl(515)
            btnPager_groups_update.Text = tlFensavo.Tl(169)

            'pager_pager
            lblPager_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(827)
            lblPager_pager_id.Text = tlFensavo.Tl(829)
            lblPager_description.Text = tlFensavo.Tl(19)
            lblPager_pager_group.Text = tlFensavo.Tl(199)
            btnPager_cancel.Text = tlFensavo.Tl(484)
            btnPager_delete.Text = tlFensavo.Tl(281)
            btnPager_edit.Text = tlFensavo.Tl(506)
            btnPager_save.Text = tlFensavo.Tl(515)
            btnPager_update.Text = tlFensavo.Tl(169)

            'deviations
            lblDeviations_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(1415)
            ' The deviation id uses 1417, and the machine field uses id 1.
            lblDeviations_id.Text = tlFensavo.Tl(1417)
            lblDeviations_description.Text = tlFensavo.Tl(19)
            lblDeviations_machine.Text = tlFensavo.Tl(1)
            btnDeviations_cancel.Text = tlFensavo.Tl(484)
            btnDeviations_delete.Text = tlFensavo.Tl(281)
            btnDeviations_edit.Text = tlFensavo.Tl(506)
            btnDeviations_save.Text = tlFensavo.Tl(515)
            btnDeviations_update.Text = tlFensavo.Tl(169)

            'setup_types
            lblSetup_types_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(1442)
            ' The setup-type code reuses 1442, the id of the menu item and the second part of the
            ' heading.
            lblSetup_type_code.Text = tlFensavo.Tl(1442)
            lblSetup_type_description.Text = tlFensavo.Tl(19)
            lblSetup_type_notes.Text = tlFensavo.Tl(115)
            ' The normal-time (1645) and sort-order (1783) labels are the panel's extra fields.
            lblSetup_type_normal_time.Text = tlFensavo.Tl(1645)
            btnSetup_type_cancel.Text = tlFensavo.Tl(484)
            btnSetup_type_delete.Text = tlFensavo.Tl(281)
            btnSetup_type_edit.Text = tlFensavo.Tl(506)
            btnSetup_type_save.Text = tlFensavo.Tl(515)
            btnSetup_type_update.Text = tlFensavo.Tl(169)
            lblSetup_type_sort_order.Text = tlFensavo.Tl(1783)

            lblAttention_symbols_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(751)
            ' The symbols panel uses 1601 to 1605 for id, x size, y size, font size and type, all
            ' marked.
            lblAttention_symbols_id.Text = tlFensavo.Tl(1601) + " *"
            lblAttention_symbols_description.Text = tlFensavo.Tl(19)
            lblAttention_symbols_font_size.Text = tlFensavo.Tl(1604) + " *"
            lblAttention_symbols_x_size.Text = tlFensavo.Tl(1602) + " *"
            lblAttention_symbols_y_size.Text = tlFensavo.Tl(1603) + " *"
            lblAttention_symbols_type.Text = tlFensavo.Tl(1605) + " *"
            btnAttention_symbols_cancel.Text = tlFensavo.Tl(484)
            btnAttention_symbols_delete.Text = tlFensavo.Tl(281)
            btnAttention_symbols_edit.Text = tlFensavo.Tl(506)
            btnAttention_symbols_save.Text = tlFensavo.Tl(515)
            btnAttention_symbols_update.Text = tlFensavo.Tl(169)

            lblAttention_graphics_view_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(1606)
            lblAttention_graphics_view_slide_id.Text = tlFensavo.Tl(373)
            ' The graphics-view symbol id shares 1601 with the symbols panel. The slide id above
            ' shares 373 with the slides panel.
            lblAttention_graphics_view_symbol_id.Text = tlFensavo.Tl(1601)
            lblAttention_graphics_view_machine_id.Text = tlFensavo.Tl(1)
            ' The x position, y position and tool tip use 1607 to 1609.
            lblAttention_graphics_view_x_pos.Text = tlFensavo.Tl(1607)
            lblAttention_graphics_view_y_pos.Text = tlFensavo.Tl(1608)
            lblAttention_graphics_view_tool_tip.Text = tlFensavo.Tl(1609)
            btnAttention_graphics_view_cancel.Text = tlFensavo.Tl(484)
            btnAttention_graphics_view_delete.Text = tlFensavo.Tl(281)
            btnAttention_graphics_view_edit.Text = tlFensavo.Tl(506)
            btnAttention_graphics_view_save.Text = tlFensavo.Tl(515)
            btnAttention_graphics_view_update.Text = tlFensavo.Tl(169)

            ' The object-type and object-id labels use the adjacent ids 3152 and 3153.
            lblAttention_symbols_objecttype.Text = tlFensavo.Tl(3152)
            lblAttention_symbols_object_ID.Text = tlFensavo.Tl(3153)

            'availabilty_level
            lblAvailability_level_head.Text = tlFensavo.Tl(494) + " " + tlFensavo.Tl(1627)
            ' The availability-level code uses 1628, the id after the menu's 1627. The panel has
            ' only cancel, edit and update buttons.
            lblAvailability_level_code.Text = tlFensavo.Tl(1628)
            lblAvailability_level_description.Text = tlFensavo.Tl(19)
            btnAvailability_level_cancel.Text = tlFensavo.Tl(484)
            btnAvailability_level_edit.Text = tlFensavo.Tl(506)
            btnAvailability_level_update.Text = tlFensavo.Tl(169)

            'Company_settings
            lblCompany_settings_head.Text = tlFensavo.Tl(13)
            lblMobile_pin.Text = tlFensavo.Tl(1762)
            lblWS_downtime.Text = tlFensavo.Tl(4994)
            ' The unnumbered label shows the plain caption, so the control with suffix 1 shows "
            ' 2" and the one with suffix 2 shows " 3".
            lblWS_downtime1.Text = tlFensavo.Tl(4994) + " 2"
            lblWS_downtime2.Text = tlFensavo.Tl(4994) + " 3"
            ' The local server, login and password labels use 5311 to 5313.
            lblLocal_server.Text = tlFensavo.Tl(5311)
            lblLocal_login.Text = tlFensavo.Tl(5312)
            lblLocal_pw.Text = tlFensavo.Tl(5313)
            ' The company-settings panel has only update and edit buttons.
            btnUpdate_company_settings.Text = tlFensavo.Tl(169)
            btnEdit_company_settings.Text = tlFensavo.Tl(506)
            lblClear_startfile_password.Text = tlFensavo.Tl(6669)

            'machine_stopreasons
            lblMachine_stop_reasons.Text = tlFensavo.Tl(1) + tlFensavo.Tl(1780) + " " + tlFensavo.Tl(614)
            ' The heading set just before joins ids 1 and 1780 with no space between them. These
            ' two headers put a space before 614.
            lblAvailable_stop_reasons_header.Text = tlFensavo.Tl(1779) + " " + tlFensavo.Tl(614)
            lblSelected_stop_reasons_header.Text = tlFensavo.Tl(1781) + " " + tlFensavo.Tl(614)
            btnCancel_machine_stop_reasons.Text = tlFensavo.Tl(484)
            ' This update button uses 707, not the 169 that most update buttons use. The
            ' machines-for-stop-reason update button uses 707 as well.
            btnUpdate_machine_stop_reasons.Text = tlFensavo.Tl(707)
            lblStopreason_reset_time.Text = tlFensavo.Tl(4498)
            lblStopreason_reset_event.Text = tlFensavo.Tl(4499)
            lblStopreason_reset_time.Text = tlFensavo.Tl(4500)

            lblStopreason_cancel_setup.Text = tlFensavo.Tl(5014)

            'version management
            tsmieTouch_version_management.Text = tlFensavo.Tl(1792)
            ' The version-management parent uses 1792, this update item 1793 and the label 1796.
            tsmieTouch_version_management_update.Text = tlFensavo.Tl(1793)
            lblVersion_management.Text = tlFensavo.Tl(1796)
            ' & joins the words. The second word is lower-cased with the current culture to read
            ' as part of one phrase.
            btnVersion_management_update_all.Text = tlFensavo.Tl(169) & " " & LCase(tlFensavo.Tl(570))
            ' This save button uses 43, not the 515 used on the edit panels.
            btneTouch_version_management_save.Text = tlFensavo.Tl(43)
            btnVersion_management_update_reload_list.Text = tlFensavo.Tl(3725)
            ' This label is not translated. It is cleared each time captions are applied, so no
            ' earlier status text stays visible after a language change.
            lblVersion_upgrade_data_fetched_info.Text = ""
            ' The year label keeps the case of its second entry, 1798. The month, week and day
            ' labels below lower-case theirs.
            lblDisplacement_hours_year.Text = tlFensavo.Tl(1797) + " " + tlFensavo.Tl(1798)
            ' The period word is lower-cased with the current culture so it follows the shared
            ' prefix from id 1797 as one phrase.
            lblDisplacement_hours_month.Text = tlFensavo.Tl(1797) + " " + LCase(tlFensavo.Tl(912))
            lblDisplacement_hours_week.Text = tlFensavo.Tl(1797) + " " + LCase(tlFensavo.Tl(129))
            lblDisplacement_hours_day.Text = tlFensavo.Tl(1797) + " " + LCase(tlFensavo.Tl(1371))

            'lang_parameters
            lblCompany_settings_ERP_system_used.Text = tlFensavo.Tl(3405)
            ' The numbers "1" and "2" are appended with no space in between.
            lblAlt_ws_adress1.Text = tlFensavo.Tl(4459) + "1"
            lblAlt_ws_adress2.Text = tlFensavo.Tl(4459) + "2"
            btnTestFormula.Text = tlFensavo.Tl(2195)

            'process_values
            lblProcess_values_header.Text = tlFensavo.Tl(1659)
            ' The panel heading uses 1659, the same id as the cloned-value label and the
            ' process-parameters menu item.
            lblProcess_values_machine_id.Text = tlFensavo.Tl(179)
            lblProcess_values_value_group.Text = tlFensavo.Tl(3497)
            lblProcess_value_collect_type.Text = tlFensavo.Tl(4138)
            lblProcess_values_number.Text = tlFensavo.Tl(4149)
            lblProcess_values_name.Text = tlFensavo.Tl(149)

            lblProcess_values_counter_limits.Text = tlFensavo.Tl(4401)
            lblProcess_values_OPC_server.Text = tlFensavo.Tl(1806)
            lblProcess_values_csv_timestamp_field_no.Text = tlFensavo.Tl(4284)
            lblProcess_values_csv_value_field_no.Text = tlFensavo.Tl(4285)
            lblProcess_values_is_heartbeat.Text = tlFensavo.Tl(4404)
            lblProcess_values_heartbeat_timeout.Text = tlFensavo.Tl(4405)
            ' The CSV-reader tab and its three labels use 6105 to 6108, in order.
            tabpProcess_value_csv_reader.Text = tlFensavo.Tl(6105)
            lblProcess_values_csv_reader_column_index.Text = tlFensavo.Tl(6106)
            lblProcess_values_csv_reader_working_folder.Text = tlFensavo.Tl(6107)
            lblProcess_values_csv_reader_file_format.Text = tlFensavo.Tl(6108)

            lblProcess_value_value_on_change_new_value.Text = tlFensavo.Tl(2163)
            lblProcess_value_value_on_change_old_value.Text = tlFensavo.Tl(6114)

            ' The min and max time-between-changes labels use the adjacent ids 7545 and 7546.
            lblProcess_value_value_min_time_between_changes.Text = tlFensavo.Tl(7545)
            lblProcess_value_value_max_time_between_changes.Text = tlFensavo.Tl(7546)

            lblProcess_value_cloned_value_label.Text = tlFensavo.Tl(1659)
            tabpProcess_value_cloned_value.Text = tlFensavo.Tl(6152)
            lblProcess_value_continous_stop.Text = tlFensavo.Tl(6828)

            ' The interval-settings tab reuses 1338, the consumption-tool interval label.
            tabpProcess_values_interval_settings.Text = tlFensavo.Tl(1338)
            lblProcess_value_machine_status_column_name.Text = tlFensavo.Tl(4482)
            tbpGood_quantity_process_value.Text = tlFensavo.Tl(2715)
            ' The OPC and SQL settings tabs use 4309 and 4310. The CSV tab further down uses 4312.
            tabpProcess_values_opc_settings.Text = tlFensavo.Tl(4309)
            tabpProcess_values_sql_settings.Text = tlFensavo.Tl(4310)
            tbpStatic_values.Text = tlFensavo.Tl(6691)
            lblProcess_value_sql_connection_string.Text = tlFensavo.Tl(4483)
            ' The colon is added in code. The translation of id 4311 should not end with one, or
            ' the caption will show two.
            lblProcess_value_sql_data_source.Text = tlFensavo.Tl(4311) + ":"

            tabpProcess_values_csv_settings.Text = tlFensavo.Tl(4312)
            ' These three captions also get their colon from code, so the same rule applies to ids
            ' 4313 to 4315.
            lblProcess_values_csv_quality_field.Text = tlFensavo.Tl(4313) + ":"
            lblProcess_values_csv_good_quality.Text = tlFensavo.Tl(4314) + ":"
            lblProcess_values_csv_scrap_quality.Text = tlFensavo.Tl(4315) + ":"

            ' The compare-settings tab uses 5795, and the UDP tab below uses 5796.
            tabpProcess_values_compare_settings.Text = tlFensavo.Tl(5795)
            ' These three captions also get their colon from code, so the same rule applies to ids
            ' 4317 to 4319.
            lblProcess_values_compare_formula.Text = tlFensavo.Tl(4317) + ":"
            lblProcess_values_compare_true_value.Text = tlFensavo.Tl(4318) + ":"
            lblProcess_values_compare_false_value.Text = tlFensavo.Tl(4319) + ":"

            tabpProcess_values_arithmetic.Text = tlFensavo.Tl(5720)

            ' The database, table and field-name labels use 1810 to 1812.
            lblProcess_values_process_db_name.Text = tlFensavo.Tl(1810)
            lblProcess_values_table_name.Text = tlFensavo.Tl(1811)
            lblProcess_values_field_name.Text = tlFensavo.Tl(1812)
            lblDate_field.Text = tlFensavo.Tl(4148)
            lblMin_time_between_alarm.Text = tlFensavo.Tl(3108)
            lblProcess_values_larm_when_not_running.Text = tlFensavo.Tl(3110)

            ' The four field-name labels share the prefix 1814 and a comma-space separator. Only
            ' the process-value variant lower-cases its second part, 1659.
            lblProcess_values_field_name_name.Text = tlFensavo.Tl(1814) + ", " + tlFensavo.Tl(1815)
            lblProcess_values_fieldname_process_value.Text = tlFensavo.Tl(1814) + ", " + LCase(tlFensavo.Tl(1659))
            lblProcess_values_fieldname_numeric_id.Text = tlFensavo.Tl(1814) + ", " + tlFensavo.Tl(3112)
            lblProcess_values_fieldname_quality.Text = tlFensavo.Tl(1814) + ", " + tlFensavo.Tl(26)
            lblProcess_values_logging_method.Text = tlFensavo.Tl(1816)
            ' The requested-data-type label, 3113, follows the numeric-id entry 3112 used just
            ' above.
            lblRequested_data_type.Text = tlFensavo.Tl(3113)
            lblProcess_values_no_of_decimals_header.Text = tlFensavo.Tl(2144)
            lblProcess_values_opc_type_header.Text = tlFensavo.Tl(2145)

            lblProcess_values_server_class.Text = tlFensavo.Tl(4748)
            lblProcess_values_logging_method.Text = tlFensavo.Tl(4749)
            lblProcess_values_opc_type_header.Text = tlFensavo.Tl(4145)

            ' The live-data labels use 3420 to 3422, and 3601 for the colour.
            lblProcess_values_show_in_live_data.Text = tlFensavo.Tl(3420)
            lblProcess_values_use_custom_subscription_rate.Text = tlFensavo.Tl(3421)
            ' The "(ms)" unit is a fixed literal and is not translated.
            lblProcess_values_custom_subscription_rate.Text = tlFensavo.Tl(3422) + " (ms)"
            lblProcess_values_livedata_color.Text = tlFensavo.Tl(3601)
            btnProcess_values_update.Text = tlFensavo.Tl(169)
            ' This send button uses 7723 and sits among the standard panel buttons.
            btnSendToFensavo.Text = tlFensavo.Tl(7723)
            btnProcess_values_edit.Text = tlFensavo.Tl(506)
            btnProcess_values_delete.Text = tlFensavo.Tl(281)
            btnProcess_values_save_new.Text = tlFensavo.Tl(515)
            btnProcess_values_cancel.Text = tlFensavo.Tl(484)

            lblProcess_value_active.Text = tlFensavo.Tl(4146)
            ' The labels from narrow logging through stop reason for trigger use the consecutive
            ' ids 4751 to 4764. The scrap tab page, id 65, is set in the middle of that run.
            lblEnable_narrow_logging.Text = tlFensavo.Tl(4751)
            lblNarrow_logging_interval_seconds.Text = tlFensavo.Tl(4752)
            lblCollector_counter_value.Text = tlFensavo.Tl(4753)
            lblCollector_io_value.Text = tlFensavo.Tl(4754)
            lblCollector_io_high_from_value.Text = tlFensavo.Tl(4755)
            lblCollector_io_high_to_value.Text = tlFensavo.Tl(4756)
            lblOpc_item_log_trigger.Text = tlFensavo.Tl(4757)
            lblOpc_item_log_trigger_lower.Text = tlFensavo.Tl(4758)
            lblOpc_item_log_trigger_upper.Text = tlFensavo.Tl(4759)
            lblMachine_log_trigger.Text = tlFensavo.Tl(4760)
            tbpScrap_process_value_settings.Text = tlFensavo.Tl(65)
            lblMachine_log_trigger_lower.Text = tlFensavo.Tl(4761)
            lblMachine_log_trigger_upper.Text = tlFensavo.Tl(4762)
            lblTrigger_stop_reason_value.Text = tlFensavo.Tl(4763)
            lblStop_reason_for_trigger.Text = tlFensavo.Tl(4764)
            ' The divide and log-on-change labels use 4770 and 4771.
            lblDivide_value_by.Text = tlFensavo.Tl(4770)
            lblLog_on_change.Text = tlFensavo.Tl(4771)

            lblChange_on_bad_quality.Text = tlFensavo.Tl(4866)
            lblValue_on_bad_quality.Text = tlFensavo.Tl(4867)
            ' The alarm trigger labels use 2598 for the code, then 2599 to 2602 for lower-off,
            ' lower-on, upper-off and upper-on.
            lblAlarm_code_for_trigger.Text = tlFensavo.Tl(2598)
            lblAlarm_trigger_lower_off.Text = tlFensavo.Tl(2599)
            lblAlarm_trigger_lower_on.Text = tlFensavo.Tl(2600)
            lblAlarm_trigger_upper_off.Text = tlFensavo.Tl(2601)
            lblAlarm_trigger_upper_on.Text = tlFensavo.Tl(2602)
            ' The four main process-value tabs use 4121 to 4124.
            tbpProcess_values.Text = tlFensavo.Tl(4121)
            tbpData_collecting.Text = tlFensavo.Tl(4122)
            tbpLogging.Text = tlFensavo.Tl(4123)
            tbpOther_process_value_settigns.Text = tlFensavo.Tl(4124)
            lblScrap_reason_for_trigger.Text = tlFensavo.Tl(2607)
            ' Id 7482 is also used for the automatic scrap-code setup-time label on the machines
            ' panel.
            lblScrap_reason_for_trigger_setup.Text = tlFensavo.Tl(7482)
            ' The lower and upper scrap triggers use 2609 and 2608, the reverse of their
            ' assignment order. The scrap-reason label above uses 2607.
            lblScrap_trigger_lower.Text = tlFensavo.Tl(2609)
            lblScrap_trigger_upper.Text = tlFensavo.Tl(2608)
            lblProcess_value_scrap_type.Text = tlFensavo.Tl(4402)
            lblProcess_value_subscription_type.Text = tlFensavo.Tl(4337)

            ' The write-on-change, store-previous and time-before-write labels use 6674 to 6676.
            lblWrite_machine_value_on_change.Text = tlFensavo.Tl(6674)
            lblStore_previous_machine_value_before_change.Text = tlFensavo.Tl(6675)
            lblTime_before_write.Text = tlFensavo.Tl(6676)
            lblProcess_value_print_pallet_flag.Text = tlFensavo.Tl(6840)

            ' The alarm compare type, record link and SQL query labels use 4130 to 4132.
            lblProcess_value_alarm_trigger_compare_type.Text = tlFensavo.Tl(4130)
            lblProcess_value_alarm_compare_process_record_link_1.Text = tlFensavo.Tl(4131)
            lblProcess_value_sql_query.Text = tlFensavo.Tl(4132)
            tbpLarm_process_value_settings.Text = tlFensavo.Tl(2969)
            lblProcess_value_udp_trust_count.Text = tlFensavo.Tl(4434)
            tabpProcess_values_udp_settings.Text = tlFensavo.Tl(5796)
            lblProcess_value_udp_parse_type.Text = tlFensavo.Tl(4436)
            ' The log-on-other-value labels use 4439 to 4441, and the logging-conditions tab uses
            ' 4151.
            lblProcess_value_logg_on_other_value_change.Text = tlFensavo.Tl(4439)
            lblProcess_value_logg_on_other_process_value.Text = tlFensavo.Tl(4440)
            lblProcess_value_log_on_other_value_change_value.Text = tlFensavo.Tl(4441)
            tbpProcess_value_logging_conditions.Text = tlFensavo.Tl(4151)

            lblProcess_value_report_good_qty.Text = tlFensavo.Tl(4535)
            lblProcess_value_good_qty_order_number.Text = tlFensavo.Tl(2436)

            lblProcess_values_adjust_good_quantity_order.Text = tlFensavo.Tl(6441)
            lblProcess_values_use_as_cycle_time.Text = tlFensavo.Tl(7706)

            lblIgnore_stop_reason_on_scrap.Text = tlFensavo.Tl(4560)

            tbpInternal_activities.Text = tlFensavo.Tl(898)
            lblInternal_activity.Text = tlFensavo.Tl(2864)
            ' The lower create-activity limit uses 5410 and the upper uses 5409.
            lblLower_limit_create_activity.Text = tlFensavo.Tl(5410)
            lblUpper_limit_create_activity.Text = tlFensavo.Tl(5409)

            ' The stop-reason process-value labels and their tab use 5411 to 5417. The code
            ' reference, 5418, is shared with the shift panel.
            lblSet_stop_reason_process_values.Text = tlFensavo.Tl(5411)
            lblStop_reason_trigger_value_process_values.Text = tlFensavo.Tl(5412)
            lblStop_reason_confirm_value_process_values.Text = tlFensavo.Tl(5413)
            lblStop_reason_use_process_value.Text = tlFensavo.Tl(5414)
            lblStop_reason_stop_code_constant.Text = tlFensavo.Tl(5415)
            lblStop_reason_record_link_process_value.Text = tlFensavo.Tl(5416)
            tbpStop_reasons_process_values.Text = tlFensavo.Tl(5417)
            lblCode_reference.Text = tlFensavo.Tl(5418)

            tsmiModule_settings.Text = tlFensavo.Tl(5291)
            lblAdjust_with_delta_time.Text = tlFensavo.Tl(6172)
            lblProcess_value_interval_link.Text = tlFensavo.Tl(5434)
            lblProcess_value_constant_start_value.Text = tlFensavo.Tl(5002)
            lblUse_stop_reason_intervall.Text = tlFensavo.Tl(5935)
            ' The upper value uses 4893 and the lower value 4890. Id 4890 is also the
            ' process-values lower-limit label.
            lblStop_reason_upper_value.Text = tlFensavo.Tl(4893)
            lblStop_reason_lower_value.Text = tlFensavo.Tl(4890)
            lblStop_reason_stop_code_prefix.Text = tlFensavo.Tl(5936)

            lblProcess_values_process_value_username.Text = tlFensavo.Tl(6663)
            lblProcess_values_process_value_password.Text = tlFensavo.Tl(6664)
            ' The reasonable limits use 4894 (upper) and 4891 (lower). The plain limits use 2283
            ' and 4890. The nominal value, 1859, is shared with the schedule-lines nominal value.
            lblProcess_values_upper_reasonable_limit.Text = tlFensavo.Tl(4894)
            lblProcess_values_upper_limit.Text = tlFensavo.Tl(2283)
            lblProcess_values_nominal_value.Text = tlFensavo.Tl(1859)
            lblProcess_values_lower_limit.Text = tlFensavo.Tl(4890)
            lblProcess_values_lower_reasonable_limit.Text = tlFensavo.Tl(4891)
            ' The four limit-colour labels use 6687 to 6690, starting with the upper reasonable
            ' limit.
            lblProcess_values_upper_reasonable_color.Text = tlFensavo.Tl(6687)
            lblProcess_values_upper_limit_color.Text = tlFensavo.Tl(6688)
            lblProcess_values_lower_limit_color.Text = tlFensavo.Tl(6689)
            lblProcess_values_lower_reasonable_limit_color.Text = tlFensavo.Tl(6690)

            tabpHttp_request.Text = tlFensavo.Tl(7045)
            ' Id 7048 is the address label for both HTTP and MQTT.
            lblHttp_address.Text = tlFensavo.Tl(7048)
            ' Id 4317 captions the formula tab and its header. The compare-formula label appends a
            ' colon to the same id.
            tabpFormula.Text = tlFensavo.Tl(4317)
            lblProcess_value_data_collection_formula_formula_header.Text = tlFensavo.Tl(4317)
            lblProcess_value_data_collection_CPCPK_record_link_header.Text = tlFensavo.Tl(2279)
            ' This caption is a fixed literal. The MQTT regex label below it uses a translated id
            ' instead.
            lblHttp_regex.Text = "regex"
            lblHttp_use_authorization.Text = tlFensavo.Tl(7047)
            ' The HTTP username and password labels reuse 117 and 7 from the user panel, without
            ' markers.
            lblHttp_username.Text = tlFensavo.Tl(117)
            lblHttp_password.Text = tlFensavo.Tl(7)

            ' The MQTT captions use 7763 to 7766 for the subject, regex, create-regex button and
            ' tab.
            tabpMqTTDataCollection.Text = tlFensavo.Tl(7766)
            lblMqTTAddress.Text = tlFensavo.Tl(7048)
            lblMqttPort.Text = tlFensavo.Tl(856)
            lblMqTTSubject.Text = tlFensavo.Tl(7763)
            lblMqttUsername.Text = tlFensavo.Tl(117)
            lblMqttPassword.Text = tlFensavo.Tl(7)
            lblMqttRegex.Text = tlFensavo.Tl(7764)
            btnMqttCreateDi1Regex.Text = tlFensavo.Tl(7765)

            ' The translation header, 1836, is the company-translation menu id. The language
            ' label, 265, matches the user panel's language field.
            lblTranslation_header.Text = tlFensavo.Tl(1836)
            lblLanguage.Text = tlFensavo.Tl(265)
            btnCompany_translation_update.Text = tlFensavo.Tl(169)

            lblEmployee_employee_id_header.Text = tlFensavo.Tl(763)
            ' The employee headers reuse the first-name and last-name ids from the user panel, so
            ' changing those entries changes both panels.
            lblEmployee_first_name_header.Text = tlFensavo.Tl(119)
            lblEmployee_last_name_header.Text = tlFensavo.Tl(118)
            ' The tag-id label uses 2169, next to 2170, the report-management id.
            lblEmployee_tag_id_header.Text = tlFensavo.Tl(2169)
            ' Id 578 is shared by the employee-management item and the employee header.
            tsmiEmployee_management.Text = tlFensavo.Tl(578)
            lblEmployee_header.Text = tlFensavo.Tl(578)
            tsmiProcess_parameters.Text = tlFensavo.Tl(1659)
            ' Id 2170 is used for this menu item and for the report-management header below.
            tsmiReport_management.Text = tlFensavo.Tl(2170)
            btnEmployee_update.Text = tlFensavo.Tl(169)
            btnEmployee_edit.Text = tlFensavo.Tl(506)
            btnEmployee_delete.Text = tlFensavo.Tl(281)
            btnEmployee_save_new.Text = tlFensavo.Tl(515)
            btnEmployee_cancel.Text = tlFensavo.Tl(484)

            btnReport_mangement_update.Text = tlFensavo.Tl(169)
            btnReport_mangement_cancel.Text = tlFensavo.Tl(484)
            lblReport_management_header.Text = tlFensavo.Tl(2170)

            lblStopreason_at_machines_header.Text = tlFensavo.Tl(2172)
            ' The second word is lower-cased with the current culture so the header reads as one
            ' phrase.
            lstStopreason_at_machines_available_stopreasons_header.Text = tlFensavo.Tl(1779) + " " + LCase(tlFensavo.Tl(614))
            lstStopreason_at_machines_machines_having_selected_stopreason_header.Text = tlFensavo.Tl(2172)
            btnStopreason_at_machines_update.Text = tlFensavo.Tl(169)
            btnStopreason_at_machines_cancel.Text = tlFensavo.Tl(484)
            lblAvailable_stop_reasons_machine_id.Text = tlFensavo.Tl(179)
            ' Id 2171 is both the heading of the machines-having-stop-reasons panel and the header
            ' of its available-stop-reasons list.
            lblMachine_having_stopreasons_header.Text = tlFensavo.Tl(2171)
            lblMachine_having_stopreasons_available_machines_header.Text = tlFensavo.Tl(17)
            lblMachine_having_stopreasons_available_stopreasons_header.Text = tlFensavo.Tl(2171)
            btnCancel_machines_for_stop_reason.Text = tlFensavo.Tl(484)
            btnUpdate_machines_for_stop_reason.Text = tlFensavo.Tl(707)
            lblStop_reason_machines_title.Text = tlFensavo.Tl(2321)
            ' The stop-reason label uses 2322, the same id as the three stop-reason tab pages. The
            ' available and selected lists use 2323 and 2324.
            lblStop_reason.Text = tlFensavo.Tl(2322)
            lblStop_reason_available_machines.Text = tlFensavo.Tl(2323)
            lblStop_reason_selected_machines.Text = tlFensavo.Tl(2324)

            'utils smart guide

            tsmiSmart_guide_Instructions.Text = tlFensavo.Tl(2374)
            tsmiSmart_guide_OPC_items.Text = tlFensavo.Tl(2453)
            tsmiSmart_guide_parts.Text = tlFensavo.Tl(473)
            ' The allow-update and block-update items use the adjacent ids 2454 and 2455.
            tsmiAllow_update.Text = tlFensavo.Tl(2454)
            tsmiBlock_update.Text = tlFensavo.Tl(2455)
            ' Id 572 is also the other label of the eTouch-menu panel.
            tsmiOther.Text = tlFensavo.Tl(572)
            tsmiUpdate_Monitor_views.Text = tlFensavo.Tl(4878)
            tsmiTool_structure.Text = tlFensavo.Tl(3977)

            tsmiChange_company_id.Text = tlFensavo.Tl(6064)
            tsmiClearAllBuffers.Text = tlFensavo.Tl(6783)
            tsmiTool_insert_possible.Text = tlFensavo.Tl(4489)

            '  eTouch menu
            tsmi_touch_MachineBySF_New.Text = tlFensavo.Tl(4683) '"Machines with service function"
            tsmi_touch_SF_by_machine.Text = tlFensavo.Tl(4684) '"Sevice function by machine"

            ' These two items are made visible every time translation runs. This only happens if
            ' every assignment before it succeeded.
            tsmi_touch_MachineBySF_New.Visible = True
            tsmi_touch_SF_by_machine.Visible = True
            ' The change-machine-ID item uses 5131, while the change-tool-ID item set earlier uses
            ' 5220.
            tsmiChange_machine_ID.Text = tlFensavo.Tl(5131)
            tabpProcess_values_constant.Text = tlFensavo.Tl(4501)

            xtabpPerformance_database.Text = tlFensavo.Tl(6021)
            ' This tab caption is a fixed literal and is not translated.
            xtabpPerformance_webservice.Text = "Webservice"
            xtabpPerformance_database.Text = tlFensavo.Tl(7193)
            xtabpPerformance_database.Text = tlFensavo.Tl(7194)
            tsmiCalculateHistoryPerDay.Text = tlFensavo.Tl(6463)

            ' The SMS-sender label is the last assignment, so it is translated only when every
            ' lookup before it succeeded.
            lblSms_sender.Text = tlFensavo.Tl(6592)

        Catch ex As Exception
            ' Only the exception message goes to the local log. The full exception, including its
            ' stack trace, goes to the error-reporting service through Notify.
            logg("Error translate_form_admin(), " & ex.Message)
            ' The breadcrumb is recorded before Notify, so the Bugsnag report for this exception
            ' carries it. This order is kept so the report shows where the failure came from.
            LeaveBreadCrumbs("Errors occurred frmAdmin - translate_form_admin", BreadcrumbType.Log)
            ' If Notify itself throws, that exception is not caught here and propagates to the
            ' caller.
            bugsnagClient.Notify(ex)
        End Try
    End Sub

End Class
