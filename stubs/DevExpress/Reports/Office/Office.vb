' Stand-in for DevExpress Office and Export (not served by any registry): the measure unit of the
' office controls and the grid export setting 001 sets; plain values that are kept.
Namespace Global.DevExpress.Office

    Public Enum DocumentUnit
        Document = 0
        Inch = 1
        Millimeter = 2
        Centimeter = 3
        Point = 4
    End Enum

End Namespace

Namespace Global.DevExpress.Export

    Public Enum ExportType
        [Default] = 0
        DataAware = 1
        WYSIWYG = 2
    End Enum

    Public NotInheritable Class ExportSettings
        Private Sub New()
        End Sub

        Public Shared Property DefaultExportType As ExportType = ExportType.Default
    End Class

End Namespace
