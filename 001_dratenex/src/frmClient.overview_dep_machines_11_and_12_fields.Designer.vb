Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblOverview_dep_stop_reason13 As Label
    Friend WithEvents lblOverview_dep_stop_time13 As Label
    Friend WithEvents lblOverview_dep_c_time13 As Label
    Friend WithEvents imgOverview_dep_status13 As Panel
    Friend WithEvents pnlOverview_dep_machine12 As Panel
    Friend WithEvents picOverview_dep_my_machines_delete12 As PictureBox
    Friend WithEvents tlpOverview_dep_machine12 As TableLayoutPanel
    Friend WithEvents picOverview_dep_log_book12 As PictureBox
    Friend WithEvents picOverview_dep_machine_priority12 As PictureBox
    Friend WithEvents lblOverview_dep_ee12 As Label
    Friend WithEvents picOverview_dep_stop_withoout_stopreason12 As PictureBox
    Friend WithEvents lblOverview_dep_cav_red12 As Label
    Friend WithEvents pnlOverview_dep_q12 As Panel
    Friend WithEvents lblOverview_dep_run_ord12 As Label
    Friend WithEvents picOverview_dep_warning12 As PictureBox
    Friend WithEvents lblOverview_dep_q12 As Label
    Friend WithEvents pnlOverview_dep_eff12 As Panel
    Friend WithEvents lblOverview_dep_c2_12 As Label
    Friend WithEvents lblOverview_dep_machine12 As Label
    Friend WithEvents picOverview_dep_order_ready_warning12 As PictureBox
    Friend WithEvents lblOverview_dep_cycle12 As Label
    Friend WithEvents picOverview_dep_number_of_new_log_book12 As PictureBox
    Friend WithEvents lblOverview_dep_machine_percent12 As Label
    Friend WithEvents imgOverview_dep_c_time12 As Panel
    Friend WithEvents lblOverview_dep_stop_reason12 As Label
    Friend WithEvents lblOverview_dep_stop_time12 As Label
    Friend WithEvents lblOverview_dep_c_time12 As Label
    Friend WithEvents imgOverview_dep_status12 As Panel
    Friend WithEvents pnlOverview_dep_machine11 As Panel
    Friend WithEvents picOverview_dep_my_machines_delete11 As PictureBox
    Friend WithEvents tlpOverview_dep_machine11 As TableLayoutPanel
    Friend WithEvents picOverview_dep_log_book11 As PictureBox
    Friend WithEvents picOverview_dep_machine_priority11 As PictureBox
    Friend WithEvents lblOverview_dep_ee11 As Label
    Friend WithEvents picOverview_dep_stop_withoout_stopreason11 As PictureBox
    Friend WithEvents lblOverview_dep_cav_red11 As Label
    Friend WithEvents pnlOverview_dep_q11 As Panel
    Friend WithEvents lblOverview_dep_run_ord11 As Label
    Friend WithEvents picOverview_dep_warning11 As PictureBox
    Friend WithEvents lblOverview_dep_q11 As Label
End Class
