' The quick touch terminal (start file fensavo_quick_touch: modStart shows frmQuick_touch) against
' the back-end stand-in stubs/SoapBackend, started on a free port with a copy of its shipped data
' folder and the terminal's machines and stop reasons written into that copy; its journal shows
' what the terminal sent. The form reads fensavo_quick_touch_ini.txt from its working folder, so
' the test works in a temp folder of its own. Its buttons are Friend members, reached by reflection.
Imports System.Data
Imports System.IO

<Collection("Working folder")>
Public Class QuickTouchTests
    Implements IDisposable

    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "quicktouch_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFolder As String = Path.Combine(root, "backend")
    Private ReadOnly workFolder As String = Path.Combine(root, "work")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly port As Integer = FreePort()
    Private server As Process
    Private terminal As Global.dratenex.frmQuick_touch

    Public Sub New()
        CopyShippedData(dataFolder)
        Directory.CreateDirectory(workFolder)
        Directory.SetCurrentDirectory(workFolder)
    End Sub

    <Fact>
    Public Sub The_chosen_stop_reason_is_sent_for_the_chosen_machine()
        ' Company, key, collector, language, stop text option, machine font and size, stop reason
        ' font and size, show machine ids (1).
        File.WriteAllLines(Path.Combine(workFolder, "fensavo_quick_touch_ini.txt"), {"1", "standin-key-1", "", "ENG", "0:0", "", "", "", "", "1"})
        Dim machines As New DataSet("NewDataSet")
        Dim m As DataTable = machines.Tables.Add("machines")
        For Each c As String In {"object_no", "object_description", "status", "status_color", "current_stop_reason", "stop_description", "stop_reason_category"}
            m.Columns.Add(c, GetType(String))
        Next
        m.Columns.Add("current_stop_time", GetType(Date))
        m.Columns.Add("current_stop_reason_reset_time", GetType(Date))
        m.Columns.Add("calendar_stop_time_duration", GetType(Integer))
        m.Rows.Add("M1", "Press 1", "R", "Green", DBNull.Value, DBNull.Value, "All", DBNull.Value, DBNull.Value, 0)
        m.Rows.Add("M2", "Lathe 2", "S", "Red", DBNull.Value, DBNull.Value, "All", DBNull.Value, DBNull.Value, 0)
        m.Rows.Add("M3", "Mill 3", "S", "Red", DBNull.Value, DBNull.Value, "All", DBNull.Value, DBNull.Value, 0)
        machines.WriteXml(Path.Combine(dataFolder, "fensavo_quick_touch_get_machines.xml"), XmlWriteMode.WriteSchema)
        Dim stops As New DataSet("NewDataSet")
        Dim s As DataTable = stops.Tables.Add("stop_reasons")
        For Each c As String In {"stop_code", "stop_description", "stop_reason_color"}
            s.Columns.Add(c, GetType(String))
        Next
        s.Rows.Add("10", "Material", DBNull.Value)
        s.Rows.Add("12", "Tool change", DBNull.Value)
        s.Rows.Add("20", "Break", DBNull.Value)
        stops.WriteXml(Path.Combine(dataFolder, "fensavo_quick_touch_get_stop_reasons_by_machine.xml"), XmlWriteMode.WriteSchema)
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_receive_data_16_1_19.txt"), "OK")
        server = Start(port, dataFolder)
        PointClientAtServer(port)
        UiThread.UseThisThread()

        ' As modStart's fensavo_quick_touch branch starts it; its worker loads each machine's reasons.
        terminal = New Global.dratenex.frmQuick_touch()
        terminal.Show()
        WaitFor(Function() Journal(dataFolder).Split({vbLf}, StringSplitOptions.None).Count(Function(l) l.Contains("fensavo_quick_touch_get_stop_reasons_by_machine(")) = 3 AndAlso terminal.Text = "Fensavo QuickTouch", 60)

        ' Machine M2, then its second reason, "Tool change".
        DirectCast(Member(terminal, "btnM_2"), Button).PerformClick()
        Dim reason As Button = DirectCast(Member(terminal, "btnStop_reason_2"), Button)
        Assert.Equal("Tool change", reason.Text)
        Dim before As Date = Date.Now
        reason.PerformClick()

        Dim sent As String = Journal(dataFolder).Split({vbLf}, StringSplitOptions.None).Single(Function(l) l.Contains("Service1.fensavo_receive_data_16_1_19("))
        Dim record As String = sent.Substring(sent.IndexOf("RSR;"))
        Dim fields() As String = record.Substring(0, record.IndexOf(""""c)).Split(";"c)
        Assert.Equal({"RSR", "1", "standin-key-1", "M2"}, fields.Take(4).ToArray())
        Assert.InRange(Date.ParseExact(fields(4), "yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture), before.AddSeconds(-1), Date.Now)
        Assert.Equal({"12", ""}, fields.Skip(5).ToArray())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If terminal IsNot Nothing Then terminal.Dispose()
        EndTest(server, oldFolder, root)
    End Sub
End Class
