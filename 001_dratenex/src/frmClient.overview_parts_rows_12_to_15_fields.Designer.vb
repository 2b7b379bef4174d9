Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblOverview_parts_run_time16 As Label
    Friend WithEvents lblOverview_parts_machine_eff16 As Label
    Friend WithEvents pnlOverview_parts15 As Panel
    Friend WithEvents lblOverview_parts_plan_qty15 As Label
    Friend WithEvents lblOverview_parts_prod_machine_qty15 As Label
    Friend WithEvents lblOverview_parts_plan_time15 As Label
    Friend WithEvents lblOverview_parts_tot_time15 As Label
    Friend WithEvents lblOverview_parts_stoptime15 As Label
    Friend WithEvents lblOverview_parts_starttime15 As Label
    Friend WithEvents lblOverview_parts_workorder15 As Label
    Friend WithEvents lblOverview_parts_plan_ctime15 As Label
    Friend WithEvents lblOverview_parts_ctime15 As Label
    Friend WithEvents lblOverview_parts_run_time15 As Label
    Friend WithEvents lblOverview_parts_machine_eff15 As Label
    Friend WithEvents pnlOverview_parts14 As Panel
    Friend WithEvents lblOverview_parts_plan_qty14 As Label
    Friend WithEvents lblOverview_parts_prod_machine_qty14 As Label
    Friend WithEvents lblOverview_parts_plan_time14 As Label
    Friend WithEvents lblOverview_parts_tot_time14 As Label
    Friend WithEvents lblOverview_parts_stoptime14 As Label
    Friend WithEvents lblOverview_parts_starttime14 As Label
    Friend WithEvents lblOverview_parts_workorder14 As Label
    Friend WithEvents lblOverview_parts_plan_ctime14 As Label
    Friend WithEvents lblOverview_parts_ctime14 As Label
    Friend WithEvents lblOverview_parts_run_time14 As Label
    Friend WithEvents lblOverview_parts_machine_eff14 As Label
    Friend WithEvents pnlOverview_parts13 As Panel
    Friend WithEvents lblOverview_parts_plan_qty13 As Label
    Friend WithEvents lblOverview_parts_prod_machine_qty13 As Label
    Friend WithEvents lblOverview_parts_plan_time13 As Label
    Friend WithEvents lblOverview_parts_tot_time13 As Label
    Friend WithEvents lblOverview_parts_stoptime13 As Label
    Friend WithEvents lblOverview_parts_starttime13 As Label
    Friend WithEvents lblOverview_parts_workorder13 As Label
    Friend WithEvents lblOverview_parts_plan_ctime13 As Label
    Friend WithEvents lblOverview_parts_ctime13 As Label
    Friend WithEvents lblOverview_parts_run_time13 As Label
    Friend WithEvents lblOverview_parts_machine_eff13 As Label
    Friend WithEvents pnlOverview_parts12 As Panel
    Friend WithEvents lblOverview_parts_plan_qty12 As Label
End Class
