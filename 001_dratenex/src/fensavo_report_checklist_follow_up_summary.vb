' Declares a class with no members, with DevExpress XtraReports UI types in scope.
Imports DevExpress.XtraReports.UI


Public Class fensavo_report_checklist_follow_up_summary


End Class
