Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblHist_per_day_s_time7 As Label
    Friend WithEvents lblHist_per_day_mk7 As Label
    Friend WithEvents lblHist_per_day_cycle7 As Label
    Friend WithEvents lblHist_per_day_date7 As Label
    Friend WithEvents pnlHist_per_day8 As Panel
    Friend WithEvents lblHist_per_day_cal_h8 As Label
    Friend WithEvents lblHist_per_day_machine_eff8 As Label
    Friend WithEvents lblHist_per_day_r_time8 As Label
    Friend WithEvents lblHist_per_day_nu_stop8 As Label
    Friend WithEvents lblHist_per_day_ctime8 As Label
    Friend WithEvents lblHist_per_day_s_time8 As Label
    Friend WithEvents lblHist_per_day_mk8 As Label
    Friend WithEvents lblHist_per_day_cycle8 As Label
    Friend WithEvents lblHist_per_day_date8 As Label
    Friend WithEvents pnlHist_per_day10 As Panel
    Friend WithEvents lblHist_per_day_cal_h10 As Label
    Friend WithEvents lblHist_per_day_machine_eff10 As Label
    Friend WithEvents lblHist_per_day_r_time10 As Label
    Friend WithEvents lblHist_per_day_nu_stop10 As Label
    Friend WithEvents lblHist_per_day_ctime10 As Label
    Friend WithEvents lblHist_per_day_s_time10 As Label
    Friend WithEvents lblHist_per_day_mk10 As Label
    Friend WithEvents lblHist_per_day_cycle10 As Label
    Friend WithEvents lblHist_per_day_date10 As Label
    Friend WithEvents pnlHist_per_day9 As Panel
    Friend WithEvents lblHist_per_day_cal_h9 As Label
    Friend WithEvents lblHist_per_day_machine_eff9 As Label
    Friend WithEvents lblHist_per_day_r_time9 As Label
    Friend WithEvents lblHist_per_day_nu_stop9 As Label
    Friend WithEvents lblHist_per_day_ctime9 As Label
    Friend WithEvents lblHist_per_day_s_time9 As Label
    Friend WithEvents lblHist_per_day_mk9 As Label
    Friend WithEvents lblHist_per_day_cycle9 As Label
    Friend WithEvents lblHist_per_day_date9 As Label
    Friend WithEvents lblHist_per_day_cal_h1 As Label
    Friend WithEvents lblHist_per_day_machine_eff1 As Label
    Friend WithEvents pnlHist_per_day20 As Panel
    Friend WithEvents lblHist_per_day_cal_h20 As Label
    Friend WithEvents lblHist_per_day_machine_eff20 As Label
    Friend WithEvents lblHist_per_day_r_time20 As Label
    Friend WithEvents lblHist_per_day_nu_stop20 As Label
End Class
