' Report-side event handlers for the detailed production report: they control which bands print,
' compute stop-time percentages, and colour a chart. The XrLabel5 summary handlers add up run and
' stop hours from the OEE machine detail report into shared fields. Several label summaries add up
' stop minutes into the shared stop_time field and divide it by those totals, so the machine
' totals must already be filled in before a percentage result is read. Each BeforePrint handler
' shows or cancels one band according to a bolShow… flag. The chart handler looks up a colour name
' for each series point in the report's DataSet.
Imports System.Drawing.Printing
Imports DevExpress.Utils
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Partial Public Class fensavo_report_production_report_detailed
    Inherits DevExpress.XtraReports.UI.XtraReport


    ''' <summary>
    ''' Stored on translationTagAdder; setting the property also runs add_translation_tags, so the
    ''' tagging step follows every assignment.
    ''' </summary>
    Public Property replace_text_with_tags As Boolean

        Get
            Return translationTagAdder.replace_text_with_tags
        End Get
        Set
            translationTagAdder.replace_text_with_tags = Value
            Add_translation_tags()
        End Set
    End Property


    Public Sub add_translation_tags()

        If translationTagAdder.replace_text_with_tags = True Then
        End If
    End Sub

#Region "Part information"

    Private Sub lblPercent_of_pp_SummaryRowChanged(sender As Object, e As EventArgs) Handles lblPercent_of_pp.SummaryRowChanged
        ' Adds the current row of DetailReportStopTime to the stop_time field. XrLabel47 and the
        ' no-production handlers also use this field, and each of their SummaryReset handlers sets
        ' it back to zero.
        stop_time += Convert.ToDouble(DetailReportStopTime.GetCurrentColumnValue("stop_time"))
    End Sub

#End Region

    Private Sub lblPercent_of_pp_SummaryReset(sender As Object, e As EventArgs) Handles lblPercent_of_pp.SummaryReset
        stop_time = 0.0
    End Sub


    ''' <summary>
    ''' Share of planned time lost to these stops, e.g. stop_time 2 with 6 stop hours and 14 run
    ''' hours gives 2 / (6 + 14) = 0.1; a zero total yields 0 instead of dividing by zero.
    ''' </summary>
    Private Sub lblPercent_of_pp_SummaryGetResult(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles lblPercent_of_pp.SummaryGetResult
        If total_stop_time_excluding_shift0 + total_run_time > 0.0 Then
            e.Result = stop_time / (total_stop_time_excluding_shift0 + total_run_time)
        Else
            e.Result = 0
        End If

        ' Handled tells the report to use e.Result in place of its own summary function.
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Share of all stop hours (non-production hours not counted), e.g. 2 / 6 ≈ 0.333. There is no
    ''' RowChanged handler for this label, so it reads whatever stop_time currently holds.
    ''' </summary>
    Private Sub lblPercent_of_st_SummaryGetResult(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles lblPercent_of_st.SummaryGetResult
        If total_stop_time_excluding_shift0 > 0.0 Then
            logg("stop: stop_time = " & stop_time & ", total_stop_time = " & total_stop_time_excluding_shift0, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            e.Result = stop_time / total_stop_time_excluding_shift0
        Else
            e.Result = 0
        End If

        e.Handled = True
    End Sub

    ''' <summary>
    ''' One OEE machine row, e.g. stop 1.5, non-production 0.5 and run 6 hours, adds 2 to
    ''' total_stop_time, 1.5 to total_stop_time_excluding_shift0 and 6 to total_run_time. Only the
    ''' excluding total feeds the percentage denominators.
    ''' </summary>
    Private Sub XrLabel5_SummaryRowChanged(sender As Object, e As EventArgs) Handles XrLabel5.SummaryRowChanged
        total_stop_time += Convert.ToDouble(DetailReportOeeDataMachine.GetCurrentColumnValue("stop_time_hours")) + Convert.ToDouble(DetailReportOeeDataMachine.GetCurrentColumnValue("non_production_hours"))
        total_run_time += Convert.ToDouble(DetailReportOeeDataMachine.GetCurrentColumnValue("run_time_hours"))
        total_stop_time_excluding_shift0 += Convert.ToDouble(DetailReportOeeDataMachine.GetCurrentColumnValue("stop_time_hours"))
    End Sub

    ''' <summary>
    ''' Starts each summary range at zero and also clears StopCounter and ScrapCounter.
    ''' </summary>
    Private Sub XrLabel5_SummaryRowreset(sender As Object, e As EventArgs) Handles XrLabel5.SummaryReset
        total_stop_time = 0.0
        total_run_time = 0.0
        total_stop_time_excluding_shift0 = 0.0
        StopCounter = 0
        ScrapCounter = 0
    End Sub

    Private Sub lblPercent_of_pp_no_prod_SummaryRowChanged(sender As Object, e As EventArgs)
        ' Same accumulation as above, but it reads from the DetailReportStopTimeNoProd detail
        ' report.
        stop_time += Convert.ToDouble(DetailReportStopTimeNoProd.GetCurrentColumnValue("stop_time"))
    End Sub

    Private Sub lblPercent_of_pp_no_prod_SummaryReset(sender As Object, e As EventArgs)
        stop_time = 0.0
    End Sub

    ''' <summary>
    ''' Setting e.Cancel to True stops the band from printing; the same pattern repeats in the
    ''' handlers below, each with its own flag.
    ''' </summary>
    Private Sub ghMachineOverview_BeforePrint(sender As Object, e As PrintEventArgs)
        If bolShowOverview = True Then
            e.Cancel = False
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub GroupHeaderOverview_BeforePrint(sender As Object, e As PrintEventArgs) Handles GroupHeaderOverview.BeforePrint
        If bolShowOverview = True Then
            e.Cancel = False
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub GroupHeaderQuantity_BeforePrint(sender As Object, e As PrintEventArgs) Handles GroupHeaderQuantity.BeforePrint
        If bolShowQuantity = True Then
            e.Cancel = False
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub GroupHeaderOEE_BeforePrint(sender As Object, e As PrintEventArgs) Handles GroupHeaderOEE.BeforePrint
        If bolShowOEE = True Then
            e.Cancel = False
        Else
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' bolShowPartInformation controls this header, the next two headers and GroupFooterOeeSummary
    ''' together, so the part block is shown or hidden as one unit.
    ''' </summary>
    Private Sub ghOeePartDataHeader_BeforePrint(sender As Object, e As PrintEventArgs) Handles ghOeePartDataHeader.BeforePrint
        If bolShowPartInformation = True Then
            e.Cancel = False
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub GroupHeaderOEEDataHeaders_BeforePrint(sender As Object, e As PrintEventArgs) Handles GroupHeaderOEEDataHeaders.BeforePrint
        If bolShowPartInformation = True Then
            e.Cancel = False
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub GroupHeaderOeeData_BeforePrint(sender As Object, e As PrintEventArgs) Handles GroupHeaderOeeData.BeforePrint
        If bolShowPartInformation = True Then
            e.Cancel = False
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub GroupFooterOeeSummary_BeforePrint(sender As Object, e As PrintEventArgs) Handles GroupFooterOeeSummary.BeforePrint
        If bolShowPartInformation = True Then
            e.Cancel = False
        Else
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Only handles series whose colour member points at the stop_time_and_run_time_production_time
    ''' table; other series keep their default drawing.
    ''' </summary>
    Private Sub XrChart1_CustomDrawSeries(sender As Object, e As CustomDrawSeriesPointEventArgs) Handles XrChart1.CustomDrawSeriesPoint
        Try
            If e.Series.ColorDataMember.Contains("stop_time_and_run_time_production_time") Then
                Dim ds As DataSet = TryCast(DataSource, DataSet)

                ' For series that are not pies, TryCast gives Nothing and the resulting exception
                ' is swallowed here, so colouring still goes ahead.
                Try
                    TryCast(e.SeriesDrawOptions, PieDrawOptions).FillStyle.FillMode = FillMode.Solid
                    TryCast(e.LegendDrawOptions, PieDrawOptions).FillStyle.FillMode = FillMode.Solid
                Catch ex As Exception

                End Try

                If ds IsNot Nothing Then
                    If ds.Tables.Count > 0 Then
                        Dim colorName = ""
                        For Each r As DataRow In ds.Tables("stop_time_and_run_time_production_time").Rows
                            ' Data member paths are split on '.' into at most three parts, and the
                            ' third part is the column name, e.g. "a.b.c" gives "c". A path with
                            ' fewer than three parts throws, and the outer Catch handles it.
                            Dim e_series_argument As String = e.Series.ArgumentDataMember.Split(".".ToCharArray, 3)(2)
                            ' The first row whose argument column matches the point's argument
                            ' supplies the colour name; later matches are ignored.
                            If r(e_series_argument) = e.SeriesPoint.Argument Then
                                Dim e_series_value As String = e.Series.ColorDataMember.Split(".".ToCharArray, 3)(2)
                                colorName = r(e_series_value)
                                Exit For
                            End If
                        Next
                        Dim clr As Color = Color.FromName(colorName)

                        If clr.A <> 0 Then  'if returns 0,0,0,0 not a real color
                            ' Point, series and legend are set together so the legend swatch
                            ' matches the slice.
                            e.SeriesPoint.Color = clr
                            e.SeriesDrawOptions.Color = clr
                            e.LegendDrawOptions.Color = clr
                        End If
                    End If
                End If


            End If
        Catch ex As Exception
            Dim tst = ex
        End Try
    End Sub

    Private Sub TopMargin_BeforePrint(sender As Object, e As PrintEventArgs) Handles TopMargin.BeforePrint

    End Sub

    ''' <summary>
    ''' Same ratio as lblPercent_of_pp, but stop_time here is filled from the speed-loss rows.
    ''' </summary>
    Private Sub XrLabel47_SummaryGetResult(sender As Object, e As SummaryGetResultEventArgs) Handles XrLabel47.SummaryGetResult
        If total_stop_time_excluding_shift0 + total_run_time > 0.0 Then
            e.Result = stop_time / (total_stop_time_excluding_shift0 + total_run_time)
        Else
            e.Result = 0
        End If

        e.Handled = True
    End Sub


    Private Sub XrLabel47_SummaryReset(sender As Object, e As EventArgs) Handles XrLabel47.SummaryReset
        stop_time = 0.0
    End Sub

    Private Sub XrLabel47_SummaryRowChanged(sender As Object, e As EventArgs) Handles XrLabel47.SummaryRowChanged
        ' Adds stop time from DetailReportSpeedLoss rows into the same shared stop_time field.
        stop_time += Convert.ToDouble(DetailReportSpeedLoss.GetCurrentColumnValue("stop_time"))
    End Sub


    ''' <summary>
    ''' Divides the shared stop_time by stop hours alone; it returns 0 when no stop hours have been
    ''' accumulated.
    ''' </summary>
    Private Sub XrLabel45_SummaryGetResult(sender As Object, e As SummaryGetResultEventArgs) Handles XrLabel45.SummaryGetResult
        If total_stop_time_excluding_shift0 > 0.0 Then
            e.Result = stop_time / total_stop_time_excluding_shift0
        Else
            e.Result = 0
        End If

        e.Handled = True
    End Sub

    Private Sub ghQuantityAlternativeUnit_BeforePrint(sender As Object, e As PrintEventArgs) Handles ghQuantityAlternativeUnit.BeforePrint
        If bolShowQuantityAlternativeUnit = True Then
            e.Cancel = False
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub DetailReport_BeforePrint(sender As Object, e As PrintEventArgs) Handles DetailReportWorkOrder.BeforePrint
        If bolShowOrderInfo = True Then
            e.Cancel = False
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub DetailReport2_BeforePrint(sender As Object, e As PrintEventArgs) Handles DetailReportWorkOrderAltUnit.BeforePrint
        If bolShowOrderInfoAlternativeUnit = True Then
            e.Cancel = False
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub NoProductionStopNotes_BeforePrint(sender As Object, e As PrintEventArgs) Handles NoProductionStopNotes.BeforePrint
        ' Stop notes print only when both stop reasons and stop notes are enabled.
        If bolShowStopReason = True AndAlso bolShowStopNote = True Then
            e.Cancel = False
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub ghSpeed_deviation_stop_note_BeforePrint(sender As Object, e As PrintEventArgs) Handles ghSpeed_deviation_stop_note.BeforePrint
        ' Same two-flag rule as the no-production stop notes band.
        If bolShowStopReason = True AndAlso bolShowStopNote = True Then
            e.Cancel = False
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub ghGood_quantity_alt_unit_BeforePrint(sender As Object, e As PrintEventArgs) Handles ghGood_quantity_alt_unit.BeforePrint
        If bolShowProductionInfoAlternative = True Then
            e.Cancel = False
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub ghShifts_BeforePrint(sender As Object, e As PrintEventArgs) Handles ghShifts.BeforePrint
        If bolShowShiftInformation = True Then
            e.Cancel = False
        Else
            e.Cancel = True
        End If
    End Sub
End Class
