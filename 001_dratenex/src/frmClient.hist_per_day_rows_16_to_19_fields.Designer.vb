Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblHist_per_day_ctime20 As Label
    Friend WithEvents lblHist_per_day_s_time20 As Label
    Friend WithEvents lblHist_per_day_mk20 As Label
    Friend WithEvents lblHist_per_day_cycle20 As Label
    Friend WithEvents lblHist_per_day_date20 As Label
    Friend WithEvents pnlHist_per_day19 As Panel
    Friend WithEvents lblHist_per_day_cal_h19 As Label
    Friend WithEvents lblHist_per_day_machine_eff19 As Label
    Friend WithEvents lblHist_per_day_r_time19 As Label
    Friend WithEvents lblHist_per_day_nu_stop19 As Label
    Friend WithEvents lblHist_per_day_ctime19 As Label
    Friend WithEvents lblHist_per_day_s_time19 As Label
    Friend WithEvents lblHist_per_day_mk19 As Label
    Friend WithEvents lblHist_per_day_cycle19 As Label
    Friend WithEvents lblHist_per_day_date19 As Label
    Friend WithEvents pnlHist_per_day18 As Panel
    Friend WithEvents lblHist_per_day_cal_h18 As Label
    Friend WithEvents lblHist_per_day_machine_eff18 As Label
    Friend WithEvents lblHist_per_day_r_time18 As Label
    Friend WithEvents lblHist_per_day_nu_stop18 As Label
    Friend WithEvents lblHist_per_day_ctime18 As Label
    Friend WithEvents lblHist_per_day_s_time18 As Label
    Friend WithEvents lblHist_per_day_mk18 As Label
    Friend WithEvents lblHist_per_day_cycle18 As Label
    Friend WithEvents lblHist_per_day_date18 As Label
    Friend WithEvents pnlHist_per_day17 As Panel
    Friend WithEvents lblHist_per_day_cal_h17 As Label
    Friend WithEvents lblHist_per_day_machine_eff17 As Label
    Friend WithEvents lblHist_per_day_r_time17 As Label
    Friend WithEvents lblHist_per_day_nu_stop17 As Label
    Friend WithEvents lblHist_per_day_ctime17 As Label
    Friend WithEvents lblHist_per_day_s_time17 As Label
    Friend WithEvents lblHist_per_day_mk17 As Label
    Friend WithEvents lblHist_per_day_cycle17 As Label
    Friend WithEvents lblHist_per_day_date17 As Label
    Friend WithEvents pnlHist_per_day16 As Panel
    Friend WithEvents lblHist_per_day_cal_h16 As Label
    Friend WithEvents lblHist_per_day_machine_eff16 As Label
    Friend WithEvents lblHist_per_day_r_time16 As Label
    Friend WithEvents lblHist_per_day_nu_stop16 As Label
    Friend WithEvents lblHist_per_day_ctime16 As Label
    Friend WithEvents lblHist_per_day_s_time16 As Label
End Class
