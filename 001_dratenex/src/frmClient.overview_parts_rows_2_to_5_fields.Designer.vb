Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblOverview_parts_run_time6 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_machine_eff6 As System.Windows.Forms.Label
    Friend WithEvents pnlOverview_parts5 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_parts_plan_qty5 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_prod_machine_qty5 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_plan_time5 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_tot_time5 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_stoptime5 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_starttime5 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_workorder5 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_plan_ctime5 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_ctime5 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_run_time5 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_machine_eff5 As System.Windows.Forms.Label
    Friend WithEvents pnlOverview_parts4 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_parts_plan_qty4 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_prod_machine_qty4 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_plan_time4 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_tot_time4 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_stoptime4 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_starttime4 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_workorder4 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_plan_ctime4 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_ctime4 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_run_time4 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_machine_eff4 As System.Windows.Forms.Label
    Friend WithEvents pnlOverview_parts3 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_parts_plan_qty3 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_prod_machine_qty3 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_plan_time3 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_tot_time3 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_stoptime3 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_starttime3 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_workorder3 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_plan_ctime3 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_ctime3 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_run_time3 As System.Windows.Forms.Label
    Friend WithEvents lblOverview_parts_machine_eff3 As System.Windows.Forms.Label
    Friend WithEvents pnlOverview_parts2 As System.Windows.Forms.Panel
    Friend WithEvents lblOverview_parts_plan_qty2 As System.Windows.Forms.Label

End Class
