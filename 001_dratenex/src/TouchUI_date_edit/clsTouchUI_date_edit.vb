' Touch-UI date editor that inherits DevExpress DateEdit without changes.
Namespace TouchUI_date_edit
Friend Class clsTouchUI_date_edit
    Inherits DevExpress.XtraEditors.DateEdit

End Class
End Namespace
