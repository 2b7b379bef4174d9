' frmClient's reports and corrections (the report list on the reports tab, a quick report built in
' frmExcel_viewer, employee sign-in at a machine, the update transaction's stop reason, the cavity
' reduction tab), started as the program starts them against the back-end stand-in stubs/SoapBackend
' (a free port, a copy of its shipped data folder with each test's own rows; its journal shows
' what the client sent). As ClientCommandTests, each test works in a temp folder of its own and
' reaches the form's Friend members by reflection.
Imports System.Data
Imports System.IO
Imports System.IO.Compression

<Collection("Working folder")>
Public Class ClientReportsTests
    Implements IDisposable

    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "clientreports_" & Guid.NewGuid().ToString("N"))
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
    Public Sub The_report_list_shows_the_backends_reports_and_a_pick_shows_its_selection_viewer()
        WriteJsonAnswer("get_report_list", "report_list", {"report_identity", "record_no", "report_name"},
                        {"sql_excel", "1", "SQL to Excel"}, {"log_book_list", "2", "Log book list"})
        StartClient()
        Dim list As Global.dratenex.ucReport_list = DirectCast(Member(client, "ttReport_list"), Global.dratenex.ucReport_list)
        WaitFor(Function() list.data_source IsNot Nothing)

        ' The list is on the reports tab with the back-end's reports.
        Assert.Same(Member(client, "tabpReports"), list.Parent)
        Assert.Equal(New String() {"SQL to Excel", "Log book list"}, list.data_source.Rows.Cast(Of DataRow)().Select(Function(r) r("report_name").ToString()).ToArray())

        ' A click on the second report: the report factory's selection viewer beside the list.
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(Member(list, "gvGrid_view"), DevExpress.XtraGrid.Views.Grid.GridView)
        view.FocusedRowHandle = 1
        list.gvGrid_view_Selection_Changed(view, New DevExpress.XtraGrid.Views.Grid.RowClickEventArgs(New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0), 1, Nothing))

        Assert.Equal("log_book_list", list.Selected_report_identity)
        Dim viewer As Control = DirectCast(Member(client, "tabpReports"), TabPage).Controls("ucReportSelectionViewer")
        Assert.NotNull(viewer)
        Assert.IsType(Of Global.dratenex.ucReport_selection_viewer)(viewer)
    End Sub

    <Fact>
    Public Sub A_sql_excel_quick_report_builds_frmExcel_viewer_with_the_rows_the_backend_returned()
        Dim today As String = Date.Today.ToString("yyyy-MM-dd")
        WriteJsonAnswer("get_quick_reports_list", "quick_reports", {"report_name", "xml_data"},
                        {"sql_excel", "<Root><dtpStart_date>" & today & " 00:00:00</dtpStart_date><dtpStop_date>" & today & " 23:59:59</dtpStop_date><cmbSql_query_1>7</cmbSql_query_1></Root>"})
        Dim result As New DataSet("NewDataSet")
        Dim parts As DataTable = result.Tables.Add("result")
        parts.Columns.Add("part_no", GetType(String))
        parts.Columns.Add("qty", GetType(Integer))
        parts.Rows.Add("P-100", 12)
        parts.Rows.Add("P-200", 7)
        result.WriteXml(Path.Combine(dataFolder, "fensavo_execute_sql_with_tags_16_1_54.xml"), XmlWriteMode.WriteSchema)
        ' The client's folder holds user_files, where the report's workbook is saved.
        Directory.CreateDirectory(Path.Combine(workFolder, "user_files"))
        StartClient()

        Click(client, "tsbtnQuick_reports")
        Dim quick As Global.dratenex.frmQuick_reports = client.OwnedForms.OfType(Of Global.dratenex.frmQuick_reports)().Single()
        Dim schedules As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(Member(quick, "gvSchedules"), DevExpress.XtraGrid.Views.Grid.GridView)
        WaitFor(Function() schedules.RowCount = 1)
        schedules.SelectRow(0)
        DirectCast(Member(quick, "btnShow_report"), Button).PerformClick()

        ' Query 7 with the report's period; the workbook the viewer saved holds the rows returned.
        Assert.Contains("Service1.fensavo_execute_sql_with_tags_16_1_54(company_id=""1"", company_key=""standin-key-1"", sql_query_no=""7""", Journal(dataFolder))
        Dim workbook As String = Path.Combine(workFolder, "user_files", "report_sql_to_excel.xlsx")
        Assert.True(File.Exists(workbook))
        Using zip As ZipArchive = ZipFile.OpenRead(workbook)
            Dim strings As String = New StreamReader(zip.GetEntry("xl/sharedStrings.xml").Open()).ReadToEnd()
            Dim sheet As String = New StreamReader(zip.GetEntry("xl/worksheets/sheet1.xml").Open()).ReadToEnd()
            Assert.Contains("P-100", strings)
            Assert.Contains("P-200", strings)
            Assert.Contains("<v>12</v>", sheet)
            Assert.Contains("<v>7</v>", sheet)
        End Using
        quick.Close()
    End Sub

    <Fact>
    Public Sub A_stop_list_for_a_part_number_with_an_apostrophe_lists_that_parts_stops()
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
        list.Rows.Add("M1", "Press 1", "11", "Tool change", "P'1", "", "Anna", "T7", "L1", "Line 1", 12.5, 1)
        list.Rows.Add("M2", "Lathe 2", "12", "Material missing", "P-200", "", "Bo", "T8", "L1", "Line 1", 30, 1)
        stops.WriteXml(Path.Combine(dataFolder, "get_stop_reason_list_result.xml"), XmlWriteMode.WriteSchema)
        StartClient()

        ' The stop list of the reports tab with one part picked in its part selection.
        Dim xml As String = "<Root><dtpStart_date>2026-12-01</dtpStart_date><dtpStop_date>2026-12-14</dtpStop_date><cmbShift_from_ttv>0</cmbShift_from_ttv><cmbShift_to_ttv>999</cmbShift_to_ttv><cmbMulti_select_parts>P'1</cmbMulti_select_parts></Root>"
        Dim report As New Global.dratenex.clsReport_stopp_list("stop_list", xml, True, workFolder, "stops", False, "", False)

        Assert.Equal("OK", report.CreateReport())
        Dim rows As DataTable = DirectCast(Member(report, "dsDataset"), DataSet).Tables("report_stopreason_list")
        Assert.Equal(New String() {"P'1"}, rows.Rows.Cast(Of DataRow)().Select(Function(r) r("part_no").ToString()).ToArray())
    End Sub

    <Fact>
    Public Sub Employee_sign_in_through_the_toolbar_sends_the_machine_and_the_employee()
        StartClient()
        client.usClient.Chosen_machine_id = "M2"

        ' The employee number typed into the keyboard form the command opens.
        AnswerKeyboard("E7")
        Click(client, "tsbtnLog_in_out_employee")

        ' Signed in nowhere (the stand-in's empty answer): signed in at M2.
        Dim calls As String = Journal(dataFolder)
        Assert.Contains("Service1.fensavo_get_employee_signed_in_Fensavo(company_id=""1"", company_key=""standin-key-1"", employee_id=""E7"")", calls)
        Assert.Contains("Service1.fensavo_sign_in_employee_at_machine(company_id=""1"", company_key=""standin-key-1"", employee_id=""E7"", machine_id=""M2""", calls)
        Assert.DoesNotContain("fensavo_sign_out_employee_at_machine_3_0", calls)
    End Sub

    <Fact>
    Public Sub The_update_transaction_saves_the_stop_reason_chosen()
        Dim transactions As DataSet = TransactionHistoryDetail()
        Dim rows As DataTable = transactions.Tables("object_transaction")
        Dim row As DataRow = rows.NewRow()
        row("record_no") = 4711L
        row("machine_id") = "M1"
        row("trans_time") = New Date(2026, 12, 14, 9, 15, 0)
        row("status") = "S"
        row("stop_reason") = "S1"
        rows.Rows.Add(row)
        transactions.WriteXml(Path.Combine(dataFolder, "fensavo_get_transaction_history_detail.xml"), XmlWriteMode.WriteSchema)
        Dim reasons As New DataSet("NewDataSet")
        Dim stops As DataTable = reasons.Tables.Add("object_stop_reasons")
        stops.Columns.Add("stop_code", GetType(String))
        stops.Columns.Add("stop_description", GetType(String))
        stops.Rows.Add("S1", "Tool change")
        stops.Rows.Add("S2", "Material")
        reasons.WriteXml(Path.Combine(dataFolder, "fensavo_get_stop_reason_list.xml"), XmlWriteMode.WriteSchema)
        StartClient()
        client.usClient.Chosen_machine_id = "M1"
        Click(client, "tsbtnTransactions_today")
        Click(client, "tsbtnUpdate_transaction")

        ' The back-end's stop reasons, the row's own chosen; then another one chosen and saved.
        Dim reason As ComboBox = DirectCast(Member(client, "cmbUpdate_transactions_stop_reason"), ComboBox)
        Assert.Equal("S1 : Tool change", reason.Text)
        reason.SelectedItem = "S2 : Material"
        DirectCast(Member(client, "btnUpdate_transactions_save"), Button).PerformClick()

        Assert.Contains("Service1.fensavo_update_transaction(company_id=""1"", company_key=""standin-key-1"", machine_id=""M1"", stop_number=""0"", stop_reason=""S2"", status=""S""", Journal(dataFolder))
    End Sub

    <Fact>
    Public Sub The_cavity_reduction_tab_shows_the_backends_inserts()
        Dim order As New DataSet("NewDataSet")
        Dim running As DataTable = order.Tables.Add("object_running_work_order_view")
        running.Columns.Add("p_order", GetType(Integer))
        running.Columns.Add("work_order_no", GetType(String))
        running.Columns.Add("card_no", GetType(String))
        running.Columns.Add("tool_id", GetType(String))
        running.Rows.Add(501, "WO-501", "C501", "T1")
        order.WriteXml(Path.Combine(dataFolder, "fensavo_get_running_order_by_card_no.xml"), XmlWriteMode.WriteSchema)
        WriteJsonAnswer("get_work_order_tool_inserts", "object_work_order_tool_inserts_view", {"tool_id", "insert_id", "tool_description", "status", "old_insert_id", "insert_location"},
                        {"T1", "I-11", "Insert A", "1", "", "1"}, {"T1", "I-12", "Insert B", "0", "I-10", "2"})
        StartClient()
        client.usClient.Chosen_machine_id = "M1"
        client.usClient.Chosen_card_no = "C501"

        DirectCast(Member(client, "tabClient"), TabControl).SelectTab(DirectCast(Member(client, "tabpCavity_reduction"), TabPage))

        ' The inserts of the running order's tool on M1, one slot each; the other slots hidden.
        Assert.Contains("function_name=""get_work_order_tool_inserts"", json_data=""{""tool_id"":""T1"",""machine_id"":""M1""}""", Journal(dataFolder))
        Assert.Equal(New String() {"I-11", "I-12"}, DirectCast(Member(client, "AlCavity_reduction"), ArrayList).Cast(Of Global.dratenex.Tools)().Select(Function(t) t.Insert_id).ToArray())
        Dim slots As Control = DirectCast(Member(client, "gpbCavity_reduction"), Control)
        Assert.True(slots.Controls("gpbCavity_reduction1").Visible)
        Assert.True(slots.Controls("gpbCavity_reduction2").Visible)
        Assert.False(slots.Controls("gpbCavity_reduction3").Visible)
        Assert.Equal("I-11", slots.Controls("gpbCavity_reduction1").Controls("lblCavity_reduction_insert_id1").Text)
        Assert.Equal("Insert A", slots.Controls("gpbCavity_reduction1").Controls("lblCavity_reduction_insert_description1").Text)
        Assert.Equal("I-12", slots.Controls("gpbCavity_reduction2").Controls("lblCavity_reduction_insert_id2").Text)
    End Sub

    ''' <summary>
    ''' A fensavo_execute_json answer: call_status 0 and one table of text columns.
    ''' </summary>
    Private Sub WriteJsonAnswer(functionName As String, tableName As String, columns() As String, ParamArray rows()() As String)
        Dim answer As DataSet = JsonAnswer()
        Dim table As DataTable = answer.Tables.Add(tableName)
        For Each column As String In columns
            table.Columns.Add(column, GetType(String))
        Next
        For Each values() As String In rows
            table.Rows.Add(values)
        Next
        answer.WriteXml(Path.Combine(dataFolder, "fensavo_execute_json." & functionName & ".xml"), XmlWriteMode.WriteSchema)
    End Sub

    ''' <summary>
    ''' Types the text into the next frmKeyboard that opens and saves it.
    ''' </summary>
    Private Sub AnswerKeyboard(text As String)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim keyboard As Global.dratenex.frmKeyboard = Application.OpenForms.OfType(Of Global.dratenex.frmKeyboard)().FirstOrDefault()
                                   If keyboard Is Nothing OrElse Not keyboard.Visible Then Return
                                   timer.Stop()
                                   DirectCast(Member(keyboard, "txtInput_text"), TextBox).Text = text
                                   DirectCast(Member(keyboard, "btnKeyboard_text_save"), Button).PerformClick()
                               End Sub
        timer.Start()
    End Sub

    <Fact>
    Public Sub The_stop_reason_analysis_grid_with_no_reason_listed_opens_without_a_broken_selection()
        server = StandInBackend.Start(port, dataFolder)
        PointClientAtServer(port)
        UiThread.UseThisThread()
        ' The stop reason analysis chart with no stop reason in its list.
        DirectCast(GetType(Global.dratenex.frmClient).Assembly.GetType("dratenex.modShared", True).GetField("arrStop_reason_report").GetValue(Nothing), ArrayList).Clear()
        Dim graph As New Global.dratenex.frmReports_graph With {.BolStopreason_analys = True}
        DirectCast(Member(graph, "btnReport_graph_grid"), Button).Visible = True
        graph.Show()
        Dim grids As Integer = 0
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Global.dratenex.frmReport_grid In Application.OpenForms.OfType(Of Global.dratenex.frmReport_grid)().ToList()
                                       grids += 1
                                       f.Close()
                                   Next
                               End Sub
        timer.Start()
        Try
            ' Its grid button: the grid opens, with no selection sent that leaves its clause open.
            DirectCast(Member(graph, "btnReport_graph_grid"), Button).PerformClick()
            Assert.Equal(1, grids)
            Assert.DoesNotContain("stop_reason = '""", Journal(dataFolder))
        Finally
            timer.Stop()
            graph.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub A_stop_reason_analysis_saved_with_another_languages_date_type_gives_no_earlier_reports_result()
        StartClient()
        ' Text n of the language is "t" & n.
        Dim translation As Object = GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.modShared", True).GetField("tlFensavo").GetValue(Nothing)
        Dim texts As Object = translation.GetType().GetField("strTl").GetValue(translation)
        translation.GetType().GetField("strTl").SetValue(translation, Enumerable.Range(0, 8000).Select(Function(n) "t" & n).ToArray())
        Dim generate As Reflection.MethodInfo = GetType(Global.dratenex.frmClient).Assembly.GetType("dratenex.modReport", True).GetMethod("generate_report_from_xml")
        Dim xml As Func(Of String, String) = Function(type) "<Root><dtpStart_date>2026-12-01</dtpStart_date><dtpStop_date>2026-12-14</dtpStop_date><cmbShift_from>1 : Day</cmbShift_from><cmbShift_to>3 : Night</cmbShift_to><cmbType_of_date>" & type & "</cmbType_of_date></Root>"
        Try
            For Each name As String In {"stop_reason_analysis_old", "stop_reason_analysis"}
                ' Per week (text 129): the back-end has no stops in the period (text 1662).
                Assert.Equal("t1662", generate.Invoke(Nothing, New Object() {name, xml("t129"), True, workFolder, "stops", False, "", False}))
                ' Then the same saved in another language: no report, and why, not the result before.
                Assert.Equal("t172 t1370", generate.Invoke(Nothing, New Object() {name, xml("Vecka"), True, workFolder, "stops", False, "", False}))
            Next
        Finally
            translation.GetType().GetField("strTl").SetValue(translation, texts)
        End Try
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
    Public Sub An_oee_to_excel_report_with_a_start_and_stop_time_sends_its_period()
        StartClient()

        ' A period given as dates with times of their own (no date_time keys).
        Dim xml As String = "<Root><dtpStart_date>2026-12-01</dtpStart_date><dtpStart_time>06:00:00</dtpStart_time><dtpStop_date>2026-12-14</dtpStop_date><dtpStop_time>22:00:00</dtpStop_time><cmbGroupingCriteria>group_stop_reason</cmbGroupingCriteria></Root>"
        Dim report As New Global.dratenex.clsReport_oee_to_excel("oee_to_excel", xml, False, workFolder, "oee", False, "", False)
        report.CreateReport()

        Dim start As String = Date.Parse("2026-12-01").ToShortDateString & " " & Date.Parse("06:00:00").ToLongTimeString
        Dim [stop] As String = Date.Parse("2026-12-14").ToShortDateString & " " & Date.Parse("22:00:00").ToLongTimeString
        Dim calls As String = Journal(dataFolder)
        Assert.Contains("start_date=""" & start & """, stop_date=""" & [stop] & """", calls.Substring(calls.IndexOf("fensavo_report_oee_2_run_time_16_1_118")))
        Assert.Contains("start_date=""" & start & """, stop_date=""" & [stop] & """", calls.Substring(calls.IndexOf("fensavo_report_oee_2_stop_time_16_1_118")))
    End Sub

    <Fact>
    Public Sub A_production_report_filtered_on_a_part_type_keeps_that_types_stops()
        Dim report As New Global.dratenex.clsReport_production_report_details("production_report_details", "<Root></Root>", True, workFolder, "details", False, "", False)
        Dim data As New DataSet("NewDataSet")
        For Each name As String In {"stop_time", "run_time", "stop_time_and_run_time", "oee_data", "orders", "oee_data_machine", "stop_time_production_time", "stop_time_and_run_time_production_time", "oee_data_machine_work_order", "oee_data_machine_scrap", "stop_time_line_no"}
            Dim table As DataTable = data.Tables.Add(name)
            table.Columns.Add(If(name = "oee_data", "group_id", "part_no"), GetType(String))
            table.Columns.Add("part_type_id", GetType(String))
            table.Rows.Add("P-1", "TYPE-A")
            table.Rows.Add("P-2", "TYPE-B")
        Next
        Dim fields As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Dim type As Type = GetType(Global.dratenex.clsReport_production_report_details)
        type.GetField("dsDataset", fields).SetValue(report, data)
        ' Part type A picked, no parts.
        type.GetField("strMultiSelectPartType", fields).SetValue(report, "TYPE-A")
        type.GetField("strMultiSelectPart", fields).SetValue(report, "")

        type.GetMethod("RemoveUnwantedPartsAndPartTypes", fields).Invoke(report, Nothing)

        For Each table As DataTable In data.Tables
            Assert.Equal(New String() {"TYPE-A"}, table.Rows.Cast(Of DataRow)().Select(Function(r) r("part_type_id").ToString()).ToArray())
        Next
    End Sub

    <Fact>
    Public Sub A_production_pace_workbook_split_on_machine_puts_the_rows_without_a_machine_on_a_sheet_of_their_own()
        ' Card history of M1 and one card without a machine id.
        Dim history As New DataSet("NewDataSet")
        Dim cards As DataTable = history.Tables.Add("card_history")
        cards.Columns.Add("machine_id", GetType(String))
        cards.Columns.Add("start_date", GetType(Date))
        cards.Columns.Add("part_no", GetType(String))
        cards.Rows.Add("M1", New Date(2026, 12, 1, 6, 0, 0), "P-100")
        cards.Rows.Add(DBNull.Value, New Date(2026, 12, 1, 7, 0, 0), "P-200")
        Dim viewer As New Global.dratenex.frmExcel_viewer
        ' The template: the part number field in A2 of its one sheet.
        Dim book As DevExpress.Spreadsheet.Workbook = DirectCast(Member(viewer, "scControl"), DevExpress.XtraSpreadsheet.SpreadsheetControl).Document
        book.DefinedNames.Add("field_part_no", book.Worksheets(0).Range("A2"))

        Assert.Equal("", viewer.enter_production_pace_excel(history, True, False))

        ' One sheet a machine, the card without a machine on its own; the workbook saves.
        Assert.Equal(New String() {"<none>", "M1"}, book.Worksheets.Select(Function(w) w.Name).OrderBy(Function(n) n, StringComparer.Ordinal).ToArray())
        Assert.Equal("P-100", book.Worksheets("M1").Cells(1, 0).Value.ToString())
        Assert.Equal("P-200", book.Worksheets("<none>").Cells(1, 0).Value.ToString())
        book.SaveDocument(Path.Combine(workFolder, "production_pace.xlsx"))
        viewer.Dispose()
    End Sub

    <Fact>
    Public Sub A_follow_up_per_day_workbook_without_department_split_puts_each_table_at_its_own_startpoint()
        ' December's good quantity (table 1) and scrap quantity (table 2) of M1, one department.
        Dim data As New DataSet("NewDataSet")
        data.Tables.Add("RawData").Columns.Add("department", GetType(String))
        data.Tables("RawData").Rows.Add("D1")
        For Each name As String In {"2026-12_1", "2026-12_2"}
            Dim table As DataTable = data.Tables.Add(name)
            For Each column As String In {"machine_id", "department", "day_of_month", "2026-12-01"}
                table.Columns.Add(column, GetType(String))
            Next
            table.Rows.Add("M1", "D1", "1", If(name.EndsWith("_1"), "40", "3"))
        Next
        Dim viewer As New Global.dratenex.frmExcel_viewer
        ' The template: table 1 from A3, table 2 from A10.
        Dim book As DevExpress.Spreadsheet.Workbook = DirectCast(Member(viewer, "scControl"), DevExpress.XtraSpreadsheet.SpreadsheetControl).Document
        book.DefinedNames.Add("startpoint1", book.Worksheets(0).Range("A3"))
        book.DefinedNames.Add("startpoint2", book.Worksheets(0).Range("A10"))

        Assert.Equal("", viewer.enter_production_follow_up_per_day_datasoutce(data, False, True, False))

        ' Each under its header: machine, then the day's value.
        Dim sheet As DevExpress.Spreadsheet.Worksheet = book.Worksheets("2026-12")
        Assert.Equal("40", sheet.Cells(3, 1).Value.ToString())
        Assert.Equal("3", sheet.Cells(10, 1).Value.ToString())
        viewer.Dispose()
    End Sub

End Class
