' frmClient's statistics, history and transaction commands, clicked through the form's own Handles
' clauses against the back-end stand-in stubs/SoapBackend (a copy of its shipped data folder plus
' the answers a test writes; its journal shows the calls the client made), started as
' ClientCommandTests starts it. Each test puts the item into the form's WithEvents member (which
' wires the handlers) and clicks it.
Imports System.Data
Imports System.Drawing
Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Threading

<Collection("Working folder")>
Public Class ClientStatisticsTests
    Implements IDisposable

    Private Shared ReadOnly modShared As Type = GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.modShared", True)
    Private Const Members As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "clientstatistics_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFolder As String = Path.Combine(root, "backend")
    Private ReadOnly workFolder As String = Path.Combine(root, "work")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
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
    Public Sub Department_stop_reasons_of_the_shift_ask_for_the_department_over_the_chosen_machines_shift()
        Dim shiftStart As Date = Date.Today.AddHours(-2)
        Dim shift As New DataSet("NewDataSet")
        Dim interval As DataTable = shift.Tables.Add("shift_interval")
        interval.Columns.Add("start_time", GetType(Date)).DateTimeMode = DataSetDateTime.Unspecified
        interval.Columns.Add("end_time", GetType(Date)).DateTimeMode = DataSetDateTime.Unspecified
        interval.Rows.Add(shiftStart, shiftStart.AddHours(8))
        shift.WriteXml(Path.Combine(dataFolder, "fensavo_get_shift_interval_shifts_back.xml"), XmlWriteMode.WriteSchema)
        Dim stops As New DataSet("NewDataSet")
        Dim reasons As DataTable = stops.Tables.Add("stop_reasons")
        reasons.Columns.Add("stop_reason", GetType(String))
        reasons.Columns.Add("stop_description", GetType(String))
        reasons.Columns.Add("stop_time", GetType(Double))
        reasons.Rows.Add("S1", "Tool change", 5400)
        reasons.Rows.Add("S2", "Material", 1800)
        stops.WriteXml(Path.Combine(dataFolder, "fensavo_get_statistics_stop_reasons_by_stop_group.xml"), XmlWriteMode.WriteSchema)
        StartClient()
        client.usClient.Chosen_machine_id = "M1"
        client.usClient.Chosen_department = "D1"

        Click("tsbtnDepartment_stop_reason_stat_shift", New ToolStripMenuItem("Shift"))

        ' The current shift (0 back) of machine M1, then department D1's stop reasons (no group) and
        ' run time from that shift's start until now (the shift has not ended).
        Dim calls As String = Journal()
        Assert.Contains("Service1.fensavo_get_shift_interval_shifts_back(company_id=""1"", company_key=""standin-key-1"", strMachine_id=""M1"", iShifts_back=""0"")", calls)
        Dim call_start As String = "Service1.fensavo_get_statistics_stop_reasons_by_stop_group(company_id=""1"", company_key=""standin-key-1"", machine_id=Nothing, start_date=""" & shiftStart.ToString("yyyy-MM-dd HH:mm:ss") & """, stop_date="""
        Assert.Contains(call_start, calls)
        Assert.Contains(""", department=""D1"", zone=Nothing, category=Nothing, stop_group=""False"", stop_code=Nothing)", calls.Substring(calls.IndexOf(call_start)))
        Assert.Contains("Service1.fensavo_get_statistics_run_time_stop_time(company_id=""1"", company_key=""standin-key-1"", machine_id=Nothing, start_date=""" & shiftStart.ToString("yyyy-MM-dd HH:mm:ss") & """", calls)

        ' The stop reasons, in hours, on the stop reason tab.
        Dim chart As Global.dotnetCHARTING.WinForms.Chart = DirectCast(Member("chStop_reason"), Global.dotnetCHARTING.WinForms.Chart)
        Dim slices As Global.dotnetCHARTING.WinForms.ElementCollection = chart.SeriesCollection(0).Elements
        Assert.Equal(New String() {"Tool change", "Material"}, slices.Select(Function(s) s.Name).ToArray())
        Assert.Equal(New Double() {1.5, 0.5}, slices.Select(Function(s) s.YValue).ToArray())
        Assert.Same(Member("tabpStatistics_stop_reason"), DirectCast(Member("tabClient"), TabControl).SelectedTab)
    End Sub

    <Fact>
    Public Sub Transactions_today_are_those_of_the_current_hour_and_update_transaction_shows_the_chosen_one()
        Dim transactions As New DataSet("NewDataSet")
        Dim rows As DataTable = transactions.Tables.Add("object_transaction")
        rows.Columns.Add("record_no", GetType(Long))
        rows.Columns.Add("machine_id", GetType(String))
        rows.Columns.Add("trans_time", GetType(Date)).DateTimeMode = DataSetDateTime.Unspecified
        For Each numeric As String In {"io1", "io2", "io3", "io4", "io5", "io6", "io7", "io8", "io9", "cycles", "counter2", "run_time", "stop_time", "stop", "p_order", "ort", "shift"}
            rows.Columns.Add(numeric, GetType(Double)).DefaultValue = 0
        Next
        rows.Columns.Add("status", GetType(String))
        rows.Columns.Add("stop_reason", GetType(String))
        Dim row As DataRow = rows.NewRow()
        row("record_no") = 4711L
        row("machine_id") = "M1"
        row("trans_time") = New Date(2026, 12, 14, 9, 15, 0)
        row("io3") = 2
        row("cycles") = 12
        row("shift") = 1
        row("status") = "R"
        row("stop_reason") = "S1"
        rows.Rows.Add(row)
        transactions.WriteXml(Path.Combine(dataFolder, "fensavo_get_transaction_history_detail.xml"), XmlWriteMode.WriteSchema)
        StartClient()
        client.usClient.Chosen_machine_id = "M1"

        Dim hour As String = Date.Now.ToString("HH")
        Click("tsbtnTransactions_today", New ToolStripButton())

        Assert.Contains("Service1.fensavo_get_transaction_history_detail(company_id=""1"", company_key=""standin-key-1"", machine_id=""M1"", the_date=""" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00.000"", hour=""" & hour & """)", Journal())
        Assert.Same(Member("tabpTransactions"), DirectCast(Member("tabClient"), TabControl).SelectedTab)

        Click("tsbtnUpdate_transaction", New ToolStripButton())

        ' The transaction the table shows first, field by field, ready to be saved back.
        Assert.Same(Member("tabpUpdate_transaction"), DirectCast(Member("tabClient"), TabControl).SelectedTab)
        Assert.Equal("4711", DirectCast(Member("lblUpdate_transactions_record_nr"), Control).Text)
        Assert.Equal("M1", DirectCast(Member("lblUpdate_transactions_machine"), Control).Text)
        Assert.Equal("2026-12-14 09:15:00", DirectCast(Member("lblUpdate_transactions_trans_time"), Control).Text)
        Assert.Equal("2", DirectCast(Member("lblUpdate_transactions_io3"), Control).Text)
        Assert.Equal("12", DirectCast(Member("txtUpdate_transactions_counter1"), Control).Text)
        Assert.Equal("1", DirectCast(Member("txtUpdate_transactions_shift"), Control).Text)
    End Sub

    ''' <summary>
    ''' Logs in to the stand-in (shipped data: user demo) and shows the client.
    ''' </summary>
    Private Sub StartClient()
        Dim port As Integer = FreePort()
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SoapBackend.exe")
        Dim info As New ProcessStartInfo(If(Type.GetType("Mono.Runtime") IsNot Nothing, "mono", exe), If(Type.GetType("Mono.Runtime") IsNot Nothing, """" & exe & """ ", "") & port & " """ & dataFolder & """")
        info.UseShellExecute = False
        server = Process.Start(info)
        Dim deadline As Date = Date.Now.AddSeconds(60)
        Do
            Try
                Using tcp As New TcpClient()
                    tcp.Connect(IPAddress.Loopback, port)
                End Using
                Exit Do
            Catch ex As SocketException When Date.Now < deadline AndAlso Not server.HasExited
                Thread.Sleep(200)
            End Try
        Loop
        Dim item As New Global.dratenex.Server_Item("http://127.0.0.1:" & port, "Stand-in back-end", True, "1")
        modShared.GetField("BolProxy").SetValue(Nothing, False)
        DirectCast(modShared.GetField("objws").GetValue(Nothing), Global.Service1).Url = item.FensavoAddress
        DirectCast(modShared.GetField("objwsAdmin").GetValue(Nothing), Global.WebServiceAdmin).Url = item.FensavoAdminAddress
        modShared.GetField("StrLogin_result").SetValue(Nothing, "")
        GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.modLogin", True).GetMethod("login").Invoke(Nothing, New Object() {"demo", "demo", item.Company_id, "", ""})
        Assert.Equal("OK", modShared.GetField("StrLogin_result").GetValue(Nothing))

        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        For attempt As Integer = 1 To 500
            Try
                client = New Global.dratenex.frmClient()
                Exit For
            Catch ex As FileNotFoundException When If(ex.FileName, ex.Message).StartsWith(workFolder)
                ' An image the client opens from its working folder: a placeholder under the name
                ' asked for and under the "/" name Mono maps a "\" name to.
                Dim image As String = If(ex.FileName, ex.Message)
                Dim mapped As String = workFolder & image.Substring(workFolder.Length).Replace("\", "/")
                Directory.CreateDirectory(Path.GetDirectoryName(mapped))
                Using placeholder As New Bitmap(1, 1)
                    placeholder.Save(mapped, Imaging.ImageFormat.Png)
                    If image <> mapped Then placeholder.Save(image, Imaging.ImageFormat.Png)
                End Using
            End Try
        Next
        client.Show()
    End Sub

    Private Sub Click(name As String, item As ToolStripItem)
        item.Name = name
        GetType(Global.dratenex.frmClient).GetProperty(name, Members).SetValue(client, item)
        item.PerformClick()
    End Sub

    Private Function Member(name As String) As Object
        Dim t As Type = GetType(Global.dratenex.frmClient)
        Return If(t.GetProperty(name, Members)?.GetValue(client), t.GetField(name, Members).GetValue(client))
    End Function

    Private Function Journal() As String
        Return File.ReadAllText(Path.Combine(dataFolder, "journal.txt"))
    End Function

    Private Shared Function FreePort() As Integer
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim p As Integer = DirectCast(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Return p
    End Function

    Private Shared Function ShippedDataFolder(<CallerFilePath> Optional thisFile As String = "") As String
        Return Path.GetFullPath(Path.Combine(Path.GetDirectoryName(thisFile), "..", "..", "stubs", "SoapBackend", "data"))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If client IsNot Nothing Then client.Hide()
        Directory.SetCurrentDirectory(oldFolder)
        If server IsNot Nothing AndAlso Not server.HasExited Then server.Kill()
        If server IsNot Nothing Then server.WaitForExit(5000)
        Try
            Directory.Delete(root, True)
        Catch ex As IOException
        End Try
    End Sub

End Class
