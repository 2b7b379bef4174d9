Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblTransactions_io5_11 As Label
    Friend WithEvents lblTransactions_io4_11 As Label
    Friend WithEvents lblTransactions_io3_11 As Label
    Friend WithEvents lblTransactions_io2_11 As Label
    Friend WithEvents lblTransactions_io1_11 As Label
    Friend WithEvents lblTransactions_io0_11 As Label
    Friend WithEvents lblTransactions_c1_11 As Label
    Friend WithEvents lblTransactions_stop11 As Label
    Friend WithEvents lblTransactions_ort11 As Label
    Friend WithEvents lblTransactions_sr11 As Label
    Friend WithEvents lblTransactions_sq11 As Label
    Friend WithEvents picTransactions_sr11 As PictureBox
    Friend WithEvents lblTransactions_pt11 As Label
    Friend WithEvents lblTransactions_c2_11 As Label
    Friend WithEvents lblTransactions_stime11 As Label
    Friend WithEvents lblTransactions_time11 As Label
    Friend WithEvents pnlTransactions10 As Panel
    Friend WithEvents lblTransactions_rtime10 As Label
    Friend WithEvents lblTransactions_io9_10 As Label
    Friend WithEvents lblTransactions_io8_10 As Label
    Friend WithEvents lblTransactions_io7_10 As Label
    Friend WithEvents lblTransactions_io6_10 As Label
    Friend WithEvents lblTransactions_io5_10 As Label
    Friend WithEvents lblTransactions_io4_10 As Label
    Friend WithEvents lblTransactions_io3_10 As Label
    Friend WithEvents lblTransactions_io2_10 As Label
    Friend WithEvents lblTransactions_io1_10 As Label
    Friend WithEvents lblTransactions_io0_10 As Label
    Friend WithEvents lblTransactions_c1_10 As Label
    Friend WithEvents lblTransactions_stop10 As Label
    Friend WithEvents lblTransactions_ort10 As Label
    Friend WithEvents lblTransactions_sr10 As Label
    Friend WithEvents lblTransactions_sq10 As Label
    Friend WithEvents picTransactions_sr10 As PictureBox
    Friend WithEvents lblTransactions_pt10 As Label
    Friend WithEvents lblTransactions_c2_10 As Label
    Friend WithEvents lblTransactions_stime10 As Label
    Friend WithEvents lblTransactions_time10 As Label
    Friend WithEvents pnlTransactions9 As Panel
    Friend WithEvents lblTransactions_rtime9 As Label
    Friend WithEvents lblTransactions_io9_9 As Label
    Friend WithEvents lblTransactions_io8_9 As Label
    Friend WithEvents lblTransactions_io7_9 As Label
End Class
