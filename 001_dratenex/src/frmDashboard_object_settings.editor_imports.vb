Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Popup
Imports DevExpress.XtraLayout.Customization

Partial Public Class frmDashboard_object_settings
    Inherits DevExpress.XtraEditors.XtraForm

End Class
