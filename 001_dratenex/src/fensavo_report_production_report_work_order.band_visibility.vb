' Hides report bands at print time based on two Boolean flags; setting e.Cancel skips a band
' whenever its flag is False.
Imports DevExpress.XtraReports.UI
Partial Public Class fensavo_report_production_report_work_order
    Inherits XtraReport

    Private Sub ghMachineOverview_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles ghMan_data.BeforePrint
        e.Cancel = Not bolShowManningData
    End Sub

    Private Sub DetailReport_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles DetailReport.BeforePrint
        e.Cancel = Not bolShowStopReason

    End Sub

    ''' <summary>
    ''' Uses the same flag as DetailReport, so both stop-reason sections print or vanish together.
    ''' </summary>
    Private Sub DetailReport1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles DetailReport1.BeforePrint
        e.Cancel = Not bolShowStopReason

    End Sub
End Class
