Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblHist_per_day_date12 As Label
    Friend WithEvents pnlHist_per_day11 As Panel
    Friend WithEvents lblHist_per_day_cal_h11 As Label
    Friend WithEvents lblHist_per_day_machine_eff11 As Label
    Friend WithEvents lblHist_per_day_r_time11 As Label
    Friend WithEvents lblHist_per_day_nu_stop11 As Label
    Friend WithEvents lblHist_per_day_ctime11 As Label
    Friend WithEvents lblHist_per_day_s_time11 As Label
    Friend WithEvents lblHist_per_day_mk11 As Label
    Friend WithEvents lblHist_per_day_cycle11 As Label
    Friend WithEvents lblHist_per_day_date11 As Label
    Friend WithEvents pnlHist_per_day2 As Panel
    Friend WithEvents lblHist_per_day_cal_h2 As Label
    Friend WithEvents lblHist_per_day_machine_eff2 As Label
    Friend WithEvents lblHist_per_day_r_time2 As Label
    Friend WithEvents lblHist_per_day_nu_stop2 As Label
    Friend WithEvents lblHist_per_day_ctime2 As Label
    Friend WithEvents lblHist_per_day_s_time2 As Label
    Friend WithEvents lblHist_per_day_mk2 As Label
    Friend WithEvents lblHist_per_day_cycle2 As Label
    Friend WithEvents lblHist_per_day_date2 As Label
    Friend WithEvents pnlHist_per_day3 As Panel
    Friend WithEvents lblHist_per_day_cal_h3 As Label
    Friend WithEvents lblHist_per_day_machine_eff3 As Label
    Friend WithEvents lblHist_per_day_r_time3 As Label
    Friend WithEvents lblHist_per_day_nu_stop3 As Label
    Friend WithEvents lblHist_per_day_ctime3 As Label
    Friend WithEvents lblHist_per_day_s_time3 As Label
    Friend WithEvents lblHist_per_day_mk3 As Label
    Friend WithEvents lblHist_per_day_cycle3 As Label
    Friend WithEvents lblHist_per_day_date3 As Label
    Friend WithEvents pnlHist_per_day4 As Panel
    Friend WithEvents lblHist_per_day_cal_h4 As Label
    Friend WithEvents lblHist_per_day_machine_eff4 As Label
    Friend WithEvents lblHist_per_day_r_time4 As Label
    Friend WithEvents lblHist_per_day_nu_stop4 As Label
    Friend WithEvents lblHist_per_day_ctime4 As Label
    Friend WithEvents lblHist_per_day_s_time4 As Label
    Friend WithEvents lblHist_per_day_mk4 As Label
    Friend WithEvents lblHist_per_day_cycle4 As Label
    Friend WithEvents lblHist_per_day_date4 As Label
    Friend WithEvents lblOverview_combobox_dep As Label
End Class
