Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents imgOverview_dep_c_time16 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_stop_reason16 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_stop_time16 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_c_time16 As System.Windows.Forms.Label
    Friend WithEvents imgOverview_dep_status16 As System.Windows.Forms.Panel
    Friend WithEvents pnlOverview_dep_machine15 As System.Windows.Forms.Panel
    Friend WithEvents picOverview_dep_my_machines_delete15 As System.Windows.Forms.PictureBox
    Friend WithEvents tlpOverview_dep_machine15 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents picOverview_dep_log_book15 As System.Windows.Forms.PictureBox
    Friend WithEvents picOverview_dep_machine_priority15 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_ee15 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_stop_withoout_stopreason15 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_cav_red15 As System.Windows.Forms.Label
    Friend WithEvents pnlOverview_dep_q15 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_run_ord15 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_warning15 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_q15 As System.Windows.Forms.Label
    Friend WithEvents pnlOverview_dep_eff15 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_c2_15 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_machine15 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_order_ready_warning15 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_cycle15 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_number_of_new_log_book15 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_machine_percent15 As System.Windows.Forms.Label
    Friend WithEvents imgOverview_dep_c_time15 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_stop_reason15 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_stop_time15 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_c_time15 As System.Windows.Forms.Label
    Friend WithEvents imgOverview_dep_status15 As System.Windows.Forms.Panel
    Friend WithEvents pnlOverview_dep_machine14 As System.Windows.Forms.Panel
    Friend WithEvents picOverview_dep_my_machines_delete14 As System.Windows.Forms.PictureBox
    Friend WithEvents tlpOverview_dep_machine14 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents picOverview_dep_log_book14 As System.Windows.Forms.PictureBox
    Friend WithEvents picOverview_dep_machine_priority14 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_ee14 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_stop_withoout_stopreason14 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_cav_red14 As System.Windows.Forms.Label
    Friend WithEvents pnlOverview_dep_q14 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_run_ord14 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_warning14 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_q14 As System.Windows.Forms.Label
    Friend WithEvents pnlOverview_dep_eff14 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_c2_14 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_machine14 As System.Windows.Forms.Label

End Class
