Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblTransactions_stime15 As Label
    Friend WithEvents lblTransactions_time15 As Label
    Friend WithEvents btnTransactions_scroll_down As Button
    Friend WithEvents picTransactions_flag20 As PictureBox
    Friend WithEvents picTransactions_ss20 As PictureBox
    Friend WithEvents picTransactions_flag19 As PictureBox
    Friend WithEvents picTransactions_ss19 As PictureBox
    Friend WithEvents picTransactions_flag18 As PictureBox
    Friend WithEvents picTransactions_ss18 As PictureBox
    Friend WithEvents picTransactions_flag17 As PictureBox
    Friend WithEvents picTransactions_ss17 As PictureBox
    Friend WithEvents picTransactions_flag16 As PictureBox
    Friend WithEvents picTransactions_ss16 As PictureBox
    Friend WithEvents picTransactions_flag15 As PictureBox
    Friend WithEvents picTransactions_ss15 As PictureBox
    Friend WithEvents picTransactions_flag14 As PictureBox
    Friend WithEvents picTransactions_ss14 As PictureBox
    Friend WithEvents picTransactions_flag13 As PictureBox
    Friend WithEvents picTransactions_ss13 As PictureBox
    Friend WithEvents picTransactions_flag12 As PictureBox
    Friend WithEvents picTransactions_ss12 As PictureBox
    Friend WithEvents picTransactions_flag11 As PictureBox
    Friend WithEvents picTransactions_ss11 As PictureBox
    Friend WithEvents picTransactions_flag10 As PictureBox
    Friend WithEvents picTransactions_ss10 As PictureBox
    Friend WithEvents picTransactions_flag9 As PictureBox
    Friend WithEvents picTransactions_ss9 As PictureBox
    Friend WithEvents picTransactions_flag8 As PictureBox
    Friend WithEvents picTransactions_ss8 As PictureBox
    Friend WithEvents picTransactions_flag7 As PictureBox
    Friend WithEvents picTransactions_ss7 As PictureBox
    Friend WithEvents picTransactions_flag6 As PictureBox
    Friend WithEvents picTransactions_ss6 As PictureBox
    Friend WithEvents picTransactions_flag5 As PictureBox
    Friend WithEvents picTransactions_ss5 As PictureBox
    Friend WithEvents picTransactions_flag4 As PictureBox
    Friend WithEvents picTransactions_ss4 As PictureBox
    Friend WithEvents picTransactions_flag3 As PictureBox
    Friend WithEvents picTransactions_ss3 As PictureBox
    Friend WithEvents picTransactions_flag2 As PictureBox
    Friend WithEvents picTransactions_ss2 As PictureBox
    Friend WithEvents picTransactions_flag1 As PictureBox
End Class
