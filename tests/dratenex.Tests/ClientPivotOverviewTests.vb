' frmClient's own pivot graphs against the back-end stand-in stubs/SoapBackend (started on a free
' port with a copy of its shipped data folder, to which the test adds the saved pivot graph; its
' journal shows the calls the client made): one opened from its menu item runs its saved query.
Imports System.Data
Imports System.Diagnostics
Imports System.IO

<Collection("Working folder")>
Public Class ClientPivotOverviewTests
    Implements IDisposable

    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "clientpivot_" & Guid.NewGuid().ToString("N"))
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
    Public Sub An_own_pivot_graph_sends_its_saved_query()
        Dim saved As New DataSet("NewDataSet")
        Dim rows As DataTable = saved.Tables.Add("pivot_graph_overview")
        rows.Columns.Add("record_no", GetType(Integer))
        rows.Columns.Add("overview_name", GetType(String))
        rows.Columns.Add("sql_query", GetType(String))
        rows.Columns.Add("query_type", GetType(String))
        rows.Rows.Add(52, "Stops per shift", "select shift, minutes from stops", "Fensavo")
        saved.WriteXml(Path.Combine(dataFolder, "fensavo_get_pivot_graph_overview_16_1_0.xml"), XmlWriteMode.WriteSchema)
        saved.WriteXml(Path.Combine(dataFolder, "fensavo_get_pivot_graph_overview_record_no.xml"), XmlWriteMode.WriteSchema)
        server = StandInBackend.Start(port, dataFolder)
        client = StandInBackend.ShowClientAfterLogin(port, workFolder)

        DirectCast(Member(client, "tsmiOwn_pivot_graph"), ToolStripMenuItem).DropDownItems(0).PerformClick()

        Dim viewer As Global.dratenex.frmOverviewViewer = Application.OpenForms.OfType(Of Global.dratenex.frmOverviewViewer)().Single()
        Try
            Assert.Contains("WebServiceAdmin.fensavo_get_pivot_graph_overview_record_no(company_id=""1"", company_key=""standin-key-1"", username=""demo"", record_no=""52"")", Journal(dataFolder))
            WaitFor(Function() Journal(dataFolder).Contains("Service1.fensavo_execute_sql_overview_text("))
            Assert.Contains("Service1.fensavo_execute_sql_overview_text(company_id=""1"", company_key=""standin-key-1"", query=""select shift, minutes from stops"", datasource=""Fensavo"")", Journal(dataFolder))
        Finally
            viewer.Close()
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        HideClient(client)
        EndTest(server, oldFolder, root)
    End Sub

End Class
