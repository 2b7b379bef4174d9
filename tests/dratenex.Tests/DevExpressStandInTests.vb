' What the client shows and writes through the DevExpress stand-ins (stubs/DevExpress): a grid of
' the client bound to rows draws their texts, and a report run as the scheduler runs it writes a
' PDF of its rows. Both work in a temp folder of their own as working folder (the client reads its
' files and writes its logs there); the report runs against the back-end stand-in (stubs/SoapBackend)
' started on a free port with a copy of its shipped data folder and the report's rows.
Imports System.Data
Imports System.IO
Imports System.Reflection

<Collection("Working folder")>
Public Class DevExpressStandInTests
    Implements IDisposable

    Private Shared ReadOnly client As Assembly = GetType(Global.dratenex.Server_Item).Assembly
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "devexpress_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private server As Process
    Private form As Form

    Public Sub New()
        Directory.CreateDirectory(root)
        Directory.SetCurrentDirectory(root)
    End Sub

    <Fact>
    Public Sub Server_list_grid_draws_the_texts_of_its_two_rows()
        ' frmServer_items lists the lines of fensavo_server_addresses.txt in a grid whose columns
        ' come from its table (the selected flag hidden).
        File.WriteAllLines(Path.Combine(root, "fensavo_server_addresses.txt"), {"http://a.example&Server A&True&1", "http://b.example&Server B&False&2"})
        form = New Global.dratenex.frmServer_items()
        form.Show()
        Application.DoEvents()

        Dim grid As DataGridView = form.Controls.Find("gcServer", True).Cast(Of DevExpress.XtraGrid.GridControl)().Single().Controls.OfType(Of DataGridView)().Single()
        Assert.Equal(New String() {"Server A http://a.example 1", "Server B http://b.example 2"},
                     grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join(" ", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.FormattedValue))).ToArray())
        ' Each cell is drawn with its text: pixels other than the cell's background inside it.
        Using picture As New Bitmap(grid.Width, grid.Height)
            Using g As Graphics = Graphics.FromImage(picture)
                GetType(Control).GetMethod("OnPaint", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, New Object() {New PaintEventArgs(g, New Rectangle(Point.Empty, grid.Size))})
            End Using
            For Each row As DataGridViewRow In grid.Rows
                For Each cell As DataGridViewCell In row.Cells
                    Dim bounds As Rectangle = grid.GetCellDisplayRectangle(cell.ColumnIndex, row.Index, False)
                    Dim background As Color = picture.GetPixel(bounds.Right - 3, bounds.Top + 1)
                    Dim inked As Integer = 0
                    For x As Integer = bounds.Left + 1 To bounds.Right - 3
                        For y As Integer = bounds.Top + 1 To bounds.Bottom - 3
                            If picture.GetPixel(x, y).ToArgb() <> background.ToArgb() Then inked += 1
                        Next
                    Next
                    Assert.True(inked > 10, "row " & row.Index & ", column " & cell.OwningColumn.HeaderText & ": no text drawn")
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Scheduled_stop_list_writes_a_pdf_of_its_rows()
        Dim dataFolder As String = Path.Combine(root, "backend")
        CopyShippedData(dataFolder)
        ' The machines chosen (none more) and the stops the report lists.
        Dim machines As New DataSet("NewDataSet")
        machines.Tables.Add("machines").Columns.Add("object_no", GetType(String))
        machines.WriteXml(Path.Combine(dataFolder, "get_machine_selection.xml"), XmlWriteMode.WriteSchema)
        Dim stops As New DataSet("NewDataSet")
        Dim list As DataTable = stops.Tables.Add("report_stopreason_list")
        For Each column As String In {"machine_id", "machine_description", "stop_reason", "stop_reason_description", "part_no", "note", "employee", "tool_id", "line_no", "line_description"}
            list.Columns.Add(column, GetType(String))
        Next
        list.Columns.Add("stop_time", GetType(Double))
        list.Columns.Add("nr_of_stops", GetType(Integer))
        list.Rows.Add("M1", "Press 1", "11", "Tool change", "P-100", "", "Anna", "T7", "L1", "Line 1", 12.5, 1)
        list.Rows.Add("M2", "Lathe 2", "12", "Material missing", "P-200", "", "Bo", "T8", "L1", "Line 1", 30, 1)
        stops.WriteXml(Path.Combine(dataFolder, "get_stop_reason_list_result.xml"), XmlWriteMode.WriteSchema)
        Dim port As Integer = FreePort()
        server = StandInBackend.Start(port, dataFolder)
        Dim company_id As String = PointClientAtServer(port)
        client.GetType("dratenex.modLogin", True).GetMethod("login").Invoke(Nothing, New Object() {"demo", "demo", company_id, "", ""})

        ' As frmScheduler runs a scheduled report: made with its file's folder and name, created,
        ' then written with toPdf.
        Dim output As String = Path.Combine(root, "out")
        Directory.CreateDirectory(output)
        Dim xml As String = "<Root><dtpStart_date>2026-12-01</dtpStart_date><dtpStop_date>2026-12-14</dtpStop_date><cmbShift_from_ttv>0</cmbShift_from_ttv><cmbShift_to_ttv>999</cmbShift_to_ttv></Root>"
        Dim report As Global.dratenex.clsReports = DirectCast(client.GetType("dratenex.modReport", True).GetMethod("generate_report_from_xml").Invoke(Nothing, New Object() {"stop_list", xml, True, output, "stops", False, "", False}), Global.dratenex.clsReports)
        report.CreateReport()
        Assert.True(report.toPdf())

        Dim pdf As String = File.ReadAllText(Path.Combine(output, "stops.pdf"), Text.Encoding.GetEncoding(28591))
        Assert.StartsWith("%PDF-", pdf)
        Assert.EndsWith("%%EOF" & vbLf, pdf)
        Assert.Contains("(Anna  T7  Tool change  12.50  P-100) Tj", pdf)
        Assert.Contains("(Bo  T8  Material missing  30.00  P-200) Tj", pdf)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If form IsNot Nothing Then form.Dispose()
        EndTest(server, oldFolder, root)
    End Sub

End Class
