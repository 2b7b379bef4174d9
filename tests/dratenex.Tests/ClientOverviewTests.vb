' frmClient's machine overview and its saved overviews against the back-end stand-in
' stubs/SoapBackend (started on a free port with a copy of its shipped data folder, to which each
' test adds the rows it needs; its journal shows the calls the client made): the overview of the
' department chosen in the overview's combo box, and a saved overview opened from its menu item.
' The form's members are Friend or Private, so they are reached by reflection. The client works in
' a temp folder of its own that gets a placeholder for each image it asks for.
Imports System.Data
Imports System.Diagnostics
Imports System.IO

<Collection("Working folder")>
Public Class ClientOverviewTests
    Implements IDisposable

    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "clientoverview_" & Guid.NewGuid().ToString("N"))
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
    Public Sub Overview_of_the_department_chosen_asks_the_backend_for_that_department()
        Dim departments As DataSet = JsonAnswer()
        Dim rows As DataTable = departments.Tables.Add("object_departments")
        rows.Columns.Add("code", GetType(String))
        rows.Columns.Add("description", GetType(String))
        rows.Rows.Add("D1", "Moulding")
        rows.Rows.Add("D2", "Assembly")
        departments.WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.get_location_type.xml"), XmlWriteMode.WriteSchema)
        StartClient()

        ' Overview - Department: the combo box lists the back-end's departments.
        DirectCast(Member(client, "tsmiOverview_department"), ToolStripMenuItem).PerformClick()
        Dim combo As ComboBox = DirectCast(Member(client, "cmbOverview_dep"), ComboBox)
        WaitFor(Function() combo.Items.Count = 2)
        combo.SelectedIndex = 1
        DirectCast(Member(client, "btnOverview_show_dep"), Button).PerformClick()

        Dim calls As String = Journal(dataFolder)
        Dim shown As String = calls.Substring(calls.LastIndexOf("Service1.fensavo_get_overview_client_3_0_Q("))
        Assert.StartsWith("Service1.fensavo_get_overview_client_3_0_Q(company_id=""1"", company_key=""standin-key-1"", ", shown)
        Assert.Contains(", who=""demo"", strTime_span=""Today"", strCriteria=""department"", strCriteria_value=""D2"")", shown.Substring(0, shown.IndexOf(vbLf)))
    End Sub

    <Fact>
    Public Sub A_saved_machine_overview_opens_from_its_menu_item()
        Dim saved As DataSet = JsonAnswer()
        Dim rows As DataTable = saved.Tables.Add("overview")
        rows.Columns.Add("record_no", GetType(Integer))
        rows.Columns.Add("string_value", GetType(String))
        rows.Columns.Add("days", GetType(Integer))
        rows.Columns.Add("username", GetType(String))
        rows.Rows.Add(41, "Press line", 0, "demo")
        saved.WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.overview_information.xml"), XmlWriteMode.WriteSchema)
        StartClient()

        ' Overview - Machine overview lists it before its add item.
        Dim menu As ToolStripMenuItem = DirectCast(Member(client, "tsmiOverview_machine"), ToolStripMenuItem)
        Assert.Equal("Press line", menu.DropDownItems(0).Text)
        Assert.Same(Member(client, "tsmiOverview_machine_add"), menu.DropDownItems(menu.DropDownItems.Count - 1))
        Assert.Contains("""system_function"":""machine_overview""", Journal(dataFolder))
        menu.DropDownItems(0).PerformClick()

        Dim viewer As Global.dratenex.frmOverviewViewer = Application.OpenForms.OfType(Of Global.dratenex.frmOverviewViewer)().Single()
        Try
            Assert.True(viewer.Visible)
            Assert.Equal("Press line", viewer.Text)
            Assert.Single(AllControls(viewer).OfType(Of Global.dratenex.ucMyMachinesOverview)())
            ' The viewer loads the machine overview.
            WaitFor(Function() Journal(dataFolder).Contains("Service1.fensavo_get_overview_machine("))
        Finally
            viewer.Close()
        End Try
    End Sub

    <Fact>
    Public Sub A_banded_overview_table_shows_the_rows_of_the_table_it_is_given()
        CopyShippedPictures(workFolder)
        Dim band As New DevExpress.XtraGrid.Views.BandedGrid.GridBand With {.Name = "gbMain"}
        Using table As New Global.dratenex.ucOverviewTable_banded(1, "machine_overview", {band})
            Dim machines As New DataTable("machines")
            machines.Columns.Add("machine_id", GetType(String))
            machines.Columns.Add("status", GetType(String))
            machines.Rows.Add("M1", "R")
            table.set_datasource(machines)

            Dim view As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView = DirectCast(Member(table, "advBanded_grid_view"), DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView)
            Assert.Equal(New String() {"machine_id", "status"}, view.VisibleColumns.Select(Function(c) c.FieldName).ToArray())
            Assert.Equal("R", view.GetRowCellValue(0, view.Columns("status")))
            Assert.Same(band, DirectCast(view.Columns("status"), DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn).OwnerBand)
        End Using
    End Sub

    Private Sub StartClient()
        server = StandInBackend.Start(port, dataFolder)
        client = StandInBackend.ShowClientAfterLogin(port, workFolder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        HideClient(client)
        EndTest(server, oldFolder, root)
    End Sub

End Class
