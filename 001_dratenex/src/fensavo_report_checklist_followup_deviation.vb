Imports DevExpress.XtraReports.UI

''' <summary>
''' The deviation summation of the follow-up checklist report: per machine and checklist, each
''' question that got a deviation, the parts it was found on and how many times. The caller sets
''' DataMember to its DeviationSummation table and the header texts.
''' </summary>
Public Class fensavo_report_checklist_followup_deviation

End Class
