' The fensavo_ex mode's eject job (frmFensavo_ex, job tabpEject_palette in fensavo_ex_ini.txt),
' against the back-end stand-in with a known pallet in its data folder and an out reader on
' 127.0.0.1:4001 that first reports no pallet ("N") and then the pallet's tag.
Imports System.Data
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

<Collection("Working folder")>
Public Class ExEjectTests
    Implements IDisposable

    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "exeject_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFolder As String = Path.Combine(root, "backend")
    Private ReadOnly workFolder As String = Path.Combine(root, "work")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly reader As New TcpListener(IPAddress.Loopback, 4001)
    Private server As Process
    Private ex As Global.dratenex.frmFensavo_ex

    <Fact>
    Public Sub An_arriving_pallet_s_history_is_sent_with_its_RFID()
        Dim palettes As New DataSet("NewDataSet")
        Dim view As DataTable = palettes.Tables.Add("fensavo_ex_palettes_view")
        For Each column As String In {"type_id", "type_description", "part_no", "melt_batch", "prod_machine", "card_no", "next_op", "next_op_description", "order_no"}
            view.Columns.Add(column, GetType(String))
        Next
        view.Columns.Add("qty", GetType(Integer))
        view.Columns.Add("op_no", GetType(Integer))
        view.Rows.Add("12", "Euro", "P-100", "MB1", "M1", "C1001", "M2", "Lathe", "WO1001", 40, 10)
        StartEject(palettes)

        WaitFor(Function() Journal(dataFolder).Contains("fensavo_ex_save_palette_history"), 60)
        Assert.Contains("Service1.fensavo_ex_save_palette_history(company_id=""1"", company_key=""standin-key-1"", type_id=""12"", RFID=""E0047"", status=""out"", order_no=""WO1001""", Journal(dataFolder))
    End Sub

    <Theory>
    <InlineData("empty", "Tom palett!")>
    <InlineData("raw", "Obearbetade kuts!")>
    Public Sub An_empty_pallet_or_one_with_raw_kuts_is_not_approved(status As String, message As String)
        Dim palettes As New DataSet("NewDataSet")
        Dim view As DataTable = palettes.Tables.Add("fensavo_ex_palettes_view")
        For Each column As String In {"type_id", "type_description", "status", "part_no", "melt_batch", "prod_machine", "card_no", "next_op", "next_op_description", "order_no"}
            view.Columns.Add(column, GetType(String))
        Next
        view.Columns.Add("qty", GetType(Integer))
        view.Columns.Add("op_no", GetType(Integer))
        view.Rows.Add("12", "Euro", status, "P-100", "MB1", "M1", "C1001", "M2", "Lathe", "WO1001", 40, 10)
        StartEject(palettes)

        Dim label As Control = DirectCast(Member(ex, "lblEject_palette_message"), Control)
        WaitFor(Function() label.Text <> "" AndAlso label.Text <> "Message", 60)
        Assert.Equal(message, label.Text)
        Assert.Equal(Color.Red, label.BackColor)
    End Sub

    ''' <summary>
    ''' The eject job started on the pallet view given (the back-end's answer to fensavo_ex_palettes)
    ''' and melt batch MB1, with the out reader on 127.0.0.1:4001.
    ''' </summary>
    Private Sub StartEject(palettes As DataSet)
        Directory.CreateDirectory(dataFolder)
        palettes.WriteXml(Path.Combine(dataFolder, "fensavo_ex_palettes.xml"), XmlWriteMode.WriteSchema)
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_ex_palettes_melt_batch.txt"), "MB1")
        Directory.CreateDirectory(workFolder)
        File.WriteAllLines(Path.Combine(workFolder, "fensavo_ex_ini.txt"), {"1", "standin-key-1", "tabpEject_palette", "127.0.0.1", "127.0.0.1"})
        CopyShippedPictures(workFolder)
        Directory.SetCurrentDirectory(workFolder)
        Dim port As Integer = FreePort()
        server = StandInBackend.Start(port, dataFolder)
        PointClientAtServer(port)

        ' The out reader: each read sends "S" and gets a line ending CR LF; the first says no pallet.
        reader.Start()
        Dim reads As Integer = 0
        Dim answer As New Threading.Thread(
            Sub()
                Try
                    Do
                        Using tcp As TcpClient = reader.AcceptTcpClient()
                            tcp.GetStream().Read(New Byte(15) {}, 0, 16)
                            Dim line As Byte() = Text.Encoding.ASCII.GetBytes(If(reads = 0, "N", "E0047") & vbCrLf)
                            tcp.GetStream().Write(line, 0, line.Length)
                            reads += 1
                        End Using
                    Loop
                Catch stopped As SocketException
                End Try
            End Sub)
        answer.IsBackground = True
        answer.Start()

        Dim modStart As Type = GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.modStart", True)
        modStart.GetField("frmSplash").SetValue(Nothing, New Global.dratenex.SplashScreen1())
        UiThread.UseThisThread()
        ex = New Global.dratenex.frmFensavo_ex()
        ex.Show()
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
