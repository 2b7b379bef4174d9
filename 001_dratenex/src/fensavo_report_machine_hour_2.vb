' Declares the public class with no members here, importing the DevExpress XtraReports UI
' namespace.
Imports DevExpress.XtraReports.UI

Public Class fensavo_report_machine_hour_2
End Class
