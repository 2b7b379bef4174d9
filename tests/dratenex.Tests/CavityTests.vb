' frmCavities_maintenance (cavity reduction), created and shown as frmClient's Cavity reduction item
' does (tsbtnCavity_reduction_Click), against the back-end stand-in stubs/SoapBackend started on a
' free port with an empty data folder (every call gets an empty answer; its journal shows the calls);
' and frmClient's own cavity tab, against a copy of the shipped data folder plus the test's rows.
Imports System.Data
Imports System.IO
Imports System.Threading

<Collection("Working folder")>
Public Class CavityTests
    Implements IDisposable

    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "cavity_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private server As Process
    Private client As Global.dratenex.frmClient

    <Fact>
    Public Sub Cavity_reduction_with_no_running_order_closes_its_form_without_a_UI_thread_exception()
        Dim work As String = Path.Combine(root, "work")
        Directory.CreateDirectory(Path.Combine(root, "backend"))
        ' The pictures it opens by "\images\..." paths: the shipped ones, by both names.
        CopyShippedPictures(work)
        Directory.SetCurrentDirectory(work)
        Dim port As Integer = FreePort()
        server = StandInBackend.Start(port, Path.Combine(root, "backend"))
        PointClientAtServer(port)

        ' No running order (the stand-in's empty answer): once Load has returned, the form closes,
        ' and show_frmCavities_maintenance disposes it. One still open after 5 s is closed, and the
        ' test fails. The program sends UI thread exceptions to frmDashboard.UIThread_exception
        ' (modStart), which ends it.
        Dim errors As New List(Of Exception)
        Dim handler As ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception)
        AddHandler Application.ThreadException, handler
        Dim frmCavities As New Global.dratenex.frmCavities_maintenance
        Dim stillOpen As New System.Windows.Forms.Timer With {.Interval = 5000}
        Dim bolStill_open As Boolean = False
        Try
            frmCavities.prpMachine_id = "M1"
            frmCavities.prpCard_no = "C1"
            AddHandler stillOpen.Tick, Sub()
                                           stillOpen.Stop()
                                           bolStill_open = True
                                           frmCavities.Close()
                                       End Sub
            AddHandler frmCavities.Shown, Sub() stillOpen.Start()
            frmCavities.show_frmCavities_maintenance("demo", "dratenex", "M1", "C1")
        Finally
            stillOpen.Dispose()
            RemoveHandler Application.ThreadException, handler
        End Try

        Assert.Empty(errors)
        Assert.False(bolStill_open)
        Assert.True(frmCavities.IsDisposed)
        Assert.Contains("Service1.fensavo_get_running_order_by_card_no(company_id=", Journal(Path.Combine(root, "backend")))
    End Sub

    <Fact>
    Public Sub Open_on_the_client_cavity_tab_restarts_the_running_order_with_its_card()
        ' The running order of the machine and its tool's insert in slot 1; the open form's free
        ' insert, and the open and the restart answered with success.
        Dim data As String = Path.Combine(root, "backend")
        Dim work As String = Path.Combine(root, "work")
        CopyShippedData(data)
        Directory.CreateDirectory(work)
        Directory.SetCurrentDirectory(work)
        WriteTable(data, "fensavo_get_running_order_by_card_no", "object_running_work_order_view", {"p_order", "work_order_no", "card_no", "tool_id"}, New Object() {2001, "WO2001", "C2001", "T1"})
        For Each strFunction As String In {"get_work_order_tool_inserts", "fensavo_get_free_tool_inserts", "tool_inserts", "restart_work_order_with_new_data"}
            Dim answer As DataSet = JsonAnswer()
            If strFunction = "get_work_order_tool_inserts" Then
                Dim dtInserts As DataTable = answer.Tables.Add("object_work_order_tool_inserts_view")
                For Each strColumn As String In {"tool_id", "insert_id", "tool_description", "old_insert_id"}
                    dtInserts.Columns.Add(strColumn)
                Next
                dtInserts.Columns.Add("status", GetType(Integer))
                dtInserts.Columns.Add("insert_location", GetType(Integer))
                dtInserts.Rows.Add("T1", "I1", "Insert 1", "", 0, 1)
            ElseIf strFunction = "fensavo_get_free_tool_inserts" Then
                answer.Tables.Add("object_tool_inserts_view_free").Columns.Add("tool_id")
                answer.Tables("object_tool_inserts_view_free").Columns.Add("tool_description")
                answer.Tables("object_tool_inserts_view_free").Rows.Add("I5", "Insert 5")
            End If
            answer.WriteXml(Path.Combine(data, "fensavo_execute_json." & strFunction & ".xml"), XmlWriteMode.WriteSchema)
        Next
        Dim port As Integer = FreePort()
        server = StandInBackend.Start(port, data)
        ' Under Mono, a form disposed inside its own ShowDialog (the test above: no running order)
        ' stays the owner this thread gives new drop-downs; the client's toolbar drop-downs then
        ' throw ObjectDisposedException on the UI thread, which with no handler ends the application.
        Dim errors As New List(Of Exception)
        Dim handler As ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception)
        AddHandler Application.ThreadException, handler
        Try
            client = ShowClientAfterLogin(port, work)

            ' M2 picked in the overview grid, no work order row: no chosen card (the user settings
            ' are shared, an earlier test may have picked one).
            client.usClient.Chosen_card_no = Nothing
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(Member(Member(client, "ttOverview_table"), "gvGrid_view"), DevExpress.XtraGrid.Views.Grid.GridView)
            WaitFor(Function() view.RowCount = 2)
            view.FocusedRowHandle = Enumerable.Range(0, view.RowCount).Single(Function(h) CStr(view.GetRowCellValue(h, "machine_id")) = "M2")
            DirectCast(Member(client, "tabClient"), TabControl).SelectedTab = DirectCast(Member(client, "tabpCavity_reduction"), TabPage)
            Raise(DirectCast(Member(client, "gpbCavity_reduction1"), Control), "Click")

            ' The open form: the free insert chosen and saved; the restart's message box closed.
            Dim bolSaved As Boolean = False
            Dim user As New Windows.Forms.Timer With {.Interval = 200}
            AddHandler user.Tick, Sub()
                                      For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.Visible AndAlso o.Modal).ToList()
                                          Dim frmOpen As Global.dratenex.frmCavity_reduction_open = TryCast(f, Global.dratenex.frmCavity_reduction_open)
                                          If frmOpen Is Nothing Then
                                              f.Close()
                                          ElseIf Not bolSaved Then
                                              bolSaved = True
                                              DirectCast(Member(frmOpen, "cmbInsert_id"), ComboBox).SelectedIndex = 0
                                              frmOpen.BeginInvoke(New Action(AddressOf DirectCast(Member(frmOpen, "btnSave"), Button).PerformClick))
                                          End If
                                      Next
                                  End Sub
            user.Start()
            Raise(DirectCast(Member(client, "btnCavity_reduction_open"), Control), "Click")
            user.Stop()
        Finally
            RemoveHandler Application.ThreadException, handler
        End Try

        Assert.All(errors, Sub(ex) Assert.IsType(Of ObjectDisposedException)(ex))
        Assert.Contains("Service1.fensavo_execute_json(company_id=""1"", company_key=""standin-key-1"", session_id=""0"", function_name=""restart_work_order_with_new_data"", json_data=""{""feature"":""cavity_reduction"",""card_no"":""C2001"",""machine_id"":""M2""}"")", Journal(data))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        HideClient(client)
        EndTest(server, oldFolder, root)
    End Sub

End Class
