Partial Class frmFenbenix_certificate
    Inherits DevExpress.XtraEditors.XtraForm

End Class
