' Form code for a touch-screen station that manages a remote picking list, switches between
' statistics, functions and history tabs, refreshes running orders, and takes keypad entry.
' Picking-list actions all follow one pattern: refresh the service proxy in objws when BolProxy is
' set, call the web service, pause, then reload both grids through show_material_orders and
' show_material_errors. Handlers share form-wide mode flags such as bolPallet and bolHistory,
' which menu handlers clear before switching tabs. The history scroll buttons choose scrap or
' good-quantity navigation from strScrap_reason_showing and check the matching collection first.
Imports System.Web.Services
Imports Newtonsoft
Imports Newtonsoft.Json
Imports System.Threading
Imports System.Windows.Forms
Imports System.Drawing
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports OpcLabs.EasyOpc.UA
Imports dotnetCHARTING.WinForms
Imports System.Data
Imports Advantech.Adam
Imports dorvario
Imports eltevik
Imports dratenex.modShared
Imports DevExpress.XtraCharts
Imports System.Drawing.Drawing2D
Imports DevExpress.DXperience.Demos
Imports dratenex.sharedhmi
Imports DevExpress.XtraEditors.Repository
Imports System.Threading.Timer
Imports Microsoft.Office.Interop
Imports DevExpress.Utils
Imports System.Deployment.Application
Imports System.Globalization.CultureInfo

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Icons swapped on the refresh picture box: imgRefreshing while running orders reload,
    ''' imgRefresh once they are done.
    ''' </summary>
    Dim imgRefreshing, imgRefresh As Image
    ''' <summary>
    ''' Good-quantity history used by the scroll buttons when strScrap_reason_showing is "good_qty";
    ''' a Nothing list throws on Count, and that exception is caught and logged by each scroll
    ''' handler.
    ''' </summary>
    Dim AlGood_qty As ArrayList
    ''' <summary>
    ''' Only the exact value "active" enables the forced monitor transfer in the running-orders
    ''' refresh.
    ''' </summary>
    Dim special_function77_status As String
    ''' <summary>
    ''' Scrap history record numbers; scrolling needs UBound above 0, so a single-element array does
    ''' not navigate and a Nothing array throws inside the handler's Try.
    ''' </summary>
    Dim scrap_hst_record_no As Integer()


    ''' <summary>
    ''' Deletes the picking-list entry for the grid's current row, not for each selected row; the
    ''' selection count only decides whether anything is deleted.
    ''' </summary>
    Private Sub btnManage_picking_list_delete_Click(sender As Object, e As EventArgs) Handles btnManage_picking_list_delete_order.Click
        Dim selectedData As DataGridViewSelectedRowCollection = dgvManage_pickinglist_pickinglist.SelectedRows
        Try
            If selectedData.Count > 0 Then
                back_to_main_tab.Enabled = False
                ' Renews objws before the service calls when a proxy is in use, the same step
                ' every service-calling method here takes first.
                If BolProxy Then
                    objws = webservicelocal_proxy()
                End If
                Dim strPorder, strArt_id, strARtNo, strOpno, strQty, strResource_id As String
                ' Reads columns 2, 3, 5, 6 and 7 by position, so the delete depends on the column
                ' order of the table the service returns to show_material_orders.
                strPorder = dgvManage_pickinglist_pickinglist.Item(2, dgvManage_pickinglist_pickinglist.CurrentRow.Index).Value
                strARtNo = dgvManage_pickinglist_pickinglist.Item(3, dgvManage_pickinglist_pickinglist.CurrentRow.Index).Value
                strOpno = dgvManage_pickinglist_pickinglist.Item(5, dgvManage_pickinglist_pickinglist.CurrentRow.Index).Value
                strQty = dgvManage_pickinglist_pickinglist.Item(6, dgvManage_pickinglist_pickinglist.CurrentRow.Index).Value

                strResource_id = dgvManage_pickinglist_pickinglist.Item(7, dgvManage_pickinglist_pickinglist.CurrentRow.Index).Value

                ' The service is called with an article id looked up from the order value, not
                ' with the article number shown in the grid.
                strArt_id = objws.fensavo_get_art_id_Monitor(strPorder)
                objws.fensavo_delete_pickinglist_entry_Monitor(StrCompany_id, strArt_id, strARtNo, strOpno, strQty, strResource_id)
            Else
                MsgBox("Kan inte radera från plocklistan då ingen rad valts.", MsgBoxStyle.Exclamation, "Fensavo eTouch")
            End If
            ' Blocks the UI thread for 3.1 seconds before reloading both grids, and does so even
            ' when no row was selected.
            Threading.Thread.Sleep(3100)
            show_material_orders()
            show_material_errors()
        Catch ex As Exception
            logg("Errors occurred in btnManage_picking_list_delete_Click, message : " & ex.Message)
        Finally
            back_to_main_tab.Enabled = True
        End Try

    End Sub

    Private Sub dgvManage_pickinglist_pickinglist_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvManage_pickinglist_pickinglist.CellContentClick

    End Sub

    ''' <summary>
    ''' Runs on every cell format; it builds a bold copy of the header label font and assigns it
    ''' only if the grid's font differs, otherwise the new font is disposed so repeated events don't
    ''' leak font handles.
    ''' </summary>
    Private Sub dgvManage_pickinglist_pickinglist_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgvManage_pickinglist_pickinglist.CellFormatting
        Dim myFont As New Font(Me.lblManage_pickinglist_header.Font, FontStyle.Bold)
        If myFont.Equals(Me.dgvManage_pickinglist_pickinglist.Font) Then
            myFont.Dispose()
        Else
            Me.dgvManage_pickinglist_pickinglist.Font = myFont
        End If
    End Sub

    Private Sub dgvManage_pickinglist_pickinglist_SelectionChanged(sender As Object, e As EventArgs) Handles dgvManage_pickinglist_pickinglist.SelectionChanged


    End Sub

    ''' <summary>
    ''' Opens the stop-reason statistics tab in deviation mode: it disposes the pareto chart,
    ''' disables the pareto toggle and order button, clears the mode flags, and stops the overview
    ''' timer.
    ''' </summary>
    Private Sub statistics_menu_deviation_statistics_Click(sender As Object, e As EventArgs) Handles statistics_menu_deviation_statistics.Click

        strStop_reason_statistics_content = "deviation statistics"

        Try
            chStop_reason_pareto_chart.Dispose()

            chkbtnStat_stop_reason_pareto.Checked = False
            chkbtnStat_stop_reason_pareto.Enabled = False

            bolPallet = False
            bolEnter_scrap = False
            bolScrap_history = False
            bolHistory = False

            chStop_reason.Visible = False
            back_to_main_tab.Enabled = False
            ' Turning tmrControl off and then on restarts its countdown.
            tmrControl.Enabled = False
            tmrControl.Enabled = True
            bolStopreason_by_group_show = False
            btnStat_stop_reason_order.Enabled = False

            lblStat_stop_reason.Text = "Felfrekvens"
            tabeTouch.SelectTab(tabpStatistics_stop_reason)

            tmrUpdate_overview.Enabled = False

        Catch ex As Exception
            logg("Errors occurred in statistics_menu_deviation_statistics_Click, message : " & ex.Message)
        Finally
            back_to_main_tab.Enabled = True
        End Try

    End Sub

    ''' <summary>
    ''' Clears the same mode flags as the statistics menu (plus bolStop_send), restarts tmrControl,
    ''' loads the functions page and shows it; back_to_main_tab ends up enabled.
    ''' </summary>
    Private Sub functions_menu_Click(sender As Object, e As EventArgs) Handles functions_menu.Click
        bolPallet = False
        bolStop_send = False
        bolScrap_history = False
        bolHistory = False
        bolEnter_scrap = False

        back_to_main_tab.Enabled = False

        back_to_main_tab.Enabled = True

        tmrControl.Enabled = False

        tmrControl.Enabled = True
        bolStopreason_by_group_show = False

        load_functions()
        tabeTouch.SelectTab(tabpFunctions)

    End Sub

    Private Sub btnFunctions_show_manage_picking_list_Click(sender As Object, e As EventArgs) Handles btnFunctions_show_manage_picking_list.Click
        show_material_orders()
        show_material_errors()
        tabeTouch.SelectTab(tabpManage_pickinglist)
    End Sub

    ''' <summary>
    ''' Rebinds the picking-list grid to the first table returned for strMachine_name_Monitor.
    ''' </summary>
    Private Sub show_material_orders()
        If BolProxy Then
            objws = webservicelocal_proxy()
        End If
        Try

            Dim strDS As DataSet = objws.fensavo_get_pickinglist_Monitor(strMachine_name_Monitor)

            ' Clearing DataSource, columns and rows before rebinding drops the previous table's
            ' columns, so the new table's columns are generated from scratch.
            dgvManage_pickinglist_pickinglist.DataSource = Nothing
            dgvManage_pickinglist_pickinglist.ColumnCount = 0
            dgvManage_pickinglist_pickinglist.RowCount = 0

            dgvManage_pickinglist_pickinglist.DataSource = strDS.Tables(0)

            ' Widths are set by index for columns 0 to 6; a table with fewer columns throws here,
            ' the error is logged, and the tab switch below is skipped.
            dgvManage_pickinglist_pickinglist.Columns(0).Width = 150
            dgvManage_pickinglist_pickinglist.Columns(1).Width = 150
            dgvManage_pickinglist_pickinglist.Columns(2).Width = 150
            dgvManage_pickinglist_pickinglist.Columns(3).Width = 100
            dgvManage_pickinglist_pickinglist.Columns(4).Width = 150
            dgvManage_pickinglist_pickinglist.Columns(5).Width = 150

            dgvManage_pickinglist_pickinglist.Columns(6).Width = 150
            tabeTouch.SelectTab(tabpManage_pickinglist)
        Catch ex As Exception
            logg("Errors occurred in btnMaterial_show_order_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the picking-list error log for the company into the second grid with the same
    ''' clear-then-rebind steps, then sizes columns 0 to 5 by index.
    ''' </summary>
    Private Sub show_material_errors()
        If BolProxy Then
            objws = webservicelocal_proxy()
        End If
        Try

            Dim strOrderDS As DataSet = objws.fensavo_get_pickinglist_errors(StrCompany_id, StrCompany_key)

            dgvManage_pickinglist_error_log.DataSource = Nothing
            dgvManage_pickinglist_error_log.ColumnCount = 0
            dgvManage_pickinglist_error_log.RowCount = 0
            dgvManage_pickinglist_error_log.DataSource = strOrderDS.Tables(0)

            dgvManage_pickinglist_error_log.Columns(0).Width = 150
            dgvManage_pickinglist_error_log.Columns(1).Width = 150
            dgvManage_pickinglist_error_log.Columns(2).Width = 150
            dgvManage_pickinglist_error_log.Columns(3).Width = 100
            dgvManage_pickinglist_error_log.Columns(4).Width = 150
            dgvManage_pickinglist_error_log.Columns(5).Width = 150

        Catch ex As Exception
            logg("Errors occurred in btnMaterial_show_order_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the error-log row for the reference in column 0 of the current row; a DBNull
    ''' reference is replaced by -1 before the call.
    ''' </summary>
    Private Sub btnManage_picking_list_delete_error_Click(sender As Object, e As EventArgs) Handles btnManage_picking_list_delete_error.Click
        Dim selectedData As DataGridViewSelectedRowCollection = dgvManage_pickinglist_error_log.SelectedRows
        Try
            If selectedData.Count > 0 Then
                back_to_main_tab.Enabled = False
                If BolProxy Then
                    objws = webservicelocal_proxy()
                End If
                Dim strReference_id As String
                strReference_id = IIf(IsDBNull(dgvManage_pickinglist_error_log.Item(0, dgvManage_pickinglist_error_log.CurrentRow.Index).Value) = True, -1, dgvManage_pickinglist_error_log.Item(0, dgvManage_pickinglist_error_log.CurrentRow.Index).Value)

                objws.fensavo_delete_pickinglist_fensavo(StrCompany_id, strReference_id)
            Else
                MsgBox("Kan inte radera från plocklistan då ingen rad valts.", MsgBoxStyle.Exclamation, "Fensavo eTouch")
            End If
        Catch ex As Exception
            logg("Errors occurred in btnManage_picking_list_delete_error_Click, message : " & ex.Message)
        Finally
            back_to_main_tab.Enabled = True
        End Try
        ' Unlike the entry delete, the 3.1-second pause and the reload of both grids run after the
        ' Finally block, so they also happen after an exception.
        Threading.Thread.Sleep(3100)
        show_material_orders()
        show_material_errors()
    End Sub

    Private Sub pnlRunning_orders1_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Public Function get_current_machine_eTouch() As String
        Return strMachine_id
    End Function

    Public Function get_lang_code() As String
        Return strLanguage
    End Function

    ''' <summary>
    ''' Returns element 1 of r_porder, or an empty string if that element is Nothing; if r_porder
    ''' itself is Nothing, indexing throws, the error is logged and an empty string is returned.
    ''' </summary>
    Public Function get_current_running_order_eTouch() As String
        Try
            If Not IsNothing(r_porder(1)) Then
                Return r_porder(1)
            Else
                Return ""
            End If
        Catch ex As Exception
            logg("Error occurred in get_current_running_order_eTouch, message : " & ex.Message)
            Return ""
        End Try
    End Function

    Private Sub btnMan_at_machine_Login_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Reloads and redraws the running-order list, then may force a monitor transfer for this
    ''' machine when special function 77 is active.
    ''' </summary>
    Private Sub picRefresh_all_running_orders_Click_1(sender As Object, e As EventArgs) Handles picRefresh_all_running_orders.Click
        Try
            ' Refresh paints the busy icon at once, since the reload below runs on the UI thread
            ' and no paint message would be handled until it finishes.
            picRefresh_all_running_orders.Image = imgRefreshing
            picRefresh_all_running_orders.Refresh()
            picShow_all_running_orders.Enabled = False
            read_running_orders(0, False)
            empty_running_orders_list_screen()
            fill_running_order_screen()


            If special_function77_status = "active" Then

                ' DateDiff in minutes counts minute boundaries crossed, so 10:04:59 to 10:09:00
                ' gives 5 and allows a transfer although only about four minutes have passed.
                If DateDiff(DateInterval.Minute, dtLast_forced_Monitor_transfer, Now) >= 5 Then
                    If objws.fensavo_force_monitor_transfer_by_machine(StrCompany_id, StrCompany_key, strMachine_id) = True Then
                        ' The timestamp moves only when the service reports success, so a False
                        ' result is retried on the next refresh.
                        dtLast_forced_Monitor_transfer = Now
                    End If
                End If
            End If
        Catch ex As Exception
            logg("errors occurred in picRefresh_all_running_orders_Click_1, message : " & ex.Message)
            ' An exception also resets the timestamp, which holds off another forced transfer for
            ' the next five-minute window.
            dtLast_forced_Monitor_transfer = Now
        Finally
            picShow_all_running_orders.Enabled = True
        End Try

        ' Restores the idle icon after the Finally block, so it runs whether or not the reload
        ' failed.
        picRefresh_all_running_orders.Image = imgRefresh
        picRefresh_all_running_orders.Refresh()
        If special_function129_status = "active" Then
            update_sf129_texts()
        End If
    End Sub

    ''' <summary>
    ''' Opens the statistics dialog modally with the form's translation object.
    ''' </summary>
    Private Sub statistics_menu_OPE_statistics_Click(sender As Object, e As EventArgs) Handles statistics_menu_OPE_statistics.Click
        Dim frmsf16_stat As New frmSF16_statistics
        frmsf16_stat.obj_translation = tlFensavo
        frmsf16_stat.ShowDialog()

    End Sub

    ''' <summary>
    ''' Shows reporting history for the selected running order only when r_next_card_no exists and
    ''' its entry at selected_running is not "0"; a "0" entry does nothing silently, and only a
    ''' missing array shows the message.
    ''' </summary>
    Private Sub btnShow_pallet_flag_reporting_Click(sender As Object, e As EventArgs) Handles btnShow_pallet_flag_reporting.Click

        Try
            back_to_main_tab.Enabled = False
            If Not IsNothing(r_next_card_no) Then
                If Not r_next_card_no(selected_running) = "0" Then
                    empty_scrap_history()
                    tabeTouch.SelectTab("tabpScrap_history")
                    get_reporting_history()
                End If
            Else
                MsgBox("Efterföljande operation finns inte, visning av operationer avbryts.", MsgBoxStyle.Information, "Fensavo eTouch - Ingen efterföljande operation.")
            End If

        Catch ex As Exception
            logg("Error occurred in btnShow_pallet_flag_reporting_Click, message : " & ex.Message)
        Finally
            back_to_main_tab.Enabled = True
        End Try
    End Sub

    Private Sub ro_Panel1_Paint(sender As Object, e As PaintEventArgs) Handles ro_Panel1.Paint

    End Sub

    Private Sub btnError_frequency_save_TextChanged(sender As Object, e As EventArgs) Handles btnError_frequency_save.TextChanged

    End Sub

    ''' <summary>
    ''' One handler serves keys 0 to 9 and C through late-bound sender members: digits append the
    ''' button text, C removes the last character, so "123" becomes "12" and an empty box stays
    ''' empty.
    ''' </summary>
    Private Sub btnError_frequency_key_Click(sender As Object, e As EventArgs) Handles btnError_frequency_key_7.Click, btnError_frequency_key_C.Click, btnError_frequency_key_0.Click, btnError_frequency_key_3.Click, btnError_frequency_key_2.Click, btnError_frequency_key_1.Click, btnError_frequency_key_6.Click, btnError_frequency_key_5.Click, btnError_frequency_key_4.Click, btnError_frequency_key_9.Click, btnError_frequency_key_8.Click

        If sender.name <> "btnError_frequency_key_C" Then
            txtError_frequency_qty.Text = txtError_frequency_qty.Text & sender.text
        Else
            If Len(txtError_frequency_qty.Text) > 0 Then
                txtError_frequency_qty.Text = txtError_frequency_qty.Text.Substring(0, Len(txtError_frequency_qty.Text) - 1)
            End If
        End If

    End Sub

    ''' <summary>
    ''' The four scroll buttons pass flag patterns to the navigation routines: first (True, False,
    ''' True, False), up (True, False, False, False), down (False, True, False, False), last (False,
    ''' True, False, True); any other strScrap_reason_showing value does nothing.
    ''' </summary>
    Private Sub scrap_history_scroll_first_Click(sender As Object, e As EventArgs) Handles scrap_history_scroll_first.Click
        Try
            If strScrap_reason_showing = "" Then
                If UBound(scrap_hst_record_no) > 0 Then
                    navigate_scrap_history(True, False, True, False)
                End If
            ElseIf strScrap_reason_showing = "good_qty" Then
                If AlGood_qty.Count > 0 Then
                    navigate_good_qty_history(True, False, True, False)
                End If

            End If
        Catch ex As Exception
            logg("Error btnOverview_scroll_first_Click, " & ex.Message)
        End Try

    End Sub

    Private Sub scrap_history_scroll_up_Click(sender As Object, e As EventArgs) Handles scrap_history_scroll_up.Click
        Try
            If strScrap_reason_showing = "" Then
                If UBound(scrap_hst_record_no) > 0 Then
                    navigate_scrap_history(True, False, False, False)

                End If
            ElseIf strScrap_reason_showing = "good_qty" Then
                If AlGood_qty.Count > 0 Then
                    navigate_good_qty_history(True, False, False, False)
                End If
            End If

        Catch ex As Exception
            logg("Errors occurred in scrap_history_scroll_up_Click, message : " & ex.Message)

        End Try
    End Sub

    Private Sub scrap_history_scroll_down_Click(sender As Object, e As EventArgs) Handles scrap_history_scroll_down.Click
        Try
            If strScrap_reason_showing = "" Then
                If UBound(scrap_hst_record_no) > 0 Then
                    navigate_scrap_history(False, True, False, False)


                End If
            ElseIf strScrap_reason_showing = "good_qty" Then
                If AlGood_qty.Count > 0 Then
                    navigate_good_qty_history(False, True, False, False)
                End If
            End If

        Catch ex As Exception
            logg("Errors occurred in scrap_history_scroll_down_Click, message : " & ex.Message)
        End Try
    End Sub

    Private Sub scrap_history_scroll_last_Click(sender As Object, e As EventArgs) Handles scrap_history_scroll_last.Click
        Try

            If strScrap_reason_showing = "" Then
                If UBound(scrap_hst_record_no) > 0 Then
                    navigate_scrap_history(False, True, False, True)
                End If
            ElseIf strScrap_reason_showing = "good_qty" Then
                If AlGood_qty.Count > 0 Then
                    navigate_good_qty_history(False, True, False, True)
                End If
            End If

        Catch ex As Exception
            logg("Errors occurred in scrap_history_scroll_last_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Jumps to the first stop-reason history entry with the same flag pattern as the scrap "first"
    ''' button, needing UBound of stop_reason_hst_machine above 0; back_to_main_tab is disabled
    ''' while it runs.
    ''' </summary>
    Private Sub btnStop_reason_hst_first_Click(sender As Object, e As EventArgs) Handles btnStop_reason_hst_first.Click
        Try
            back_to_main_tab.Enabled = False
            If UBound(stop_reason_hst_machine) > 0 Then
                navigate_stop_reason_history(True, False, True, False)
            End If
        Catch ex As Exception
            logg("Error btnStop_reason_hst_first_Click, " & ex.Message)

        Finally
            back_to_main_tab.Enabled = True
        End Try
    End Sub

End Class
