Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents tsbtnAdd_order_text As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnImport_work_order_from_excel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnCreate_bundle As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnWork_order_materials As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnInternal_activities_machine As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnInternal_activities_wo As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnInternal_activities_own As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnInternal_activities_add_own As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsmiAttention_slide As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnBatch As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnFenbenix_test_overview As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnFenbenix_certificate As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnAdd_from_wharehouse As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnDetail_planning As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsmiGraphical_history As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiGraphical_history_current_shift As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiGraphical_history_previous_shift As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiGraphical_history_today As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiGraphical_history_yesterday As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiGraphical_history_machinegroup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiGraphical_history_machinegroup_current_shift As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiGraphical_history_machinegroup_previous_shift As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiGraphical_history_machinegroup_today As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiGraphical_history_machinegroup_yesterday As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiImprovements As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiImprovements_all As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiImprovements_machine As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiMessage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiMessage_admin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiAlarms As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiDashboard As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents frmDashboard_editor As frmDashboard_edit
    Friend WithEvents tsbtnShiftOverhand As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsmiProduction_settings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiProduction_settings_parts As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiProduction_settings_machines As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ucOrder_text As ucPlanned_order_text
    Friend WithEvents txtReport_title As TextBox
    Friend WithEvents cmbReport_add_tag As ComboBox
    Friend WithEvents btnSearch_from_card_no As Button
End Class
