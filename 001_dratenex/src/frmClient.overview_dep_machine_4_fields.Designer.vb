Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents tlpOverview_dep_machine5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents picOverview_dep_log_book5 As System.Windows.Forms.PictureBox
    Friend WithEvents picOverview_dep_machine_priority5 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_ee5 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_stop_withoout_stopreason5 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_cav_red5 As System.Windows.Forms.Label
    Friend WithEvents pnlOverview_dep_q5 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_run_ord5 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_warning5 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_q5 As System.Windows.Forms.Label
    Friend WithEvents pnlOverview_dep_eff5 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_c2_5 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_machine5 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_order_ready_warning5 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_cycle5 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_number_of_new_log_book5 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_machine_percent5 As System.Windows.Forms.Label
    Friend WithEvents imgOverview_dep_c_time5 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_stop_reason5 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_stop_time5 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_c_time5 As System.Windows.Forms.Label
    Friend WithEvents imgOverview_dep_status5 As System.Windows.Forms.Panel
    Friend WithEvents pnlOverview_dep_machine4 As System.Windows.Forms.Panel
    Friend WithEvents picOverview_dep_my_machines_delete4 As System.Windows.Forms.PictureBox
    Friend WithEvents tlpOverview_dep_machine4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents picOverview_dep_log_book4 As System.Windows.Forms.PictureBox
    Friend WithEvents picOverview_dep_machine_priority4 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_ee4 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_stop_withoout_stopreason4 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_cav_red4 As System.Windows.Forms.Label
    Friend WithEvents pnlOverview_dep_q4 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_run_ord4 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_warning4 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_q4 As System.Windows.Forms.Label
    Friend WithEvents pnlOverview_dep_eff4 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_c2_4 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_machine4 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_order_ready_warning4 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_cycle4 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_number_of_new_log_book4 As System.Windows.Forms.PictureBox
End Class
