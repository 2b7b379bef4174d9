' Loads production activities and uncoded stops from the web service and turns them into the
' form's activity list and stop-history arrays. load_activities fetches rows for the department,
' zone or category, works out each order's produced and remaining quantity, remaining hours,
' finish time and urgency colour, then sorts and fills the display. reload_uncoded_stops sets the
' history-edit flags, clears the history view, calls get_stop_reason24 to load stops for a 24-hour
' window into parallel arrays, and then shows the history tab. When BolProxy is True, objws is
' replaced through webservicelocal_proxy before each service call.
Imports dratenex.FensavoReturnData
Imports dratenex.FensavoJsonSendData
Imports System.Math
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Set to False whenever the uncoded-stop history is reloaded.
    ''' </summary>
    Private bolShow_notes As Boolean
    ''' <summary>
    ''' End of the uncoded-stop window; 1800-01-01 means it has not been set, and get_stop_reason24
    ''' then sets it to ten minutes before now.
    ''' </summary>
    Private dtUncodedStopStart As DateTime

    ''' <summary>
    ''' When this holds "active", the history heading gets an "(SF85)" suffix.
    ''' </summary>
    Dim special_function85_status As String


    ''' <summary>
    ''' Parallel to the other stop_reason_hst arrays and resized with them; an element stays Nothing
    ''' when the row's formatted duration is null.
    ''' </summary>
    Private stop_reason_hst_stopp_duration_formatted() As String

    ''' <summary>
    ''' Object description per stop, or an empty string when the row has none.
    ''' </summary>
    Private stop_reason_hst_machine_desc() As String



    ''' <summary>
    ''' The filter sent to the service comes from strDepartment, strZone or strCategory, chosen by
    ''' choice (1, 2 or 3). With any other choice ds stays Nothing, so the list is only cleared.
    ''' </summary>
    Public Sub load_activities(ByVal choice As Integer, ByVal department As String)
        Try
            ' A new proxy object is taken before every call, including the per-order summary calls
            ' below.
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If

            Dim dsScrapGoodsummary As DataSet
            Dim intNoOfScrapGoodTransactions As Integer
            Dim intScrapTransactionQTY As Integer
            Dim intGoodTransactionQTY As Integer
            Dim dbTotProdQty As Double

            Dim dbSeconds, dbCount As Double
            Dim dtcalc As DateTime
            Dim strOrder_card_no As String
            Dim intqty_source As Integer
            Dim intRows As Integer
            Dim ds As DataSet


            Dim intRowNo As Integer = 0
            Dim dbLeft_Qty, dbCycles, dbOrder_run_time, dbLeft_ord_runtime As Double
            Dim intProd_qty As Double
            Dim lngDiff As Long

            Dim i1 As Integer
            Select Case choice
                Case 1
                    ds = objws.fensavo_get_activities_data_3_0(StrCompany_id, StrCompany_key, strDepartment, 1)
                Case 2
                    ds = objws.fensavo_get_activities_data_3_0(StrCompany_id, StrCompany_key, strZone, 2)
                Case 3
                    ds = objws.fensavo_get_activities_data_3_0(StrCompany_id, StrCompany_key, strCategory, 3)

            End Select
            ' Cleared before the null check, so a failed fetch leaves the list empty rather than
            ' stale.
            AlActivities.Clear()

            If Not ds Is Nothing Then
                empty_activities()
                ' The row count is later passed to sort_activities and fill_activities.
                intRows = ds.Tables("erp_data_view_activities").Rows.Count

                ' Rows are read through intRowNo, which advances once per pass in the same order
                ' as dr.
                For Each dr As DataRow In ds.Tables("erp_data_view_activities").Rows

                    Dim objOrder As New Order

                    objOrder.Machine_id = CStr(ds.Tables("erp_data_view_activities").Rows(intRowNo).Item("machine_id"))

                    If Not IsDBNull(ds.Tables("erp_data_view_activities").Rows(intRowNo).Item("cycles")) Then
                        dbCycles = CDbl(ds.Tables("erp_data_view_activities").Rows(intRowNo).Item("cycles"))
                    End If

                    ' today_order_run_time divided by today_order_cycles below gives the time per
                    ' unit for the remaining-time estimate.
                    If Not IsDBNull(ds.Tables("erp_data_view_activities").Rows(intRowNo).Item("today_order_run_time")) Then
                        dbOrder_run_time = CDbl(ds.Tables("erp_data_view_activities").Rows(intRowNo).Item("today_order_run_time"))
                    Else
                        dbOrder_run_time = 0D

                    End If

                    If Not IsDBNull(ds.Tables("erp_data_view_activities").Rows(intRowNo).Item("today_order_cycles")) Then
                        dbLeft_ord_runtime = CDbl(ds.Tables("erp_data_view_activities").Rows(intRowNo).Item("today_order_cycles"))
                    Else
                        dbLeft_ord_runtime = 0D

                    End If


                    ' A null card number falls back to 2, which is passed to the scrap/good
                    ' summary call.
                    If Not IsDBNull(ds.Tables("erp_data_view_activities").Rows(intRowNo).Item("card_no")) Then
                        strOrder_card_no = CStr(ds.Tables("erp_data_view_activities").Rows(intRowNo).Item("card_no"))
                    Else
                        strOrder_card_no = CStr(2)

                    End If

                    ' order_qty_calc_etouch chooses how the produced quantity is counted; a null
                    ' value selects case 2.
                    If Not IsDBNull(ds.Tables("erp_data_view_activities").Rows(intRowNo).Item("order_qty_calc_etouch")) Then
                        intqty_source = CInt(ds.Tables("erp_data_view_activities").Rows(intRowNo).Item("order_qty_calc_etouch"))
                    Else
                        intqty_source = 2

                    End If


                    If Not IsDBNull(ds.Tables("erp_data_view_activities").Rows(intRowNo).Item("prod_qty")) Then
                        dbTotProdQty = CDbl(ds.Tables("erp_data_view_activities").Rows(intRowNo).Item("prod_qty"))
                    Else
                        dbTotProdQty = 0D

                    End If
                    ' Case 1 uses prod_qty as is. Case 2 subtracts scrap and adds good
                    ' transactions. Case 3 counts only good transactions.
                    Select Case intqty_source
                        Case 1
                            intProd_qty = dbTotProdQty
                        Case 2
                            If BolProxy = True Then
                                objws = webservicelocal_proxy()
                            End If

                            ' CInt throws on a non-numeric card number; the outer Catch then logs
                            ' it and abandons the remaining rows.
                            dsScrapGoodsummary = objws.fensavo_get_scrap_good_summary_ds(StrCompany_id, StrCompany_key, CInt(strOrder_card_no))

                            If Not IsNothing(dsScrapGoodsummary) Then
                                intNoOfScrapGoodTransactions = dsScrapGoodsummary.Tables("object_scrap_transaction").Rows.Count

                            End If

                            i1 = 0
                            ' Only the first summary row is read.
                            If Not IsNothing(dsScrapGoodsummary) AndAlso intNoOfScrapGoodTransactions > 0 Then
                                If Not IsDBNull(dsScrapGoodsummary.Tables("object_scrap_transaction").Rows(i1)("tot_scrap_qty")) Then
                                    intScrapTransactionQTY = CInt(dsScrapGoodsummary.Tables("object_scrap_transaction").Rows(i1)("tot_scrap_qty"))
                                Else
                                    intScrapTransactionQTY = 0
                                End If

                                If Not IsDBNull(dsScrapGoodsummary.Tables("object_scrap_transaction").Rows(i1)("tot_good_qty")) Then
                                    intGoodTransactionQTY = CInt(dsScrapGoodsummary.Tables("object_scrap_transaction").Rows(i1)("tot_good_qty"))
                                Else
                                    intGoodTransactionQTY = 0
                                End If

                            Else
                                intGoodTransactionQTY = 0
                                intScrapTransactionQTY = 0

                            End If

                            ' Example: prod_qty 100, scrap 5, good 3 gives 98 produced.
                            intProd_qty = dbTotProdQty - intScrapTransactionQTY + intGoodTransactionQTY
                        Case 3
                            If BolProxy = True Then
                                objws = webservicelocal_proxy()
                            End If

                            dsScrapGoodsummary = objws.fensavo_get_scrap_good_summary_ds(StrCompany_id, StrCompany_key, CInt(strOrder_card_no))

                            If Not IsNothing(dsScrapGoodsummary) Then
                                intNoOfScrapGoodTransactions = dsScrapGoodsummary.Tables("object_scrap_transaction").Rows.Count

                            End If

                            i1 = 0
                            If Not IsNothing(dsScrapGoodsummary) AndAlso intNoOfScrapGoodTransactions > 0 Then
                                If Not IsDBNull(dsScrapGoodsummary.Tables("object_scrap_transaction").Rows(i1)("tot_good_qty")) Then
                                    intGoodTransactionQTY = CInt(dsScrapGoodsummary.Tables("object_scrap_transaction").Rows(i1)("tot_good_qty"))
                                Else
                                    intGoodTransactionQTY = 0
                                End If
                            Else
                                intGoodTransactionQTY = 0
                                intScrapTransactionQTY = 0
                            End If

                            intProd_qty = intGoodTransactionQTY

                    End Select
                    ' Can go negative when more has been produced than ordered.
                    dbLeft_Qty = ds.Tables("erp_data_view_activities").Rows(intRowNo).Item("work_order_qty") - intProd_qty


                    ' A zero cycle count would otherwise divide by zero; dbCount 0 makes the
                    ' remaining seconds 0.
                    If dbLeft_ord_runtime <> 0D Then
                        ' Example: run time 3600 over 1200 cycles gives 3 seconds per unit, so 500
                        ' units left gives 1500 seconds.
                        dbCount = dbOrder_run_time / dbLeft_ord_runtime
                    Else
                        dbCount = 0D

                    End If
                    dbSeconds = (dbLeft_Qty * dbCount)

                    dtcalc = DateAdd("s", dbSeconds, Now)

                    ' More than 24 hours to the estimated finish is black, 8 to 24 is yellow, and
                    ' 7 or fewer, including overdue (negative) values, is red.
                    lngDiff = DateDiff(DateInterval.Hour, Now, dtcalc)
                    If lngDiff > 24 Then
                        objOrder.Colors = "black"
                    ElseIf lngDiff <= 24 And lngDiff > 7 Then
                        objOrder.Colors = "yellow"
                    ElseIf lngDiff <= 7 Then
                        objOrder.Colors = "red"

                    End If

                    ' Takes the first 16 characters of the current culture's date-time text.
                    objOrder.Time = Strings.Left(dtcalc.ToString(), 16)

                    objOrder.Planned_quantity = ds.Tables("erp_data_view_activities").Rows(intRowNo).Item("work_order_qty")
                    objOrder.Rest_quantity = dbLeft_Qty

                    ' Seconds to hours at one decimal; 1500 seconds gives 0.4.
                    objOrder.Rest_time = Math.Round((dbSeconds / 3600), 1)

                    ' A remaining quantity with no time estimate, for example when dbCount is 0,
                    ' is marked 9999 hours and black instead of looking finished.
                    If objOrder.Rest_quantity > 0 And objOrder.Rest_time = 0 Then
                        objOrder.Rest_time = 9999
                        objOrder.Colors = "black"
                    End If
                    objOrder.Work_order_no = CStr(ds.Tables("erp_data_view_activities").Rows(intRowNo).Item("work_order_no"))

                    objOrder.Part_no = CStr(ds.Tables("erp_data_view_activities").Rows(intRowNo).Item("part_no"))
                    ' Any status other than "R" is shown as "S".
                    If ds.Tables("erp_data_view_activities").Rows(intRowNo).Item("status") = "R" Then
                        objOrder.Status = "R"
                    Else
                        objOrder.Status = "S"
                    End If

                    AlActivities.Add(objOrder)

                    intRowNo = intRowNo + 1


                Next
                ' Sorting and filling use intRows, the number of fetched rows, which equals the
                ' list count here.
                If AlActivities.Count <> 0 Then
                    sort_activities(intRows)
                    fill_activities(intRows)
                End If
            End If
        Catch ex As Exception
            ' Orders already added stay in AlActivities, but they are not sorted or filled.
            logg("Error load_activities(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Each activity button reloads with the filter that matches it: 1 for department, 2 for zone,
    ''' 3 for category.
    ''' </summary>
    Private Sub btnAct_dep_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAct_dep.Click
        load_activities(1, strDepartment)

    End Sub

    Private Sub btnAct_zone_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAct_zone.Click
        load_activities(2, strZone)

    End Sub

    Private Sub btnAct_cat_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAct_cat.Click
        load_activities(3, strCategory)

    End Sub

    ''' <summary>
    ''' Opens the uncoded-stop history for the 24-hour interval.
    ''' </summary>
    Private Sub lblSuo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSuo.Click

        reload_uncoded_stops(stop_reason_history_alternative_interval.twentyfour_hours)
    End Sub

    ''' <summary>
    ''' Order matters: the mode flags and heading are set, the old history is cleared, stops are
    ''' loaded, panels are painted, and then the tab is selected.
    ''' </summary>
    Private Sub reload_uncoded_stops(Optional ByVal interval As stop_reason_history_alternative_interval = stop_reason_history_alternative_interval.none)
        Try
            bolEdit_ongoing_stop = False
            bolHistory = False
            ' These flags put the history tab into uncoded-stop edit mode rather than plain
            ' history or editing the ongoing stop.
            bolStop_reason_history_edit = True
            bolSUO = True

            btnStop_reason_edit_text.Enabled = False
            bolUpdateUncodedStopWithText = True

            btnStop_reason_history_split_stop_reason.Visible = False
            ' Shows the list from its first stop.
            intShow_first_stop_history = 0
            If special_function85_status = "active" Then
                lblStop_reason_history.Text = tlFensavo.Tl(1003) & ", " & tlFensavo.Tl(2470) & " (SF85)"
            Else
                lblStop_reason_history.Text = tlFensavo.Tl(1003) & tlFensavo.Tl(1368)
            End If
            bolShow_notes = False


            empty_stop_reason_history()
            ' bolOverride_exit is True so the load runs even when the history tab is already
            ' selected.
            get_stop_reason24(False, True, interval)
            paint_panel_background_from_ds()
            tabeTouch.SelectTab(tabpStop_reason_history)
        Catch ex As Exception
            logg("Errors occurred in reload_uncoded_stops, message : " & ex.Message(), Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' Runs whether or not the load failed.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The history tab name is compared case-insensitively and routed through lblSuo_Click so its
    ''' data is reloaded; other names are selected directly, and any exception is ignored.
    ''' </summary>
    Public Sub switch_eTouch_tab(strTabpage_name As String)
        Try
            If UCase(strTabpage_name) = UCase("tabpStop_reason_history") Then
                lblSuo_Click(Nothing, Nothing)
            Else
                tabeTouch.SelectTab(strTabpage_name)
            End If

        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' AndAlso binds tighter than OrElse: the body runs when bolOverride_exit is True, or when
    ''' neither the history tab nor the stop-text tab is showing.
    ''' </summary>
    Private Sub get_stop_reason24(Optional bolOnly_Suo As Boolean = False, Optional bolOverride_exit As Boolean = False, Optional interval As stop_reason_history_alternative_interval = stop_reason_history_alternative_interval.none)

        If bolOverride_exit = True OrElse tabeTouch.TabPages(tabeTouch.SelectedIndex).Name <> "tabpStop_reason_history" AndAlso tabeTouch.TabPages(tabeTouch.SelectedIndex).Name <> "tabpStop_text" Then
            Dim intArrLength As Integer
            Dim intArrayNum As Integer = 0
            Dim intNumber_of_stops As Integer

            Dim dtUncoded_stop_start_to_get_from As DateTime

            ' On first use the window ends ten minutes before now and starts 24 hours before that;
            ' for example, at 12:00 it runs from 11:50 the previous day to 11:50. Later calls
            ' reuse the stored end, which this method does not move.
            If dtUncodedStopStart = CDate("1800-01-01") Then
                dtUncodedStopStart = DateAdd(DateInterval.Minute, -10, Now())
                dtUncoded_stop_start_to_get_from = DateAdd(DateInterval.Hour, -24, Now())
                dtUncoded_stop_start_to_get_from = DateAdd(DateInterval.Minute, -10, dtUncoded_stop_start_to_get_from)
            Else
                dtUncoded_stop_start_to_get_from = DateAdd(DateInterval.Hour, -24, dtUncodedStopStart)

            End If

            Try
                If BolProxy = True Then
                    objws = webservicelocal_proxy()
                End If

                logg("Calling fensavo_get_stop_without_stopreason_16_1_76 [" & StrCompany_id & "], [" & StrCompany_key & ", [" & strMachine_id & "], [" & Format(dtUncoded_stop_start_to_get_from, "yyyy-MM-dd HH:mm:ss") & "], [" & Format(dtUncodedStopStart, "yyyy-MM-dd HH:mm:ss") & "], [" & intShift & "], [" & interval & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                ' Sends the window, the shift code and the interval's integer value as one
                ' request.
                Dim send As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_stop_without_stop_reason)
                send.AddValue("machine_id", strMachine_id)
                send.AddValue("start_date", Format(dtUncoded_stop_start_to_get_from, "yyyy-MM-dd HH:mm:ss"))
                send.AddValue("stop_date", Format(dtUncodedStopStart, "yyyy-MM-dd HH:mm:ss"))
                send.AddValue("shift_code", intShift)
                send.AddValue("interval", CInt(interval))

                With send.Execute()
                    ' call_code 0 means success; any other code is logged and leaves dsStop_reason
                    ' as Nothing.
                    If .call_code = 0 Then
                        dsStop_reason = .GetReturnValue
                    Else
                        logg("frmEtouch - get_stop_reason24, call_code: " & .call_code & ", call_message: " & .call_message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        dsStop_reason = Nothing
                    End If
                End With

                Call convertFromLocalToDBTime(dsStop_reason)

                If ds_is_valid(dsStop_reason) Then

                    Call convertFromLocalToDBTime(dsStop_reason.Tables(0))

                    intNumber_of_stops = dsStop_reason.Tables(0).Rows.Count()

                    lblSuo.Refresh()
                    Application.DoEvents()

                    ' With bolOnly_Suo the method stops here, before the arrays are rebuilt or the
                    ' history is filled.
                    If bolOnly_Suo Then
                        Exit Sub
                    End If

                    intArrLength = intNumber_of_stops


                    ' All arrays are resized to the row count and filled at the same index, so
                    ' entry n in each refers to the same stop.
                    ReDim stop_reason_hst_start(intArrLength - 1)
                    ReDim stop_reason_hst_stopp(intArrLength - 1)
                    ReDim stop_reason_hst_time(intArrLength - 1)
                    ReDim stop_reason_hst_stop_reason(intArrLength - 1)

                    ReDim stop_reason_stop(intArrLength - 1)

                    ReDim stop_reason_stop_code(intArrLength - 1)

                    ReDim stop_reason_note(intArrLength - 1)

                    ReDim stop_reason_hst_machine(intArrLength - 1)
                    ReDim stop_reason_hst_machine_desc(intArrLength - 1)

                    ReDim stop_reason_hst_stopp_duration_formatted(intArrLength - 1)

                    Dim dbtime_dbl As Double
                    For Each dr As DataRow In dsStop_reason.Tables(0).Rows

                        ' maxtime is used as the stop's end.
                        stop_reason_hst_stopp(intArrayNum) = CDate(dsStop_reason.Tables(0).Rows(intArrayNum).Item("maxtime"))

                        If Not IsDBNull(dsStop_reason.Tables(0).Rows(intArrayNum).Item("start_stop_time")) Then
                            dbtime_dbl = CDbl(dsStop_reason.Tables(0).Rows(intArrayNum).Item("start_stop_time"))
                        Else
                            dbtime_dbl = 0.0

                        End If
                        ' The start is adjusted_start_time when that column exists. Otherwise it
                        ' is mintime moved back by start_stop_time seconds; for example, 10:00:30
                        ' with 30 gives 10:00:00.
                        If dsStop_reason.Tables(0).Columns.Contains("adjusted_start_time") Then
                            stop_reason_hst_start(intArrayNum) = CDate(dsStop_reason.Tables(0).Rows(intArrayNum).Item("adjusted_start_time"))
                        Else
                            stop_reason_hst_start(intArrayNum) = DateAdd(DateInterval.Second, -(dbtime_dbl), CDate(dsStop_reason.Tables(0).Rows(intArrayNum).Item("mintime")))
                        End If


                        ' tot_stop_time in seconds becomes hours at two decimals; 5400 gives 1.5.
                        dbtime_dbl = Math.Round(dsStop_reason.Tables(0).Rows(intArrayNum).Item("tot_stop_time") / 3600, 2)

                        stop_reason_hst_time(intArrayNum) = dbtime_dbl

                        If Not IsDBNull(dsStop_reason.Tables(0).Rows(intArrayNum).Item("stop_description")) Then
                            stop_reason_hst_stop_reason(intArrayNum) = CStr(dsStop_reason.Tables(0).Rows(intArrayNum).Item("stop_description"))
                        Else
                            stop_reason_hst_stop_reason(intArrayNum) = "-"
                        End If

                        ' Uncoded stops have no code yet, so "-" is used.
                        stop_reason_stop_code(intArrayNum) = "-"

                        stop_reason_stop(intArrayNum) = dsStop_reason.Tables(0).Rows(intArrayNum).Item("stop")


                        stop_reason_hst_machine(intArrayNum) = CStr(IIf(IsDBNull(dsStop_reason.Tables(0).Rows(intArrayNum).Item("machine_id")), "", dsStop_reason.Tables(0).Rows(intArrayNum).Item("machine_id")))
                        stop_reason_hst_machine_desc(intArrayNum) = CStr(IIf(IsDBNull(dsStop_reason.Tables(0).Rows(intArrayNum).Item("object_description")), "", dsStop_reason.Tables(0).Rows(intArrayNum).Item("object_description")))

                        If Not IsDBNull(dsStop_reason.Tables(0).Rows(intArrayNum).Item("tot_stop_time_formatted")) Then
                            stop_reason_hst_stopp_duration_formatted(intArrayNum) = CStr(dsStop_reason.Tables(0).Rows(intArrayNum).Item("tot_stop_time_formatted"))
                        End If

                        intArrayNum = intArrayNum + 1

                    Next
                    ' The heading shows the window from the first row's start_time and end_time
                    ' when the service returns them.
                    If dsStop_reason.Tables(0).Columns.Contains("start_time") And dsStop_reason.Tables(0).Columns.Contains("end_time") Then
                        lblStop_reason_history.Text = tlFensavo.Tl(1003) & " --- " & CDate(dsStop_reason.Tables(0).Rows(0).Item("start_time")).ToString() & " " & LCase(tlFensavo.Tl(1072)) & " " & CDate(dsStop_reason.Tables(0).Rows(0).Item("end_time")).ToString

                    End If

                Else
                    ' No valid data sets the count and lblSuo to zero.
                    intNumber_of_uncoded_stops24h_by_settings = 0
                    lblSuo.Text = CStr(intNumber_of_uncoded_stops24h_by_settings)

                    ' The "no stops" heading is shown only if the returned table has the window
                    ' columns; it names the interval, and Case Else adds nothing.
                    If dsStop_reason IsNot Nothing AndAlso dsStop_reason.Tables.Count > 0 AndAlso (dsStop_reason.Tables(0).Columns.Contains("start_time") And dsStop_reason.Tables(0).Columns.Contains("end_time")) Then
                        lblStop_reason_history.Text = tlFensavo.Tl(1003) & " --- " & tlFensavo.Tl(3684)
                        Select Case interval
                            Case stop_reason_history_alternative_interval.shift
                                lblStop_reason_history.Text &= " (" & LCase(tlFensavo.Tl(3591)) & ")"
                            Case stop_reason_history_alternative_interval.shift_minus_one
                                lblStop_reason_history.Text &= " (" & LCase(tlFensavo.Tl(3592)) & ")"
                            Case stop_reason_history_alternative_interval.twentyfour_hours
                                lblStop_reason_history.Text &= " (" & LCase(tlFensavo.Tl(3685)) & ")"
                            Case Else

                        End Select
                    End If
                End If

                ' Runs in both branches; after the else branch the count is 0.
                fill_stop_reason_history(intNumber_of_stops)

                Me.Refresh()
            Catch ex As Exception
                logg("Error get_stop_reason24(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try

        End If



    End Sub

End Class
