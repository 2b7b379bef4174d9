''' <summary>
''' Computes, for a DevExpress report, each group's share as the summed stop_time of its rows
''' divided by a per-group total the caller supplies in dPart_sym, keyed by the current value of the
''' column named in strSort_order. Both public fields must be set before the report runs.
''' </summary>
Public Class fensavo_report_time_per_stopreason_2
    Dim totalTop As Double = 0

    Dim totalBottom As Double = 0


    Public strSort_order As String

    Public dPart_sym As Dictionary(Of String, Double)


    Dim counter As Integer = 0

    Private Sub lblPercentage_SummaryReset(sender As Object, e As EventArgs) Handles lblPercentage.SummaryReset

        If totalTop <> 0 Then
            counter += 1
            totalTop = 0

        End If

    End Sub

    Private Sub lblPercentage_SummaryRowChanged(sender As Object, e As EventArgs) Handles lblPercentage.SummaryRowChanged


    End Sub

    Private Sub lblPercentage_SummaryGetResult(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles lblPercentage.SummaryGetResult

        e.Handled = True

    End Sub

    Private Sub lblPercentage_real_SummaryReset(sender As Object, e As EventArgs) Handles lblPercentage_real.SummaryReset

        totalBottom = 0
        totalTop += 1

    End Sub

    Private Sub lblPercentage_real_SummaryRowChanged(sender As Object, e As EventArgs) Handles lblPercentage_real.SummaryRowChanged

        ' Accumulates the group's stop time; the reset handler above zeroes it at the start of
        ' each group.
        totalBottom += Me.GetCurrentColumnValue("stop_time")

    End Sub

    Private Sub lblPercentage_real_SummaryGetResult(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles lblPercentage_real.SummaryGetResult


        If totalBottom <> 0 Then
            totalTop += 1

            Dim drsPart As String = Me.GetCurrentColumnValue(strSort_order)


            ' For example, stop times summing to 30 against a dictionary total of 120 give 0.25; a
            ' group value missing from dPart_sym throws KeyNotFoundException.
            e.Result = totalBottom / dPart_sym(drsPart)

        Else

            ' Groups with no accumulated stop time report 0 and skip the dictionary lookup.
            e.Result = 0
        End If





        e.Handled = True


    End Sub
End Class
