Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents picOverview_dep_warning2 As PictureBox
    Friend WithEvents lblOverview_dep_q2 As Label
    Friend WithEvents pnlOverview_dep_eff2 As Panel
    Friend WithEvents lblOverview_dep_c2_2 As Label
    Friend WithEvents lblOverview_dep_machine2 As Label
    Friend WithEvents picOverview_dep_order_ready_warning2 As PictureBox
    Friend WithEvents lblOverview_dep_cycle2 As Label
    Friend WithEvents picOverview_dep_number_of_new_log_book2 As PictureBox
    Friend WithEvents lblOverview_dep_machine_percent2 As Label
    Friend WithEvents imgOverview_dep_c_time2 As Panel
    Friend WithEvents lblOverview_dep_stop_reason2 As Label
    Friend WithEvents lblOverview_dep_stop_time2 As Label
    Friend WithEvents lblOverview_dep_c_time2 As Label
    Friend WithEvents imgOverview_dep_status2 As Panel
    Friend WithEvents lblOverview_heading12 As Label
    Friend WithEvents pnlOverview_dep_machine20 As Panel
    Friend WithEvents picOverview_dep_my_machines_delete20 As PictureBox
    Friend WithEvents tlpOverview_dep_machine20 As TableLayoutPanel
    Friend WithEvents picOverview_dep_log_book20 As PictureBox
    Friend WithEvents picOverview_dep_machine_priority20 As PictureBox
    Friend WithEvents lblOverview_dep_ee20 As Label
    Friend WithEvents picOverview_dep_stop_withoout_stopreason20 As PictureBox
    Friend WithEvents lblOverview_dep_cav_red20 As Label
    Friend WithEvents pnlOverview_dep_q20 As Panel
    Friend WithEvents lblOverview_dep_run_ord20 As Label
    Friend WithEvents picOverview_dep_warning20 As PictureBox
    Friend WithEvents lblOverview_dep_q20 As Label
    Friend WithEvents pnlOverview_dep_eff20 As Panel
    Friend WithEvents lblOverview_dep_c2_20 As Label
    Friend WithEvents lblOverview_dep_machine20 As Label
    Friend WithEvents picOverview_dep_order_ready_warning20 As PictureBox
    Friend WithEvents lblOverview_dep_cycle20 As Label
    Friend WithEvents picOverview_dep_number_of_new_log_book20 As PictureBox
    Friend WithEvents lblOverview_dep_machine_percent20 As Label
    Friend WithEvents imgOverview_dep_c_time20 As Panel
    Friend WithEvents lblOverview_dep_stop_reason20 As Label
    Friend WithEvents lblOverview_dep_stop_time20 As Label
    Friend WithEvents lblOverview_dep_c_time20 As Label
    Friend WithEvents imgOverview_dep_status20 As Panel
    Friend WithEvents pnlOverview_dep_machine19 As Panel
    Friend WithEvents picOverview_dep_my_machines_delete19 As PictureBox
    Friend WithEvents tlpOverview_dep_machine19 As TableLayoutPanel
End Class
