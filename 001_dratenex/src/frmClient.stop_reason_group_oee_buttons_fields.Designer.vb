Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents tsbtnDepartment_stop_reason_group_stat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_stop_reason_group_stat_today As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_stop_reason_group_stat_shift As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_stop_reason_group_stat_24h As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_stop_reason_group_stat_this_week As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_stop_reason_group_stat_7d As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_stop_reason_group_stat_prev_week As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_stop_reason_group_stat_this_month As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_stop_reason_group_stat_30d As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_stop_reason_group_stat_prev_month As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_stop_reason_group_stat_60d As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_stop_reason_group_stat_90d As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_stop_reason_group_stat_365d As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsddOEE_stat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnQuick_reports As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiCalendar_adjustment As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnMachine_OEE_stat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnMachine_OEE_stat_5w As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnMachine_OEE_stat_10w As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnMachine_OEE_stat_20w As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnMachine_OEE_stat_30w As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnMachine_OEE_stat_50w As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_OEE_stat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_OEE_stat_5w As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_OEE_stat_10w As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_OEE_stat_20w As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_OEE_stat_30w As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_OEE_stat_50w As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnParts_overview2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnParts_details2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnMachine_eff_parts2_order As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnStop_reason_stat_parts2_order As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnStop_reason_stat_parts2_all As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnParts_average As System.Windows.Forms.ToolStripButton
End Class
