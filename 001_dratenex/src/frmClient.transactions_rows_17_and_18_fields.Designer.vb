Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents pnlTransactions18 As Panel
    Friend WithEvents lblTransactions_rtime18 As Label
    Friend WithEvents lblTransactions_io9_18 As Label
    Friend WithEvents lblTransactions_io8_18 As Label
    Friend WithEvents lblTransactions_io7_18 As Label
    Friend WithEvents lblTransactions_io6_18 As Label
    Friend WithEvents lblTransactions_io5_18 As Label
    Friend WithEvents lblTransactions_io4_18 As Label
    Friend WithEvents lblTransactions_io3_18 As Label
    Friend WithEvents lblTransactions_io2_18 As Label
    Friend WithEvents lblTransactions_io1_18 As Label
    Friend WithEvents lblTransactions_io0_18 As Label
    Friend WithEvents lblTransactions_c1_18 As Label
    Friend WithEvents lblTransactions_stop18 As Label
    Friend WithEvents lblTransactions_ort18 As Label
    Friend WithEvents lblTransactions_sr18 As Label
    Friend WithEvents lblTransactions_sq18 As Label
    Friend WithEvents picTransactions_sr18 As PictureBox
    Friend WithEvents lblTransactions_pt18 As Label
    Friend WithEvents lblTransactions_c2_18 As Label
    Friend WithEvents lblTransactions_stime18 As Label
    Friend WithEvents lblTransactions_time18 As Label
    Friend WithEvents pnlTransactions17 As Panel
    Friend WithEvents lblTransactions_rtime17 As Label
    Friend WithEvents lblTransactions_io9_17 As Label
    Friend WithEvents lblTransactions_io8_17 As Label
    Friend WithEvents lblTransactions_io7_17 As Label
    Friend WithEvents lblTransactions_io6_17 As Label
    Friend WithEvents lblTransactions_io5_17 As Label
    Friend WithEvents lblTransactions_io4_17 As Label
    Friend WithEvents lblTransactions_io3_17 As Label
    Friend WithEvents lblTransactions_io2_17 As Label
    Friend WithEvents lblTransactions_io1_17 As Label
    Friend WithEvents lblTransactions_io0_17 As Label
    Friend WithEvents lblTransactions_c1_17 As Label
    Friend WithEvents lblTransactions_stop17 As Label
    Friend WithEvents lblTransactions_ort17 As Label
    Friend WithEvents lblTransactions_sr17 As Label
    Friend WithEvents lblTransactions_sq17 As Label
    Friend WithEvents picTransactions_sr17 As PictureBox
    Friend WithEvents lblTransactions_pt17 As Label
    Friend WithEvents lblTransactions_c2_17 As Label
    Friend WithEvents lblTransactions_stime17 As Label
End Class
