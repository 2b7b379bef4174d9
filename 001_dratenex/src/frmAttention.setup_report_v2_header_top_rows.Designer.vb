Partial Class frmAttention
    Inherits System.Windows.Forms.Form

    Friend WithEvents lbl_setup_report_v2_machine_5 As Label
    Friend WithEvents pnlSetup_report_v2_4 As Panel
    Friend WithEvents lbl_setup_report_v2_qty_4 As Label
    Friend WithEvents lbl_setup_report_v2_rem_hours_4 As Label
    Friend WithEvents lbl_setup_report_v2_calc_ready_4 As Label
    Friend WithEvents lbl_setup_report_v2_progress_4 As ProgressBar
    Friend WithEvents lbl_setup_report_v2_next_part_4 As Label
    Friend WithEvents lbl_setup_report_v2_part_4 As Label
    Friend WithEvents lbl_setup_report_v2_machine_4 As Label
    Friend WithEvents pnlSetup_report_v2_3 As Panel
    Friend WithEvents lbl_setup_report_v2_qty_3 As Label
    Friend WithEvents lbl_setup_report_v2_rem_hours_3 As Label
    Friend WithEvents lbl_setup_report_v2_calc_ready_3 As Label
    Friend WithEvents lbl_setup_report_v2_progress_3 As ProgressBar
    Friend WithEvents lbl_setup_report_v2_next_part_3 As Label
    Friend WithEvents lbl_setup_report_v2_part_3 As Label
    Friend WithEvents lbl_setup_report_v2_machine_3 As Label
    Friend WithEvents pnlSetup_report_v2_2 As Panel
    Friend WithEvents lbl_setup_report_v2_qty_2 As Label
    Friend WithEvents lbl_setup_report_v2_rem_hours_2 As Label
    Friend WithEvents lbl_setup_report_v2_calc_ready_2 As Label
    Friend WithEvents lbl_setup_report_v2_progress_2 As ProgressBar
    Friend WithEvents lbl_setup_report_v2_next_part_2 As Label
    Friend WithEvents lbl_setup_report_v2_part_2 As Label
    Friend WithEvents lbl_setup_report_v2_machine_2 As Label
    Friend WithEvents pnlSetup_report_v2_header2 As Panel
    Friend WithEvents lbl_header_setup_report_v2_qty As Label
    Friend WithEvents lbl_header_setup_report_v2_margin As Label
    Friend WithEvents lbl_header_setup_report_v2_next_part As Label
    Friend WithEvents lbl_header_setup_report_v2_calc_ready As Label
    Friend WithEvents lbl_header_setup_report_v2_part As Label
    Friend WithEvents lbl_header_setup_report_v2_machine As Label
    Friend WithEvents pnlSetup_report_v2_1 As Panel
    Friend WithEvents lbl_setup_report_v2_qty_1 As Label
    Friend WithEvents lbl_setup_report_v2_rem_hours_1 As Label
    Friend WithEvents lbl_setup_report_v2_calc_ready_1 As Label
    Friend WithEvents lbl_setup_report_v2_progress_1 As ProgressBar
End Class
