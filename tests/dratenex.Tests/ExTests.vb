' The fensavo_ex mode (frmFensavo_ex) as modStart starts it, from its start file fensavo_ex_ini.txt
' in a working folder of its own, against the back-end stand-in stubs/SoapBackend on a free port
' with a planned material in its data folder. The form's controls are Friend members, reached by
' reflection; each click is raised on the control itself (its protected OnClick).
Imports System.Data
Imports System.IO

<Collection("Working folder")>
Public Class ExTests
    Implements IDisposable

    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "ex_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFolder As String = Path.Combine(root, "backend")
    Private ReadOnly workFolder As String = Path.Combine(root, "work")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private server As Process
    Private ex As Global.dratenex.frmFensavo_ex
    Private ReadOnly reader As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 4001)

    <Fact>
    Public Sub Ex_from_its_start_file_stays_up_past_its_timers_and_saves_a_picking()
        Directory.CreateDirectory(dataFolder)
        Dim planned As New DataSet("NewDataSet")
        Dim list As DataTable = planned.Tables.Add("fensavo_ex_planned_material_list")
        For Each column As String In {"company_id", "palett", "prod_order", "material_no", "material_description", "melt_batch", "prod_batch"}
            list.Columns.Add(column, GetType(String))
        Next
        list.Columns.Add("qty_demand", GetType(Double))
        list.Columns.Add("batch_qty", GetType(Double))
        list.Columns.Add("demand_date", GetType(Date)).DateTimeMode = DataSetDateTime.Unspecified
        list.Rows.Add("1", "12, Euro", "T100", "MAT1", "Kuts 50", "", "", 40, 0, Date.Today)
        planned.WriteXml(Path.Combine(dataFolder, "fensavo_ex_planned_material_list.xml"), XmlWriteMode.WriteSchema)
        Directory.CreateDirectory(workFolder)
        File.WriteAllLines(Path.Combine(workFolder, "fensavo_ex_ini.txt"), {"1", "standin-key-1", "tabpInput_kuts_ongoing"})
        CopyShippedPictures(workFolder)
        Directory.SetCurrentDirectory(workFolder)
        Dim port As Integer = FreePort()
        server = StandInBackend.Start(port, dataFolder)
        PointClientAtServer(port)

        ' As modStart's fensavo_ex branch: the splash it made first, then the form.
        Dim modStart As Type = GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.modStart", True)
        modStart.GetField("frmSplash").SetValue(Nothing, New Global.dratenex.SplashScreen1())
        UiThread.UseThisThread()
        ex = New Global.dratenex.frmFensavo_ex()
        ex.Show()
        ' Past the designer's timers: the demand list's (5 s) and the warnings' (15 s).
        Pump(17)
        Assert.False(ex.IsDisposed)

        ' New order material, Starta on the planned row, then the picking with its three values.
        Click("btnInput_kuts_ongoing_new_order_material")
        Click("btnInput_kuts_list_start")
        DirectCast(Ctl("txtInput_kuts_new_material_all_melt_batch"), TextBox).Text = "MB7"
        DirectCast(Ctl("txtInput_kuts_new_material_all_prod_batch"), TextBox).Text = "PB3"
        DirectCast(Ctl("txtInput_kuts_new_material_all_qty"), TextBox).Text = "12"
        Click("btnInput_kuts_new_material_all_start")

        Assert.Contains("Service1.fensavo_ex_save_picking_material(company_id=""1"", company_key=""standin-key-1"", pick_location=""1"", type_id=""12"", prod_order=""T100"", material_no=""MAT1"", material_description=""Kuts 50"", melt_batch=""MB7"", prod_batch=""PB3"", batch_qty=""12""", Journal(dataFolder))
    End Sub

    <Fact>
    Public Sub Ex_eject_saves_the_arriving_pallet_under_its_tag_not_under_a_read_error()
        Directory.CreateDirectory(dataFolder)
        WriteTable(dataFolder, "fensavo_ex_palettes", "fensavo_ex_palettes_view",
                   {"type_id", "type_description", "part_no", "melt_batch", "prod_machine", "card_no", "next_op", "next_op_description", "order_no", "qty", "op_no"},
                   New Object() {"12", "Euro", "P-100", "MB1", "M1", "C1001", "M2", "Lathe", "WO1001", 40, 10})
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_ex_palettes_melt_batch.txt"), "MB1")
        Directory.CreateDirectory(workFolder)
        File.WriteAllLines(Path.Combine(workFolder, "fensavo_ex_ini.txt"), {"1", "standin-key-1", "tabpEject_palette", "127.0.0.1", "127.0.0.1"})
        CopyShippedPictures(workFolder)
        Directory.SetCurrentDirectory(workFolder)
        Dim port As Integer = FreePort()
        server = StandInBackend.Start(port, dataFolder)
        PointClientAtServer(port)

        ' The out reader: no pallet, then the pallet's tag once without its CR (a read error), then
        ' the tag as it should come.
        reader.Start()
        Dim answer As New Threading.Thread(
            Sub()
                Try
                    For Each line As String In {"N" & vbCrLf, "E0047" & vbLf}.Concat(Enumerable.Repeat("E0047" & vbCrLf, 100))
                        Using tcp As Net.Sockets.TcpClient = reader.AcceptTcpClient()
                            tcp.GetStream().Read(New Byte(15) {}, 0, 16)
                            tcp.GetStream().Write(Text.Encoding.ASCII.GetBytes(line), 0, line.Length)
                        End Using
                    Next
                Catch stopped As Net.Sockets.SocketException
                End Try
            End Sub)
        answer.IsBackground = True
        answer.Start()

        Dim modStart As Type = GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.modStart", True)
        modStart.GetField("frmSplash").SetValue(Nothing, New Global.dratenex.SplashScreen1())
        UiThread.UseThisThread()
        ex = New Global.dratenex.frmFensavo_ex()
        ex.Show()

        WaitFor(Function() Journal(dataFolder).Contains("fensavo_ex_save_palette_history"), 120)
        Assert.Contains("fensavo_ex_save_palette_history(company_id=""1"", company_key=""standin-key-1"", type_id=""12"", RFID=""E0047""", Journal(dataFolder))
    End Sub

    <Fact>
    Public Sub A_scanned_N_or_S_code_does_not_hold_up_the_scans_after_it()
        UiThread.UseThisThread()
        ex = New Global.dratenex.frmFensavo_ex()
        ' Each scan is its characters and a carriage return: an N code, an S code, then a quantity.
        For Each key As Char In "N1001" & vbCr & "S20" & vbCr & "Q5" & vbCr
            ex.TrapKey(key)
        Next
        Assert.Equal("5", Ctl("txtInput_kuts_new_material_all_qty").Text)
    End Sub

    <Fact>
    Public Sub A_scanned_batch_and_quantity_are_saved_without_their_prefix_letters()
        Directory.CreateDirectory(dataFolder)
        WriteTable(dataFolder, "fensavo_ex_planned_material_list", "fensavo_ex_planned_material_list",
                   {"company_id", "palett", "prod_order", "material_no", "material_description", "melt_batch", "prod_batch", "qty_demand", "batch_qty", "demand_date"},
                   New Object() {"1", "12, Euro", "T100", "MAT1", "Kuts 50", "", "", 40.0, 0.0, Date.Today})
        Directory.CreateDirectory(workFolder)
        File.WriteAllLines(Path.Combine(workFolder, "fensavo_ex_ini.txt"), {"1", "standin-key-1", "tabpInput_kuts_ongoing"})
        CopyShippedPictures(workFolder)
        Directory.SetCurrentDirectory(workFolder)
        Dim port As Integer = FreePort()
        server = StandInBackend.Start(port, dataFolder)
        PointClientAtServer(port)
        GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.modStart", True).GetField("frmSplash").SetValue(Nothing, New Global.dratenex.SplashScreen1())
        UiThread.UseThisThread()
        ex = New Global.dratenex.frmFensavo_ex()
        ex.Show()

        ' The planned row started, then its batch (H code) and quantity (Q code) scanned.
        Click("btnInput_kuts_ongoing_new_order_material")
        Click("btnInput_kuts_list_start")
        DirectCast(Ctl("txtInput_kuts_new_material_all_melt_batch"), TextBox).Text = "MB7"
        For Each key As Char In "HPB3" & vbCr & "Q12" & vbCr
            ex.TrapKey(key)
        Next
        ' A refused input is told in a message box.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.GetType().Name = "MessageBoxForm").ToList()
                                       f.Close()
                                   Next
                               End Sub
        timer.Start()
        Click("btnInput_kuts_new_material_all_start")
        timer.Stop()

        Assert.Contains("melt_batch=""MB7"", prod_batch=""PB3"", batch_qty=""12""", Journal(dataFolder))
    End Sub

    ' TCPServer.TCPListen, the module's echo server: a client that resets its connection ends its
    ' own session, and the next client is still answered.
    <Fact>
    Public Sub The_echo_listener_answers_the_next_client_after_one_resets_its_connection()
        Directory.CreateDirectory(workFolder)
        Directory.SetCurrentDirectory(workFolder)
        Dim port As Integer = FreePort()
        Dim listen As Reflection.MethodInfo = GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.TCPServer", True).GetMethod("TCPListen")
        Dim listener As New Threading.Thread(Sub() listen.Invoke(Nothing, New Object() {Net.IPAddress.Loopback, port})) With {.IsBackground = True}
        listener.Start()
        Dim first As Net.Sockets.TcpClient = Nothing
        WaitFor(Function()
                    Try
                        first = New Net.Sockets.TcpClient("127.0.0.1", port)
                        Return True
                    Catch e As Net.Sockets.SocketException
                        Return False
                    End Try
                End Function, 10)
        first.GetStream().Write(Text.Encoding.ASCII.GetBytes("abc"), 0, 3)
        first.LingerState = New Net.Sockets.LingerOption(True, 0)
        first.Close()
        Threading.Thread.Sleep(500)

        Using second As New Net.Sockets.TcpClient("127.0.0.1", port)
            second.ReceiveTimeout = 300000
            second.GetStream().Write(Text.Encoding.ASCII.GetBytes("hello"), 0, 5)
            Dim reply(15) As Byte
            Dim n As Integer = second.GetStream().Read(reply, 0, reply.Length)
            Assert.Equal("HELLO", Text.Encoding.ASCII.GetString(reply, 0, n))
        End Using
        ' The listener never returns of itself: it is ended while its log still goes to this test's folder.
        listener.Abort()
        listener.Join(10000)
    End Sub

    Private Function Ctl(name As String) As Control
        Return DirectCast(Member(ex, name), Control)
    End Function

    Private Sub Click(name As String)
        Raise(Ctl(name), "Click")
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The form stays undisposed (its Disposed handler ends the application): hidden, with its
        ' timers stopped once its reader worker is done (its end starts the poll timer again).
        If ex IsNot Nothing Then
            ex.Hide()
            Dim worker As ComponentModel.BackgroundWorker = DirectCast(Member(ex, "bgwFensavo_ex"), ComponentModel.BackgroundWorker)
            WaitFor(Function() Not worker.IsBusy, 30)
            Dim components As ComponentModel.IContainer = DirectCast(Member(ex, "components"), ComponentModel.IContainer)
            For Each timer As Windows.Forms.Timer In components.Components.OfType(Of Windows.Forms.Timer)()
                timer.Stop()
            Next
        End If
        reader.Stop()
        EndTest(server, oldFolder, root)
    End Sub

End Class
