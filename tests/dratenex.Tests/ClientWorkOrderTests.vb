' frmClient's work order tab against the back-end stand-in stubs/SoapBackend (started on a free
' port with a copy of its shipped data folder, to which the test adds its orders; its journal shows
' the calls the client made): the planned list of the chosen machine and the start of one of its
' orders from the tab's side toolbar.
' The form's members are Friend or Private, so they are reached by reflection. The client works in
' a temp folder of its own that gets a placeholder for each image it asks for.
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Reflection

<Collection("Working folder")>
Public Class ClientWorkOrderTests
    Implements IDisposable

    Private Const Members As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "clientworkorder_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFolder As String = Path.Combine(root, "backend")
    Private ReadOnly workFolder As String = Path.Combine(root, "work")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly port As Integer = FreePort()
    Private server As Process
    Private client As Global.dratenex.frmClient

    Public Sub New()
        Directory.CreateDirectory(dataFolder)
        For Each f As String In Directory.GetFiles(ShippedDataFolder(), "*.xml")
            File.Copy(f, Path.Combine(dataFolder, Path.GetFileName(f)))
        Next
        Directory.CreateDirectory(workFolder)
        Directory.SetCurrentDirectory(workFolder)
    End Sub

    <Fact>
    Public Sub The_work_order_tab_lists_the_planned_orders_of_the_chosen_machine_and_starts_the_one_chosen()
        Dim planned As New DataSet("NewDataSet")
        Dim rows As DataTable = planned.Tables.Add("object_planned_orders")
        rows.Columns.Add("work_order", GetType(String))
        rows.Columns.Add("card_no", GetType(String))
        rows.Columns.Add("part_no", GetType(String))
        rows.Columns.Add("planned_op_qty", GetType(Double))
        rows.Rows.Add("WO-5001", "C-5001", "P-100", 250.0)
        rows.Rows.Add("WO-5002", "C-5002", "P-200", 400.0)
        planned.WriteXml(Path.Combine(dataFolder, "fensavo_get_planned_orders_machine_16_1_62.xml"), XmlWriteMode.WriteSchema)
        JsonAnswer().WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.start_work_order.xml"), XmlWriteMode.WriteSchema)
        StartClient()
        client.usClient.Chosen_machine_id = "M7"

        Click("tsbtnWork_order")

        ' The planned list shows the back-end's planned orders of machine M7.
        Dim list As Object = GetType(Global.dratenex.frmClient).GetField("ucPlanned_wo", Members).GetValue(client)
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(list.GetType().GetProperty("gvOrders", Members).GetValue(list), DevExpress.XtraGrid.Views.Grid.GridView)
        WaitFor(Function() view.RowCount = 2)
        Assert.Equal(New String() {"WO-5001", "WO-5002"}, Enumerable.Range(0, 2).Select(Function(h) CStr(view.GetRowCellValue(h, "work_order"))).ToArray())
        Assert.True(DirectCast(list, Control).Visible)
        Assert.Contains("Service1.fensavo_get_planned_orders_machine_16_1_62(company_id=""1"", company_key=""standin-key-1"", machine_id=""M7"", ", Journal())

        ' The second order chosen and started on M7.
        view.FocusedRowHandle = 1
        Click("tsbtnStart_work_order")

        Dim start As String = Journal().Split(ChrW(10)).Single(Function(l) l.Contains("function_name=""start_work_order"""))
        Assert.Contains("M7", start)
        Assert.Contains("C-5002", start)
    End Sub

    ''' <summary>
    ''' A DataSet as fensavo_execute_json answers a successful call: its call_status (call_code 0).
    ''' </summary>
    Private Shared Function JsonAnswer() As DataSet
        Dim answer As New DataSet("NewDataSet")
        Dim status As DataTable = answer.Tables.Add("call_status")
        status.Columns.Add("call_code", GetType(Integer))
        status.Columns.Add("call_message", GetType(String))
        status.Rows.Add(0, "")
        Return answer
    End Function

    ''' <summary>
    ''' Clicks the item the form put into its member of that name, on the toolbar it shows.
    ''' </summary>
    Private Sub Click(name As String)
        Dim item As ToolStripItem = DirectCast(Member(name), ToolStripItem)
        Assert.Same(client.Controls("tsOverview_dep"), item.Owner)
        item.PerformClick()
    End Sub

    Private Sub StartClient()
        server = StandInBackend.Start(port, dataFolder)
        client = StandInBackend.ShowClientAfterLogin(port, workFolder)
    End Sub

    ''' <summary>
    ''' Pumps the form thread's messages until the condition holds (the client's loads hand their
    ''' results back through them), at most 30 s.
    ''' </summary>
    Private Shared Sub WaitFor(condition As Func(Of Boolean))
        Dim deadline As Date = Date.Now.AddSeconds(30)
        Do Until condition()
            If Date.Now > deadline Then Throw New TimeoutException()
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Private Function Member(name As String) As Object
        Return GetType(Global.dratenex.frmClient).GetProperty(name, Members).GetValue(client)
    End Function

    Private Function Journal() As String
        Using reader As New StreamReader(New FileStream(Path.Combine(dataFolder, "journal.txt"), FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            Return reader.ReadToEnd()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The form stays undisposed (disposing it ends the application): hidden, with its timers
        ' stopped, so that it does nothing while later tests pump messages.
        If client IsNot Nothing Then
            client.Hide()
            For Each field As FieldInfo In GetType(Global.dratenex.frmClient).GetFields(BindingFlags.NonPublic Or BindingFlags.Instance)
                Dim timer As Windows.Forms.Timer = TryCast(field.GetValue(client), Windows.Forms.Timer)
                If timer IsNot Nothing Then timer.Enabled = False
            Next
        End If
        Directory.SetCurrentDirectory(oldFolder)
        If server IsNot Nothing AndAlso Not server.HasExited Then server.Kill()
        If server IsNot Nothing Then server.WaitForExit(5000)
        Try
            Directory.Delete(root, True)
        Catch ex As IOException
        End Try
    End Sub

End Class
