Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents pnlOverview_dep_eff1 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_c2_1 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_machine1 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_order_ready_warning1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_cycle1 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_number_of_new_log_book1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_machine_percent1 As System.Windows.Forms.Label
    Friend WithEvents imgOverview_dep_c_time1 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_stop_reason1 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_stop_time1 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_c_time1 As System.Windows.Forms.Label
    Friend WithEvents imgOverview_dep_status1 As System.Windows.Forms.Panel
    Friend WithEvents pnlOverview_dep_machine6 As System.Windows.Forms.Panel
    Friend WithEvents picOverview_dep_my_machines_delete6 As System.Windows.Forms.PictureBox
    Friend WithEvents tlpOverview_dep_machine6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents picOverview_dep_log_book6 As System.Windows.Forms.PictureBox
    Friend WithEvents picOverview_dep_machine_priority6 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_ee6 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_stop_withoout_stopreason6 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_cav_red6 As System.Windows.Forms.Label
    Friend WithEvents pnlOverview_dep_q6 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_run_ord6 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_warning6 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_q6 As System.Windows.Forms.Label
    Friend WithEvents pnlOverview_dep_eff6 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_c2_6 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_machine6 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_order_ready_warning6 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_cycle6 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_number_of_new_log_book6 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_machine_percent6 As System.Windows.Forms.Label
    Friend WithEvents imgOverview_dep_c_time6 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_stop_reason6 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_stop_time6 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_c_time6 As System.Windows.Forms.Label
    Friend WithEvents imgOverview_dep_status6 As System.Windows.Forms.Panel
    Friend WithEvents pnlOverview_dep_machine5 As System.Windows.Forms.Panel
    Friend WithEvents picOverview_dep_my_machines_delete5 As System.Windows.Forms.PictureBox

End Class
