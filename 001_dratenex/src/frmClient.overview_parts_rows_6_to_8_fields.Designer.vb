Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblOverview_parts_starttime9 As Label
    Friend WithEvents lblOverview_parts_workorder9 As Label
    Friend WithEvents lblOverview_parts_plan_ctime9 As Label
    Friend WithEvents lblOverview_parts_ctime9 As Label
    Friend WithEvents lblOverview_parts_run_time9 As Label
    Friend WithEvents lblOverview_parts_machine_eff9 As Label
    Friend WithEvents pnlOverview_parts8 As Panel
    Friend WithEvents lblOverview_parts_plan_qty8 As Label
    Friend WithEvents lblOverview_parts_prod_machine_qty8 As Label
    Friend WithEvents lblOverview_parts_plan_time8 As Label
    Friend WithEvents lblOverview_parts_tot_time8 As Label
    Friend WithEvents lblOverview_parts_stoptime8 As Label
    Friend WithEvents lblOverview_parts_starttime8 As Label
    Friend WithEvents lblOverview_parts_workorder8 As Label
    Friend WithEvents lblOverview_parts_plan_ctime8 As Label
    Friend WithEvents lblOverview_parts_ctime8 As Label
    Friend WithEvents lblOverview_parts_run_time8 As Label
    Friend WithEvents lblOverview_parts_machine_eff8 As Label
    Friend WithEvents pnlOverview_parts7 As Panel
    Friend WithEvents lblOverview_parts_plan_qty7 As Label
    Friend WithEvents lblOverview_parts_prod_machine_qty7 As Label
    Friend WithEvents lblOverview_parts_plan_time7 As Label
    Friend WithEvents lblOverview_parts_tot_time7 As Label
    Friend WithEvents lblOverview_parts_stoptime7 As Label
    Friend WithEvents lblOverview_parts_starttime7 As Label
    Friend WithEvents lblOverview_parts_workorder7 As Label
    Friend WithEvents lblOverview_parts_plan_ctime7 As Label
    Friend WithEvents lblOverview_parts_ctime7 As Label
    Friend WithEvents lblOverview_parts_run_time7 As Label
    Friend WithEvents lblOverview_parts_machine_eff7 As Label
    Friend WithEvents pnlOverview_parts6 As Panel
    Friend WithEvents lblOverview_parts_plan_qty6 As Label
    Friend WithEvents lblOverview_parts_prod_machine_qty6 As Label
    Friend WithEvents lblOverview_parts_plan_time6 As Label
    Friend WithEvents lblOverview_parts_tot_time6 As Label
    Friend WithEvents lblOverview_parts_stoptime6 As Label
    Friend WithEvents lblOverview_parts_starttime6 As Label
    Friend WithEvents lblOverview_parts_workorder6 As Label
    Friend WithEvents lblOverview_parts_plan_ctime6 As Label
    Friend WithEvents lblOverview_parts_ctime6 As Label
End Class
