' Handlers and helpers on the frmetouch form for the manual setup-time history, the scrap-history
' notes, the setup-reason list, resuming setup on the server, moving between tabs, the weekly
' follow-up chart and chart printing. Most handlers set shared form flags such as bolEnter_scrap,
' bolScrap_new and bolText, then call tabeTouch.SelectTab, so the page that opens sees the state
' they leave behind. Printing is a two-step path: a button handler resizes the chart and calls
' Print on a PrintDocument, and that document's PrintPage handler copies the chart bitmap onto the
' page. Errors are caught in most methods and passed to logg instead of reaching the user.
#Region "Options"

Option Strict Off
Option Explicit On

#End Region

#Region "Imports"

Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Math
Imports System.Runtime.InteropServices
Imports dratenex.FensavoJsonFunctions
Imports dratenex.modShared
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraSpreadsheet
Imports MQTTnet.Packets
Imports Newtonsoft.Json.Linq

#End Region

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Sub- och funktionsdeklarationer"

    ''' <summary>
    ''' Adds 98 controls to AlManuell_setup_time in a fixed order: all 14 row panels, then the 14
    ''' order-number labels, then 14 each of date, part-number, location, employee and time labels.
    ''' Any code that reads the list by position depends on this order: panels take 0 to 13 and
    ''' order numbers 14 to 27, so the date label of row 3 is at 28 + 2 = 30 and its time label at
    ''' 84 + 2 = 86.
    ''' </summary>
    Private Sub add_manuell_setup_time_controls()
        Try
            AlManuell_setup_time.Add(pnlManuell_setup_time_hst1)
            AlManuell_setup_time.Add(pnlManuell_setup_time_hst2)
            AlManuell_setup_time.Add(pnlManuell_setup_time_hst3)
            AlManuell_setup_time.Add(pnlManuell_setup_time_hst4)
            AlManuell_setup_time.Add(pnlManuell_setup_time_hst5)
            AlManuell_setup_time.Add(pnlManuell_setup_time_hst6)
            AlManuell_setup_time.Add(pnlManuell_setup_time_hst7)
            AlManuell_setup_time.Add(pnlManuell_setup_time_hst8)
            AlManuell_setup_time.Add(pnlManuell_setup_time_hst9)
            AlManuell_setup_time.Add(pnlManuell_setup_time_hst10)
            AlManuell_setup_time.Add(pnlManuell_setup_time_hst11)
            AlManuell_setup_time.Add(pnlManuell_setup_time_hst12)
            AlManuell_setup_time.Add(pnlManuell_setup_time_hst13)
            AlManuell_setup_time.Add(pnlManuell_setup_time_hst14)

            AlManuell_setup_time.Add(lblManuell_setup_time_hst_order_nr1)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_order_nr2)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_order_nr3)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_order_nr4)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_order_nr5)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_order_nr6)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_order_nr7)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_order_nr8)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_order_nr9)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_order_nr10)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_order_nr11)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_order_nr12)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_order_nr13)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_order_nr14)

            AlManuell_setup_time.Add(lblManuell_setup_time_hst_date1)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_date2)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_date3)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_date4)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_date5)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_date6)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_date7)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_date8)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_date9)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_date10)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_date11)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_date12)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_date13)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_date14)

            AlManuell_setup_time.Add(lblManuell_setup_time_hst_part_no1)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_part_no2)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_part_no3)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_part_no4)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_part_no5)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_part_no6)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_part_no7)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_part_no8)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_part_no9)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_part_no10)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_part_no11)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_part_no12)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_part_no13)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_part_no14)

            AlManuell_setup_time.Add(lblManuell_setup_time_location1)
            AlManuell_setup_time.Add(lblManuell_setup_time_location2)
            AlManuell_setup_time.Add(lblManuell_setup_time_location3)
            AlManuell_setup_time.Add(lblManuell_setup_time_location4)
            AlManuell_setup_time.Add(lblManuell_setup_time_location5)
            AlManuell_setup_time.Add(lblManuell_setup_time_location6)
            AlManuell_setup_time.Add(lblManuell_setup_time_location7)
            AlManuell_setup_time.Add(lblManuell_setup_time_location8)
            AlManuell_setup_time.Add(lblManuell_setup_time_location9)
            AlManuell_setup_time.Add(lblManuell_setup_time_location10)
            AlManuell_setup_time.Add(lblManuell_setup_time_location11)
            AlManuell_setup_time.Add(lblManuell_setup_time_location12)
            AlManuell_setup_time.Add(lblManuell_setup_time_location13)
            AlManuell_setup_time.Add(lblManuell_setup_time_location14)

            AlManuell_setup_time.Add(lblManuell_setup_time_employee1)
            AlManuell_setup_time.Add(lblManuell_setup_time_employee2)
            AlManuell_setup_time.Add(lblManuell_setup_time_employee3)
            AlManuell_setup_time.Add(lblManuell_setup_time_employee4)
            AlManuell_setup_time.Add(lblManuell_setup_time_employee5)
            AlManuell_setup_time.Add(lblManuell_setup_time_employee6)
            AlManuell_setup_time.Add(lblManuell_setup_time_employee7)
            AlManuell_setup_time.Add(lblManuell_setup_time_employee8)
            AlManuell_setup_time.Add(lblManuell_setup_time_employee9)
            AlManuell_setup_time.Add(lblManuell_setup_time_employee10)
            AlManuell_setup_time.Add(lblManuell_setup_time_employee11)
            AlManuell_setup_time.Add(lblManuell_setup_time_employee12)
            AlManuell_setup_time.Add(lblManuell_setup_time_employee13)
            AlManuell_setup_time.Add(lblManuell_setup_time_employee14)

            AlManuell_setup_time.Add(lblManuell_setup_time_hst_time1)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_time2)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_time3)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_time4)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_time5)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_time6)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_time7)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_time8)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_time9)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_time10)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_time11)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_time12)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_time13)
            AlManuell_setup_time.Add(lblManuell_setup_time_hst_time14)
        Catch ex As Exception
            ' If an Add fails, the list keeps the controls added before the failure and the later
            ' ones are missing, which shifts every position-based lookup.
            logg("Error add_manuell_setup_time_controls(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Each press appends another point. Nothing checks whether the text already has one, so two
    ''' presses give "..".
    ''' </summary>
    Private Sub btnReg_manuell_setup_time_dot_Click(sender As Object, e As EventArgs) Handles btnReg_manuell_setup_time_dot.Click
        txtReg_manuell_setup_time.Text += "."
    End Sub

    ''' <summary>
    ''' Each of the 14 scrap-history rows has a text picture and an edit picture, and both are wired
    ''' here. Clicking either one opens the same note.
    ''' </summary>
    Private Sub picScrap_history_text_Click(sender As Object, e As EventArgs) Handles picScrap_history_text1.Click, picScrap_history_text2.Click, picScrap_history_text3.Click, picScrap_history_text4.Click, picScrap_history_text5.Click, picScrap_history_text6.Click, picScrap_history_text7.Click, picScrap_history_text8.Click, picScrap_history_text9.Click, picScrap_history_text10.Click, picScrap_history_text11.Click, picScrap_history_text12.Click, picScrap_history_text13.Click, picScrap_history_text14.Click,
        picScrap_history_text_edit1.Click, picScrap_history_text_edit2.Click, picScrap_history_text_edit3.Click, picScrap_history_text_edit4.Click, picScrap_history_text_edit5.Click, picScrap_history_text_edit6.Click, picScrap_history_text_edit7.Click, picScrap_history_text_edit8.Click, picScrap_history_text_edit9.Click, picScrap_history_text_edit10.Click, picScrap_history_text_edit11.Click, picScrap_history_text_edit12.Click, picScrap_history_text_edit13.Click, picScrap_history_text_edit14.Click

        Try
            ' The Name property is read late-bound on the Object sender, which works because
            ' Option Strict is Off.
            Dim sName As String = sender.name
            Dim strTemp As String

            ' Row n maps to the zero-based index n - 1. The Case strings must match the designer
            ' names exactly. A control that matches no case leaves intScrap_number at its previous
            ' value, and the offset below is then added to that value.
            Select Case sName
                Case "picScrap_history_text1", "picScrap_history_text_edit1" : strTemp = sender.text : intScrap_number = 0
                Case "picScrap_history_text2", "picScrap_history_text_edit2" : strTemp = sender.text : intScrap_number = 1
                Case "picScrap_history_text3", "picScrap_history_text_edit3" : strTemp = sender.text : intScrap_number = 2
                Case "picScrap_history_text4", "picScrap_history_text_edit4" : strTemp = sender.text : intScrap_number = 3
                Case "picScrap_history_text5", "picScrap_history_text_edit5" : strTemp = sender.text : intScrap_number = 4
                Case "picScrap_history_text6", "picScrap_history_text_edit6" : strTemp = sender.text : intScrap_number = 5
                Case "picScrap_history_text7", "picScrap_history_text_edit7" : strTemp = sender.text : intScrap_number = 6
                Case "picScrap_history_text8", "picScrap_history_text_edit8" : strTemp = sender.text : intScrap_number = 7
                Case "picScrap_history_text9", "picScrap_history_text_edit9" : strTemp = sender.text : intScrap_number = 8
                Case "picScrap_history_text10", "picScrap_history_text_edit10" : strTemp = sender.text : intScrap_number = 9
                Case "picScrap_history_text11", "picScrap_history_text_edit11" : strTemp = sender.text : intScrap_number = 10
                Case "picScrap_history_text12", "picScrap_history_text_edit12" : strTemp = sender.text : intScrap_number = 11
                Case "picScrap_history_text13", "picScrap_history_text_edit13" : strTemp = sender.text : intScrap_number = 12
                Case "picScrap_history_text14", "picScrap_history_text_edit14" : strTemp = sender.text : intScrap_number = 13
            End Select

            ' Turns the on-screen row into an index into the full history by adding the index of
            ' the first row shown. For example, a click on row 3 with intShow_first_scrap_history
            ' = 14 gives 2 + 14 = 16, so note 16 is loaded.
            intScrap_number += intShow_first_scrap_history

            ' Both flags are reset before the stop-text tab is selected, so they already hold
            ' False when that page opens for this note.
            bolScrap_new = False

            bolText = False

            ' The caption joins two translated texts and lowercases the second with LCase. If
            ' reading scrap_hst_note at the computed index throws, the exception is logged and the
            ' tab is not switched.
            gpbStop_text.Text = tlFensavo.Tl(366) & " " & LCase(tlFensavo.Tl(65))
            lblStop_text.Text = tlFensavo.Tl(739)
            txtStop_reason_text.Text = scrap_hst_note(intScrap_number)
            tabeTouch.SelectTab(tabpStop_text)

        Catch ex As Exception
            logg("Error picScrap_history_text_Click(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the reason list from only the entries whose setup_code_active flag is set. The
    ''' count of added items decides whether the scroll-down button is enabled: 10 active codes
    ''' enable it, 9 do not. This method only ever sets the button to enabled, never to disabled.
    ''' </summary>
    Private Sub update_setup_time_screen()

        ' Uppdaterar select listan så att endast nuvarande uppställningsorsaker visas (de som finns i setup_code[] uppställningsarray)

        Dim counter As Integer = 0

        ' The list is cleared before anything else. An exception in the loop therefore leaves a
        ' partly filled list, and the error is logged.
        Try

            'Rensa listan
            lstSelect_stop_reason.Items.Clear()

            ' When setup_code is Nothing the list stays empty and the counter stays 0. The loop
            ' indexes setup_code_active and setup_description with the same i, so both must be at
            ' least as long as setup_code.
            If Not IsNothing(setup_code) Then
                For i = 0 To UBound(setup_code)
                    ' Each item is the description, then 90 spaces, then the code. The code
                    ' travels in the item text but sits well apart from the description.
                    If setup_code_active(i) Then lstSelect_stop_reason.Items.Add(setup_description(i) & Space(90) & setup_code(i)) : counter += 1
                Next
            End If


            'Uppdatera up - ner knpparna

            If counter > 9 Then btnStop_reason_down.Enabled = True

        Catch ex As Exception
            logg("Error picScrap_history_text_Click(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Nothing is done while strPrepare_status is "on". Otherwise the method sends a resume_setup
    ''' request with the machine id and retries it until the call succeeds or the user gives up. The
    ''' status refresh steps after the loop run in both cases.
    ''' </summary>
    Private Sub other_menu_continue_first_piece_Click(sender As Object, e As EventArgs) Handles other_menu_continue_first_piece.Click
        If strPrepare_status <> "on" Then
            Try
                Dim sendData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.resume_setup)
                sendData.AddValue("machine_id", strMachine_id)
                Dim returnData As FensavoReturnData
                Dim bolRetry As Boolean

                ' The extra sf326_stop_code value is added only while special function 326 is
                ' active. Otherwise the request carries only machine_id.
                If special_function326_status = "active" Then
                    Dim strStop_code As String = get_sf_326_stop_code()
                    sendData.AddValue("sf326_stop_code", strStop_code)
                End If

                ' The request is sent again on every pass, so each retry resends the same values,
                ' including any SF326 stop code fetched once before the loop.
                bolRetry = True
                While bolRetry
                    returnData = sendData.Execute()
                    ' A call_code of 0 means success and ends the loop.
                    If returnData.call_code = 0 Then bolRetry = False
                    ' On failure a Yes/No box shows the returned call_message. Yes loops and
                    ' resends, No ends the loop. AndAlso makes sure the box is never shown after a
                    ' success.
                    If bolRetry And returnData.call_code <> 0 AndAlso MsgBox(tlFensavo.Tl(6167) & vbCrLf & tlFensavo.Tl(325) & ":" & returnData.call_message, MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.Question, StrApp) = MsgBoxResult.No Then bolRetry = False
                End While

                ' These three calls run whether the resume succeeded or the user answered No. They
                ' reset the server-side machine status buffer, start the background status check
                ' and then check warnings.
                objws.fensavo_reset_machine_status_buffer(StrCompany_id, StrCompany_key)
                start_verify_machine_status_bgw()
                check_warnings()
            Catch ex As Exception
                logg("Exception occurred in other_menu_continue_first_piece_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Cancel goes back to the page the scrap history was opened from. If bolEnter_scrap is set,
    ''' that is the scrap-report tab, and the overview timer is turned off. Otherwise special
    ''' function 99 is checked before 213, so when both are active the SF99 planned-orders tab wins.
    ''' </summary>
    Private Sub btnScrap_history_cancel_Click(sender As Object, e As EventArgs) Handles btnScrap_history_cancel.Click
        If bolEnter_scrap = True Then
            tabeTouch.SelectTab(tabpReport_scrap)

            tmrUpdate_overview.Enabled = False
        Else
            If special_function99_status = "active" Then
                tabeTouch.SelectTab("tabpSF99_planned_orders")
            ElseIf special_function213_status = "active" Then
                tabeTouch.SelectTab(tabpRunning_orders)
            Else
                tabeTouch.SelectTab("tabpOrder")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter acts like pressing the OK button. The KeyEventArgs is passed on as the handler's
    ''' EventArgs.
    ''' </summary>
    Private Sub txtEmployee_KeyDown(sender As Object, e As KeyEventArgs) Handles txtEmployee.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnEmployee_ok_Click(sender, e)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Enter submits the login, in the same way as the employee field above.
    ''' </summary>
    Private Sub txtLogin_password_KeyDown(sender As Object, e As KeyEventArgs) Handles txtLogin_password.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnLogin_ok_Click(sender, e)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Opens the follow-up tab with the chart hidden. It stays hidden until a period button draws
    ''' it, and bolEnter_scrap is cleared.
    ''' </summary>
    Private Sub statistics_menu_follow_up_Click(sender As Object, e As EventArgs) Handles statistics_menu_follow_up.Click

        bolPallet = False

        chFollow_up.Hide()

        bolEnter_scrap = False
        back_to_main_tab.Enabled = False

        back_to_main_tab.Enabled = True

        ' Turning Enabled off and then on again restarts the timer's interval, so its next tick
        ' comes one full interval after the tab switch.
        tmrControl.Enabled = False
        tmrControl.Enabled = True

        bolStopreason_by_group_show = False
        tabeTouch.SelectTab(tabpFollow_up)
        tmrUpdate_overview.Enabled = False

    End Sub

    ''' <summary>
    ''' Draws this week's follow-up chart for the current machine, from the start of the week up to
    ''' now.
    ''' </summary>
    Private Sub btnThis_week_Click(sender As Object, e As EventArgs) Handles btnFollow_up_this_week.Click

        Try
            ' The four period buttons are disabled while the chart is built so a second click
            ' cannot start another report. They are re-enabled after the Try block, so this also
            ' happens when an exception occurs.
            btnFollow_up_this_week.Enabled = False : btnFollow_up_last_week.Enabled = False
            btnFollow_up_this_month.Enabled = False : btnFollow_up_last_month.Enabled = False

            back_to_main_tab.Enabled = False

            back_to_main_tab.Enabled = True

            bolHistory = False
            ' The chart is hidden while it is rebuilt. It is shown again only if the report
            ' completes, so after an error it stays hidden.
            chFollow_up.Visible = False

            ' this_week_start_date is called with 0, and its result is used as the start of the
            ' range.
            Dim dtmStart As Date = this_week_start_date(0)

            ' Cuts the start back to midnight on the date value itself, so the current culture's
            ' date format does not matter.
            dtmStart = dtmStart.Date

            ' The range ends at the moment of the click, not at the end of the week.
            Dim dtmEnd As Date = Now

            ' The title joins translated texts, the machine description and both bounds, formatted
            ' with the current culture's ToString.
            Dim strText As String = tlFensavo.Tl(4) & " " & tlFensavo.Tl(1209) & " " & strMachine_description & " " & dtmStart.ToString & " - " & dtmEnd.ToString

            chart_default(chFollow_up, strText, tlFensavo.Tl(782), tlFensavo.Tl(633), 0, 0) ' Tillgänglighet

            ' The machine id is passed as both the first and the last machine, so the report
            ' covers this single machine. The grouping option comes from bolStopreason_by_group.
            follow_up_report_machine(chFollow_up, 1, dtmStart, dtmEnd, strMachine_id, strMachine_id, bolStopreason_by_group, False, "Godkänd produktionstid", "Ej prod. tid", "Kass prod. tid", "Variation cykeltid", False, "", True)

            chFollow_up.Visible = True
        Catch ex As Exception
            logg("Errors occurred in btnThis_week_click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        btnFollow_up_this_week.Enabled = True : btnFollow_up_last_week.Enabled = True
        btnFollow_up_this_month.Enabled = True : btnFollow_up_last_month.Enabled = True

    End Sub

    ''' <summary>
    ''' The chart is hidden and enlarged to 1000 by 600 before Print, because the PrintPage handler
    ''' captures the bitmap at the chart's current size. PrintDocument.Print raises PrintPage before
    ''' it returns, so the chart can be shown again and restored to 836 by 437 right after.
    ''' </summary>
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnFollow_up_print.Click

        chFollow_up.Hide()
        chFollow_up.Height = 600
        chFollow_up.Width = 1000
        pdChart_follow_up.DefaultPageSettings.Landscape = True
        pdChart_follow_up.Print()
        chFollow_up.Show()
        chFollow_up.Height = 437
        chFollow_up.Width = 836

    End Sub

    ''' <summary>
    ''' Draws one landscape page with the follow-up chart image at 75, 130 in the page graphics'
    ''' units. HasMorePages is left False, so only one page prints. With the printer's default unit
    ''' of 1/100 inch, a 1000-pixel-wide bitmap ends 75 + 1000 = 1075 units from the left edge.
    ''' </summary>
    Private Sub PrintImageHandler_follow_up(ByVal sender As Object, ByVal ppeArgs As System.Drawing.Printing.PrintPageEventArgs) Handles pdChart_follow_up.PrintPage

        Dim img As Image = chFollow_up.GetChartBitmap
        Dim e As System.Drawing.Graphics = ppeArgs.Graphics

        ' GetChartBitmap may return Nothing. In that case the page prints blank instead of
        ' throwing.
        If Not img Is Nothing Then
            e.DrawImage(img, 75, 130, img.Width, img.Height)
        End If

    End Sub

    ''' <summary>
    ''' Does the same for the stop-reason chart. It draws at whatever size chStop_reason has when
    ''' its document prints, because nothing here resizes it.
    ''' </summary>
    Private Sub PrintImageHandler_stop_reaon(ByVal sender As Object, ByVal ppeArgs As System.Drawing.Printing.PrintPageEventArgs) Handles pdChart_stop_reason.PrintPage

        Dim img As Image = chStop_reason.GetChartBitmap
        Dim e As System.Drawing.Graphics = ppeArgs.Graphics

        If Not img Is Nothing Then
            e.DrawImage(img, 75, 130, img.Width, img.Height)
        End If

    End Sub

    ''' <summary>
    ''' Does the same for chOEE, wired to the pdChart_TAK document. The bitmap is drawn at the
    ''' chart's current size.
    ''' </summary>
    Private Sub PrintImageHandler_TAK(ByVal sender As Object, ByVal ppeArgs As System.Drawing.Printing.PrintPageEventArgs) Handles pdChart_TAK.PrintPage

        Dim img As Image = chOEE.GetChartBitmap
        Dim e As System.Drawing.Graphics = ppeArgs.Graphics

        If Not img Is Nothing Then
            e.DrawImage(img, 75, 130, img.Width, img.Height)
        End If

    End Sub

#End Region


End Class
