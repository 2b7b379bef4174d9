Partial Class frmAttention
    Inherits System.Windows.Forms.Form

    Friend WithEvents lbl_setup_report_v2_part_12 As Label
    Friend WithEvents lbl_setup_report_v2_machine_12 As Label
    Friend WithEvents pnlSetup_report_v2_7 As Panel
    Friend WithEvents lbl_setup_report_v2_qty_7 As Label
    Friend WithEvents lbl_setup_report_v2_rem_hours_7 As Label
    Friend WithEvents lbl_setup_report_v2_calc_ready_7 As Label
    Friend WithEvents lbl_setup_report_v2_progress_7 As ProgressBar
    Friend WithEvents lbl_setup_report_v2_next_part_7 As Label
    Friend WithEvents lbl_setup_report_v2_part_7 As Label
    Friend WithEvents lbl_setup_report_v2_machine_7 As Label
    Friend WithEvents pnlSetup_report_v2_11 As Panel
    Friend WithEvents lbl_setup_report_v2_qty_11 As Label
    Friend WithEvents lbl_setup_report_v2_rem_hours_11 As Label
    Friend WithEvents lbl_setup_report_v2_calc_ready_11 As Label
    Friend WithEvents lbl_setup_report_v2_progress_11 As ProgressBar
    Friend WithEvents lbl_setup_report_v2_next_part_11 As Label
    Friend WithEvents lbl_setup_report_v2_part_11 As Label
    Friend WithEvents lbl_setup_report_v2_machine_11 As Label
    Friend WithEvents pnlSetup_report_v2_6 As Panel
    Friend WithEvents lbl_setup_report_v2_qty_6 As Label
    Friend WithEvents lbl_setup_report_v2_rem_hours_6 As Label
    Friend WithEvents lbl_setup_report_v2_calc_ready_6 As Label
    Friend WithEvents lbl_setup_report_v2_progress_6 As ProgressBar
    Friend WithEvents lbl_setup_report_v2_next_part_6 As Label
    Friend WithEvents lbl_setup_report_v2_part_6 As Label
    Friend WithEvents lbl_setup_report_v2_machine_6 As Label
    Friend WithEvents pnlSetup_report_v2_5 As Panel
    Friend WithEvents lbl_setup_report_v2_qty_5 As Label
    Friend WithEvents lbl_setup_report_v2_rem_hours_5 As Label
    Friend WithEvents lbl_setup_report_v2_calc_ready_5 As Label
    Friend WithEvents lbl_setup_report_v2_progress_5 As ProgressBar
    Friend WithEvents lbl_setup_report_v2_next_part_5 As Label
    Friend WithEvents lbl_setup_report_v2_part_5 As Label
End Class
