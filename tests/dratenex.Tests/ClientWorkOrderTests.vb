' frmClient's work order tab against the back-end stand-in stubs/SoapBackend (started on a free
' port with a copy of its shipped data folder, to which the test adds its orders; its journal shows
' the calls the client made): the planned list of the chosen machine and the start of one of its
' orders from the tab's side toolbar.
' The form's members are Friend or Private, so they are reached by reflection. The client works in
' a temp folder of its own that gets a placeholder for each image it asks for.
Imports System.Data
Imports System.Diagnostics
Imports System.IO

<Collection("Working folder")>
Public Class ClientWorkOrderTests
    Implements IDisposable

    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "clientworkorder_" & Guid.NewGuid().ToString("N"))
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
        StartClient()
        client.usClient.Chosen_machine_id = "M7"

        Click(client, "tsbtnWork_order")

        ' The planned list shows the back-end's planned orders of machine M7.
        Dim list As Object = Member(client, "ucPlanned_wo")
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(Member(list, "gvOrders"), DevExpress.XtraGrid.Views.Grid.GridView)
        WaitFor(Function() view.RowCount = 2)
        Assert.Equal(New String() {"WO-5001", "WO-5002"}, Enumerable.Range(0, 2).Select(Function(h) CStr(view.GetRowCellValue(h, "work_order"))).ToArray())
        Assert.True(DirectCast(list, Control).Visible)
        Assert.Contains("Service1.fensavo_get_planned_orders_machine_16_1_62(company_id=""1"", company_key=""standin-key-1"", machine_id=""M7"", ", Journal(dataFolder))

        ' The second order chosen and started on M7.
        view.FocusedRowHandle = 1
        Click(client, "tsbtnStart_work_order")

        Dim start As String = Journal(dataFolder).Split(ChrW(10)).Single(Function(l) l.Contains("function_name=""start_work_order"""))
        Assert.Contains("M7", start)
        Assert.Contains("C-5002", start)
    End Sub

    Private Sub StartClient()
        server = StandInBackend.Start(port, dataFolder)
        client = StandInBackend.ShowClientAfterLogin(port, workFolder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        HideClient(client)
        EndTest(server, oldFolder, root)
    End Sub

    <Fact>
    Public Sub A_new_order_of_a_part_with_eleven_operations_saves_the_quantity_edited_on_its_first_row()
        WriteTable(dataFolder, "fensavo_get_machine_list_3_0", "object_machines", {"object_no"}, {"M2"})
        WriteTable(dataFolder, "fensavo_get_parts_info_part_no_3_0_R", "object_parts",
                   {"part_description", "op_no", "machine_id", "op_name", "planned_setup_time", "planned_unit_time", "capacity_factor", "quantity_per_cycle"},
                   Enumerable.Range(1, 11).Select(Function(n) New Object() {"Bracket", n * 10, "M2", "Op " & n, 1.0, 2.0, 1.0, 1.0}).ToArray())
        StartClient()
        client.usClient.Chosen_machine_id = "M2"
        Click(client, "tsbtnWork_order")
        Click(client, "tsbtnCreate_work_order")
        Dim planned As Global.dratenex.frmPlanned_order = DirectCast(Member(client, "frmPlanned_wo"), Global.dratenex.frmPlanned_order)
        DirectCast(Member(planned, "txtPlanned_order_work_order_no"), Control).Text = "WO-7001"
        DirectCast(Member(planned, "txtPlanned_order_part_no"), Control).Text = "P-100"
        DirectCast(Member(planned, "txtPlanned_order_part_quantity"), Control).Text = "5"
        DirectCast(Member(planned, "btnPlanned_order_create_operation"), Button).PerformClick()
        ' The operator plans 7 on the first operation instead of the order's 5.
        DirectCast(Member(planned, "txtPlanned_order_operation_planned_qty1"), Control).Text = "7"

        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.GetType().Name = "MessageBoxForm").ToList()
                                       f.Close()
                                   Next
                               End Sub
        timer.Start()
        DirectCast(Member(planned, "btnPlanned_order_create"), Button).PerformClick()
        timer.Stop()
        planned.Close()

        Dim save As String = Journal(dataFolder).Split(ChrW(10)).Single(Function(l) l.Contains("fensavo_save_planned_workorder_16_1_44"))
        Assert.Contains("<op_number>10</op_number>", save)
        Assert.Contains("<planned_op_qty>7</planned_op_qty>", save)
    End Sub

    <Fact>
    Public Sub A_new_order_and_an_edited_one_save_the_planned_end_of_their_operation()
        WriteTable(dataFolder, "fensavo_get_machine_list_3_0", "object_machines", {"object_no"}, {"M2"})
        WriteTable(dataFolder, "fensavo_get_parts_info_part_no_3_0_R", "object_parts",
                   {"part_description", "op_no", "machine_id", "op_name", "planned_setup_time", "planned_unit_time", "capacity_factor", "quantity_per_cycle"},
                   {"Bracket", 10, "M2", "Press", 1.0, 2.0, 1.0, 1.0})
        WriteTable(dataFolder, "fensavo_get_planned_orders_machine_16_1_62", "object_planned_orders", {"work_order", "card_no", "part_no", "planned_op_qty"}, {"WO-8001", "C-8001", "P-100", 50.0})
        WriteTable(dataFolder, "fensavo_get_planned_work_order_details_work_order_no", "object_planned_work_order",
                   {"card_no", "work_order_no", "part_no", "part_description", "planned_op_qty", "planned_start_time", "op_number", "machine_id", "op_description", "planned_setup_time", "plan_cycle_time", "capacity_factor", "planned_end_time", "man_factor_setup", "man_factor_run"},
                   {"C-8001", "WO-8001", "P-100", "Bracket", 50.0, New Date(2030, 6, 3, 8, 0, 0), 10, "M2", "Press", 1.0, 2.0, 1.0, New Date(2030, 6, 5, 15, 30, 0), 0.0, 0.0})
        StartClient()
        client.usClient.Chosen_machine_id = "M2"
        Click(client, "tsbtnWork_order")
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.GetType().Name = "MessageBoxForm").ToList()
                                       f.Close()
                                   Next
                               End Sub
        timer.Start()

        ' A new order planned from 1 May 2030 to 8 May 2030 16:30.
        Click(client, "tsbtnCreate_work_order")
        Dim planned As Global.dratenex.frmPlanned_order = DirectCast(Member(client, "frmPlanned_wo"), Global.dratenex.frmPlanned_order)
        DirectCast(Member(planned, "txtPlanned_order_work_order_no"), Control).Text = "WO-7002"
        DirectCast(Member(planned, "txtPlanned_order_part_no"), Control).Text = "P-100"
        DirectCast(Member(planned, "txtPlanned_order_part_quantity"), Control).Text = "5"
        DirectCast(Member(planned, "dtpStart_date"), DateTimePicker).Value = New Date(2030, 5, 1)
        DirectCast(Member(planned, "dtpStop_date"), DateTimePicker).Value = New Date(2030, 5, 8)
        DirectCast(Member(planned, "teStop_time"), DevExpress.XtraEditors.TimeEdit).EditValue = New Date(2030, 5, 8, 16, 30, 0)
        DirectCast(Member(planned, "btnPlanned_order_create_operation"), Button).PerformClick()
        DirectCast(Member(planned, "btnPlanned_order_create"), Button).PerformClick()
        planned.Close()

        ' The planned order WO-8001, planned to end 5 June 2030 15:30, saved again unchanged.
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(Member(Member(client, "ucPlanned_wo"), "gvOrders"), DevExpress.XtraGrid.Views.Grid.GridView)
        WaitFor(Function() view.RowCount = 1)
        view.FocusedRowHandle = 0
        Click(client, "tsbtnEdit_work_order")
        planned = DirectCast(Member(client, "frmPlanned_wo"), Global.dratenex.frmPlanned_order)
        DirectCast(Member(planned, "btnPlanned_order_update"), Button).PerformClick()
        timer.Stop()
        planned.Close()

        Dim lines As String() = Journal(dataFolder).Split(ChrW(10))
        Assert.Contains("<planned_end_time>2030-05-08 16:30:00</planned_end_time>", lines.Single(Function(l) l.Contains("fensavo_save_planned_workorder_16_1_44")))
        Assert.Contains("<planned_end_time>2030-06-05 15:30:00</planned_end_time>", lines.Single(Function(l) l.Contains("fensavo_update_planned_work_order_16_1_44")))
    End Sub

End Class
