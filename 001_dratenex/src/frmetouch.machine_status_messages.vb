' Runs the touch form's machine-status cycle, fills the dashboard, and sends stop messages to the
' host. A timer tick checks the app state, refreshes, and then starts a background worker;
' force_status_validation shortens the timer so that a tick fires almost at once. Stop reasons and
' notes go out as semicolon-separated messages through send_ws_message, which runs the status tick
' directly whenever the host answers "OK". The other members set toolbar and menu visibility from
' server data and menu flags, switch tabs when the machine stops or starts, and redraw the
' dashboard figures and traffic light.
Imports System.Data.OleDb
Imports System.Threading
Imports System.IO
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.PowerPacks

Imports DevExpress.XtraPdfViewer
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.Pdf
Imports System.Drawing.Printing
Imports DevExpress.XtraCharts.Printing
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.Spreadsheet
Imports DevExpress.Office.Import.Html
Imports DevExpress.Utils.Zip
Imports System.Data.Common

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Hides all five buttons and their separators first, so a button whose fieldname is missing
    ''' from the server data stays hidden. Only after that, and only when bolShow_buttons is true,
    ''' does setup_SF138_buttons show the buttons that were returned. DoEvents in Finally runs on
    ''' every path, including after a logged exception.
    ''' </summary>
    Private Sub init_SF138(bolShow_buttons As Boolean)
        Try
            tsbtnSF138_1.Visible = False
            tsbtnSF138_1_sep.Visible = False
            tsbtnSF138_2.Visible = False
            tsbtnSF138_2_sep.Visible = False
            tsbtnSF138_3.Visible = False
            tsbtnSF138_3_sep.Visible = False
            tsbtnSF138_4.Visible = False
            tsbtnSF138_4_sep.Visible = False
            tsbtnSF138_5.Visible = False
            tsbtnSF138_5_sep.Visible = False
            If bolShow_buttons Then
                setup_SF138_buttons()
            End If
        Catch ex As Exception
            logg("Exception occurred in init_SF138, message : " & ex.Message)
        Finally
            Application.DoEvents()
        End Try
    End Sub

    ''' <summary>
    ''' Reads rows for the current company and machine and maps each fieldname to one of five fixed
    ''' buttons. The name is compared in upper case, so "sf138_2" also matches. Text comes from
    ''' description and Tag holds value. Rows with other names are ignored, and a repeated fieldname
    ''' overwrites the earlier settings. An exception, such as one raised by converting a DBNull
    ''' description, is logged and ends the loop, so buttons set before it stay as they are.
    ''' </summary>
    Private Sub setup_SF138_buttons()
        Dim ds As New DataSet
        Try
            ds = objws.fensavo_get_SF138_data(StrCompany_id, StrCompany_key, strMachine_id)
            ' Only a dataset that passes ds_is_valid is read; otherwise every button stays hidden
            ' as init_SF138 left it.
            If ds_is_valid(ds) Then
                For Each row As DataRow In ds.Tables(0).Rows
                    Select Case UCase(row("fieldname"))
                        Case "SF138_1"
                            tsbtnSF138_1.Visible = True
                            tsbtnSF138_1_sep.Visible = True
                            tsbtnSF138_1.Text = row("description")
                            tsbtnSF138_1.Tag = row("value")
                            tsbtnSF138_1.ToolTipText = ""
                            tsbtnSF138_1.Invalidate()
                        Case "SF138_2"
                            tsbtnSF138_2.Visible = True
                            tsbtnSF138_2_sep.Visible = True
                            tsbtnSF138_2.Text = row("description")
                            tsbtnSF138_2.Tag = row("value")
                            tsbtnSF138_2.ToolTipText = ""
                            tsbtnSF138_2.Invalidate()
                        Case "SF138_3"
                            tsbtnSF138_3.Visible = True
                            tsbtnSF138_3_sep.Visible = True
                            tsbtnSF138_3.Text = row("description")
                            tsbtnSF138_3.Tag = row("value")
                            tsbtnSF138_3.ToolTipText = ""
                            tsbtnSF138_3.Invalidate()
                        Case "SF138_4"
                            tsbtnSF138_4.Visible = True
                            tsbtnSF138_4_sep.Visible = True
                            tsbtnSF138_4.Text = row("description")
                            tsbtnSF138_4.Tag = row("value")
                            tsbtnSF138_4.ToolTipText = ""
                            tsbtnSF138_4.Invalidate()
                        Case "SF138_5"
                            tsbtnSF138_5.Visible = True
                            tsbtnSF138_5_sep.Visible = True
                            tsbtnSF138_5.Text = row("description")
                            tsbtnSF138_5.Tag = row("value")
                            tsbtnSF138_5.ToolTipText = ""
                            tsbtnSF138_5.Invalidate()
                    End Select
                Next
            End If
        Catch ex As Exception
            logg("Errors occurred in setup_SF138_buttons, message : " & ex.Message)
        End Try
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Hides activities and consumption tool unconditionally, then sets each remaining menu item
    ''' and its separator to match the corresponding eTm_menu flag. The label and show-order entries
    ''' have no separator of their own.
    ''' </summary>
    Private Sub load_menu()
        activities_menu.Visible = False
        activities_sep.Visible = False
        consumption_tool_menu.Visible = False
        consumption_tool_sep.Visible = False

        If eTm_menu.Machine_list_menu Then
            machine_list_menu.Visible = True
            machine_list_sep.Visible = True
        Else
            machine_list_menu.Visible = False
            machine_list_sep.Visible = False
        End If

        If eTm_menu.Material_menu Then
            material_menu.Visible = True
            material_sep.Visible = True
        Else
            material_menu.Visible = False
            material_sep.Visible = False
        End If

        If eTm_menu.Notes_menu Then
            notes_menu.Visible = True
            notes_sep.Visible = True
        Else
            notes_menu.Visible = False
            notes_sep.Visible = False
        End If

        If eTm_menu.Other_menu Then
            other_menu.Visible = True
            other_sep.Visible = True
        Else
            other_menu.Visible = False
            other_sep.Visible = False
        End If

        If eTm_menu.Overview_menu Then
            overview_menu.Visible = True
            overview_sep.Visible = True
        Else
            overview_menu.Visible = False
            overview_sep.Visible = False
        End If

        If eTm_menu.Print_menu Then
            print_menu.Visible = True
            print_sep.Visible = True
        Else
            print_menu.Visible = False
            print_sep.Visible = False
        End If

        If eTm_menu.Scrap_menu Then
            scrap_menu.Visible = True
            scrap_menu_sep.Visible = True
        Else
            scrap_menu.Visible = False
            scrap_menu_sep.Visible = False
        End If

        If eTm_menu.Statistics_menu Then
            statistics_menu.Visible = True
            statistics_sep.Visible = True
        Else
            statistics_menu.Visible = False
            statistics_sep.Visible = False
        End If

        If eTm_menu.Stop_reason_menu Then
            stop_reason_menu.Visible = True
            stop_reason_sep.Visible = True
        Else
            stop_reason_menu.Visible = False
            stop_reason_sep.Visible = False
        End If

        If eTm_menu.Good_qty_menu Then
            good_qty_menu.Visible = True
            good_qty_sep.Visible = True
        Else
            good_qty_menu.Visible = False
            good_qty_sep.Visible = False
        End If

        ' Document and batch menus need two flags: the form-wide bolDocument or bolBatch and the
        ' matching menu flag. If either is false, the item and its separator are hidden.
        If bolDocument Then
            If eTm_menu.Document_menu Then
                document_menu.Visible = True
                document_sep.Visible = True
            Else
                document_menu.Visible = False
                document_sep.Visible = False
            End If
        Else
            document_menu.Visible = False
            document_sep.Visible = False
        End If

        If bolBatch Then
            If eTm_menu.Batch_menu Then
                batch_menu.Visible = True
                batch_sep.Visible = True
            Else
                batch_menu.Visible = False
                batch_sep.Visible = False
            End If
        Else
            batch_menu.Visible = False
            batch_sep.Visible = False
        End If

        If eTm_menu.Functions_menu Then
            functions_menu.Visible = True
            functions_sep.Visible = True
        Else
            functions_menu.Visible = False
            functions_sep.Visible = False
        End If

        If eTm_menu.Label_menu Then
            print_menu_label.Visible = True
        Else
            print_menu_label.Visible = False
        End If

        If eTm_menu.Friend_menu Then
            friend_menu.Visible = True
            friend_sep.Visible = True
        Else
            friend_menu.Visible = False
            friend_sep.Visible = False
        End If

        If eTm_menu.Show_order_menu Then
            other_menu_show_order.Visible = True
        Else
            other_menu_show_order.Visible = False
        End If

        If eTm_menu.Article_question_menu Then
            article_question_menu.Visible = True
            article_question_sep.Visible = True
        Else
            article_question_menu.Visible = False
            article_question_sep.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Before the app has started, or while order start suppresses screen updates, the tick returns
    ''' at once and leaves the timer as it is. Otherwise the order is: perform_sf238_refresh, the
    ''' title update for one company id, leaving the stopped tab if the machine runs, and then the
    ''' worker start. send_ws_message also calls this with Nothing arguments, so sender and e must
    ''' not be used.
    ''' </summary>
    Private Sub verify_machine_status_Tick(sender As System.Object, e As System.EventArgs) Handles verify_machine_status.Tick
        If bolExtended_logging_enabled Then
            logg("eTouch - verify_machine_status_Tick, start.")
        End If

        If Not bolApp_started Or bolSuppress_screen_updates_at_orderstart Then
            logg("eTouch - verify_machine_status_Tick, end.")
            Return
        End If

        perform_sf238_refresh()

        Try
            If StrCompany_id = "1001" Then
                If Not IsNothing(dtLast_status_update) Then
                    ' The title shows the seconds since the previous tick. For example, a previous
                    ' tick at 10:00:00 and a current one at 10:00:05 give "5 seconds ago". The
                    ' next line stores the current time for the next tick.
                    Me.Text = strWS_used & " - Fensavo eTouch ver. " & StrVersion & "  [" & tlFensavo.Tl(2162) & " : " & Now().ToLongTimeString & ", " & DateDiff(DateInterval.Second, dtLast_status_update, Now()) & " seconds ago.]"
                End If
                dtLast_status_update = Now()
                Application.DoEvents()
            End If

            ' VB And evaluates both sides, so SelectedTab is read even when the machine is not
            ' running. A null tab throws and is caught below.
            If bolMachine_running And tabeTouch.SelectedTab.Name = "tabpMachine_stopped" Then
                show_tab(False)
            End If

            start_verify_machine_status_bgw()
        Catch ex As Exception
            logg("Errors occurred in verify_machine_status_Tick, message : " & ex.Message)
            ' start_verify_machine_status_bgw disables the timer briefly, so after an error the
            ' timer is switched back on to keep the cycle going.
            If verify_machine_status.Enabled = False Then
                verify_machine_status.Enabled = True
            End If
        End Try

        If bolExtended_logging_enabled Then
            logg("eTouch - verify_machine_status_Tick, end.")
        End If

    End Sub

    ''' <summary>
    ''' Does nothing while the worker is busy, and a later tick tries again. The interval is
    ''' intStatus_intervall seconds with a 3-second floor: 2 gives 3000 ms and 10 gives 10000 ms.
    ''' Disabling and re-enabling the timer around the change restarts its countdown.
    ''' force_status_validation watches for the interval leaving 1 to know this has run.
    ''' </summary>
    Private Sub start_verify_machine_status_bgw()
        If bgwVerify_machine_status.IsBusy = False Then
            verify_machine_status.Enabled = False

            If intStatus_intervall < 3 Then
                verify_machine_status.Interval = 3000
            Else
                verify_machine_status.Interval = intStatus_intervall * 1000
            End If

            machine_status_image.Visible = True
            dtTime_verify_machine_status_last_run = Now()
            bgwVerify_machine_status.RunWorkerAsync()
            verify_machine_status.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Company "5064" has its figures built from the order quantity label and
    ''' intCurrent_target_qty. Every other company shows the shift fields rounded to whole numbers
    ''' and raises SF88_values_updated with them. Both paths end with diff choosing the traffic
    ''' light, and back_to_main_tab is re-enabled in Finally on every path.
    ''' </summary>
    Private Sub update_sf88_values()
        'Update values on screen
        Try
            If tabeTouch.SelectedTab.Name = "tabpOrder" Then back_to_main_tab.Enabled = True

            Dim diff As Integer = 0
            If StrCompany_id <> "5064" Then
                Dim _dblGood_qty As Double = dblGood_qty_shift2
                Dim _dblTarget_qty As Double = dbltarget_qty_shift
                Dim _dblDiff_qty As Double = dblDiff_qty_shift
                Dim _dblDiff_time As Double = dblDiff_time_shift
                lblDashboard_good_qty_value.Text = _dblGood_qty.ToString("F0")
                lblDashboard_target_value_value.Text = _dblTarget_qty.ToString("F0")
                lblDashboard_difference_qty_value.Text = _dblDiff_qty.ToString("F0")

                ' CInt rounds to the nearest integer, so -90.4 becomes -90 and shows as "-"
                ' followed by 90 seconds formatted. The sign is added separately because
                ' time_format_stop_reason receives the absolute value.
                diff = CInt(_dblDiff_time)
                lblDashboard_difference_time_value.Text = IIf(diff < 0, "-", "") & time_format_stop_reason(Math.Abs(diff), True)

                RaiseEvent SF88_values_updated(StrCompany_id, _dblGood_qty, _dblTarget_qty, _dblDiff_qty, diff, IIf(diff < 0, "-", "") & time_format_stop_reason(Math.Abs(diff), True).ToString, _dblDiff_time)
            Else
                ' A non-numeric order quantity label shows as "0".
                lblDashboard_good_qty_value.Text = IIf(IsNumeric(lbl_prod_qty_order.Text), lbl_prod_qty_order.Text, "0")
                lblDashboard_target_value_value.Text = IIf(IsDBNull(intCurrent_target_qty), 0, intCurrent_target_qty)
                ' A negative target is shown as 0.
                If CDbl(lblDashboard_target_value_value.Text) < 0 Then
                    lblDashboard_target_value_value.Text = "0"
                End If
                ' The difference is good minus target, for example 120 − 150 = −30. A negative
                ' target makes the difference "0". The subtraction relies on implicit conversion
                ' of the label text to a number.
                If intCurrent_target_qty >= 0 Then
                    lblDashboard_difference_qty_value.Text = lblDashboard_good_qty_value.Text - IIf(IsDBNull(intCurrent_target_qty), 0, intCurrent_target_qty)
                Else
                    lblDashboard_difference_qty_value.Text = "0"
                End If
                diff = 0
                ' When either plan array is Nothing, the three derived labels are blanked and diff
                ' stays 0, so the light below turns red.
                If Not IsNothing(r_planned_ctime) And Not IsNothing(r_planqty) Then
                    ' Expected time gain or loss in seconds is planned cycle time × quantity
                    ' difference ÷ (insatser − cavity reduction), using index 1 and rounded before
                    ' CInt. Example: 30 × −20 ÷ (4 − 0) = −150, which shows as "-" plus 150
                    ' seconds formatted.
                    ' The time difference is only shown when the cycle time array has more than
                    ' one element and insatser differs from the cavity reduction.
                    If UBound(r_planned_ctime) > 0 AndAlso (r_insatser(1) - r_cavity_reduction(1)) <> 0 Then
                        diff = CInt(Math.Round(r_planned_ctime(1) * CType(lblDashboard_difference_qty_value.Text, Integer) / (r_insatser(1) - r_cavity_reduction(1)), 2))
                        lblDashboard_difference_time_value.Text = IIf(diff < 0, "-", "") & time_format_stop_reason(Math.Abs(diff), True)
                    Else
                        lblDashboard_difference_time_value.Text = ""
                    End If
                Else
                    lblDashboard_difference_time_value.Text = ""
                    lblDashboard_difference_qty_value.Text = ""
                    lblDashboard_target_value_value.Text = ""
                End If
            End If
            ' A diff of exactly 0 counts as red, so being on target, or having no time difference,
            ' shows the red light.
            If diff <= 0 Then
                ' On the first call there is no image, so red is loaded and tagged. The next check
                ' then sees the red tag and does nothing. On later calls the file is loaded again
                ' only when the colour changes. The old image is disposed only after it has been
                ' replaced, which releases the file that Image.FromFile keeps open.
                If IsNothing(pbDashboard_trafficlight.Image) Then
                    pbDashboard_trafficlight.Image = Image.FromFile(Directory.GetCurrentDirectory & "/images/trafficlight_red_256_256.png")
                    pbDashboard_trafficlight.Image.Tag = "red_light"
                    lblDashboard_difference_qty_value.ForeColor = Color.Red
                End If
                If Not IsNothing(pbDashboard_trafficlight) AndAlso pbDashboard_trafficlight.Image.Tag <> "red_light" Then
                    Dim imgOld As Image = pbDashboard_trafficlight.Image
                    pbDashboard_trafficlight.Image = Image.FromFile(Directory.GetCurrentDirectory & "/images/trafficlight_red_256_256.png")
                    imgOld.Dispose()
                    pbDashboard_trafficlight.Image.Tag = "red_light"
                    lblDashboard_difference_qty_value.ForeColor = Color.Red
                End If
            ElseIf diff > 0 Then
                If IsNothing(pbDashboard_trafficlight.Image) Then
                    pbDashboard_trafficlight.Image = Image.FromFile(Directory.GetCurrentDirectory & "/images/trafficlight_green_256_256.png")
                    pbDashboard_trafficlight.Image.Tag = "green_light"
                    lblDashboard_difference_qty_value.ForeColor = Color.Green
                End If
                If Not IsNothing(pbDashboard_trafficlight) AndAlso pbDashboard_trafficlight.Image.Tag <> "green_light" Then
                    Dim imgOld As Image = pbDashboard_trafficlight.Image
                    pbDashboard_trafficlight.Image = Image.FromFile(Directory.GetCurrentDirectory & "/images/trafficlight_green_256_256.png")
                    imgOld.Dispose()
                    pbDashboard_trafficlight.Image.Tag = "green_light"
                    lblDashboard_difference_qty_value.ForeColor = Color.Green
                End If
            End If
            ' The label gets a timestamp of the moment these values were drawn.
            lblDashboard_last_update.Text = tlFensavo.Tl(5770) & " : " & Now.ToString
            gpbDashboard.Refresh()

        Catch ex As Exception
            logg("Errors occurred in update_sf88_values, message : " & ex.Message)
        Finally
            back_to_main_tab.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Saves the current interval and restores it after the wait, even after an error. The restored
    ''' value replaces the interval that the tick may have set.
    ''' </summary>
    Public Sub force_status_validation()
        Dim tmpInterval As Integer
        Try
            tmpInterval = verify_machine_status.Interval
            verify_machine_status.Enabled = False
            ' An interval of 1 ms makes the status tick fire almost at once. Messages are pumped
            ' for up to 1.2 s to give it time to run before the saved interval is put back.
            verify_machine_status.Interval = 1
            verify_machine_status.Enabled = True
            Application.DoEvents()
            Dim dtWait_end As DateTime = Now.AddMilliseconds(1200)
            ' The wait ends after 1.2 s or when the interval is no longer 1. The interval changes
            ' as soon as start_verify_machine_status_bgw launches the worker, which can take only
            ' milliseconds. If the worker is busy, the interval stays 1, the timer keeps firing
            ' ticks, and the full 1.2 s passes.
            Do While Now < dtWait_end AndAlso verify_machine_status.Interval = 1
                Application.DoEvents()
                Thread.Sleep(10)
            Loop
        Catch ex As Exception
            logg("Errors occurred in force_status_validation, message : " & ex.Message)
        End Try
        verify_machine_status.Interval = tmpInterval
    End Sub


    ''' <summary>
    ''' If the machine is running ("R") while the stopped tab is shown, the method only leaves that
    ''' tab. Otherwise it acts only when label updates are not blocked, an ort code exists, prepare
    ''' status is not "on", the stopped tab is not already shown, the shift is neither 0 nor 999,
    ''' and special function 3 is inactive. In that case it starts update_time_timer and shows the
    ''' stop start time.
    ''' </summary>
    Private Sub machine_stopped()
        If tabeTouch.SelectedTab.Name = "tabpMachine_stopped" And m_status = "R" Then
            show_tab(False)
            Exit Sub
        End If

        If Not bolBlock_stopreason_label_update Then
            If Len(strOrt_code) > 0 And strPrepare_status <> "on" And tabeTouch.SelectedTab.Name <> "tabpMachine_stopped" And intShift <> 0 And Not (intShift = 999) Then
                If special_function3_status <> "active" Then
                    update_time_timer.Enabled = True
                    lblMachine_stopped_time.Text = dtCurrent_stop_time_start.ToString
                    If Not bolMachine_receipt Then
                        ' And evaluates both operands, so show_warning_if_allowed is called even
                        ' when the machine is running. The switch to the stopped tab happens only
                        ' if it returns true and the machine is stopped.
                        If show_warning_if_allowed(tabeTouch.SelectedTab) And Not bolMachine_running Then
                            tabeTouch.SelectTab(tabpMachine_stopped)
                            Me.Activate()
                        End If
                    Else
                        ' With machine receipt, the stop-reason screens open only from the order
                        ' tab. The group screen opens when bolStopreason_by_group is set.
                        ' Otherwise the list screen opens, but only while special function 119 is
                        ' inactive.
                        bolEdit_ongoing_stop = True

                        If bolStopreason_by_group And tabeTouch.SelectedTab.Name = "tabpOrder" Then
                            update_stopreason_group_screen("")
                            tabeTouch.SelectTab(tabpStopreason_group)
                        ElseIf Not bolStopreason_by_group And tabeTouch.SelectedTab.Name = "tabpOrder" And special_function119_status <> "active" Then
                            update_stop_reasons_list_screen()
                            lblStop_reason_caption.Text = tlFensavo.Tl(614) & strMachine_id
                            tabeTouch.SelectTab(tabpReport_stop_reason)
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the running flag and returns to the first tab from tab index 8 or 2. The indices are
    ''' positions, so reordering the tabs changes which pages are left.
    ''' </summary>
    Private Sub machine_started()
        bolMachine_running = True
        If tabeTouch.SelectedIndex = 8 Then
            tabeTouch.SelectedIndex = 0
        End If
        If tabeTouch.SelectedIndex = 2 Then
            tabeTouch.SelectedIndex = 0
        End If
    End Sub

    Public Function send_stop_reason_webservice(msg_collector As String, Optional ByVal strDialog_Message_error As String = "") As String
        Dim coll_text As String
        Dim dtStop_reason_time_new As DateTime
        Dim resp_text As String = ""
        Dim bolTry_again As Boolean = True

        Try
            ' The stop time is now minus iOffset_seconds minus intTime_diff. For example, 12:00:30
            ' with an offset of 10 and a diff of 5 gives 12:00:15, sent as "yyyy-MM-dd HH:mm:ss"
            ' and kept in strStop_reason_time.
            dtStop_reason_time_new = DateAdd(DateInterval.Second, -intTime_diff, DateAdd(DateInterval.Second, -1 * iOffset_seconds, Now))
            strStop_reason_time = Format(dtStop_reason_time_new, "yyyy-MM-dd HH:mm:ss")

            ' The fields are RSR, company, key, machine, time and msg_collector, each ending with
            ' ";". The key is replaced by "***" in the log lines.
            coll_text = "RSR;" & StrCompany_id & ";" & StrCompany_key & ";" & strMachine_id & ";" & strStop_reason_time & ";" & msg_collector & ";"

            logg("frmetouch - send_stop_reason_webservice, coll_text: " & Replace(coll_text, StrCompany_key, "***"))

            If bolLog_enable Then logg("Trying to send stop_reason to host " & Replace(coll_text, StrCompany_key, "***"))
            strDialog_Message_error = IIf(strDialog_Message_error = "", tlFensavo.Tl(6165), strDialog_Message_error)

            ' Sends repeatedly until the reply is "OK" or the user answers No. Each failure shows
            ' the given text, or Tl(6165) when none was given. The method returns "OK", "ERROR",
            ' "ERROR ACCESS WS", or "" if an exception occurred before the first send.
            While bolTry_again
                resp_text = send_ws_message(coll_text)
                If UCase(resp_text) = "OK" Then
                    bolTry_again = False
                End If
                'Ask if the user wants to try again
                If UCase(resp_text) <> "OK" Then
                    If MsgBox(strDialog_Message_error, MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Fensavo - eTouch") = MsgBoxResult.No Then
                        bolTry_again = False
                    End If
                End If
            End While

        Catch ex As Exception
            logg("Errors occurred in function send_stop_reason_webservice, message : " & ex.Message)
        End Try
        Return UCase(resp_text)
    End Function

    ''' <summary>
    ''' Uses the same time rule, stores the result in dtNew_stop_reason_time, and sends an RSR and
    ''' then an RSN message with identical time and payload. Replies are ignored and nothing is
    ''' retried. send_ws_message catches its own errors, so a failed first send does not stop the
    ''' second. Each "OK" reply triggers a status tick.
    ''' </summary>
    Public Sub send_stop_note_webservice(msg_collector As String)
        Try
            dtNew_stop_reason_time = DateAdd(DateInterval.Second, -intTime_diff, DateAdd(DateInterval.Second, -1 * iOffset_seconds, Now))
            Dim coll_text As String
            Dim strNew_stop_time As String = Format(dtNew_stop_reason_time, "yyyy-MM-dd HH:mm:ss")
            coll_text = "RSR;" & StrCompany_id & ";" & StrCompany_key & ";" & strMachine_id & ";" & strNew_stop_time & ";" & msg_collector & ";"
            If bolLog_enable Then logg("Trying to send stop_reason to host " & Replace(coll_text, StrCompany_key, "***"))
            send_ws_message(coll_text)

            coll_text = "RSN;" & StrCompany_id & ";" & StrCompany_key & ";" & strMachine_id & ";" & strNew_stop_time & ";" & msg_collector & ";"
            If bolLog_enable Then logg("send_stop_note_webservice : Trying to send stop_reason to host " & Replace(coll_text, StrCompany_key, "***"))
            send_ws_message(coll_text)

        Catch ex As Exception
            logg("Errors occurred in send_stop_note_webservice, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends "SF1;machine;qty;" over TCP to the collector address. The result goes back through
    ''' ByRef bolOk, and the collector status image is shown or hidden to match it. A failure also
    ''' shows a message box.
    ''' </summary>
    Public Sub send_special_function1_collector_TCP(omtag_qty As String, ByRef bolOk As Boolean)
        Dim coll_text As String

        coll_text = "SF1;" & strMachine_id & ";" & omtag_qty & ";"
        If bolLog_enable Then logg("Trying to send omtag_qty to host " & coll_text)
        bolOk = TCPServer.TCPSend(strIP_fensavo_collector, coll_text, 5000, 5000)
        If Not bolOk Then
            status_cserver_image.Visible = False
            MsgBox(tlFensavo.Tl(994) & ". " & tlFensavo.Tl(995), MsgBoxStyle.Exclamation, "Fensavo collector")
        Else
            status_cserver_image.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' When BolProxy is set, a fresh proxy client replaces objws on every call. Only an exact "OK"
    ''' reply counts as success, so "ok" becomes "ERROR". Any exception returns "ERROR ACCESS WS".
    ''' </summary>
    Private Function send_ws_message(message As String) As String
        Dim rt As String = ""
        Try
            If BolProxy Then objws = webservicelocal_proxy()
            objws.Timeout = 10000   'timeout after 10 seconds

            rt = objws.fensavo_receive_data_3_0(StrCompany_id, StrCompany_key, message)
            If rt = "OK" Then
                ' On success the status tick runs synchronously on the calling thread before this
                ' returns, so callers see the form already refreshed.
                verify_machine_status_Tick(Nothing, Nothing)
            Else
                rt = "error"
            End If

        Catch ex As Exception
            logg("error send_ws_message, " & ex.Message)
            rt = "error access ws"
        End Try
        Return UCase(rt)
    End Function


End Class
