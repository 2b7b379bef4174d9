Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblOverview_dep_machine_percent4 As Label
    Friend WithEvents imgOverview_dep_c_time4 As Panel
    Friend WithEvents lblOverview_dep_stop_reason4 As Label
    Friend WithEvents lblOverview_dep_stop_time4 As Label
    Friend WithEvents lblOverview_dep_c_time4 As Label
    Friend WithEvents imgOverview_dep_status4 As Panel
    Friend WithEvents pnlOverview_dep_machine3 As Panel
    Friend WithEvents picOverview_dep_my_machines_delete3 As PictureBox
    Friend WithEvents tlpOverview_dep_machine3 As TableLayoutPanel
    Friend WithEvents picOverview_dep_log_book3 As PictureBox
    Friend WithEvents picOverview_dep_machine_priority3 As PictureBox
    Friend WithEvents lblOverview_dep_ee3 As Label
    Friend WithEvents picOverview_dep_stop_withoout_stopreason3 As PictureBox
    Friend WithEvents lblOverview_dep_cav_red3 As Label
    Friend WithEvents pnlOverview_dep_q3 As Panel
    Friend WithEvents lblOverview_dep_run_ord3 As Label
    Friend WithEvents picOverview_dep_warning3 As PictureBox
    Friend WithEvents lblOverview_dep_q3 As Label
    Friend WithEvents pnlOverview_dep_eff3 As Panel
    Friend WithEvents lblOverview_dep_c2_3 As Label
    Friend WithEvents lblOverview_dep_machine3 As Label
    Friend WithEvents picOverview_dep_order_ready_warning3 As PictureBox
    Friend WithEvents lblOverview_dep_cycle3 As Label
    Friend WithEvents picOverview_dep_number_of_new_log_book3 As PictureBox
    Friend WithEvents lblOverview_dep_machine_percent3 As Label
    Friend WithEvents imgOverview_dep_c_time3 As Panel
    Friend WithEvents lblOverview_dep_stop_reason3 As Label
    Friend WithEvents lblOverview_dep_stop_time3 As Label
    Friend WithEvents lblOverview_dep_c_time3 As Label
    Friend WithEvents imgOverview_dep_status3 As Panel
    Friend WithEvents pnlOverview_dep_machine2 As Panel
    Friend WithEvents picOverview_dep_my_machines_delete2 As PictureBox
    Friend WithEvents tlpOverview_dep_machine2 As TableLayoutPanel
    Friend WithEvents picOverview_dep_log_book2 As PictureBox
    Friend WithEvents picOverview_dep_machine_priority2 As PictureBox
    Friend WithEvents lblOverview_dep_ee2 As Label
    Friend WithEvents picOverview_dep_stop_withoout_stopreason2 As PictureBox
    Friend WithEvents lblOverview_dep_cav_red2 As Label
    Friend WithEvents pnlOverview_dep_q2 As Panel
    Friend WithEvents lblOverview_dep_run_ord2 As Label
End Class
