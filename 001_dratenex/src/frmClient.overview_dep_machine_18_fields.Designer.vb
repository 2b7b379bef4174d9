Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents picOverview_dep_log_book19 As System.Windows.Forms.PictureBox
    Friend WithEvents picOverview_dep_machine_priority19 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_ee19 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_stop_withoout_stopreason19 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_cav_red19 As System.Windows.Forms.Label
    Friend WithEvents pnlOverview_dep_q19 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_run_ord19 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_warning19 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_q19 As System.Windows.Forms.Label
    Friend WithEvents pnlOverview_dep_eff19 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_c2_19 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_machine19 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_order_ready_warning19 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_cycle19 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_number_of_new_log_book19 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_machine_percent19 As System.Windows.Forms.Label
    Friend WithEvents imgOverview_dep_c_time19 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_stop_reason19 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_stop_time19 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_c_time19 As System.Windows.Forms.Label
    Friend WithEvents imgOverview_dep_status19 As System.Windows.Forms.Panel
    Friend WithEvents pnlOverview_dep_machine18 As System.Windows.Forms.Panel
    Friend WithEvents picOverview_dep_my_machines_delete18 As System.Windows.Forms.PictureBox
    Friend WithEvents tlpOverview_dep_machine18 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents picOverview_dep_log_book18 As System.Windows.Forms.PictureBox
    Friend WithEvents picOverview_dep_machine_priority18 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_ee18 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_stop_withoout_stopreason18 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_cav_red18 As System.Windows.Forms.Label
    Friend WithEvents pnlOverview_dep_q18 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_run_ord18 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_warning18 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_q18 As System.Windows.Forms.Label
    Friend WithEvents pnlOverview_dep_eff18 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_c2_18 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_machine18 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_order_ready_warning18 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_cycle18 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_number_of_new_log_book18 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_machine_percent18 As System.Windows.Forms.Label
    Friend WithEvents imgOverview_dep_c_time18 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_stop_reason18 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_stop_time18 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_c_time18 As System.Windows.Forms.Label
End Class
