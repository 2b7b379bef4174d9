Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblHist_per_hour_c_time13 As Label
    Friend WithEvents lblHist_per_hour_s_time13 As Label
    Friend WithEvents lblHist_per_hour_cycles13 As Label
    Friend WithEvents lblHist_per_hour_hour13 As Label
    Friend WithEvents pnlHist_per_hour12 As Panel
    Friend WithEvents lblHist_per_hour_machine_eff12 As Label
    Friend WithEvents lblHist_per_hour_r_time12 As Label
    Friend WithEvents lblHist_per_hour_number_of_stop12 As Label
    Friend WithEvents lblHist_per_hour_c_time12 As Label
    Friend WithEvents lblHist_per_hour_s_time12 As Label
    Friend WithEvents lblHist_per_hour_cycles12 As Label
    Friend WithEvents lblHist_per_hour_hour12 As Label
    Friend WithEvents pnlHist_per_hour11 As Panel
    Friend WithEvents lblHist_per_hour_machine_eff11 As Label
    Friend WithEvents lblHist_per_hour_r_time11 As Label
    Friend WithEvents lblHist_per_hour_number_of_stop11 As Label
    Friend WithEvents lblHist_per_hour_c_time11 As Label
    Friend WithEvents lblHist_per_hour_s_time11 As Label
    Friend WithEvents lblHist_per_hour_cycles11 As Label
    Friend WithEvents lblHist_per_hour_hour11 As Label
    Friend WithEvents pnlHist_per_hour10 As Panel
    Friend WithEvents lblHist_per_hour_machine_eff10 As Label
    Friend WithEvents lblHist_per_hour_r_time10 As Label
    Friend WithEvents lblHist_per_hour_number_of_stop10 As Label
    Friend WithEvents lblHist_per_hour_c_time10 As Label
    Friend WithEvents lblHist_per_hour_s_time10 As Label
    Friend WithEvents lblHist_per_hour_cycles10 As Label
    Friend WithEvents lblHist_per_hour_hour10 As Label
    Friend WithEvents pnlHist_per_hour9 As Panel
    Friend WithEvents lblHist_per_hour_machine_eff9 As Label
    Friend WithEvents lblHist_per_hour_r_time9 As Label
    Friend WithEvents lblHist_per_hour_number_of_stop9 As Label
    Friend WithEvents lblHist_per_hour_c_time9 As Label
    Friend WithEvents lblHist_per_hour_s_time9 As Label
    Friend WithEvents lblHist_per_hour_cycles9 As Label
    Friend WithEvents lblHist_per_hour_hour9 As Label
    Friend WithEvents pnlHist_per_hour8 As Panel
    Friend WithEvents lblHist_per_hour_machine_eff8 As Label
    Friend WithEvents lblHist_per_hour_r_time8 As Label
    Friend WithEvents lblHist_per_hour_number_of_stop8 As Label
    Friend WithEvents lblHist_per_hour_c_time8 As Label
End Class
