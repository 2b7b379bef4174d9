Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents tsbtnStop_reason_stat_365d As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_stat_order As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_stop_reason_stat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_stop_reason_stat_today As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_stop_reason_stat_shift As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_stop_reason_stat_24h As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_stop_reason_stat_this_week As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_stop_reason_stat_7d As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_stop_reason_stat_prev_week As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_stop_reason_stat_this_month As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_stop_reason_stat_30d As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_stop_reason_stat_prev_month As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_stop_reason_stat_60d As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_stop_reason_stat_90d As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_stop_reason_stat_365d As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsddStop_reason_group_stat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_group_stat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_group_stat_today As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_group_stat_24h As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_group_stat_7d As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_group_stat_30d As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_group_stat_60d As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_group_stat_90d As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_group_stat_365d As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_group_stat_this_week As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_group_stat_prev_week As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_group_stat_this_month As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_group_stat_prev_month As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_group_stat_order As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_group_stat_shift As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_group_stat_previous_shift As System.Windows.Forms.ToolStripMenuItem
End Class
