' frmClient's process value items on the overview's side toolbar, against the back-end stand-in
' stubs/SoapBackend (a copy of its shipped data folder plus the answers the test writes; its journal
' shows the calls the client made): a machine is chosen by focusing its row in the overview grid, as
' a user's click does, and the items open frmShow_process_values for it. Also frmProcess_data_live's
' list of a machine's processes.
Imports System.Data
Imports System.IO

<Collection("Working folder")>
Public Class ClientProcessValuesTests
    Implements IDisposable

    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "clientprocess_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFolder As String = Path.Combine(root, "backend")
    Private ReadOnly workFolder As String = Path.Combine(root, "work")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly port As Integer = FreePort()
    Private server As Process
    Private client As Global.dratenex.frmClient
    Private ReadOnly modShared As Type = GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.modShared", True)

    Public Sub New()
        CopyShippedData(dataFolder)
        Directory.CreateDirectory(workFolder)
        Directory.SetCurrentDirectory(workFolder)
    End Sub

    <Fact>
    Public Sub The_overview_items_open_the_process_values_of_the_chosen_machine_and_its_running_order()
        ' The machine's running order, and its process values with the header the form shows.
        Dim order As New DataSet("NewDataSet")
        Dim running As DataTable = order.Tables.Add("object_running_work_order_view")
        running.Columns.Add("p_order", GetType(Integer))
        running.Columns.Add("work_order_no", GetType(String))
        running.Columns.Add("card_no", GetType(String))
        running.Rows.Add(2001, "WO2001", "C2001")
        order.WriteXml(Path.Combine(dataFolder, "fensavo_get_running_order_by_card_no.xml"), XmlWriteMode.WriteSchema)
        Dim values As New DataSet("NewDataSet")
        values.Tables.Add("process_values").Columns.Add("value", GetType(Double))
        values.Tables(0).Rows.Add(71.5)
        values.Tables.Add("process_values_display").Columns.Add("temperature", GetType(Double))
        values.Tables(1).Rows.Add(71.5)
        Dim header As DataTable = values.Tables.Add("header_info")
        header.Columns.Add("work_order_no", GetType(String))
        header.Columns.Add("part_no", GetType(String))
        header.Columns.Add("part_description", GetType(String))
        header.Rows.Add("WO2001", "P-210", "Cover")
        values.WriteXml(Path.Combine(dataFolder, "fensavo_get_process_values_for_display_3_0_T.xml"), XmlWriteMode.WriteSchema)
        StartClient()

        ' Machine M2 chosen in the overview grid.
        Dim table As Object = Member("ttOverview_table")
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(StandInBackend.Member(table, "gvGrid_view"), DevExpress.XtraGrid.Views.Grid.GridView)
        WaitFor(Function() view.RowCount = 2)
        view.FocusedRowHandle = Enumerable.Range(0, view.RowCount).Single(Function(h) CStr(view.GetRowCellValue(h, "machine_id")) = "M2")
        Assert.Equal("M2", client.usClient.Chosen_machine_id)

        ' The order analysis: M2's running order, then its card's values, in frmShow_process_values.
        Dim shown As List(Of Form) = CloseNextDialog()
        DirectCast(Member("tsbtnProcess_values_analysis_order"), ToolStripItem).PerformClick()
        Dim calls As String = Journal()
        Assert.Contains("Service1.fensavo_get_running_order_by_card_no(company_id=""1"", company_key=""standin-key-1"", machine_id=""M2"", ", calls)
        Assert.Contains("Service1.fensavo_get_process_values_for_display_3_0_T(company_id=""1"", company_key=""standin-key-1"", machine_id=""M2"", card_no=""C2001"", username=""demo"")", calls)
        Assert.IsType(Of Global.dratenex.frmShow_process_values)(shown.Single())

        ' The machine's values of today: M2 with no order's card.
        shown = CloseNextDialog()
        DirectCast(Member("tsmiOverview_dep_process_details_machine_today"), ToolStripItem).PerformClick()
        Assert.Contains("Service1.fensavo_get_process_values_for_display_3_0_T(company_id=""1"", company_key=""standin-key-1"", machine_id=""M2"", card_no="""", username=""demo"")", Journal())
        Assert.IsType(Of Global.dratenex.frmShow_process_values)(shown.Single())
    End Sub

    <Fact>
    Public Sub A_machine_without_values_is_refused_with_a_message_and_its_values_open_once_it_has_some()
        StartClient()

        ' Machine M2 chosen in the overview grid.
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(StandInBackend.Member(Member("ttOverview_table"), "gvGrid_view"), DevExpress.XtraGrid.Views.Grid.GridView)
        WaitFor(Function() view.RowCount = 2)
        view.FocusedRowHandle = Enumerable.Range(0, view.RowCount).Single(Function(h) CStr(view.GetRowCellValue(h, "machine_id")) = "M2")

        ' No values of M2 today (the stand-in's empty answer): the refusal's message box, and the
        ' form closes.
        Dim shown As List(Of Form) = CloseNextDialog()
        DirectCast(Member("tsmiOverview_dep_process_details_machine_today"), ToolStripItem).PerformClick()
        Assert.IsNotType(Of Global.dratenex.frmShow_process_values)(shown.Single())
        Assert.Empty(Application.OpenForms.OfType(Of Global.dratenex.frmShow_process_values)())

        ' Then M2 has values: the same item shows them.
        Dim values As New DataSet("NewDataSet")
        values.Tables.Add("process_values").Columns.Add("value", GetType(Double))
        values.Tables(0).Rows.Add(71.5)
        values.Tables.Add("process_values_display").Columns.Add("temperature", GetType(Double))
        values.Tables(1).Rows.Add(71.5)
        Dim header As DataTable = values.Tables.Add("header_info")
        header.Columns.Add("work_order_no", GetType(String))
        header.Columns.Add("part_no", GetType(String))
        header.Columns.Add("part_description", GetType(String))
        header.Rows.Add("WO2001", "P-210", "Cover")
        values.WriteXml(Path.Combine(dataFolder, "fensavo_get_process_values_for_display_3_0_T.xml"), XmlWriteMode.WriteSchema)
        shown = CloseNextDialog()
        DirectCast(Member("tsmiOverview_dep_process_details_machine_today"), ToolStripItem).PerformClick()
        Assert.IsType(Of Global.dratenex.frmShow_process_values)(shown.Single())
    End Sub

    ''' <summary>
    ''' Closes the next modal dialog shown (the items' process values, or a refusal's message box),
    ''' which the list then holds.
    ''' </summary>
    Private Function CloseNextDialog() As List(Of Form)
        Dim shown As New List(Of Form)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso f.Modal)
                                   If dialog Is Nothing Then Return
                                   timer.Stop()
                                   shown.Add(dialog)
                                   dialog.Close()
                               End Sub
        timer.Start()
        Return shown
    End Function

    Private Sub StartClient()
        server = StandInBackend.Start(port, dataFolder)
        client = StandInBackend.ShowClientAfterLogin(port, workFolder)
    End Sub

    Private Function Member(name As String) As Object
        Return StandInBackend.Member(client, name)
    End Function

    Private Function Journal() As String
        Return StandInBackend.Journal(dataFolder)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        HideClient(client)
        EndTest(server, oldFolder, root)
    End Sub

    <Fact>
    Public Sub The_live_process_list_keeps_the_processes_after_one_without_an_address()
        ' The machine's process addresses, the first of them without one.
        WriteTable(dataFolder, "fensavo_get_process_values_address", "process_values_address", {"process_address", "no_of_decimals"},
                   New Object() {DBNull.Value, 1}, New Object() {"PLC1.Temperature", 1}, New Object() {"PLC1.Pressure", 2})
        server = StandInBackend.Start(port, dataFolder)
        PointClientAtServer(port)

        ' The live process values of M2 (its own proxy, at the stand-in), as its worker loads their
        ' names.
        Dim live As New Global.dratenex.frmProcess_data_live("1", "standin-key-1", "M2")
        DirectCast(StandInBackend.Member(live, "objws"), Global.Service1).Url = DirectCast(modShared.GetField("objws").GetValue(Nothing), Global.Service1).Url
        GetType(Global.dratenex.frmProcess_data_live).GetMethod("get_process_names", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(live, Nothing)

        ' The row without an address is left out; the processes after it are listed.
        Assert.Contains("Service1.fensavo_get_process_values_address(company_id=""1"", company_key=""standin-key-1"", machine_id=""M2"")", Journal())
        Assert.Equal(New String() {"PLC1.Temperature", "PLC1.Pressure"}, live.lstProcess_list.Select(Function(p) p.strName).ToArray())
        live.Dispose()
    End Sub

End Class
