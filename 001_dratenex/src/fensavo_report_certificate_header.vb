' Declares a public class with no members here, importing DevExpress report UI types.
Imports DevExpress.XtraReports.UI

Public Class fensavo_report_certificate_header

End Class
