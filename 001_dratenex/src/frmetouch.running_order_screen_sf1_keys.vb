' Fills the two fixed running-order rows of the touch form from parallel r_ arrays read at indices
' 1 and 2, applies special-function display variants, and then passes the order DataSet table to
' the ucRunning_orders grid under a lock. The same part of the form holds the SF1 quantity keypad,
' helpers that reset the running and planned order arrays to Nothing, and a
' minutes-to-hours:minutes formatter. It also holds the machine status poll, which runs as a
' cycle: the timer tick starts bgwStatus_TCP, DoWork fetches status off the UI thread, and
' RunWorkerCompleted updates labels and charts and re-enables the timer, so only one fetch runs at
' a time.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraScheduler
Imports System.IO
Imports System.IO.Compression
Imports System.Web.Services
Imports ClassLibrary1.Service1
Imports System.ComponentModel
Imports System.Drawing
Imports Newtonsoft.Json
Imports System.Net.Mail
Imports dotnetCHARTING
Imports System.Data.OleDb
Imports Okuma.ToolDataSystem
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraCharts.Wizard
Imports Eltevik
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports DevExpress.XtraPdfViewer
Imports DevExpress.XtraRichEdit.Layout
Imports DevExpress.XtraPrinting


Partial Public Class frmetouch
    Inherits XtraForm

    ''' <summary>
    ''' A row is filled only when its order number is non-empty, so a row whose order disappears
    ''' keeps its previous label texts. An exception in the row code skips everything after it,
    ''' including the grid refresh, and is only logged.
    ''' </summary>
    Private Sub fill_running_order_screen()
        ' Both markers start hidden. Each is shown again only when its row has an order and its
        ' r_ztHD entry is "1". Row 1 also needs real_or_test_fenlenex to be true.
        pbZTHD_ro_1.Visible = False
        pbZTHD_ro_2.Visible = False
        If bolExtended_logging_enabled = True Then
            logg("*** Fill_running_order_screen entered ...", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End If
        Try
            If Not IsNothing(r_porder) Then
                Dim cnt As Integer = r_porder.Length()
                ' cnt > 1 ensures index 1 exists before r_porder(1) is read. The other r_ arrays
                ' are read at the same index and must be at least as long, or the read throws and
                ' lands in the outer Catch.
                If cnt > 1 AndAlso r_porder(1) <> "" Then
                    If real_or_test_fenlenex() = True Then
                        pbZTHD_ro_1.Image = imgHD_whitesmoke
                        pbZTHD_ro_1.Visible = False
                        pbZTHD_ro_2.Image = imgHD_whitesmoke
                        pbZTHD_ro_2.Visible = False
                        ' The swap happens only while column 2, row 0 still holds the SF322 label;
                        ' once the HD picture box sits there, later calls skip this block. The
                        ' picture spans two rows, and both the row panel and the header get a
                        ' fixed 32-pixel column 2 so the header lines up with the rows.
                        If Not IsNothing(tlpRunning_orders_row_1.GetControlFromPosition(2, 0)) AndAlso tlpRunning_orders_row_1.GetControlFromPosition(2, 0).Name = "lblSF322_ro_consumed_setup_time_row_1" Then
                            tlpRunning_orders_row_1.Controls.Remove(tlpRunning_orders_row_1.GetControlFromPosition(2, 0))
                            tlpRunning_orders_row_1.Controls.Add(lblSF322_ro_consumed_setup_time_row_1, WM_SETREDRAW, 0)
                            pbZTHD_ro_1.SizeMode = PictureBoxSizeMode.StretchImage
                            pbZTHD_ro_1.Dock = DockStyle.Fill
                            pbZTHD_ro_1.Margin = New Padding(0)
                            pbZTHD_ro_1.Padding = New Padding(0)
                            tlpRunning_orders_row_1.SetRowSpan(pbZTHD_ro_1, 2)
                            tlpRunning_orders_row_1.ColumnStyles(2).SizeType = SizeType.Absolute
                            tlpRunning_orders_row_1.ColumnStyles(2).Width = 32

                            tlpRunning_orders_row_1.Controls.Add(pbZTHD_ro_1, 2, 0)
                            tlpRunning_order_header.AutoSizeMode = AutoSizeMode.GrowAndShrink
                            tlpRunning_order_header.ColumnStyles(2).SizeType = SizeType.Absolute
                            tlpRunning_order_header.ColumnStyles(2).Width = 32
                        End If
                        ' Same one-time swap for row 2; the header column is sized only in the row
                        ' 1 block.
                        If Not IsNothing(tlpRunning_orders_row_2.GetControlFromPosition(2, 0)) AndAlso tlpRunning_orders_row_2.GetControlFromPosition(2, 0).Name = "lblSF322_ro_consumed_setup_time_row_2" Then
                            tlpRunning_orders_row_2.Controls.Remove(tlpRunning_orders_row_2.GetControlFromPosition(2, 0))
                            tlpRunning_orders_row_2.Controls.Add(lblSF322_ro_consumed_setup_time_row_2, WM_SETREDRAW, 1)
                            pbZTHD_ro_2.SizeMode = PictureBoxSizeMode.StretchImage
                            pbZTHD_ro_2.Dock = DockStyle.Fill
                            pbZTHD_ro_2.Margin = New Padding(0)
                            pbZTHD_ro_2.Padding = New Padding(0)
                            tlpRunning_orders_row_2.SetRowSpan(pbZTHD_ro_2, 2)
                            tlpRunning_orders_row_2.ColumnStyles(2).SizeType = SizeType.Absolute
                            tlpRunning_orders_row_2.ColumnStyles(2).Width = 32

                            tlpRunning_orders_row_2.Controls.Add(pbZTHD_ro_2, 2, 0)
                        End If
                        If r_ztHD(1) = "1" Then
                            pbZTHD_ro_1.Visible = True
                        Else
                            pbZTHD_ro_1.Visible = False
                        End If
                    End If
                    r_porder_1.Text = r_porder(1)
                    lblRun_op1.Text = r_op_number(1)
                    ' Row 1 shows up to 200 characters of the description below the part number,
                    ' while row 2 shows only 40.
                    r_partno_1.Text = r_part_no(1) + vbCrLf + Strings.Left(r_part_description(1), 200)
                    ' Quantities are rounded to two decimals for display, e.g. 7.126 shows as
                    ' 7.13.
                    r_planqty_1.Text = Math.Round(r_planqty(1), 2)
                    ' With SF91 active, the run quantity column shows the card's good quantity
                    ' instead of r_runqty.
                    If special_function91_status <> "active" Then
                        r_runqty_1.Text = Math.Round(r_runqty(1), 2)
                    Else
                        r_runqty_1.Text = Math.Round(r_card_good_qty(1), 2)
                    End If

                    r_scrapqty_1.Text = Math.Round(r_scrapqty(1), 2)
                    ' With SF35 active this label is not written here, so it keeps whatever text
                    ' it had.
                    If special_function35_status <> "active" Then
                        lblRun_rapp1.Text = Math.Round(r_prev_op_qty(1), 2)
                    End If
                    lblRun_location1.Text = r_locations(1)
                    r_remainingqty_1.Text = Math.Round(r_remainingqty(1), 2)
                    lblRun_goods1.Text = r_goods_location(1)
                    ' SF322 shows the consumed setup time in hours to one decimal, e.g. 1.26
                    ' becomes "1.3h". If SF339 is also active, its value overwrites this text; the
                    ' label is blanked only when neither is active.
                    If special_function322_status = "active" Then
                        lblSF322_ro_consumed_setup_time_row_1.Text = Math.Round(r_strSF322_values(1), 1).ToString() & "h"
                    Else
                        lblSF322_ro_consumed_setup_time_row_1.Text = ""
                    End If
                    If special_function339_status = "active" Then
                        lblSF322_ro_consumed_setup_time_row_1.Text = r_strSF339_values(1).ToString()
                    ElseIf special_function322_status <> "active" Then
                        lblSF322_ro_consumed_setup_time_row_1.Text = ""

                    End If
                    set_SF174_tool_status_running_order(r_tool_status(1), pbSF174_1)
                    last_order_update_image.Visible = True
                End If
                If cnt > 2 AndAlso r_porder(2) <> "" Then

                    If r_ztHD(2) = "1" Then
                        pbZTHD_ro_2.Visible = True
                    Else
                        pbZTHD_ro_2.Visible = False
                    End If
                    r_porder_2.Text = r_porder(2)
                    ' Row 2 passes the op number and the card good quantity through SF58_format,
                    ' whereas row 1 writes them raw.
                    lblRun_op2.Text = SF58_format(r_op_number(2), False)
                    r_partno_2.Text = r_part_no(2) + vbCrLf + Strings.Left(r_part_description(2), 40)
                    r_planqty_2.Text = IIf(IsNumeric(r_planqty(2)), Math.Round(r_planqty(2), 2), "0")
                    If special_function91_status <> "active" Then
                        r_runqty_2.Text = IIf(IsNumeric(r_runqty(2)), Math.Round(r_runqty(2), 2), "0")
                    Else
                        r_runqty_2.Text = SF58_format(r_card_good_qty(2), False)
                    End If

                    If special_function322_status = "active" Then
                        lblSF322_ro_consumed_setup_time_row_2.Text = Math.Round(r_strSF322_values(2), 1).ToString() & "h"
                    Else
                        lblSF322_ro_consumed_setup_time_row_2.Text = ""
                    End If
                    If special_function339_status = "active" Then
                        lblSF322_ro_consumed_setup_time_row_2.Text = r_strSF339_values(2).ToString()
                    ElseIf special_function322_status <> "active" Then
                        lblSF322_ro_consumed_setup_time_row_2.Text = ""

                    End If

                    r_scrapqty_2.Text = IIf(IsNumeric(r_scrapqty(2)), Math.Round(r_scrapqty(2), 2), "0")
                    If special_function35_status <> "active" Then
                        lblRun_rapp2.Text = IIf(IsNumeric(r_prev_op_qty(2)), Math.Round(r_prev_op_qty(2), 2), "0")
                    End If
                    lblRun_location2.Text = r_locations(2)
                    r_remainingqty_2.Text = IIf(IsNumeric(r_remainingqty(2)), Math.Round(r_remainingqty(2), 2), "0")
                    lblRun_goods2.Text = r_goods_location(2)
                    set_SF174_tool_status_running_order(r_tool_status(2), pbSF174_2)
                End If
                ' The show-all icon appears whenever the array reaches index 2, even if
                ' r_porder(2) is empty.
                If cnt > 2 Then
                    picShow_all_running_orders.Visible = True
                Else
                    picShow_all_running_orders.Visible = False
                End If
            End If

            ' SF271 rounds the already written run, remaining and scrap texts to whole numbers,
            ' e.g. "12.6" becomes "13". Non-numeric text, such as an empty label, is left as it
            ' is, and any error here is swallowed so the rest of the refresh still runs.
            Try
                If special_function271_status = "active" Then
                    r_runqty_1.Text = IIf(IsNumeric(r_runqty_1.Text), Math.Round(Val(r_runqty_1.Text)), r_runqty_1.Text)
                    r_runqty_2.Text = IIf(IsNumeric(r_runqty_2.Text), Math.Round(Val(r_runqty_2.Text)), r_runqty_2.Text)
                    r_remainingqty_1.Text = IIf(IsNumeric(r_remainingqty_1.Text), Math.Round(Val(r_remainingqty_1.Text)), r_remainingqty_1.Text)
                    r_remainingqty_2.Text = IIf(IsNumeric(r_remainingqty_2.Text), Math.Round(Val(r_remainingqty_2.Text)), r_remainingqty_2.Text)

                    r_scrapqty_1.Text = IIf(IsNumeric(r_scrapqty_1.Text), Math.Round(Val(r_scrapqty_1.Text)), r_scrapqty_1.Text)
                    r_scrapqty_2.Text = IIf(IsNumeric(r_scrapqty_2.Text), Math.Round(Val(r_scrapqty_2.Text)), r_scrapqty_2.Text)

                End If
            Catch ex As Exception
            End Try

            ' The update marker stays visible only if both order reads succeeded. Otherwise it is
            ' hidden only when r_part_no exists, and left unchanged when r_part_no is Nothing.
            If read_running_orders_success = True And read_planned_orders_success = True Then
                last_order_update_image.Visible = True
            ElseIf Not IsNothing(r_part_no) Then
                last_order_update_image.Visible = False
            End If
            ' With SF197 active, each running order's wait-for-machine flag is raised as 1 (on) or
            ' 0, for as many rows as intRunningorders covers. With no running orders and an empty
            ' SF174 status, both rows receive -1.
            If special_function197_status = "active" Then
                If intRunningorders > 0 Then
                    If r_wait_for_machine(1) = "on" Then
                        RaiseEvent evtset_SF197_status_running_order(1, pbSF174_1)
                    Else
                        RaiseEvent evtset_SF197_status_running_order(0, pbSF174_1)
                    End If
                    If intRunningorders > 1 Then
                        If r_wait_for_machine(2) = "on" Then
                            RaiseEvent evtset_SF197_status_running_order(1, pbSF174_2)
                        Else
                            RaiseEvent evtset_SF197_status_running_order(0, pbSF174_2)
                        End If
                    End If
                ElseIf special_function174_status = "" Then
                    RaiseEvent evtset_SF197_status_running_order(-1, pbSF174_1)
                    RaiseEvent evtset_SF197_status_running_order(-1, pbSF174_2)
                End If

            End If
            ' When running orders are not being read, the tool-status images on both rows are
            ' cleared, overriding any image set above.
            If bolRead_running_orders = False Then
                pbSF174_1.BackgroundImage = Nothing
                pbSF174_2.BackgroundImage = Nothing
            End If

            ' Raised before the grid refresh, so handlers run even when the grid update below is
            ' skipped.
            RaiseEvent eTouch_running_orders_refreshed()

            ' When called from a thread other than the one that owns the control, the grid is not
            ' touched, since WinForms controls may only be changed on their owning thread; the
            ' skip is logged.
            If ucRunning_orders.InvokeRequired = True Then
                logg("frmEtouch - fill_running_order_screen, InvokeRequiered on ucRunning_orders. Skipping refreshing.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Else
                ' Holding ReadRunningOrderSyncLock keeps dsOrders from being read while other code
                ' holding the same lock works on it. The table is bound only if call_status exists
                ' and its first row's status is 0; an empty call_status table throws here and ends
                ' in the outer Catch.
                SyncLock ReadRunningOrderSyncLock
                    If dsOrders IsNot Nothing AndAlso dsOrders.Tables.Contains("call_status") AndAlso dsOrders.Tables("call_status").Rows(0)("status") = 0 AndAlso dsOrders.Tables("call_status").Rows(0)("status") = 0 Then
                        ' VisibleColumnCount_override is False only while data_source is being
                        ' assigned and is set back to True right after.
                        ucRunning_orders.VisibleColumnCount_override = False
                        If dsOrders.Tables.Count > 0 Then
                            ucRunning_orders.data_source = dsOrders.Tables(0)
                        End If
                        ucRunning_orders.VisibleColumnCount_override = True
                    End If
                End SyncLock
            End If
        Catch er As Exception
            logg("Errors occurred in fill_running_order_screen, message : " & er.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        If bolExtended_logging_enabled = True Then logg("*** Fill_running_order_screen exited ...", Nothing, "yyyy-MM-dd HH:mm:ss", "")

    End Sub
    ''' <summary>
    ''' Converts minutes to "h:mm" by rounding the total first and then splitting it, e.g. 125.4
    ''' gives 125, then 125 \ 60 = 2 and 125 Mod 60 = 5, padded to "2:05". Hours are not capped, so
    ''' 1500 minutes give "25:00". On error an empty string is returned.
    ''' </summary>
    Private Function SF69_format(ByVal dblMinutes As Double) As String
        Dim strSF69_format As String = ""
        Try
            Dim hours As Integer = Math.Round(dblMinutes) \ 60
            Dim minutes As Integer = Math.Round(dblMinutes) Mod 60
            strSF69_format = hours.ToString() & ":" & IIf(Len(minutes.ToString) = 1, "0" & minutes.ToString, minutes.ToString)


        Catch ex As Exception
            logg("Errors occurred in SF69Format, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return strSF69_format
    End Function

    ''' <summary>
    ''' Sets the running-order arrays to Nothing, which makes fill_running_order_screen skip both
    ''' rows through its IsNothing(r_porder) check. Arrays not listed here, such as r_ztHD,
    ''' r_tool_status and r_goods_location, keep their contents.
    ''' </summary>
    Private Sub empty_running_orders_array()

        r_porder = Nothing
        r_cardno = Nothing
        r_part = Nothing
        r_part_no = Nothing
        r_part_description = Nothing
        r_planqty = Nothing
        r_runqty = Nothing
        r_scrapqty = Nothing
        r_remainingqty = Nothing
        r_planned_ctime = Nothing
        r_start_date = Nothing
        r_planned_setup_time = Nothing
        r_capacity_factor = Nothing
        r_op_number = Nothing
        r_concurrent_orders = Nothing
        r_scrapqty = Nothing
        r_prod_order = Nothing
        r_b_scrapqty = Nothing
        r_insatser = Nothing
        r_locations = Nothing
        r_prev_op_qty = Nothing
        r_original_planned_end_time = Nothing
        r_strSF322_values = Nothing 'array to store the consumed setup time (reported while running on a differnet order card/ordernumber*
        r_SF407 = Nothing
    End Sub
    ''' <summary>
    ''' Same reset for the planned-order p_ arrays; each one named here ends as Nothing.
    ''' </summary>
    Private Sub empty_planned_orders_array()
        p_porder = Nothing
        p_cardno = Nothing
        p_part_no = Nothing
        p_part_description = Nothing
        p_planned_ctime = Nothing
        p_part = Nothing
        p_planqty = Nothing
        p_runqty = Nothing
        p_scrapqty = Nothing
        p_remainingqty = Nothing
        p_start_date = Nothing
        p_shortmaterial = Nothing
        p_end_date = Nothing
        p_insatser = Nothing
        p_planned_setup_time = Nothing
        p_capacity_factor = Nothing
        p_op_number = Nothing
        p_max_op_qty = Nothing
        p_priority = Nothing
        p_prev_op_card_no = Nothing
        p_palett_type_raw = Nothing
        p_palett_type_finished = Nothing
        p_alternative_unit_recalc_factor = Nothing
    End Sub

    ''' <summary>
    ''' Returns to the start-up scrap entry tab rather than leaving it.
    ''' </summary>
    Private Sub btnStart_up_scrap_cancel_Click(sender As Object, e As EventArgs) Handles btnStart_up_scrap_cancel.Click
        tabeTouch.SelectTab(tabpEnter_start_up_scarp)

    End Sub

    ''' <summary>
    ''' Clears the keypad entry and gives focus back to the text box, so further typing or digit
    ''' presses continue there.
    ''' </summary>
    Private Sub BtnSF1_C_Click(sender As Object, e As EventArgs) Handles btnSF1_C.Click
        txt_SF1_qty.Text = ""
        txt_SF1_qty.Focus()
    End Sub

    ''' <summary>
    ''' Validates the keypad text before sending. Val is assigned to an Integer, so decimals are
    ''' rounded: 0.4 becomes 0 and is rejected with a message, 1.2 becomes 1 and is sent as 0, and
    ''' 25.7 is sent as 26. Only when bolResult is still True after the send is SF1 deactivated, the
    ''' back tab re-enabled and the tab left; otherwise the keypad stays open with its text.
    ''' </summary>
    Private Sub BtnSF1_save_Click_old(sender As Object, e As EventArgs)
        Dim bolResult As Boolean = True

        If IsNumeric(txt_SF1_qty.Text) Then
            Dim quantity As Integer = Val(txt_SF1_qty.Text)
            If quantity = 0 Then

                MsgBox(tlFensavo.Tl(1077) + ", > 0", MsgBoxStyle.Exclamation, tlFensavo.Tl(1292))
                Exit Sub

            ElseIf quantity = 1 Then
                quantity = 0
            End If
            send_special_function1_collector_TCP(quantity, bolResult)
            If bolResult = True Then
                logg("SF1 function used, value:" & quantity.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                special_function1_status = "not active"
                back_to_main_tab.Enabled = True
                show_tab(False)
            End If
        Else
            MsgBox(tlFensavo.Tl(1077) + ", > 0", MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Each digit button appends its digit to the entry text, so pressing 1 then 0 gives "10".
    ''' There is no length limit, and the value is checked only when it is saved.
    ''' </summary>
    Private Sub btnSF1_1_Click(sender As Object, e As EventArgs) Handles btnSF1_1.Click
        txt_SF1_qty.Text = txt_SF1_qty.Text & "1"
    End Sub

    Private Sub BtnSF1_0_Click(sender As Object, e As EventArgs) Handles BtnSF1_0.Click
        txt_SF1_qty.Text = txt_SF1_qty.Text & "0"
    End Sub

    Private Sub btnSF1_2_Click(sender As Object, e As EventArgs) Handles btnSF1_2.Click
        txt_SF1_qty.Text = txt_SF1_qty.Text & "2"
    End Sub

    Private Sub btnSF1_3_Click(sender As Object, e As EventArgs) Handles btnSF1_3.Click
        txt_SF1_qty.Text = txt_SF1_qty.Text & "3"
    End Sub

    Private Sub btnSF1_4_Click(sender As Object, e As EventArgs) Handles btnSF1_4.Click
        txt_SF1_qty.Text = txt_SF1_qty.Text & "4"
    End Sub

    Private Sub btnSF1_5_Click(sender As Object, e As EventArgs) Handles btnSF1_5.Click
        txt_SF1_qty.Text = txt_SF1_qty.Text & "5"
    End Sub

    Private Sub btnSF1_6_Click(sender As Object, e As EventArgs) Handles btnSF1_6.Click
        txt_SF1_qty.Text = txt_SF1_qty.Text & "6"
    End Sub

    Private Sub btnSF1_7_Click(sender As Object, e As EventArgs) Handles btnSF1_7.Click
        txt_SF1_qty.Text = txt_SF1_qty.Text & "7"
    End Sub

    Private Sub btnSF1_8_Click(sender As Object, e As EventArgs) Handles btnSF1_8.Click
        txt_SF1_qty.Text = txt_SF1_qty.Text & "8"
    End Sub

    Private Sub btnSF1_9_Click(sender As Object, e As EventArgs) Handles btnSF1_9.Click
        txt_SF1_qty.Text = txt_SF1_qty.Text & "9"
    End Sub


    ''' <summary>
    ''' Cancelling deactivates SF1 without sending any quantity.
    ''' </summary>
    Private Sub BtnSF1_cancel_Click(sender As Object, e As EventArgs) Handles btnSF1_cancel.Click
        special_function1_status = "not active"
        show_tab(False)
    End Sub

    Private Sub btnEnter_start_up_scrap_cancel_Click(sender As Object, e As EventArgs) Handles btnEnter_start_up_scrap_cancel.Click
        show_tab(False)
    End Sub

    ''' <summary>
    ''' Creates or truncates fensavo_touch_stopreason_by_group.txt in the process's current
    ''' directory, which need not be the executable's folder. The loop runs from 0 to
    ''' intNumber_of_stopreasons_in_file inclusive, so with the count at 0 the file ends up with
    ''' exactly one empty line. Closing the StreamWriter also closes the FileStream beneath it.
    ''' </summary>
    Private Sub save_stopreason_by_group_file()
        Dim StreamW As StreamWriter = Nothing
        Dim file_handler As FileStream = Nothing
        Dim strFilename As String = ""
        Dim intNumber_of_stopreasons_in_file As Integer = 0
        strFilename = Directory.GetCurrentDirectory() & "\fensavo_touch_stopreason_by_group.txt"      'set curent path adress

        Try
            file_handler = New FileStream(strFilename, FileMode.Create, FileAccess.ReadWrite)
            StreamW = New StreamWriter(file_handler)

            For li As Integer = 0 To intNumber_of_stopreasons_in_file
                StreamW.WriteLine()
            Next
            StreamW.Close()

            StreamW = Nothing
            file_handler = Nothing
        Catch ex As Exception
            logg("Error save_stopreason_by_group_file(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Does nothing until bolApp_started is set. The timer is paused during the check, and IsBusy
    ''' keeps a second fetch from starting while one is running.
    ''' </summary>
    Private Sub tmrStatus_TCP_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrStatus_TCP.Tick


        If bolApp_started = True Then

            Try
                tmrStatus_TCP.Enabled = False
                If Not bgwStatus_TCP.IsBusy Then
                    machine_status_image.Visible = True
                    bgwStatus_TCP.RunWorkerAsync()
                End If

            Catch ex As Exception
                logg("Errors occurred in tmrStatus_TCP_Tick, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
            ' Re-enabled even while the worker may still be running, because the IsBusy check
            ' above prevents overlapping fetches; the completion handler enables it as well.
            tmrStatus_TCP.Enabled = True
        End If


    End Sub
    ''' <summary>
    ''' Runs on a thread-pool thread, so nothing called from here may touch controls. The completion
    ''' handler reads form fields such as bolStatus_update_TCP and dblGood_qty rather than e.Result,
    ''' so results pass through those fields. Exceptions are caught and logged here, so they never
    ''' reach RunWorkerCompleted as e.Error.
    ''' </summary>
    Private Sub bgwStatus_TCP_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwStatus_TCP.DoWork

        If bolbgwLogging Then logg("*** bgwStatus_TCP_DoWork started ...", Nothing, "yyyy-MM-dd HH:mm:ss", "")

        Try

            get_machine_status_TCP()

        Catch ex As Exception
            logg("Errors occurred in bgwStatus_TCP_DoWork, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        If bolbgwLogging Then logg("*** bgwStatus_TCP_DoWork ended ...", Nothing, "yyyy-MM-dd HH:mm:ss", "")

    End Sub

    ''' <summary>
    ''' Runs on the UI thread after each fetch. On success it shows the server marker, refreshes the
    ''' status and overview panels and redraws both today charts; on failure both markers are
    ''' hidden. verify_order_produced_qty and re-enabling the timer run in either case.
    ''' </summary>
    Private Sub bgwStatus_TCP_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwStatus_TCP.RunWorkerCompleted

        If bolStatus_update_TCP Then        'Lyckade att uppdatera orderrad och tagit automatisk GR
            status_cserver_image.Visible = True
            ' When the shown planned-today value is below dblP_today, verify_machine_status is
            ' paused while lbl_prod_qty_order takes dblGood_qty, and then enabled again.
            If Val(p_today.Text) < dblP_today Then
                verify_machine_status.Enabled = False

                Dim in_frmEtouch_I_goods_qty As Integer = SF58_format(Val(lbl_prod_qty_order.Text), True)
                Dim in_frmEtouch_I_p_today As Integer = Val(p_today.Text)    'todays planned number

                lbl_prod_qty_order.Text = dblGood_qty.ToString
                verify_machine_status.Enabled = True
            End If

            fill_machine_status()
            fill_Overview_data()

            ' SF36 selects the machine description instead of the machine id as the chart caption.
            statistics_machine_update_chart(chMachine_today_rapport, dblM_today_calendar, IIf(special_function36_status = "active", strMachine_description, strMachine_id), 90, 134)

            Dim int_TAK_today As Integer = 0 : Dim str_TAK_today_descr As String = ""
            ' With SF158 active, intSF158_value is charted unless it is -1, in which case
            ' today_TAK is used; the caption is the first signed-in employee. Otherwise today_TAK
            ' is charted with the description or the id as caption, chosen by SF96.
            If special_function158_status = "active" Then 'Quality count
                int_TAK_today = IIf(Not intSF158_value = -1, intSF158_value, today_TAK) : str_TAK_today_descr = strFirst_signed_in_employee
                gpbOrder_TAK_today.Text = tlFensavo.Tl(3733)
            Else
                int_TAK_today = today_TAK : str_TAK_today_descr = IIf(special_function96_status = "active", strMachine_description, strMachine_id)
            End If


            statistics_machine_update_chart(chMachine_today_tak_report, int_TAK_today, str_TAK_today_descr, 90, 134)
        Else
            status_cserver_image.Visible = False
            machine_status_image.Visible = False
        End If

        verify_order_produced_qty()
        tmrStatus_TCP.Enabled = True

    End Sub


End Class
