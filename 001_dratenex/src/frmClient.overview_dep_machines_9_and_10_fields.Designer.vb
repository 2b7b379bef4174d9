Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents pnlOverview_dep_eff11 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_c2_11 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_machine11 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_order_ready_warning11 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_cycle11 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_number_of_new_log_book11 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_machine_percent11 As System.Windows.Forms.Label
    Friend WithEvents imgOverview_dep_c_time11 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_stop_reason11 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_stop_time11 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_c_time11 As System.Windows.Forms.Label
    Friend WithEvents imgOverview_dep_status11 As System.Windows.Forms.Panel
    Friend WithEvents pnlOverview_dep_machine10 As System.Windows.Forms.Panel
    Friend WithEvents picOverview_dep_my_machines_delete10 As System.Windows.Forms.PictureBox
    Friend WithEvents tlpOverview_dep_machine10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents picOverview_dep_log_book10 As System.Windows.Forms.PictureBox
    Friend WithEvents picOverview_dep_machine_priority10 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_ee10 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_stop_withoout_stopreason10 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_cav_red10 As System.Windows.Forms.Label
    Friend WithEvents pnlOverview_dep_q10 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_run_ord10 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_warning10 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_q10 As System.Windows.Forms.Label
    Friend WithEvents pnlOverview_dep_eff10 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_c2_10 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_machine10 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_order_ready_warning10 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_cycle10 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_number_of_new_log_book10 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_machine_percent10 As System.Windows.Forms.Label
    Friend WithEvents imgOverview_dep_c_time10 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_stop_reason10 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_stop_time10 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_c_time10 As System.Windows.Forms.Label
    Friend WithEvents imgOverview_dep_status10 As System.Windows.Forms.Panel
    Friend WithEvents pnlOverview_dep_machine9 As System.Windows.Forms.Panel
    Friend WithEvents picOverview_dep_my_machines_delete9 As System.Windows.Forms.PictureBox
    Friend WithEvents tlpOverview_dep_machine9 As System.Windows.Forms.TableLayoutPanel

End Class
