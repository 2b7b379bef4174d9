' The dashboard editor's save (frmClient's View -> Dashboard, the dashboard's menu, Save settings)
' against the back-end stand-in: an sql_text object is saved with the layout its control hands out
' (an sql_text keeps none: both empty), beside its place in fensavo_save_dashboard_settings.
Imports System.Data
Imports System.IO
Imports System.Reflection

<Collection("Working folder")>
Public Class DashboardSaveTests
    Implements IDisposable

    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "dashboard_save_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFolder As String = Path.Combine(root, "backend")
    Private ReadOnly workFolder As String = Path.Combine(root, "work")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly port As Integer = FreePort()
    Private server As Process
    Private ReadOnly shown As New List(Of Form)

    <Fact>
    Public Sub The_editors_save_stores_an_sql_text_objects_layout()
        CopyShippedData(dataFolder)
        Directory.CreateDirectory(workFolder)
        Directory.SetCurrentDirectory(workFolder)
        WriteTable(dataFolder, "fensavo_get_available_dashboard_list", "t", {"dashboard_name", "record_no", "username"}, {"Hall C", 3, "demo"})
        WriteTable(dataFolder, "fensavo_load_selected_dashboard_objects_16_1_35", "t", {"record_no", "name", "object_type", "description", "machine_id", "username", "sql_id", "update_frequency", "dashboard_panel"},
                   {21, "Good parts", "sql_text", "good parts today", "M1", "demo", 7, 10, 1})
        WriteTable(dataFolder, "fensavo_get_user_defined_sql", "t", {"sql_query", "query_type"}, {"select value from good_parts", "local"})
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_update_dashboard_objects_20_0_24.txt"), "true")
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_save_dashboard_settings.txt"), "true")
        server = StandInBackend.Start(port, dataFolder)
        Dim client As Global.dratenex.frmClient = StandInBackend.ShowClientAfterLogin(port, workFolder)
        shown.Add(client)

        DirectCast(Member(client, "tsmiDashboard"), ToolStripItem).PerformClick()
        Dim editor As Global.dratenex.frmDashboard_edit = DirectCast(Member(client, "frmDashboard_editor"), Global.dratenex.frmDashboard_edit)
        shown.Add(editor)
        Dim list As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(Member(editor, "gvDashboards"), DevExpress.XtraGrid.Views.Grid.GridView)
        WaitFor(Function() list.RowCount = 1, 60)
        list.FocusedRowHandle = 0
        DirectCast(Member(editor, "btnShow_dashboard"), Button).PerformClick()
        Dim dashboard As Global.dratenex.frmDashboard = Application.OpenForms.OfType(Of Global.dratenex.frmDashboard)().Single(Function(d) d.Visible)
        shown.Add(dashboard)
        WaitFor(Function() dashboard.MdiChildren.Length = 1, 60)
        Assert.IsType(Of Global.dratenex.ucDashboard_sql_text)(Member(dashboard.MdiChildren(0), "ucObject"))

        GetType(Global.dratenex.frmDashboard).GetMethod("frmCustomerDetails_KeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dashboard, {dashboard, New KeyEventArgs(Keys.Control Or Keys.M)})
        Dim menu As Object = Member(dashboard, "frmDashboardMenu")
        shown.Add(DirectCast(menu, Form))
        DirectCast(Member(menu, "bbiSaveSettings"), DevExpress.XtraBars.BarItem).PerformClick()

        Dim calls As String = Journal(dataFolder)
        Dim saved As String = calls.Split(ControlChars.Lf).Single(Function(l) l.Contains("Service1.fensavo_update_dashboard_objects_20_0_24("))
        Assert.Contains("(company_id=""1"", company_key=""standin-key-1"", username=""demo"", record_no=""21"", name=""Good parts"", description=""good parts today"", object_type=""sql_text"", sql_query=""7""", saved)
        Assert.Contains(", layout_1="""", layout_2="""", ", saved)
        Assert.Contains(":-:sql_text-:-21-:-", calls.Substring(calls.IndexOf("Service1.fensavo_save_dashboard_settings(")))
    End Sub

    <Fact>
    Public Sub An_object_without_sql_id_keeps_its_header_text_on_save()
        CopyShippedData(dataFolder)
        Directory.CreateDirectory(workFolder)
        Directory.SetCurrentDirectory(workFolder)
        WriteTable(dataFolder, "fensavo_get_available_dashboard_list", "t", {"dashboard_name", "record_no", "username"}, {"Hall C", 3, "demo"})
        WriteTable(dataFolder, "fensavo_load_selected_dashboard_objects_16_1_35", "t", {"record_no", "name", "object_type", "description", "machine_id", "username", "sql_id", "update_frequency", "dashboard_panel", "layout_1", "layout_2", "quick_report", "header_text_active", "header_text_font", "header_text_size", "header_text"},
                   {21, "Good parts", "sql_text", "good parts today", "M1", "demo", DBNull.Value, 10, 1, "", "", -1, True, "Arial", 12, "Parts of shift C"})
        WriteTable(dataFolder, "fensavo_get_user_defined_sql", "t", {"sql_query", "query_type"}, {"select value from good_parts", "local"})
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_update_dashboard_objects_20_0_24.txt"), "true")
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_save_dashboard_settings.txt"), "true")
        server = StandInBackend.Start(port, dataFolder)
        Dim client As Global.dratenex.frmClient = StandInBackend.ShowClientAfterLogin(port, workFolder)
        shown.Add(client)

        DirectCast(Member(client, "tsmiDashboard"), ToolStripItem).PerformClick()
        Dim editor As Global.dratenex.frmDashboard_edit = DirectCast(Member(client, "frmDashboard_editor"), Global.dratenex.frmDashboard_edit)
        shown.Add(editor)
        Dim list As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(Member(editor, "gvDashboards"), DevExpress.XtraGrid.Views.Grid.GridView)
        WaitFor(Function() list.RowCount = 1, 60)
        list.FocusedRowHandle = 0
        DirectCast(Member(editor, "btnShow_dashboard"), Button).PerformClick()
        Dim dashboard As Global.dratenex.frmDashboard = Application.OpenForms.OfType(Of Global.dratenex.frmDashboard)().Single(Function(d) d.Visible)
        shown.Add(dashboard)
        WaitFor(Function() dashboard.MdiChildren.Length = 1, 60)

        GetType(Global.dratenex.frmDashboard).GetMethod("frmCustomerDetails_KeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dashboard, {dashboard, New KeyEventArgs(Keys.Control Or Keys.M)})
        Dim menu As Object = Member(dashboard, "frmDashboardMenu")
        shown.Add(DirectCast(menu, Form))
        DirectCast(Member(menu, "bbiSaveSettings"), DevExpress.XtraBars.BarItem).PerformClick()

        Dim saved As String = Journal(dataFolder).Split(ControlChars.Lf).Single(Function(l) l.Contains("Service1.fensavo_update_dashboard_objects_20_0_24("))
        Assert.Contains("=""Parts of shift C""", saved)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In shown
            If f IsNot Nothing AndAlso Not f.IsDisposed Then f.Hide()
        Next
        EndTest(server, oldFolder, root)
    End Sub

End Class
