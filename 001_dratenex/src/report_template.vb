' Empty DevExpress report class that the designers and report loader instantiate.
Imports DevExpress.XtraReports.UI

Public Class report_template


End Class
