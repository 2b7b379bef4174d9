Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblTransactions_head5 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_head4 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_head3 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_head14 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_head17 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_head12 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io9_1 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io8_1 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io7_1 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io6_1 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io5_1 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io4_1 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io3_1 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io2_1 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io1_1 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io0_1 As System.Windows.Forms.Label
    Friend WithEvents pnlTransactions14 As System.Windows.Forms.Panel
    Friend WithEvents lblTransactions_rtime14 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io9_14 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io8_14 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io7_14 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io6_14 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io5_14 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io4_14 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io3_14 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io2_14 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io1_14 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io0_14 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_c1_14 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_stop14 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_ort14 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_sr14 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_sq14 As System.Windows.Forms.Label
    Friend WithEvents picTransactions_sr14 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTransactions_pt14 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_c2_14 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_stime14 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_time14 As System.Windows.Forms.Label
    Friend WithEvents pnlTransactions13 As System.Windows.Forms.Panel
    Friend WithEvents lblTransactions_rtime13 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io9_13 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io8_13 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io7_13 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io6_13 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io5_13 As System.Windows.Forms.Label

End Class
