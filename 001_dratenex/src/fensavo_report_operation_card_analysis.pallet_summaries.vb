' Fills summary labels with pallet count, roll count and per-lane weight from columns of the
' current data row. The pallet label's row-changed handler stores the column values in shared
' class fields, and every get-result handler computes from those fields, so each row overwrites
' the previous values instead of adding to them.
Imports DevExpress.XtraReports.UI

Partial Public Class fensavo_report_operation_card_analysis
    Inherits DevExpress.XtraReports.UI.XtraReport


    Private Sub XrLabel7_SummaryGetResult(ByVal sender As Object, ByVal e As SummaryGetResultEventArgs) Handles XrLabel7.SummaryGetResult
        Dim ret As Decimal
        ' With no lane count, the full weight is shown. For example, 120 over 4 lanes gives 30.
        If nrOfLanes = 0 Then
            ret = weightLPMRolls
        Else
            ret = weightLPMRolls / nrOfLanes
        End If
        e.Result = Math.Round(ret, 2)
        e.Handled = True

    End Sub

    Private Sub nrOfPallets_SummaryGetResult(sender As Object, e As SummaryGetResultEventArgs) Handles lblNr_of_pallets.SummaryGetResult
        ' For example, a qty of 2000 with roll weight 50, 4 rolls per pallet and 2 pallets per
        ' unit gives 2000 / 400 = 5. A zero product gives 0.
        e.Result = Math.Round(IIf(rollweight * rollsperpallet * pallets_per_emb <> 0, qty / (rollweight * rollsperpallet * pallets_per_emb), 0), 0)
        e.Handled = True
    End Sub

    Private Sub XrLabel16_SummaryRowChanged(sender As Object, e As EventArgs) Handles lblNr_of_pallets.SummaryRowChanged
        Try
            Try
                ' Points become commas before the culture-dependent conversion.
                nrOfLanes = Convert.ToDouble(Replace(GetCurrentColumnValue("part_info7"), ".", ","))

            Catch ex As Exception
                ' A missing lane count only switches off the per-lane division. The roll and
                ' pallet inputs read below are kept.
                nrOfLanes = 0
            End Try
            Try
                weightLPMRolls = Convert.ToDouble(Replace(GetCurrentColumnValue("part_info2"), ".", ","))
            Catch ex As Exception
                weightLPMRolls = 0
            End Try
            qty = Convert.ToDouble(Replace(GetCurrentColumnValue("planned_op_qty"), ".", ","))
            rollweight = Convert.ToDouble(Replace(GetCurrentColumnValue("part_info3"), ".", ","))
            rollsperpallet = Convert.ToDouble(Replace(GetCurrentColumnValue("part_info20"), ".", ","))
            pallets_per_emb = Convert.ToDouble(Replace(GetCurrentColumnValue("other_info_3"), ".", ","))

        Catch ex As Exception
            ' If any of these four reads fails, qty becomes 0 and the divisors become 1, so both
            ' counts show 0.
            qty = 0
            rollweight = 1
            rollsperpallet = 1
            pallets_per_emb = 1
        End Try

    End Sub

    Private Sub XrLabel35_SummaryGetResult(sender As Object, e As SummaryGetResultEventArgs) Handles lblNr_of_rolls.SummaryGetResult
        ' For example, 2000 / 50 gives 40 rolls.
        e.Result = Math.Round(IIf(rollweight <> 0, qty / rollweight, 0), 0)
        e.Handled = True
    End Sub
End Class
