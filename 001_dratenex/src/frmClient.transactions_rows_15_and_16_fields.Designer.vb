Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblTransactions_time17 As Label
    Friend WithEvents pnlTransactions16 As Panel
    Friend WithEvents lblTransactions_rtime16 As Label
    Friend WithEvents lblTransactions_io9_16 As Label
    Friend WithEvents lblTransactions_io8_16 As Label
    Friend WithEvents lblTransactions_io7_16 As Label
    Friend WithEvents lblTransactions_io6_16 As Label
    Friend WithEvents lblTransactions_io5_16 As Label
    Friend WithEvents lblTransactions_io4_16 As Label
    Friend WithEvents lblTransactions_io3_16 As Label
    Friend WithEvents lblTransactions_io2_16 As Label
    Friend WithEvents lblTransactions_io1_16 As Label
    Friend WithEvents lblTransactions_io0_16 As Label
    Friend WithEvents lblTransactions_c1_16 As Label
    Friend WithEvents lblTransactions_stop16 As Label
    Friend WithEvents lblTransactions_ort16 As Label
    Friend WithEvents lblTransactions_sr16 As Label
    Friend WithEvents lblTransactions_sq16 As Label
    Friend WithEvents picTransactions_sr16 As PictureBox
    Friend WithEvents lblTransactions_pt16 As Label
    Friend WithEvents lblTransactions_c2_16 As Label
    Friend WithEvents lblTransactions_stime16 As Label
    Friend WithEvents lblTransactions_time16 As Label
    Friend WithEvents pnlTransactions15 As Panel
    Friend WithEvents lblTransactions_rtime15 As Label
    Friend WithEvents lblTransactions_io9_15 As Label
    Friend WithEvents lblTransactions_io8_15 As Label
    Friend WithEvents lblTransactions_io7_15 As Label
    Friend WithEvents lblTransactions_io6_15 As Label
    Friend WithEvents lblTransactions_io5_15 As Label
    Friend WithEvents lblTransactions_io4_15 As Label
    Friend WithEvents lblTransactions_io3_15 As Label
    Friend WithEvents lblTransactions_io2_15 As Label
    Friend WithEvents lblTransactions_io1_15 As Label
    Friend WithEvents lblTransactions_io0_15 As Label
    Friend WithEvents lblTransactions_c1_15 As Label
    Friend WithEvents lblTransactions_stop15 As Label
    Friend WithEvents lblTransactions_ort15 As Label
    Friend WithEvents lblTransactions_sr15 As Label
    Friend WithEvents lblTransactions_sq15 As Label
    Friend WithEvents picTransactions_sr15 As PictureBox
    Friend WithEvents lblTransactions_pt15 As Label
    Friend WithEvents lblTransactions_c2_15 As Label
End Class
