Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblTransactions_io8_5 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io7_5 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io6_5 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io5_5 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io4_5 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io3_5 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io2_5 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io1_5 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io0_5 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_c1_5 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_stop5 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_ort5 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_sr5 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_sq5 As System.Windows.Forms.Label
    Friend WithEvents picTransactions_sr5 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTransactions_pt5 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_c2_5 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_stime5 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_time5 As System.Windows.Forms.Label
    Friend WithEvents pnlTransactions4 As System.Windows.Forms.Panel
    Friend WithEvents lblTransactions_rtime4 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io9_4 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io8_4 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io7_4 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io6_4 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io5_4 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io4_4 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io3_4 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io2_4 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io1_4 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_io0_4 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_c1_4 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_stop4 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_ort4 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_sr4 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_sq4 As System.Windows.Forms.Label
    Friend WithEvents picTransactions_sr4 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTransactions_pt4 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_c2_4 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_stime4 As System.Windows.Forms.Label
    Friend WithEvents lblTransactions_time4 As System.Windows.Forms.Label
    Friend WithEvents pnlTransactions3 As System.Windows.Forms.Panel
    Friend WithEvents lblTransactions_rtime3 As System.Windows.Forms.Label
End Class
