Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblHist_per_day_mk16 As Label
    Friend WithEvents lblHist_per_day_cycle16 As Label
    Friend WithEvents lblHist_per_day_date16 As Label
    Friend WithEvents pnlHist_per_day15 As Panel
    Friend WithEvents lblHist_per_day_cal_h15 As Label
    Friend WithEvents lblHist_per_day_machine_eff15 As Label
    Friend WithEvents lblHist_per_day_r_time15 As Label
    Friend WithEvents lblHist_per_day_nu_stop15 As Label
    Friend WithEvents lblHist_per_day_ctime15 As Label
    Friend WithEvents lblHist_per_day_s_time15 As Label
    Friend WithEvents lblHist_per_day_mk15 As Label
    Friend WithEvents lblHist_per_day_cycle15 As Label
    Friend WithEvents lblHist_per_day_date15 As Label
    Friend WithEvents pnlHist_per_day14 As Panel
    Friend WithEvents lblHist_per_day_cal_h14 As Label
    Friend WithEvents lblHist_per_day_machine_eff14 As Label
    Friend WithEvents lblHist_per_day_r_time14 As Label
    Friend WithEvents lblHist_per_day_nu_stop14 As Label
    Friend WithEvents lblHist_per_day_ctime14 As Label
    Friend WithEvents lblHist_per_day_s_time14 As Label
    Friend WithEvents lblHist_per_day_mk14 As Label
    Friend WithEvents lblHist_per_day_cycle14 As Label
    Friend WithEvents lblHist_per_day_date14 As Label
    Friend WithEvents pnlHist_per_day13 As Panel
    Friend WithEvents lblHist_per_day_cal_h13 As Label
    Friend WithEvents lblHist_per_day_machine_eff13 As Label
    Friend WithEvents lblHist_per_day_r_time13 As Label
    Friend WithEvents lblHist_per_day_nu_stop13 As Label
    Friend WithEvents lblHist_per_day_ctime13 As Label
    Friend WithEvents lblHist_per_day_s_time13 As Label
    Friend WithEvents lblHist_per_day_mk13 As Label
    Friend WithEvents lblHist_per_day_cycle13 As Label
    Friend WithEvents lblHist_per_day_date13 As Label
    Friend WithEvents pnlHist_per_day12 As Panel
    Friend WithEvents lblHist_per_day_cal_h12 As Label
    Friend WithEvents lblHist_per_day_machine_eff12 As Label
    Friend WithEvents lblHist_per_day_r_time12 As Label
    Friend WithEvents lblHist_per_day_nu_stop12 As Label
    Friend WithEvents lblHist_per_day_ctime12 As Label
    Friend WithEvents lblHist_per_day_s_time12 As Label
    Friend WithEvents lblHist_per_day_mk12 As Label
    Friend WithEvents lblHist_per_day_cycle12 As Label
End Class
