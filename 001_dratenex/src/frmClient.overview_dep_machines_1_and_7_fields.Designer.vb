Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents imgOverview_dep_c_time8 As Panel
    Friend WithEvents lblOverview_dep_stop_reason8 As Label
    Friend WithEvents lblOverview_dep_stop_time8 As Label
    Friend WithEvents lblOverview_dep_c_time8 As Label
    Friend WithEvents imgOverview_dep_status8 As Panel
    Friend WithEvents pnlOverview_dep_machine7 As Panel
    Friend WithEvents picOverview_dep_my_machines_delete7 As PictureBox
    Friend WithEvents tlpOverview_dep_machine7 As TableLayoutPanel
    Friend WithEvents picOverview_dep_log_book7 As PictureBox
    Friend WithEvents picOverview_dep_machine_priority7 As PictureBox
    Friend WithEvents lblOverview_dep_ee7 As Label
    Friend WithEvents picOverview_dep_stop_withoout_stopreason7 As PictureBox
    Friend WithEvents lblOverview_dep_cav_red7 As Label
    Friend WithEvents pnlOverview_dep_q7 As Panel
    Friend WithEvents lblOverview_dep_run_ord7 As Label
    Friend WithEvents picOverview_dep_warning7 As PictureBox
    Friend WithEvents lblOverview_dep_q7 As Label
    Friend WithEvents pnlOverview_dep_eff7 As Panel
    Friend WithEvents lblOverview_dep_c2_7 As Label
    Friend WithEvents lblOverview_dep_machine7 As Label
    Friend WithEvents picOverview_dep_order_ready_warning7 As PictureBox
    Friend WithEvents lblOverview_dep_cycle7 As Label
    Friend WithEvents picOverview_dep_number_of_new_log_book7 As PictureBox
    Friend WithEvents lblOverview_dep_machine_percent7 As Label
    Friend WithEvents imgOverview_dep_c_time7 As Panel
    Friend WithEvents lblOverview_dep_stop_reason7 As Label
    Friend WithEvents lblOverview_dep_stop_time7 As Label
    Friend WithEvents lblOverview_dep_c_time7 As Label
    Friend WithEvents imgOverview_dep_status7 As Panel
    Friend WithEvents pnlOverview_dep_machine1 As Panel
    Friend WithEvents picOverview_dep_my_machines_delete1 As PictureBox
    Friend WithEvents tlpOverview_dep_machine1 As TableLayoutPanel
    Friend WithEvents picOverview_dep_log_book1 As PictureBox
    Friend WithEvents lblOverview_dep_ee1 As Label
    Friend WithEvents picOverview_dep_stop_withoout_stopreason1 As PictureBox
    Friend WithEvents lblOverview_dep_cav_red1 As Label
    Friend WithEvents pnlOverview_dep_q1 As Panel
    Friend WithEvents lblOverview_dep_run_ord1 As Label
    Friend WithEvents picOverview_dep_warning1 As PictureBox
    Friend WithEvents lblOverview_dep_q1 As Label
End Class
