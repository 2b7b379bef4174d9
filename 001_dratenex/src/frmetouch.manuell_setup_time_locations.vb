' Registers a manually entered setup time against an order, shows recent setup-time registrations
' and confirms the locations an order is started on. The menu handler picks a card from the
' running or planned selection and opens the entry tab. The digit buttons build the value, and the
' register button resolves the order again and sends it through objws. AlLocations holds the
' location buttons in location order: load_locations and enable_locations turn r_locations into
' free and occupied buttons, and the OK handler starts one work order per taken location. The
' history view empties, loads and then fills the scrap_hst_* arrays and the AlManuell_setup_time
' controls, in that order.
Imports System.Web
Imports System.Web.Mail
Imports System.Data.SqlClient
Imports System.Math
Imports Newtonsoft.Json
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGauges.Win.Gauges.Circular
Imports DevExpress.XtraGauges.Core.Drawing
Imports DevExpress.XtraGauges.Win
Imports DevExpress.XtraGauges.Base
Imports DevExpress.XtraGauges.Core.Base
Imports System.Data.Common
Imports MQTTnet
Imports MQTTnet.Client.Options
Imports MQTTnet.Client.Connecting

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' 1-based number of the first green location button. The OK handler sets it, instead of
    ''' starting orders, when bolStart_by_part is on.
    ''' </summary>
    Dim iLocations_start_by_part As Integer

    Dim bolStart_by_part As Boolean
    Dim bolEnter_good As Boolean
    Dim bolReg_scrap_manuell As Boolean
    ''' <summary>
    ''' Index into the r_cardno, r_porder and r_locations arrays. It is used only while
    ''' bolChoose_running_orders is True, and then it overrides selected_running.
    ''' </summary>
    Dim intChoose_running_orders As Integer
    Dim bolChoose_running_orders As Boolean
    ''' <summary>
    ''' Location buttons added by add_locations_controls, so index i is location i+1. Green marks a
    ''' chosen location and red an occupied one.
    ''' </summary>
    Dim AlLocations As ArrayList
    ''' <summary>
    ''' History controls indexed in blocks of 14: 0-13 are row visibility, then work order, time,
    ''' part, location, employee and setup time start at 14, 28, 42, 56, 70 and 84. Row r of a
    ''' column is its base plus r.
    ''' </summary>
    Dim AlManuell_setup_time As ArrayList

    ''' <summary>
    ''' Upper bound of the OK handler's loop over taken_locations. The loop includes this index, so
    ''' it runs intTaken_locations+1 times.
    ''' </summary>
    Dim intTaken_locations As Integer
    ''' <summary>
    ''' History columns that share a row index. Entry n of each array describes the same
    ''' registration.
    ''' </summary>
    Dim scrap_hst_description() As String
    Dim scrap_hst_part_no() As String
    Dim scrap_hst_work_order_no() As String
    Dim scrap_hst_scrap_qty() As String
    Dim scrap_hst_card_no() As String
    Dim scrap_hst_trans_time() As String
    Dim scrap_hst_good_qty() As String
    Dim scrap_hst_employee() As String
    Dim scrap_hst_location() As String
    Dim scrap_hst_setup_time() As String
    Dim scrap_hst_note() As String
    ''' <summary>
    ''' 1-based position of the selected planned order; 0 means no planned order is selected.
    ''' </summary>
    Public selected_planned As Integer

    Private Sub btnReg_manuell_setup_time_Click(sender As Object, e As EventArgs) Handles btnReg_manuell_setup_time.Click
        Dim dblSetup_time As Double
        Dim strSetup_time As String
        Dim strSel_cardno As String = ""
        Dim strSel_porder As String = ""
        Dim intSel_location As Integer
        Dim dtTimestamp As Date
        Dim bolAllow_reg As Boolean = False
        strSetup_time = txtReg_manuell_setup_time.Text

        ' The order is chosen in steps, and each step overwrites the previous one. The result is
        ' selected_running 1 or 2, then the explicit running choice, then a planned order; the
        ' last step that applies wins.
        Try

            ' In single-order mode the first running order is the target unless a planned order is
            ' selected (see below), and registration is allowed without any further selection.
            If bolMulti_orders = False Then selected_running = 1 : bolAllow_reg = True
            If selected_running = 1 Then
                strSel_cardno = r_cardno(1)
                strSel_porder = r_porder(1)
                intSel_location = r_locations(1)
                bolAllow_reg = True
            End If
            If selected_running = 2 Then
                strSel_cardno = r_cardno(2)
                strSel_porder = r_porder(2)
                intSel_location = r_locations(2)
                bolAllow_reg = True
            End If
            If bolChoose_running_orders = True Then
                strSel_cardno = r_cardno(intChoose_running_orders)
                strSel_porder = r_porder(intChoose_running_orders)
                intSel_location = r_locations(intChoose_running_orders)
                bolAllow_reg = True
            End If
            ' A selected planned order replaces any running order picked above. Its entry is matched
            ' by 1-based position, and location 0 marks it as not placed.
            If selected_planned <> 0 Then
                If Not IsNothing(p_porder) Then
                    Dim t As Integer
                    For t = 1 To (p_porder.Length)
                        If selected_planned = t Then
                            strSel_cardno = p_cardno(t)
                            strSel_porder = p_porder(t)
                            intSel_location = 0
                            bolAllow_reg = True
                        End If
                    Next
                End If
            End If

            ' Nothing was selected, so there is no order to book against, and the 1208 message is
            ' shown instead.
            If bolAllow_reg = True Then

                ' The text is compared with 0 numerically, so "0" or "00" is rejected, like
                ' non-numeric text.
                If IsNumeric(strSetup_time) = True AndAlso Not strSetup_time = 0 Then
                    ' In proxy mode the service object is rebuilt before every call rather than
                    ' reused.
                    If BolProxy = True Then objws = webservicelocal_proxy()

                    strSetup_time = Replace(txtReg_manuell_setup_time.Text, ".", ",")

                    dblSetup_time = Convert.ToDouble(strSetup_time)
                    ' The timestamp is shifted back by intTime_diff seconds. With intTime_diff =
                    ' 30, a registration at 10:00:30 is stamped 10:00:00.
                    dtTimestamp = DateAdd(DateInterval.Second, -intTime_diff, Now)
                    dtTimestamp.ToString()
                    ' The service reports success only with the exact string "OK". Any other reply
                    ' keeps the entry tab open and shows a warning.
                    If objws.fensavo_save_manuell_setup_time(StrCompany_id, StrCompany_key, strMachine_id, strSel_porder, strSel_cardno, intSel_location, dtTimestamp, dblSetup_time, StrEmployee) <> "OK" Then
                        MsgBox(tlFensavo.Tl(1172) & " " & tlFensavo.Tl(1173), MsgBoxStyle.Exclamation, tlFensavo.Tl(962))
                    Else
                        show_tab(False)
                    End If

                Else
                    MsgBox(tlFensavo.Tl(1077) & "!", MsgBoxStyle.Exclamation, tlFensavo.tl(962))
                End If
                ' Disabling and re-enabling the timer restarts its interval, so the control timer
                ' counts again from this interaction.
                tmrControl.Enabled = False : tmrControl.Enabled = True
            Else
                MsgBox(tlFensavo.Tl(1208) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(962))
            End If
        Catch ex As Exception
            ' Failures are only logged; the operator sees no message from this path.
            logg("Error btnReg_manuell_setup_time_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
    ''' <summary>
    ''' Each digit button appends one character to the entry. There is no decimal key, so fractions
    ''' must be typed into the text box.
    ''' </summary>
    Private Sub btnReg_manuell_setup_time7_Click(sender As Object, e As EventArgs) Handles btnReg_manuell_setup_time7.Click
        txtReg_manuell_setup_time.Text = txtReg_manuell_setup_time.Text & "7"
    End Sub
    Private Sub btnReg_manuell_setup_time8_Click(sender As Object, e As EventArgs) Handles btnReg_manuell_setup_time8.Click
        txtReg_manuell_setup_time.Text = txtReg_manuell_setup_time.Text & "8"
    End Sub
    Private Sub btnReg_manuell_setup_time4_Click(sender As Object, e As EventArgs) Handles btnReg_manuell_setup_time4.Click
        txtReg_manuell_setup_time.Text = txtReg_manuell_setup_time.Text & "4"
    End Sub
    Private Sub btnReg_manuell_setup_time5_Click(sender As Object, e As EventArgs) Handles btnReg_manuell_setup_time5.Click
        txtReg_manuell_setup_time.Text = txtReg_manuell_setup_time.Text & "5"
    End Sub

    Private Sub btnReg_manuell_setup_time6_Click(sender As Object, e As EventArgs) Handles btnReg_manuell_setup_time6.Click
        txtReg_manuell_setup_time.Text = txtReg_manuell_setup_time.Text & "6"
    End Sub

    Private Sub btnReg_manuell_setup_time1_Click(sender As Object, e As EventArgs) Handles btnReg_manuell_setup_time1.Click
        txtReg_manuell_setup_time.Text = txtReg_manuell_setup_time.Text & "1"
    End Sub
    Private Sub btnReg_manuell_setup_time2_Click(sender As Object, e As EventArgs) Handles btnReg_manuell_setup_time2.Click
        txtReg_manuell_setup_time.Text = txtReg_manuell_setup_time.Text & "2"
    End Sub
    Private Sub btnReg_manuell_setup_time3_Click(sender As Object, e As EventArgs) Handles btnReg_manuell_setup_time3.Click
        txtReg_manuell_setup_time.Text = txtReg_manuell_setup_time.Text & "3"
    End Sub

    Private Sub btnReg_manuell_setup_time0_Click(sender As Object, e As EventArgs) Handles btnReg_manuell_setup_time0.Click
        txtReg_manuell_setup_time.Text = txtReg_manuell_setup_time.Text & "0"
    End Sub
    Private Sub btnReg_manuell_setup_time9_Click(sender As Object, e As EventArgs) Handles btnReg_manuell_setup_time9.Click
        txtReg_manuell_setup_time.Text = txtReg_manuell_setup_time.Text & "9"
    End Sub

    ''' <summary>
    ''' Switches the screen into manual setup-time mode: the other entry modes are cleared and
    ''' bolReg_scrap_manuell is set before the target card is chosen.
    ''' </summary>
    Private Sub other_menu_man_setup_time_Click(sender As Object, e As EventArgs) Handles other_menu_man_setup_time.Click
        bolPallet = False
        bolReg_scrap_manuell = True
        bolEnter_good = False
        bolEnter_scrap = False
        bolScrap_history = False
        bolHistory = False
        ' The override flag is consumed here. One call keeps the existing scrap_card, and the next
        ' call resets it to "0" again.
        If Not bolOverride_clearing_scrap_card = True Then
            scrap_card = "0"
        Else
            bolOverride_clearing_scrap_card = False
        End If

        ' Both timers are toggled to restart their intervals, as in the register handler.
        back_to_main_tab.Enabled = False : back_to_main_tab.Enabled = True
        tmrControl.Enabled = False : tmrControl.Enabled = True
        bolStopreason_by_group_show = False
        ' With no running orders loaded the card stays as set above and no tab changes. The
        ' overview timer is still stopped at the end.
        If Not IsNothing(r_cardno) Then
            If bolMulti_orders = False Then selected_running = 1
            If selected_running = 1 Then scrap_card = r_cardno(1)
            If selected_running = 2 Then scrap_card = r_cardno(2)
            If bolChoose_running_orders = True Then scrap_card = r_cardno(intChoose_running_orders)
            ' Unlike the register handler, planned orders are indexed here with an offset. With
            ' first_planned_order = 3 and selected_planned = 2, p_cardno(4) is used.
            If selected_planned <> 0 Then scrap_card = p_cardno(selected_planned + first_planned_order - 1)
            ' The "0" sentinel means no order was resolved. That case shows the same 1208 message
            ' as the register button.
            If Not scrap_card = "0" Then

                ' With intEnter_scrap = 2 the employee is entered first, on the employee tab.
                ' Otherwise the entry field is cleared and StrEmployee is reset before the tab
                ' opens.
                If intEnter_scrap = 2 Then
                    txtEmployee.Text = ""
                    tabeTouch.SelectTab(tabpEmployee)
                    txtEmployee.Focus()
                Else
                    txtReg_manuell_setup_time.Text = ""
                    txtReg_manuell_setup_time.Focus()
                    lblReg_manual_setup_time.Text = tlFensavo.Tl(962) & ", " & tlFensavo.Tl(960) & ": " & scrap_card
                    tabeTouch.SelectTab(tabpReg_manuell_setup_time)
                    StrEmployee = ""
                End If

            Else
                MsgBox(tlFensavo.Tl(1208) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(962))
            End If
        End If
        tmrUpdate_overview.Enabled = False
    End Sub
    ''' <summary>
    ''' Confirms the chosen start locations. With bolStart_by_part it only records the first chosen
    ''' location; otherwise it starts a work order for each entry in taken_locations.
    ''' </summary>
    Private Sub btnStart_order_location_ok_Click(sender As Object, e As EventArgs) Handles btnStart_order_location_ok.Click
        Dim bolAtLeast_one_chosen As Boolean
        Dim strWork_order_status As String
        Dim i As Integer
        Dim bolLast_order As Boolean
        Dim bolAfterStartOrder As Boolean
        Try
            ' The button is disabled while orders start and is re-enabled in Finally, even after
            ' an exception or an early Exit Sub.
            btnStart_order_location_ok.Enabled = False
            bolAtLeast_one_chosen = False
            strWork_order_status = "OK"
            bolAtLeast_one_chosen = False
            ' Exit For leaves i at the first green button. With the third button green, i is 2 and
            ' iLocations_start_by_part becomes 3.
            For i = 0 To intLocations - 1
                If CType(AlLocations(i).BackColor, Color) = Color.Green Then bolAtLeast_one_chosen = True : Exit For
            Next
            If bolStart_by_part = True And bolAtLeast_one_chosen = True Then
                iLocations_start_by_part = i + 1
                Exit Sub
            End If
            If bolAtLeast_one_chosen = False Then
                MsgBox("En plats att starta order på måste väljas.", MsgBoxStyle.Critical, "Fensavo - eTouch")
                Exit Sub
            End If

            ' A stopped machine (m_status "S") with no stop reason ("-") is sent to the
            ' stop-reason tab first. Nothing is started until a reason is reported.
            If bolStart_order_stop_reason Then
                If strCurrent_stop_reason = "-" And m_status = "S" Then
                    MsgBox(tlFensavo.Tl(1016), MsgBoxStyle.Exclamation, tlFensavo.Tl(611) & " " & tlFensavo.Tl(586))
                    lblStop_reason_caption.Text = tlFensavo.Tl(614) & " - " & strMachine_id
                    tabeTouch.SelectTab(tabpReport_stop_reason)
                    Exit Sub
                End If
            Else
                bolAtLeast_one_chosen = True
            End If
            If bolAtLeast_one_chosen = True Then
                For i = 0 To intTaken_locations

                    ' bolLast_order is True only on the final pass, when i equals
                    ' intTaken_locations.
                    If i = intTaken_locations Then
                        bolLast_order = True
                    Else
                        bolLast_order = False

                    End If

                    ' The status string is read back after each call. "CANCELLED" aborts the
                    ' remaining locations, and a status starting with "error" skips the follow-up
                    ' step.
                    start_work_order(strWork_order_status, taken_locations(i), bolLast_order, 1)
                    If strWork_order_status = "CANCELLED" Then
                        Exit Sub
                    Else
                        If Mid(strWork_order_status, 1, 5) = "error" Then
                        Else
                            If Not strWork_order_status = "SF142" Then 'om statusen är ändrad så returneras inte ok utan statusen
                                ' On an "error" status this line is skipped, so bolAfterStartOrder
                                ' keeps its value from the previous location, or False on the
                                ' first one.
                                bolAfterStartOrder = after_start_work_order()
                            Else
                                bolAfterStartOrder = True
                            End If
                        End If
                    End If
                    If bolAfterStartOrder = True Then
                        clear_selectio.Enabled = True
                        tabeTouch.SelectTab(tabpOrder)

                    End If
                Next

                ' The caption is reset to its bare label after all locations are processed.
                lblStart_order_choosen_locations.Text = tlFensavo.Tl(957) & ": "
                clear_selectio.Enabled = True
            End If

        Catch ex As Exception
            logg("Error btnStart_order_location_ok_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1376) & "btnStart_order_location_ok_Click" & tlFensavo.Tl(1377) & ex.Message)
        Finally
            btnStart_order_location_ok.Enabled = True
            back_to_main_tab.Enabled = True
        End Try
    End Sub
 
    ''' <summary>
    ''' Rebuilds free_locations from the reported orders. A location stays free unless some running
    ''' order occupies it.
    ''' </summary>
    Private Sub load_locations()
        Dim i As Integer
        Dim intPlace As Integer
        For i = 0 To intLocations - 1 'Sätter alla platser som lediga
            free_locations(i) = True
        Next

        If Not IsNothing(r_porder) Then 'om det finns rapporterade arikklar
            ' The r_ arrays are used from index 1, so entry 0 is skipped. A location of 0 means
            ' the order has no place. Location 4 marks free_locations(3), the fourth button, as
            ' taken.
            For i = 1 To (r_porder.Length() - 1)
                intPlace = r_locations(i)
                If intPlace = 0 Then
                Else
                    free_locations(intPlace - 1) = False
                End If

            Next
        End If

    End Sub
    ''' <summary>
    ''' Refreshes the location buttons from free_locations after check_locations. Every button is
    ''' first reset to enabled and transparent, which clears any earlier green choice, and then
    ''' occupied ones are disabled and coloured red.
    ''' </summary>
    Private Sub enable_locations()
        check_locations()
        Dim i As Integer
        For i = 0 To intLocations - 1
            AlLocations.Item(i).Enabled = True
            AlLocations(i).BackColor = Color.Transparent
        Next
        If Not IsNothing(r_porder) Then 'om det finns rapporterade arikklar

            For i = 0 To intLocations - 1
                If free_locations(i) = False Then
                    AlLocations(i).Enabled = False
                    AlLocations(i).BackColor = Color.Red
                End If
            Next
        Else
            For i = 0 To intLocations - 1
                If free_locations(i) = False Then
                    AlLocations(i).Enabled = False
                    AlLocations(i).BackColor = Color.Red
                End If
            Next
        End If

    End Sub
    ''' <summary>
    ''' Fills AlLocations in button order, so list index and location number stay aligned.
    ''' AlLocations must already be instantiated; otherwise the exception is logged and the list
    ''' stays empty.
    ''' </summary>
    Private Sub add_locations_controls()
        Try
            AlLocations.Add(Me.btnStart_order_location1)
            AlLocations.Add(Me.btnStart_order_location2)
            AlLocations.Add(Me.btnStart_order_location3)
            AlLocations.Add(Me.btnStart_order_location4)
            AlLocations.Add(Me.btnStart_order_location5)
            AlLocations.Add(Me.btnStart_order_location6)
            AlLocations.Add(Me.btnStart_order_location7)
            AlLocations.Add(Me.btnStart_order_location8)
            AlLocations.Add(Me.btnStart_order_location9)
            AlLocations.Add(Me.btnStart_order_location10)
            AlLocations.Add(Me.btnStart_order_location11)
            AlLocations.Add(Me.btnStart_order_location12)
            AlLocations.Add(Me.btnStart_order_location13)
            AlLocations.Add(Me.btnStart_order_location14)
            AlLocations.Add(Me.btnStart_order_location15)

        Catch ex As Exception
            logg("Error add_overview_controls(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Leaves the entry tab without saving and restarts the control timer.
    ''' </summary>
    Private Sub btnReg_manuell_setup_time_cancel_Click(sender As Object, e As EventArgs) Handles btnReg_manuell_setup_time_cancel.Click
        show_tab(False)
        tmrControl.Enabled = False : tmrControl.Enabled = True
    End Sub

    ''' <summary>
    ''' The view is emptied before loading so rows from a longer earlier result do not remain when
    ''' the new result is shorter.
    ''' </summary>
    Private Sub btnReg_manuell_setup_time_hst_Click(sender As Object, e As EventArgs) Handles btnReg_manuell_setup_time_hst.Click
        empty_manuell_setup_time_history()
        load_manuell_setup_time_history()
        tabeTouch.SelectTab(tabpManuell_setup_time_history)
    End Sub
    ''' <summary>
    ''' Resets the history arrays, hides all 14 rows and blanks the six 14-label columns. The view
    ''' is then empty if the load returns nothing.
    ''' </summary>
    Private Sub empty_manuell_setup_time_history()
        Try
            Dim i As Integer
            System.Array.Clear(scrap_hst_description, 0, 13)
            System.Array.Clear(scrap_hst_part_no, 0, 13)
            System.Array.Clear(scrap_hst_work_order_no, 0, 13)
            System.Array.Clear(scrap_hst_scrap_qty, 0, 13)
            System.Array.Clear(scrap_hst_card_no, 0, 13)
            System.Array.Clear(scrap_hst_trans_time, 0, 13)
            System.Array.Clear(scrap_hst_good_qty, 0, 13)
            System.Array.Clear(scrap_hst_employee, 0, 13)
            System.Array.Clear(scrap_hst_location, 0, 13)
            System.Array.Clear(scrap_hst_setup_time, 0, 13)
            System.Array.Clear(scrap_hst_note, 0, 13)
            For i = 0 To 13
                AlManuell_setup_time(i).Visible = False
            Next
            For i = 14 To 27
                AlManuell_setup_time(i).Text = ""
            Next
            For i = 28 To 41
                AlManuell_setup_time(i).Text = ""
            Next
            For i = 42 To 55
                AlManuell_setup_time(i).Text = ""
            Next
            For i = 56 To 69
                AlManuell_setup_time(i).Text = ""
            Next
            For i = 70 To 83
                AlManuell_setup_time(i).Text = ""
            Next
            For i = 84 To 97
                AlManuell_setup_time(i).Text = ""
            Next

        Catch ex As Exception
            logg("Error (), empty_manuell_setup_time_history" & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Writes the first number_of_posts history entries into the label columns, up to 14, and then
    ''' shows that many rows.
    ''' </summary>
    Private Sub fill_manuell_setup_time_history(number_of_posts As Integer)
        Dim i As Integer
        Dim intRows_start As Integer
        Dim intStart As Integer

        intStart = 0
        Try
            ' intStart is the number of unused rows. For 5 posts it is 9, so each column loop runs
            ' from its base to base+4 and fills five labels.
            If number_of_posts < 14 Then
                intStart = 14 - number_of_posts
            Else
                intStart = 0
            End If

            intRows_start = 0
            For i = 14 To 27 - intStart
                AlManuell_setup_time(i).Text = scrap_hst_work_order_no(intRows_start)
                intRows_start = intRows_start + 1
            Next
            intRows_start = 0
            For i = 28 To 41 - intStart
                AlManuell_setup_time(i).Text = scrap_hst_trans_time(intRows_start)
                intRows_start = intRows_start + 1
            Next
            intRows_start = 0
            For i = 42 To 55 - intStart
                AlManuell_setup_time(i).Text = scrap_hst_part_no(intRows_start)
                intRows_start = intRows_start + 1
            Next


            intRows_start = 0
            For i = 56 To 69 - intStart
                AlManuell_setup_time(i).Text = scrap_hst_location(intRows_start)
                intRows_start = intRows_start + 1
            Next

            intRows_start = 0
            For i = 70 To 83 - intStart
                AlManuell_setup_time(i).Text = scrap_hst_employee(intRows_start)
                intRows_start = intRows_start + 1
            Next
            intRows_start = 0
            For i = 84 To 97 - intStart
                AlManuell_setup_time(i).Text = scrap_hst_setup_time(intRows_start)
                intRows_start = intRows_start + 1
            Next

            ' Recomputed without the clamp, so it goes negative above 14 posts. For 20 posts it is
            ' -6, and 13-(-6) = 19 is clamped to 13, which shows all 14 rows.
            intStart = 14 - number_of_posts

            ' With 0 posts intStart is 14, so no row is made visible. For 5 posts rows 0 to 4 are
            ' shown.
            If intStart < 14 Then 'visa färre rader om färre poster funna i k-bas än 14
                intRows_start = 13 - intStart
                If intRows_start > 13 Then intRows_start = 13
                For i = 0 To intRows_start
                    AlManuell_setup_time(i).Visible = True
                Next
            End If

        Catch ex As Exception
            logg("Error fill_manuell_setup_time_history" & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Fetches this machine's setup-time history from the web service, copies each row into the
    ''' scrap_hst_* arrays by position and then fills the grid. A Nothing dataset leaves the view
    ''' empty.
    ''' </summary>
    Private Sub load_manuell_setup_time_history()
        Dim Dataset_hist As DataSet
        Dim intRow_count As Integer
        Dim intRows As Integer = 0
        Dim strDescription_part As String
        Try
            If BolProxy = True Then objws = webservicelocal_proxy()
            Dataset_hist = objws.fensavo_get_manuell_setup_time_hst(StrCompany_id, StrCompany_key, strMachine_id)
            If Not Dataset_hist Is Nothing Then

                intRow_count = Dataset_hist.Tables("object_manuell_setup_time_view").Rows.Count

                ' Rows are read by the intRows counter rather than the loop variable. Array slot n
                ' therefore holds table row n. A result larger than the arrays throws, and the
                ' exception is logged before the grid is filled.
                For Each row As DataRow In Dataset_hist.Tables("object_manuell_setup_time_view").Rows
                    strDescription_part = Dataset_hist.Tables("object_manuell_setup_time_view").Rows(intRows)("part_no") & " " & Dataset_hist.Tables("object_manuell_setup_time_view").Rows(intRows)("part_description")
                    ' Part number and description are joined with a space and cut to 46 characters
                    ' to fit the label.
                    scrap_hst_part_no(intRows) = Strings.Left(strDescription_part, 46)
                    scrap_hst_work_order_no(intRows) = Dataset_hist.Tables("object_manuell_setup_time_view").Rows(intRows)("work_order_no")
                    scrap_hst_setup_time(intRows) = Dataset_hist.Tables("object_manuell_setup_time_view").Rows(intRows)("time")
                    strDescription_part = Dataset_hist.Tables("object_manuell_setup_time_view").Rows(intRows)("trans_time")
                    ' Only the first 16 characters of the transaction time are kept.
                    scrap_hst_trans_time(intRows) = Strings.Left(strDescription_part, 16)
                    ' A missing employee is shown as "-" and a missing location as 0, so DBNull
                    ' never reaches the string arrays.
                    If Not IsDBNull(Dataset_hist.Tables("object_manuell_setup_time_view").Rows(intRows)("employee")) Then
                        scrap_hst_employee(intRows) = Dataset_hist.Tables("object_manuell_setup_time_view").Rows(intRows)("employee")
                    Else
                        scrap_hst_employee(intRows) = "-"
                    End If
                    If Not IsDBNull(Dataset_hist.Tables("object_manuell_setup_time_view").Rows(intRows)("location")) Then
                        scrap_hst_location(intRows) = Dataset_hist.Tables("object_manuell_setup_time_view").Rows(intRows)("location")
                    Else
                        scrap_hst_location(intRows) = 0
                    End If

                    intRows = intRows + 1
                Next
                fill_manuell_setup_time_history(intRow_count)
            End If


        Catch ex As Exception
            logg("Error btnReg_manuell_setup_time_hst_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
