Imports DevExpress.XtraReports.UI

''' <summary>
''' One checklist of the follow-up checklist report: the title names the checklist, the rows show
''' each question with its limits, the entered value, deviation, status text, employee and finished
''' date. The header texts are set by the report that uses it.
''' </summary>
Public Class fensavo_report_checklist_follow_up_main

End Class
