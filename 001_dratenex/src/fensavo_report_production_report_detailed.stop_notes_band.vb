' Prints the stop-notes group header only when both the stop-reason and stop-note flags are set.
Imports DevExpress.XtraReports.UI

Partial Public Class fensavo_report_production_report_detailed
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private Sub ghStopReasonStopNotes_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles ghStopReasonStopNotes.BeforePrint
        If bolShowStopReason = True AndAlso bolShowStopNote = True Then
            e.Cancel = False
        Else
            ' Cancelling here suppresses the band whenever either flag is off.
            e.Cancel = True
        End If

    End Sub
End Class
