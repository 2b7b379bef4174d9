Imports System.Data
Imports System.IO

' The opc connector (frmOpc_connector) started as the program starts it: dratenex.exe with the
' keyword opc_connector, as a process in a working folder of its own, against the back-end
' stand-in. Its settings files are the ones its first start writes (company and subscription rate,
' in <working folder>/opc_connector) and the CSV manager's source folder; the stand-in answers
' fensavo_get_opc_process_values with two CSV signals: an order number and a good quantity that
' reports on that order.
Public Class OpcConnectorTests

    <Fact>
    Public Sub The_values_of_a_csv_file_reach_the_back_end()
        Dim port As Integer = StandInBackend.FreePort()
        Dim data As String = Path.Combine(Path.GetTempPath(), "opc_data_" & Guid.NewGuid().ToString("N"))
        Dim folder As String = Path.Combine(Path.GetTempPath(), "opc_work_" & Guid.NewGuid().ToString("N"))
        Dim source As String = Path.Combine(folder, "csv_in")
        Directory.CreateDirectory(Path.Combine(folder, "opc_connector"))
        Directory.CreateDirectory(source)
        CopyShippedData(data)
        WriteProcessValues(data)

        Dim service As String = "http://127.0.0.1:" & port & "/localws/Service1.asmx"
        File.WriteAllText(Path.Combine(folder, "fensavo_alternate_webservice_ini.txt"), service & Environment.NewLine)
        File.WriteAllText(Path.Combine(folder, "opc_connector", "fensavo_opc_connector_ini.txt"), "1%standin-key-1%" & service & Environment.NewLine)
        File.WriteAllText(Path.Combine(folder, "opc_connector", "fensavo_opc_connector_subscription_time.txt"), "1000" & Environment.NewLine)
        File.WriteAllText(Path.Combine(folder, "opc_connector", "csv_manager_setting.txt"), source)
        File.WriteAllText(Path.Combine(source, "line_1.csv"), Date.Now.ToString("dd.MM.yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & ";ORD-4711;17" & Environment.NewLine)

        Dim journal As String = Path.Combine(data, "journal.txt")
        Dim calls As String = ""
        Using backend As Process = StandInBackend.Start(port, data)
            Dim exe As String = New Uri(GetType(Global.dratenex.frmOpc_connector).Assembly.CodeBase).LocalPath
            Dim start As New ProcessStartInfo() With {.WorkingDirectory = folder, .UseShellExecute = False}
            start.EnvironmentVariables("MONO_IOMAP") = "all"
            If Type.GetType("Mono.Runtime") IsNot Nothing Then
                start.FileName = "mono"
                start.Arguments = """" & exe & """ opc_connector"
            Else
                start.FileName = exe
                start.Arguments = "opc_connector"
            End If
            Using program As Process = Process.Start(start)
                Try
                    Dim deadline As Date = Date.Now.AddSeconds(240)
                    Do Until calls.Contains("fensavo_report_on_latest_order(") OrElse program.HasExited OrElse Date.Now > deadline
                        Threading.Thread.Sleep(1000)
                        calls = ReadShared(journal)
                    Loop
                Finally
                    If Not program.HasExited Then program.Kill()
                    program.WaitForExit()
                    backend.Kill()
                    backend.WaitForExit()
                End Try
            End Using
        End Using

        Assert.Contains("fensavo_get_opc_process_values(company_id=""1"", company_key=""standin-key-1""", calls)
        Assert.Contains("fensavo_report_on_latest_order(company_id=""1"", company_key=""standin-key-1"", machine_id=""M1"", order_no=""ORD-4711"", good_qty=""17""", calls)
        Try
            Directory.Delete(folder, True)
            Directory.Delete(data, True)
        Catch ex As IOException
        End Try
    End Sub

    ''' <summary>
    ''' The process values as the back-end hands them out: the columns subscribe_to_processes reads
    ''' without a default of its own, and those the two CSV signals set.
    ''' </summary>
    Private Shared Sub WriteProcessValues(data As String)
        Dim table As New DataTable("process_values")
        For Each column As String In {"OPC_server", "process_field_name", "OPC_server_class", "OPC_item", "parameter_name", "machine_id", "record_no",
                "process_db_name", "process_table_name", "process_field_name_name", "process_field_value_name", "process_date_field",
                "distance_recalc_factor", "enable_narrow_logging", "narrow_logging_interval_seconds", "collector_counter_value",
                "collector_io_value", "numericid_field_name", "quality_field_name", "opc_item_log_trigger_upper", "opc_item_log_trigger_lower",
                "opc_item_log_trigger", "trigger_stop_reason_value", "stop_reason_for_trigger", "machine_log_trigger",
                "machine_log_trigger_upper", "machine_log_trigger_lower", "collector_io_high_from_value", "collector_io_high_to_value",
                "process_parameter_type", "requested_data_type", "csv_value_field_number", "csv_time_stamp_field_number",
                "report_good_qty", "report_good_qty_link"}
            table.Columns.Add(column, GetType(String))
        Next
        table.Rows.Add(Row(table, "record_no", "1", "machine_id", "M1", "parameter_name", "Order", "process_parameter_type", "csv",
                           "requested_data_type", "default", "csv_value_field_number", "1", "csv_time_stamp_field_number", "0"))
        table.Rows.Add(Row(table, "record_no", "2", "machine_id", "M1", "parameter_name", "Good quantity", "process_parameter_type", "csv",
                           "requested_data_type", "decimal", "csv_value_field_number", "2", "csv_time_stamp_field_number", "0",
                           "report_good_qty", "True", "report_good_qty_link", "1"))
        Dim ds As New DataSet()
        ds.Tables.Add(table)
        ds.WriteXml(Path.Combine(data, "fensavo_get_opc_process_values.xml"), XmlWriteMode.WriteSchema)
    End Sub

    Private Shared Function Row(table As DataTable, ParamArray namesAndValues() As String) As DataRow
        Dim r As DataRow = table.NewRow()
        For i As Integer = 0 To namesAndValues.Length - 1 Step 2
            r(namesAndValues(i)) = namesAndValues(i + 1)
        Next
        Return r
    End Function

    ''' <summary>
    ''' The interval manager stopped while one of its runs is in progress, as the form's closing
    ''' stops it: the run ends and no further run starts.
    ''' </summary>
    <Fact>
    Public Sub An_interval_manager_stopped_during_a_run_stays_stopped()
        UiThread.UseThisThread()
        Dim manager As New IntervalSubscriptionManager()
        Dim published As Integer = 0
        Dim inRun As New Threading.ManualResetEventSlim(False)
        Dim stopped As New Threading.ManualResetEventSlim(False)
        AddHandler manager.ProcessValueChange, Sub(e)
                                                   published += 1
                                                   inRun.Set()
                                                   stopped.Wait(5000)
                                               End Sub
        manager.SubscribeValue(1, 2, 10, False)
        manager.StartManager()
        Pump(Function() inRun.IsSet, 10)
        Assert.True(inRun.IsSet, "the interval manager published nothing")

        manager.StopManager()
        stopped.Set()
        Pump(Function() False, 1.5)
        Assert.Equal(1, published)
    End Sub

    ''' <summary>
    ''' Subscriptions queued one after another while the file fetcher's runs go on, as its control
    ''' panel (frmFile_fetcher_analyzer) adds them: every one is taken into its list.
    ''' </summary>
    <Fact>
    Public Sub File_fetcher_subscriptions_queued_during_its_runs_are_all_kept()
        UiThread.UseThisThread()
        Dim manager As New FileFetcherManager()
        Dim port As Integer = StandInBackend.FreePort()
        Dim queued As Integer = 0
        manager.StartManager()
        Dim adding As Task = Task.Run(Sub()
                                          Dim deadline As Date = Date.Now.AddSeconds(2)
                                          Do While Date.Now < deadline
                                              queued += 1
                                              manager.SubscribeValue(queued, "127.0.0.1", port, "", "", "", 5000, FileFetcherManager.EncodingType.ASCII)
                                              Threading.Thread.Sleep(1)
                                          Loop
                                      End Sub)
        Pump(Function() adding.IsCompleted, 30)
        ' A run that starts after the last one queued takes what is still waiting.
        Dim since As Date = Date.Now
        Pump(Function() manager.Latest_run > since, 60)
        since = Date.Now
        Pump(Function() manager.Latest_run > since, 60)
        manager.StopManager()
        Pump(Function() Not manager.IsRunning, 60)
        adding.Wait()
        Assert.Equal(queued, manager.SubscriptionCount)
    End Sub

    ''' <summary>
    ''' A UTF-8 reply of a file fetcher's device longer than one read, with a two-byte character
    ''' across the end of the first read: the saved file holds the reply as it was sent.
    ''' </summary>
    <Fact>
    Public Sub A_long_utf8_reply_of_a_file_fetcher_device_is_saved_as_sent()
        UiThread.UseThisThread()
        Dim reply As String = New String("a"c, 256) & "é" & New String("b"c, 300)
        Dim bytes As Byte() = Text.Encoding.UTF8.GetBytes(reply)
        Dim folder As String = Path.Combine(Path.GetTempPath(), "fetched_" & Guid.NewGuid().ToString("N"))
        Dim device As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        device.Start()
        Dim port As Integer = DirectCast(device.LocalEndpoint, Net.IPEndPoint).Port
        ' The device answers each connection at once; a poll that looked before the answer came
        ' saves nothing and polls again.
        Dim answering As Task = Task.Run(Sub()
                                             Try
                                                 Do
                                                     Using c As Net.Sockets.TcpClient = device.AcceptTcpClient()
                                                         c.GetStream().Write(bytes, 0, bytes.Length)
                                                         Threading.Thread.Sleep(200)
                                                     End Using
                                                 Loop
                                             Catch ex As Exception
                                             End Try
                                         End Sub)
        Dim manager As New FileFetcherManager()
        manager.SubscribeValue(1, "127.0.0.1", port, folder, "", "", 100, FileFetcherManager.EncodingType.UTF8)
        manager.StartManager()
        Pump(Function() Directory.Exists(folder) AndAlso Directory.GetFiles(folder).Length > 0, 60)
        manager.StopManager()
        Pump(Function() Not manager.IsRunning, 60)
        device.Stop()
        answering.Wait(5000)

        Assert.True(Directory.Exists(folder), "the file fetcher saved no reply")
        Dim saved As String = File.ReadAllText(Directory.GetFiles(folder).First())
        Directory.Delete(folder, True)
        Assert.Equal(reply, saved)
    End Sub

    ' Handles the test thread's timer ticks and worker completions until done or the time is up.
    Private Shared Sub Pump(done As Func(Of Boolean), seconds As Double)
        Dim deadline As Date = Date.Now.AddSeconds(seconds)
        Do Until done() OrElse Date.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ' A part number read from a CSV signal that carries the module of special function 46
    ' (StartOrderFromPartInPlannedOrdersModule): the module looks the part up among the machine's
    ' planned orders and starts the card of the first row with that part. A planned order without a
    ' part number ahead of it must not keep the matching order from starting.
    <Fact>
    Public Sub A_planned_order_without_part_number_does_not_block_the_start_by_part()
        Dim data As String = Path.Combine(Path.GetTempPath(), "opc_data_" & Guid.NewGuid().ToString("N"))
        CopyShippedData(data)
        WriteProcessValues(data)
        Dim values As New DataSet()
        values.ReadXml(Path.Combine(data, "fensavo_get_opc_process_values.xml"), XmlReadMode.ReadSchema)
        Dim table As DataTable = values.Tables("process_values")
        table.Columns.Add("special_function", GetType(String))
        table.Rows.RemoveAt(1)
        table.Rows(0)("parameter_name") = "Part"
        table.Rows(0)("special_function") = "46"
        values.WriteXml(Path.Combine(data, "fensavo_get_opc_process_values.xml"), XmlWriteMode.WriteSchema)

        Dim planned As DataSet = JsonAnswer()
        Dim orders As DataTable = planned.Tables.Add("planned_orders")
        orders.Columns.Add("card_no", GetType(String))
        orders.Columns.Add("part_no", GetType(String))
        orders.Rows.Add("C0999", DBNull.Value)
        orders.Rows.Add("C1002", "P-200")
        planned.WriteXml(Path.Combine(data, "fensavo_execute_json.get_planned_orders_machine.xml"), XmlWriteMode.WriteSchema)

        Dim calls As String = RunConnector(data, "P-200", "start_work_order")

        Assert.Contains("get_planned_orders_machine", calls)
        Dim started As String = calls.Split({vbLf}, StringSplitOptions.None).FirstOrDefault(Function(l) l.Contains("start_work_order"))
        Assert.NotNull(started)
        Assert.Contains("C1002", started)
    End Sub

    ''' <summary>
    ''' A CSV signal whose data type the back-end leaves empty is read as its text, as "default" is:
    ''' the good quantity 17 of such a signal reports on the order.
    ''' </summary>
    <Fact>
    Public Sub A_csv_value_with_an_empty_data_type_reaches_the_back_end()
        Dim data As String = Path.Combine(Path.GetTempPath(), "opc_data_" & Guid.NewGuid().ToString("N"))
        CopyShippedData(data)
        WriteProcessValues(data)
        Dim values As New DataSet()
        values.ReadXml(Path.Combine(data, "fensavo_get_opc_process_values.xml"), XmlReadMode.ReadSchema)
        values.Tables("process_values").Rows(1)("requested_data_type") = ""
        values.WriteXml(Path.Combine(data, "fensavo_get_opc_process_values.xml"), XmlWriteMode.WriteSchema)

        Dim calls As String = RunConnector(data, "ORD-4711;17", "fensavo_report_on_latest_order(")

        Assert.Contains("fensavo_report_on_latest_order(company_id=""1"", company_key=""standin-key-1"", machine_id=""M1"", order_no=""ORD-4711"", good_qty=""17""", calls)
    End Sub

    ''' <summary>
    ''' Starts the opc connector as the first case does, against the stand-in answering from data,
    ''' with one CSV line of the given fields, until the journal holds awaited (or 240 s); returns
    ''' the journal and removes both folders.
    ''' </summary>
    Private Shared Function RunConnector(data As String, fields As String, awaited As String) As String
        Dim port As Integer = StandInBackend.FreePort()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "opc_work_" & Guid.NewGuid().ToString("N"))
        Dim source As String = Path.Combine(folder, "csv_in")
        Directory.CreateDirectory(Path.Combine(folder, "opc_connector"))
        Directory.CreateDirectory(source)
        Dim service As String = "http://127.0.0.1:" & port & "/localws/Service1.asmx"
        File.WriteAllText(Path.Combine(folder, "fensavo_alternate_webservice_ini.txt"), service & Environment.NewLine)
        File.WriteAllText(Path.Combine(folder, "opc_connector", "fensavo_opc_connector_ini.txt"), "1%standin-key-1%" & service & Environment.NewLine)
        File.WriteAllText(Path.Combine(folder, "opc_connector", "fensavo_opc_connector_subscription_time.txt"), "1000" & Environment.NewLine)
        File.WriteAllText(Path.Combine(folder, "opc_connector", "csv_manager_setting.txt"), source)
        File.WriteAllText(Path.Combine(source, "line_1.csv"), Date.Now.ToString("dd.MM.yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & ";" & fields & Environment.NewLine)

        Dim calls As String = ""
        Using backend As Process = StandInBackend.Start(port, data)
            Dim exe As String = New Uri(GetType(Global.dratenex.frmOpc_connector).Assembly.CodeBase).LocalPath
            Dim start As New ProcessStartInfo() With {.WorkingDirectory = folder, .UseShellExecute = False}
            start.EnvironmentVariables("MONO_IOMAP") = "all"
            If Type.GetType("Mono.Runtime") IsNot Nothing Then
                start.FileName = "mono"
                start.Arguments = """" & exe & """ opc_connector"
            Else
                start.FileName = exe
                start.Arguments = "opc_connector"
            End If
            Using program As Process = Process.Start(start)
                Try
                    Dim deadline As Date = Date.Now.AddSeconds(240)
                    Do Until calls.Contains(awaited) OrElse program.HasExited OrElse Date.Now > deadline
                        Threading.Thread.Sleep(1000)
                        calls = ReadShared(Path.Combine(data, "journal.txt"))
                    Loop
                Finally
                    If Not program.HasExited Then program.Kill()
                    program.WaitForExit()
                    backend.Kill()
                    backend.WaitForExit()
                End Try
            End Using
        End Using
        Try
            Directory.Delete(folder, True)
            Directory.Delete(data, True)
        Catch ex As IOException
        End Try
        Return calls
    End Function

    ''' <summary>
    ''' A divide_value_by stored with a decimal comma, "0,5", divides by one half on any culture:
    ''' the good quantity 17 reports 34 on the order.
    ''' </summary>
    <Fact>
    Public Sub A_divisor_with_a_decimal_comma_divides_by_its_fraction()
        Dim data As String = Path.Combine(Path.GetTempPath(), "opc_data_" & Guid.NewGuid().ToString("N"))
        CopyShippedData(data)
        WriteProcessValues(data)
        Dim values As New DataSet()
        values.ReadXml(Path.Combine(data, "fensavo_get_opc_process_values.xml"), XmlReadMode.ReadSchema)
        values.Tables("process_values").Columns.Add("divide_value_by", GetType(String))
        values.Tables("process_values").Rows(1)("divide_value_by") = "0,5"
        values.WriteXml(Path.Combine(data, "fensavo_get_opc_process_values.xml"), XmlWriteMode.WriteSchema)

        Dim calls As String = RunConnector(data, "ORD-4711;17", "fensavo_report_on_latest_order(")

        Assert.Contains("fensavo_report_on_latest_order(company_id=""1"", company_key=""standin-key-1"", machine_id=""M1"", order_no=""ORD-4711"", good_qty=""34""", calls)
    End Sub

End Class
