Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblHist_per_hour_c_time18 As Label
    Friend WithEvents lblHist_per_hour_s_time18 As Label
    Friend WithEvents lblHist_per_hour_cycles18 As Label
    Friend WithEvents lblHist_per_hour_hour18 As Label
    Friend WithEvents pnlHist_per_hour17 As Panel
    Friend WithEvents lblHist_per_hour_machine_eff17 As Label
    Friend WithEvents lblHist_per_hour_r_time17 As Label
    Friend WithEvents lblHist_per_hour_number_of_stop17 As Label
    Friend WithEvents lblHist_per_hour_c_time17 As Label
    Friend WithEvents lblHist_per_hour_s_time17 As Label
    Friend WithEvents lblHist_per_hour_cycles17 As Label
    Friend WithEvents lblHist_per_hour_hour17 As Label
    Friend WithEvents pnlHist_per_hour16 As Panel
    Friend WithEvents lblHist_per_hour_machine_eff16 As Label
    Friend WithEvents lblHist_per_hour_r_time16 As Label
    Friend WithEvents lblHist_per_hour_number_of_stop16 As Label
    Friend WithEvents lblHist_per_hour_c_time16 As Label
    Friend WithEvents lblHist_per_hour_s_time16 As Label
    Friend WithEvents lblHist_per_hour_cycles16 As Label
    Friend WithEvents lblHist_per_hour_hour16 As Label
    Friend WithEvents pnlHist_per_hour15 As Panel
    Friend WithEvents lblHist_per_hour_machine_eff15 As Label
    Friend WithEvents lblHist_per_hour_r_time15 As Label
    Friend WithEvents lblHist_per_hour_number_of_stop15 As Label
    Friend WithEvents lblHist_per_hour_c_time15 As Label
    Friend WithEvents lblHist_per_hour_s_time15 As Label
    Friend WithEvents lblHist_per_hour_cycles15 As Label
    Friend WithEvents lblHist_per_hour_hour15 As Label
    Friend WithEvents pnlHist_per_hour14 As Panel
    Friend WithEvents lblHist_per_hour_machine_eff14 As Label
    Friend WithEvents lblHist_per_hour_r_time14 As Label
    Friend WithEvents lblHist_per_hour_number_of_stop14 As Label
    Friend WithEvents lblHist_per_hour_c_time14 As Label
    Friend WithEvents lblHist_per_hour_s_time14 As Label
    Friend WithEvents lblHist_per_hour_cycles14 As Label
    Friend WithEvents lblHist_per_hour_hour14 As Label
    Friend WithEvents pnlHist_per_hour13 As Panel
    Friend WithEvents lblHist_per_hour_machine_eff13 As Label
    Friend WithEvents lblHist_per_hour_r_time13 As Label
    Friend WithEvents lblHist_per_hour_number_of_stop13 As Label
End Class
