' Starts up the eTouch machine screen and builds its running-orders grid. start_eTouch runs a
' fixed sequence: it clears and reloads special-function flags and parameters, then loads
' translations, machine status, scrap and stop reasons, the calendar check and menu visibility,
' and then resets the order and material data and the file-sync helper. Its second Try block loads
' the short-stop setting and refreshes orders, and its Finally always reports the running version
' through sign_in_application. initialize_running_orders_list binds dsOrders to ucRunning_orders,
' copying per-row quantities from the r_ arrays, and load_standard_layout_etRunning_orders then
' places a fixed set of columns into bands. The popup menu handlers set a flag that blocks grid
' reloads while a menu is open.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Threading
Imports DevExpress.XtraEditors
Imports System.IO
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports OpcLabs.EasyOpc.DataAccess
Imports OpcLabs.EasyOpc.DataAccess.UI
Imports OpcLabs.EasyOpc.DataAccess.Generic
Imports OpcLabs.EasyOpc
Imports System.Xml
Imports dotnetCHARTING.WinForms
Imports DevExpress.XtraCharts
Imports System.Web.Script.Serialization
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents objSF270 As ucSF270
    ''' <summary>
    ''' Set while the grid's popup menu is open. While it is True, initialize_running_orders_list
    ''' returns at once, so the grid is not rebuilt under the open menu.
    ''' </summary>
    Private bolRunning_orders_reload_disabled As Boolean
    Public bolShow_short_stops As Boolean
    Dim syncFilesToApplication As clsSyncFilesToApplication

    ''' <summary>
    ''' Field names checked by approved_running_orders_column. If it is Nothing, the For Each there
    ''' throws, and the function logs the error and returns False.
    ''' </summary>
    Public arlApproved_column_names_running_orders As ArrayList
    ''' <summary>
    ''' Running orders, with table 0 bound to the grid. start_eTouch sets it to Nothing during
    ''' startup, before the orders are refreshed.
    ''' </summary>
    Public dsOrders As DataSet
    Private bolValid_calendar As Boolean
    ''' <summary>
    ''' Special-function states that are compared with "active" in this file.
    ''' </summary>
    Private special_function36_status As String
    Private special_function55_status As String
    Private special_function248_status As String
    Private special_function270_status As String
    ''' <summary>
    ''' When True and dsOrders holds no valid data, initialize_running_orders_list clears the grid
    ''' source and stops before any layout is applied.
    ''' </summary>
    Private bolRead_running_orders As Boolean
    ''' <summary>
    ''' Per-order quantities indexed from 1, so index n belongs to row n-1 of dsOrders table 0. They
    ''' are written into scrap_op_qty, remaining_op_qty and tot_scrap_qty when the grid is
    ''' initialized.
    ''' </summary>
    Private r_scrapqty() As Double
    Private r_remainingqty() As Double
    Private r_b_scrapqty() As Double

    ''' <summary>
    ''' The order of steps matters: check_special_functions runs after empty_special_functions and
    ''' read_parameters_from_db, and only then are the special_function*_status fields tested below.
    ''' </summary>
    Private Sub start_eTouch()
        ' last_unit is a progress marker that is updated along the way and logged with any
        ' exception, showing how far startup got.
        Dim intStart_total_time As Date = Now, last_unit As String = "0"

        Try
            bolSF114_recent_alarms_xml_reload_needed = True
            close_SF231_dashboard(False)
            objSF197.wo_state_changed("off")

            init_running_orders_grid()

            empty_special_functions()
            read_parameters_from_db()
            check_special_functions()

            SF114_empty_screen()
            init_SF129_material_grid()


            tlTable.load_translation()

            ' The OK button is shown only when special function 248 is active and its multitable
            ' setting equals "1". Every other case hides it.
            If special_function248_status = "active" Then
                If get_multitable_value("SF248_OK_to_confirm", "SF248_OK_to_confirm") = "1" Then
                    bolSF248_show_OK_button = True
                Else
                    bolSF248_show_OK_button = False
                End If
            Else
                bolSF248_show_OK_button = False
            End If


            ' The setting is in seconds and the timer needs milliseconds, so "15" gives 15000 ms.
            ' A missing or non-numeric value falls back to 20000 ms.
            strSF214_timer_interval_seconds = get_multitable_value("SF214", "timer_interval_seconds")
            If IsNumeric(strSF214_timer_interval_seconds) Then
                tmrSF214.Interval = CInt(strSF214_timer_interval_seconds) * 1000
            Else
                tmrSF214.Interval = 20000
            End If

            ' The monitor link is probed only for ERP connection type "1". A failure is shown to
            ' the operator, but startup continues.
            If strErp_connection_type = "1" Then
                If monitor_is_alive() = False Then
                    MsgBox("Ingen kontakt med Monitor, vänligen kontakta systemansvarig och/eller Evrovo." & vbCrLf & "Användning av denna maskin i Fensavo kan ej ske med nuvarande inställningar.", MsgBoxStyle.Critical, "Fensavo - eTouch")
                End If
            End If

            ' The chart label uses the machine description when special function 36 is active, and
            ' the machine id otherwise.
            statistics_machine_update_chart(chMachine_today_rapport, 0, IIf(special_function36_status = "active", strMachine_description, strMachine_id), 90, 134)
            lblMachineTopLeft.Text = strMachine_id


            last_unit = "7"
            picTop.Width = 1021


            get_machine_list_from_db()


            empty_running_orders_list_screen()
            fill_running_order_screen()

            If intLocations <> 0 Then load_locations()

            empty_planned_order_screen()


            last_unit = "10"
            empty_machine_status()
            fill_machine_status()
            check_machine_data()
            adjust_system()

            verify_machine_status.Enabled = True
            load_scrap_reasons(False)
            fill_scrap_reasons()

            load_stop_reasons("")
            If bolStopreason_by_group Then get_stopreason_group("")
            update_stop_reasons_list_screen()

            If strPrepare_status = "on" Then first_first_piece_control()

            load_printer_list(StrCompany_id, StrCompany_key)
            tmrVerify_orders.Enabled = True

            show_scrap_good()

            ' An invalid calendar records "Calender" in strWarning and switches to the warning
            ' tab, if show_warning_if_allowed permits it for the current tab. With a valid
            ' calendar, show_tab(False) runs unless special function 96 is active.
            check_valid_calendar()
            If bolValid_calendar = False Then
                lblWarning_head.Text = tlFensavo.Tl(18)
                btnWarning.Text = tlFensavo.Tl(756)
                If show_warning_if_allowed(tabeTouch.SelectedTab) Then
                    strWarning = "Calender"
                    tabeTouch.SelectTab(tabpWarning)
                End If
            ElseIf special_function96_status <> "active" Then
                show_tab(False)
            End If

            check_locations()
            If bolMaterial_control Then
                lblOrder_coming_material_control.Visible = True
            Else
                lblOrder_coming_material_control.Visible = False
            End If

            ' Group-box captions follow the cycle-time calculation method. Methods 2 and 3 share
            ' captions, and any other value leaves the captions unchanged.
            Select Case strCycle_calculate_method
                Case "1" : gpbOrder_real_ctime.Text = tlFensavo.Tl(594) : gpbOrder_plan_ctime.Text = tlFensavo.Tl(648)
                Case "2" : gpbOrder_real_ctime.Text = tlFensavo.Tl(1192) : gpbOrder_plan_ctime.Text = tlFensavo.Tl(1193)
                Case "3" : gpbOrder_real_ctime.Text = tlFensavo.Tl(1192) : gpbOrder_plan_ctime.Text = tlFensavo.Tl(1193)
                Case "4" : gpbOrder_real_ctime.Text = tlFensavo.Tl(1393) : gpbOrder_plan_ctime.Text = tlFensavo.Tl(1394)
            End Select

            load_menu()
            last_unit = "20"
            get_machine_list_from_db()
            If intLocations <> 0 Then
                other_menu_man_setup_time.Enabled = True
                other_menu_man_setup_time.Visible = True
            Else
                other_menu_man_setup_time.Enabled = False
                other_menu_man_setup_time.Visible = False
            End If

            If bolFirst_piece_control Then
                other_menu_continue_first_piece.Enabled = True
                other_menu_continue_first_piece.Visible = True
            Else
                other_menu_continue_first_piece.Enabled = False
                other_menu_continue_first_piece.Visible = False
            End If
            If m_status = "R" And bolManual_machine = True Then
                bolManual_machine_status = True
            Else
                bolManual_machine_status = False
            End If

            If m_status = "S" And bolManual_machine = True Then
                bolManual_machine_status = False
            Else
                bolManual_machine_status = False
            End If

            last_unit = "21"
            ' Manual machines start with the stop button red. If m_status is "R", the check
            ' further down turns the run button green instead.
            If bolManual_machine Then
                tmrManual_machine.Enabled = True
                pnlManual_machine.Visible = True

                btnManual_machine_run_time.BackColor = SystemColors.Control
                btnManual_machine_stop_time.BackColor = Color.Red
                bolManual_machine_status = False
            Else
                pnlManual_machine.Visible = False
                tmrManual_machine.Enabled = False
            End If

            If bolPallet_flag_scrap Then
                print_menu_pallet_flag.Visible = True
            Else
                print_menu_pallet_flag.Visible = False
            End If

            ' The batch timer polls every 30 s, but only when a trace folder is configured.
            If strMachine_trace_folder <> "" Then
                tmrBatch.Interval = 30000
                tmrBatch.Enabled = True
            Else
                tmrBatch.Enabled = False
            End If

            If bolManual_machine And m_status = "R" Then
                btnManual_machine_run_time.BackColor = Color.Green
                btnManual_machine_stop_time.BackColor = SystemColors.Control
            End If

            If special_function14_status = "active" Then
                tmrBarCode.Enabled = True
            End If

            If StrCompany_id = "5059" Then
                btnShow_pallet_flag_reporting.Visible = True
            Else
                btnShow_pallet_flag_reporting.Visible = False
            End If

            special_function_modify_GUI()
            If special_function55_status = "active" And bolStopreason_by_group Then get_stopreason_group("")

            ' The timer handler is called directly so its work runs once at startup without
            ' waiting for the first tick.
            tmrSF158_Tick(Nothing, Nothing)


            If special_function160_status = "active" Then
                ' r_cardno is read at index 1, so UBound must be at least 1 before the first card
                ' is used.
                If UBound(r_cardno) >= 1 Then
                    update_SF160_qty_on_pallet_flag(r_cardno(1), False)
                End If
            End If

            ' Order and material data are dropped so the refresh in the second block reloads them.
            ' The old file-sync helper is stopped and disposed before a new instance replaces it
            ' in the field.
            dsMaterials = Nothing
            empty_running_orders_array()
            dsOrders = Nothing
            If Not syncFilesToApplication Is Nothing Then
                last_unit = "24_1"

                syncFilesToApplication.stopSynchronizeing()
                last_unit = "24_2"

                syncFilesToApplication.Dispose()

                last_unit = "24_3"

            End If
            syncFilesToApplication = New clsSyncFilesToApplication

            ' With special function 238 active, the first card number is passed when r_cardno
            ' exists and has an element at index 1; otherwise an empty card number is used. When
            ' the function is inactive, the call is still made, with False as the second argument.
            If special_function238_status = "active" Then
                If IsNothing(r_cardno) = False Then
                    If UBound(r_cardno) > 0 Then
                        activate_SF238(r_cardno(1), True, False)
                    Else
                        activate_SF238("", True, False)
                    End If
                Else
                    activate_SF238("", True, False)
                End If
            Else
                activate_SF238("", False, False)
            End If


            ' The SF270 control is refreshed for the current machine only if it exists and has not
            ' been disposed.
            If special_function270_status = "active" Then
                If Not objSF270 Is Nothing AndAlso objSF270.IsDisposed = False Then
                    objSF270.shown_machine_id = machine_id
                    objSF270.LoadSqlValues()
                End If
            End If


        Catch ex As Exception
            logg("Errors occurred in frmetouch - start_eTouch, message : " & ex.Message & vbNewLine & "Progress : " & last_unit, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        ' This block is separate from the first Try, so a startup failure there still lets the
        ' order refresh run. The Finally ensures the version report and the update-check
        ' adjustment run even if this block fails.
        Try
            bolShow_short_stops = objws.fensavo_get_eTouch_show_short_stop_setting(StrCompany_id, StrCompany_key, strMachine_id)
            set_show_short_stop_backgroundcolor()
            update_planned_and_running_orders()


            start_verify_machine_status_bgw()

        Catch ex As Exception
            logg("frmeTouch, start_etouch : Failed setting show_short_stops-value.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            sign_in_application()
            adjust_update_check_frequency()
        End Try
        Application.DoEvents()


        ' Resets the selected running-order index once startup is complete.
        selected_running = 0
    End Sub

#Region "New application starting"

    ''' <summary>
    ''' Sends a report_version request carrying the machine id, MAC address, working directory and
    ''' program version. A non-zero call_code or an exception is only logged, so startup never stops
    ''' here.
    ''' </summary>
    Private Sub sign_in_application()
        Try
            Dim bal_msg As New FensavoJsonSendData(FensavoJsonFunctions.Functions.check_version_upgrade)
            Dim bal_ret As New FensavoReturnData

            bal_msg.AddValue("machine_id", strMachine_id)
            bal_msg.AddValue("mac_adress", get_mac_address())
            bal_msg.AddValue("startup_path", Environment.CurrentDirectory)
            bal_msg.AddValue("version", StrVersion)
            bal_msg.AddValue("action", "report_version")
            bal_ret = bal_msg.Execute


            If bal_ret.call_code <> 0 Then
                logg("Failed reporting version at startup.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If
        Catch ex As Exception
            logg("Exception when reporting version at startup, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

#End Region

#Region "Running orders Grid"
    ''' <summary>
    ''' Paired with PopUpMenuClosing_running_order. Between the two calls, grid reloads are skipped.
    ''' </summary>
    Private Sub PopupMenuShowing_grid_running_orders()
        bolRunning_orders_reload_disabled = True
    End Sub

    Private Sub PopUpMenuClosing_running_order()
        bolRunning_orders_reload_disabled = False
    End Sub

    ''' <summary>
    ''' Reconfigures and rebinds the running-orders control. It returns without doing anything while
    ''' a popup menu is open or the column customization form is shown, so user interaction with the
    ''' grid is not reset. Both settings paths point to the same default XML file under
    ''' user_files\eTouch_XML in the current directory.
    ''' </summary>
    Private Sub initialize_running_orders_list(Optional ByVal reload_xml_settings As Boolean = True)
        If bolRunning_orders_reload_disabled = True Or Not IsNothing(ucRunning_orders.gvAdvBandedGridView.CustomizationForm) Then
            Exit Sub
        End If
        Dim last_unit As String = "0", counter As Integer

        Try
            ucRunning_orders.function_name = "etRunning_orders"
            ucRunning_orders.owner = strMachine_id

            ucRunning_orders.alternative_standard_settings_file = Directory.GetCurrentDirectory & "\user_files\eTouch_XML\etRunning_orders_default.xml"
            ucRunning_orders.functionspecific_settings_file = Directory.GetCurrentDirectory & "\user_files\eTouch_XML\etRunning_orders_default.xml"
            ' The overview filename is set only for the layout setup and is cleared again after
            ' switch_to_banded_view.
            usFensavo.Overview_xml_filename = ucRunning_orders.alternative_standard_settings_file

            ucRunning_orders.skip_banded_header = True

            ucRunning_orders.Parent = Me.gpbRunning_orders
            ucRunning_orders.Dock = DockStyle.Fill
            ucRunning_orders.forced_admin_rights = True

            ucRunning_orders.Visible = True

            If special_function197_status = "active" Then
                ucRunning_orders.create_unbound_status_column_SF197_running_orders_eTouch()
            End If

            If ds_is_valid(dsOrders) Then
                ' The Decimal tot_scrap_qty column is added only once; later calls reuse the
                ' existing column to hold the values from r_b_scrapqty.
                If dsOrders.Tables(0).Columns.Contains("tot_scrap_qty") = False Then
                    dsOrders.Tables(0).Columns.Add(New DataColumn("tot_scrap_qty", Type.GetType("System.Decimal")))
                End If
                ' Rows are copied in table order, so with three rows, rows 0, 1 and 2 take array
                ' indexes 1, 2 and 3. Only r_scrapqty is checked for Nothing, so all three arrays
                ' must be filled together, each with at least as many entries as there are rows.
                If Not IsNothing(r_scrapqty) Then
                    counter = 1
                    For Each row As DataRow In dsOrders.Tables(0).Rows
                        row("scrap_op_qty") = r_scrapqty(counter)
                        row("remaining_op_qty") = r_remainingqty(counter)
                        row("tot_scrap_qty") = r_b_scrapqty(counter)
                        counter = counter + 1
                    Next
                End If
            End If

            ' With no valid data after running orders have been read, the grid is emptied and the
            ' layout steps below are skipped. Before the first read, execution continues and binds
            ' Nothing.
            If Not ds_is_valid(dsOrders) Then
                If bolRead_running_orders = True Then
                    ucRunning_orders.data_source = Nothing
                    ucRunning_orders.ResumeLayout()
                    Exit Sub
                End If
            End If

            ucRunning_orders.custom_overview_menu_name = ""
            If ds_is_valid(dsOrders) Then
                ucRunning_orders.data_source = dsOrders.Tables(0)
            Else
                ucRunning_orders.data_source = Nothing
            End If
            ucRunning_orders.Visible = True
            ucRunning_orders.BringToFront()
            ' Focuses the first row whenever the grid has any rows.
            If ucRunning_orders.gvGrid_view.RowCount > 0 Then ucRunning_orders.gvGrid_view.FocusedRowHandle = 0

            ucRunning_orders.band_category = "etouch_running_orders"
            ucRunning_orders.switch_to_banded_view()


            usFensavo.Overview_xml_filename = ""

            ' The fixed standard layout is applied first, and restore_xml_settings(True) is called
            ' afterwards.
            load_standard_layout_etRunning_orders()
            ucRunning_orders.restore_xml_settings(True)

        Catch ex As Exception
            logg("Errors occurred in initialize_running_orders_list, message : " & ex.Message & vbNewLine & "Progress : " & last_unit, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' The refresh runs on every path, including after an exception.
            ucRunning_orders.Refresh()

        End Try


    End Sub
    ''' <summary>
    ''' Places a fixed set of columns into child bands of gbMain: work order and operation into
    ''' gbWorkorder, part number and description into gbPart, and start and planned end times into
    ''' gbPlanning. Every other column is hidden. A column that is already in its band is skipped by
    ''' Continue For, so repeated calls do not add it again.
    ''' </summary>
    Private Sub load_standard_layout_etRunning_orders()
        Try

            For Each col As BandedGridColumn In ucRunning_orders.gvAdvBandedGridView.Columns
                Select Case col.Name
                    Case "colwork_order_no", "colop_number"
                        If ucRunning_orders.gvAdvBandedGridView.Bands("gbMain").Children.Contains(ucRunning_orders.gvAdvBandedGridView.Bands("gbMain").Children("gbWorkorder")) Then
                            If ucRunning_orders.gvAdvBandedGridView.Bands("gbMain").Children("gbWorkorder").Columns.Contains(col) Then Continue For
                            If col.Name = "colop_number" Then
                                ucRunning_orders.gvAdvBandedGridView.Bands("gbMain").Children("gbWorkorder").Columns.Add(col)
                                ' The operation number goes on row 2 of the band and is left
                                ' aligned.
                                col.RowIndex = 2
                                col.AppearanceCell.Options.UseTextOptions = True
                                col.AppearanceCell.TextOptions.HAlignment = HorzAlignment.Near
                            End If
                            ucRunning_orders.gvAdvBandedGridView.Bands("gbMain").Children("gbWorkorder").Columns.Add(col)
                            col.Visible = True
                        End If

                    Case "colpart_no", "colpart_description"
                        If ucRunning_orders.gvAdvBandedGridView.Bands("gbMain").Children.Contains(ucRunning_orders.gvAdvBandedGridView.Bands("gbMain").Children("gbPart")) Then
                            If ucRunning_orders.gvAdvBandedGridView.Bands("gbMain").Children("gbPart").Columns.Contains(col) Then Continue For
                            If col.Name = "colpart_description" Then
                                ' The part description goes on row 1 of its band and is left
                                ' aligned.
                                col.RowIndex = 1
                                col.AppearanceCell.Options.UseTextOptions = True
                                col.AppearanceCell.TextOptions.HAlignment = HorzAlignment.Near
                            End If
                            ucRunning_orders.gvAdvBandedGridView.Bands("gbMain").Children("gbPart").Columns.Add(col)
                            col.Visible = True
                        End If

                    Case "colstart_time", "coloriginal_planned_end_time", "collast_planned_end_time"
                        If ucRunning_orders.gvAdvBandedGridView.Bands("gbMain").Children.Contains(ucRunning_orders.gvAdvBandedGridView.Bands("gbMain").Children("gbPlanning")) Then
                            If ucRunning_orders.gvAdvBandedGridView.Bands("gbMain").Children("gbPlanning").Columns.Contains(col) Then Continue For
                            ucRunning_orders.gvAdvBandedGridView.Bands("gbMain").Children("gbPlanning").Columns.Add(col)
                            col.Visible = True
                        End If

                    Case Else
                        col.Visible = False

                End Select
            Next

            ' Columns are stretched to fill the grid width.
            ucRunning_orders.gvAdvBandedGridView.OptionsView.ColumnAutoWidth = True

        Catch ex As Exception
            logg("Errors occurred in frmeTouch, load_standard_layout_etRunning_orders, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Returns True when the column's FieldName equals any entry in the approved list. The loop
    ''' does not stop at the first match, so duplicate entries change nothing; any exception is
    ''' logged and the result stays False.
    ''' </summary>
    Private Function approved_running_orders_column(ByVal col As GridColumn) As Boolean
        approved_running_orders_column = False

        Try
            For Each str As String In arlApproved_column_names_running_orders
                If str = col.FieldName Then approved_running_orders_column = True
            Next
        Catch exp As Exception

            logg("Errors occurred in approved_running_orders_column, message : " & exp.Message.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Function

#End Region
End Class
