' Covers pallet-flag printing and reprinting, batch-unit reporting, the stop-code list, the
' warning timer and the web-service clock comparison for this form. Most work is a call on the
' shared web service object objws, which is refreshed through webservicelocal_proxy when BolProxy
' is set, and caught exceptions are logged through logg rather than raised. The pallet-flag
' quantity boxes keep each other in step: editing production or scrap can recompute the good
' quantity and mirror the value into a second box, with special-function status strings deciding
' which steps run. Warnings flow from the control timer to a background worker, and
' show_sf119_warning paints the warning tab from a dataset row. Company, key, machine and
' special_functionNN_status values are form fields read by many of these methods.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Math
Imports NCalc
Imports System.Net.Mail
Imports Newtonsoft.Json
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars
Imports Newtonsoft
Imports DevExpress.XtraEditors
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns whatever the web service reports for printing the pallet flag of intRecord_no on
    ''' strPallet_flag_printer. It stays False when the call throws.
    ''' </summary>
    Function create_SF90_pallet_flag_file(ByVal intRecord_no As Integer, ByVal strPallet_flag_printer As String, Optional ByVal bolProv_blastring As Boolean = False, Optional bolUP_flag As Boolean = False, Optional bolSF247 As Boolean = False) As Boolean
        'pallet_no, porder, part_qty
        create_SF90_pallet_flag_file = False
        Try

            ' The three optional flags pass straight through to the service, so their meaning
            ' lives there. This method only forwards them.
            create_SF90_pallet_flag_file = objws.create_SF90_pallet_flag_file_16_1_125(StrCompany_id, StrCompany_key, intRecord_no, strPallet_flag_printer, bolProv_blastring, bolUP_flag, bolSF247)

        Catch ex As Exception
            logg("Errors occurred in create_SF90_pallet_flag_file, message : " & ex.Message & "", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' Runs in Finally, so the returned value and the inputs are logged on success and on
            ' exception alike. After an exception the logged result is False.
            logg("create_SF90_pallet_flag_file : ws_call returned [" & create_SF90_pallet_flag_file.ToString & "], using intRecord_no [" & intRecord_no.ToString & "], strPallet_flag_printer [" & strPallet_flag_printer.ToString & "], bolProv_blastring [" & bolProv_blastring.ToString & "], bolUP_flag [" & bolUP_flag.ToString & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Function
    Dim strWarning_actions As String
    ''' <summary>
    ''' Writes one batch unit through the web service and reports success as a Boolean. When the
    ''' write fails, the operator is warned with a message box.
    ''' </summary>
    Private Function report_to_object_batch_units(ByVal batch_original_qty As Double, ByVal batch_create_employee As String _
                                                      , ByVal batch_no As String, ByVal batch_unit_id As String _
                                                      , ByVal batch_current_qty As Double, ByVal batch_original_scrap_qty As Double _
                                                      , ByVal batch_real_scrap_qty As Double _
                                                      , ByVal strPart_no As String _
                                                      , ByVal strCard_no As String) As Boolean
        'batch_original_qty A Fixture quantity
        'batch_create_employee
        'batch_no
        'batch_unit_id running number 1,2....
        'batch_current_qty Good quantity
        'batch_original_scrap_qty Bad quantity
        'batch_real_scrap_qty Real scrap quantity, the same as bad quantity unless bad qty has been used on a following station
        Dim strResult As String = "Fail"
        ' When running through the local proxy, the service object is rebuilt before each call.
        If BolProxy Then objws = webservicelocal_proxy()
        Try
            ' If this call throws, strResult keeps its initial "Fail". The exception case then
            ' falls into the failure branch below.
            strResult = objws.fensavo_report_to_object_batch_units_15_2_147(StrCompany_id, StrCompany_key, strMachine_id _
                                                               , batch_create_employee _
                                                               , batch_no, batch_unit_id, batch_current_qty _
                                                               , batch_original_scrap_qty, batch_real_scrap_qty _
                                                               , strCard_no _
                                                               , strPart_no)
        Catch ex As Exception
            logg("Errors occurred in report_to_object_batch_units, message : " & ex.Message & "", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' "OK" is compared case-insensitively, while "Batch existed" must match exactly. A
        ' duplicate batch therefore counts as success. Any other reply, including "Fail", logs
        ' every input and warns the operator.
        If UCase(strResult) <> "OK" And strResult <> "Batch existed" Then
            logg("Tried to write entry into object_batch_units, got message : " & strResult & vbCrLf &
                    "[Machine_id] = " & strMachine_id.ToString & ", " &
                    "[batch_create_employee] = " & batch_create_employee.ToString & ", " &
                    "[batch_no] = " & batch_no.ToString & ", " &
                    "[batch_unit_id] = " & batch_unit_id.ToString & "" &
                    "[batch_current_qty] = " & batch_current_qty.ToString & ", " &
                    "[batch_original_scrap_qty] = " & batch_original_scrap_qty.ToString & ", " &
                    "[batch_real_scrap_qty] = " & batch_real_scrap_qty.ToString & ", " &
                    "[strCard_no] = " & strCard_no.ToString & ", " &
                    "[part_no] = " & strPart_no & " result from ws : " & strResult, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            ' The message box is modal, so the caller waits here until the operator closes it.
            ' Only after that does it receive False.
            MsgBox(tlFensavo.Tl(3148) & ", " & tlFensavo.Tl(3149) & ". " & vbCrLf & tlFensavo.Tl(3150), MsgBoxStyle.Exclamation, tlFensavo.Tl(3151))
            report_to_object_batch_units = False
        Else
            report_to_object_batch_units = True
        End If
    End Function
    ''' <summary>
    ''' Builds a semicolon-separated PRINT_PALLET_FLAG message from the form's pallet-flag fields
    ''' and the r_ arrays at index intPallet_no. It then sends the message to the collector over
    ''' TCP.
    ''' </summary>
    Private Sub btnPallet_flag_reprint_Click_old(sender As Object, e As EventArgs)
        Dim intPallet_flag_qty As String
        Dim intPallet_flag_prod_qty As String
        Dim intPallet_flag_scrap_qty As String
        Dim strTPC_msg As String
        Dim strPallet_no As String
        ' The pallet number sent is one less than intPallet_flag. For example, intPallet_flag = 5
        ' sends "4".
        strPallet_no = (intPallet_flag - 1).ToString
        ' Each quantity box falls back to "0" when its text is not numeric, so the message always
        ' carries three numeric fields.
        If IsNumeric(txtPallet_flag_good_qty.Text) Then
            intPallet_flag_qty = txtPallet_flag_good_qty.Text
        Else
            intPallet_flag_qty = "0"
        End If
        If IsNumeric(txtPallet_flag_prod_qty.Text) Then
            intPallet_flag_prod_qty = txtPallet_flag_prod_qty.Text
        Else
            intPallet_flag_prod_qty = "0"
        End If

        If IsNumeric(txtPallet_flag_scrap_qty.Text) Then
            intPallet_flag_scrap_qty = txtPallet_flag_scrap_qty.Text
        Else
            intPallet_flag_scrap_qty = "0"
        End If

        ' Field order matters to the receiver: machine, card, printer, production, scrap, good,
        ' flag number, order, part, description, company. It ends with a "*counter/pallet*"
        ' marker. For example, intBatch_counter = 3 and intPallet_flag = 5 give "*3/4*;".
        strTPC_msg = "PRINT_PALLET_FLAG;" & strMachine_id & ";" & r_cardno(intPallet_no) & ";" & strPallet_flag_printer & ";" & intPallet_flag_prod_qty & ";" & intPallet_flag_scrap_qty & ";" & intPallet_flag_qty & ";" & intPallet_flag.ToString & ";" & r_porder(intPallet_no) & ";" & r_part_no(intPallet_no) & ";" & r_part_description(intPallet_no) & ";" & StrCompany_id & ";*" & intBatch_counter.ToString & "/" & strPallet_no & "*;"

        'reused send fixture indata function
        If Not TCPServer.TCPSend(strIP_fensavo_collector, strTPC_msg, 40000, 40000) Then
            ' A failed send only shows a warning. The method still goes on to switch tabs.
            MsgBox(tlFensavo.Tl(1071) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(628))
        End If

        show_tab(False)
    End Sub

    ''' <summary>
    ''' Opens the reprint history dialog in one of two setups, chosen by the SF90 status. The SF367
    ''' status is passed to the constructor either way.
    ''' </summary>
    Private Sub btnPallet_flag_reprint_Click(sender As Object, e As EventArgs) Handles btnPallet_flag_reprint.Click
        Dim pallet_flag_reprint As frmPallet_flag_history = New frmPallet_flag_history(machine_id, IIf(special_function367_status = "active", True, False))
        Try
            ' Without SF90, the dialog gets the collector address and the translation object and
            ' takes this form's size.
            If special_function90_status <> "active" Then
                pallet_flag_reprint.sf308_active = IIf(special_function308_status = "active", True, False)
                pallet_flag_reprint.strIP_fensavo_collector = strIP_fensavo_collector
                pallet_flag_reprint.objTranslation = tlFensavo
                pallet_flag_reprint.StartPosition = FormStartPosition.CenterScreen
                pallet_flag_reprint.Size = Me.Size
                pallet_flag_reprint.ShowDialog()
                pallet_flag_reprint.Dispose()
            Else
                ' With SF90, SF308 is forced off and the dialog gets the pallet-flag printer. It
                ' opens at a fixed 800x600 instead.
                pallet_flag_reprint.sf308_active = False
                pallet_flag_reprint.SF90_active = True
                pallet_flag_reprint.Size = New Size(800, 600)
                pallet_flag_reprint.pallet_flag_printer = strPallet_flag_printer
                pallet_flag_reprint.StartPosition = FormStartPosition.CenterScreen
                pallet_flag_reprint.ShowDialog()
                pallet_flag_reprint.Dispose()
            End If
            back_to_main_tab.Enabled = False
        Catch ex As Exception
            logg("Errors occurred in btnPallet_flag_reprint_Click, message : " & ex.Message & "", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            pallet_flag_reprint.Dispose()
        Finally
            ' Finally always leaves back_to_main_tab enabled, whether the dialog closed normally
            ' or threw.
            back_to_main_tab.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' When SF313 is active, the handler returns at once. Neither the good quantity nor the mirror
    ''' box is updated.
    ''' </summary>
    Private Sub txtPallet_flag_scrap_qty_TextChanged(sender As Object, e As EventArgs) Handles txtPallet_flag_scrap_qty.TextChanged
        Try
            If special_function313_status = "active" Then
                Exit Sub
            End If
        Catch ex As Exception
        End Try

        Try


            'If qty is set on sf13 on, then do not subtract scrap from prod qty
            If special_function13_status <> "active" Then
                ' The text boxes are subtracted through Visual Basic's implicit string-to-number
                ' conversion. For example, prod "100" and scrap "7" give good "93". This handler
                ' checks SF13 but not SF285, so under SF285 a scrap change still recomputes good.
                If IsNumeric(txtPallet_flag_prod_qty.Text) AndAlso IsNumeric(txtPallet_flag_scrap_qty.Text) Then
                    txtPallet_flag_good_qty.Text = txtPallet_flag_prod_qty.Text - txtPallet_flag_scrap_qty.Text
                End If
            End If
            ' The scrap value is copied to the second scrap box even when good was not
            ' recalculated.
            txtPallet_flag_scrap_qty_2.Text = txtPallet_flag_scrap_qty.Text
        Catch ex As Exception
            logg("Errors occurred in txtPallet_flag_scrap_qty_TextChanged, message : " & ex.Message & "", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Fills lstFunctions with one line per row of the "object_stop_reasons" table returned by the
    ''' functions call. Each line holds the trimmed description, 600 spaces, a colon and the trimmed
    ''' stop code.
    ''' </summary>
    Private Sub load_functions()
        Dim ds As DataSet
        Dim strTemp As String
        Dim intRow As Integer = 0

        Try
            If BolProxy Then objws = webservicelocal_proxy()
            ds = objws.fensavo_get_functions(StrCompany_id, StrCompany_key)
            ' A Nothing dataset leaves the existing list untouched. The list is cleared only when
            ' new data has arrived.
            If Not ds Is Nothing Then
                lstFunctions.Items.Clear()
                For Each Row As DataRow In ds.Tables("object_stop_reasons").Rows
                    ' Rows are read through the intRow counter rather than the loop variable. The
                    ' counter rises in step with the loop, so both point at the same row.
                    strTemp = Trim(ds.Tables("object_stop_reasons").Rows(intRow)("stop_description")) & Space(600) & ":" & Trim(ds.Tables("object_stop_reasons").Rows(intRow)("stop_code"))
                    lstFunctions.Items.Add(strTemp)
                    intRow = intRow + 1
                Next
                ' The down button is enabled only when 10 or more rows were loaded. This method
                ' never disables it.
                If intRow > 9 Then
                    btnFunctions_down.Enabled = True
                End If
            End If
        Catch ex As Exception
            logg("Error load_functions(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub btnFunctions_up_Click(sender As Object, e As EventArgs) Handles btnFunctions_up.Click
        Dim wanted_function As Integer
        Dim functions_total_no As Integer

        ' SelectedIndex is -1 when nothing is selected. In that case the first item is selected
        ' instead of moving.
        wanted_function = lstFunctions.SelectedIndex
        functions_total_no = lstFunctions.Items.Count
        If functions_total_no = 0 Then Exit Sub
        If wanted_function = -1 Then
            lstFunctions.SelectedIndex = 0
            Exit Sub
        End If
        ' At index 0 nothing changes, so the selection stops at the top. For example, 3 items with
        ' index 2 selected moves to 1.
        If wanted_function <= functions_total_no - 1 And wanted_function > 0 Then
            lstFunctions.SelectedIndex = wanted_function - 1
        Else
            Exit Sub
        End If
    End Sub

    Private Sub btnFunctions_down_Click(sender As Object, e As EventArgs) Handles btnFunctions_down.Click
        Dim wanted_function As Integer
        Dim functions_total_no As Integer
        wanted_function = lstFunctions.SelectedIndex
        functions_total_no = lstFunctions.Items.Count
        If functions_total_no = 0 Then Exit Sub
        If wanted_function = -1 Then
            lstFunctions.SelectedIndex = 0
            Exit Sub
        End If
        ' Moves one step down unless the last item is already selected. For example, 3 items with
        ' index 1 selected moves to 2, while index 2 stays put.
        If wanted_function < functions_total_no - 1 Then
            lstFunctions.SelectedIndex = wanted_function + 1
        End If
    End Sub

    Private Sub btnFunctions_cancel_Click(sender As Object, e As EventArgs) Handles btnFunctions_cancel.Click
        back_to_main_tab.Enabled = False
        back_to_main_tab.Enabled = True
        ' Leaves back_to_main_tab enabled and then calls show_tab(False), the same call the old
        ' reprint routine ends with.
        show_tab(False)
    End Sub
    Private Sub txtPallet_flag_prod_qty_TextChanged(sender As Object, e As EventArgs) Handles txtPallet_flag_prod_qty.TextChanged
        Try
            ' The recalculation further down skips SF285, so this copy stays.
            If special_function285_status = "active" Then
                ' When SF285 is active, good simply mirrors production, whatever the scrap.
                txtPallet_flag_good_qty.Text = txtPallet_flag_prod_qty.Text
            End If

            txtPallet_flag_prod_qty_2.Text = txtPallet_flag_prod_qty.Text
            ' This runs only when neither SF13 nor SF285 is active, so a numeric prod and scrap
            ' leave good = prod - scrap, keeping any fractional part.
            If special_function13_status <> "active" AndAlso special_function285_status <> "active" AndAlso IsNumeric(txtPallet_flag_prod_qty.Text) AndAlso IsNumeric(txtPallet_flag_scrap_qty.Text) Then
                ' For example, prod "10.5" and scrap "2" give good "8.5".
                txtPallet_flag_good_qty.Text = CDbl(txtPallet_flag_prod_qty.Text) - CDbl(txtPallet_flag_scrap_qty.Text)
            End If

        Catch ex As Exception
            logg("Errors occurred in txtPallet_flag_prod_qty_TextChanged, message : " & ex.Message & "", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Each tick is skipped until bolApp_started is set, and whenever SF99 is active. Otherwise the
    ''' warning check runs only if show_warning_if_allowed accepts the current tab.
    ''' </summary>
    Private Sub tmrControl_Tick(sender As Object, e As EventArgs) Handles tmrControl.Tick
        If Not bolApp_started Then Exit Sub
        If special_function99_status = "active" Then Exit Sub
        If show_warning_if_allowed(tabeTouch.SelectedTab) Then
            If bolbgwLogging Then logg("*** tmrControl_Tick entered ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Try
                ' The timer is stopped while check_warnings runs. Re-enabling it sits outside the
                ' Try, so the timer restarts even after a logged exception.
                tmrControl.Enabled = False
                check_warnings()
            Catch ex As Exception
                logg("Errors occurred in tmrControl_Tick, message : " & ex.Message & "", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
            tmrControl.Enabled = True
            If bolbgwLogging Then logg("*** tmrControl_Tick exited ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End If
    End Sub

    Private Sub check_warnings()
        Try
            ' Starts the warning worker only when it is idle. A tick that arrives during a run is
            ' dropped instead of queued.
            If Not bgwWarnings.IsBusy Then bgwWarnings.RunWorkerAsync()
        Catch ex As Exception
            logg("Errors occurred in check_warnings, message : " & ex.Message & "", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Sets the warning button text, colours and flash state from row 0 of table 0. An empty
    ''' dataset throws, which is caught and logged.
    ''' </summary>
    Private Sub show_sf119_warning(ByRef ds As DataSet)
        Dim strTime_left As String

        Try
            'Load from ts_post_rec_download InProcess field instead of from function 1105, pooling time is long but this gives always the correct value
            intStop_countdown_time = get_stop_countdown_time()
            ' A current_stop_reason of "-" with a numeric duration shows the dataset duration
            ' under two translated labels. A non-numeric duration leaves the text empty.
            If ds.Tables(0).Rows(0).Item("current_stop_reason") = "-" And IsNumeric(ds.Tables(0).Rows(0).Item("calendar_stop_time_duration")) Then
                strTime_left = tlFensavo.Tl(1003) & vbCrLf & tlFensavo.Tl(389) & vbCrLf & time_format_stop_reason(ds.Tables(0).Rows(0).Item("calendar_stop_time_duration"), False)
            ElseIf ds.Tables(0).Rows(0).Item("current_stop_reason") <> "-" And IsNumeric(ds.Tables(0).Rows(0).Item("calendar_stop_time_duration")) Then

                ' During a stop, the remaining or overrun time comes from the shared
                ' dblCurrent_stop_calendar_duration, not from the dataset. For example, countdown
                ' 600 and duration 450 shows 150 under label 2822. A duration of 700 shows 100
                ' under label 389.
                If intStop_countdown_time - dblCurrent_stop_calendar_duration > 0 Then
                    strTime_left = ds.Tables(0).Rows(0).Item("stop_description") & vbCrLf & tlFensavo.Tl(2822) & vbCrLf & time_format_stop_reason(intStop_countdown_time - dblCurrent_stop_calendar_duration, False)
                Else
                    strTime_left = ds.Tables(0).Rows(0).Item("stop_description") & vbCrLf & tlFensavo.Tl(389) & vbCrLf & time_format_stop_reason(dblCurrent_stop_calendar_duration - intStop_countdown_time, False)
                End If
            Else
                strTime_left = ""
            End If
            If show_warning_if_allowed(tabeTouch.SelectedTab) Then

                btnWarning.Text = strTime_left
                strWarning = "SF119"
                lblWarning_head.Text = tlFensavo.Tl(756)

                If (ds.Tables(0).Rows(0).Item("current_stop_reason") = "-") Then
                    btnWarning.BackColor = Color.Yellow
                Else
                    btnWarning.BackColor = choose_chart_color(ds.Tables(0).Rows(0).Item("stop_reason_color"))
                End If

                ' The text colour follows the background so it stays readable: white on dark
                ' colours, black otherwise.
                If color_is_dark(btnWarning.BackColor) Then
                    btnWarning.ForeColor = Color.White
                Else
                    btnWarning.ForeColor = Color.Black
                End If

                ' Flashing starts only when a positive countdown is exceeded by the dataset
                ' duration. For example, countdown 600 and duration 650 gives -50, so the flash
                ' timer turns on. A countdown of 0 always stops it.
                If (get_stop_countdown_time() - ds.Tables(0).Rows(0).Item("calendar_stop_time_duration")) < 0 And get_stop_countdown_time() > 0 Then
                    If Not tmrFlash_warning.Enabled Then tmrFlash_warning.Enabled = True
                Else
                    If tmrFlash_warning.Enabled Then tmrFlash_warning.Enabled = False
                End If
                tabeTouch.SelectTab(tabpWarning)
                tabeTouch.Refresh()
            End If
        Catch ex As Exception
            logg("Errors occurred in show_sf119_warning, message : " & ex.Message & "", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Compares the web-service clock with the local clock and stores the difference in the shared
    ''' objTime_diff. The result is logged with the optional strPhase prefix.
    ''' </summary>
    Private Sub update_system_time(Optional ByVal strPhase As String = "")
        Dim objLocal_system_time As SYSTEMTIME
        ' Declared without a type, so the returned value is used late-bound. It must expose Year
        ' through Second.
        Dim objws_time

        If BolProxy Then objws = webservicelocal_proxy()

        Try
            objws_time = objws.fensavo_get_ws_time(StrCompany_id, StrCompany_key)

            objLocal_system_time.Year = DatePart(DateInterval.Year, Now)
            objLocal_system_time.Month = DatePart(DateInterval.Month, Now)
            objLocal_system_time.Day = DatePart(DateInterval.Day, Now)
            objLocal_system_time.Hour = DatePart(DateInterval.Hour, Now)
            objLocal_system_time.Minute = DatePart(DateInterval.Minute, Now)
            objLocal_system_time.Second = DatePart(DateInterval.Second, Now)
            ' Each field is subtracted on its own and never carried over. For example, local
            ' 10:00:05 against service 09:59:58 gives Hour 1, Minute -59 and Second -53.
            With objTime_diff
                .Year = objLocal_system_time.Year - objws_time.Year
                .Month = objLocal_system_time.Month - objws_time.Month
                .Day = objLocal_system_time.Day - objws_time.Day
                .Hour = objLocal_system_time.Hour - objws_time.Hour
                .Minute = objLocal_system_time.Minute - objws_time.Minute
                .Second = objLocal_system_time.Second - objws_time.Second
            End With

            logg(strPhase & "Update_system_time was called : Diffirence in ws/local clock was " & objTime_diff.Second & " seconds, " & objTime_diff.Minute & " minutes, " & objTime_diff.Hour & " hours, " & objTime_diff.Day & " days." & vbCrLf &
            "WS-time: " & objws_time.Year & "-" & objws_time.Month & "-" & objws_time.Day & " " & objws_time.Hour & ":" & objws_time.Minute & ":" & objws_time.Second & vbCrLf &
            "Local-time: " & objLocal_system_time.Year & "-" & objLocal_system_time.Month & "-" & objLocal_system_time.Day & " " & objLocal_system_time.Hour & ":" & objLocal_system_time.Minute & ":" & objLocal_system_time.Second, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Catch ex As Exception
            ' The stack trace is logged here, unlike the other handlers. A failed service call
            ' leaves objTime_diff as it was before.
            logg("Errors occurred in update_system_time, message : " & ex.Message & vbCrLf & ex.StackTrace, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
