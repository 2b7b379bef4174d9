Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblTransactions_io6_9 As Label
    Friend WithEvents lblTransactions_io5_9 As Label
    Friend WithEvents lblTransactions_io4_9 As Label
    Friend WithEvents lblTransactions_io3_9 As Label
    Friend WithEvents lblTransactions_io2_9 As Label
    Friend WithEvents lblTransactions_io1_9 As Label
    Friend WithEvents lblTransactions_io0_9 As Label
    Friend WithEvents lblTransactions_c1_9 As Label
    Friend WithEvents lblTransactions_stop9 As Label
    Friend WithEvents lblTransactions_ort9 As Label
    Friend WithEvents lblTransactions_sr9 As Label
    Friend WithEvents lblTransactions_sq9 As Label
    Friend WithEvents picTransactions_sr9 As PictureBox
    Friend WithEvents lblTransactions_pt9 As Label
    Friend WithEvents lblTransactions_c2_9 As Label
    Friend WithEvents lblTransactions_stime9 As Label
    Friend WithEvents lblTransactions_time9 As Label
    Friend WithEvents pnlTransactions8 As Panel
    Friend WithEvents lblTransactions_rtime8 As Label
    Friend WithEvents lblTransactions_io9_8 As Label
    Friend WithEvents lblTransactions_io8_8 As Label
    Friend WithEvents lblTransactions_io7_8 As Label
    Friend WithEvents lblTransactions_io6_8 As Label
    Friend WithEvents lblTransactions_io5_8 As Label
    Friend WithEvents lblTransactions_io4_8 As Label
    Friend WithEvents lblTransactions_io3_8 As Label
    Friend WithEvents lblTransactions_io2_8 As Label
    Friend WithEvents lblTransactions_io1_8 As Label
    Friend WithEvents lblTransactions_io0_8 As Label
    Friend WithEvents lblTransactions_c1_8 As Label
    Friend WithEvents lblTransactions_stop8 As Label
    Friend WithEvents lblTransactions_ort8 As Label
    Friend WithEvents lblTransactions_sr8 As Label
    Friend WithEvents lblTransactions_sq8 As Label
    Friend WithEvents picTransactions_sr8 As PictureBox
    Friend WithEvents lblTransactions_pt8 As Label
    Friend WithEvents lblTransactions_c2_8 As Label
    Friend WithEvents lblTransactions_stime8 As Label
    Friend WithEvents lblTransactions_time8 As Label
    Friend WithEvents pnlTransactions7 As Panel
    Friend WithEvents lblTransactions_rtime7 As Label
    Friend WithEvents lblTransactions_io9_7 As Label
    Friend WithEvents lblTransactions_io8_7 As Label

End Class
