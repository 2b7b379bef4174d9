Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblOverview_parts_prod_machine_qty12 As Label
    Friend WithEvents lblOverview_parts_plan_time12 As Label
    Friend WithEvents lblOverview_parts_tot_time12 As Label
    Friend WithEvents lblOverview_parts_stoptime12 As Label
    Friend WithEvents lblOverview_parts_starttime12 As Label
    Friend WithEvents lblOverview_parts_workorder12 As Label
    Friend WithEvents lblOverview_parts_plan_ctime12 As Label
    Friend WithEvents lblOverview_parts_ctime12 As Label
    Friend WithEvents lblOverview_parts_run_time12 As Label
    Friend WithEvents lblOverview_parts_machine_eff12 As Label
    Friend WithEvents pnlOverview_parts11 As Panel
    Friend WithEvents lblOverview_parts_plan_qty11 As Label
    Friend WithEvents lblOverview_parts_prod_machine_qty11 As Label
    Friend WithEvents lblOverview_parts_plan_time11 As Label
    Friend WithEvents lblOverview_parts_tot_time11 As Label
    Friend WithEvents lblOverview_parts_stoptime11 As Label
    Friend WithEvents lblOverview_parts_starttime11 As Label
    Friend WithEvents lblOverview_parts_workorder11 As Label
    Friend WithEvents lblOverview_parts_plan_ctime11 As Label
    Friend WithEvents lblOverview_parts_ctime11 As Label
    Friend WithEvents lblOverview_parts_run_time11 As Label
    Friend WithEvents lblOverview_parts_machine_eff11 As Label
    Friend WithEvents pnlOverview_parts10 As Panel
    Friend WithEvents lblOverview_parts_plan_qty10 As Label
    Friend WithEvents lblOverview_parts_prod_machine_qty10 As Label
    Friend WithEvents lblOverview_parts_plan_time10 As Label
    Friend WithEvents lblOverview_parts_tot_time10 As Label
    Friend WithEvents lblOverview_parts_stoptime10 As Label
    Friend WithEvents lblOverview_parts_starttime10 As Label
    Friend WithEvents lblOverview_parts_workorder10 As Label
    Friend WithEvents lblOverview_parts_plan_ctime10 As Label
    Friend WithEvents lblOverview_parts_ctime10 As Label
    Friend WithEvents lblOverview_parts_run_time10 As Label
    Friend WithEvents lblOverview_parts_machine_eff10 As Label
    Friend WithEvents pnlOverview_parts9 As Panel
    Friend WithEvents lblOverview_parts_plan_qty9 As Label
    Friend WithEvents lblOverview_parts_prod_machine_qty9 As Label
    Friend WithEvents lblOverview_parts_plan_time9 As Label
    Friend WithEvents lblOverview_parts_tot_time9 As Label
    Friend WithEvents lblOverview_parts_stoptime9 As Label
End Class
