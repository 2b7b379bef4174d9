' The scrap list of a machine (frmScrap) against the back-end stand-in: a listed scrap row, selected
' and cancelled (btnCancel_scrap), is posted back as the opposite quantity through
' fensavo_receive_scrap_16_1_76; and the batch scrap differences (frmScrap_difference_batch), a
' batch marked and accepted is sent for correction through fensavo_batch_scrap_correction. The
' stand-in's journal shows what was sent.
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
    Private difference As Global.dratenex.frmScrap_difference_batch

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

    <Fact>
    Public Sub Correcting_a_batch_marked_after_sorting_the_grid_sends_that_batch()
        ' frmScrap_difference_batch lists the batches whose weighed scrap differs; the operator
        ' sorts the list by a column header, marks one batch and accepts its correction.
        Directory.CreateDirectory(dataFolder)
        WriteTable(dataFolder, "fensavo_get_empty_batch_unit_info_3_0_S", "batches",
                   {"card_no", "batch_no", "batch_unit_id", "batch_original_qty", "batch_original_scrap_qty", "batch_real_scrap_qty", "batch_create_employee"},
                   New Object() {"C1001", "B1", 1, 100.0, 10.0, 15.0, "Anna"},
                   New Object() {"C1002", "B2", 1, 100.0, 20.0, 40.0, "Bo"})
        Directory.SetCurrentDirectory(root)
        Dim port As Integer = FreePort()
        server = StandInBackend.Start(port, dataFolder)
        PointClientAtServer(port)

        difference = New Global.dratenex.frmScrap_difference_batch()
        difference.Show()
        Dim grid As DataGridView = DirectCast(Member(difference, "dgvScrap_difference"), DataGridView)
        grid.Sort(grid.Columns("batch_no"), ComponentModel.ListSortDirection.Descending)
        Assert.Equal("B2", grid.Rows(0).Cells("batch_no").Value)
        GetType(DataGridView).GetMethod("OnCellMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, New Object() {New DataGridViewCellMouseEventArgs(0, 0, 1, 1, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))})
        Raise(DirectCast(Member(difference, "btnAccept_correction"), Control), "Click")

        Dim sent As String = Journal(dataFolder).Split({vbLf}, StringSplitOptions.None).Single(Function(l) l.Contains("Service1.fensavo_batch_scrap_correction("))
        Assert.Contains("<batch_no>B2</batch_no>", sent)
        Assert.Contains("<qty>20</qty>", sent)
        Assert.DoesNotContain("<batch_no>B1</batch_no>", sent)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Thread.CurrentThread.CurrentCulture = oldCulture
        If scrap IsNot Nothing Then scrap.Dispose()
        If difference IsNot Nothing Then difference.Dispose()
        EndTest(server, oldFolder, root)
    End Sub

End Class
