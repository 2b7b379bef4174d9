Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents picOverview_dep_log_book9 As System.Windows.Forms.PictureBox
    Friend WithEvents picOverview_dep_machine_priority9 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_ee9 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_stop_withoout_stopreason9 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_cav_red9 As System.Windows.Forms.Label
    Friend WithEvents pnlOverview_dep_q9 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_run_ord9 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_warning9 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_q9 As System.Windows.Forms.Label
    Friend WithEvents pnlOverview_dep_eff9 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_c2_9 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_machine9 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_order_ready_warning9 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_cycle9 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_number_of_new_log_book9 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_machine_percent9 As System.Windows.Forms.Label
    Friend WithEvents imgOverview_dep_c_time9 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_stop_reason9 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_stop_time9 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_c_time9 As System.Windows.Forms.Label
    Friend WithEvents imgOverview_dep_status9 As System.Windows.Forms.Panel
    Friend WithEvents pnlOverview_dep_machine8 As System.Windows.Forms.Panel
    Friend WithEvents picOverview_dep_my_machines_delete8 As System.Windows.Forms.PictureBox
    Friend WithEvents tlpOverview_dep_machine8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents picOverview_dep_log_book8 As System.Windows.Forms.PictureBox
    Friend WithEvents picOverview_dep_machine_priority8 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_ee8 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_stop_withoout_stopreason8 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_cav_red8 As System.Windows.Forms.Label
    Friend WithEvents pnlOverview_dep_q8 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_run_ord8 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_warning8 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_q8 As System.Windows.Forms.Label
    Friend WithEvents pnlOverview_dep_eff8 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_c2_8 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_machine8 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_order_ready_warning8 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_cycle8 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_number_of_new_log_book8 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_machine_percent8 As System.Windows.Forms.Label
End Class
