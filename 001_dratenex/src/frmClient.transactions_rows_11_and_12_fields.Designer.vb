Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblTransactions_io4_13 As Label
    Friend WithEvents lblTransactions_io3_13 As Label
    Friend WithEvents lblTransactions_io2_13 As Label
    Friend WithEvents lblTransactions_io1_13 As Label
    Friend WithEvents lblTransactions_io0_13 As Label
    Friend WithEvents lblTransactions_c1_13 As Label
    Friend WithEvents lblTransactions_stop13 As Label
    Friend WithEvents lblTransactions_ort13 As Label
    Friend WithEvents lblTransactions_sr13 As Label
    Friend WithEvents lblTransactions_sq13 As Label
    Friend WithEvents picTransactions_sr13 As PictureBox
    Friend WithEvents lblTransactions_pt13 As Label
    Friend WithEvents lblTransactions_c2_13 As Label
    Friend WithEvents lblTransactions_stime13 As Label
    Friend WithEvents lblTransactions_time13 As Label
    Friend WithEvents pnlTransactions12 As Panel
    Friend WithEvents lblTransactions_rtime12 As Label
    Friend WithEvents lblTransactions_io9_12 As Label
    Friend WithEvents lblTransactions_io8_12 As Label
    Friend WithEvents lblTransactions_io7_12 As Label
    Friend WithEvents lblTransactions_io6_12 As Label
    Friend WithEvents lblTransactions_io5_12 As Label
    Friend WithEvents lblTransactions_io4_12 As Label
    Friend WithEvents lblTransactions_io3_12 As Label
    Friend WithEvents lblTransactions_io2_12 As Label
    Friend WithEvents lblTransactions_io1_12 As Label
    Friend WithEvents lblTransactions_io0_12 As Label
    Friend WithEvents lblTransactions_c1_12 As Label
    Friend WithEvents lblTransactions_stop12 As Label
    Friend WithEvents lblTransactions_ort12 As Label
    Friend WithEvents lblTransactions_sr12 As Label
    Friend WithEvents lblTransactions_sq12 As Label
    Friend WithEvents picTransactions_sr12 As PictureBox
    Friend WithEvents lblTransactions_pt12 As Label
    Friend WithEvents lblTransactions_c2_12 As Label
    Friend WithEvents lblTransactions_stime12 As Label
    Friend WithEvents lblTransactions_time12 As Label
    Friend WithEvents pnlTransactions11 As Panel
    Friend WithEvents lblTransactions_rtime11 As Label
    Friend WithEvents lblTransactions_io9_11 As Label
    Friend WithEvents lblTransactions_io8_11 As Label
    Friend WithEvents lblTransactions_io7_11 As Label
    Friend WithEvents lblTransactions_io6_11 As Label
End Class
