' The machine terminal (frmetouch) as the etouch keyword starts it: StrApp fensavo_etouch, the
' terminal's settings file for company 1 and machine M1 in the working folder, the client pointed at
' the back-end stand-in (started on a free port with a copy of its shipped data folder, whose touch
' parameters, running order and two planned orders the terminal reads), then frmetouch shown. The
' test clicks the controls the form placed on its pages; the stand-in's journal shows what the
' terminal sent.
' The form's controls are Friend WithEvents members and modStart a Friend module, so they are
' reached by reflection. The terminal writes its logs under the working folder and opens its images
' from there, so the test works in a temp folder that gets the shipped pictures (StandInBackend).
Imports System.IO

<Collection("Working folder")>
Public Class EtouchTests
    Implements IDisposable

    Private ReadOnly modStart As Type = GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.modStart", True)
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "etouch_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFolder As String = Path.Combine(root, "backend")
    Private ReadOnly workFolder As String = Path.Combine(root, "work")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly oldApp As Object = modStart.GetField("StrApp").GetValue(Nothing)
    Private ReadOnly port As Integer = FreePort()
    Private server As Process
    Private etouch As Global.dratenex.frmetouch

    Public Sub New()
        CopyShippedData(dataFolder)
        Directory.CreateDirectory(workFolder)
        Directory.SetCurrentDirectory(workFolder)
    End Sub

    <Fact>
    Public Sub A_planned_order_started_and_its_good_quantity_reported_reach_the_backend()
        StartEtouch()
        ' The terminal shows the running order (ro_Panel1) and the planned ones (po_panel1..) once
        ' it has read them.
        WaitFor(Function() Text("p_porder_1") = "WO1002" AndAlso Text("r_porder_1") = "WO1001", 60)

        ' A click on the planned row chooses the order; the start key starts it. Both are on the
        ' order page, in the form.
        Assert.Same(etouch, DirectCast(Member(etouch, "p_porder_1"), Control).TopLevelControl)
        Assert.Same(Member(etouch, "tabpOrder"), DirectCast(Member(etouch, "start_torder"), Control).Parent)
        Raise(DirectCast(Member(etouch, "p_porder_1"), Control), "Click")
        DirectCast(Member(etouch, "start_torder"), Button).PerformClick()
        WaitFor(Function() Journal(dataFolder).Contains("function_name=""start_work_order"""), 60)
        ' The planned order's cavity count (insatser 1 in the stand-in's data) goes with it.
        Assert.Contains("json_data=""{""insatser"":""1"",""machine_id"":""M1"",""card_no"":""C1002""", Journal(dataFolder))

        ' The running order chosen, its good quantity page: 1, 2 on its keypad, then save.
        Raise(DirectCast(Member(etouch, "r_porder_1"), Control), "Click")
        DirectCast(Member(etouch, "good_qty_menu"), ToolStripButton).PerformClick()
        Assert.Same(Member(etouch, "tabpGood_qty"), DirectCast(Member(etouch, "tabeTouch"), TabControl).SelectedTab)
        ' The keys sit on the page shown, in the form, named by their text.
        For Each key As String In {"btnGood_qty_1", "btnGood_qty_2", "btnGood_qty_save"}
            Assert.Same(Member(etouch, "tabpGood_qty"), DirectCast(Member(etouch, key), Control).Parent)
        Next
        Assert.Equal("1", Text("btnGood_qty_1"))
        DirectCast(Member(etouch, "btnGood_qty_1"), Button).PerformClick()
        DirectCast(Member(etouch, "btnGood_qty_2"), Button).PerformClick()
        DirectCast(Member(etouch, "btnGood_qty_save"), Button).PerformClick()

        WaitFor(Function() Journal(dataFolder).Contains("function_name=""receive_good_qty"""), 60)
        Dim good As String = Journal(dataFolder).Split(New String() {vbLf}, StringSplitOptions.None).Single(Function(l) l.Contains("function_name=""receive_good_qty"""))
        Assert.Contains("""machine_id"":""M1"",""card_no"":""C1001""", good)
        Assert.Contains("""good_qty"":""12""", good)
    End Sub

    <Fact>
    Public Sub A_failed_file_hash_call_leaves_the_terminals_synchronized_files()
        ' A file synchronized on an earlier run; the back-end fails the hash list call (its data
        ' file unreadable, so it answers with a SOAP fault).
        Directory.CreateDirectory(Path.Combine(workFolder, "SynchronizedFiles"))
        File.WriteAllText(Path.Combine(workFolder, "SynchronizedFiles", "instruction.pdf"), "instruction")
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_get_file_hash_for_synched_files.xml"), "<not a data set")
        StartEtouch()

        ' The terminal's sync run has asked for the list and ended.
        WaitFor(Function()
                    Dim sync As Object = Member(etouch, "syncFilesToApplication")
                    Return sync IsNot Nothing AndAlso Journal(dataFolder).Contains("fensavo_get_file_hash_for_synched_files") AndAlso
                           Not DirectCast(Member(sync, "bgwSyncDBFiles"), ComponentModel.BackgroundWorker).IsBusy
                End Function, 60)
        Assert.True(File.Exists(Path.Combine(workFolder, "SynchronizedFiles", "instruction.pdf")))
    End Sub

    <Fact>
    Public Sub The_edit_icon_of_an_uncoded_stop_shows_that_stop()
        ' Two uncoded stops of M1, the first from 08:00, the second from 09:00.
        Dim answer As DataSet = JsonAnswer()
        Dim stops As DataTable = answer.Tables.Add("stops")
        stops.Columns.Add("stop", GetType(Integer))
        For Each c As String In {"machine_id", "object_description", "stop_description", "stop_reason", "selected", "tot_stop_time_formatted"}
            stops.Columns.Add(c, GetType(String))
        Next
        For Each c As String In {"mintime", "maxtime"}
            stops.Columns.Add(c, GetType(Date)).DateTimeMode = DataSetDateTime.Unspecified
        Next
        stops.Columns.Add("start_stop_time", GetType(Double))
        stops.Columns.Add("tot_stop_time", GetType(Double))
        stops.Rows.Add(11, "M1", "Machine 1", "-", "-", "0", "0:30", #2026-01-05 08:00:00#, #2026-01-05 08:30:00#, 0, 1800)
        stops.Rows.Add(12, "M1", "Machine 1", "-", "-", "0", "0:45", #2026-01-05 09:00:00#, #2026-01-05 09:45:00#, 0, 2700)
        answer.WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.get_stop_without_stop_reason.xml"), XmlWriteMode.WriteSchema)
        StartEtouch()
        WaitFor(Function() Text("r_porder_1") = "WO1001", 60)

        ' The uncoded stops listed, the first one chosen, then its edit icon.
        Raise(DirectCast(Member(etouch, "lblSuo"), Control), "Click")
        Assert.Equal("M1", Text("lblStop_reason_hst_machine2"))
        Raise(DirectCast(Member(etouch, "lblStop_reason_hst_start1"), Control), "Click")
        Raise(DirectCast(Member(etouch, "picStop_reason_hst_edit1"), Control), "Click")

        Dim starts As Date() = DirectCast(Member(etouch, "stop_reason_hst_start"), Date())
        Assert.EndsWith(": " & CStr(starts(0)), Text("lblStop_reason_desc_start"))
    End Sub

    <Fact>
    Public Sub The_pallet_flag_reporting_history_shows_its_rows_work_order_under_work_order()
        ' A Monitor connection (erp_connection_type 1, erp_system null): the terminal asks for the
        ' running order's next card, C2001, whose history has one row, work order WO1, part P1.
        Dim parameters As String = Path.Combine(dataFolder, "fensavo_execute_json.get_object_touch_parameters.xml")
        File.WriteAllText(parameters, File.ReadAllText(parameters).Replace("</object_touch_parameters_view>", "<erp_connection_type>1</erp_connection_type></object_touch_parameters_view>"))
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_check_monitor.txt"), "true")
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_get_next_card_no.txt"), "C2001")
        WriteTable(dataFolder, "fensavo_get_running_orders_Monitor_info", "running_orders", {"planned_op_qty"})
        WriteTable(dataFolder, "fensavo_get_scrap_history_2_3_O", "object_scrap_history_view",
                   {"record_no", "description", "part_no", "work_order_no", "scrap_qty", "card_no", "trans_time", "good_qty", "employee", "note"},
                   New Object() {1, "Crack", "P1", "WO1", 2.0, "C2001", "2026-12-14 10:00:00", 10.0, "E1", ""})
        StartEtouch()
        WaitFor(Function() Text("r_porder_1") = "WO1001", 60)

        ' The running order chosen, then the pallet flag reporting button.
        Raise(DirectCast(Member(etouch, "r_porder_1"), Control), "Click")
        Raise(DirectCast(Member(etouch, "btnShow_pallet_flag_reporting"), Control), "Click")

        Dim history As String = Journal(dataFolder).Split(New String() {vbLf}, StringSplitOptions.None).Single(Function(l) l.Contains("fensavo_get_scrap_history_2_3_O("))
        Assert.Contains("card_no=""C2001""", history)
        Assert.Same(Member(etouch, "tabpScrap_history"), DirectCast(Member(etouch, "tabeTouch"), TabControl).SelectedTab)
        Assert.Equal({"WO1", "P1", "Crack", "E1"}, {Text("lblScrap_history_work_order_no1"), Text("lblScrap_history_part_no1"), Text("lblScrap_history_reason1"), Text("lblScrap_history_employee1")})
    End Sub

    <Fact>
    Public Sub Touch_parameters_whose_log_flag_holds_no_are_all_read_with_logging_off()
        ' Machine M1's settings row with log_enable "no" (the text that switches logging off).
        Dim parameters As String = Path.Combine(dataFolder, "fensavo_execute_json.get_object_touch_parameters.xml")
        File.WriteAllText(parameters, File.ReadAllText(parameters).Replace("<log_enable>True</log_enable>", "<log_enable>no</log_enable>"))
        Dim modShared As Type = modStart.Assembly.GetType("dratenex.modShared", True)
        modShared.GetField("bolLog_enable").SetValue(Nothing, True)
        modShared.GetField("strDefault_green_printer").SetValue(Nothing, "")
        StartEtouch()
        WaitFor(Function() Text("r_porder_1") = "WO1001", 60)

        ' Logging off, and the settings after the flag read too (the green card printer).
        Assert.False(CBool(modShared.GetField("bolLog_enable").GetValue(Nothing)))
        Assert.Equal("GreenPrinter", modShared.GetField("strDefault_green_printer").GetValue(Nothing))
    End Sub

    <Fact>
    Public Sub A_planned_order_of_priority_below_3_is_shown_in_red()
        ' The stand-in's planned orders have priority 1.
        StartEtouch()
        WaitFor(Function() Text("p_porder_1") = "WO1002", 60)
        Assert.Equal(Color.Red, DirectCast(Member(etouch, "p_porder_1"), Control).ForeColor)
        Assert.Equal(Color.Red, DirectCast(Member(etouch, "lblPlan_op1"), Control).ForeColor)
    End Sub

    <Fact>
    Public Sub Special_function_90s_pallet_flag_of_the_second_running_order_gets_that_orders_work_order()
        SpecialFunctions("90")
        ' A second running order, work order WO1004 on card C1004; tool status 0, so that the row above it fills.
        EditRunningOrders(Sub(orders)
                              orders.Rows(0)("tool_status") = "0"
                              Dim second As DataRow = orders.NewRow()
                              second.ItemArray = orders.Rows(0).ItemArray
                              second("card_no") = "C1004"
                              second("work_order_no") = "WO1004"
                              second("p_order") = "1004"
                              orders.Rows.Add(second)
                          End Sub)
        StartEtouch()
        WaitFor(Function() Text("r_porder_2") = "WO1004", 60)

        ' The second running order chosen, then the pallet flag print; the SF90 form it opens is read and closed.
        Raise(DirectCast(Member(etouch, "r_porder_2"), Control), "Click")
        Dim workOrder As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.GetType().Name = "MessageBoxForm").ToList()
                                       f.Close()
                                   Next
                                   For Each f As Global.dratenex.frmSF90 In Application.OpenForms.OfType(Of Global.dratenex.frmSF90)().ToList()
                                       workOrder = f.work_order_no
                                       f.Close()
                                   Next
                               End Sub
        timer.Start()
        DirectCast(Member(etouch, "print_menu_pallet_flag"), ToolStripMenuItem).PerformClick()
        timer.Stop()
        Assert.Equal("WO1004", workOrder)
    End Sub

    <Fact>
    Public Sub Special_function_117s_stop_reason_history_shows_each_stops_formatted_duration()
        SpecialFunctions("117")
        ' One stop in the history, its duration formatted by the back-end as 0:30.
        Dim history As New DataSet("NewDataSet")
        Dim stops As DataTable = history.Tables.Add("object_stop_reason_history")
        For Each c As String In {"machine_id", "object_description", "stop_description", "stop_reason", "note", "tot_stop_time_formatted"}
            stops.Columns.Add(c, GetType(String))
        Next
        For Each c As String In {"mintime", "maxtime"}
            stops.Columns.Add(c, GetType(Date)).DateTimeMode = DataSetDateTime.Unspecified
        Next
        For Each c As String In {"start_stop_time", "tot_stop_time", "stop"}
            stops.Columns.Add(c, GetType(Double))
        Next
        stops.Rows.Add("M1", "Press 1", "Tool change", "S1", "", "0:30", #2026-01-05 08:00:00#, #2026-01-05 08:30:00#, 0, 1800, 11)
        history.WriteXml(Path.Combine(dataFolder, "fensavo_get_extended_stop_reason_history_alt_interval_16_1_12.xml"), XmlWriteMode.WriteSchema)
        StartEtouch()
        WaitFor(Function() Text("r_porder_1") = "WO1001", 60)

        Raise(DirectCast(Member(etouch, "btnStopreason_group_history"), Control), "Click")
        ' The duration cells start at 42.
        Dim cells As ArrayList = DirectCast(Member(etouch, "AlStop_reason_history_control"), ArrayList)
        Assert.Equal("0:30", DirectCast(cells(42), Control).Text)
    End Sub

    <Fact>
    Public Sub Special_functions_171_and_166_report_the_one_material_chosen_of_two()
        SpecialFunctions("171", "166")
        ' The running order's p_order a number, as the material page reads it.
        EditRunningOrders(Sub(orders) orders.Rows(0)("p_order") = "1001")
        WriteTable(dataFolder, "fensavo_workorder_materials_generic", "materials", {"material_no", "material_desc"},
                   New Object() {"MA", "Steel"}, New Object() {"MB", "Paint"})
        StartEtouch()
        WaitFor(Function() Text("r_porder_1") = "WO1001", 60)

        ' The running order's materials, the second one chosen, then its delivery: the batch choice opens for it.
        Dim material As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.GetType().Name = "MessageBoxForm").ToList()
                                       f.Close()
                                   Next
                                   For Each f As Global.dratenex.frmSelect_batch_to_use In Application.OpenForms.OfType(Of Global.dratenex.frmSelect_batch_to_use)().ToList()
                                       material = f.material_to_get_batch_for
                                       f.Close()
                                   Next
                               End Sub
        timer.Start()
        Raise(DirectCast(Member(etouch, "r_porder_1"), Control), "Click")
        DirectCast(Member(etouch, "material_menu"), ToolStripItem).PerformClick()
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(Member(Member(etouch, "ucMaterials"), "gvGrid_view"), DevExpress.XtraGrid.Views.Grid.GridView)
        WaitFor(Function() view.RowCount = 2, 30)
        view.FocusedRowHandle = 1
        view.SelectRow(1)
        Raise(DirectCast(Member(etouch, "btnStock_balance_change_plus"), Control), "Click")
        timer.Stop()
        Assert.Equal("MB", material)
    End Sub

    <Fact>
    Public Sub Special_function_180s_cycle_factor_is_not_sent_for_an_order_by_part_whose_start_failed()
        SpecialFunctions("180")
        ' The back-end answers the start with an empty text: the order did not start.
        StartEtouch()
        WaitFor(Function() Text("r_porder_1") = "WO1001", 60)

        ' Part P-100, operation 10, 10 pieces one a cycle, cycle factor 2, then the start key.
        DirectCast(Member(etouch, "txtStart_order_by_parts_part_no"), Control).Text = "P-100"
        DirectCast(Member(etouch, "lblStart_order_by_parts_op_no_text"), Control).Text = "10"
        DirectCast(Member(etouch, "txtStart_order_by_parts_quantity"), Control).Text = "10"
        DirectCast(Member(etouch, "txtStart_order_by_parts_quantity_per_cycle"), Control).Text = "1"
        DirectCast(Member(etouch, "txtStart_orders_by_parts_SF180_cycle_factor"), Control).Text = "2"
        Answer(DialogResult.OK, Sub() Raise(DirectCast(Member(etouch, "btnStart_order_by_parts_start"), Control), "Click"))

        Assert.Contains(".fensavo_start_work_order_21_4_0(", Journal(dataFolder))
        Assert.DoesNotContain("fensavo_update_ow_after_wo_start_SF180", Journal(dataFolder))
    End Sub

    <Fact>
    Public Sub A_first_planned_order_without_an_end_time_shows_its_start_and_the_default_end()
        ' The back-end's planned orders come without their end times.
        EditPlannedOrders(Sub(orders) orders.Columns.Remove("planned_end_time"))
        StartEtouch()
        WaitFor(Function() Text("p_porder_1") = "WO1002", 60)
        Assert.Equal("2026-12-15" & vbCrLf & "1900-01-01 00:00:00", Text("p_plan_start_1"))
    End Sub

    <Fact>
    Public Sub Special_functions_69_and_152_still_format_the_dates_of_a_planned_list_scrolled_down()
        SpecialFunctions("69", "152")
        ' Four planned orders, WO1002 to WO1005; the second, WO1003, ends at 17:30.
        EditPlannedOrders(Sub(orders)
                              For Each n As String In {"4", "5"}
                                  Dim order As DataRow = orders.NewRow()
                                  order.ItemArray = orders.Rows(0).ItemArray
                                  order("card_no") = "C100" & n
                                  order("work_order_no") = "WO100" & n
                                  orders.Rows.Add(order)
                              Next
                              orders.Rows(1)("planned_end_time") = "2026-12-16 17:30:00"
                          End Sub)
        StartEtouch()
        WaitFor(Function() Text("p_porder_1") = "WO1002", 60)

        ' One row down: WO1003 at the top, two orders below it.
        Raise(DirectCast(Member(etouch, "order_down"), Control), "Click")
        Assert.Equal("WO1003", Text("p_porder_1"))
        Assert.Equal("17:30", Text("lblPlan_finished_SF152_1"))
    End Sub

    <Fact>
    Public Sub Special_function_17s_roll_not_used_up_on_the_second_running_order_takes_that_orders_consumption()
        SpecialFunctions("17")
        ' A second running order, WO1004 on card C1004 (p_order 1004), whose roll is B4.
        EditRunningOrders(Sub(orders)
                              orders.Rows(0)("tool_status") = "0"
                              orders.Rows(0)("p_order") = "1001"
                              Dim second As DataRow = orders.NewRow()
                              second.ItemArray = orders.Rows(0).ItemArray
                              second("card_no") = "C1004"
                              second("work_order_no") = "WO1004"
                              second("p_order") = "1004"
                              second("batch_no") = "B4"
                              orders.Rows.Add(second)
                          End Sub)
        StartEtouch()
        WaitFor(Function() Text("r_porder_2") = "WO1004", 60)

        ' The second running order chosen, then the batch key; the roll is not used up.
        Raise(DirectCast(Member(etouch, "r_porder_2"), Control), "Click")
        Answer(DialogResult.No, Sub() DirectCast(Member(etouch, "batch_menu"), ToolStripItem).PerformClick())

        Dim consumed As String = Journal(dataFolder).Split(New String() {vbLf}, StringSplitOptions.None).Single(Function(l) l.Contains(".fensavo_get_consumed_qty_by_p_order("))
        Assert.Contains("card_no=""C1004""", consumed)
        Assert.Contains("p_order=""1004""", consumed)
    End Sub

    ' The stand-in's planned orders, edited.
    Private Sub EditPlannedOrders(edit As Action(Of DataTable))
        Dim file As String = Path.Combine(dataFolder, "fensavo_get_planned_orders_machine_16_1_62.xml")
        Dim planned As New DataSet()
        planned.ReadXml(file, XmlReadMode.ReadSchema)
        edit(planned.Tables("planned_orders"))
        planned.WriteXml(file, XmlWriteMode.WriteSchema)
    End Sub

    ' The stand-in's running orders, edited.
    Private Sub EditRunningOrders(edit As Action(Of DataTable))
        Dim file As String = Path.Combine(dataFolder, "fensavo_get_running_orders_machine_ds_20_0_27.xml")
        Dim running As New DataSet()
        running.ReadXml(file, XmlReadMode.ReadSchema)
        edit(running.Tables("running_orders"))
        running.WriteXml(file, XmlWriteMode.WriteSchema)
    End Sub

    ' The machine's special functions as the back-end lists them, and a calendar without end, so
    ' that the terminal starts on its order page.
    Private Sub SpecialFunctions(ParamArray sf As String())
        WriteTable(dataFolder, "fensavo_get_valid_calendars", "object_calendar_schedule_machine_view", {"object_no", "stop_date"}, {"M1", DBNull.Value})
        Dim functions As DataSet = JsonAnswer()
        functions.Tables.Add("special_functions").Columns.Add("sf", GetType(String))
        For Each f As String In sf
            functions.Tables("special_functions").Rows.Add(f)
        Next
        functions.WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.get_machine_special_functions.xml"), XmlWriteMode.WriteSchema)
    End Sub

    Private Sub StartEtouch()
        server = StandInBackend.Start(port, dataFolder)
        etouch = ShowEtouch(port, workFolder)
    End Sub

    Private Function Text(name As String) As String
        Return DirectCast(Member(etouch, name), Control).Text
    End Function

    <Fact>
    Public Sub Special_function_9s_down_key_moves_the_choice_down_its_list()
        UiThread.UseThisThread()
        Using sf9 As New Global.dratenex.frmSF9
            sf9.Show()
            Dim list As ListBox = DirectCast(Member(sf9, "lstSF9"), ListBox)
            list.Items.AddRange(New Object() {"A", "B", "C"})
            ' The first press chooses the first row, the second the row below it.
            Dim down As Button = DirectCast(Member(sf9, "btnSF9_down"), Button)
            down.PerformClick()
            down.PerformClick()
            Assert.Equal(1, list.SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub A_production_variant_the_backend_refuses_is_not_reported_as_set()
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_set_production_variant.txt"), "ERROR")
        server = StandInBackend.Start(port, dataFolder)
        PointClientAtServer(port)
        UiThread.UseThisThread()
        CopyShippedPictures(workFolder)
        ' The terminal it is chosen from (the default instance) runs order WO1001 on machine M1.
        Dim hidden As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Dim forms As Object = modStart.Assembly.GetType("dratenex.My.MyProject", True).GetProperty("Forms", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
        Dim terminal As Reflection.PropertyInfo = forms.GetType().GetProperty("frmetouch")
        GetType(Global.dratenex.frmetouch).GetField("r_porder", hidden).SetValue(terminal.GetValue(forms), New String() {Nothing, "WO1001"})
        modStart.Assembly.GetType("dratenex.modShared", True).GetField("strMachine_id").SetValue(Nothing, "M1")
        Dim messages As New List(Of String)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.GetType().Name = "MessageBoxForm").ToList()
                                       messages.Add(CStr(f.GetType().GetField("msgbox_text", hidden).GetValue(f)))
                                       f.Close()
                                   Next
                               End Sub
        Dim sf16 As New Global.dratenex.frmSF16
        sf16.Show()
        timer.Start()
        Try
            DirectCast(Member(sf16, "btnSF_choose_alt1"), Button).PerformClick()
            Assert.Contains(".fensavo_set_production_variant(", Journal(dataFolder))
            Assert.Equal({"Produktionsvariant kunde inte sättas, se logg för ytterligare information."}, messages)
            Assert.False(sf16.IsDisposed)
        Finally
            timer.Stop()
            If Not sf16.IsDisposed Then sf16.Dispose()
            terminal.SetValue(forms, Nothing)
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If etouch IsNot Nothing Then etouch.Hide()
        modStart.GetField("StrApp").SetValue(Nothing, oldApp)
        EndTest(server, oldFolder, root)
    End Sub

End Class
