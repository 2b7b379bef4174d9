Partial Public Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' WithEvents ties every Handles clause naming these fields to the item the field holds.
    ''' Renaming a field breaks those clauses at compile time. Assigning another item moves the
    ''' handlers to it, and setting Nothing detaches them.
    ''' </summary>
    Friend WithEvents tsbtnMachine_eff_prev_week As ToolStripMenuItem
    Friend WithEvents tsbtnMachine_eff_this_month As ToolStripMenuItem

    Friend WithEvents tsbtnMachine_eff_30d As ToolStripMenuItem
    Friend WithEvents tsbtnMachine_eff_prev_month As ToolStripMenuItem
    Friend WithEvents tsbtnMachine_eff_60d As ToolStripMenuItem
    Friend WithEvents tsbtnMachine_eff_90d As ToolStripMenuItem
    Friend WithEvents tsbtnMachine_eff_365d As ToolStripMenuItem
    Friend WithEvents tsbtnMachine_eff_order As ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_eff As ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_eff_today As ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_eff_shift As ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_eff_24h As ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_eff_this_week As ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_eff_7d As ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_eff_prev_week As ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_eff_this_month As ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_eff_30d As ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_eff_prev_month As ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_eff_60d As ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_eff_90d As ToolStripMenuItem
    Friend WithEvents tsbtnDepartment_eff_365d As ToolStripMenuItem
    ''' <summary>
    ''' These two declarations are separate items, and each raises only its own events. A handler
    ''' bound to one does not fire for clicks on the other.
    ''' </summary>
    Friend WithEvents tsddStop_reason_stat As ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_stat As ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_stat_today As ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_stat_shift As ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_stat_previous_shift As ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_stat_24h As ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_stat_this_week As ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_stat_7d As ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_stat_prev_week As ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_stat_this_month As ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_stat_30d As ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_stat_prev_month As ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_stat_60d As ToolStripMenuItem
    Friend WithEvents tsbtnStop_reason_stat_90d As ToolStripMenuItem

End Class
