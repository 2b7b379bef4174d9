' Menu, picture and tab handlers of the touch-screen form, plus small helpers they call. Most of
' them call the web-service client objws or a JSON request wrapper to restart orders with new
' manning factors, start orders by card number, revert cancellations, verify reported quantities
' and push process values. Results are shown with short-lived message forms or message boxes.
' Shared selection strings and module arrays such as r_cardno, r_insatser and p_part_type_id must
' be filled before the menu handlers read them. Feature switches are strings compared with
' "active", and most handlers log exceptions instead of rethrowing them.
Imports System.ComponentModel
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices.ComTypes
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Filtering.Templates
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository
Imports Excel = Microsoft.Office.Interop.Excel
Imports dratenex.modShared
Imports dratenex.modStart
Imports Newtonsoft.Json
Imports dratenex.FensavoJsonFunctions
Imports dratenex.FensavoJsonHelper
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Message for a failed card-number start; other_menu_SF184_Click shows it once and then clears
    ''' it, and falls back to a fixed text when it is empty.
    ''' </summary>
    Private strSF184_error_message As String
    ''' <summary>
    ''' Time of the last pass through the five-minute gate in bgwSF88_DoWork; it starts at Date's
    ''' default, so the first run always passes.
    ''' </summary>
    Private dtSF88_last_run As Date
    ''' <summary>
    ''' Card number typed for the SF184 start; start_sf184_work_order clears it only after a
    ''' successful start.
    ''' </summary>
    Private strSF184_card_no As String
    ''' <summary>
    ''' Only the value "active" turns on the service check in verify_SF192_reporting.
    ''' </summary>
    Private special_function192_status As String
    ''' <summary>
    ''' When this is empty, the bring-to-front timer raises the form; any other value leaves the
    ''' window order alone.
    ''' </summary>
    Private special_function223_status As String
    ''' <summary>
    ''' Only the value "active" turns on the service check in verify_SF349_reporting.
    ''' </summary>
    Private special_function349_status As String
    ''' <summary>
    ''' Re-entry guard for the cycle-factor TextChanged handler, because assigning Text inside it
    ''' raises TextChanged again.
    ''' </summary>
    Private bolSF180_cycle_factor_updating As Boolean

    ''' <summary>
    ''' Fetches the current run and setup manning factors for the selected card and shows them in a
    ''' dialog. A restart with new data is sent only when a value was changed. The shared client's
    ''' timeout is raised for that call and restored in Finally, and the running-order list is
    ''' reloaded afterwards.
    ''' </summary>
    Private Sub other_menu_SF175_Click(sender As Object, e As EventArgs) Handles other_menu_SF175.Click, tsmiChange_manning.Click
        Dim suggestion As New frmSF175_enter_manning_factor
        Dim ds_sql_data As New DataSet
        Dim intSF175_selected_rownum As Integer = selected_running
        Dim strSelected_card_no As String = strLast_card_no_selected
        Dim strReturn_message As String = ""
        Dim bolRestart_sent As Boolean = False
        ' Saved so the Finally block restores the shared client's timeout even when the restart
        ' call throws.
        Dim intSaved_ws_time_out As Integer = objws.Timeout
        Try
            ' The card number comes from r_cardno(1), which overrides strLast_card_no_selected;
            ' with no entry there a three-second message appears and nothing is fetched.
            If Not IsNothing(r_cardno) AndAlso Not IsNothing(r_cardno(1)) Then strSelected_card_no = r_cardno(1) Else show_three_second_message(tlFensavo.Tl(4399), Me) : Exit Sub

            ds_sql_data = objws.fensavo_get_man_factor_SF175(StrCompany_id, StrCompany_key, p_order_no, strSelected_card_no)

            If ds_is_valid(ds_sql_data) Then
                suggestion = New frmSF175_enter_manning_factor
                ' Only the first row of the first table is used, and both values seed the dialog.
                suggestion.suggested_man_factor_run = ds_sql_data.Tables(0).Rows(0)("man_factor_run")
                suggestion.suggested_man_factor_setup = ds_sql_data.Tables(0).Rows(0)("man_factor_setup")
                suggestion.restart_mode = True
                suggestion.ShowDialog()
                ' A negative factor after the dialog closes counts as cancel; Exit Sub runs the
                ' Finally block and skips the reload further down.
                If suggestion.suggested_man_factor_run < 0 Or suggestion.suggested_man_factor_setup < 0 Then Exit Sub

                ' When both values equal the fetched ones, no restart is sent and bolRestart_sent
                ' stays False, so no error box appears.
                If suggestion.suggested_man_factor_run <> ds_sql_data.Tables(0).Rows(0)("man_factor_run") Or suggestion.suggested_man_factor_setup <> ds_sql_data.Tables(0).Rows(0)("man_factor_setup") Then
                    Dim arr(1) As String
                    ' Each entry is "field;value" with any comma decimal turned into a point, e.g.
                    ' 1,5 on a comma-decimal culture becomes "man_factor_run;1.5".
                    arr(0) = "man_factor_run" & ";" & suggestion.suggested_man_factor_run.ToString.Replace(",", ".")
                    arr(1) = "man_factor_setup" & ";" & suggestion.suggested_man_factor_setup.ToString.Replace(",", ".")
                    objws.Timeout = 60000
                    ' Set before the call, so an exception inside it still counts as sent;
                    ' strReturn_message then stays "" and the error box below appears.
                    bolRestart_sent = True
                    strReturn_message = objws.fensavo_restart_order_with_new_data(modShared.StrCompany_id, modShared.StrCompany_key, strMachine_id, strSelected_card_no, arr)
                    ' The SF270 form reloads only when that feature is active and the form still
                    ' exists and is not disposed.
                    If special_function270_status = "active" AndAlso Not IsNothing(objSF270) AndAlso Not objSF270.IsDisposed Then
                        objSF270.LoadSqlValues()
                    End If
                End If
            Else
                ' No valid factor data for this card.
                show_three_second_message(tlFensavo.Tl(4069), Me)
            End If
        Catch ex As Exception
            logg("Errors occurred in other_menu_SF175_Click, message : " & ex.Message)
        Finally
            objws.Timeout = intSaved_ws_time_out
        End Try

        ' Kept apart from the first block so a failure there still reaches the result check and
        ' the reload.
        Try


            ' Message 5978 is shown only when the restart call was sent and did not answer "OK";
            ' the comparison ignores case.
            If bolRestart_sent AndAlso UCase(strReturn_message) <> "OK" Then
                ' Style 0 + 16 is an OK button with the critical icon.
                MsgBox(tlFensavo.Tl(5978), 0 + 16, StrApp)
            End If
        Catch ex As Exception
        End Try

        Try
            ' Reached only when the first block did not Exit Sub, so a cancelled dialog or a
            ' missing card skips the reload.
            read_running_orders(0)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Asks the JSON service who is signed in at machine_id. It returns the trimmed employee
    ''' number, or "" when the call code is not 0, the data set is not valid, the value is DBNull or
    ''' an exception occurs.
    ''' </summary>
    Public Function get_SF178_employee_no() As String
        Dim ds_sql_data As New DataSet
        Try
            Dim j As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_signed_in_at_machine)
            j.AddValue("machine_id", machine_id)
            Dim jret = j.Execute

            If jret.call_code = 0 Then ds_sql_data = jret.GetReturnValue

            If ds_is_valid(ds_sql_data) Then
                ' With more than one employee signed in the choice is ambiguous, so "" is returned
                ' and set_employee leaves the box for manual entry.
                If ds_sql_data.Tables(0).Rows.Count > 1 Then
                    Return ""
                Else
                    Return IIf(IsDBNull(ds_sql_data.Tables(0).Rows(0).Item("employee_number")), "", Trim(ds_sql_data.Tables(0).Rows(0).Item("employee_number").ToString))
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in get_SF178_employee_no, message : " & ex.Message)
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' When special_function58 is "active", divides the quantity by r_insatser(1), or multiplies
    ''' when bolInvert is set, and rounds to a whole number with CInt, which rounds halves to even:
    ''' 10 / 4 = 2.5 gives 2 and 14 / 4 = 3.5 gives 4. Otherwise it rounds to two decimals.
    ''' </summary>
    Public Function alternative_unit_recalc_factor_adjusted_qty(number As Double, Optional bolInvert As Boolean = False) As Double
        'Beroende på inställning i special_function58 så kan antal återstående värden rundas till heltal eller visas till två decimaler
        Try
            If Not IsNothing(r_insatser) Then
                ' A zero quantity skips the conversion and returns Math.Round(0, 2) = 0. If
                ' r_insatser has fewer than two elements the index throws, is logged, and 0 is
                ' returned.
                If special_function58_status = "active" And number <> 0 And Not IsNothing(r_insatser(1)) Then 'special_function58_status = active skall rundas
                    If r_insatser(1) > 0 Then
                        If bolInvert Then
                            ' Inverted direction, e.g. 3 * 4 = 12.
                            Return CInt(number * r_insatser(1))
                        Else
                            Return CInt(number / r_insatser(1))
                        End If
                    Else
                        ' A factor of zero or below leaves the Try without dividing, so the
                        ' function returns 0.
                        Exit Try
                    End If
                Else
                    Return Math.Round(number, 2)
                End If
            Else
                Return Math.Round(number, 2)
            End If
        Catch ex As Exception
            logg("Errors occurred in present_good_qty, message : " & ex.Message)
        End Try
        ' Reached after an exception or a non-positive factor.
        Return 0
    End Function

    Private Sub txtStart_orders_by_parts_SF6_unit_qty_GotFocus(sender As Object, e As EventArgs) Handles txtStart_orders_by_parts_SF180_cycle_factor.GotFocus
        ' Marks the cycle-factor box as the focused field for code that reads strFokus.
        strFokus = "cycle_factor"
    End Sub

    ''' <summary>
    ''' On the start-by-parts tab any text change replaces the box's text with the value from
    ''' get_user_input_numerical. The guard flag stops the assignment from re-entering the handler;
    ''' on other tabs the text is left unchanged.
    ''' </summary>
    Private Sub txtStart_orders_by_parts_SF6_unit_qty_TextChanged(sender As Object, e As EventArgs) Handles txtStart_orders_by_parts_SF180_cycle_factor.TextChanged


        If bolSF180_cycle_factor_updating Then Exit Sub
        If tabeTouch.SelectedTab.Name = "tabpStart_order_by_parts" Then
            bolSF180_cycle_factor_updating = True
            Try
                txtStart_orders_by_parts_SF180_cycle_factor.Text = get_user_input_numerical(txtStart_orders_by_parts_SF180_cycle_factor, tlFensavo.Tl(4110))
            Finally
                ' Resetting in Finally keeps the box responsive even if the input helper throws.
                bolSF180_cycle_factor_updating = False
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Acts only on the employee tab. It clears the box and, when SF178 is active and exactly one
    ''' employee is signed in, fills in that number and presses OK; in every other case it focuses
    ''' the box for typing.
    ''' </summary>
    Private Sub set_employee()
        Try
            Select Case tabeTouch.SelectedTab.Name
                Case "tabpEmployee"
                    txtEmployee.Text = ""
                    If special_function178_status = "active" Then
                        txtEmployee.Text = get_SF178_employee_no()

                        If Trim(txtEmployee.Text) <> "" Then
                            ' Lets the box show the filled-in number before the OK handler runs.
                            Application.DoEvents()
                            btnEmployee_ok.PerformClick()
                        Else
                            txtEmployee.Focus()
                        End If
                    Else
                        txtEmployee.Focus()
                    End If
            End Select
        Catch ex As Exception
            logg("Errors occurred in set_employee, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for a card number on the on-screen keyboard and tries to start that order. On failure
    ''' it shows the stored error message once, or a fixed message box when none is stored.
    ''' </summary>
    Private Sub other_menu_SF184_Click(sender As Object, e As EventArgs) Handles other_menu_SF184.Click
        Try
            'Enter Card_no 
            Dim KB As New frmKeyboard
            KB.show_input_form(strSF184_card_no, "tabpInput_long_text", tlFensavo, , , 50, tlFensavo.Tl(1767), tlFensavo.Tl(4241))
            ' Empty input, such as a cancelled keyboard, does nothing.
            If Not String.IsNullOrEmpty(strSF184_card_no) Then
                logg("frmetouch - other_menu_SF184_Click, trying to start order with card_no: " & strSF184_card_no)
                If Not start_sf184_work_order(strSF184_card_no) Then
                    If strSF184_error_message <> "" Then
                        show_three_second_message(strSF184_error_message, ctrParent:=Parent)
                        strSF184_error_message = ""
                    Else
                        MsgBox("Hittar ingen tillverkningsorder med rapportnummer " & strSF184_card_no & ". Ingen order kunde startas.", vbExclamation, tlFensavo.Tl(1189))
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmEtouch - other_menu_SF184_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when start_work_order_by_card_no succeeds. It then refreshes the planned
    ''' and running orders, switches to the order tab and clears the stored card number; an
    ''' exception is logged and gives False.
    ''' </summary>
    Private Function start_sf184_work_order(card_no As String) As Boolean
        Try
            If start_work_order_by_card_no(card_no) Then
                update_planned_and_running_orders()
                tabeTouch.SelectTab(tabpOrder)
                strSF184_card_no = ""
                Return True
            End If
        Catch ex As Exception
            logg("Exception in frmetouch - start_sf184_work_order, message: " & ex.Message)
        End Try
        Return False
    End Function

    Private Sub btnEmployee_oo_Click(sender As Object, e As EventArgs) Handles btnEmployee_oo.Click
    End Sub

    ''' <summary>
    ''' Joins the card_no values of the selected historical rows into one semicolon-separated string
    ''' and asks the service to revert their cancellation. A centered message shows success or
    ''' failure, and on "OK", in any letter case, the order view is reopened.
    ''' </summary>
    Private Sub btnCacnel_cancellation_Click(sender As Object, e As EventArgs) Handles btnCacnel_cancellation.Click
        Dim strCard_no As String = ""
        Dim strReturn_msg As String
        Try
            'Samling av kortnummer
            For Each r As DataRow In ucHistorical_orders.get_selected_rows
                strCard_no += r("card_no").ToString & ";"
            Next
            ' With no selection the string is empty and nothing is sent; two rows 101 and 102 give
            ' "101;102;", which the next step trims to "101;102".
            If Len(strCard_no) > 1 Then
                'Ta bort sista ; och gör WS-anrop
                strCard_no = strCard_no.Substring(0, Len(strCard_no) - 1)
                strReturn_msg = objws.fensavo_revert_cancellation(StrCompany_id, StrCompany_key, strCard_no)
                Dim message As New frmThree_second_message
                With message
                    With message
                        .StartPosition = FormStartPosition.CenterScreen
                        .text_align = "middlecenter"
                        .Size = New Point(285, 100)
                        With .lblMessage
                            .Font = New Font("Microsoft Sans Serif", 14.25, FontStyle.Bold)
                        End With
                        .header = ""
                        If UCase(strReturn_msg) = "OK" Then
                            .message = tlFensavo.Tl(3960)
                            ' Reuses the show-order menu handler with Nothing arguments to refresh
                            ' the view.
                            other_menu_show_order_Click(Nothing, Nothing)
                        Else
                            .message = tlFensavo.Tl(465)
                        End If
                    End With
                    ' Shown modeless, so the handler returns at once.
                    .Show()
                End With
            End If


        Catch ex As Exception
            logg("Errors occurred in btnCancel_cancellation_Click, message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' True only when the current tab is one of five order-related tabs: order, historical,
    ''' planned, running or the alternative start page; any other tab or an exception gives False.
    ''' </summary>
    Public Function verify_eTouch_quantity_reporting() As Boolean
        Try
            If tabeTouch.SelectedTab.Name <> tabpOrder.Name And tabeTouch.SelectedTab.Name <> tabpHistorical_orders.Name And tabeTouch.SelectedTab.Name <> tabpSF99_planned_orders.Name And tabeTouch.SelectedTab.Name <> tabpRunning_orders.Name And tabeTouch.SelectedTab.Name <> tabpAlternative_startpage.Name Then
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            logg("Errors occurred in verify_eTouch_quantity_reporting, message : " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns False with a warning only when SF192 is active and the service answers False. An
    ''' inactive feature, an accepted quantity or an exception all return True, so reporting goes
    ''' on.
    ''' </summary>
    Public Function verify_SF192_reporting(ByVal strCard_no As String, ByVal good_qty As Double) As Boolean
        Try
            If special_function192_status = "active" AndAlso Not objws.fensavo_verify_SF192_qty_reporting(StrCompany_id, StrCompany_key, strMachine_id, strCard_no, good_qty) Then

                Dim message As New frmThree_second_message
                message.message = tlFensavo.Tl(4432) & vbCrLf & tlFensavo.Tl(4433)
                message.Font = New Font("Microsoft Sans Serif", 14.25, FontStyle.Bold)
                message.text_align = "middlecenter"
                message.Size = New Point(285, 100)
                message.parent_control = Me
                message.Show()
                Return False
            End If
        Catch ex As Exception
            logg("Errors occurred in verify_SF192_reporting, message : " & ex.Message)
        End Try
        Return True
    End Function

    ''' <summary>
    ''' The service answer is used the other way round here: True from the service shows the warning
    ''' and returns False. An exception also returns False, unlike verify_SF192_reporting; the
    ''' message is larger and gets a delay of 6000.
    ''' </summary>
    Public Function verify_SF349_reporting(ByVal strCard_no As String, ByVal good_qty As Double) As Boolean
        Try
            If special_function349_status = "active" AndAlso objws.fensavo_verify_SF349_qty_reporting(StrCompany_id, StrCompany_key, strMachine_id, strCard_no, good_qty) Then

                Dim message As New frmThree_second_message
                message.message = tlFensavo.Tl(4432) & vbCrLf & tlFensavo.Tl(4433) & vbCrLf & "(" & tlFensavo.Tl(926) & ")"
                message.Font = New Font("Microsoft Sans Serif", 14.25, FontStyle.Bold)
                message.text_align = "middlecenter"
                message.Size = New Point(400, 200)
                message.parent_control = Me
                message.delay = 6000
                message.Show()
                message = Nothing
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            logg("Errors occurred in verify_SF192_reporting, message : " & ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Passes the print request to the service with "" as the third argument and returns the
    ''' service's string unchanged.
    ''' </summary>
    Public Function fensavo_print_pyramid_pallet_flag_via_ws(StrCompany_id As String, StrCompany_key As String, strWo As String, strOp As String, dblPallet_prod_qty As Double, strSign As String, intCopies As Integer, intPrinter_no As Integer) As String
        Dim ret As String = "Error"

        Try
            ' Printer number 0 becomes 2, and a copy count of 0 is sent as 1. Returns "Error"
            ' when the call throws.
            intPrinter_no = IIf(intPrinter_no = 0, 2, intPrinter_no)
            ret = objws.fensavo_print_pyramid_pallet_flag_via_ws(StrCompany_id, StrCompany_key, "", strWo, strOp, intPrinter_no, dblPallet_prod_qty, strSign, IIf(intCopies = 0, 1, intCopies))
        Catch ex As Exception
            logg("Errors occurred in fensavo_print_pyramid_pallet_flag_via_ws, message : " + ex.Message.ToString)
        End Try
        Return ret
    End Function

    ''' <summary>
    ''' Shows information box 4446 when the part type at the given index is "" or "-1"; an index
    ''' outside the array throws and is only logged.
    ''' </summary>
    Public Sub check_SF194_warning(iPlanned_order_started As Integer)
        Try

            ' In VB a Nothing element compares equal to "", so a missing part type also triggers
            ' the box.
            If Not IsNothing(p_part_type_id) AndAlso (p_part_type_id(iPlanned_order_started) = "" Or p_part_type_id(iPlanned_order_started) = "-1") Then MsgBox(tlFensavo.Tl(4446), 0 + 64, StrApp)

        Catch ex As Exception
            logg("Errors occurred in check_SF194_warning, message : " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Toggles bolSF196_clicked. When it becomes False the checked-flag picture is shown in front;
    ''' when True it is hidden and sent back. Either way the order view is refreshed through its
    ''' menu item.
    ''' </summary>
    Private Sub pbSF196_running_man_Click(sender As Object, e As EventArgs) Handles pbSF196_running_man.Click, pbSF196_checked_flag.Click
        Try
            bolSF196_clicked = IIf(bolSF196_clicked, False, True)
            'Visa bock och spring gubbein töper ut sig
            If Not bolSF196_clicked Then
                pbSF196_running_man.BorderStyle = BorderStyle.None
                pbSF196_checked_flag.BorderStyle = BorderStyle.None
                pbSF196_checked_flag.Visible = True
                pbSF196_checked_flag.BringToFront()
            Else
                pbSF196_running_man.BorderStyle = BorderStyle.None
                pbSF196_checked_flag.Visible = False
                pbSF196_checked_flag.SendToBack()
            End If
            other_menu_show_order.PerformClick()
        Catch ex As Exception
            logg("Errors occurred in pbSF196_running_man_Click, message : " & ex.Message)
        End Try
        ' Outside the Try, so the picture repaints even after an error.
        Me.pbSF196_running_man.Refresh()
    End Sub

    ''' <summary>
    ''' The Boolean argument is ignored; VB's relaxed delegate conversion lets the parameterless
    ''' method bind to this signature.
    ''' </summary>
    Delegate Sub delegate_refresh_etouch_running_order_externally(a As Boolean)
    ''' <summary>
    ''' Callable from any thread: off the UI thread it queues itself with BeginInvoke and returns
    ''' immediately; on the UI thread it runs the refresh-all click handler.
    ''' </summary>
    Public Sub refresh_etouch_running_order_externally()
        Try
            If InvokeRequired Then
                Dim d As New delegate_refresh_etouch_running_order_externally(AddressOf refresh_etouch_running_order_externally)
                Me.BeginInvoke(d, New Object() {True})
            Else
                picRefresh_all_running_orders_Click_1(Nothing, Nothing)
            End If
        Catch ex As Exception
            logg("Errors occurred in refresh_etouch_running_order_externally, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Setting TopMost briefly forces the form above other windows, and clearing it again keeps the
    ''' form from staying pinned on top.
    ''' </summary>
    Private Sub tmrBring_to_front_Tick(sender As Object, e As EventArgs) Handles tmrBring_to_front.Tick
        If special_function223_status = "" Then
            Me.TopMost = True
            Me.BringToFront()
            Me.TopMost = False
        End If
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and only moves dtSF88_last_run forward once at least five minutes
    ''' have passed, e.g. last run 10:00 and now 10:04 changes nothing.
    ''' </summary>
    Private Sub bgwSF88_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwSF88.DoWork
        If DateDiff(DateInterval.Minute, dtSF88_last_run, Now()) >= 5 Then
            dtSF88_last_run = Now()

        End If
    End Sub

#Region "SF88 dashboard"

    ''' <summary>
    ''' Runs on the UI thread after each worker pass and updates and shows the dashboard every time,
    ''' whether or not the five-minute gate passed.
    ''' </summary>
    Private Sub bgwSF88_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwSF88.RunWorkerCompleted
        Try
            update_sf88_values()
            ' Visa dashboarden
            show_SF88_dashboard()
        Catch ex As Exception
            logg("Errors occurred in frmeTouch - bgwSF88_RunWorkerCompleted, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' With SF197 active, one of two company ids and a Yes answer, builds rows of record_no,
    ''' last_process_value and new_value for the current machine and sends them with 0 as the last
    ''' argument. Other machine ids add no rows; whether anything is then sent depends on
    ''' ds_is_valid.
    ''' </summary>
    Private Sub pbSF174_Click(sender As Object, e As EventArgs) Handles pbSF174_1.Click, pbSF174_2.Click
        Try


            If special_function197_status = "active" Then
                'UIP-024 / UIP-026
                If StrCompany_id = "5011" Or StrCompany_id = "1001" Then
                    If MessageBox.Show("Vill du tvinga maskin att läsa recept?", "Recept", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                        Dim ds_src As New DataSet
                        Dim dt_src As New DataTable
                        Dim drow_src As DataRow
                        ' Columns added by name only are String columns, so the numbers below are
                        ' stored as text.
                        dt_src.Columns.Add("record_no")
                        dt_src.Columns.Add("last_process_value")
                        dt_src.Columns.Add("new_value")

                        Select Case strMachine_id
                            ' Each listed machine gets two rows in a fixed order, with
                            ' last_process_value always DBNull.
                            Case "100"
                                drow_src = dt_src.NewRow
                                drow_src("record_no") = 263
                                drow_src("last_process_value") = DBNull.Value
                                drow_src("new_value") = 1
                                dt_src.Rows.Add(drow_src)

                                drow_src = dt_src.NewRow
                                drow_src("record_no") = 264
                                drow_src("last_process_value") = DBNull.Value
                                drow_src("new_value") = 2
                                dt_src.Rows.Add(drow_src)
                            Case "1506"
                                drow_src = dt_src.NewRow
                                drow_src("record_no") = 4
                                drow_src("last_process_value") = DBNull.Value
                                drow_src("new_value") = 0
                                dt_src.Rows.Add(drow_src)

                                drow_src = dt_src.NewRow
                                drow_src("record_no") = 3
                                drow_src("last_process_value") = DBNull.Value
                                drow_src("new_value") = 1
                                dt_src.Rows.Add(drow_src)
                            Case "1404"
                                drow_src = dt_src.NewRow
                                drow_src("record_no") = 245
                                drow_src("last_process_value") = DBNull.Value
                                drow_src("new_value") = 0
                                dt_src.Rows.Add(drow_src)

                                drow_src = dt_src.NewRow
                                drow_src("record_no") = 244
                                drow_src("last_process_value") = DBNull.Value
                                drow_src("new_value") = 1
                                dt_src.Rows.Add(drow_src)
                            Case "1405"
                                drow_src = dt_src.NewRow
                                drow_src("record_no") = 305
                                drow_src("last_process_value") = DBNull.Value
                                drow_src("new_value") = 0
                                dt_src.Rows.Add(drow_src)

                                drow_src = dt_src.NewRow
                                drow_src("record_no") = 304
                                drow_src("last_process_value") = DBNull.Value
                                drow_src("new_value") = 1
                                dt_src.Rows.Add(drow_src)
                        End Select
                        ds_src.Tables.Add(dt_src)
                        If ds_is_valid(ds_src) Then objws.fensavo_update_editeable_process_values_3_0_S(StrCompany_id, StrCompany_key, strMachine_id, ds_src, 0)
                    End If
                End If
            End If

        Catch ex As Exception
            logg("Errors occurred in frmeTouch - pbSF174_Click, message: " & ex.Message)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Copies the work order, card number and operation of a clicked planned or running row into
    ''' the shared selection strings that the menu handlers read. A missing column keeps the
    ''' previous value, and other type strings are ignored. Any exception, such as a DBNull cast to
    ''' String, is swallowed and stops the remaining assignments.
    ''' </summary>
    Public Sub running_planned_order_clicked(strType As String, dr As DataRowView, rowindex As Integer)
        Try
            Select Case strType
                Case "planned"
                    If dr.Row.Table.Columns.Contains("work_order_no") Then strLast_wo_selected = dr("work_order_no")
                    If dr.Row.Table.Columns.Contains("card_no") Then strLast_card_no_selected = dr("card_no")
                    If dr.Row.Table.Columns.Contains("op_number") Then strLast_op_selected = dr("op_number")
                Case "running"
                    If dr.Row.Table.Columns.Contains("work_order_no") Then strLast_wo_selected = dr("work_order_no")
                    If dr.Row.Table.Columns.Contains("card_no") Then strLast_card_no_selected = dr("card_no")
                    If dr.Row.Table.Columns.Contains("op_number") Then strLast_op_selected = dr("op_number")

                Case Else
            End Select
        Catch
        End Try
    End Sub
End Class
