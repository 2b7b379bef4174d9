' The scrap list of a machine (frmScrap) against the back-end stand-in: a listed scrap row, selected
' and cancelled (btnCancel_scrap), is posted back as the opposite quantity through
' fensavo_receive_scrap_16_1_76. The stand-in's journal shows what was sent.
Imports System.Globalization
Imports System.IO
Imports System.Threading

<Collection("Working folder")>
Public Class ScrapTests
    Implements IDisposable

    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "scrap_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFolder As String = Path.Combine(root, "backend")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly oldCulture As CultureInfo = Thread.CurrentThread.CurrentCulture
    Private server As Process
    Private scrap As Global.dratenex.frmScrap

    <Fact>
    Public Sub Cancelling_a_fractional_scrap_row_on_a_dot_decimal_machine_posts_the_same_quantity_back()
        Directory.CreateDirectory(dataFolder)
        WriteTable(dataFolder, "fensavo_get_scrap_history_from_client_16_1_80", "scrap",
                   {"trans_time", "scrap_qty", "good_qty", "work_order_no", "part_no", "part_description", "scrap_reason", "description", "employee", "note", "card_no"},
                   New Object() {New Date(2024, 3, 1, 8, 0, 0), 2.5, 10.0, "WO1001", "P-100", "Bracket", "K1", "Crack", "", "", "C1001"})
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_receive_scrap_16_1_76.txt"), "OK")
        Directory.SetCurrentDirectory(root)
        Dim port As Integer = FreePort()
        server = StandInBackend.Start(port, dataFolder)
        PointClientAtServer(port)
        ' A machine whose culture writes 2.5 with a dot.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")

        scrap = New Global.dratenex.frmScrap()
        scrap.strMachine = "M1"
        scrap.load_scraps()
        DirectCast(Member(scrap, "gvScrap"), DevExpress.XtraGrid.Views.Grid.GridView).SelectRow(0)
        Raise(DirectCast(Member(scrap, "btnCancel_scrap"), Control), "Click")

        Dim sent As String = Journal(dataFolder).Split({vbLf}, StringSplitOptions.None).Single(Function(l) l.Contains("Service1.fensavo_receive_scrap_16_1_76("))
        Assert.Contains("scrap_qty=""-2.5""", sent)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Thread.CurrentThread.CurrentCulture = oldCulture
        If scrap IsNot Nothing Then scrap.Dispose()
        EndTest(server, oldFolder, root)
    End Sub

End Class
