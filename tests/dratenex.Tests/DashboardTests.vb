' The dashboard (frmDashboard) against the back-end stand-in stubs/SoapBackend: as the keyword start
' opens it (a separate window that reads its company and dashboard from Dashboard/
' fensavo_dashboard_ini.txt), and as frmClient's View -> Dashboard opens it through the editor
' (frmDashboard_edit), in edit mode for the dashboard's owner. Each test works in a temp folder of
' its own with a copy of the stand-in's shipped data and the dashboard's rows written beside them;
' the stand-in's journal shows what the client sent. Private members are reached by reflection.
Imports System.Data
Imports System.IO
Imports System.Reflection

<Collection("Working folder")>
Public Class DashboardTests
    Implements IDisposable

    Private Const Members As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "dashboard_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFolder As String = Path.Combine(root, "backend")
    Private ReadOnly workFolder As String = Path.Combine(root, "work")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly port As Integer = FreePort()
    Private server As Process
    Private ReadOnly shown As New List(Of Form)

    Public Sub New()
        CopyShippedData(dataFolder)
        Directory.CreateDirectory(workFolder)
        Directory.SetCurrentDirectory(workFolder)

        ' Dashboard 1 "Hall A" of user demo: layer 1 (a grid and a gauge) and layer 2 (a chart),
        ' every object showing the same query's answer: value 73.5 for M1, 41 for M2.
        WriteTable(dataFolder, "fensavo_get_available_dashboard_list", "t", {"dashboard_name", "record_no", "username"}, {"Hall A", 1, "demo"}, {"Hall B", 2, "demo"})
        WriteTable(dataFolder, "fensavo_get_dashboard_layer_settings", "t", {"dashboard_name", "background_color", "skin", "data", "layer_active_1", "layer_time_1", "layer_active_2", "layer_time_2", "layer_active_3", "layer_time_3", "layer_active_4", "layer_time_4", "layer_active_5", "layer_time_5"},
                   {"Hall A", "automatic", "<Standard>", DBNull.Value, True, 20, True, 20, False, 20, False, 20, False, 20})
        Dim objects As String() = {"record_no", "name", "object_type", "description", "machine_id", "username", "sql_id", "update_frequency", "dashboard_panel", "dashboard_layer_1", "dashboard_layer_2", "dashboard_layer_3", "dashboard_layer_4", "dashboard_layer_5"}
        WriteTable(dataFolder, "fensavo_load_selected_dashboard_objects_16_1_35", "t", objects,
                   {11, "Orders", "grid", "orders", "M1", "demo", 5, 10, DBNull.Value, True, False, False, False, False},
                   {12, "OEE", "gauge", "oee", "M1", "demo", 5, 10, DBNull.Value, True, False, False, False, False},
                   {13, "Output", "graph", "output", "M1", "demo", 5, 10, DBNull.Value, False, True, False, False, False})
        WriteTable(dataFolder, "fensavo_get_dashboard_objects_list", "t", objects, {16, "Scrap", "counter", "scrap", "M2", "demo", 5, 10, DBNull.Value, DBNull.Value, DBNull.Value, DBNull.Value, DBNull.Value, DBNull.Value})
        WriteTable(dataFolder, "fensavo_get_user_defined_sql", "t", {"sql_query", "query_type"}, {"select value, machine from oee", "local"})
        WriteTable(dataFolder, "fensavo_execute_sql_overview_text", "t", {"value", "machine"}, {73.5, "M1"}, {41.0, "M2"})
    End Sub

    <Fact>
    Public Sub The_keyword_dashboard_shows_its_grid_and_gauge_with_the_backends_values_and_keeps_its_id()
        Directory.CreateDirectory(Path.Combine(workFolder, "Dashboard"))
        File.WriteAllText(Path.Combine(workFolder, "Dashboard", "fensavo_dashboard_ini.txt"), "1%standin-key-1%http://127.0.0.1:" & port & "/localws/Service1.asmx%M1%1" & Environment.NewLine)
        server = StandInBackend.Start(port, dataFolder)
        UiThread.UseThisThread()

        ' As modStart's dashboard branch creates it.
        Dim dashboard As New Global.dratenex.frmDashboard("", 0, False, -1, True)
        shown.Add(dashboard)
        dashboard.Show()

        Dim grid As DevExpress.XtraGrid.GridControl = Nothing
        Dim gauge As Global.dratenex.ucGauge = Nothing
        WaitFor(Function()
                    If Viewer(dashboard, "grid") IsNot Nothing Then grid = DirectCast(Member(Viewer(dashboard, "grid"), "gcGrid"), DevExpress.XtraGrid.GridControl)
                    If Viewer(dashboard, "gauge") IsNot Nothing Then gauge = DirectCast(Member(Viewer(dashboard, "gauge"), "ucGauge"), Global.dratenex.ucGauge)
                    Return grid IsNot Nothing AndAlso gauge IsNot Nothing AndAlso TypeOf grid.DataSource Is DataTable AndAlso gauge.gauge_value = 73.5
                End Function, 60)
        Assert.Equal({"M1", "M2"}, DirectCast(grid.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("machine"))).ToArray())
        Assert.Equal(3, dashboard.MdiChildren.Length)

        ' Past the delayed window state (3 s after the objects): no saved layout row, so the form
        ' keeps its own size and stays up.
        Dim size As Size = dashboard.Size
        Pump(5)
        Assert.True(dashboard.Visible)
        Assert.Equal(size, dashboard.Size)
        ' The start file written for the next start names the dashboard.
        Dim userFile As String = Path.Combine(workFolder, "Dashboard", Environment.UserName & "_fensavo_dashboard_ini.txt")
        Assert.EndsWith("%M1%1", File.ReadAllLines(userFile)(0))
    End Sub

    <Fact>
    Public Sub The_editor_from_the_clients_view_menu_adds_an_object_and_saves_its_place()
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_update_dashboard_objects_20_0_24.txt"), "true")
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_save_dashboard_settings.txt"), "true")
        server = StandInBackend.Start(port, dataFolder)
        Dim client As Global.dratenex.frmClient = StandInBackend.ShowClientAfterLogin(port, workFolder)
        shown.Add(client)

        DirectCast(Member(client, "tsmiDashboard"), ToolStripItem).PerformClick()
        Dim editor As Global.dratenex.frmDashboard_edit = DirectCast(Member(client, "frmDashboard_editor"), Global.dratenex.frmDashboard_edit)
        shown.Add(editor)
        Dim list As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(Member(editor, "gvDashboards"), DevExpress.XtraGrid.Views.Grid.GridView)
        WaitFor(Function() list.RowCount = 2, 60)
        list.FocusedRowHandle = 0
        DirectCast(Member(editor, "btnShow_dashboard"), Button).PerformClick()

        Dim dashboard As Global.dratenex.frmDashboard = Application.OpenForms.OfType(Of Global.dratenex.frmDashboard)().Single()
        shown.Add(dashboard)
        ' A grid or chart saves its layout once its data is bound (else the save warns).
        WaitFor(Function() dashboard.MdiChildren.Length = 3 AndAlso TypeOf DirectCast(Member(Viewer(dashboard, "grid"), "gcGrid"), DevExpress.XtraGrid.GridControl).DataSource Is DataTable AndAlso
                           DirectCast(Member(Viewer(dashboard, "graph"), "pgGrid"), DevExpress.XtraPivotGrid.PivotGridControl).DataSource IsNot Nothing, 60)

        ' Ctrl+M opens the dashboard's menu; in edit mode it offers Create window, whose dialog
        ' creates the object "Scrap" and links it to the dashboard.
        GetType(Global.dratenex.frmDashboard).GetMethod("frmCustomerDetails_KeyDown", Members).Invoke(dashboard, {dashboard, New KeyEventArgs(Keys.Control Or Keys.M)})
        Dim menu As Object = Member(dashboard, "frmDashboardMenu")
        shown.Add(DirectCast(menu, Form))
        Dim answer As New Timer With {.Interval = 200}
        AddHandler answer.Tick, Sub()
                                    Dim adder As Global.dratenex.frmDashboard_object_adder = Application.OpenForms.OfType(Of Global.dratenex.frmDashboard_object_adder)().FirstOrDefault()
                                    If adder Is Nothing OrElse Not adder.Visible Then Return
                                    answer.Stop()
                                    Dim types As ComboBox = DirectCast(Member(adder, "cbxType"), ComboBox)
                                    types.SelectedItem = types.Items.Cast(Of Object)().Single(Function(t) CType(t, Global.dratenex.frmDashboard_object_adder.DashboardType).type = "counter")
                                    DirectCast(Member(adder, "txtName"), Control).Text = "Scrap"
                                    DirectCast(Member(adder, "btnOk"), Button).PerformClick()
                                End Sub
        answer.Start()
        DirectCast(Member(menu, "bbiCreateWindows"), DevExpress.XtraBars.BarItem).PerformClick()
        Assert.Equal(4, dashboard.MdiChildren.Length)

        DirectCast(Member(menu, "bbiSaveSettings"), DevExpress.XtraBars.BarItem).PerformClick()

        Dim calls As String = Journal(dataFolder)
        Assert.Contains("Service1.fensavo_create_dashboard_links_20_0_2(company_id=""1"", company_key=""standin-key-1"", dashboard_id=""1"", dashboard_object_id=""16""", calls)
        Dim added As Form = dashboard.MdiChildren.OfType(Of Global.dratenex.frmDashboard_object_viewer)().Single(Function(c) c.object_id = 16)
        Assert.Contains("Service1.fensavo_save_dashboard_settings(company_id=""1"", company_key=""standin-key-1"", dashboard_id=""1"", settings=""dashboard-:-", calls)
        Assert.Contains(":-:counter-:-16-:-" & added.Location.X & "-:-" & added.Location.Y & "-:-", calls)
    End Sub

    <Fact>
    Public Sub The_layer_settings_keep_the_users_changes_when_the_query_list_loads_again()
        WriteTable(dataFolder, "fensavo_get_sql_query_link_list", "NewDataTable", {"record_no", "description", "sql_query"}, {5, "OEE", "select value, machine from oee"}, {7, "Scrap", "select 1"})
        Directory.CreateDirectory(Path.Combine(workFolder, "Dashboard"))
        File.WriteAllText(Path.Combine(workFolder, "Dashboard", "fensavo_dashboard_ini.txt"), "1%standin-key-1%http://127.0.0.1:" & port & "/localws/Service1.asmx%M1%1" & Environment.NewLine)
        server = StandInBackend.Start(port, dataFolder)
        UiThread.UseThisThread()
        Dim dashboard As New Global.dratenex.frmDashboard("", 0, False, -1, True)
        shown.Add(dashboard)
        dashboard.Show()
        WaitFor(Function() dashboard.MdiChildren.Length = 3, 60)

        ' The menu's Layer item: the settings open with the dashboard's layers 1 and 2 active.
        GetType(Global.dratenex.frmDashboard).GetMethod("showLayerSettings", Members).Invoke(dashboard, Nothing)
        Dim settings As Form = DirectCast(Member(dashboard, "frmLayer_settings"), Form)
        shown.Add(settings)
        Dim layer2 As DevExpress.XtraEditors.CheckEdit = DirectCast(Member(settings, "ceLayer2"), DevExpress.XtraEditors.CheckEdit)
        Dim query1 As DevExpress.XtraEditors.SearchLookUpEdit = DirectCast(Member(settings, "sleLayer1_sql"), DevExpress.XtraEditors.SearchLookUpEdit)
        WaitFor(Function() layer2.Checked AndAlso query1.Properties.DataSource IsNot Nothing, 30)

        ' The user turns layer 2 off and picks query 7 for layer 1; then another window asks for
        ' the query list, which is still fresh and is handed out again at once.
        layer2.Checked = False
        query1.EditValue = 7
        DirectCast(Member(settings, "dataManager"), Global.dratenex.clsDataManager).loadData(Global.dratenex.clsData.enmDataType.SqlQueries)
        Pump(1)
        Assert.False(layer2.Checked)
        Assert.Equal(7, CInt(query1.EditValue))
    End Sub

    <Fact>
    Public Sub A_pdf_tile_shows_the_document_its_query_names()
        ' One pdf tile whose query answers with the path of a small document.
        Dim pdf As String = Path.Combine(workFolder, "report.pdf")
        File.WriteAllText(pdf, "%PDF-1.4 1 0 obj << /Type /Page >> endobj %%EOF")
        WriteTable(dataFolder, "fensavo_load_selected_dashboard_objects_16_1_35", "t", {"record_no", "name", "object_type", "description", "machine_id", "username", "sql_id", "update_frequency", "dashboard_panel", "dashboard_layer_1", "dashboard_layer_2", "dashboard_layer_3", "dashboard_layer_4", "dashboard_layer_5"},
                   {21, "Report", "pdf_viewer", "report", "M1", "demo", 5, 10, DBNull.Value, True, False, False, False, False})
        WriteTable(dataFolder, "fensavo_execute_sql_overview_text", "t", {"path"}, {pdf})
        Directory.CreateDirectory(Path.Combine(workFolder, "Dashboard"))
        File.WriteAllText(Path.Combine(workFolder, "Dashboard", "fensavo_dashboard_ini.txt"), "1%standin-key-1%http://127.0.0.1:" & port & "/localws/Service1.asmx%M1%1" & Environment.NewLine)
        server = StandInBackend.Start(port, dataFolder)
        UiThread.UseThisThread()
        Dim dashboard As New Global.dratenex.frmDashboard("", 0, False, -1, True)
        shown.Add(dashboard)
        dashboard.Show()

        Dim document As DevExpress.XtraPdfViewer.PdfViewer = Nothing
        WaitFor(Function()
                    If Viewer(dashboard, "pdf_viewer") IsNot Nothing AndAlso Member(Viewer(dashboard, "pdf_viewer"), "ucObject") IsNot Nothing Then document = DirectCast(Member(Member(Viewer(dashboard, "pdf_viewer"), "ucObject"), "PdfViewer"), DevExpress.XtraPdfViewer.PdfViewer)
                    Return document IsNot Nothing AndAlso document.IsDocumentOpened
                End Function, 60)
        Assert.Equal(File.ReadAllBytes(pdf), document.DocumentBytes)
    End Sub

    Private Shared Function Viewer(dashboard As Form, type As String) As Global.dratenex.frmDashboard_object_viewer
        Return dashboard.MdiChildren.OfType(Of Global.dratenex.frmDashboard_object_viewer)().FirstOrDefault(Function(v) v.strType = type)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In shown
            If f IsNot Nothing AndAlso Not f.IsDisposed Then f.Hide()
        Next
        EndTest(server, oldFolder, root)
    End Sub

    <Fact>
    Public Sub A_settings_row_without_a_dashboard_entry_keeps_the_forms_size_and_raises_DashboardLoaded()
        ' The back-end's settings row of a dashboard with no saved layout yet: no entries.
        WriteTable(dataFolder, "fensavo_load_dashboard_settings_16_1_44", "t", {"sort_order", "window_settings"}, {0, ""})
        Directory.CreateDirectory(Path.Combine(workFolder, "Dashboard"))
        File.WriteAllText(Path.Combine(workFolder, "Dashboard", "fensavo_dashboard_ini.txt"), "1%standin-key-1%http://127.0.0.1:" & port & "/localws/Service1.asmx%M1%1" & Environment.NewLine)
        server = StandInBackend.Start(port, dataFolder)
        UiThread.UseThisThread()
        Dim dashboard As New Global.dratenex.frmDashboard("", 0, False, -1, True)
        shown.Add(dashboard)
        Dim loaded As Boolean = False
        AddHandler dashboard.DashboardLoaded, Sub() loaded = True
        dashboard.Show()
        WaitFor(Function() dashboard.MdiChildren.Length = 3, 60)

        ' Past the delayed window state (5 s after the objects): the form keeps its size.
        Dim size As Size = dashboard.Size
        WaitFor(Function() loaded, 15)
        Assert.True(dashboard.Visible)
        Assert.Equal(size, dashboard.Size)
    End Sub

End Class
