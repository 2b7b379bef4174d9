' Holds the handlers of the eTouch form that start an order by part number, collect text and
' numeric input, keep order and parameter data current in the background, and chart process values
' for the orders on the statistics screen. Timer ticks start background workers: parameters,
' machine data and stop and scrap reasons are reloaded in one worker, and planned and running
' orders are read in another whose completion handler rebuilds both order screens. Entry goes
' through a modal keyboard form, which fills a string passed to it. Web service calls share objws,
' which is replaced by a local proxy first whenever BolProxy is set.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports System.IO.Ports
Imports System.Threading

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Its Interval is written to the log each time bgwCheck_parameters runs.
    ''' </summary>
    Friend WithEvents tmrCheck_parameters As System.Windows.Forms.Timer

    ''' <summary>
    ''' Returns True for the fixed set of tab names listed below, so a warning may be shown there.
    ''' The running orders tab qualifies only while special function 213 is "active", and any other
    ''' tab name gives False.
    ''' </summary>
    Private Function show_warning_if_allowed(ByRef tabPage As TabPage) As Boolean
        Select Case tabPage.Name
            Case "tabpWarning", "tabpSF6", "tabpOrder", "tabpOverview", "tabpMachine_stopped", "tabpMachine_running_no_order", "tabpInfo_page", "tabpSF114", "tabpAlternative_startpage"
                show_warning_if_allowed = True
            Case "tabpRunning_orders"
                If special_function213_status = "active" Then
                    show_warning_if_allowed = True
                Else
                    show_warning_if_allowed = False
                End If
            Case Else
                show_warning_if_allowed = False
        End Select
    End Function
    ''' <summary>
    ''' Asks the web service whether the part exists, and treats one or more returned rows as a
    ''' match. The part number is taken from the start-by-part text box, trimmed.
    ''' </summary>
    Private Function verify_part(ByVal strPartNo As String) As Boolean
        Dim ds As DataSet

        ds = New DataSet
        If BolProxy Then objws = webservicelocal_proxy()
        ds = objws.fensavo_validate_part(StrCompany_id, StrCompany_key, Trim(txtStart_order_by_parts_part_no.Text))
        Try
            If ds.Tables(0).Rows.Count > 0 Then
                verify_part = True
                Exit Function
            Else
                MsgBox(tlFensavo.Tl(107) + " " + Trim(txtStart_order_by_parts_part_no.Text) + " " + tlFensavo.Tl(1624) + ".", vbCritical, tlFensavo.Tl(107) + " " + tlFensavo.Tl(1625))
                verify_part = False
                Exit Function
            End If
        Catch exe As Exception

        Finally

        End Try
        verify_part = True
    End Function
    ''' <summary>
    ''' Copies the first row of the first table into the start-by-part fields, and shows DBNull
    ''' values as empty text.
    ''' </summary>
    Private Sub fill_start_order_by_part_info(ByRef ds As DataSet)
        Try
            txtStart_order_by_parts_part_no.Text = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("part_no")), "", ds.Tables(0).Rows(0).Item("part_no"))
            txtStart_order_by_parts_quantity_per_cycle.Text = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("quantity_per_cycle")), "", ds.Tables(0).Rows(0).Item("quantity_per_cycle"))
            lblStart_order_by_parts_op_no_text.Text = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("op_no")), "", ds.Tables(0).Rows(0).Item("op_no"))
            lblStart_order_by_parts_planned_setup_time_text.Text = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("planned_setup_time")), "", ds.Tables(0).Rows(0).Item("planned_setup_time"))
            lblStart_order_by_parts_planned_unit_time_text.Text = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("planned_unit_time")), "", ds.Tables(0).Rows(0).Item("planned_unit_time"))
            lblStart_order_by_parts_planned_speed_text.Text = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("planned_speed")), "", ds.Tables(0).Rows(0).Item("planned_speed"))
            lblStart_order_by_parts_capacity_factor_text.Text = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("capacity_factor")), "", ds.Tables(0).Rows(0).Item("capacity_factor"))
            lblStart_order_by_parts_part_description_text.Text = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("part_description")), "", ds.Tables(0).Rows(0).Item("part_description"))
        Catch exe As Exception
            logg("Errors occurred in fill_start_order_by_part_info, message : " + exe.Message)
        Finally

        End Try

    End Sub
    Private Sub txtStart_order_by_parts_part_no_LostFocus(sender As Object, e As EventArgs) Handles txtStart_order_by_parts_part_no.LostFocus
    End Sub
    ''' <summary>
    ''' A tap on the part number box opens the on-screen keyboard, but only while the start-by-part
    ''' tab is selected. Whatever the keyboard returns, including an empty string, replaces the box
    ''' text.
    ''' </summary>
    Private Sub txtStart_order_by_parts_part_no_MouseDown(sender As Object, e As MouseEventArgs) Handles txtStart_order_by_parts_part_no.MouseDown
        If tabeTouch.SelectedTab.Name = "tabpStart_order_by_parts" Then
            txtStart_order_by_parts_part_no.Text = get_user_input_text(txtStart_order_by_parts_part_no, tlFensavo.Tl(3012))
        End If
    End Sub

    ''' <summary>
    ''' The keyboard form opens in long-text mode, with the control's current text as the starting
    ''' value. strReturn is passed in first and returned afterwards, so the form is expected to
    ''' write the entry into it. If the form throws, the error is logged and the empty initial value
    ''' is returned.
    ''' </summary>
    Private Function get_user_input_text(ByRef ctrl As Control, Optional ByVal strHeader As String = "eTouch") As String

        Dim obj_frmKeyboard As New frmKeyboard
        Dim strReturn As String = ""

        Try
            obj_frmKeyboard.show_input_form(strReturn, "tabpInput_long_text", tlFensavo, , , 20, strHeader, strHeader, , , , "", , , ctrl.Text)
        Catch exe As Exception
            logg("Errors occurred in get_user_input_text, message : " + exe.Message)
        Finally

        End Try
        get_user_input_text = strReturn

    End Function
    ''' <summary>
    ''' Same as get_user_input_text, except that the keyboard opens in numeric-only mode.
    ''' </summary>
    Private Function get_user_input_numerical(ByRef ctrl As Control, Optional ByVal strHeader As String = "eTouch") As String
        Dim obj_frmKeyboard As New frmKeyboard
        Dim strReturn As String = ""

        Try
            obj_frmKeyboard.show_input_form(strReturn, "tabpInput_numeric_only", tlFensavo, , , 20, strHeader, strHeader, , , , "", , , ctrl.Text)
        Catch exe As Exception
            logg("Errors occurred in get_user_input_numerical, message : " + exe.Message)
        Finally

        End Try
        get_user_input_numerical = strReturn

    End Function
    ''' <summary>
    ''' Runs on the worker thread and makes four passes in sequence: it reads parameters from the
    ''' database, saves the ini file, checks machine data and reloads the reason lists. Each pass is
    ''' wrapped on its own, so a failure in one does not stop the later ones.
    ''' </summary>
    Private Sub bgwCheck_parameters_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwCheck_parameters.DoWork
        Dim bolReadParameters As Boolean

        If bolbgwLogging Then logg("***bgwCheck_parameters_DoWork, doWork, start")
        Try
            logg("tmrCheck_parameters_Tick was called at : " + Now.ToString + ", timer.interval = " + CStr(tmrCheck_parameters.Interval))
            bolReadParameters = read_parameters_from_db()
        Catch exe As Exception
            logg("Errors occurred in tmrCheck_parameters_Tick, trying to call function read_parameters_from_db, message : " + exe.Message)
        Finally
        End Try

        'In case the parameters could be read and something has changed compared with the current parameter settings then save them to .ini-file 
        If bolReadParameters = True Then
            Try
                save_ini()
            Catch exe As Exception
                logg("Errors occurred in tmrCheck_parameters_Tick, calling routine save_ini() : " + exe.Message)
            Finally

            End Try
        End If
        If bolLog_enable Then
            If bolReadParameters = True Then logg(" ini from database reading completed")
            If bolReadParameters = False Then logg(" ini from database reading failed")
        End If
        Try
            check_machine_data()
        Catch exe As Exception
            logg("Errors occurred in tmrCheck_parameters, calling routing check_machine_data, message : " + exe.Message)
        End Try

        ' These five calls share one Try, so an exception in, for example, load_stop_reasons skips
        ' the list filling after it and the group lookup.
        Try
            load_scrap_reasons()
            load_stop_reasons()
            fill_scrap_reasons()
            update_stop_reasons_list_screen()
            If bolStopreason_by_group Then get_stopreason_group()
        Catch exe As Exception
            logg("Errors occurred in bgwCheck_parameters, message : " + exe.Message)
        Finally

        End Try
        If bolbgwLogging Then logg("***bgwCheck_parameters_DoWork, doWork, done")

    End Sub
    ''' <summary>
    ''' The timer is disabled while the worker is started. The IsBusy check stops a second
    ''' RunWorkerAsync on a worker that is still running, which would throw. Nothing happens until
    ''' bolApp_started is set.
    ''' </summary>
    Private Sub tmrUpdate_planned_running_orders_Tick(sender As Object, e As EventArgs) Handles tmrUpdate_planned_running_orders.Tick
        If bolApp_started Then
            Try
                tmrUpdate_planned_running_orders.Enabled = False
                If Not bgwUpdate_planned_running_orders.IsBusy Then bgwUpdate_planned_running_orders.RunWorkerAsync()
            Catch exe As Exception
                logg("Errors occurred in tmrUpdate_planned_running_orders_Tick, message : " + exe.Message)
            Finally

            End Try
            ' This re-enable sits outside the Try, so the timer resumes even if starting the
            ' worker failed.
            tmrUpdate_planned_running_orders.Enabled = True

        End If

    End Sub
    ''' <summary>
    ''' Reads planned orders first and running orders second, each in its own Try so that one
    ''' failing read does not block the other. The screens are refreshed only later, in
    ''' RunWorkerCompleted.
    ''' </summary>
    Private Sub bgwUpdate_planned_running_orders_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwUpdate_planned_running_orders.DoWork

        If bolbgwLogging Then logg("***bgwUpdate_planned_running_orders_DoWork, doWork, start")
        Try
            read_planned_orders(False)
        Catch exe As Exception
            logg("Errors occurred in bgwUpdate_planned_running_orders_DoWork, PLANNED_orders got an exception, message : " + exe.Message)
        Finally
        End Try
        Try
            read_running_orders(0)
        Catch exe As Exception
            logg("Errors occurred in bgwUpdate_planned_running_orders_DoWork, RUNNING_orders got an exception, message : " + exe.Message)
        Finally
        End Try
        If bolbgwLogging Then logg("***bgwUpdate_planned_running_orders_DoWork, doWork, done")
    End Sub

    ''' <summary>
    ''' Each list is emptied before it is refilled, so no rows are shown twice. The planned list is
    ''' rebuilt as well as the running list, for the reason given in the comment below.
    ''' </summary>
    Private Sub bgwUpdate_planned_running_orders_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwUpdate_planned_running_orders.RunWorkerCompleted
        Try
            'In case of a running order update planned orders due to the fact that a planned order might be set to a started order!
            empty_planned_order_screen()
            fill_planned_order_screen()
            empty_running_orders_list_screen()
            fill_running_order_screen()
        Catch exe As Exception
            logg("Errors occurred in bgwUpdate_planned_running_orders_RunWorkerCompleted, message : " + exe.Message)
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Each of the three that is enabled at the moment is switched off and on again, so its
    ''' interval counts from zero. A disabled one stays disabled.
    ''' </summary>
    Private Sub reset_all_running_timers()
        If tmrControl.Enabled Then
            tmrControl.Enabled = False
            tmrControl.Enabled = True
        End If
        If verify_machine_status.Enabled Then
            verify_machine_status.Enabled = False
            verify_machine_status.Enabled = True
        End If
        If tmrStatus_TCP.Enabled Then
            tmrStatus_TCP.Enabled = False
            tmrStatus_TCP.Enabled = True
        End If
    End Sub


    Private Sub txtSF7_MouseWheel(sender As Object, e As MouseEventArgs) Handles txtSF7.MouseWheel
    End Sub

    Private Sub txtSF7_TextChanged(sender As Object, e As EventArgs) Handles txtSF7.TextChanged
    End Sub

    Private Sub bgwSF50_DoWork(sender As Object, e As DoWorkEventArgs)
    End Sub

    Private Sub bgwSF50_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs)

    End Sub

    ''' <summary>
    ''' Toggling back_to_main_tab restarts its countdown, so that using this menu postpones its next
    ''' tick.
    ''' </summary>
    Private Sub print_menu_Click(sender As Object, e As EventArgs) Handles print_menu.Click
        back_to_main_tab.Enabled = False
        back_to_main_tab.Enabled = True
    End Sub

    ''' <summary>
    ''' Same restart of back_to_main_tab as in print_menu_Click.
    ''' </summary>
    Private Sub btnScrap_auto_Click(sender As Object, e As EventArgs) Handles btnScrap_auto.Click
        back_to_main_tab.Enabled = False
        back_to_main_tab.Enabled = True
    End Sub

    ''' <summary>
    ''' Returns the last 12 characters of the selected item's text, trimmed. The text is reversed,
    ''' its first 12 characters are taken, and they are reversed back. For example, an item ending
    ''' in five spaces followed by "SC-0042" gives "SC-0042".
    ''' </summary>
    Public Function get_stop_code_by_selection(ByRef lb_Listbox As ListBox) As String
        Try
            If lb_Listbox.SelectedIndex >= 0 Then
                get_stop_code_by_selection = Trim(StrReverse(StrReverse(lb_Listbox.SelectedItem.ToString).Substring(0, 12)))
                Exit Function
            Else
                ' This is the value returned when no item is selected.
                get_stop_code_by_selection = "No selection"
                Exit Function
            End If
        Catch exe As Exception
            logg("Errors occurred in get_stop_code_by_selection, message : " + exe.Message)
        End Try
        get_stop_code_by_selection = "Error"

    End Function

    ''' <summary>
    ''' The dialog is disposed in Finally, because a form shown with ShowDialog is not disposed when
    ''' it closes.
    ''' </summary>
    Private Sub btnScrap_by_batch_Click(sender As Object, e As EventArgs) Handles btnScrap_by_batch.Click
        Dim frmScrap_difference_batch_ As New frmScrap_difference_batch
        Try
            frmScrap_difference_batch_.ShowDialog()
        Catch exe As Exception
            logg("Errors occurred in btnScrap_by_batch_Click, message : " + exe.Message)
        Finally
            frmScrap_difference_batch_.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Returns the web service's answer for this machine. If the call throws, the error is logged
    ''' and False is returned.
    ''' </summary>
    Public Function monitor_is_alive() As Boolean
        Dim result As Boolean = False

        Try
            result = objws.fensavo_check_monitor(StrCompany_id, StrCompany_key, strMachine_id)
        Catch exe As Exception
            logg("Errors occurred in monitor_is_alive, message : " + exe.Message)
        Finally

        End Try

        monitor_is_alive = result
    End Function

    ''' <summary>
    ''' One handler serves three statistics buttons. The sender's name, resolved late-bound, decides
    ''' which order label is used for the chart title and which order number is sent to the analysis
    ''' query. A name that matches none of the cases leaves both values empty.
    ''' </summary>
    Private Sub btnStat_process_logg_click(sender As Object, e As EventArgs) Handles btnStat_process_logg1.Click, btnStat_process_logg2.Click, btnStat_process_logg3.Click
        Dim strWork_order As String = ""
        Dim strWork_order1 As String = ""
        Dim ds_order_cadas As New DataSet
        Dim alSelect_field_names As New ArrayList
        Dim alSelect_two_fieldnames_to_read As New ArrayList
        Dim obj_frmKeyboard As New frmKeyboard
        Dim str_Sub_order_no As String = ""
        Dim strSub_order_reg() As String
        ' This default is overwritten by the user's count before the query is made.
        Dim int_number_of_records_to_show As Integer = 200

        Try
            If BolProxy Then objws = webservicelocal_proxy()

            Select Case sender.name
                Case "btnStat_process_logg1"
                    strWork_order = lblStat_order_orderno.Text
                    strWork_order1 = p_order_no
                Case "btnStat_process_logg2"
                    strWork_order = lblStat_order_orderno2.Text
                    strWork_order1 = stat_order_p_order_no(1)
                Case "btnStat_process_logg3"
                    strWork_order = lblStat_order_orderno3.Text
                    strWork_order1 = stat_order_p_order_no(2)

            End Select

            ds_order_cadas = objws.fensavo_get_process_values(StrCompany_id, StrCompany_key, strMachine_id)
            alSelect_field_names.Add("process_value")
            alSelect_field_names.Add("mapped_name")
            alSelect_two_fieldnames_to_read.Add("process_value")
            ' The user picks process values from a grid that shows the process_value and
            ' mapped_name columns. The result arrives in str_Sub_order_no and is then split on ":"
            ' into the list of selected fields.
            obj_frmKeyboard.show_input_form(str_Sub_order_no, "tabpInput_choose_multiple_by_grid", tlFensavo, , , 200, "Fensavo - eTouch", tlFensavo.Tl(172) + " " + LCase(tlFensavo.Tl(1659)), , , ds_order_cadas, , alSelect_field_names, alSelect_two_fieldnames_to_read)
            strSub_order_reg = divide(str_Sub_order_no, ":")

            ' The same string variable is reused to collect the number of records, with "200"
            ' offered as the starting value.
            Call New frmKeyboard().show_input_form(str_Sub_order_no, "tabpInput_numeric_only", tlFensavo, , , 200, "Ange antal", "Ange antal mätpunkter:", , 1000, , "", , , "200")
            If IsNumeric(str_Sub_order_no) Then
                int_number_of_records_to_show = CInt(str_Sub_order_no)
            Else
                ' A non-numeric entry ends the handler here: the exception is logged by the outer
                ' Catch and no query or chart follows.
                Throw New Exception("Invalid value supplied for number of records to return.")
            End If

            ' The running-order number, the selected fields and the record count are sent together
            ' with the process data table of objProc_value.
            ds_order_cadas = objws.fensavo_running_order_cadas_analysis(StrCompany_id, StrCompany_key, strMachine_id, objProc_value.ProcessDataTable, strWork_order1, strSub_order_reg, int_number_of_records_to_show)

            eTouch_running_order_cadas_analysis_chart(ds_order_cadas, strSub_order_reg, strWork_order)

        Catch exe As Exception
            logg("Errors occurred in btnStat_process_logg_click, message : " + exe.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The chart is filled from the dataset, then styled by eTouch_process_values_analysis, and
    ''' shown modally in the report graph form. The order label passed in is used in the Swedish
    ''' title.
    ''' </summary>
    Private Sub eTouch_running_order_cadas_analysis_chart(ByVal ds As DataSet, ByVal strFields() As String, ByVal strWork_order1 As String)
        Dim strChart_title As String = ""
        Dim obj_frmReports_graph_forms_ = New frmReports_graph

        ' A chart is built only when the user selected at least one field, so an empty selection
        ' silently does nothing. Exceptions while charting are logged.
        If strFields(0) <> "" Then
            If BolProxy Then objws = webservicelocal_proxy()
            Try
                strChart_title = "Processvärdesanalys för tillverkningsorder " + strWork_order1
                update_process_values_running_order_cadas(obj_frmReports_graph_forms_.chReports, ds, strFields, strWork_order1)
                eTouch_process_values_analysis(obj_frmReports_graph_forms_.chReports)
                obj_frmReports_graph_forms_.strCalling_app = "eTouch"
                obj_frmReports_graph_forms_.lblReports_graph.Text = strChart_title
                obj_frmReports_graph_forms_.ShowDialog()
            Catch exe As Exception
                logg("Errors occurred in eTouch_running_order_cadas_analysis_chart, message : " + exe.Message)
            Finally

            End Try
        End If

    End Sub

End Class
