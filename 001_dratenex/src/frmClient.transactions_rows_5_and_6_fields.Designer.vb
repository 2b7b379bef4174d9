Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblTransactions_io7_7 As Label
    Friend WithEvents lblTransactions_io6_7 As Label
    Friend WithEvents lblTransactions_io5_7 As Label
    Friend WithEvents lblTransactions_io4_7 As Label
    Friend WithEvents lblTransactions_io3_7 As Label
    Friend WithEvents lblTransactions_io2_7 As Label
    Friend WithEvents lblTransactions_io1_7 As Label
    Friend WithEvents lblTransactions_io0_7 As Label
    Friend WithEvents lblTransactions_c1_7 As Label
    Friend WithEvents lblTransactions_stop7 As Label
    Friend WithEvents lblTransactions_ort7 As Label
    Friend WithEvents lblTransactions_sr7 As Label
    Friend WithEvents lblTransactions_sq7 As Label
    Friend WithEvents picTransactions_sr7 As PictureBox
    Friend WithEvents lblTransactions_pt7 As Label
    Friend WithEvents lblTransactions_c2_7 As Label
    Friend WithEvents lblTransactions_stime7 As Label
    Friend WithEvents lblTransactions_time7 As Label
    Friend WithEvents pnlTransactions6 As Panel
    Friend WithEvents lblTransactions_rtime6 As Label
    Friend WithEvents lblTransactions_io9_6 As Label
    Friend WithEvents lblTransactions_io8_6 As Label
    Friend WithEvents lblTransactions_io7_6 As Label
    Friend WithEvents lblTransactions_io6_6 As Label
    Friend WithEvents lblTransactions_io5_6 As Label
    Friend WithEvents lblTransactions_io4_6 As Label
    Friend WithEvents lblTransactions_io3_6 As Label
    Friend WithEvents lblTransactions_io2_6 As Label
    Friend WithEvents lblTransactions_io1_6 As Label
    Friend WithEvents lblTransactions_io0_6 As Label
    Friend WithEvents lblTransactions_c1_6 As Label
    Friend WithEvents lblTransactions_stop6 As Label
    Friend WithEvents lblTransactions_ort6 As Label
    Friend WithEvents lblTransactions_sr6 As Label
    Friend WithEvents lblTransactions_sq6 As Label
    Friend WithEvents picTransactions_sr6 As PictureBox
    Friend WithEvents lblTransactions_pt6 As Label
    Friend WithEvents lblTransactions_c2_6 As Label
    Friend WithEvents lblTransactions_stime6 As Label
    Friend WithEvents lblTransactions_time6 As Label
    Friend WithEvents pnlTransactions5 As Panel
    Friend WithEvents lblTransactions_rtime5 As Label
    Friend WithEvents lblTransactions_io9_5 As Label
End Class
