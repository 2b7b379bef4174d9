Partial Public Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblParts_average_total_good_qty_head As System.Windows.Forms.Label
    Friend WithEvents txtParts_average_total_erp_qty As System.Windows.Forms.Label
    Friend WithEvents txtParts_average_total_good_qty As System.Windows.Forms.Label
    Friend WithEvents lblParts_average_total_erp_qty_head As System.Windows.Forms.Label
    Friend WithEvents gpbParts_average_time As System.Windows.Forms.GroupBox
    Friend WithEvents lblParts_average_average_real_unit_time As System.Windows.Forms.Label
    Friend WithEvents lblParts_average_average_planned_unit_time_head As System.Windows.Forms.Label
    Friend WithEvents lblParts_average_average_real_unit_time_head As System.Windows.Forms.Label
    Friend WithEvents txtParts_average_average_planned_unit_time As System.Windows.Forms.Label
    Friend WithEvents lblParts_average_total_planned_time As System.Windows.Forms.Label
    Friend WithEvents lblParts_average_total_planned_time_head As System.Windows.Forms.Label
    Friend WithEvents txtParts_average_total_time As System.Windows.Forms.Label
    Friend WithEvents lblParts_average_total_time_head As System.Windows.Forms.Label
    Friend WithEvents gpbParts_average_scrap As System.Windows.Forms.GroupBox
    Friend WithEvents lblParts_average_total_erp_scrap_qty_head As System.Windows.Forms.Label
    Friend WithEvents lblParts_average_total_erp_scrap_qty As System.Windows.Forms.Label
    Friend WithEvents lblParts_average_total_scrap_qty_head As System.Windows.Forms.Label
    Friend WithEvents lblParts_average_total_scrap_qty As System.Windows.Forms.Label
    Friend WithEvents gpbParts_average_setup As System.Windows.Forms.GroupBox
    Friend WithEvents lblParts_average_average_planned_setup_head As System.Windows.Forms.Label
    Friend WithEvents lblParts_average_average_planned_setup As System.Windows.Forms.Label
    Friend WithEvents lblParts_average_average_real_setup As System.Windows.Forms.Label
    Friend WithEvents lblParts_average_average_real_setup_head As System.Windows.Forms.Label
    Friend WithEvents tmrGUI_scroll_list As System.Windows.Forms.Timer
    Friend WithEvents bgwGUI_scroll_list As System.ComponentModel.BackgroundWorker
    Friend WithEvents tblpDetail_parts As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tblpStat_machine_eff As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tblpWorkorder_details As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tblpWorkorder As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents pnlOverview_dep_machine13 As System.Windows.Forms.Panel
    Friend WithEvents picOverview_dep_my_machines_delete13 As System.Windows.Forms.PictureBox
    Friend WithEvents tlpOverview_dep_machine13 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents picOverview_dep_log_book13 As System.Windows.Forms.PictureBox
    Friend WithEvents picOverview_dep_machine_priority13 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_ee13 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_stop_withoout_stopreason13 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_cav_red13 As System.Windows.Forms.Label
    Friend WithEvents pnlOverview_dep_q13 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_run_ord13 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_warning13 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_q13 As System.Windows.Forms.Label
    Friend WithEvents pnlOverview_dep_eff13 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_dep_c2_13 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_dep_machine13 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_order_ready_warning13 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_cycle13 As System.Windows.Forms.Label
    Friend WithEvents picOverview_dep_number_of_new_log_book13 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOverview_dep_machine_percent13 As System.Windows.Forms.Label
    Friend WithEvents imgOverview_dep_c_time13 As System.Windows.Forms.Panel

End Class
