Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblHist_per_hour_s_time8 As Label
    Friend WithEvents lblHist_per_hour_cycles8 As Label
    Friend WithEvents lblHist_per_hour_hour8 As Label
    Friend WithEvents pnlHist_per_hour7 As Panel
    Friend WithEvents lblHist_per_hour_machine_eff7 As Label
    Friend WithEvents lblHist_per_hour_r_time7 As Label
    Friend WithEvents lblHist_per_hour_number_of_stop7 As Label
    Friend WithEvents lblHist_per_hour_c_time7 As Label
    Friend WithEvents lblHist_per_hour_s_time7 As Label
    Friend WithEvents lblHist_per_hour_cycles7 As Label
    Friend WithEvents lblHist_per_hour_hour7 As Label
    Friend WithEvents pnlHist_per_hour6 As Panel
    Friend WithEvents lblHist_per_hour_machine_eff6 As Label
    Friend WithEvents lblHist_per_hour_r_time6 As Label
    Friend WithEvents lblHist_per_hour_number_of_stop6 As Label
    Friend WithEvents lblHist_per_hour_c_time6 As Label
    Friend WithEvents lblHist_per_hour_s_time6 As Label
    Friend WithEvents lblHist_per_hour_cycles6 As Label
    Friend WithEvents lblHist_per_hour_hour6 As Label
    Friend WithEvents pnlHist_per_hour5 As Panel
    Friend WithEvents lblHist_per_hour_machine_eff5 As Label
    Friend WithEvents lblHist_per_hour_r_time5 As Label
    Friend WithEvents lblHist_per_hour_number_of_stop5 As Label
    Friend WithEvents lblHist_per_hour_c_time5 As Label
    Friend WithEvents lblHist_per_hour_s_time5 As Label
    Friend WithEvents lblHist_per_hour_cycles5 As Label
    Friend WithEvents lblHist_per_hour_hour5 As Label
    Friend WithEvents pnlHist_per_hour4 As Panel
    Friend WithEvents lblHist_per_hour_machine_eff4 As Label
    Friend WithEvents lblHist_per_hour_r_time4 As Label
    Friend WithEvents lblHist_per_hour_number_of_stop4 As Label
    Friend WithEvents lblHist_per_hour_c_time4 As Label
    Friend WithEvents lblHist_per_hour_s_time4 As Label
    Friend WithEvents lblHist_per_hour_cycles4 As Label
    Friend WithEvents lblHist_per_hour_hour4 As Label
    Friend WithEvents pnlHist_per_hour3 As Panel
    Friend WithEvents lblHist_per_hour_machine_eff3 As Label
    Friend WithEvents lblHist_per_hour_r_time3 As Label
    Friend WithEvents lblHist_per_hour_number_of_stop3 As Label
    Friend WithEvents lblHist_per_hour_c_time3 As Label
End Class
