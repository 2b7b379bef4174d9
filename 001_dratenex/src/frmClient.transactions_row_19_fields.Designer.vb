Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblTransactions_rtime20 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io9_20 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io8_20 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io7_20 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io6_20 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io5_20 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io4_20 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io3_20 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io2_20 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io1_20 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io0_20 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_c1_20 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_stop20 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_ort20 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_sr20 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_sq20 As System.Windows.Forms.Label
    Friend WithEvents picTransactions_sr20 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTransactions_pt20 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_c2_20 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_stime20 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_time20 As System.Windows.Forms.Label
    Friend WithEvents pnlTransactions19 As System.Windows.Forms.Panel
    Friend WithEvents lblTransactions_rtime19 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io9_19 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io8_19 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io7_19 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io6_19 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io5_19 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io4_19 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io3_19 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io2_19 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io1_19 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io0_19 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_c1_19 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_stop19 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_ort19 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_sr19 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_sq19 As System.Windows.Forms.Label
    Friend WithEvents picTransactions_sr19 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTransactions_pt19 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_c2_19 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_stime19 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_time19 As System.Windows.Forms.Label
End Class
