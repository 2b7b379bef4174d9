' Shows a live diagnostic view of one ProcessParameter: its OPC item value, timestamps and
' quality, the limit and alarm settings of its Limit_Handler, the recurring-outside-limit
' counters, and the statistics of its Cpk queue. Nothing in the form assigns to the parameter's
' members; it only reads them. A timer started in the constructor calls refreshOpc_item,
' refreshCpk_limit and refreshOpc_limits in that order on each tick. Each of these fills its own
' group of labels and writes "-" where an object is missing or a value holds its unset marker. A
' button writes the Cpk statistics and the sorted queue data out through logg.
Imports System.Text

''' <summary>
''' The form is tied to a single parameter for its whole life; no member lets it switch to another
''' parameter after construction.
''' </summary>
Public Class frmOpc_connector_analyzer

    ''' <summary>
    ''' Set once in the constructor and read on every tick by the three refresh methods, and by the
    ''' export button.
    ''' </summary>
    Private processParam As ProcessParameter


    ''' <summary>
    ''' Stores the parameter and enables the refresh timer, so the first refresh runs on the first
    ''' tick after the form is running; until then the labels keep their designer text.
    ''' </summary>
    Public Sub New(ByRef parameter As ProcessParameter)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.processParam = parameter
        tmrRefresh_form.Enabled = True
    End Sub

    ''' <summary>
    ''' Fills the item group from processParam and vtqItem. Parts that can throw on a missing value
    ''' are wrapped so they show "-". Any other failure here reaches the tick handler's catch.
    ''' </summary>
    Private Sub refreshOpc_item()


        ' updates the item there is read from
        If IsNothing(processParam) = False Then
            lblOpc_item.Text = processParam.Parameter_name
            lblUpdate_counter.Text = processParam.Update_Counter.ToString
            lblNext_allowed_alarm.Text = processParam.Next_alarm_allowed.ToString("yyyy-MM-dd HH:mm:ss")
            ' Calling GetType on a Value of Nothing throws; the Try turns that, and any other
            ' failure, into "-" instead of ending the tick.
            Try
                If IsNothing(processParam.vtqItem) = False Then
                    lblDatatype.Text = processParam.vtqItem.Value.GetType().Name.ToString
                Else
                    lblDatatype.Text = "-"
                End If
            Catch ex As Exception
                lblDatatype.Text = "-"
            End Try
            ' A minimum time of zero or less is shown as "-". For example, 0 gives "-" and 30
            ' gives "30".
            If processParam.Min_time_between_alarm > 0 Then
                lblMin_time_between_alarm.Text = processParam.Min_time_between_alarm.ToString
            Else
                lblMin_time_between_alarm.Text = "-"
            End If
            Try

                If IsNothing(processParam.vtqItem) = False Then
                    lblOpc_item_quality.Text = processParam.vtqItem.Quality
                Else
                    lblOpc_item_quality.Text = "-"
                End If

            Catch
                lblOpc_item_quality.Text = "-"
            End Try

            lblFensavo_time.Text = processParam.FensavoTime.ToString("yyyy-MM-dd HH:mm:ss")


            ' Without an item these three labels are not written at all, so they keep whatever
            ' they showed before. CStr and Timestamp sit outside any Try, so a failure here
            ' propagates to tmrRefresh_form_Tick, which logs it and skips the Cpk and limit
            ' refresh for that tick.
            If IsNothing(processParam.vtqItem) = False Then
                lblOpc_item_value.Text = CStr(processParam.vtqItem.Value)
                ' The same Timestamp is shown twice, converted to UTC and to local time, with
                ' milliseconds. For example, a local-kind 14:00:00.250 in a UTC+2 zone shows as
                ' 12:00:00.250 UTC.
                lblOpc_item_last_update.Text = processParam.vtqItem.Timestamp.ToUniversalTime.ToString("yyyy-MM-dd HH:mm:ss.fff")
                lblOpc_item_last_update_local_time.Text = processParam.vtqItem.Timestamp.ToLocalTime.ToString("yyyy-MM-dd HH:mm:ss.fff")
            End If
            If IsNothing(processParam.Limit_Handler) = False Then
                ' Occurrence labels read "current/limit"; for example, intCurrent_count 2 and
                ' intLimit_qty 5 give "2/5".
                lblLower_alarm_occurance.Text = processParam.Limit_Handler.lmtRecurring_outside_lower_alarm.intCurrent_count.ToString + "/" + processParam.Limit_Handler.lmtRecurring_outside_lower_alarm.intLimit_qty.ToString
                ' Double.MinValue on lower limits and Double.MaxValue on upper limits serve as
                ' unset markers and print as "-". IIf evaluates both branches, so ToString runs
                ' even when "-" is chosen.
                lblLower_alarm_value.Text = IIf(processParam.Limit_Handler.dblLower_alarm_limit = Double.MinValue, "-", processParam.Limit_Handler.dblLower_alarm_limit.ToString)
                lblLower_limit_occurance.Text = processParam.Limit_Handler.lmtRecurring_outside_lower_limit.intCurrent_count.ToString + "/" + processParam.Limit_Handler.lmtRecurring_outside_lower_limit.intLimit_qty.ToString
                lblLower_limit_value.Text = IIf(processParam.Limit_Handler.dblLower_limit = Double.MinValue, "-", processParam.Limit_Handler.dblLower_limit.ToString)
                lblUpper_alarm_occurance.Text = processParam.Limit_Handler.lmtRecurring_outside_upper_alarm.intCurrent_count.ToString + "/" + processParam.Limit_Handler.lmtRecurring_outside_upper_alarm.intLimit_qty.ToString
                lblUpper_alarm_value.Text = IIf(processParam.Limit_Handler.dblUpper_alarm_limit = Double.MaxValue, "-", processParam.Limit_Handler.dblUpper_alarm_limit.ToString)
                lblUpper_limit_occurance.Text = processParam.Limit_Handler.lmtRecurring_outside_upper_limit.intCurrent_count.ToString + "/" + processParam.Limit_Handler.lmtRecurring_outside_upper_limit.intLimit_qty.ToString
                lblUpper_limit_value.Text = IIf(processParam.Limit_Handler.dblUpper_limit = Double.MaxValue, "-", processParam.Limit_Handler.dblUpper_limit.ToString)
                lblUpper_reasonable_value.Text = IIf(processParam.Limit_Handler.dblUpper_reasonable_limit = Double.MaxValue, "-", processParam.Limit_Handler.dblUpper_reasonable_limit.ToString)
                lblLower_reasonable_value.Text = IIf(processParam.Limit_Handler.dblLower_reasonable_limit = Double.MinValue, "-", processParam.Limit_Handler.dblLower_reasonable_limit.ToString)
                ' The nominal value has no marker check and is printed whatever it holds.
                lblNominal_value.Text = processParam.Limit_Handler.dblNominal_value.ToString
            Else


                ' Without a Limit_Handler, every limit label in this group is reset to "-".
                lblLower_alarm_occurance.Text = "-"
                lblLower_alarm_value.Text = "-"
                lblLower_limit_occurance.Text = "-"
                lblLower_limit_value.Text = "-"
                lblUpper_alarm_occurance.Text = "-"
                lblUpper_alarm_value.Text = "-"
                lblUpper_limit_occurance.Text = "-"
                lblUpper_limit_value.Text = "-"
                lblLower_reasonable_occurrance.Text = "-"
                lblLower_reasonable_value.Text = "-"
                lblUpper_reasonable_occurance.Text = "-"
                lblUpper_reasonable_value.Text = "-"
                lblNominal_value.Text = "-"

            End If
        End If
    End Sub


    ''' <summary>
    ''' Public, unlike the other two refresh methods. The AndAlso chain checks the parameter, then
    ''' Limit_Handler, then cpkQueue, left to right, so no member is read through Nothing.
    ''' </summary>
    Public Sub refreshCpk_limit()

        ' updates Cpk status

        If IsNothing(processParam) = False AndAlso IsNothing(processParam.Limit_Handler) = False AndAlso IsNothing(processParam.Limit_Handler.cpkQueue) = False Then

            ' The max, min and current queue lengths are shown whether or not the last calculation
            ' is valid.
            lblCpk_max_length.Text = processParam.Limit_Handler.cpkQueue.MaxSize.ToString
            lblCpk_min_length.Text = processParam.Limit_Handler.cpkQueue.MinSize.ToString
            lblCpk_current_length.Text = processParam.Limit_Handler.cpkQueue.Count.ToString
            If processParam.Limit_Handler.cpkQueue.ValidCalculation = True Then
                ' Cpk is formatted with three decimals, so 1.33333 becomes "1.333". The other
                ' figures use FormatNumber's default digits, taken from regional settings.
                lblCpk_value.Text = FormatNumber(processParam.Limit_Handler.cpkQueue.CpkValue, 3)
                lblCalculation_time.Text = FormatNumber(processParam.Limit_Handler.cpkQueue.CalculationDurations)
                lblCp_value.Text = FormatNumber(processParam.Limit_Handler.cpkQueue.CpValue)
                lblAverage.Text = FormatNumber(processParam.Limit_Handler.cpkQueue.Average)
                lblLast_calculated.Text = processParam.Limit_Handler.cpkQueue.LastCalculated.ToString("yyyy-MM-dd HH:mm:ss")
                lblMedian_value.Text = FormatNumber(processParam.Limit_Handler.cpkQueue.Median)
                lblStandard_deviation.Text = FormatNumber(processParam.Limit_Handler.cpkQueue.StandardDeviation)
            Else
                ' When the queue reports no valid calculation, the statistics show "-" while
                ' lblLast_calculated keeps its previous text.
                lblCpk_value.Text = "-"
                lblCalculation_time.Text = "-"
                lblCp_value.Text = "-"
                lblAverage.Text = "-"
                lblMedian_value.Text = "-"
                lblStandard_deviation.Text = "-"

            End If

        Else
            lblCpk_value.Text = "-"
            lblCpk_max_length.Text = "-"
            lblCpk_min_length.Text = "-"
            lblCpk_current_length.Text = "-"
            lblCalculation_time.Text = "-"
            lblCp_value.Text = "-"
            lblAverage.Text = "-"
            lblCalculation_time.Text = "-"
            lblMedian_value.Text = "-"
            lblStandard_deviation.Text = "-"
        End If


    End Sub
    ''' <summary>
    ''' Has its own Try that logs under this method's name, so errors in the limit group never reach
    ''' the tick handler's catch.
    ''' </summary>
    Private Sub refreshOpc_limits()

        ' updates alarm status of limits in OPC item
        Try

            If IsNothing(processParam) = False AndAlso IsNothing(processParam.Limit_Handler) = False Then
                ' Only the lower-alarm counter's intTime_between_alarm is shown here, although
                ' each of the four counters carries its own value, used in the calculations below.
                lblMin_time_between_limit_alarm.Text = processParam.Limit_Handler.lmtRecurring_outside_lower_alarm.intTime_between_alarm.ToString
                ' An unset Next_alarm_allowed_at equals Nothing, the type's default, and shows
                ' "-". Otherwise the latest alarm time is found by going back
                ' intTime_between_alarm seconds: a next-allowed time of 10:05:00 with 300 gives a
                ' latest alarm at 10:00:00.
                If processParam.Limit_Handler.lmtRecurring_outside_lower_alarm.Next_alarm_allowed_at = Nothing Then
                    lblLatest_lower_alarm.Text = "-"
                Else
                    lblLatest_lower_alarm.Text = processParam.Limit_Handler.lmtRecurring_outside_lower_alarm.Next_alarm_allowed_at.AddSeconds(-processParam.Limit_Handler.lmtRecurring_outside_lower_alarm.intTime_between_alarm).ToString("yyyy-MM-dd HH:mm:ss")
                End If
                If processParam.Limit_Handler.lmtRecurring_outside_lower_limit.Next_alarm_allowed_at = Nothing Then
                    lblLatest_lower_limit.Text = "-"
                Else
                    lblLatest_lower_limit.Text = processParam.Limit_Handler.lmtRecurring_outside_lower_limit.Next_alarm_allowed_at.AddSeconds(-processParam.Limit_Handler.lmtRecurring_outside_lower_limit.intTime_between_alarm).ToString("yyyy-MM-dd HH:mm:ss")
                End If
                If processParam.Limit_Handler.lmtRecurring_outside_upper_alarm.Next_alarm_allowed_at = Nothing Then
                    lblLatest_upper_alarm.Text = "-"
                Else
                    lblLatest_upper_alarm.Text = processParam.Limit_Handler.lmtRecurring_outside_upper_alarm.Next_alarm_allowed_at.AddSeconds(-processParam.Limit_Handler.lmtRecurring_outside_upper_alarm.intTime_between_alarm).ToString("yyyy-MM-dd HH:mm:ss")
                End If
                If processParam.Limit_Handler.lmtRecurring_outside_upper_limit.Next_alarm_allowed_at = Nothing Then
                    lblLatest_upper_limit.Text = "-"
                Else
                    lblLatest_upper_limit.Text = processParam.Limit_Handler.lmtRecurring_outside_upper_limit.Next_alarm_allowed_at.AddSeconds(-processParam.Limit_Handler.lmtRecurring_outside_upper_limit.intTime_between_alarm).ToString("yyyy-MM-dd HH:mm:ss")
                End If
                ' The next-allowed times are printed as stored, without the subtraction used for
                ' the latest times.
                If processParam.Limit_Handler.lmtRecurring_outside_lower_alarm.Next_alarm_allowed_at = Nothing Then
                    lblNext_lower_alarm.Text = "-"
                Else
                    lblNext_lower_alarm.Text = processParam.Limit_Handler.lmtRecurring_outside_lower_alarm.Next_alarm_allowed_at.ToString("yyyy-MM-dd HH:mm:ss")
                End If
                If processParam.Limit_Handler.lmtRecurring_outside_lower_limit.Next_alarm_allowed_at = Nothing Then
                    lblNext_lower_limit.Text = "-"
                Else
                    lblNext_lower_limit.Text = processParam.Limit_Handler.lmtRecurring_outside_lower_limit.Next_alarm_allowed_at.ToString("yyyy-MM-dd HH:mm:ss")
                End If
                If processParam.Limit_Handler.lmtRecurring_outside_upper_alarm.Next_alarm_allowed_at = Nothing Then
                    lblNext_upper_alarm.Text = "-"
                Else
                    lblNext_upper_alarm.Text = processParam.Limit_Handler.lmtRecurring_outside_upper_alarm.Next_alarm_allowed_at.ToString("yyyy-MM-dd HH:mm:ss")
                End If
                If processParam.Limit_Handler.lmtRecurring_outside_upper_limit.Next_alarm_allowed_at = Nothing Then
                    lblNext_upper_limit.Text = "-"
                Else
                    lblNext_upper_limit.Text = processParam.Limit_Handler.lmtRecurring_outside_upper_limit.Next_alarm_allowed_at.ToString("yyyy-MM-dd HH:mm:ss")
                End If
                ' Each alarm code is printed as given when it is not Nothing, and as "-"
                ' otherwise.
                If IsNothing(processParam.Limit_Handler.lmtRecurring_outside_upper_limit.strLimit_alarm_code) = False Then
                    lblUpper_limit_code.Text = processParam.Limit_Handler.lmtRecurring_outside_upper_limit.strLimit_alarm_code
                Else
                    lblUpper_limit_code.Text = "-"
                End If
                If IsNothing(processParam.Limit_Handler.lmtRecurring_outside_lower_limit.strLimit_alarm_code) = False Then
                    lblLower_limit_code.Text = processParam.Limit_Handler.lmtRecurring_outside_lower_limit.strLimit_alarm_code
                Else
                    lblLower_limit_code.Text = "-"
                End If
                If IsNothing(processParam.Limit_Handler.lmtRecurring_outside_upper_alarm.strLimit_alarm_code) = False Then
                    lblUpper_alarm_code.Text = processParam.Limit_Handler.lmtRecurring_outside_upper_alarm.strLimit_alarm_code
                Else
                    lblUpper_alarm_code.Text = "-"
                End If
                If IsNothing(processParam.Limit_Handler.lmtRecurring_outside_lower_alarm.strLimit_alarm_code) = False Then
                    lblLower_alarm_code.Text = processParam.Limit_Handler.lmtRecurring_outside_lower_alarm.strLimit_alarm_code
                Else
                    lblLower_alarm_code.Text = "-"
                End If
            Else
                ' Without a parameter or Limit_Handler, all limit and alarm labels are reset to
                ' "-".
                lblMin_time_between_limit_alarm.Text = "-"

                lblLatest_lower_alarm.Text = "-"
                lblLatest_lower_limit.Text = "-"
                lblLatest_upper_alarm.Text = "-"
                lblLatest_upper_limit.Text = "-"
                lblNext_lower_alarm.Text = "-"
                lblNext_lower_limit.Text = "-"
                lblNext_upper_alarm.Text = "-"
                lblNext_upper_limit.Text = "-"
                lblUpper_alarm_code.Text = "-"
                lblLower_alarm_code.Text = "-"
                lblUpper_limit_code.Text = "-"
                lblLower_limit_code.Text = "-"
            End If
        Catch ex As Exception
            logg("Exception in frmOpc_connector_analyzer - refreshOpc_limits, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Disabling the timer before the refreshes and enabling it after keeps ticks from piling up
    ''' while a refresh runs. Because the calls sit inside a Try, the timer is re-enabled even when
    ''' one of them throws. Order matters on failure: an exception escaping refreshOpc_item skips
    ''' the other two refreshes for that tick.
    ''' </summary>
    Private Sub tmrRefresh_form_Tick(sender As Object, e As EventArgs) Handles tmrRefresh_form.Tick

        ' main refresh timer
        tmrRefresh_form.Enabled = False
        Try
            refreshOpc_item()
            refreshCpk_limit()
            refreshOpc_limits()
        Catch ex As Exception
            logg("Exception in frmOpc_connector_analyzer - tmrRefresh_form_tick, message: " & ex.Message)
        End Try
        tmrRefresh_form.Enabled = True
    End Sub

    Private Sub btnPrint_cpk_queue_Click(sender As Object, e As EventArgs) Handles btnPrint_cpk_queue.Click

        ' exports the last calculated CPK-queue to log file

        Try
            ' The header figures are converted to text through the & operator, while the data
            ' points below go through DoubleToString.
            Dim sbPrint As New StringBuilder
            sbPrint.AppendLine("CPK-Export")
            sbPrint.AppendLine("               CPK: " & processParam.Limit_Handler.cpkQueue.CpkValue)
            sbPrint.AppendLine("                CP: " & processParam.Limit_Handler.cpkQueue.CpValue)
            sbPrint.AppendLine("           Average: " & processParam.Limit_Handler.cpkQueue.Average)
            sbPrint.AppendLine("            Median: " & processParam.Limit_Handler.cpkQueue.Median)
            sbPrint.AppendLine("Standard deviation: " & processParam.Limit_Handler.cpkQueue.StandardDeviation)
            sbPrint.AppendLine("              Data: ")
            ' The queue is taken as an array and sorted ascending, so the log lists values in
            ' order of size rather than queue order.
            Dim arrData() As Double = processParam.Limit_Handler.cpkQueue.ToArray
            System.Array.Sort(arrData)
            For i = 0 To arrData.Length - 1
                ' A comma goes before every element except the first, giving for example
                ' "1.2,1.5,2.0" with no trailing separator.
                If i > 0 Then sbPrint.Append(",")
                sbPrint.Append(DoubleToString(arrData(i)))
            Next i

            ' The export and any exception message both go to logg with "cpk_export" as the second
            ' argument. If any read throws, for example through a Limit_Handler of Nothing, only
            ' the exception message is logged and no partial export is written.
            logg(sbPrint.ToString, "cpk_export")
        Catch ex As Exception
            logg("Exception in btnPrint_cpk_queue_Click, message: " & ex.Message, "cpk_export")
        End Try


    End Sub
End Class
