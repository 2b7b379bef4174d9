' Builds the form's navigation: a vertical side toolbar whose buttons depend on the tab page
' shown, plus extra items added once to the main View, Report and Tools menus.
' tabClient_SelectedIndexChanged maps the selected page to a group name, runs that page's loader
' where it has one, and calls create_overview_menu, which disposes the previous strip and rebuilds
' it. Every item comes from overview_item, which creates it anew in its WithEvents field so that
' Handles clauses reach the instance on screen. overview_statistics_items supplies the shared
' statistics drop-downs. set_status_text writes progress text to the title bar from any thread.
Partial Public Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' These fields are declared WithEvents, so an event handler bound with Handles to one of them
    ''' follows whatever instance the field holds. Putting a new instance in the field moves the
    ''' wiring to that instance.
    ''' </summary>
    Friend WithEvents tsmiAdmin_tool_menu_tools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiAdmin_tool_menu_tool_insert As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiAdmin_tool_menu_saved_points As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' The escalation controls form three parallel levels, each with a minutes NumericUpDown, a
    ''' message-group ComboBox and a label for each. The names switch between "setting" and
    ''' "settings", so look each one up exactly rather than by pattern.
    ''' </summary>
    Friend WithEvents gbxMachine_settings_escalation As System.Windows.Forms.GroupBox
    Friend WithEvents lblMachine_setting_level3_message_group As System.Windows.Forms.Label
    Friend WithEvents lblMachine_setting_level2_message_group As System.Windows.Forms.Label
    Friend WithEvents lblMachine_setting_level1_message_group As System.Windows.Forms.Label
    Friend WithEvents lblMachine_setting_escalation_level3_minutes As System.Windows.Forms.Label
    Friend WithEvents lblMachine_setting_escalation_level2_minutes As System.Windows.Forms.Label
    Friend WithEvents lblMachine_setting_escalation_level1_minutes As System.Windows.Forms.Label
    Friend WithEvents cmbMachine_settings_level3_message_group As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMachine_settings_level2_message_group As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMachine_settings_level1_message_group As System.Windows.Forms.ComboBox
    Friend WithEvents nudMachine_setting_escalation_level3_minutes As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudMachine_setting_escalation_level2_minutes As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudMachine_setting_escalation_level1_minutes As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbxMachine_settings_mail_on_deescalation As System.Windows.Forms.CheckBox
    Friend WithEvents cbxMachine_setting_use_escalation As System.Windows.Forms.CheckBox
    Friend WithEvents tsmiAdmin_customerspecific_menu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiAdmin_customerspecific_menu_5054_SF90_change_card_no As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiAdmin_customerspecific_menu_5054_SF90_modify_pallet_flag As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiAdmin_customerspecific_menu_5054_SF90_Box_modify As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiSetOwnPassword As ToolStripMenuItem

    ''' <summary>
    ''' A holder with public, writable fields. The constructor copies both integers as given, with
    ''' no range check, so a negative or zero value is kept unchanged.
    ''' </summary>
    Private Class OverviewRecordNoDays
        Public record_no As Integer
        Public days As Integer
        Public Sub New(record_no As Integer, days As Integer)
            Me.record_no = record_no
            Me.days = days
        End Sub
    End Class
    ''' <summary>
    ''' The delegate takes no arguments, so a handler gets no detail of what changed.
    ''' </summary>
    Public Delegate Sub Activitylist_reload_neededEventHandler()
    ''' <summary>
    ''' The members take the default values 0, 1 and 2 in declaration order, so planned &lt; running
    ''' &lt; finished whenever they are compared or stored as integers.
    ''' </summary>
    Private Enum ordertypes
        planned
        running
        finished
    End Enum
    ''' <summary>
    ''' It has the same signature as set_status_text, so that method can wrap itself in this
    ''' delegate when it has to run through Control.Invoke.
    ''' </summary>
    Public Delegate Sub set_status_textCallback(strText As String)
    ''' <summary>
    ''' Shows a progress text in the title bar. Can be called from any thread: off the UI thread it
    ''' re-invokes itself through set_status_textCallback.
    ''' </summary>
    Public Sub set_status_text(strText As String)
        Try
            ' InvokeRequired is True when the caller is not the thread that created the form's
            ' handle. Invoke then runs this same method on the UI thread, where the check is
            ' False, and blocks the caller until the title is set.
            If Me.InvokeRequired Then
                Me.Invoke(New set_status_textCallback(AddressOf set_status_text), strText)
            Else
                Me.Text = strText
                ' Refresh repaints at once, so the new title shows even while the UI thread stays
                ' busy with the work being reported.
                Me.Refresh()
            End If
        Catch ex As Exception
            ' Failures, including those Invoke passes back from the UI thread, are logged rather
            ' than rethrown, so the caller carries on.
            logg("Errors occurred in frmClient - set_status_text, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Builds the side toolbar tsOverview_dep for the overview just shown ("Overview", "Statistics",
    ''' "Parts", "Work order", "History", "Transactions", "Cavities", "Machine settings"; any other
    ''' shows only the way back to the overview), as frmLog_book builds its menu: the old strip is
    ''' disposed and every item is a fresh one in its WithEvents field, so its Handles clauses follow
    ''' it. The first call also puts the main menu's own items into msClient.
    ''' </summary>
    Private Sub create_overview_menu(ByVal strOverview As String)
        Try
            ' Disposing the old strip removes it from the form and disposes the items on it,
            ' including those still referenced by the tsbtn fields. Reusing those items would put
            ' disposed objects back on screen, so every item below is created again.
            If IsNothing(tsOverview_dep) = False Then tsOverview_dep.Dispose()
            tsOverview_dep = New ToolStrip
            tsOverview_dep.Name = "tsOverview_dep"
            tsOverview_dep.Dock = DockStyle.None
            tsOverview_dep.Location = New Point(3, 90)
            tsOverview_dep.AutoSize = False
            ' With AutoSize off, the strip is 160 wide and starts 90 pixels down, so it ends level
            ' with tabClient's bottom. With tabClient.Bottom at 700, the strip is 160 × 610. The
            ' Anchor then keeps that bottom edge in place as the form is resized.
            tsOverview_dep.Size = New Size(160, tabClient.Bottom - 90)
            tsOverview_dep.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left
            ' Items stack from top to bottom. Those that do not fit the height move into the
            ' strip's overflow button instead of being cut off.
            tsOverview_dep.LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow
            Me.Controls.Add(tsOverview_dep)
            ' Controls.Add puts the new strip at the bottom of the z-order, and BringToFront lifts
            ' it above any control it overlaps.
            tsOverview_dep.BringToFront()

            ' The main-menu items live in msClient, not in the strip, so the Dispose above leaves
            ' them alone. This block runs only while tsmiDashboard is Nothing, and overview_item
            ' sets that field here, so later calls skip the block instead of adding the items a
            ' second time.
            If IsNothing(tsmiDashboard) Then
                ' Both items take their captions from their names: "Dashboard" and "Attention
                ' slide".
                tsmiView.DropDownItems.AddRange(New ToolStripItem() {overview_item(tsmiDashboard, "tsmiDashboard"), overview_item(tsmiAttention_slide, "tsmiAttention_slide")})
                ' Items given Nothing as text name themselves. tsmiGraphical_history_machinegroup
                ' starts at its first capital, giving "Graphical history machinegroup". The four
                ' period entries are built twice, once for the machine and once under the
                ' machinegroup submenu, with the same captions.
                tsmiReport.DropDownItems.Add(overview_item(tsmiGraphical_history, "tsmiGraphical_history", tlFensavo.Tl(3593), New ToolStripItem() {
                    overview_item(tsmiGraphical_history_current_shift, "tsmiGraphical_history_current_shift", tlFensavo.Tl(3591)),
                    overview_item(tsmiGraphical_history_previous_shift, "tsmiGraphical_history_previous_shift", tlFensavo.Tl(197) & "-1"),
                    overview_item(tsmiGraphical_history_today, "tsmiGraphical_history_today", tlFensavo.Tl(447)),
                    overview_item(tsmiGraphical_history_yesterday, "tsmiGraphical_history_yesterday", tlFensavo.Tl(2134)),
                    overview_item(tsmiGraphical_history_machinegroup, "tsmiGraphical_history_machinegroup", Nothing, New ToolStripItem() {
                        overview_item(tsmiGraphical_history_machinegroup_current_shift, "tsmiGraphical_history_machinegroup_current_shift", tlFensavo.Tl(3591)),
                        overview_item(tsmiGraphical_history_machinegroup_previous_shift, "tsmiGraphical_history_machinegroup_previous_shift", tlFensavo.Tl(197) & "-1"),
                        overview_item(tsmiGraphical_history_machinegroup_today, "tsmiGraphical_history_machinegroup_today", tlFensavo.Tl(447)),
                        overview_item(tsmiGraphical_history_machinegroup_yesterday, "tsmiGraphical_history_machinegroup_yesterday", tlFensavo.Tl(2134))})}))
                ' tsmiImprovements and tsmiProduction_settings get children, so both must be
                ' ToolStripMenuItem fields for overview_item's cast. Improvements takes its
                ' caption from its name, while Production settings and its two children take
                ' translated texts.
                tsmiTools.DropDownItems.AddRange(New ToolStripItem() {
                    overview_item(tsmiLive_data_log, "tsmiLive_data_log"), overview_item(tsmiLive_data_log_without_machine, "tsmiLive_data_log_without_machine"),
                    overview_item(tsmiAlarms, "tsmiAlarms"), overview_item(tsmiMessage, "tsmiMessage"), overview_item(tsmiMessage_admin, "tsmiMessage_admin"),
                    overview_item(tsmiCalendar_adjustment, "tsmiCalendar_adjustment"),
                    overview_item(tsmiImprovements, "tsmiImprovements", Nothing, New ToolStripItem() {overview_item(tsmiImprovements_all, "tsmiImprovements_all"), overview_item(tsmiImprovements_machine, "tsmiImprovements_machine")}),
                    overview_item(tsmiProduction_settings, "tsmiProduction_settings", tlFensavo.Tl(3551), New ToolStripItem() {overview_item(tsmiProduction_settings_machines, "tsmiProduction_settings_machines", tlFensavo.Tl(17)), overview_item(tsmiProduction_settings_parts, "tsmiProduction_settings_parts", tlFensavo.Tl(473))})})
            End If

            ' Every overview but the department overview itself leads back to it.
            If strOverview <> "Overview" Then tsOverview_dep.Items.AddRange(New ToolStripItem() {overview_item(tsbtnOverview_dep, "tsbtnOverview_dep", tlFensavo.Tl(3)), New ToolStripSeparator})
            ' The match is by exact string. These eight values are the ones
            ' tabClient_SelectedIndexChanged passes; its Case Else passes a page Name, which lands
            ' in a case here only if it equals one of them.
            Select Case strOverview
                Case "Overview"
                    ' Several fields appear in more than one group, such as tsbtnOverview_parts,
                    ' tsbtnWork_order and the history, transaction and cavity buttons. Each
                    ' rebuild puts a new instance in the shared field, and only one strip exists
                    ' at a time, so within a strip each field backs one item. tsbtnOverview_parts
                    ' and tsbtnParts_overview2 both show Tl(473).
                    tsOverview_dep.Items.AddRange(New ToolStripItem() {
                        overview_item(tsbtnOverview_parts, "tsbtnOverview_parts", tlFensavo.Tl(473)), overview_item(tsbtnParts_overview2, "tsbtnParts_overview2", tlFensavo.Tl(473)),
                        overview_item(tsbtnGPH_overview, "tsbtnGPH_overview"), overview_item(tsbtnWork_order, "tsbtnWork_order"), New ToolStripSeparator,
                        overview_item(tsmiOverview_dep_process_details, "tsmiOverview_dep_process_details", Nothing, New ToolStripItem() {overview_item(tsmiOverview_dep_process_details_machine_today, "tsmiOverview_dep_process_details_machine_today", tlFensavo.Tl(447))}),
                        overview_item(tsbtnHistory_per_hour, "tsbtnHistory_per_hour"), overview_item(tsbtnHistory_per_day, "tsbtnHistory_per_day"), overview_item(tsbtnHistory_per_week, "tsbtnHistory_per_week"),
                        overview_item(tsbtnTransactions_today, "tsbtnTransactions_today"), overview_item(tsbtnTransactions, "tsbtnTransactions"),
                        overview_item(tsbtnProcess_values_analysis_order, "tsbtnProcess_values_analysis_order"),
                        overview_item(tsbtnScrap, "tsbtnScrap"), overview_item(tsbtnScrapReason, "tsbtnScrapReason"), overview_item(tsbtnStopReason, "tsbtnStopReason"),
                        overview_item(tsbtnLog_in_out_employee, "tsbtnLog_in_out_employee"), overview_item(tsbtnCavity_reduction, "tsbtnCavity_reduction"), New ToolStripSeparator})
                    ' The statistics drop-downs are built fresh for this call and sit between the
                    ' two separators of the department overview.
                    tsOverview_dep.Items.AddRange(overview_statistics_items())
                    ' In this tail, only tsbtnLog_book, tsbtnQuick_reports, tsbtnShiftOverhand and
                    ' tsbtnMachine_settings get translated captions. The rest show their names;
                    ' tsbtnKPI, for example, reads "KPI".
                    tsOverview_dep.Items.AddRange(New ToolStripItem() {New ToolStripSeparator,
                        overview_item(tsbtnInternal_activities_machine, "tsbtnInternal_activities_machine"), overview_item(tsbtnInternal_activities_own, "tsbtnInternal_activities_own"),
                        overview_item(tsbtnInternal_activities_add_own, "tsbtnInternal_activities_add_own"), overview_item(tsbtnInternal_activity_summary, "tsbtnInternal_activity_summary"),
                        overview_item(tsbtnLog_book, "tsbtnLog_book", tlFensavo.Tl(691)), overview_item(tsbtnKPI, "tsbtnKPI"), overview_item(tsbtnDocument_viewer, "tsbtnDocument_viewer"),
                        overview_item(tsbtnArticle_query, "tsbtnArticle_query"), overview_item(tsbtnQuick_reports, "tsbtnQuick_reports", tlFensavo.Tl(3830)),
                        overview_item(tsbtnShiftOverhand, "tsbtnShiftOverhand", tlFensavo.Tl(5832)), overview_item(tsbtnMachine_settings, "tsbtnMachine_settings", tlFensavo.Tl(300))})
                ' The statistics tabs get only the back button, a separator and the four
                ' statistics drop-downs.
                Case "Statistics"
                    tsOverview_dep.Items.AddRange(overview_statistics_items())
                ' The unsuffixed parts buttons come before the separator and the ones named with a
                ' 2 come after it. tsbtnParts_details2 is captioned Tl(66) & " - " & Tl(473).
                Case "Parts"
                    tsOverview_dep.Items.AddRange(New ToolStripItem() {
                        overview_item(tsbtnOverview_parts, "tsbtnOverview_parts", tlFensavo.Tl(473)), overview_item(tsbtnParts, "tsbtnParts"),
                        overview_item(tsbtnMachine_eff_parts_order, "tsbtnMachine_eff_parts_order"), overview_item(tsbtnStop_reason_stat_parts_order, "tsbtnStop_reason_stat_parts_order"),
                        overview_item(tsbtnStop_reason_stat_parts_all, "tsbtnStop_reason_stat_parts_all"), New ToolStripSeparator,
                        overview_item(tsbtnParts_overview2, "tsbtnParts_overview2", tlFensavo.Tl(473)), overview_item(tsbtnParts_details2, "tsbtnParts_details2", tlFensavo.Tl(66) & " - " & tlFensavo.Tl(473)),
                        overview_item(tsbtnParts_details2_scrap_chart, "tsbtnParts_details2_scrap_chart"), overview_item(tsbtnParts_details2_scrap_chart_percent, "tsbtnParts_details2_scrap_chart_percent"),
                        overview_item(tsbtnParts_details2_process_details, "tsbtnParts_details2_process_details"), overview_item(tsbtnParts_average, "tsbtnParts_average"),
                        overview_item(tsbtnMachine_eff_parts2_order, "tsbtnMachine_eff_parts2_order"), overview_item(tsbtnStop_reason_stat_parts2_order, "tsbtnStop_reason_stat_parts2_order"),
                        overview_item(tsbtnStop_reason_stat_parts2_all, "tsbtnStop_reason_stat_parts2_all")})
                ' All captions here come from the field names. tsbtnAdd_from_wharehouse, for
                ' example, shows "Add from wharehouse" spelled as written, so renaming a field
                ' changes its visible text.
                Case "Work order"
                    tsOverview_dep.Items.AddRange(New ToolStripItem() {
                        overview_item(tsbtnWork_order, "tsbtnWork_order"), overview_item(tsbtnCreate_work_order, "tsbtnCreate_work_order"), overview_item(tsbtnEdit_work_order, "tsbtnEdit_work_order"),
                        overview_item(tsbtnStart_work_order, "tsbtnStart_work_order"), overview_item(tsbtnStop_work_order, "tsbtnStop_work_order"),
                        overview_item(tsbtnWork_order_details, "tsbtnWork_order_details"), overview_item(tsbtnWork_order_materials, "tsbtnWork_order_materials"),
                        overview_item(tsbtnWork_order_edit_run, "tsbtnWork_order_edit_run"), overview_item(tsbtnWork_order_edit_date, "tsbtnWork_order_edit_date"),
                        overview_item(tsbtnAdd_order_text, "tsbtnAdd_order_text"), overview_item(tsbtnImport_work_order_from_excel, "tsbtnImport_work_order_from_excel"),
                        overview_item(tsbtnCreate_bundle, "tsbtnCreate_bundle"), overview_item(tsbtnDetail_planning, "tsbtnDetail_planning"), New ToolStripSeparator,
                        overview_item(tsbtnProd_order, "tsbtnProd_order"), overview_item(tsbtnProd_order_list, "tsbtnProd_order_list"), overview_item(tsbtnBatch, "tsbtnBatch"),
                        overview_item(tsbtnAdd_from_wharehouse, "tsbtnAdd_from_wharehouse"), overview_item(tsbtnConsumption_tool, "tsbtnConsumption_tool"),
                        overview_item(tsbtnScrap_difference_batch, "tsbtnScrap_difference_batch"), overview_item(tsbtnFenbenix_test_overview, "tsbtnFenbenix_test_overview"),
                        overview_item(tsbtnFenbenix_certificate, "tsbtnFenbenix_certificate"), overview_item(tsbtnInternal_activities_wo, "tsbtnInternal_activities_wo")})
                ' Only the hour, day and week history buttons appear here. The same three fields
                ' also sit on the department overview strip.
                Case "History"
                    tsOverview_dep.Items.AddRange(New ToolStripItem() {overview_item(tsbtnHistory_per_hour, "tsbtnHistory_per_hour"), overview_item(tsbtnHistory_per_day, "tsbtnHistory_per_day"), overview_item(tsbtnHistory_per_week, "tsbtnHistory_per_week")})
                Case "Transactions"
                    ' This strip adds the transaction and stop-reason update buttons that the
                    ' department overview lacks. tsbtnStop_reason2_update reads "Stop reason2
                    ' update".
                    tsOverview_dep.Items.AddRange(New ToolStripItem() {
                        overview_item(tsbtnTransactions_today, "tsbtnTransactions_today"), overview_item(tsbtnTransactions, "tsbtnTransactions"), overview_item(tsbtnUpdate_transaction, "tsbtnUpdate_transaction"),
                        overview_item(tsbtnStop_reason_update, "tsbtnStop_reason_update"), overview_item(tsbtnStop_reason2_update, "tsbtnStop_reason2_update")})
                Case "Cavities"
                    ' Only tsbtnCavity_history has a composed caption, Tl(612) & " - " & Tl(824).
                    ' tsbtnCavity_reduction2 derives "Cavity reduction2".
                    tsOverview_dep.Items.AddRange(New ToolStripItem() {
                        overview_item(tsbtnCavity_reduction, "tsbtnCavity_reduction"), overview_item(tsbtnCavity_reduction2, "tsbtnCavity_reduction2"),
                        overview_item(tsbtnCavity_history, "tsbtnCavity_history", tlFensavo.Tl(612) & " - " & tlFensavo.Tl(824)),
                        overview_item(tsbtnCavity_print, "tsbtnCavity_print"), overview_item(tsbtnCavity_history_print, "tsbtnCavity_history_print")})
                Case "Machine settings"
                    ' From the tab handler, load_machine_settings has already run before these two
                    ' buttons are built.
                    tsOverview_dep.Items.AddRange(New ToolStripItem() {overview_item(tsbtnMachine_property_settings, "tsbtnMachine_property_settings"), overview_item(tsbtnPart_property_settings, "tsbtnPart_property_settings")})
            End Select
        Catch ex As Exception
            ' The strip is already on the form while items are being added, so a failure partway
            ' through leaves it showing the items added so far. The log entry names the overview
            ' so the failing case can be told apart.
            logg("Errors occurred in frmClient - create_overview_menu (" & strOverview & "), message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The statistics of the chosen machine and of its department, a drop-down for each kind whose
    ''' machine and department items hold their periods (the handlers read the period from the
    ''' item's name and show the item's text in the chart's title).
    ''' </summary>
    Private Function overview_statistics_items() As ToolStripItem()
        ' Period captions are looked up once and shared by all eight period lists below. The day
        ' spans 7d to 365d, and the week spans 5w and 50w, are literal and untranslated.
        Dim strToday As String = tlFensavo.Tl(447), strShift As String = tlFensavo.Tl(3591), strPrevious_shift As String = tlFensavo.Tl(197) & "-1", str24h As String = tlFensavo.Tl(448)
        Dim strThis_week As String = tlFensavo.Tl(2135), strPrev_week As String = tlFensavo.Tl(2136), strThis_month As String = tlFensavo.Tl(2137), strPrev_month As String = tlFensavo.Tl(2138)
        ' There are four drop-downs, each with a machine child (Tl(1)) and a department child
        ' (Tl(2)). In the first three, a machine list has 14 periods and a department list has 12,
        ' because only the machine lists carry the previous shift and the order period (Tl(67)).
        ' The OEE lists instead hold five week spans each. Each call returns new items and
        ' reassigns every field named, so the fields point at the latest strip's items.
        Return New ToolStripItem() {
            overview_item(tsddMachine, "tsddMachine", tlFensavo.Tl(489), New ToolStripItem() {
                overview_item(tsbtnMachine_eff, "tsbtnMachine_eff", tlFensavo.Tl(1), New ToolStripItem() {
                    overview_item(tsbtnMachine_eff_today, "tsbtnMachine_eff_today", strToday), overview_item(tsbtnMachine_eff_shift, "tsbtnMachine_eff_shift", strShift),
                    overview_item(tsbtnMachine_eff_previous_shift, "tsbtnMachine_eff_previous_shift", strPrevious_shift), overview_item(tsbtnMachine_eff_24h, "tsbtnMachine_eff_24h", str24h),
                    overview_item(tsbtnMachine_eff_this_week, "tsbtnMachine_eff_this_week", strThis_week), overview_item(tsbtnMachine_eff_7d, "tsbtnMachine_eff_7d", "7d"),
                    overview_item(tsbtnMachine_eff_prev_week, "tsbtnMachine_eff_prev_week", strPrev_week), overview_item(tsbtnMachine_eff_this_month, "tsbtnMachine_eff_this_month", strThis_month),
                    overview_item(tsbtnMachine_eff_30d, "tsbtnMachine_eff_30d", "30d"), overview_item(tsbtnMachine_eff_prev_month, "tsbtnMachine_eff_prev_month", strPrev_month),
                    overview_item(tsbtnMachine_eff_60d, "tsbtnMachine_eff_60d", "60d"), overview_item(tsbtnMachine_eff_90d, "tsbtnMachine_eff_90d", "90d"),
                    overview_item(tsbtnMachine_eff_365d, "tsbtnMachine_eff_365d", "365d"), overview_item(tsbtnMachine_eff_order, "tsbtnMachine_eff_order", tlFensavo.Tl(67))}),
                overview_item(tsbtnDepartment_eff, "tsbtnDepartment_eff", tlFensavo.Tl(2), New ToolStripItem() {
                    overview_item(tsbtnDepartment_eff_today, "tsbtnDepartment_eff_today", strToday), overview_item(tsbtnDepartment_eff_shift, "tsbtnDepartment_eff_shift", strShift),
                    overview_item(tsbtnDepartment_eff_24h, "tsbtnDepartment_eff_24h", str24h), overview_item(tsbtnDepartment_eff_this_week, "tsbtnDepartment_eff_this_week", strThis_week),
                    overview_item(tsbtnDepartment_eff_7d, "tsbtnDepartment_eff_7d", "7d"), overview_item(tsbtnDepartment_eff_prev_week, "tsbtnDepartment_eff_prev_week", strPrev_week),
                    overview_item(tsbtnDepartment_eff_this_month, "tsbtnDepartment_eff_this_month", strThis_month), overview_item(tsbtnDepartment_eff_30d, "tsbtnDepartment_eff_30d", "30d"),
                    overview_item(tsbtnDepartment_eff_prev_month, "tsbtnDepartment_eff_prev_month", strPrev_month), overview_item(tsbtnDepartment_eff_60d, "tsbtnDepartment_eff_60d", "60d"),
                    overview_item(tsbtnDepartment_eff_90d, "tsbtnDepartment_eff_90d", "90d"), overview_item(tsbtnDepartment_eff_365d, "tsbtnDepartment_eff_365d", "365d")})}),
            overview_item(tsddStop_reason_stat, "tsddStop_reason_stat", tlFensavo.Tl(614), New ToolStripItem() {
                overview_item(tsbtnStop_reason_stat, "tsbtnStop_reason_stat", tlFensavo.Tl(1), New ToolStripItem() {
                    overview_item(tsbtnStop_reason_stat_today, "tsbtnStop_reason_stat_today", strToday), overview_item(tsbtnStop_reason_stat_shift, "tsbtnStop_reason_stat_shift", strShift),
                    overview_item(tsbtnStop_reason_stat_previous_shift, "tsbtnStop_reason_stat_previous_shift", strPrevious_shift), overview_item(tsbtnStop_reason_stat_24h, "tsbtnStop_reason_stat_24h", str24h),
                    overview_item(tsbtnStop_reason_stat_this_week, "tsbtnStop_reason_stat_this_week", strThis_week), overview_item(tsbtnStop_reason_stat_7d, "tsbtnStop_reason_stat_7d", "7d"),
                    overview_item(tsbtnStop_reason_stat_prev_week, "tsbtnStop_reason_stat_prev_week", strPrev_week), overview_item(tsbtnStop_reason_stat_this_month, "tsbtnStop_reason_stat_this_month", strThis_month),
                    overview_item(tsbtnStop_reason_stat_30d, "tsbtnStop_reason_stat_30d", "30d"), overview_item(tsbtnStop_reason_stat_prev_month, "tsbtnStop_reason_stat_prev_month", strPrev_month),
                    overview_item(tsbtnStop_reason_stat_60d, "tsbtnStop_reason_stat_60d", "60d"), overview_item(tsbtnStop_reason_stat_90d, "tsbtnStop_reason_stat_90d", "90d"),
                    overview_item(tsbtnStop_reason_stat_365d, "tsbtnStop_reason_stat_365d", "365d"), overview_item(tsbtnStop_reason_stat_order, "tsbtnStop_reason_stat_order", tlFensavo.Tl(67))}),
                overview_item(tsbtnDepartment_stop_reason_stat, "tsbtnDepartment_stop_reason_stat", tlFensavo.Tl(2), New ToolStripItem() {
                    overview_item(tsbtnDepartment_stop_reason_stat_today, "tsbtnDepartment_stop_reason_stat_today", strToday), overview_item(tsbtnDepartment_stop_reason_stat_shift, "tsbtnDepartment_stop_reason_stat_shift", strShift),
                    overview_item(tsbtnDepartment_stop_reason_stat_24h, "tsbtnDepartment_stop_reason_stat_24h", str24h), overview_item(tsbtnDepartment_stop_reason_stat_this_week, "tsbtnDepartment_stop_reason_stat_this_week", strThis_week),
                    overview_item(tsbtnDepartment_stop_reason_stat_7d, "tsbtnDepartment_stop_reason_stat_7d", "7d"), overview_item(tsbtnDepartment_stop_reason_stat_prev_week, "tsbtnDepartment_stop_reason_stat_prev_week", strPrev_week),
                    overview_item(tsbtnDepartment_stop_reason_stat_this_month, "tsbtnDepartment_stop_reason_stat_this_month", strThis_month), overview_item(tsbtnDepartment_stop_reason_stat_30d, "tsbtnDepartment_stop_reason_stat_30d", "30d"),
                    overview_item(tsbtnDepartment_stop_reason_stat_prev_month, "tsbtnDepartment_stop_reason_stat_prev_month", strPrev_month), overview_item(tsbtnDepartment_stop_reason_stat_60d, "tsbtnDepartment_stop_reason_stat_60d", "60d"),
                    overview_item(tsbtnDepartment_stop_reason_stat_90d, "tsbtnDepartment_stop_reason_stat_90d", "90d"), overview_item(tsbtnDepartment_stop_reason_stat_365d, "tsbtnDepartment_stop_reason_stat_365d", "365d")})}),
            overview_item(tsddStop_reason_group_stat, "tsddStop_reason_group_stat", tlFensavo.Tl(4738), New ToolStripItem() {
                overview_item(tsbtnStop_reason_group_stat, "tsbtnStop_reason_group_stat", tlFensavo.Tl(1), New ToolStripItem() {
                    overview_item(tsbtnStop_reason_group_stat_today, "tsbtnStop_reason_group_stat_today", strToday), overview_item(tsbtnStop_reason_group_stat_shift, "tsbtnStop_reason_group_stat_shift", strShift),
                    overview_item(tsbtnStop_reason_group_stat_previous_shift, "tsbtnStop_reason_group_stat_previous_shift", strPrevious_shift), overview_item(tsbtnStop_reason_group_stat_24h, "tsbtnStop_reason_group_stat_24h", str24h),
                    overview_item(tsbtnStop_reason_group_stat_this_week, "tsbtnStop_reason_group_stat_this_week", strThis_week), overview_item(tsbtnStop_reason_group_stat_7d, "tsbtnStop_reason_group_stat_7d", "7d"),
                    overview_item(tsbtnStop_reason_group_stat_prev_week, "tsbtnStop_reason_group_stat_prev_week", strPrev_week), overview_item(tsbtnStop_reason_group_stat_this_month, "tsbtnStop_reason_group_stat_this_month", strThis_month),
                    overview_item(tsbtnStop_reason_group_stat_30d, "tsbtnStop_reason_group_stat_30d", "30d"), overview_item(tsbtnStop_reason_group_stat_prev_month, "tsbtnStop_reason_group_stat_prev_month", strPrev_month),
                    overview_item(tsbtnStop_reason_group_stat_60d, "tsbtnStop_reason_group_stat_60d", "60d"), overview_item(tsbtnStop_reason_group_stat_90d, "tsbtnStop_reason_group_stat_90d", "90d"),
                    overview_item(tsbtnStop_reason_group_stat_365d, "tsbtnStop_reason_group_stat_365d", "365d"), overview_item(tsbtnStop_reason_group_stat_order, "tsbtnStop_reason_group_stat_order", tlFensavo.Tl(67))}),
                overview_item(tsbtnDepartment_stop_reason_group_stat, "tsbtnDepartment_stop_reason_group_stat", tlFensavo.Tl(2), New ToolStripItem() {
                    overview_item(tsbtnDepartment_stop_reason_group_stat_today, "tsbtnDepartment_stop_reason_group_stat_today", strToday), overview_item(tsbtnDepartment_stop_reason_group_stat_shift, "tsbtnDepartment_stop_reason_group_stat_shift", strShift),
                    overview_item(tsbtnDepartment_stop_reason_group_stat_24h, "tsbtnDepartment_stop_reason_group_stat_24h", str24h), overview_item(tsbtnDepartment_stop_reason_group_stat_this_week, "tsbtnDepartment_stop_reason_group_stat_this_week", strThis_week),
                    overview_item(tsbtnDepartment_stop_reason_group_stat_7d, "tsbtnDepartment_stop_reason_group_stat_7d", "7d"), overview_item(tsbtnDepartment_stop_reason_group_stat_prev_week, "tsbtnDepartment_stop_reason_group_stat_prev_week", strPrev_week),
                    overview_item(tsbtnDepartment_stop_reason_group_stat_this_month, "tsbtnDepartment_stop_reason_group_stat_this_month", strThis_month), overview_item(tsbtnDepartment_stop_reason_group_stat_30d, "tsbtnDepartment_stop_reason_group_stat_30d", "30d"),
                    overview_item(tsbtnDepartment_stop_reason_group_stat_prev_month, "tsbtnDepartment_stop_reason_group_stat_prev_month", strPrev_month), overview_item(tsbtnDepartment_stop_reason_group_stat_60d, "tsbtnDepartment_stop_reason_group_stat_60d", "60d"),
                    overview_item(tsbtnDepartment_stop_reason_group_stat_90d, "tsbtnDepartment_stop_reason_group_stat_90d", "90d"), overview_item(tsbtnDepartment_stop_reason_group_stat_365d, "tsbtnDepartment_stop_reason_group_stat_365d", "365d")})}),
            overview_item(tsddOEE_stat, "tsddOEE_stat", tlFensavo.Tl(870), New ToolStripItem() {
                overview_item(tsbtnMachine_OEE_stat, "tsbtnMachine_OEE_stat", tlFensavo.Tl(1), New ToolStripItem() {
                    overview_item(tsbtnMachine_OEE_stat_5w, "tsbtnMachine_OEE_stat_5w", "5w"), overview_item(tsbtnMachine_OEE_stat_10w, "tsbtnMachine_OEE_stat_10w", tlFensavo.Tl(866)),
                    overview_item(tsbtnMachine_OEE_stat_20w, "tsbtnMachine_OEE_stat_20w", tlFensavo.Tl(867)), overview_item(tsbtnMachine_OEE_stat_30w, "tsbtnMachine_OEE_stat_30w", tlFensavo.Tl(868)),
                    overview_item(tsbtnMachine_OEE_stat_50w, "tsbtnMachine_OEE_stat_50w", "50w")}),
                overview_item(tsbtnDepartment_OEE_stat, "tsbtnDepartment_OEE_stat", tlFensavo.Tl(2), New ToolStripItem() {
                    overview_item(tsbtnDepartment_OEE_stat_5w, "tsbtnDepartment_OEE_stat_5w", "5w"), overview_item(tsbtnDepartment_OEE_stat_10w, "tsbtnDepartment_OEE_stat_10w", tlFensavo.Tl(866)),
                    overview_item(tsbtnDepartment_OEE_stat_20w, "tsbtnDepartment_OEE_stat_20w", tlFensavo.Tl(867)), overview_item(tsbtnDepartment_OEE_stat_30w, "tsbtnDepartment_OEE_stat_30w", tlFensavo.Tl(868)),
                    overview_item(tsbtnDepartment_OEE_stat_50w, "tsbtnDepartment_OEE_stat_50w", "50w")})})}
    End Function

    ''' <summary>
    ''' A fresh item in the form's field (ByRef: the WithEvents field is set as this returns, so its
    ''' Handles clauses follow it). Without a text the item shows its name without the type prefix
    ''' (tsbtnCreate_work_order: "Create work order"); a menu item's children open to its right.
    ''' </summary>
    Private Function overview_item(Of T As {ToolStripItem, New})(ByRef item As T, strName As String, Optional strText As String = Nothing, Optional children() As ToolStripItem = Nothing) As T
        ' New T relies on the New constraint, and the ToolStripItem constraint lets Name and Text
        ' be set. The new instance replaces whatever the caller's field held, without disposing
        ' the old one.
        item = New T
        item.Name = strName
        ' If keeps strText whenever it is not Nothing, even an empty string, which then shows a
        ' blank item. Otherwise the text starts at the name's first capital letter, with
        ' underscores turned to spaces: tsbtnGPH_overview gives index 5 and "GPH overview". A name
        ' with no capital makes IndexOfAny return -1, and Substring throws
        ' ArgumentOutOfRangeException. Derived texts do not go through tlFensavo, so they are not
        ' translated.
        item.Text = If(strText, strName.Substring(strName.IndexOfAny("ABCDEFGHIJKLMNOPQRSTUVWXYZ".ToCharArray())).Replace("_", " "))
        If children IsNot Nothing Then
            ' An item given children must be a ToolStripMenuItem or derive from it. For any other
            ' T, DirectCast throws InvalidCastException, which create_overview_menu's Catch logs.
            ' Each such parent, nested ones included, opens its drop-down to the right.
            DirectCast(CObj(item), ToolStripMenuItem).DropDownItems.AddRange(children)
            DirectCast(CObj(item), ToolStripMenuItem).DropDownDirection = ToolStripDropDownDirection.Right
        End If
        ' Returning the object the field ends up holding lets calls nest directly inside the
        ' arrays passed to AddRange.
        Return item
    End Function
    ''' <summary>
    ''' The side toolbar follows the tab shown; back on the department overview its update timer,
    ''' which the statistics stop, runs again.
    ''' </summary>
    Private Sub tabClient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabClient.SelectedIndexChanged
        ' Pages are compared by reference against the page fields, not by name. Any page not
        ' listed falls through to Case Else.
        Dim page As TabPage = tabClient.SelectedTab
        ' Select Case True runs the first Case whose list holds a True comparison. No page field
        ' appears in two lists, so the order of the cases does not change the outcome.
        Select Case True
            Case page Is tabpOverview_department, page Is tabpGPHOverview, page Is tabpOverview_all_running_orders, page Is tabpActivities
                ' Only the department overview page turns tmrUpdate_overview back on. The other
                ' pages in this group rebuild the same strip but leave the timer as it is.
                If page Is tabpOverview_department Then tmrUpdate_overview.Enabled = True
                create_overview_menu("Overview")
            Case page Is tabpStatistics_stop_reason, page Is tabpStatistics_machine_eff
                create_overview_menu("Statistics")
            Case page Is tabpOverview_parts, page Is tabpParts, page Is tabpParts_detail, page Is tabpParts_average
                create_overview_menu("Parts")
            Case page Is tabpWork_order_p_r_f, page Is tabpWork_order, page Is tabpWorkorder_details, page Is tabpPlanned_order_text
                create_overview_menu("Work order")
            Case page Is tabpHistory_per_day, page Is tabpHist_per_hour
                create_overview_menu("History")
            Case page Is tabpTransactions, page Is tabpUpdate_transaction
                create_overview_menu("Transactions")
            Case page Is tabpCavity_reduction, page Is tabpCavity_history
                ' Cavity data is reloaded each time the reduction page is selected, before its
                ' strip is built. The history page in the same group loads nothing here.
                If page Is tabpCavity_reduction Then load_cavity_reduction()
                create_overview_menu("Cavities")
            Case page Is tabpMachine_settings
                ' Settings are loaded on every visit to this page, before its strip is built.
                load_machine_settings()
                create_overview_menu("Machine settings")
            Case Else
                ' The page's Name is passed as the overview name. Unless it equals one of
                ' create_overview_menu's eight cases, the strip shows only the way back and a
                ' separator. A page named tabpAlarms, for example, is not "Overview", so it gets
                ' the back button and nothing else.
                create_overview_menu(page.Name)
        End Select
    End Sub
End Class
