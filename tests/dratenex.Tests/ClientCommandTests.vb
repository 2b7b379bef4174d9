' frmClient's toolbar and menu commands, clicked through the form's own Handles clauses against the
' back-end stand-in stubs/SoapBackend (started on a free port with a copy of its shipped data
' folder; its journal shows the calls the client made). The form builds its side toolbar
' (tsOverview_dep) for the overview shown, and each test clicks the item the form put into its
' WithEvents member there. modLogin/modShared are Friend modules and the items,
' charts and tabs Friend or Private members, so they are reached by reflection. The client writes
' its logs under the working folder and opens its images from there, so each test works in a temp
' folder of its own that gets a placeholder for each image the client asks for.
Imports System.Data
Imports System.IO

<Collection("Working folder")>
Public Class ClientCommandTests
    Implements IDisposable

    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "clientcommands_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFolder As String = Path.Combine(root, "backend")
    Private ReadOnly workFolder As String = Path.Combine(root, "work")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly port As Integer = FreePort()
    Private server As Process
    Private client As Global.dratenex.frmClient

    Public Sub New()
        CopyShippedData(dataFolder)
        Directory.CreateDirectory(workFolder)
        Directory.SetCurrentDirectory(workFolder)
    End Sub

    <Fact>
    Public Sub Create_work_order_opens_the_planned_order_form_for_the_chosen_machine()
        StartClient()
        client.usClient.Chosen_machine_id = "M2"

        Click(client, "tsbtnWork_order")
        Click(client, "tsbtnCreate_work_order")

        Dim planned As Global.dratenex.frmPlanned_order = DirectCast(Member(client, "frmPlanned_wo"), Global.dratenex.frmPlanned_order)
        Assert.NotNull(planned)
        Assert.True(planned.Visible)
        Assert.Same(client, planned.Owner)
        Assert.True(planned.bolCreate)
        Assert.Equal("M2", planned.Machine_id)
        ' Its load asked the back-end for the machines to plan on.
        Assert.Contains("Service1.fensavo_get_machine_list_3_0(company_id=""1"", company_key=""standin-key-1"")", Journal(dataFolder))
        planned.Close()
    End Sub

    <Fact>
    Public Sub Machine_efficiency_of_the_last_7_days_charts_what_the_backend_returns_for_that_period()
        ' The back-end's answer: machine efficiency per day of the week.
        Dim eff As New DataSet("NewDataSet")
        Dim hours As DataTable = eff.Tables.Add("object_transaction_hour")
        hours.Columns.Add("day_of_week", GetType(String))
        hours.Columns.Add("machine_efficiency", GetType(Double))
        hours.Rows.Add("Mon", 81.5)
        hours.Rows.Add("Tue", 64.0)
        hours.Rows.Add("Wed", 92.25)
        eff.WriteXml(Path.Combine(dataFolder, "fensavo_get_statistics_machine_divided_new_15_2_37.xml"), XmlWriteMode.WriteSchema)
        StartClient()
        client.usClient.Chosen_machine_id = "M1"

        Dim before As Date = Date.Now
        Click(client, "tsbtnMachine_eff_7d")

        ' Asked for machine M1, per day (grouping 2), from 7 days back until now.
        Dim calls As String = Journal(dataFolder)
        Dim call_start As String = "Service1.fensavo_get_statistics_machine_divided_new_15_2_37(company_id=""1"", company_key=""standin-key-1"", choice=""2"", machine_id=""M1"", start_date="""
        Assert.Contains(call_start, calls)
        Dim start_date As String = calls.Substring(calls.IndexOf(call_start) + call_start.Length, 19)
        Dim start As Date = Date.ParseExact(start_date, "yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
        Assert.InRange(start, before.AddDays(-7).AddSeconds(-1), Date.Now.AddDays(-7))
        Assert.Contains("<- fensavo_get_statistics_machine_divided_new_15_2_37.xml", calls)

        ' The chart on the machine efficiency tab holds the returned days and values.
        Dim chart As Global.dotnetCHARTING.WinForms.Chart = DirectCast(Member(client, "chMachine_eff"), Global.dotnetCHARTING.WinForms.Chart)
        Dim days As Global.dotnetCHARTING.WinForms.ElementCollection = chart.SeriesCollection(0).Elements
        Assert.Equal(New String() {"Mon", "Tue", "Wed"}, days.Select(Function(d) d.Name).ToArray())
        Assert.Equal(New Double() {81.5, 64.0, 92.25}, days.Select(Function(d) d.YValue).ToArray())
        Assert.True(chart.Visible)
        Assert.Same(Member(client, "tabpStatistics_machine_eff"), DirectCast(Member(client, "tabClient"), TabControl).SelectedTab)
    End Sub

    <Fact>
    Public Sub The_side_toolbar_follows_the_tab_shown()
        StartClient()
        Dim tabs As TabControl = DirectCast(Member(client, "tabClient"), TabControl)

        tabs.SelectTab(DirectCast(Member(client, "tabpWork_order_p_r_f"), TabPage))

        Dim toolbar As ToolStrip = DirectCast(client.Controls("tsOverview_dep"), ToolStrip)
        Assert.Same(Member(client, "tsOverview_dep"), toolbar)
        Assert.Contains(DirectCast(Member(client, "tsbtnCreate_work_order"), ToolStripItem), toolbar.Items.Cast(Of ToolStripItem)())
        Assert.DoesNotContain(DirectCast(Member(client, "tsddMachine"), ToolStripItem), toolbar.Items.Cast(Of ToolStripItem)())

        ' Back on the overview: a new toolbar with the statistics, the work order one gone.
        tabs.SelectTab(DirectCast(Member(client, "tabpOverview_department"), TabPage))
        Assert.True(toolbar.IsDisposed)
        toolbar = DirectCast(client.Controls("tsOverview_dep"), ToolStrip)
        Assert.Contains(DirectCast(Member(client, "tsddMachine"), ToolStripItem), toolbar.Items.Cast(Of ToolStripItem)())
    End Sub

    <Fact>
    Public Sub Department_stop_reasons_of_the_shift_ask_for_the_department_over_the_chosen_machines_shift()
        Dim shiftStart As Date = Date.Today.AddHours(-2)
        Dim shift As New DataSet("NewDataSet")
        Dim interval As DataTable = shift.Tables.Add("shift_interval")
        interval.Columns.Add("start_time", GetType(Date)).DateTimeMode = DataSetDateTime.Unspecified
        interval.Columns.Add("end_time", GetType(Date)).DateTimeMode = DataSetDateTime.Unspecified
        interval.Rows.Add(shiftStart, shiftStart.AddHours(8))
        shift.WriteXml(Path.Combine(dataFolder, "fensavo_get_shift_interval_shifts_back.xml"), XmlWriteMode.WriteSchema)
        Dim stops As New DataSet("NewDataSet")
        Dim reasons As DataTable = stops.Tables.Add("stop_reasons")
        reasons.Columns.Add("stop_reason", GetType(String))
        reasons.Columns.Add("stop_description", GetType(String))
        reasons.Columns.Add("stop_time", GetType(Double))
        reasons.Rows.Add("S1", "Tool change", 5400)
        reasons.Rows.Add("S2", "Material", 1800)
        stops.WriteXml(Path.Combine(dataFolder, "fensavo_get_statistics_stop_reasons_by_stop_group.xml"), XmlWriteMode.WriteSchema)
        StartClient()
        client.usClient.Chosen_machine_id = "M1"
        client.usClient.Chosen_department = "D1"

        Click(client, "tsbtnDepartment_stop_reason_stat_shift")

        ' The current shift (0 back) of machine M1, then department D1's stop reasons (no group) and
        ' run time from that shift's start until now (the shift has not ended).
        Dim calls As String = Journal(dataFolder)
        Assert.Contains("Service1.fensavo_get_shift_interval_shifts_back(company_id=""1"", company_key=""standin-key-1"", strMachine_id=""M1"", iShifts_back=""0"")", calls)
        Dim call_start As String = "Service1.fensavo_get_statistics_stop_reasons_by_stop_group(company_id=""1"", company_key=""standin-key-1"", machine_id=Nothing, start_date=""" & shiftStart.ToString("yyyy-MM-dd HH:mm:ss") & """, stop_date="""
        Assert.Contains(call_start, calls)
        Assert.Contains(""", department=""D1"", zone=Nothing, category=Nothing, stop_group=""False"", stop_code=Nothing)", calls.Substring(calls.IndexOf(call_start)))
        Assert.Contains("Service1.fensavo_get_statistics_run_time_stop_time(company_id=""1"", company_key=""standin-key-1"", machine_id=Nothing, start_date=""" & shiftStart.ToString("yyyy-MM-dd HH:mm:ss") & """", calls)

        ' The stop reasons, in hours, on the stop reason tab.
        Dim chart As Global.dotnetCHARTING.WinForms.Chart = DirectCast(Member(client, "chStop_reason"), Global.dotnetCHARTING.WinForms.Chart)
        Dim slices As Global.dotnetCHARTING.WinForms.ElementCollection = chart.SeriesCollection(0).Elements
        Assert.Equal(New String() {"Tool change", "Material"}, slices.Select(Function(s) s.Name).ToArray())
        Assert.Equal(New Double() {1.5, 0.5}, slices.Select(Function(s) s.YValue).ToArray())
        Assert.Same(Member(client, "tabpStatistics_stop_reason"), DirectCast(Member(client, "tabClient"), TabControl).SelectedTab)
    End Sub

    <Fact>
    Public Sub Transactions_today_are_those_of_the_current_hour_and_update_transaction_shows_the_chosen_one()
        Dim transactions As DataSet = TransactionHistoryDetail()
        Dim rows As DataTable = transactions.Tables("object_transaction")
        Dim row As DataRow = rows.NewRow()
        row("record_no") = 4711L
        row("machine_id") = "M1"
        row("trans_time") = New Date(2026, 12, 14, 9, 15, 0)
        row("io3") = 2
        row("cycles") = 12
        row("shift") = 1
        row("status") = "R"
        row("stop_reason") = "S1"
        rows.Rows.Add(row)
        transactions.WriteXml(Path.Combine(dataFolder, "fensavo_get_transaction_history_detail.xml"), XmlWriteMode.WriteSchema)
        StartClient()
        client.usClient.Chosen_machine_id = "M1"

        Dim hour As String = Date.Now.ToString("HH")
        Click(client, "tsbtnTransactions_today")

        Assert.Contains("Service1.fensavo_get_transaction_history_detail(company_id=""1"", company_key=""standin-key-1"", machine_id=""M1"", the_date=""" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00.000"", hour=""" & hour & """)", Journal(dataFolder))
        Assert.Same(Member(client, "tabpTransactions"), DirectCast(Member(client, "tabClient"), TabControl).SelectedTab)

        Click(client, "tsbtnUpdate_transaction")

        ' The transaction the table shows first, field by field, ready to be saved back.
        Assert.Same(Member(client, "tabpUpdate_transaction"), DirectCast(Member(client, "tabClient"), TabControl).SelectedTab)
        Assert.Equal("4711", DirectCast(Member(client, "lblUpdate_transactions_record_nr"), Control).Text)
        Assert.Equal("M1", DirectCast(Member(client, "lblUpdate_transactions_machine"), Control).Text)
        Assert.Equal("2026-12-14 09:15:00", DirectCast(Member(client, "lblUpdate_transactions_trans_time"), Control).Text)
        Assert.Equal("2", DirectCast(Member(client, "lblUpdate_transactions_io3"), Control).Text)
        Assert.Equal("12", DirectCast(Member(client, "txtUpdate_transactions_counter1"), Control).Text)
        Assert.Equal("1", DirectCast(Member(client, "txtUpdate_transactions_shift"), Control).Text)
    End Sub

    <Fact>
    Public Sub The_scrap_reason_form_lists_each_reason_once_after_the_reasons_are_loaded_again()
        ' Two scrap reasons.
        Dim reasons As New DataSet("NewDataSet")
        Dim r As DataTable = reasons.Tables.Add("object_scrap_reason")
        r.Columns.Add("code", GetType(String))
        r.Columns.Add("description", GetType(String))
        r.Rows.Add("S1", "Crack")
        r.Rows.Add("S2", "Burr")
        reasons.WriteXml(Path.Combine(dataFolder, "fensavo_get_object_scrap_reason_2_2.xml"), XmlWriteMode.WriteSchema)
        StartClient()

        ' The form the scrap reason command opens fills its list when the reasons arrive.
        Dim scrap As New Global.dratenex.frmManual_scrap("M2")
        Dim list As DevExpress.XtraEditors.ComboBoxEdit = DirectCast(Member(scrap, "cbeScrap_reason"), DevExpress.XtraEditors.ComboBoxEdit)
        WaitFor(Function() list.Properties.Items.Count > 0)
        ' The shared data manager loads the reasons again, later, while the form is open.
        Threading.Thread.Sleep(50)
        Dim user As Global.dratenex.User = DirectCast(GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.modLogin", True).GetField("usFensavo").GetValue(Nothing), Global.dratenex.User)
        user.dataManager.loadSynchronusDataClass(New Global.dratenex.clsDataDescriptor(Global.dratenex.clsData.enmDataType.ScrapReason, True))

        Assert.Equal(New String() {"S1 - Crack", "S2 - Burr"}, list.Properties.Items.Cast(Of Object)().Select(Function(i) i.ToString()))
        scrap.Dispose()
    End Sub

    <Fact>
    Public Sub A_quantity_the_backend_refuses_on_a_finished_order_makes_no_card_history_record()
        ' M2's finished order, and the back-end refusing the quantity reported on it.
        WriteTable(dataFolder, "fensavo_get_prod_qty_finished_orders_16_1_38", "finished_orders",
                   {"stop_date", "card_no", "work_order_no", "op_number", "part_no", "part_description", "planned_qty", "good_prod_qty", "scrap_qty"},
                   New Object() {"2024-05-02 10:00", "C2001", "WO2001", "10", "P-210", "Cover", 100, 90, 2})
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_receive_good_qty_15_2_161.txt"), "Quantity refused")
        StartClient()
        client.usClient.Chosen_machine_id = "M2"

        ' The machine's finished orders on the work order tab, the order chosen in the list.
        Click(client, "tsbtnWork_order")
        Click(client, "tsbtnProd_order_list")
        Dim orders As Global.dratenex.frmShow_order = Application.OpenForms.OfType(Of Global.dratenex.frmShow_order)().Single()
        Dim grid As DataGridView = DirectCast(Member(orders, "dgvShow_order"), DataGridView)
        grid.Rows(0).Selected = True

        ' Report quantity: 95 typed on the keypad, the message boxes closed.
        Dim user As New Timer With {.Interval = 200}
        AddHandler user.Tick, Sub()
                                  For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.Visible AndAlso o.Modal).ToList()
                                      Dim keyboard As Global.dratenex.frmKeyboard = TryCast(f, Global.dratenex.frmKeyboard)
                                      If keyboard Is Nothing Then
                                          f.Close()
                                      Else
                                          DirectCast(Member(keyboard, "txtNumeric_only_text"), TextBox).Text = "95"
                                          DirectCast(Member(keyboard, "btnNumeric_only_save"), Button).PerformClick()
                                      End If
                                  Next
                              End Sub
        user.Start()
        Raise(DirectCast(Member(orders, "btnShow_order_report_qty"), Control), "Click")
        user.Stop()

        Dim calls As String = Journal(dataFolder)
        Assert.Contains("Service1.fensavo_receive_good_qty_15_2_161(company_id=""1"", company_key=""standin-key-1"", machine_id=""M2"", ", calls)
        Assert.DoesNotContain("fensavo_create_card_history_record", calls)
        orders.Close()
    End Sub

    <Fact>
    Public Sub A_batch_search_that_fails_shows_none_of_the_earlier_work_orders()
        WriteTable(dataFolder, "fensavo_get_traceability_work_order_2_6_B", "work_orders",
                   {"start_time", "end_time", "work_order_no", "machine_id", "part_no", "part_description", "batch_no"},
                   New Object() {"2026-12-14 06:00", "2026-12-14 14:00", "WO1", "M1", "P1", "Bracket", "B1"})
        StartClient()
        client.usClient.Chosen_machine_id = "M1"
        client.usClient.Chosen_card_no = "7"
        Click(client, "tsbtnWork_order")
        Click(client, "tsbtnBatch")

        ' The chosen machine's work orders, as the form opens.
        Dim trace As Global.dratenex.frmTraceability = Application.OpenForms.OfType(Of Global.dratenex.frmTraceability)().Single()
        Dim grid As DataGridView = DirectCast(Member(trace, "dgvWork_order"), DataGridView)
        Assert.Equal("WO1", grid.Rows(0).Cells("work_order_no").Value)

        ' The back-end gone: the search for part P2 fails.
        server.Kill()
        server.WaitForExit(5000)
        DirectCast(Member(trace, "txtSearch_part_no"), Control).Text = "P2"
        DirectCast(Member(trace, "btnSearch_part_no"), Button).PerformClick()

        Assert.Equal(0, grid.Rows.Count)
        trace.Close()
    End Sub

    <Fact>
    Public Sub The_stop_reason_window_opens_on_the_first_machine_when_no_machine_is_chosen()
        StartClient()
        client.usClient.Chosen_machine_id = ""

        ' As tsbtnStop_reason2_update makes it before showing it.
        Dim stops As New Global.dratenex.frmStop_reason_2(client.usClient.Chosen_machine_id, client.usClient.Username)

        Dim list As Object = Member(stops, "ucStop_reason")
        Dim machine As Object = DirectCast(Member(list, "cbxStop_reason_machine"), DevExpress.XtraEditors.ComboBoxEdit).SelectedItem
        Assert.Equal("M1", CType(machine, Global.dratenex.ucStop_reason.TextToValue).value)
        stops.Dispose()
    End Sub

    <Fact>
    Public Sub A_new_improvement_entered_after_an_update_does_not_write_over_the_updated_one()
        ' Improvement 21 of owner demo; every update is accepted.
        WriteTable(dataFolder, "fensavo_get_improvements", "improvements", {"record_no", "improvement_date", "improvement_description", "department", "zone", "category", "machine_id", "tool_id", "owner"},
                   New Object() {21, New Date(2026, 12, 14, 6, 0, 0), "Guard on press", DBNull.Value, DBNull.Value, DBNull.Value, DBNull.Value, DBNull.Value, "demo"})
        WriteTable(dataFolder, "fensavo_get_users_3_0_N", "object_user", {"username", "first_name", "last_name"}, New Object() {"demo", "Demo", "User"})
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_update_improvements.txt"), "true")
        StartClient()
        DirectCast(Member(client, "tsmiImprovements_all"), ToolStripItem).PerformClick()
        Dim improvements As Global.dratenex.frmImprovements = Application.OpenForms.OfType(Of Global.dratenex.frmImprovements)().Single()
        Dim grid As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(Member(improvements, "gvImprovements"), DevExpress.XtraGrid.Views.Grid.GridView)
        WaitFor(Function() grid.RowCount = 1 AndAlso DirectCast(Member(improvements, "cmbOwner"), DevExpress.XtraEditors.ComboBoxEdit).Properties.Items.Count = 2)

        ' Edit on improvement 21 and Update; then a new text in the cleared form and Update again.
        grid.SelectRow(0)
        DirectCast(Member(improvements, "btnEdit"), Button).PerformClick()
        DirectCast(Member(improvements, "btnUpdate"), Button).PerformClick()
        DirectCast(Member(improvements, "memDescription"), Control).Text = "Light curtain"
        DirectCast(Member(improvements, "btnUpdate"), Button).PerformClick()
        improvements.Close()

        Dim updates As String() = Journal(dataFolder).Split(New String() {Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries).Where(Function(l) l.Contains(".fensavo_update_improvements(")).ToArray()
        Assert.Equal(2, updates.Length)
        Assert.Contains("record_no=""21"", ", updates(0))
        Assert.DoesNotContain("record_no=""21"", ", updates(1))
    End Sub

    ''' <summary>
    ''' Logs in to the stand-in and shows the client, as the start does after a login.
    ''' </summary>
    Private Sub StartClient()
        server = StandInBackend.Start(port, dataFolder)
        client = StandInBackend.ShowClientAfterLogin(port, workFolder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        HideClient(client)
        EndTest(server, oldFolder, root)
    End Sub

    <Fact>
    Public Sub Adjustment_rows_of_the_article_planning_are_not_shown_as_material_requirements()
        ' Part P-100's planning: a material requirement (code 10) and an adjustment (code 7).
        WriteTable(dataFolder, "fensavo_get_PartList_Monitor", "parts", {"artnr", "benamning"}, New Object() {"P-100", "Bracket"})
        WriteTable(dataFolder, "fensavo_get_PartNo_Planning_2", "planning", {"artnr", "datum", "trans", "best", "reserverat", "saldo"},
                   New Object() {"P-100", "2026-03-02", "10", 0, 4, 20}, New Object() {"P-100", "2026-03-03", "7", 2, 0, 20})
        StartClient()
        Dim translation As Object = GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.modShared", True).GetField("tlFensavo").GetValue(Nothing)
        Dim texts As Object = translation.GetType().GetField("strTl").GetValue(translation)
        Dim language(8000) As String
        language(0) = ""
        language(2493) = "Materialbehov"
        language(2494) = "Justeringar"
        translation.GetType().GetField("strTl").SetValue(translation, language)
        ' As tsbtnArticle_query makes it, shown beside the client.
        Dim article As New Global.dratenex.frmArticleQuery("M1", "1", "standin-key-1", "P-100", "ENG", "dratenex", "")
        Try
            article.Show()
            Dim planning As DataGridView = DirectCast(Member(article, "dgvPlanning"), DataGridView)
            WaitFor(Function() planning.Rows.Count >= 2 AndAlso planning.Columns.Contains("Disp.saldo"))

            Assert.Equal("Materialbehov", planning.Rows(0).Cells("trans").Value)
            Assert.Equal(Drawing.Color.Red, planning.Rows(0).Cells("trans").Style.ForeColor)
            Assert.Equal("Justeringar", planning.Rows(1).Cells("trans").Value)
            Assert.NotEqual(Drawing.Color.Red, planning.Rows(1).Cells("trans").Style.ForeColor)
        Finally
            article.Dispose()
            translation.GetType().GetField("strTl").SetValue(translation, texts)
        End Try
    End Sub

    <Fact>
    Public Sub A_new_graphical_history_interval_cancelled_gives_back_the_interval_it_was_given()
        ' As the graphical history's new interval command shows it: the shown interval, a new
        ' start typed, then Cancel.
        Dim from As New Date(2026, 12, 1, 6, 0, 0)
        Dim [to] As New Date(2026, 12, 1, 14, 0, 0)
        Dim chooser As New Global.dratenex.ucGraphical_history_by_machine_new_interval(from, [to])
        Using dialog As New Global.dratenex.frmEmpty_user_control_form
            dialog.Controls.Add(chooser)
            dialog.Show()
            DirectCast(Member(chooser, "dtFrom"), DevExpress.XtraEditors.TimeEdit).Time = from.AddHours(-2)
            DirectCast(Member(chooser, "btnCancel"), Button).PerformClick()
        End Using

        Assert.Equal(from, chooser.pdtFrom_time)
        Assert.Equal([to], chooser.pdtTo_time)
    End Sub

End Class
