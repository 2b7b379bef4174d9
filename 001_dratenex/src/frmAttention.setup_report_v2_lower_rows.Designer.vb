Partial Class frmAttention
    Inherits System.Windows.Forms.Form

    Friend WithEvents lbl_setup_report_v2_next_part_14 As Label
    Friend WithEvents lbl_setup_report_v2_part_14 As Label
    Friend WithEvents lbl_setup_report_v2_machine_14 As Label
    Friend WithEvents pnlSetup_report_v2_9 As Panel
    Friend WithEvents lbl_setup_report_v2_qty_9 As Label
    Friend WithEvents lbl_setup_report_v2_rem_hours_9 As Label
    Friend WithEvents lbl_setup_report_v2_calc_ready_9 As Label
    Friend WithEvents lbl_setup_report_v2_progress_9 As ProgressBar
    Friend WithEvents lbl_setup_report_v2_next_part_9 As Label
    Friend WithEvents lbl_setup_report_v2_part_9 As Label
    Friend WithEvents lbl_setup_report_v2_machine_9 As Label
    Friend WithEvents pnlSetup_report_v2_13 As Panel
    Friend WithEvents lbl_setup_report_v2_qty_13 As Label
    Friend WithEvents lbl_setup_report_v2_rem_hours_13 As Label
    Friend WithEvents lbl_setup_report_v2_calc_ready_13 As Label
    Friend WithEvents lbl_setup_report_v2_progress_13 As ProgressBar
    Friend WithEvents lbl_setup_report_v2_next_part_13 As Label
    Friend WithEvents lbl_setup_report_v2_part_13 As Label
    Friend WithEvents lbl_setup_report_v2_machine_13 As Label
    Friend WithEvents pnlSetup_report_v2_8 As Panel
    Friend WithEvents lbl_setup_report_v2_qty_8 As Label
    Friend WithEvents lbl_setup_report_v2_rem_hours_8 As Label
    Friend WithEvents lbl_setup_report_v2_calc_ready_8 As Label
    Friend WithEvents lbl_setup_report_v2_progress_8 As ProgressBar
    Friend WithEvents lbl_setup_report_v2_next_part_8 As Label
    Friend WithEvents lbl_setup_report_v2_part_8 As Label
    Friend WithEvents lbl_setup_report_v2_machine_8 As Label
    Friend WithEvents pnlSetup_report_v2_12 As Panel
    Friend WithEvents lbl_setup_report_v2_qty_12 As Label
    Friend WithEvents lbl_setup_report_v2_rem_hours_12 As Label
    Friend WithEvents lbl_setup_report_v2_calc_ready_12 As Label
    Friend WithEvents lbl_setup_report_v2_progress_12 As ProgressBar
    Friend WithEvents lbl_setup_report_v2_next_part_12 As Label
End Class
