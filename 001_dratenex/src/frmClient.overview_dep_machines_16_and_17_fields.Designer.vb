Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents imgOverview_dep_status18 As Panel
    Friend WithEvents pnlOverview_dep_machine17 As Panel
    Friend WithEvents picOverview_dep_my_machines_delete17 As PictureBox
    Friend WithEvents tlpOverview_dep_machine17 As TableLayoutPanel
    Friend WithEvents picOverview_dep_log_book17 As PictureBox
    Friend WithEvents picOverview_dep_machine_priority17 As PictureBox
    Friend WithEvents lblOverview_dep_ee17 As Label
    Friend WithEvents picOverview_dep_stop_withoout_stopreason17 As PictureBox
    Friend WithEvents lblOverview_dep_cav_red17 As Label
    Friend WithEvents pnlOverview_dep_q17 As Panel
    Friend WithEvents lblOverview_dep_run_ord17 As Label
    Friend WithEvents picOverview_dep_warning17 As PictureBox
    Friend WithEvents lblOverview_dep_q17 As Label
    Friend WithEvents pnlOverview_dep_eff17 As Panel
    Friend WithEvents lblOverview_dep_c2_17 As Label
    Friend WithEvents lblOverview_dep_machine17 As Label
    Friend WithEvents picOverview_dep_order_ready_warning17 As PictureBox
    Friend WithEvents lblOverview_dep_cycle17 As Label
    Friend WithEvents picOverview_dep_number_of_new_log_book17 As PictureBox
    Friend WithEvents lblOverview_dep_machine_percent17 As Label
    Friend WithEvents imgOverview_dep_c_time17 As Panel
    Friend WithEvents lblOverview_dep_stop_reason17 As Label
    Friend WithEvents lblOverview_dep_stop_time17 As Label
    Friend WithEvents lblOverview_dep_c_time17 As Label
    Friend WithEvents imgOverview_dep_status17 As Panel
    Friend WithEvents pnlOverview_dep_machine16 As Panel
    Friend WithEvents picOverview_dep_my_machines_delete16 As PictureBox
    Friend WithEvents tlpOverview_dep_machine16 As TableLayoutPanel
    Friend WithEvents picOverview_dep_log_book16 As PictureBox
    Friend WithEvents picOverview_dep_machine_priority16 As PictureBox
    Friend WithEvents lblOverview_dep_ee16 As Label
    Friend WithEvents picOverview_dep_stop_withoout_stopreason16 As PictureBox
    Friend WithEvents lblOverview_dep_cav_red16 As Label
    Friend WithEvents pnlOverview_dep_q16 As Panel
    Friend WithEvents lblOverview_dep_run_ord16 As Label
    Friend WithEvents picOverview_dep_warning16 As PictureBox
    Friend WithEvents lblOverview_dep_q16 As Label
    Friend WithEvents pnlOverview_dep_eff16 As Panel
    Friend WithEvents lblOverview_dep_c2_16 As Label
    Friend WithEvents lblOverview_dep_machine16 As Label
    Friend WithEvents picOverview_dep_order_ready_warning16 As PictureBox
    Friend WithEvents lblOverview_dep_cycle16 As Label
    Friend WithEvents picOverview_dep_number_of_new_log_book16 As PictureBox
    Friend WithEvents lblOverview_dep_machine_percent16 As Label
End Class
