Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblTransactions_io9_3 As Label
    Friend WithEvents lblTransactions_io8_3 As Label
    Friend WithEvents lblTransactions_io7_3 As Label
    Friend WithEvents lblTransactions_io6_3 As Label
    Friend WithEvents lblTransactions_io5_3 As Label
    Friend WithEvents lblTransactions_io4_3 As Label
    Friend WithEvents lblTransactions_io3_3 As Label
    Friend WithEvents lblTransactions_io2_3 As Label
    Friend WithEvents lblTransactions_io1_3 As Label
    Friend WithEvents lblTransactions_io0_3 As Label
    Friend WithEvents lblTransactions_c1_3 As Label
    Friend WithEvents lblTransactions_stop3 As Label
    Friend WithEvents lblTransactions_ort3 As Label
    Friend WithEvents lblTransactions_sr3 As Label
    Friend WithEvents lblTransactions_sq3 As Label
    Friend WithEvents picTransactions_sr3 As PictureBox
    Friend WithEvents lblTransactions_pt3 As Label
    Friend WithEvents lblTransactions_c2_3 As Label
    Friend WithEvents lblTransactions_stime3 As Label
    Friend WithEvents lblTransactions_time3 As Label
    Friend WithEvents pnlTransactions2 As Panel
    Friend WithEvents lblTransactions_rtime2 As Label
    Friend WithEvents lblTransactions_io9_2 As Label
    Friend WithEvents lblTransactions_io8_2 As Label
    Friend WithEvents lblTransactions_io7_2 As Label
    Friend WithEvents lblTransactions_io6_2 As Label
    Friend WithEvents lblTransactions_io5_2 As Label
    Friend WithEvents lblTransactions_io4_2 As Label
    Friend WithEvents lblTransactions_io3_2 As Label
    Friend WithEvents lblTransactions_io2_2 As Label
    Friend WithEvents lblTransactions_io1_2 As Label
    Friend WithEvents lblTransactions_io0_2 As Label
    Friend WithEvents lblTransactions_c1_2 As Label
    Friend WithEvents lblTransactions_stop2 As Label
    Friend WithEvents lblTransactions_ort2 As Label
    Friend WithEvents lblTransactions_sr2 As Label
    Friend WithEvents lblTransactions_sq2 As Label
    Friend WithEvents picTransactions_sr2 As PictureBox
    Friend WithEvents lblTransactions_pt2 As Label
    Friend WithEvents lblTransactions_c2_2 As Label
    Friend WithEvents lblTransactions_stime2 As Label
    Friend WithEvents lblTransactions_time2 As Label
    Friend WithEvents pnlTransactions20 As Panel
End Class
