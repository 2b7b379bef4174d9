' frmAdmin, the administration form, opened as the client opens it (Tools > Options after a login)
' against the back-end stand-in stubs/SoapBackend (a free port, a copy of its shipped data folder
' with each test's own answers; its journal shows the SQL the form sent). frmAdmin takes its user
' from the client's default instance and its menus, fields and saves are Friend or Private, so
' they are reached by reflection. As ClientCommandTests, each test works in a temp folder of its
' own.
Imports System.IO
Imports System.Reflection

<Collection("Working folder")>
Public Class AdminTests
    Implements IDisposable

    Private Shared ReadOnly app As Assembly = GetType(Global.dratenex.frmAdmin).Assembly
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "admin_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFolder As String = Path.Combine(root, "backend")
    Private ReadOnly workFolder As String = Path.Combine(root, "work")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly oldApp As Object = app.GetType("dratenex.modStart").GetField("StrApp").GetValue(Nothing)
    Private ReadOnly port As Integer = FreePort()
    Private server As Process
    Private client As Global.dratenex.frmClient
    Private admin As Global.dratenex.frmAdmin
    ' Under Mono, after a form was disposed inside its own ShowDialog (CavityTests), new drop-downs
    ' on this thread throw ObjectDisposedException, which with no handler ends the application.
    Private ReadOnly errors As New List(Of Exception)
    Private ReadOnly handler As Threading.ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception)

    Public Sub New()
        CopyShippedData(dataFolder)
        Directory.CreateDirectory(workFolder)
        Directory.SetCurrentDirectory(workFolder)
        ' Every SQL statement the form sends succeeds.
        File.WriteAllText(Path.Combine(dataFolder, "dratenex_sysadm_3_0.txt"), "OK")
    End Sub

    <Fact>
    Public Sub A_saved_user_is_stored_as_entered()
        StartAdmin()
        Text("txtUser_username", "jdoe")
        Text("txtUser_last_name", "Doe")
        Text("txtUser_first_name", "John")
        Text("txtUser_signature", "secret")
        Text("txtUser_security", "5")
        Text("txtUser_email", "jdoe@example.com")
        Text("txtUser_direct_phone", "555-1")
        Text("txtUser_mobile", "070-2")
        Choose("cmbUser_department", "D1 : Assembly")
        Choose("cmbUser_language", "ENG : English")

        Save(True)
        Dim insert As String = Sql()
        Assert.StartsWith("insert into object_user ", insert)
        Assert.Contains("values ('1', 'jdoe', 'Doe', 'John', 'secret', '5', 'D1', 'ENG', 'jdoe@example.com', 'no', '555-1', '070-2', ", insert)

        ' The same user saved again, as after Edit on its row (record 7).
        GetType(Global.dratenex.frmAdmin).GetField("intRecord_no", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(admin, 7)
        Save(False)
        Dim update As String = Sql()
        Assert.StartsWith("update object_user SET ", update)
        Assert.Contains("last_name = 'Doe', first_name = 'John', signature = 'secret', ", update)
        Assert.Contains("direct_phone = '555-1', mobile = '070-2', ", update)
        Assert.EndsWith(" WHERE record_no = 7", update)
    End Sub

    <Fact>
    Public Sub A_shift_that_could_not_be_saved_keeps_its_input_and_says_so()
        StartAdmin()
        DirectCast(Member(admin, "tsmiCalendar_shift"), ToolStripMenuItem).PerformClick()
        Text("txtShift_code", "3")
        Text("txtShift_description", "Night")
        ' The back-end gone: the save's call fails.
        server.Kill()
        server.WaitForExit(5000)

        Dim messages As Integer = 0
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.GetType().Name = "MessageBoxForm").ToList()
                                       messages += 1
                                       f.Close()
                                   Next
                               End Sub
        timer.Start()
        DirectCast(Member(admin, "btnShift_save"), Button).PerformClick()
        timer.Stop()

        Assert.Equal(1, messages)
        Assert.Equal("3", DirectCast(Member(admin, "txtShift_code"), Control).Text)
        Assert.Equal("Night", DirectCast(Member(admin, "txtShift_description"), Control).Text)
    End Sub

    <Fact>
    Public Sub A_certificate_without_id_is_not_saved_and_says_so()
        StartAdmin()
        DirectCast(Member(admin, "tsmiInternal_activities_certificate"), ToolStripMenuItem).PerformClick()
        Dim panel As Object = Member(admin, "ucInternal_activities_certificate")
        DirectCast(Member(panel, "txtDescription"), Control).Text = "Welding"

        Dim messages As Integer = 0
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.GetType().Name = "MessageBoxForm").ToList()
                                       messages += 1
                                       f.Close()
                                   Next
                               End Sub
        timer.Start()
        DirectCast(Member(panel, "btnCreate"), Button).PerformClick()
        timer.Stop()

        Assert.Equal(1, messages)
        Assert.DoesNotContain(".fensavo_save_certificate_20_0_19(", Journal(dataFolder))
    End Sub

    <Fact>
    Public Sub Add_all_adds_each_available_machine_once_with_its_own_event()
        ' Stop reason S10, which machines M1 and M2 do not have yet.
        WriteTable(dataFolder, "fensavo_get_stop_reason_list", "object_stop_reasons", {"stop_code", "stop_description"}, New Object() {"S10", "Tool change"})
        WriteTable(dataFolder, "fensavo_get_available_machines_having_stop_reason_20_0_19", "object_machines", {"object_no", "object_description"}, New Object() {"M1", "Press 1"}, New Object() {"M2", "Lathe 2"})
        WriteTable(dataFolder, "fensavo_get_selected_machines_having_stop_reason", "object_machines", {"object_no", "object_description"})
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_add_machines_having_stop_reason.txt"), "true")
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_create_event_21_5_0.txt"), "true")
        StartAdmin()
        DirectCast(Member(admin, "tsmiMachinespecific_stopreason_SMI_machines_having_stopreason"), ToolStripMenuItem).PerformClick()
        Dim panel As Object = Member(admin, "ucAdmin_machines_having_stop_reasons")
        Dim available As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(Member(panel, "gvAvailable_machines_stop_reasons"), DevExpress.XtraGrid.Views.Grid.GridView)
        Dim add_all As Button = DirectCast(Member(panel, "btnAdd_all"), Button)
        WaitFor(Function() available.RowCount = 2 AndAlso add_all.Enabled)

        ' Add all: each machine in the grid is added to S10 once and gets its own update event.
        Dim before As Integer = Journal(dataFolder).Length
        add_all.PerformClick()
        Dim calls As String() = Journal(dataFolder).Substring(before).Split(New String() {Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)

        Dim adds As String() = calls.Where(Function(l) l.Contains("WebServiceAdmin.fensavo_add_machines_having_stop_reason(")).Select(Function(l) l.Substring(l.IndexOf("machine_id="), l.IndexOf(")" & vbTab) - l.IndexOf("machine_id="))).ToArray()
        Assert.Equal({"machine_id=""M1"", code=""S10""", "machine_id=""M2"", code=""S10"""}, adds)
        Dim events As String() = calls.Where(Function(l) l.Contains(".fensavo_create_event_21_5_0(")).ToArray()
        Assert.Equal({"machine_id=""M1""", "machine_id=""M2"""}, events.Select(Function(l) System.Text.RegularExpressions.Regex.Match(l, "machine_id=(""[^""]*""|Nothing)").Value).ToArray())
        Assert.All(events, Sub(l) Assert.Contains("event_type=""UpdateMachineStopReasons """, l))
    End Sub

    <Fact>
    Public Sub An_edited_document_link_keeps_its_tool_when_updated()
        WriteTable(dataFolder, "fensavo_get_tools_3_0_D", "object_tools", {"tool_id", "tool_description"}, New Object() {"T1", "Mould one"})
        WriteTable(dataFolder, "fensavo_get_manually_linked_docs", "object_document_links", {"record_no", "company_id", "document_description", "document_link", "tool_id", "multi_condition_record_link", "notify_on_change", "web_address", "from_date", "to_date", "wildcard", "view_order"}, New Object() {4, "1", "Drawing", "drawing.pdf", "T1", 9, False, "", DBNull.Value, DBNull.Value, False, 0})
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_update_conditions.txt"), "true")
        StartAdmin()
        DirectCast(Member(admin, "tsmiManually_linked_documents2"), ToolStripMenuItem).PerformClick()
        Dim panel As Object = Member(admin, "ucManual_doc_links")
        Dim tool As DevExpress.XtraEditors.GridLookUpEdit = DirectCast(Member(panel, "gleTool_id"), DevExpress.XtraEditors.GridLookUpEdit)
        Dim links As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(Member(panel, "gvMan_linked_documents"), DevExpress.XtraGrid.Views.Grid.GridView)
        WaitFor(Function() tool.Properties.DataSource IsNot Nothing AndAlso links.RowCount = 1)
        Pump(1)

        ' Edit on the link to tool T1, then Update with nothing changed.
        links.FocusedRowHandle = 0
        links.SelectRow(0)
        DirectCast(Member(panel, "btnEdit"), Button).PerformClick()
        DirectCast(Member(panel, "btnUpdate"), Button).PerformClick()
        Dim update As String = Sql()
        Assert.StartsWith("update object_document_links ", update)
        Assert.Contains(", tool_id = 'T1', ", update)
    End Sub

    <Fact>
    Public Sub An_each_hour_schedule_is_sent_with_its_start_time()
        StartAdmin()
        DirectCast(Member(admin, "tsmiInternal_activities_schema"), ToolStripMenuItem).PerformClick()
        Dim panel As Object = Member(admin, "ucInternal_activity_schedule")
        DirectCast(Member(panel, "tbxDescription"), Control).Text = "Hourly oil check"
        DirectCast(Member(panel, "cbxType"), ComboBox).SelectedIndex = 2
        DirectCast(Member(panel, "cbxFrequency"), ComboBox).SelectedIndex = 2
        DirectCast(Member(panel, "tbxAmount_frequency"), Control).Text = "2"
        DirectCast(Member(panel, "dtpFrequency_start_time"), DateTimePicker).Value = New Date(2026, 3, 2, 6, 30, 0)

        ' Save new: the time-frequency schedule, each hour from 06:30, every 2 hours.
        DirectCast(Member(panel, "btnSave_new"), Button).PerformClick()
        Dim create As String = Journal(dataFolder).Split(New String() {Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries).Last(Function(l) l.Contains(".fensavo_create_internal_activity_schema_15_2_85("))
        Assert.Contains("description=""Hourly oil check"", type=""TIME_FREQUENCY"", ", create)
        Assert.Contains("""EACH_HOUR"", ", create)
        Assert.Contains("[""2026-03-02 06:30:00""]", create)
    End Sub

    <Fact>
    Public Sub A_machines_selection_cleared_in_both_lists_is_announced_by_its_event()
        WriteTable(dataFolder, "fensavo_get_machine_list_3_0", "object_machines", {"object_no", "object_description"}, New Object() {"100", "Press 100"})
        WriteTable(dataFolder, "fensavo_get_internal_activity_types", "object_internal_activity_types", {"record_no", "description"}, New Object() {"1", "Oil check"})
        WriteTable(dataFolder, "fensavo_get_internal_activity_selection_20_0_9", "selection", {"value"}, New Object() {"1"}, New Object() {"100"})
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_create_event_21_5_0.txt"), "true")
        StartAdmin()
        DirectCast(Member(admin, "tsmiInternal_activities_machine"), ToolStripMenuItem).PerformClick()
        Dim panel As Object = Member(admin, "ucInternal_activity_machine")
        Dim types As ListBox = DirectCast(Member(panel, "lbxType"), ListBox)
        Dim machines As ListBox = DirectCast(Member(panel, "lbxMachine"), ListBox)
        Assert.Equal(1, types.SelectedItems.Count)
        Assert.Equal(1, machines.SelectedItems.Count)

        ' Machine 100's type and machine unticked, then update.
        types.ClearSelected()
        machines.ClearSelected()
        DirectCast(Member(panel, "btnUpdate"), Button).PerformClick()
        Dim changed As String = Journal(dataFolder).Split(New String() {Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries).Single(Function(l) l.Contains(".fensavo_create_event_21_5_0("))
        Assert.Contains("record_link=""-1"", machine_id=""100"", event_type=""InternalActivitySelectionChanged""", changed)
    End Sub

    <Fact>
    Public Sub An_activity_chosen_while_the_last_ones_checklists_load_gets_its_own_checklists()
        WriteTable(dataFolder, "fensavo_get_checklist_3_0", "object_checklist", {"record_no", "description"}, New Object() {1, "Oil"})
        StartAdmin()
        DirectCast(Member(admin, "tsmiInternal_activities_actions"), ToolStripMenuItem).PerformClick()
        Dim panel As Object = Member(admin, "ucInternal_activity")
        Dim loader As ComponentModel.BackgroundWorker = DirectCast(Member(Member(panel, "activityMultipleChecklist"), "bgwLoadLists"), ComponentModel.BackgroundWorker)
        WaitFor(Function() Journal(dataFolder).Contains(".fensavo_get_checklist_3_0(") AndAlso Not loader.IsBusy)

        ' Activity 501 chosen, then activity 502 once 501's links were asked for but before they
        ' are shown (no messages pumped in between).
        panel.GetType().GetProperty("Record_no").SetValue(panel, 501)
        Do Until Journal(dataFolder).Contains("""activity_record_no"":""501""")
            Threading.Thread.Sleep(20)
        Loop
        panel.GetType().GetProperty("Record_no").SetValue(panel, 502)
        WaitFor(Function() Journal(dataFolder).Contains("""activity_record_no"":""502""") AndAlso Not loader.IsBusy, 15)
    End Sub

    <Fact>
    Public Sub An_activitys_checklist_links_that_could_not_be_read_are_not_cleared_by_its_update()
        WriteTable(dataFolder, "fensavo_get_checklist_3_0", "object_checklist", {"record_no", "description"}, New Object() {1, "Oil"})
        ' The back-end refuses the activity's checklist links.
        JsonAnswer(4, "Unspecified error").WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.internal_activities_multiple_checklists.xml"), System.Data.XmlWriteMode.WriteSchema)
        StartAdmin()
        DirectCast(Member(admin, "tsmiInternal_activities_actions"), ToolStripMenuItem).PerformClick()
        Dim panel As Object = Member(admin, "ucInternal_activity")
        Dim lists As Global.dratenex.ucInternalActivityMultipleChecklists = DirectCast(Member(panel, "activityMultipleChecklist"), Global.dratenex.ucInternalActivityMultipleChecklists)
        Dim loader As ComponentModel.BackgroundWorker = DirectCast(Member(lists, "bgwLoadLists"), ComponentModel.BackgroundWorker)

        ' Activity 501 chosen, then saved as its update saves it.
        panel.GetType().GetProperty("Record_no").SetValue(panel, 501)
        WaitFor(Function() Journal(dataFolder).Contains("""activity_record_no"":""501""") AndAlso Not loader.IsBusy)
        Pump(1)
        lists.SaveNew(501)
        Assert.DoesNotContain("""feature"":""clear""", Journal(dataFolder))
    End Sub

    <Fact>
    Public Sub An_edited_setting_is_updated_in_its_own_row_after_a_refused_delete_of_another()
        WriteTable(dataFolder, "fensavo_get_general_company_settings", "fensavo_ex_multiTable", {"record_no", "companyId", "fieldname", "value", "tableName", "description"},
                   New Object() {11, "1", "log_days", "30", "client", "Days logs are kept"}, New Object() {12, "1", "alternative_prefix_ID", "00", "sf132", "Scan prefix"})
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_update_general_company_settings_22_6_0.txt"), "true")
        StartAdmin()
        DirectCast(Member(admin, "tsmiGeneral_company_settings"), ToolStripMenuItem).PerformClick()
        Dim panel As Object = Member(admin, "ucAdmin_general_company_settings")
        Dim settings As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(Member(panel, "gvGeneral_company_settings"), DevExpress.XtraGrid.Views.Grid.GridView)
        WaitFor(Function() settings.RowCount = 2)

        ' Edit on record 11, its value changed to 45; then Delete on record 12, answered No; then Update.
        settings.FocusedRowHandle = 0
        settings.SelectRow(0)
        DirectCast(Member(panel, "btnEdit"), Button).PerformClick()
        DirectCast(Member(panel, "txtValue"), Control).Text = "45"
        settings.FocusedRowHandle = 1
        Assert.Equal(1, Answer(DialogResult.No, Sub() DirectCast(Member(panel, "btnDelete"), Button).PerformClick()))
        DirectCast(Member(panel, "btnUpdate"), Button).PerformClick()

        Dim update As String = Journal(dataFolder).Split(New String() {vbLf}, StringSplitOptions.None).Single(Function(l) l.Contains(".fensavo_update_general_company_settings_22_6_0("))
        Assert.Contains("fieldname=""log_days"", value=""45"", tableName=""client"", description=""Days logs are kept"", record_no=""11"",", update)
        Assert.DoesNotContain(".fensavo_delete_general_company_settings_22_6_0(", Journal(dataFolder))
    End Sub

    <Fact>
    Public Sub A_stop_reason_the_backend_refuses_is_not_taken_for_saved()
        ' The back-end refuses the insert: the stop code exists already.
        File.WriteAllText(Path.Combine(dataFolder, "dratenex_sysadm_3_0.txt"), "Error:2627")
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_create_conditions.txt"), "5")
        StartAdmin()
        Text("txtStopreason_stopreason", "S10")
        Text("txtStopreason_description", "Tool change")
        Text("txtStopreason_scrap_percentage", "0")
        Text("txtStopreason_stop_code_reuse_time", "0")
        Text("txtStopreason_vieworder", "1")
        Choose("cmbStopreason_code_type", "stop")
        Choose("cmbStopreason_group", "G1 : Tools")

        ' The save of a new stop reason, for no machine in particular (Yes), then the refusal's message.
        Dim saved As Object = Nothing
        Assert.Equal(2, Answer(DialogResult.Yes, Sub() saved = GetType(Global.dratenex.frmAdmin).GetMethod("save_stopreason", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(admin, New Object() {True})))
        Assert.StartsWith("insert into object_stop_reasons ", Sql())
        Assert.Equal(False, saved)
    End Sub

    <Fact>
    Public Sub The_sql_query_tag_tester_replaces_only_the_tags()
        ' The query the SQL query screen's test button hands to the tag tester, machine tag filled in.
        Using tester As New Global.dratenex.frmTag_tester("SELECT Name FROM object_machines WHERE company_id = <%company_id%> AND Description = '<%Machine%>'", "Test")
            tester.Show()
            Dim panel As Control = DirectCast(Member(tester, "xscPanel"), Control)
            WaitFor(Function() panel.Controls.Count > 0)
            Assert.Equal(1, panel.Controls.Count)
            DirectCast(Member(panel.Controls(0), "txtInput"), Control).Text = "Press 1"
            DirectCast(Member(tester, "btnOk"), Button).PerformClick()
            Assert.True(tester.Ok)
            Assert.Equal("SELECT Name FROM object_machines WHERE company_id = <%company_id%> AND Description = 'Press 1'", tester.Output)
        End Using
    End Sub

    ''' <summary>
    ''' Logs in to the stand-in, shows the client as the start does (StrApp dratenex, the client as
    ''' its default instance) and opens frmAdmin from its Tools > Options menu.
    ''' </summary>
    Private Sub StartAdmin()
        AddHandler Application.ThreadException, handler
        server = StandInBackend.Start(port, dataFolder)
        client = StandInBackend.ShowClientAfterLogin(port, workFolder)
        app.GetType("dratenex.modStart").GetField("StrApp").SetValue(Nothing, "dratenex")
        DefaultClient(client)
        DirectCast(Member(client, "tsmiTools_option"), ToolStripMenuItem).PerformClick()
        admin = Application.OpenForms.OfType(Of Global.dratenex.frmAdmin)().Single()
        Assert.True(admin.Visible)
    End Sub

    ''' <summary>
    ''' My.Forms.frmClient, which frmAdmin reads its user from.
    ''' </summary>
    Private Shared Sub DefaultClient(value As Global.dratenex.frmClient)
        Dim forms As Object = app.GetType("dratenex.My.MyProject", True).GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        forms.GetType().GetField("m_frmClient", BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(forms, value)
    End Sub

    Private Sub Text(name As String, value As String)
        DirectCast(Member(admin, name), Control).Text = value
    End Sub

    Private Sub Choose(name As String, item As String)
        Dim combo As ComboBox = DirectCast(Member(admin, name), ComboBox)
        combo.SelectedIndex = combo.Items.Add(item)
    End Sub

    ''' <summary>
    ''' The user save that frmAdmin's save (True) and update (False) buttons run.
    ''' </summary>
    Private Sub Save(create_new As Boolean)
        GetType(Global.dratenex.frmAdmin).GetMethod("save_user", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(admin, New Object() {create_new})
    End Sub

    ''' <summary>
    ''' The last SQL statement the form sent, as the stand-in got it.
    ''' </summary>
    Private Function Sql() As String
        Dim call_start As String = "dratenex_sysadm_3_0(company_id=""1"", company_key=""standin-key-1"", who=""demo"", ssql="""
        Dim calls As String = Journal(dataFolder)
        Dim line As String = calls.Split(New String() {Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries).Last(Function(l) l.Contains(call_start))
        line = line.Substring(line.IndexOf(call_start) + call_start.Length)
        Return line.Substring(0, line.LastIndexOf(""")")).Replace("\r\n", " ")
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        RemoveHandler Application.ThreadException, handler
        If admin IsNot Nothing Then admin.Dispose()
        DefaultClient(Nothing)
        app.GetType("dratenex.modStart").GetField("StrApp").SetValue(Nothing, oldApp)
        HideClient(client)
        EndTest(server, oldFolder, root)
        Assert.All(errors, Sub(ex) Assert.IsType(Of ObjectDisposedException)(ex))
    End Sub

    <Fact>
    Public Sub An_edited_etouch_menu_keeps_its_functions_and_my_day_menus()
        ' Machine M1's terminal menus, the functions and my day menus shown.
        WriteTable(dataFolder, "fensavo_get_object_touch_parameters_menu_list_2_6_C", "object_touch_parameters",
                   {"record_no", "company_id", "company_key", "machine_id", "stop_reason_menu", "scrap_menu", "consumption_tool_menu", "print_menu", "machine_list_menu", "statistics_menu", "overview_menu", "activities_menu", "notes_menu", "other_menu", "material_menu", "good_qty_menu", "document_menu", "traceability_menu", "functions_menu", "my_day_menu", "label_menu", "friend_menu", "show_order_menu", "part_question_menu"},
                   New Object() {5, "1", "standin-key-1", "M1", True, True, True, True, True, True, True, False, True, True, True, True, True, True, True, True, True, True, True, True})
        StartAdmin()
        DirectCast(Member(admin, "tsmie_touch_menu"), ToolStripMenuItem).PerformClick()
        Dim menus As DataGridView = DirectCast(Member(admin, "dgveTouch_menu"), DataGridView)
        WaitFor(Function() menus.Rows.Count > 0)

        ' Edit on M1's row, then Update with nothing changed.
        menus.CurrentCell = menus.Rows(0).Cells("machine_id")
        DirectCast(Member(admin, "btneTouch_menu_edit"), Button).PerformClick()
        DirectCast(Member(admin, "btneTouch_menu_update"), Button).PerformClick()
        Dim update As String = Sql()
        Assert.StartsWith("update object_touch_parameters set ", update)
        Assert.Contains("functions_menu = 'True', my_day_menu = 'True', ", update)
        Assert.EndsWith("where record_no = 5", update)
    End Sub

    <Fact>
    Public Sub The_etouch_parameters_layouts_are_those_of_the_etouch_parameters_grid()
        StartAdmin()
        Dim handler As Object = Member(admin, "lhETouch_parameters_layout_handler")
        Dim grid As Object = handler.GetType().GetField("gcGrid_control", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(handler)
        Assert.Same(Member(admin, "gcEtouch_parameters"), grid)
    End Sub

    <Fact>
    Public Sub A_pdf_slide_with_empty_description_and_header_size_is_loaded_for_editing()
        ' PDF slide 3 without description, header size and header style.
        WriteTable(dataFolder, "fensavo_get_attention_PDF_records", "object_attention_smart_PDF",
                   {"record_no", "company_id", "object_id", "description", "header_text", "header_font", "header_fontsize", "header_size", "header_bold", "header_italics", "header_underline", "DB_file_ID", "DB_file_category_ID"},
                   New Object() {1, "1", 3, DBNull.Value, "Welcome", "Arial", 12, DBNull.Value, DBNull.Value, DBNull.Value, DBNull.Value, 4, 2})
        StartAdmin()
        DirectCast(Member(admin, "tsmiAttention_smartPDF"), ToolStripMenuItem).PerformClick()
        Dim smart As Form = Application.OpenForms.OfType(Of Global.dratenex.frmAdmin_smart_chart_and_grid)().Single()
        Try
            Dim pdfs As DataGridView = DirectCast(Member(smart, "dgvPDF"), DataGridView)
            WaitFor(Function() pdfs.Rows.Count > 0)

            ' Edit on slide 3.
            pdfs.Rows(0).Selected = True
            DirectCast(Member(smart, "btnAdmin_attention_smartgrid_edit"), Button).PerformClick()
            Assert.Equal("3", DirectCast(Member(smart, "txtPDF_object_id"), Control).Text)
            Assert.Equal("", DirectCast(Member(smart, "txtPDF_description"), Control).Text)
            Assert.Equal("Welcome", DirectCast(Member(smart, "txtPDF_header_text"), Control).Text)
            Assert.Equal("12", DirectCast(Member(smart, "txtPDF_header_fontsize"), Control).Text)
            Assert.Equal("0", DirectCast(Member(smart, "txtPDF_header_size"), Control).Text)
            Assert.Equal(CheckState.Unchecked, DirectCast(Member(smart, "chkPDF_header_bold"), CheckBox).CheckState)
        Finally
            smart.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Updated_etouch_parameters_keep_the_machines_special_functions()
        ' Machine M1's parameters, record 5, with special functions 1 and 20 set.
        Dim columns As New List(Of String) From {"record_no", "machine_id"}
        Dim values As New List(Of Object) From {5, "M1"}
        For n As Integer = 1 To 20
            columns.Add("special_function" & n)
            values.Add(If(n = 1, 3, If(n = 20, 7, 0)))
        Next
        WriteTable(dataFolder, "fensavo_get_object_touch_parameters_list", "object_touch_parameters", columns.ToArray(), values.ToArray())
        StartAdmin()
        ' The page's lists the stand-in has no rows for are each reported; the messages are closed.
        Answer(DialogResult.OK, Sub() DirectCast(Member(admin, "tsmie_touch_parameters"), ToolStripMenuItem).PerformClick())
        Dim grid As DevExpress.XtraGrid.GridControl = DirectCast(Member(admin, "gcEtouch_parameters"), DevExpress.XtraGrid.GridControl)
        WaitFor(Function() TypeOf grid.DataSource Is System.Data.DataTable)

        ' Update of record 5, as after Edit on its row; the missing settings' message is closed.
        GetType(Global.dratenex.frmAdmin).GetField("intRecord_no", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(admin, 5)
        Choose("cmbeTouch_parameters_machine_id", "M1 : Press 1")
        Answer(DialogResult.OK, Sub() GetType(Global.dratenex.frmAdmin).GetMethod("save_eTouch_parameters", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(admin, New Object() {False}))
        Dim update As String = Sql()
        Assert.StartsWith("update object_touch_parameters SET machine_id = 'M1'", update)
        Assert.Contains(", special_function1 = 3, special_function2 = 0,", update)
        Assert.Contains(", special_function20 = 7,", update)
    End Sub

    <Fact>
    Public Sub A_kpi_that_could_not_be_saved_keeps_its_input_and_says_so()
        ' The KPI page's list, without KPIs; the back-end refuses the insert: the code exists already.
        WriteTable(dataFolder, "fensavo_get_KPI_list_2_6_C", "object_KPI",
                   {"record_no", "company_id", "code", "description", "unit", "target", "owner", "group_id", "view_order", "notes", "a_level_id", "b_level_id", "c_level_id", "stakeholder_level_id", "process_level_id",
                    "owner2", "show_value", "target_color", "trend_color", "value_color", "min_y", "max_y", "value_should_be", "formula", "formula_decimals", "value_heading_w", "value_heading_x", "value_heading_y", "value_heading_z",
                    "document_instruction", "formula_type", "symbol_type", "has_target", "target_type", "target_limit", "aggregate_from_daughter", "get_average_from_mother"})
        File.WriteAllText(Path.Combine(dataFolder, "dratenex_sysadm_3_0.txt"), "Error:2627")
        StartAdmin()
        DirectCast(Member(admin, "tsmiKPI_KPI"), ToolStripMenuItem).PerformClick()
        Text("txtKPI_KPI_code", "K1")
        Text("txtKPI_KPI_description", "Scrap rate")
        Text("txtKPI_KPI_target", "5")

        ' Save (with or without a symbol type to choose): a message, and the KPI entered stays in the form.
        Assert.Equal(1, Answer(DialogResult.OK, Sub() DirectCast(Member(admin, "btnKPI_KPI_save"), Button).PerformClick()))
        Assert.Equal("K1", DirectCast(Member(admin, "txtKPI_KPI_code"), Control).Text)
        Assert.Equal("Scrap rate", DirectCast(Member(admin, "txtKPI_KPI_description"), Control).Text)
    End Sub

    <Fact>
    Public Sub A_new_stop_reason_is_stored_with_its_reset_code_event_and_time()
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_create_conditions.txt"), "5")
        StartAdmin()
        Text("txtStopreason_stopreason", "S10")
        Text("txtStopreason_description", "Tool change")
        Text("txtStopreason_scrap_percentage", "0")
        Text("txtStopreason_stop_code_reuse_time", "0")
        Text("txtStopreason_vieworder", "1")
        Choose("cmbStopreason_code_type", "stop")
        Choose("cmbStopreason_group", "G1 : Tools")
        ' Reset by code 12 on event 3 at 06:30.
        Dim code As ComboBox = DirectCast(Member(admin, "cmbStopreason_reset_code"), ComboBox)
        code.SelectedIndex = code.Items.Add(New Global.dratenex.TextToID(12, "Shift reset"))
        Dim [event] As ComboBox = DirectCast(Member(admin, "cmbStopreason_reset_event"), ComboBox)
        [event].SelectedIndex = [event].Items.Add(New Global.dratenex.TextToID(3, "Shift change"))
        DirectCast(Member(admin, "dtpStopreason_reset_time"), DateTimePicker).Value = New Date(2026, 12, 14, 6, 30, 0)

        ' The save of a new stop reason, for no machine in particular (Yes).
        Answer(DialogResult.Yes, Sub() GetType(Global.dratenex.frmAdmin).GetMethod("save_stopreason", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(admin, New Object() {True}))
        Dim insert As String = Sql()
        Assert.StartsWith("insert into object_stop_reasons ", insert)
        Assert.Contains(", opc_action_record_link, reset_code, reset_event, reset_time, ", insert)
        Assert.Contains(", N'12', '3', '" & New Date(1900, 1, 1, 6, 30, 0).ToString & "', ", insert)
    End Sub

End Class
