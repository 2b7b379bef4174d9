' Decides which optional bands of the detailed production report print, and computes the
' percentage labels of the OEE breakdown graph. Most BeforePrint handlers cancel their band when
' the matching class-level bolShow flag is False, so those flags must be set before the report is
' generated. Two group headers instead cap how many groups print, using counters kept in class
' state across calls. Several SummaryGetResult handlers take the report's current row, walk its
' child rows through the "machine -> oee_breakdown_graph" relation, and sum y_value1, y_value2 and
' sometimes y_value3 into three pairs keyed by x_value. Each then returns one ratio, or a raw
' total, as the label's value, and two SummaryRowChanged handlers only count and log their calls.
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI

Partial Public Class fensavo_report_production_report_detailed
	Inherits XtraReport

	''' <summary>
	''' Setting e.Cancel to True in a BeforePrint handler stops that band from printing. This
	''' handler and the similar ones below tie one Boolean field to one band, printing it only when
	''' the field is True.
	''' </summary>
	Private Sub ghBase_rolls_BeforePrint(sender As Object, e As PrintEventArgs) Handles ghBase_rolls.BeforePrint
		If bolShowBaseRolls = True Then
			e.Cancel = False
		Else
			e.Cancel = True
		End If
	End Sub

	''' <summary>
	''' Despite the handler's name, the band it gates is DetailReportPartsSimple, controlled by
	''' bolShowPartInfoSimple.
	''' </summary>
	Private Sub DetailReport1_BeforePrint(sender As Object, e As PrintEventArgs) Handles DetailReportPartsSimple.BeforePrint
		If bolShowPartInfoSimple = True Then
			e.Cancel = False
		Else
			e.Cancel = True
		End If
	End Sub

	Private Sub GroupHeaderProducedQuantityGraph_BeforePrint(sender As Object, e As PrintEventArgs) Handles GroupHeaderProducedQuantityGraph.BeforePrint
		If bolShowProductionGraph = True Then
			e.Cancel = False
		Else
			e.Cancel = True
		End If
	End Sub


	''' <summary>
	''' Caps the stop-reason group at intShowTopXStopReasons printed occurrences, and a value of
	''' zero disables the cap. StopCounter lives in class state and is incremented on every call,
	''' cancelled or not. With a cap of 3, the calls that see the counter at 0, 1 and 2 print, and
	''' every later one is cancelled.
	''' </summary>
	Private Sub GroupHeaderTopStopReason_before_print(sender As Object, e As PrintEventArgs) Handles GroupHeaderTopStopReason.BeforePrint
		If intShowTopXStopReasons <> 0 Then
			If StopCounter >= intShowTopXStopReasons Then
				e.Cancel = True
			End If
			StopCounter += 1
		End If
	End Sub

	Private Sub DetailReportTopStopReasons_BeforePrint_1(sender As Object, e As PrintEventArgs) Handles DetailReportTopStopReasons.BeforePrint
		If bolShowTopXStopReasons = True Then
			e.Cancel = False
		Else
			e.Cancel = True
		End If
	End Sub

	Private Sub DetailReportTopScrap_BeforePrint(sender As Object, e As PrintEventArgs) Handles DetailReportTopScrap.BeforePrint
		If bolShowTopXScrapReasons = True Then
			e.Cancel = False
		Else
			e.Cancel = True
		End If
	End Sub

	''' <summary>
	''' Applies the same cap to the scrap group, using ScrapCounter and intShowTopXScrapReasons,
	''' which are independent of the stop-reason pair.
	''' </summary>
	Private Sub GroupHeaderTopScrapData_BeforePrint(sender As Object, e As PrintEventArgs) Handles GroupHeaderTopScrapData.BeforePrint
		If intShowTopXScrapReasons <> 0 Then
			If ScrapCounter >= intShowTopXScrapReasons Then
				e.Cancel = True
			End If
			ScrapCounter += 1
		End If
	End Sub


	Private Sub drTargets_BeforePrint_1(sender As Object, e As PrintEventArgs) Handles drTargets.BeforePrint
		If bolShowTarget = True Then
			e.Cancel = False
		Else
			e.Cancel = True
		End If

	End Sub

	Private Sub DetailReportStopsPerShift_BeforePrint(sender As Object, e As PrintEventArgs) Handles DetailReportStopsPerShift.BeforePrint
		If bolShowStopsPerShift = True Then
			e.Cancel = False
		Else
			e.Cancel = True
		End If
	End Sub

	Private Sub ghOeeBreakDownGraph_BeforePrint(sender As Object, e As PrintEventArgs) Handles ghOeeBreakDownGraph.BeforePrint
		If bolShowOeeBreakdownGraph = True Then
			e.Cancel = False
		Else
			e.Cancel = True
		End If
	End Sub

	''' <summary>
	''' The band gated here is drStopPerStopreason, and its flag is bolShowStopQuantity.
	''' </summary>
	Private Sub DetailReport_BeforePrint_1(sender As Object, e As PrintEventArgs) Handles drStopPerStopreason.BeforePrint
		If bolShowStopQuantity = True Then
			e.Cancel = False
		Else
			e.Cancel = True
		End If
	End Sub

	Private Sub XrChart3_BeforePrint(sender As Object, e As PrintEventArgs)

	End Sub

	''' <summary>
	''' Only counts how often the run-time label's summary row changes and passes the running count
	''' to logg. The value shown comes from the SummaryGetResult handler for the same label.
	''' </summary>
	Private Sub XrLabel112_SummaryRowChanged(sender As Object, e As EventArgs) Handles lblOee_graph_run_time.SummaryRowChanged
		intNumberOfTimesRowChange += 1
		logg("number of times ending up here: " & intNumberOfTimesRowChange, Nothing, "yyyy-MM-dd HH:mm:ss", "")
	End Sub
	Private Sub XrLabel112_SummaryReset(sender As Object, e As EventArgs) Handles lblOee_graph_run_time.SummaryReset
	End Sub

	Private Sub ghProductionDataMan_BeforePrint(sender As Object, e As PrintEventArgs) Handles ghProductionDataMan.BeforePrint
		If bolShowProductionDataMan = True Then
			e.Cancel = False
		Else
			e.Cancel = True
		End If
	End Sub

	''' <summary>
	''' Same logging pattern for XrLabel20, using the counter field.
	''' </summary>
	Private Sub XrLabel20_SummaryRowChanged(sender As Object, e As EventArgs) Handles XrLabel20.SummaryRowChanged
		counter += 1
		logg(CStr(counter), Nothing, "yyyy-MM-dd HH:mm:ss", "")
	End Sub

	''' <summary>
	''' Replaces the run-time label's built-in summary with run_time / (run_time + stop_time),
	''' expressed as a percentage string.
	''' </summary>
	Private Sub XrLabel112_SummaryGetResult(sender As Object, e As SummaryGetResultEventArgs) Handles lblOee_graph_run_time.SummaryGetResult


		' The cast yields Nothing when there is no current row, and the label then receives the
		' number 0 with no percent sign.
		Dim current_row As DataRowView = CType(GetCurrentRow(), DataRowView)
		If Not current_row Is Nothing Then

			Dim run_time = 0.0
			Dim stop_time = 0.0

			Dim earned_time = 0.0
			Dim earned_stop_time = 0.0

			Dim prime_time = 0.0
			Dim prime_stop_time = 0.0

			Dim shift_list = New List(Of String)

			' Child rows come from the DataSet relation named "machine -> oee_breakdown_graph" on
			' the current row. Each field is read into a String before it is summed.
			For Each row As Data.DataRow In current_row.Row.GetChildRows("machine -> oee_breakdown_graph")

				Dim x_value As String = row("x_value")
				Dim y_value1 As String = row("y_value1")
				Dim y_value2 As String = row("y_value2")
				Dim shift As String = row("shift")

				If shift_list.Contains(shift) Then
					Continue For
				End If

				' Rows with x_value "3" feed the run/stop pair, "4" the earned pair and "5" the
				' prime pair, and any other value is ignored. Adding a String to a Double converts
				' the text to a number, so a non-numeric value throws.
				Select Case x_value
					Case "3"
						run_time = run_time + y_value1
						stop_time = stop_time + y_value2
					Case "4"
						earned_time = earned_time + y_value1
						earned_stop_time = earned_stop_time + y_value2
					Case "5"
						prime_time = prime_time + y_value1
						prime_stop_time = prime_stop_time + y_value2
					Case Else
				End Select
			Next

			' IIf evaluates both arms, but Double 0/0 gives NaN rather than an exception, so the
			' guard safely selects 0. Example: run 10 and stop 2 give 10/12 = 0.8333, which
			' becomes 83.33.
			e.Result = Math.Round(100 * (IIf(run_time + stop_time <> 0, run_time / (run_time + stop_time), 0)), 2)
			' Concatenating "%" turns the Object result into a string, such as "83.33%".
			e.Result &= "%"
		Else
			e.Result = 0
		End If
		' Handled = True makes the report display e.Result instead of the value it would compute
		' itself.
		e.Handled = True
	End Sub

	''' <summary>
	''' Same traversal as the run-time label, but returns earned_time / (earned_time +
	''' earned_stop_time). Example: earned 9 and earned stop 1 give "90%".
	''' </summary>
	Private Sub lblOee_graph_earned_time_SummaryGetResult(sender As Object, e As SummaryGetResultEventArgs) Handles lblOee_graph_earned_time.SummaryGetResult

		Dim current_row As DataRowView = CType(GetCurrentRow(), DataRowView)
		If Not current_row Is Nothing Then

			Dim run_time = 0.0
			Dim stop_time = 0.0

			Dim earned_time = 0.0
			Dim earned_stop_time = 0.0

			Dim prime_time = 0.0
			Dim prime_stop_time = 0.0


			Dim shift_list = New List(Of String)
			For Each row As Data.DataRow In current_row.Row.GetChildRows("machine -> oee_breakdown_graph")

				Dim x_value As String = row("x_value")
				Dim y_value1 As String = row("y_value1")
				Dim y_value2 As String = row("y_value2")
				Dim shift As String = row("shift")

				If shift_list.Contains(shift) Then
					Continue For
				Else
				End If

				Select Case x_value
					Case "3"

						run_time = run_time + y_value1
						stop_time = stop_time + y_value2

					Case "4"

						earned_time = earned_time + y_value1
						earned_stop_time = earned_stop_time + y_value2
					Case "5"

						prime_time = prime_time + y_value1
						prime_stop_time = prime_stop_time + y_value2
					Case Else
				End Select
			Next


			e.Result = Math.Round(100 * (IIf(earned_time + earned_stop_time <> 0, earned_time / (earned_time + earned_stop_time), 0)), 2)
			e.Result &= "%"
		Else
			e.Result = 0
		End If
		e.Handled = True
	End Sub

	''' <summary>
	''' Returns prime_time / (prime_time + prime_stop_time) as a percentage, using the same
	''' traversal.
	''' </summary>
	Private Sub lblOee_graph_prime_time_SummaryGetResult(sender As Object, e As SummaryGetResultEventArgs) Handles lblOee_graph_prime_time.SummaryGetResult
		Dim current_row As DataRowView = CType(GetCurrentRow(), DataRowView)
		If Not current_row Is Nothing Then

			Dim run_time = 0.0
			Dim stop_time = 0.0

			Dim earned_time = 0.0
			Dim earned_stop_time = 0.0

			Dim prime_time = 0.0
			Dim prime_stop_time = 0.0

			Dim scrap_hours = 0.0


			Dim shift_list = New List(Of String)
			For Each row As Data.DataRow In current_row.Row.GetChildRows("machine -> oee_breakdown_graph")

				Dim x_value As String = row("x_value")
				Dim y_value1 As String = row("y_value1")
				Dim y_value2 As String = row("y_value2")
				Dim y_value3 As String = row("y_value3")
				Dim shift As String = row("shift")

				If shift_list.Contains(shift) Then
					Continue For
				End If

				Select Case x_value
					Case "3"
						run_time = run_time + y_value1
						stop_time = stop_time + y_value2

					Case "4"
						earned_time = earned_time + y_value1
						earned_stop_time = earned_stop_time + y_value2
					Case "5"
						prime_time = prime_time + y_value1
						prime_stop_time = prime_stop_time + y_value2

						scrap_hours = scrap_hours + y_value3

					Case Else
				End Select
			Next


			' This guard tests > 0, so a zero or negative prime total yields 0%. Example: prime 19
			' and prime stop 1 give 95, shown as "95%".
			e.Result = Math.Round(100 * (IIf(prime_time + prime_stop_time > 0, prime_time / (prime_time + prime_stop_time), 0)), 2)
			e.Result &= "%"


		Else
			e.Result = 0
		End If
		e.Handled = True
	End Sub

	''' <summary>
	''' Returns the stop_time share of the run/stop pair. For a non-zero total it is the complement
	''' of the run-time label: run 10 and stop 2 give 16.67 here against 83.33 there.
	''' </summary>
	Private Sub lblOee_graph_availability_loss_SummaryGetResult(sender As Object, e As SummaryGetResultEventArgs) Handles lblOee_graph_availability_loss.SummaryGetResult
		Dim current_row As DataRowView = CType(GetCurrentRow(), DataRowView)
		If Not current_row Is Nothing Then

			Dim run_time = 0.0
			Dim stop_time = 0.0

			Dim earned_time = 0.0
			Dim earned_stop_time = 0.0

			Dim prime_time = 0.0
			Dim prime_stop_time = 0.0


			Dim shift_list = New List(Of String)
			For Each row As Data.DataRow In current_row.Row.GetChildRows("machine -> oee_breakdown_graph")

				Dim x_value As String = row("x_value")
				Dim y_value1 As String = row("y_value1")
				Dim y_value2 As String = row("y_value2")
				Dim shift As String = row("shift")

				If shift_list.Contains(shift) Then
					Continue For
				End If

				Select Case x_value
					Case "3"
						run_time = run_time + y_value1
						stop_time = stop_time + y_value2


					Case "4"
						earned_time = earned_time + y_value1
						earned_stop_time = earned_stop_time + y_value2
					Case "5"
						prime_time = prime_time + y_value1
						prime_stop_time = prime_stop_time + y_value2
					Case Else
				End Select
			Next


			' Unlike the run-time label, the ratio inside IIf is not wrapped in extra parentheses,
			' but the result is the same.
			e.Result = Math.Round(100 * IIf(run_time + stop_time <> 0, stop_time / (run_time + stop_time), 0), 2)

			e.Result &= "%"
		Else
			e.Result = 0
		End If
		e.Handled = True
	End Sub

	''' <summary>
	''' Returns the earned_stop_time share of the earned pair, the complement of the earned-time
	''' label. Example: 9 and 1 give "10%".
	''' </summary>
	Private Sub lblOee_graph_speed_loss_SummaryGetResult(sender As Object, e As SummaryGetResultEventArgs) Handles lblOee_graph_speed_loss.SummaryGetResult


		Dim current_row As DataRowView = CType(GetCurrentRow(), DataRowView)
		If Not current_row Is Nothing Then

			Dim run_time = 0.0
			Dim stop_time = 0.0

			Dim earned_time = 0.0
			Dim earned_stop_time = 0.0

			Dim prime_time = 0.0
			Dim prime_stop_time = 0.0

			Dim shift_list = New List(Of String)
			For Each row As Data.DataRow In current_row.Row.GetChildRows("machine -> oee_breakdown_graph")

				Dim x_value As String = row("x_value")
				Dim y_value1 As String = row("y_value1")
				Dim y_value2 As String = row("y_value2")
				Dim shift As String = row("shift")

				If shift_list.Contains(shift) Then
					Continue For
				End If
				Select Case x_value
					Case "3"
						run_time = run_time + y_value1
						stop_time = stop_time + y_value2


					Case "4"
						earned_time = earned_time + y_value1
						earned_stop_time = earned_stop_time + y_value2
					Case "5"
						prime_time = prime_time + y_value1
						prime_stop_time = prime_stop_time + y_value2
					Case Else
				End Select
			Next


			e.Result = Math.Round(100 * (IIf(earned_time + earned_stop_time <> 0, earned_stop_time / (earned_time + earned_stop_time), 0)), 2)
			e.Result &= "%"


		Else
			e.Result = 0
		End If
		e.Handled = True

	End Sub

	''' <summary>
	''' Returns the prime_stop_time share of the prime pair, the complement of the prime-time label.
	''' Example: 19 and 1 give "5%".
	''' </summary>
	Private Sub lblOee_graph_quality_loss_SummaryGetResult(sender As Object, e As SummaryGetResultEventArgs) Handles lblOee_graph_quality_loss.SummaryGetResult


		Dim current_row As DataRowView = CType(GetCurrentRow(), DataRowView)
		If Not current_row Is Nothing Then

			Dim run_time = 0.0
			Dim stop_time = 0.0

			Dim earned_time = 0.0
			Dim earned_stop_time = 0.0

			Dim prime_time = 0.0
			Dim prime_stop_time = 0.0

			Dim scrap_hours = 0.0
			Dim shift_list = New List(Of String)
			For Each row As Data.DataRow In current_row.Row.GetChildRows("machine -> oee_breakdown_graph")

				Dim x_value As String = row("x_value")
				Dim y_value1 As String = row("y_value1")
				Dim y_value2 As String = row("y_value2")
				Dim y_value3 As String = row("y_value3")
				Dim shift As String = row("shift")

				If shift_list.Contains(shift) Then
					Continue For
				End If

				Select Case x_value
					Case "3"
						run_time = run_time + y_value1
						stop_time = stop_time + y_value2

					Case "4"
						earned_time = earned_time + y_value1
						earned_stop_time = earned_stop_time + y_value2
					Case "5"
						prime_time = prime_time + y_value1
						prime_stop_time = prime_stop_time + y_value2

						scrap_hours = scrap_hours + y_value3

					Case Else
				End Select
			Next


			e.Result = Math.Round(100 * (IIf(prime_time + prime_stop_time <> 0, prime_stop_time / (prime_time + prime_stop_time), 0)), 2)

			e.Result &= "%"
		Else
			e.Result = 0
		End If
		e.Handled = True

	End Sub

	''' <summary>
	''' Multiplies the three ratios that the run-time, earned-time and prime-time labels show
	''' separately into a single percentage.
	''' </summary>
	Private Sub lblOee_graph_oee_loss_SummaryGetResult(sender As Object, e As SummaryGetResultEventArgs) Handles lblOee_graph_oee_loss.SummaryGetResult

		Dim current_row As DataRowView = CType(GetCurrentRow(), DataRowView)
		If Not current_row Is Nothing Then

			Dim run_time = 0.0
			Dim stop_time = 0.0

			Dim earned_time = 0.0
			Dim earned_stop_time = 0.0

			Dim prime_time = 0.0
			Dim prime_stop_time = 0.0

			Dim scrap_hours = 0.0
			Dim shift_list = New List(Of String)
			Dim availability As Double
			Dim performance As Double
			Dim quality As Double

			For Each row As Data.DataRow In current_row.Row.GetChildRows("machine -> oee_breakdown_graph")

				Dim x_value As String = row("x_value")
				Dim y_value1 As String = row("y_value1")
				Dim y_value2 As String = row("y_value2")
				Dim y_value3 As String = row("y_value3")
				Dim shift As String = row("shift")

				If shift_list.Contains(shift) Then
					Continue For
				End If

				Select Case x_value
					Case "3"
						run_time = run_time + y_value1
						stop_time = stop_time + y_value2

					Case "4"
						earned_time = earned_time + y_value1
						earned_stop_time = earned_stop_time + y_value2
					Case "5"
						prime_time = prime_time + y_value1
						prime_stop_time = prime_stop_time + y_value2

						scrap_hours = scrap_hours + y_value3

					Case Else
				End Select
			Next
			' Each factor falls back to 0 when its pair totals zero, so a missing x_value group
			' makes the whole product 0.
			availability = IIf(run_time + stop_time <> 0, run_time / (run_time + stop_time), 0)

			performance = IIf(earned_time + earned_stop_time <> 0, earned_time / (earned_time + earned_stop_time), 0)

			quality = IIf(prime_time + prime_stop_time <> 0, prime_time / (prime_time + prime_stop_time), 0)

			' Rounding happens after the multiplication. Example: 0.8 × 0.9 × 0.95 = 0.684, which
			' becomes 68.4 and then "68.4%".
			e.Result = Math.Round(availability * performance * quality * 100, 2)
			e.Result &= "%"
		Else
			e.Result = 0
		End If
		e.Handled = True

	End Sub

	Private Sub drPartsInformationManHours_BeforePrint(sender As Object, e As PrintEventArgs) Handles drPartsInformationManHours.BeforePrint
		If bolShowPartInfoMan = True Then
			e.Cancel = False
		Else
			e.Cancel = True
		End If
	End Sub

	''' <summary>
	''' The test is inverted relative to drPartsInformationManHours, so exactly one of the two bands
	''' prints for any value of bolShowPartInfoMan.
	''' </summary>
	Private Sub DetailReport_BeforePrint_2(sender As Object, e As PrintEventArgs) Handles DetailReport.BeforePrint
		If bolShowPartInfoMan = False Then
			e.Cancel = False
		Else
			e.Cancel = True
		End If
	End Sub

	Private Sub DetailReport2_BeforePrint_1(sender As Object, e As PrintEventArgs) Handles drStopList.BeforePrint
		If bolShowStopList = True Then
			e.Cancel = False
		Else
			e.Cancel = True
		End If
	End Sub

	''' <summary>
	''' Gates DetailReport2 with bolShowBaseRollsShift, which is separate from bolShowBaseRolls used
	''' for ghBase_rolls.
	''' </summary>
	Private Sub drProduktionDataShift(sender As Object, e As PrintEventArgs) Handles DetailReport2.BeforePrint
		If bolShowBaseRollsShift = True Then
			e.Cancel = False
		Else
			e.Cancel = True
		End If
	End Sub

	''' <summary>
	''' Returns the sum of y_value3 over x_value "5" rows, rounded to two decimals, as a plain
	''' number without a percent sign. Example: 1.234 and 0.5 give 1.73.
	''' </summary>
	Private Sub lblScarp_hours_excluded_from_q_SummaryGetResult(sender As Object, e As SummaryGetResultEventArgs) Handles lblScarp_hours_excluded_from_q.SummaryGetResult
		Dim current_row As DataRowView = CType(GetCurrentRow(), DataRowView)
		If Not current_row Is Nothing Then

			Dim run_time = 0.0
			Dim stop_time = 0.0

			Dim earned_time = 0.0
			Dim earned_stop_time = 0.0

			Dim prime_time = 0.0
			Dim prime_stop_time = 0.0

			Dim scrap_hours = 0.0
			Dim shift_list = New List(Of String)
			For Each row As Data.DataRow In current_row.Row.GetChildRows("machine -> oee_breakdown_graph")

				Dim x_value As String = row("x_value")
				Dim y_value1 As String = row("y_value1")
				Dim y_value2 As String = row("y_value2")
				Dim y_value3 As String = row("y_value3")
				Dim shift As String = row("shift")

				If shift_list.Contains(shift) Then
					Continue For
				End If

				Select Case x_value
					Case "3"
						run_time = run_time + y_value1
						stop_time = stop_time + y_value2

					Case "4"
						earned_time = earned_time + y_value1
						earned_stop_time = earned_stop_time + y_value2
					Case "5"
						prime_time = prime_time + y_value1
						prime_stop_time = prime_stop_time + y_value2

						scrap_hours = scrap_hours + y_value3

					Case Else
				End Select
			Next

			' The other pair totals are accumulated but not used in this result.
			e.Result = Math.Round(scrap_hours, 2)

		Else
			e.Result = 0
		End If
		e.Handled = True
	End Sub

	''' <summary>
	''' Five handlers here share bolShowStopReason, so that single flag shows or hides the whole
	''' stop-reason section. DetailReportStopTime's handler below leaves Cancel unchanged, so its
	''' band is not governed by this flag here.
	''' </summary>
	Private Sub DetailReportStopTimeNoProd_BeforePrint(sender As Object, e As PrintEventArgs) Handles DetailReportStopTimeNoProd.BeforePrint
		If bolShowStopReason = True Then
			e.Cancel = False
		Else
			e.Cancel = True
		End If
	End Sub

	Private Sub DetailReportStopTime_BeforePrint(sender As Object, e As PrintEventArgs) Handles DetailReportStopTime.BeforePrint
	End Sub

	Private Sub DetailReportSpeedLoss_BeforePrint(sender As Object, e As PrintEventArgs) Handles DetailReportSpeedLoss.BeforePrint
		If bolShowStopReason = True Then
			e.Cancel = False
		Else
			e.Cancel = True
		End If
	End Sub

	''' <summary>
	''' The header and the two group headers that follow use the same flag as the detail reports
	''' above. Hiding the section therefore also removes its headers.
	''' </summary>
	Private Sub ghStopReasonHeader_BeforePrint(sender As Object, e As PrintEventArgs) Handles ghStopReasonHeader.BeforePrint
		If bolShowStopReason = True Then
			e.Cancel = False
		Else
			e.Cancel = True
		End If
	End Sub

	Private Sub GroupHeaderStopReasons_BeforePrint(sender As Object, e As PrintEventArgs) Handles GroupHeaderStopReasons.BeforePrint
		If bolShowStopReason = True Then
			e.Cancel = False
		Else
			e.Cancel = True
		End If
	End Sub

	Private Sub GroupHeaderStopReasonData_BeforePrint(sender As Object, e As PrintEventArgs) Handles GroupHeaderStopReasonData.BeforePrint
		If bolShowStopReason = True Then
			e.Cancel = False
		Else
			e.Cancel = True
		End If
	End Sub


End Class
