Partial Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lbl_m_order As System.Windows.Forms.Label
    Friend WithEvents lblRun_goods1 As System.Windows.Forms.Label
    Friend WithEvents lblRun_goods2 As System.Windows.Forms.Label
End Class
