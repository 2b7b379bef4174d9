' Stand-in for DevExpress DevExpress.XtraEditors.Customization (not served by any registry):
' the base of a view's customization form (the list of hidden columns); its list box keeps its sort order.

Namespace DevExpress.XtraEditors.Customization

    Public Class CustomizationListBoxBase
        Public Property SortOrder As SortOrder = SortOrder.None
    End Class

    Public Class CustomizationFormBase
        Public ReadOnly Property ActiveListBox As New CustomizationListBoxBase()
    End Class

End Namespace

Namespace DevExpress.Xpf.Core

    ' Settings of the vendor's WPF rendering; kept only.
    Public Class CompatibilitySettings
        Public Shared Property RenderPDFPageContentWithDirectX As Boolean = True
    End Class

End Namespace
