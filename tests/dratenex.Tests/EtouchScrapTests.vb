' The machine terminal (frmetouch) as the etouch keyword starts it (see EtouchTests), on a machine
' that does one order at a time with first piece control and special function 61, whose status
' (fensavo_get_machine_status_20_0_12) says preparation is on: the terminal shows its first piece
' page, its ready button leads to the start-up scrap page, and the quantity entered there is saved
' through btnSave_scrap and its confirm page. The stand-in's journal shows what was sent.
Imports System.IO

<Collection("Working folder")>
Public Class EtouchScrapTests
    Implements IDisposable

    Private ReadOnly modStart As Type = GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.modStart", True)
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "etouch_scrap_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFolder As String = Path.Combine(root, "backend")
    Private ReadOnly workFolder As String = Path.Combine(root, "work")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly oldApp As Object = modStart.GetField("StrApp").GetValue(Nothing)
    Private server As Process
    Private etouch As Global.dratenex.frmetouch

    Public Sub New()
        CopyShippedData(dataFolder)
        Directory.CreateDirectory(workFolder)
        Directory.SetCurrentDirectory(workFolder)
    End Sub

    <Fact>
    Public Sub The_start_up_quantity_saved_after_the_first_piece_reaches_the_backend_as_scrap()
        ' One order at a time, first piece control on, special function 61 (the start-up scrap page).
        Dim parameters As String = Path.Combine(dataFolder, "fensavo_execute_json.get_object_touch_parameters.xml")
        File.WriteAllText(parameters, File.ReadAllText(parameters).Replace("<multi_orders>True</multi_orders>", "<multi_orders>False</multi_orders>") _
            .Replace("<first_piece_control>False</first_piece_control>", "<first_piece_control>True</first_piece_control>"))
        Dim functions As DataSet = JsonAnswer()
        functions.Tables.Add("special_functions").Columns.Add("sf", GetType(String))
        functions.Tables("special_functions").Rows.Add("61")
        functions.WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.get_machine_special_functions.xml"), XmlWriteMode.WriteSchema)
        ' The machine runs, preparing; every other figure of its status 0, its times and texts null.
        Dim status As New DataSet("NewDataSet")
        Dim s As DataTable = status.Tables.Add("object_status")
        For Each c As String In ("Oee_1h Oee_24h Oee_8h Unacknowledged_alarms_line Uncoded_performance_24h Uncoded_performance_24h_line Uncoded_performance_24h_shift " &
                "Uncoded_stops_24h Uncoded_stops_24h_category Uncoded_stops_24h_line Uncoded_stops_24h_zone Uncoded_stops_shift24h Uncoded_stops_shift24h_category " &
                "Uncoded_stops_shift24h_line Uncoded_stops_shift24h_zone calendar_setup_time_duration calendar_stop_time_duration calvavo_value current_shift_code " &
                "current_shift_counter2 current_shift_cycles cycle_time_1h ee_24h ee_target ee_today_calendar last_known_cycle_time last_known_cycle_time_percent " &
                "last_known_stop_stop_number m_order m_shift m_today_calendar machine_priority my_cycles_today oee_1h_machine oee_8h_machine oee_target order_rem_hours " &
                "p_shift p_today planned_speed q_shift q_target real_speed remaining_batch_qty scrap_1h scrap_1h_machine scrap_24h scrap_24h_machine scrap_8h " &
                "scrap_8h_machine stop_number stop_reason_prod_time today_calendar_stoptime today_cycles today_order_counter2 today_order_cycles today_order_run_time " &
                "today_runtime today_stops today_stoptime unacknowledged_alarms_machine uncoded_performance_24h_shift_line uncoded_stops_24h_department " &
                "uncoded_stops_shift24h_department zone_scrap_target").Split(" "c)
            s.Columns.Add(c, GetType(String)).DefaultValue = "0"
        Next
        For Each c As String In {"barcode_verified", "setup_aborted", "machine_note1_updated", "machine_note2_updated", "machine_note3_updated", "machine_note4_updated", "machine_note5_updated"}
            s.Columns.Add(c, GetType(String)).DefaultValue = "False"
        Next
        For Each c As String In {"current_shift_start_time", "previous_stop_time", "order_finished", "last_id_key", "current_stop_reason", "stop_description", "status", "prepare_status", "force_stop_enabled"}
            s.Columns.Add(c, GetType(String))
        Next
        Dim row As DataRow = s.NewRow()
        row("current_shift_code") = "1"
        row("status") = "R"
        row("prepare_status") = "on"
        row("force_stop_enabled") = "no"
        s.Rows.Add(row)
        status.WriteXml(Path.Combine(dataFolder, "fensavo_get_machine_status_20_0_12.xml"), XmlWriteMode.WriteSchema)
        ' The running order C1001 has produced 20.
        Dim summary As New DataSet("NewDataSet")
        Dim w As DataTable = summary.Tables.Add("object_work_order")
        For Each c As String In {"card_scrap_qty", "prod_qty", "current_target_qty", "consumed_time_percentage"}
            w.Columns.Add(c, GetType(Double))
        Next
        w.Rows.Add(0, 20, 0, 0)
        summary.WriteXml(Path.Combine(dataFolder, "fensavo_get_card_summary_running_order_eTouch_16_1_10.xml"), XmlWriteMode.WriteSchema)
        ' The first piece code, the prepare status, the setup time and the scrap are taken.
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_receive_data_3_0.txt"), "OK")
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_update_prepare_status_16_1_98.txt"), "OK")
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_update_setup_time_now_3_0_S.txt"), "true")
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_receive_scrap_16_1_112.txt"), "OK")

        StartEtouch()
        Dim tabs As TabControl = DirectCast(Member("tabeTouch"), TabControl)
        WaitFor(Function() tabs.SelectedTab Is Member("tabpFirst_piece") AndAlso Text("r_porder_1") = "WO1001", 60)
        DirectCast(Member("btnFirst_piece_control_ready"), Button).PerformClick()
        Assert.Same(Member("tabpEnter_start_up_scarp"), tabs.SelectedTab)

        ' 5 good of the 20 produced: the confirm page, then the other 15 go to the back-end as start-up scrap.
        Assert.Same(Member("tabpEnter_start_up_scarp"), DirectCast(Member("btnSave_scrap"), Control).Parent)
        DirectCast(Member("txtScrap_qty"), TextBox).Text = "5"
        DirectCast(Member("btnSave_scrap"), Button).PerformClick()
        Assert.Same(Member("tabpEnter_start_up_scarp_confirm"), tabs.SelectedTab)
        DirectCast(Member("btnStart_up_scrap_confirm"), Button).PerformClick()

        WaitFor(Function() Journal().Contains("fensavo_receive_scrap_16_1_112("), 60)
        Dim scrap As String = Journal().Split(New String() {vbLf}, StringSplitOptions.None).Single(Function(l) l.Contains("fensavo_receive_scrap_16_1_112("))
        Assert.Contains("card_no=""C1001"", scrap_reason=""SS"", scrap_qty=""15""", scrap)
    End Sub

    <Fact>
    Public Sub A_scrap_saved_with_special_function_97_reaches_the_backend_under_the_chosen_reason()
        ' Special function 97 (scrap by cycle quantity) reports the scrap on each running card.
        Dim functions As DataSet = JsonAnswer()
        functions.Tables.Add("special_functions").Columns.Add("sf", GetType(String))
        functions.Tables("special_functions").Rows.Add("97")
        functions.WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.get_machine_special_functions.xml"), XmlWriteMode.WriteSchema)
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_receive_scrap_2_3_H.txt"), "OK")
        ' A calendar without end, so the terminal starts on its order page, not on a calendar warning.
        WriteTable(dataFolder, "fensavo_get_valid_calendars", "object_calendar_schedule_machine_view", {"object_no", "stop_date"}, {"M1", DBNull.Value})

        StartEtouch()
        WaitFor(Function() Text("r_porder_1") = "WO1001", 60)
        ' The running order chosen, its scrap page: reason K2 (Dent), 3 pieces, then save.
        Raise(DirectCast(Member("r_porder_1"), Control), "Click")
        DirectCast(Member("scrap_menu"), ToolStripButton).PerformClick()
        Assert.Same(Member("tabpReport_scrap"), DirectCast(Member("tabeTouch"), TabControl).SelectedTab)
        DirectCast(Member("lstScrap_reason"), ListBox).SelectedIndex = 1
        DirectCast(Member("scrap_qty"), Control).Text = "3"
        ' The summary of the reported cards comes as a message box.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.GetType().Name = "MessageBoxForm").ToList()
                                       f.Close()
                                   Next
                               End Sub
        timer.Start()
        DirectCast(Member("btnScrap_save"), Button).PerformClick()
        timer.Stop()

        Dim scrap As String = Journal().Split(New String() {vbLf}, StringSplitOptions.None).Single(Function(l) l.Contains("fensavo_receive_scrap_2_3_H("))
        Assert.Contains("card_no=""C1001"", scrap_reason=""K2""", scrap)
    End Sub

    <Fact>
    Public Sub The_scrap_reasons_saved_to_the_machine_s_file_are_all_listed_when_read_back()
        StartEtouch()
        ' The start loads K1 Crack and K2 Dent from the back-end and saves them to the file the
        ' terminal falls back on when the back-end does not answer.
        Dim file As String = Path.Combine(workFolder, "fensavo_touch_scrap_reason_M1.txt")
        Dim list As ListBox = DirectCast(Member("lstScrap_reason"), ListBox)
        WaitFor(Function() IO.File.Exists(file) AndAlso list.Items.Count = 2, 60)
        ' The file's lines end CR LF, as the terminal writes them on Windows.
        IO.File.WriteAllText(file, IO.File.ReadAllText(file).Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf))
        For Each method As String In {"read_scrap_reason_from_file", "fill_scrap_reasons"}
            GetType(Global.dratenex.frmetouch).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(etouch, Nothing)
        Next
        Assert.Equal({"Crack", "Dent"}, list.Items.Cast(Of Object)().Select(Function(i) i.ToString()).ToArray())
    End Sub

    <Fact>
    Public Sub A_deviation_reason_ticked_again_after_unticking_is_saved_under_its_code()
        ' The deviation reasons (the stand-in's answer to every company setting, 30, is their category).
        WriteTable(dataFolder, "fensavo_get_object_scrap_reason_per_category", "object_scrap_reason", {"code", "description", "scrap_text_flag", "scrap_reason_category"},
                   New Object() {"K1", "Crack", "False", "30"}, New Object() {"K2", "Dent", "False", "30"})
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_SF132_save_scrap_by_base_roll_21_11_0.txt"), "OK")
        Dim port As Integer = FreePort()
        server = StandInBackend.Start(port, dataFolder)
        PointClientAtServer(port)
        UiThread.UseThisThread()
        CopyShippedPictures(workFolder)
        ' The terminal it is opened from (the default instance), running card C1001 of order 1001.
        Dim forms As Object = GetType(Global.dratenex.frmSF132).Assembly.GetType("dratenex.My.MyProject", True).GetProperty("Forms", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
        Dim terminal As Reflection.PropertyInfo = forms.GetType().GetProperty("frmetouch")
        Dim running As Object = terminal.GetValue(forms)
        GetType(Global.dratenex.frmetouch).GetField("r_cardno", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(running, New String() {Nothing, "C1001"})
        GetType(Global.dratenex.frmetouch).GetField("p_order_no", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(running, "1001")
        ' The base roll form with SF338: a deviation, on its reason page.
        Dim sf132 As New Global.dratenex.frmSF132(False, False, False, True)
        sf132.Show()
        Dim messages As Integer = 0
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.GetType().Name = "MessageBoxForm").ToList()
                                       messages += 1
                                       f.Close()
                                   Next
                               End Sub
        timer.Start()
        Try
            Dim pages As TabControl = DirectCast(StandInBackend.Member(sf132, "tabcSF132"), TabControl)
            pages.SelectedIndex = 1
            DirectCast(StandInBackend.Member(sf132, "btnSF338_deviation"), Button).PerformClick()
            Assert.Same(pages.TabPages(2), pages.SelectedTab)

            ' Crack ticked, unticked and ticked again; then the signature page, signed, and save.
            Dim grid As Object = StandInBackend.Member(sf132, "ucSF132_stop_reason_grid")
            DirectCast(StandInBackend.Member(grid, "gvGrid_view"), DevExpress.XtraGrid.Views.Grid.GridView).FocusedRowHandle = 0
            Dim tick As Reflection.MethodInfo = GetType(Global.dratenex.frmSF132).GetMethod("avrs1_clicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            For i As Integer = 1 To 3
                tick.Invoke(sf132, New Object() {Nothing, EventArgs.Empty})
            Next
            Dim [next] As Button = DirectCast(StandInBackend.Member(sf132, "btnSF132_next"), Button)
            [next].PerformClick()
            Assert.Same(pages.TabPages(3), pages.SelectedTab)
            DirectCast(StandInBackend.Member(sf132, "txtSF131_sign_employee"), Control).Text = "E1"
            [next].PerformClick()

            Assert.Equal(0, messages)
            Dim save As String = Journal().Split(New String() {vbLf}, StringSplitOptions.None).Single(Function(l) l.Contains(".fensavo_SF132_save_scrap_by_base_roll_21_11_0("))
            Assert.Contains("[""K1""", save)
        Finally
            timer.Stop()
            If Not sf132.IsDisposed Then sf132.Dispose()
            terminal.SetValue(forms, Nothing)
        End Try
    End Sub

    <Fact>
    Public Sub A_part_barcode_scanned_after_one_not_found_is_read_on_its_own()
        Dim port As Integer = FreePort()
        server = StandInBackend.Start(port, dataFolder)
        PointClientAtServer(port)
        UiThread.UseThisThread()
        CopyShippedPictures(workFolder)
        Dim sf132 As New Global.dratenex.frmSF132(False, False, False, False)
        sf132.Show()
        Try
            ' Part barcode 7000000000001 is not found; then 7000000000002 is, as P-200.
            Dim box As TextBox = DirectCast(StandInBackend.Member(sf132, "txtSF131_scanned_contents"), TextBox)
            box.Text &= "017000000000001001250" & vbCr
            WriteTable(dataFolder, "fensavo_get_part_info_from_barcode", "object_part", {"part_no"}, New Object() {"P-200"})
            box.Text &= "017000000000002000450" & vbCr
            Assert.Equal("7000000000002", DirectCast(StandInBackend.Member(sf132, "txtScan_baseroll_barcode_value"), Control).Text)
            Assert.Equal("450", DirectCast(StandInBackend.Member(sf132, "txtScan_baseroll_weight_value"), Control).Text)
        Finally
            sf132.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub The_base_roll_form_paints_its_indicator_when_its_pictures_did_not_load()
        Dim port As Integer = FreePort()
        server = StandInBackend.Start(port, dataFolder)
        PointClientAtServer(port)
        UiThread.UseThisThread()
        ' The red and green indicator pictures are missing, so they fail to load.
        CopyShippedPictures(workFolder)
        File.Delete(Path.Combine(workFolder, "images", "shape_red_32_32.png"))
        File.Delete(Path.Combine(workFolder, "images", "shape_green_32_32.png"))
        Dim sf132 As New Global.dratenex.frmSF132(False, False, False, False)
        sf132.Show()
        Try
            Dim lower As PictureBox = DirectCast(StandInBackend.Member(sf132, "pbSF132_lower_barcode_verified"), PictureBox)
            Using g As Graphics = lower.CreateGraphics()
                Raise(lower, "Paint", New PaintEventArgs(g, lower.ClientRectangle))
            End Using
        Finally
            sf132.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Clicking_a_tool_keeps_the_tool_list_s_own_default_layout_file()
        WriteTable(dataFolder, "fensavo_show_tool_list", "tools", {"verktyg_nr", "fritext"}, New Object() {"T1", "Drill"})
        WriteTable(dataFolder, "fensavo_get_tool_inserts", "inserts", {"insert_no"}, New Object() {"I1"})
        Dim port As Integer = FreePort()
        server = StandInBackend.Start(port, dataFolder)
        LoginAsDemo(port)
        UiThread.UseThisThread()
        CopyShippedPictures(workFolder)
        ' The tool list's default layout, as its save of standard settings writes it.
        Dim folder As String = Path.Combine(workFolder, "user_files", "eTouch_XML")
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "etSF145_default.xml"), "<XtraSerializer />")
        Using sf145 As New Global.dratenex.frmSF145_tool_list With {.card_no = "C1001"}
            sf145.Show()
            Dim view As Object = StandInBackend.Member(StandInBackend.Member(sf145, "ucDatatable"), "gvGrid_view")
            view.GetType().GetMethod("RaiseRowClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(view, New Object() {0, Nothing, MouseButtons.Left, 1, Point.Empty})
            Assert.Contains(".fensavo_get_tool_inserts(", Journal())
        End Using
        Assert.Equal("<XtraSerializer />", File.ReadAllText(Path.Combine(folder, "etSF145_default.xml")))
    End Sub

    <Fact>
    Public Sub A_machine_scrap_reasons_event_reloads_the_machines_own_scrap_reasons()
        Dim port As Integer = FreePort()
        server = StandInBackend.Start(port, dataFolder)
        PointClientAtServer(port)
        UiThread.UseThisThread()
        ' Machine M1's own scrap reasons as the terminal keeps them: K1 and K2.
        Dim manager As New Global.dratenex.clsDataManager("1", "standin-key-1")
        Dim own As New Dictionary(Of String, String) From {{"machine_id", "M1"}, {"bolAll", "False"}}
        Dim reasons As Func(Of DataSet) = Function() manager.loadSynchronusData(New Global.dratenex.clsDataDescriptor(Global.dratenex.clsData.enmDataType.MachineSpecificScrapReason, False, own))
        Assert.Equal(2, reasons().Tables(0).Rows.Count)

        ' M1 gets reason K3, and the back-end's event says so.
        WriteTable(dataFolder, "fensavo_get_scrapreasons_for_machine_20_0_5", "object_scrap_reason", {"code", "description"},
                   New Object() {"K1", "Crack"}, New Object() {"K2", "Dent"}, New Object() {"K3", "Burr"})
        Dim events As DataSet = JsonAnswer()
        Dim e As DataTable = events.Tables.Add("NewDataTable")
        e.Columns.Add("record_no", GetType(Integer))
        For Each c As String In {"company_id", "trans_time", "event_type", "event_status", "event_result_message", "event_message", "record_link", "machine_id"}
            e.Columns.Add(c, GetType(String))
        Next
        e.Rows.Add(1, "1", DBNull.Value, "UpdateMachineScrapReasons", "N", "", "", DBNull.Value, "M1")
        events.WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.get_events.xml"), XmlWriteMode.WriteSchema)
        Dim listener As New Global.dratenex.clsEventListener(manager)
        manager.loadData(Global.dratenex.clsData.enmDataType.EventData, True)

        WaitFor(Function() Journal().Split(New String() {vbLf}, StringSplitOptions.None).Count(Function(l) l.Contains(".fensavo_get_scrapreasons_for_machine_20_0_5(")) = 2, 20)
        WaitFor(Function()
                    Dim now As DataSet = reasons()
                    Return now IsNot Nothing AndAlso now.Tables(0).Rows.Count = 3
                End Function, 10)
    End Sub

    Private Sub StartEtouch()
        Dim port As Integer = FreePort()
        server = StandInBackend.Start(port, dataFolder)
        etouch = ShowEtouch(port, workFolder)
    End Sub

    Private Function Member(name As String) As Object
        Return StandInBackend.Member(etouch, name)
    End Function

    Private Function Text(name As String) As String
        Return DirectCast(Member(name), Control).Text
    End Function

    Private Function Journal() As String
        Return StandInBackend.Journal(dataFolder)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If etouch IsNot Nothing Then etouch.Hide()
        modStart.GetField("StrApp").SetValue(Nothing, oldApp)
        EndTest(server, oldFolder, root)
    End Sub

End Class
