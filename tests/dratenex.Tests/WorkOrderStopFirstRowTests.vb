' frmClient's work order tab against the back-end stand-in stubs/SoapBackend: a click on the first
' row of a freshly loaded running list, then Stop on the tab's side toolbar, stops that order.
' The list's grid is clicked through the DataGridView the grid control hosts, as a user's click
' reaches it.
Imports System.Data
Imports System.Diagnostics
Imports System.IO

<Collection("Working folder")>
Public Class WorkOrderStopFirstRowTests
    Implements IDisposable

    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "stopfirstrow_" & Guid.NewGuid().ToString("N"))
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
    Public Sub Stop_on_the_first_row_of_a_freshly_loaded_running_list_stops_that_order()
        Dim running As New DataSet("NewDataSet")
        Dim rows As DataTable = running.Tables.Add("object_running_orders")
        rows.Columns.Add("work_order_no", GetType(String))
        rows.Columns.Add("card_no", GetType(String))
        rows.Columns.Add("op_number", GetType(Integer))
        rows.Columns.Add("part_no", GetType(String))
        rows.Rows.Add("WO-6001", "C-6001", 10, "P-100")
        rows.Rows.Add("WO-6002", "C-6002", 20, "P-200")
        running.WriteXml(Path.Combine(dataFolder, "fensavo_get_running_orders_on_machine_buffered.xml"), XmlWriteMode.WriteSchema)
        JsonAnswer().WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.stop_work_order.xml"), XmlWriteMode.WriteSchema)
        server = StandInBackend.Start(port, dataFolder)
        client = StandInBackend.ShowClientAfterLogin(port, workFolder)
        client.usClient.Chosen_machine_id = "M7"
        Click(client, "tsbtnWork_order")
        Dim list As Object = Member(client, "ucrunning_wo")
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(Member(list, "gvOrders"), DevExpress.XtraGrid.Views.Grid.GridView)
        WaitFor(Function() view.RowCount = 2)

        ' The user clicks the first row's cell (mouse down, up, click), then Stop; a message box
        ' (no order chosen) is closed so that the test goes on.
        Dim grid As DataGridView = DirectCast(Member(list, "gcOrders"), Control).Controls.OfType(Of DataGridView)().Single()
        Dim cell As Rectangle = grid.GetCellDisplayRectangle(0, 0, False)
        Dim mouse As New MouseEventArgs(MouseButtons.Left, 1, cell.X + 5, cell.Y + cell.Height \ 2, 0)
        Raise(grid, "MouseDown", mouse)
        Raise(grid, "MouseUp", mouse)
        Raise(grid, "Click", mouse)
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList().ForEach(Sub(f) f.Close())
        closer.Start()
        Click(client, "tsbtnStop_work_order")
        closer.Stop()

        Dim stopCall As String = Journal(dataFolder).Split(ChrW(10)).Single(Function(l) l.Contains("function_name=""stop_work_order"""))
        Assert.Contains("M7", stopCall)
        Assert.Contains("C-6001", stopCall)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        HideClient(client)
        EndTest(server, oldFolder, root)
    End Sub

End Class
