' One test a start mode, each through its own form against the back-end stand-in
' (stubs/SoapBackend, on a free port with a copy of its shipped data folder plus the rows a test
' writes; its journal shows what the form sent): KPI's edit tab, server watch's probes, the
' scheduler's timer file, SF90_printout's reprint, material weighing's scrap report. The forms'
' controls and fields are Friend or Private, so they are reached by name or by reflection. The
' forms write their files and logs under the working folder, so each test works in a temp folder of
' its own.
Imports System.Data
Imports System.IO
Imports System.Reflection

<Collection("Working folder")>
Public Class StartModeFormTests
    Implements IDisposable

    Private Const Members As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance
    Private Shared ReadOnly app As Assembly = GetType(Global.dratenex.frmStart).Assembly
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "startmodeforms_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFolder As String = Path.Combine(root, "backend")
    Private ReadOnly workFolder As String = Path.Combine(root, "work")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly oldApp As Object = app.GetType("dratenex.modStart").GetField("StrApp").GetValue(Nothing)
    Private ReadOnly port As Integer = FreePort()
    Private server As Process

    Public Sub New()
        CopyShippedData(dataFolder)
        Directory.CreateDirectory(workFolder)
        Directory.SetCurrentDirectory(workFolder)
    End Sub

    <Fact>
    Public Sub KPI_edit_then_update_sends_the_value_entered_for_the_chosen_row()
        Dim types As DataTable = Table("object_KPI_types", "code", "description")
        types.Rows.Add("T1", "Quality")
        Save(types, "fensavo_get_KPI_types")
        Dim dates As DataTable = Table("object_KPI_types_date_view", "KPI_date:System.DateTime", "notes")
        dates.Rows.Add(New Date(2026, 11, 30), "November")
        Save(dates, "fensavo_get_KPI_type_dates")
        Dim kpis As DataTable = Table("object_KPI", "company_id", "record_no:System.Int32", "view_order", "code", "trans_date", "type", "group_id",
            "symbol_type", "target:System.Double", "has_target:System.Boolean", "unit", "KPI_description", "owner", "owner2", "group_description",
            "notes", "KPI_date:System.DateTime", "value:System.Double", "transactions_target:System.Double", "symbol", "b_level_id", "c_level_id",
            "stakeholder_level_id", "process_level_id", "note", "show_value", "target_color", "trend_color", "value_color", "min_y", "max_y",
            "value_should_be:System.Boolean", "document_instruction", "formula_type:System.Int32", "formula", "value_heading_w", "value_heading_x",
            "value_heading_y", "value_heading_z", "formula_decimals:System.Int32", "formula_value_1:System.Double", "formula_value_2:System.Double",
            "formula_value_3:System.Double", "formula_value_4:System.Double", "target_type", "target_limit:System.Double",
            "aggregate_from_daughter:System.Boolean", "get_average_from_mother:System.Boolean")
        For Each k In {New With {.no = 11, .code = "K1", .value = 10.0}, New With {.no = 12, .code = "K2", .value = 20.0}}
            Dim r As DataRow = kpis.NewRow()
            r("company_id") = "1" : r("record_no") = k.no : r("code") = k.code : r("KPI_description") = "Scrap " & k.code
            r("KPI_date") = New Date(2026, 11, 30) : r("value") = k.value : r("owner") = "demo" : r("formula_type") = 1
            r("has_target") = False : r("target_type") = "0" : r("group_id") = "G1" : r("unit") = "%"
            kpis.Rows.Add(r)
        Next
        Save(kpis, "fensavo_get_KPI_2_6_C")
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_update_KPI_transactions_2_6_C.txt"), "OK")
        server = StandInBackend.Start(port, dataFolder)
        LoginAsDemo(port)
        UiThread.UseThisThread()
        ' As Main starts the KPI mode after its login.
        Dim modStart As Type = app.GetType("dratenex.modStart")
        modStart.GetField("StrApp").SetValue(Nothing, "fensavo_KPI")
        modStart.GetField("frmSplash").SetValue(Nothing, New Global.dratenex.SplashScreen1())

        Using kpi As New Global.dratenex.frmKPI
            Try
                kpi.Show()
                Click(kpi, "btnKPI_show_edit")
                DirectCast(Find(kpi, "cmbKPI_edit_type"), ComboBox).SelectedIndex = 0
                DirectCast(Find(kpi, "cmbKPI_edit_date"), ComboBox).SelectedIndex = 0
                Click(kpi, "btnKPI_edit_show")
                Dim grid As DataGridView = DirectCast(Find(kpi, "dgvKPI_edit"), DataGridView)
                Dim cell As DataGridViewCell = grid.Rows(1).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
                grid.CurrentCell = cell
                GetType(DataGridView).GetMethod("OnCellClick", Members).Invoke(grid, New Object() {New DataGridViewCellEventArgs(cell.ColumnIndex, 1)})
                Click(kpi, "btnKPI_edit_edit")
                Find(kpi, "txtKPI_edit_value").Text = "42"
                Click(kpi, "btnKPI_edit_update")
            Finally
                ' Disposed in the KPI mode, the form ends the application (Application.Exit), and the
                ' quit it leaves would end the next test's first modal dialog: the mode is left first.
                modStart.GetField("StrApp").SetValue(Nothing, oldApp)
            End Try
        End Using

        Dim update As String = Journal(dataFolder).Split({vbLf}, StringSplitOptions.None).Single(Function(l) l.Contains("Service1.fensavo_update_KPI_transactions_2_6_C("))
        Assert.Contains("code=""K2""", update)
        Assert.Contains("record_no=""12""", update)
        Assert.Contains("value=""42""", update)
    End Sub

    <Fact>
    Public Sub Server_watch_counts_a_backup_at_a_dead_port_as_down_and_a_live_one_as_up()
        Dim settings As DataTable = Table("object_company_settings", "ws_adress1", "ws_adress2")
        settings.Rows.Add("http://127.0.0.1:" & port & "/backup/Service1.asmx", "http://127.0.0.1:" & FreePort() & "/localws/Service1.asmx")
        Save(settings, "fensavo_get_all_company_settings")
        server = StandInBackend.Start(port, dataFolder)
        Directory.CreateDirectory(Path.Combine(workFolder, "server_watch"))
        File.WriteAllLines(Path.Combine(workFolder, "server_watch", "server_watch.txt"), {"standin-key-1", "1", "http://127.0.0.1:" & port & "/localws/Service1.asmx"})
        UiThread.UseThisThread()

        ' As Main starts the server_watch mode.
        Using frm As New Global.dratenex.frmEmpty_user_control_form With {.Text = "Fensavo server watch"}
            Dim status As New Global.dratenex.ucServer_status
            frm.Controls.Add(status)
            status.Dock = DockStyle.Fill
            frm.Show()
            Dim rows As DataTable = DirectCast(Member(status, "dtData_source_status"), DataTable)
            Dim deadline As Date = Date.Now.AddSeconds(60)
            Do Until rows.Rows.Cast(Of DataRow)().All(Function(r) CStr(r("currently_used_ws")) = "*" OrElse CInt(r("total_calls")) > 0) OrElse Date.Now > deadline
                Application.DoEvents()
                Threading.Thread.Sleep(100)
            Loop
            Dim live As DataRow = rows.Rows(1)
            Dim dead As DataRow = rows.Rows(2)
            Assert.Equal(settings.Rows(0)("ws_adress2"), dead("server_adress"))
            Assert.Equal(1, CInt(dead("bad_calls_total")))
            Assert.Equal(1, CInt(dead("consecutive_bad_calls")))
            Assert.Equal("---", CStr(dead("version")))
            Assert.Equal(1, CInt(live("good_calls_total")))
            Assert.Equal(0, CInt(live("bad_calls_total")))
            ' Its server switch polls the back-end every 10 s on a timer of its own, which the
            ' control's Dispose leaves running into the later tests.
            DirectCast(Member(Member(status, "ssServer_status"), "tmrServer_checkup"), Timer).Enabled = False
            status.Dispose()
        End Using
        Assert.Contains("/backup/Service1.asmx", Journal(dataFolder))
    End Sub

    <Fact>
    Public Sub Scheduler_asks_once_for_a_wrong_interval_and_keeps_the_corrected_one_for_the_next_start()
        Directory.CreateDirectory(Path.Combine(workFolder, "scheduler"))
        Dim timerFile As String = Path.Combine(workFolder, "scheduler", "fensavo_scheduler_timer.txt")
        File.WriteAllText(timerFile, "3 minutes" & Environment.NewLine)
        UiThread.UseThisThread()
        Dim asked As Integer = 0
        Dim answer As New Timer With {.Interval = 200}
        AddHandler answer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If f.Visible AndAlso f.Text = "Schedule intervall" Then
                        asked += 1
                        f.Controls.OfType(Of TextBox)().Single().Text = "240000"
                        f.BeginInvoke(New Action(AddressOf f.Controls.OfType(Of Button)().First(Function(b) b.DialogResult = DialogResult.OK).PerformClick))
                    End If
                Next
            End Sub
        answer.Start()

        ' frmScheduler_Load reads its settings files with these, one start each. (Its Load also
        ' ends the process when another process of the same name runs, as the test host's may.)
        Dim load_timer_settings As MethodInfo = GetType(Global.dratenex.frmScheduler).GetMethod("load_timer_settings", Members)
        Using first As New Global.dratenex.frmScheduler
            load_timer_settings.Invoke(first, Nothing)
        End Using
        Assert.Equal("240000", File.ReadAllText(timerFile).Trim())
        Using second As New Global.dratenex.frmScheduler
            load_timer_settings.Invoke(second, Nothing)
            Assert.Equal(240000, CInt(Member(second, "intTimer_intervall")))
        End Using
        answer.Stop()
        Assert.Equal(1, asked)
    End Sub

    <Fact>
    Public Sub SF90_reprint_refuses_a_quantity_above_the_maximum_and_sends_the_one_entered()
        Dim machines As DataTable = Table("object_machines", "object_no", "object_description")
        machines.Rows.Add("M1", "Press 1")
        machines.Rows.Add("M2", "Lathe 2")
        Save(machines, "fensavo_get_machine_list_15_2_0")
        Dim pallet As DataTable = Table("sf90", "record_no", "machine_id", "internal_pallet_qty:System.Int32")
        pallet.Rows.Add("123456", "M1", 48)
        Save(pallet, "fensavo_get_sf90_row_from_moulding")
        ' One answer for every action of sf90_printout_reprint: the machine is valid ("1"), the
        ' next package ordinal 1, the printer and media; a print is accepted.
        Dim answer As DataSet = JsonAnswer()
        answer.Tables.Add("result").Columns.Add("value")
        answer.Tables("result").Rows.Add("1")
        answer.Tables.Add(Table("tblPrinter", "printer", "media", "trigger_file", "place_file_at", "excel_mapped_row"))
        answer.Tables("tblPrinter").Rows.Add("P1", "Label", "pallet.btw", "/tmp", "1")
        answer.Tables.Add(Table("tblMedia", "media"))
        answer.Tables("tblMedia").Rows.Add("Label")
        answer.WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.sf90_printout_reprint.xml"), XmlWriteMode.WriteSchema)
        server = StandInBackend.Start(port, dataFolder)
        PointClientAtServer(port)
        UiThread.UseThisThread()

        Using frm As New Global.dratenex.frmSF90_printout
            frm.Show()
            Application.DoEvents()
            Scan(frm, "M1")
            Scan(frm, "123456")
            Assert.Equal("48", Find(frm, "txtPallet_qty").Text)

            Find(frm, "txtPallet_qty").Text = "500"
            Click(frm, "btnReprint")
            Assert.Contains(Application.OpenForms.OfType(Of Global.dratenex.frmThree_second_message)(), Function(m) m.message = "Pallantal får inte vara större än 48.")
            Assert.DoesNotContain("print_pallet_flag_v2", Journal(dataFolder))

            Find(frm, "txtPallet_qty").Text = "12"
            Click(frm, "btnReprint")
        End Using

        Dim print As String = Journal(dataFolder).Split({vbLf}, StringSplitOptions.None).Single(Function(l) l.Contains("print_pallet_flag_v2"))
        Assert.Contains("""reprint"":""True""", print)
        Assert.Contains("""internal_pallet_qty"":""12""", print)
        Assert.Contains("""record_no"":""123456""", print)
        Assert.Contains("""machine_id"":""M1""", print)
    End Sub

    <Fact>
    Public Sub SF90_lists_the_printer_of_a_media_stored_with_a_trailing_line_break()
        Dim machines As DataTable = Table("object_machines", "object_no", "object_description")
        machines.Rows.Add("M1", "Press 1")
        Save(machines, "fensavo_get_machine_list_15_2_0")
        Dim pallet As DataTable = Table("sf90", "record_no", "machine_id", "internal_pallet_qty:System.Int32")
        pallet.Rows.Add("123456", "M1", 48)
        Save(pallet, "fensavo_get_sf90_row_from_moulding")
        ' Printer P1 for media "Label", stored with a line break after it.
        Dim answer As DataSet = JsonAnswer()
        answer.Tables.Add(Table("tblPrinter", "printer", "media", "trigger_file", "place_file_at", "excel_mapped_row"))
        answer.Tables("tblPrinter").Rows.Add("P1", "Label" & vbCrLf, "pallet.btw", "/tmp", "1")
        answer.Tables.Add(Table("tblMedia", "media"))
        answer.Tables("tblMedia").Rows.Add("Label" & vbCrLf)
        answer.WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.sf90_printout_reprint.xml"), XmlWriteMode.WriteSchema)
        server = StandInBackend.Start(port, dataFolder)
        PointClientAtServer(port)
        UiThread.UseThisThread()

        Using frm As New Global.dratenex.frmSF90_printout
            frm.Show()
            Application.DoEvents()
            Scan(frm, "M1")
            Scan(frm, "123456")
            Assert.Equal("Label", Find(frm, "cbxMedia").Text)
            Assert.Equal("P1", Find(frm, "cbxPrinter").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Material_weighing_reports_a_new_batch_without_the_weight_and_width_chosen_for_the_last()
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_check_existing_batch.txt"), "true")
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_report_scrap_to_object_batch_units_16_1_23.txt"), "OK")
        File.WriteAllLines(Path.Combine(workFolder, "fensavo_material_weighing_ini.txt"), {"1", "standin-key-1"})
        server = StandInBackend.Start(port, dataFolder)
        PointClientAtServer(port)
        UiThread.UseThisThread()
        ' As Main starts the material weighing mode.
        app.GetType("dratenex.modStart").GetField("frmSplash").SetValue(Nothing, New Global.dratenex.SplashScreen1())
        Dim answer As New Timer With {.Interval = 100}
        AddHandler answer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.GetType().Name = "MessageBoxForm").ToList()
                                        f.Close()
                                    Next
                                End Sub
        answer.Start()

        Using frm As New Global.dratenex.frmMaterialWeighing
            ' Closed, the form ends the process.
            RemoveHandler frm.FormClosed, DirectCast([Delegate].CreateDelegate(GetType(FormClosedEventHandler), frm, "frmMaterialWeighing_FormClosed"), FormClosedEventHandler)
            frm.Show()
            ' Batch B1 reported with weight 90 and width 38, then batch B2 searched and 500 g entered.
            For Each batch As String In {"B1", "B2"}
                Find(frm, "txtMaterial_weighing_batch_no").Text = batch
                Click(frm, "btnSearch")
                If batch = "B1" Then
                    Click(frm, "btnMaterialWeighing_weight_90")
                    Click(frm, "btnMaterialWeighing_width_38")
                End If
                Find(frm, "txtMaterialWeighing_scrap_weight").Text = "500"
                Click(frm, "btnMaterial_weighing_report_scrap")
            Next
        End Using
        answer.Stop()

        Dim reports As String() = Journal(dataFolder).Split({vbLf}, StringSplitOptions.None).Where(Function(l) l.Contains("fensavo_report_scrap_to_object_batch_units_16_1_23(")).ToArray()
        Assert.Equal(2, reports.Length)
        Assert.Contains("batch_unit_id=""B1"", batch_scrap_qty=""15"", dblMaterial_weight=""90"", dblMaterial_width=""38""", reports(0))
        Assert.Contains("batch_unit_id=""B2"", ", reports(1))
        Assert.DoesNotContain("dblMaterial_weight=""90""", reports(1))
        Assert.DoesNotContain("dblMaterial_width=""38""", reports(1))
    End Sub

    ''' <summary>A table whose columns are "name" (string) or "name:System.Type".</summary>
    Private Shared Function Table(name As String, ParamArray columns() As String) As DataTable
        Dim t As New DataTable(name)
        For Each c As String In columns
            Dim parts() As String = c.Split(":"c)
            t.Columns.Add(parts(0), If(parts.Length > 1, Type.GetType(parts(1)), GetType(String)))
        Next
        Return t
    End Function

    Private Sub Save(t As DataTable, method As String)
        Dim ds As New DataSet("NewDataSet")
        ds.Tables.Add(t)
        ds.WriteXml(Path.Combine(dataFolder, method & ".xml"), XmlWriteMode.WriteSchema)
    End Sub

    Private Shared Function Find(frm As Form, name As String) As Control
        Return frm.Controls.Find(name, True).Single()
    End Function

    Private Shared Sub Click(frm As Form, name As String)
        Dim button As Button = DirectCast(Find(frm, name), Button)
        Assert.True(button.Enabled, name & " is disabled")
        button.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>A scan: the text, then Enter, in the scan box.</summary>
    Private Shared Sub Scan(frm As Form, text As String)
        Dim box As Control = Find(frm, "txtScan_data")
        box.Text = text
        Raise(box, "KeyDown", New KeyEventArgs(Keys.Enter))
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        app.GetType("dratenex.modStart").GetField("StrApp").SetValue(Nothing, oldApp)
        EndTest(server, oldFolder, root)
    End Sub
End Class
