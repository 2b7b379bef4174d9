' frmClient's machine settings tab against the back-end stand-in stubs/SoapBackend (started on a
' free port with a copy of its shipped data folder, to which the test adds its machines' settings
' and the tab's lists): shown from the side toolbar for the chosen machine, it shows that machine's
' saved values, and its Save sends them. The form's members are Friend or Private, so they are
' reached by reflection.
Imports System.Data
Imports System.IO

<Collection("Working folder")>
Public Class ClientMachineSettingsTests
    Implements IDisposable

    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "clientmachinesettings_" & Guid.NewGuid().ToString("N"))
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

    ''' <summary>
    ''' The tab's lists written to the stand-in's data; returns the machine list (M1, M2) to be written.
    ''' </summary>
    Private Function Machines_and_lists() As DataSet
        Dim machines As New DataSet("NewDataSet")
        Dim dt As DataTable = machines.Tables.Add("object_machines")
        For Each strColumn As String In {"object_no", "object_description", "email_1", "email_2", "sms_nr", "pager_group", "pager_id", "sms_order_ready", "email_order_ready", "pager_id_order_ready", "pager_group_order_ready", "category", "zone", "shift_calendar"}
            dt.Columns.Add(strColumn)
        Next
        For Each strColumn As String In {"email_on_off", "sms_on_off", "machine_block_on_off", "pager_on_off", "alarm_on_stop", "alarm_on_drec", "alarm_order_ready"}
            dt.Columns.Add(strColumn, GetType(Boolean))
        Next
        dt.Columns.Add("remaining_time_order_ready", GetType(Integer))
        dt.Columns.Add("start_time_elarm", GetType(Date)).DateTimeMode = DataSetDateTime.Unspecified
        dt.Columns.Add("start_time_smslarm", GetType(Date)).DateTimeMode = DataSetDateTime.Unspecified
        dt.Rows.Add("M1", "Press 1", "press1@plant.test", "", "+4611", "PG1", "P11", "", "", "", "", "CAT1", "Z1", "CAL1", False, False, False, False, False, False, False, 10, #2026-01-01 06:00#, #2026-01-01 06:00#)
        dt.Rows.Add("M2", "Lathe 2", "lathe2@plant.test", "shift2@plant.test", "+4622", "PG2", "P21", "+4633", "ready2@plant.test", "P11", "PG1", "CAT2", "Z2", "CAL2", True, False, True, True, True, False, True, 45, #2026-03-04 06:30#, #2026-03-05 22:15#)
        WriteTable(dataFolder, "fensavo_get_calendars", "object_shift_calendar", {"calendar_id", "calendar_description"}, New Object() {"CAL1", "Two shifts"}, New Object() {"CAL2", "Three shifts"})
        WriteTable(dataFolder, "fensavo_get_message_group", "object_message_group", {"group_id", "group_description"}, New Object() {"MG1", "Setters"}, New Object() {"MG2", "Foremen"})
        WriteTable(dataFolder, "fensavo_get_pager_group_list", "object_pager_groups", {"group_id", "description"}, New Object() {"PG1", "Hall A"}, New Object() {"PG2", "Hall B"})
        WriteTable(dataFolder, "fensavo_get_pager", "object_pager", {"pager_id", "description"}, New Object() {"P11", "Setter A"}, New Object() {"P21", "Setter B"})
        Dim locations As DataSet = JsonAnswer()
        For Each strTable As String In {"object_machine_categories", "object_zones"}
            Dim dtLocations As DataTable = locations.Tables.Add(strTable)
            dtLocations.Columns.Add("code")
            dtLocations.Columns.Add("description")
            dtLocations.Rows.Add(If(strTable = "object_zones", "Z1", "CAT1"), "First")
            dtLocations.Rows.Add(If(strTable = "object_zones", "Z2", "CAT2"), "Second")
        Next
        locations.WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.get_location_type.xml"), XmlWriteMode.WriteSchema)
        Return machines
    End Function

    <Fact>
    Public Sub The_machine_settings_tab_shows_the_chosen_machines_saved_values()
        Machines_and_lists().WriteXml(Path.Combine(dataFolder, "fensavo_get_machine_list.xml"), XmlWriteMode.WriteSchema)
        server = StandInBackend.Start(port, dataFolder)
        client = StandInBackend.ShowClientAfterLogin(port, workFolder)
        client.usClient.Chosen_machine_id = "M2"

        Click(client, "tsbtnMachine_settings")

        Dim ctl As Func(Of String, Control) = Function(strName) DirectCast(Member(client, strName), Control)
        Dim chosen As Func(Of String, String) = Function(strName) CType(DirectCast(ctl(strName), ComboBox).SelectedItem, Global.dratenex.TextToValue).value
        Assert.Equal({"lathe2@plant.test", "shift2@plant.test", "+4622", "45", "+4633", "ready2@plant.test"},
                     {"txtMachine_s_email1", "txtMachine_s_email2", "txtMachine_s_sms", "txtMachine_s_order_ready_min", "txtMachine_s_order_ready_sms", "txtMachine_s_order_ready_email"}.Select(Function(n) ctl(n).Text).ToArray())
        Assert.Equal({True, False, True, True, True, False, True},
                     {"cbxMachine_s_alarm_email", "cbxMachine_s_alarm_sms", "cbxMachine_e_block", "cbxMachine_s_pager_on_off", "cbxMachine_s_alarm_on_stop", "cbxMachine_s_alarm_on_drec", "cbxMachine_s_order_ready_on_off"}.Select(Function(n) DirectCast(ctl(n), CheckBox).Checked).ToArray())
        Assert.Equal({"CAL2", "CAT2", "Z2"}, {"cmbMachine_calendar", "cmbMachine_s_category", "cmbMachine_s_zone"}.Select(chosen).ToArray())
        Assert.Equal({"PG2 : Hall B", "P21 : Setter B", "PG1 : Hall A", "P11 : Setter A"},
                     {"cmbMachine_s_pager_group", "cmbMachine_s_pager_id", "cmbMachine_s_order_ready_pager_group", "cmbMachine_s_order_ready_pager_id"}.Select(Function(n) ctl(n).Text).ToArray())
        Assert.Equal(#2026-03-04 06:30#, DirectCast(ctl("dtpMachine_s_email_startdate"), DateTimePicker).Value)
        Assert.Equal(#2026-03-05 22:15#, DirectCast(ctl("dtpMachine_s_sms_starttime"), DateTimePicker).Value)
        Assert.Equal(2, DirectCast(ctl("cmbMachine_settings_level1_message_group"), ComboBox).Items.Count)
    End Sub

    <Fact>
    Public Sub Save_sends_the_chosen_machines_own_escalation_settings()
        Dim machines As DataSet = Machines_and_lists()
        Dim m2 As Object() = {True, True, 15, 30, 60, "MG2", "MG1", "MG2"}
        For i As Integer = 0 To m2.Length - 1
            Dim strColumn As String = {"escalation_active", "escalation_mail_on_de_escalation", "escalation_level1_minutes", "escalation_level2_minutes", "escalation_level3_minutes",
                                       "escalation_level1_message_group", "escalation_level2_message_group", "escalation_level3_message_group"}(i)
            machines.Tables("object_machines").Columns.Add(strColumn, m2(i).GetType())
            machines.Tables("object_machines").Rows(1)(strColumn) = m2(i)
        Next
        machines.WriteXml(Path.Combine(dataFolder, "fensavo_get_machine_list.xml"), XmlWriteMode.WriteSchema)
        server = StandInBackend.Start(port, dataFolder)
        client = StandInBackend.ShowClientAfterLogin(port, workFolder)

        For Each strMachine As String In {"M2", "M1"}
            client.usClient.Chosen_machine_id = strMachine
            Click(client, "tsbtnMachine_settings")
            DirectCast(Member(client, "btnMachine_s_save"), Button).PerformClick()
            DirectCast(Member(client, "btnMachine_s_cancel"), Button).PerformClick()
        Next

        Dim sent As String() = Journal(dataFolder).Split({vbLf}, StringSplitOptions.None).Where(Function(l) l.Contains("Service1.fensavo_update_machine_settings_21_9_0(")).Select(Function(l) l.Substring(l.IndexOf("escalation_active=")).Split(vbTab)(0)).ToArray()
        Assert.Equal({"escalation_active=""True"", escalation_mail_on_de_escalation=""True"", escalation_level1_minutes=""15"", escalation_level2_minutes=""30"", escalation_level3_minutes=""60"", escalation_level1_message_group=""MG2"", escalation_level2_message_group=""MG1"", escalation_level3_message_group=""MG2"")",
                      "escalation_active=""False"", escalation_mail_on_de_escalation=""False"", escalation_level1_minutes=""0"", escalation_level2_minutes=""0"", escalation_level3_minutes=""0"", escalation_level1_message_group="""", escalation_level2_message_group="""", escalation_level3_message_group="""")"}, sent)
    End Sub

    <Fact>
    Public Sub Save_as_sends_the_picked_checklist_when_its_description_is_a_number()
        ' Checklist 7 is called "2", and checklist 2 comes before it in the list.
        WriteTable(dataFolder, "fensavo_get_list_header", "object_list_header", {"record_no", "description"}, New Object() {2, "Daily check"}, New Object() {7, "2"})
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_create_machine_machine_property_16_1_107.txt"), "true")
        server = StandInBackend.Start(port, dataFolder)
        LoginAsDemo(port)
        UiThread.UseThisThread()
        ' The list's first entry shows text 4996; the inner ComboBox (Mono) can't take an entry without text.
        Dim translation As Object = GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.modShared", True).GetField("tlFensavo").GetValue(Nothing)
        Dim texts As Object = translation.GetType().GetField("strTl").GetValue(translation)
        Dim language(8000) As String
        language(4996) = "None"
        translation.GetType().GetField("strTl").SetValue(translation, language)
        Dim settings As New Global.dratenex.frmMachine_machine_settings_main()
        Try
            settings.Show()
            Dim tabs As DevExpress.XtraTab.XtraTabControl = DirectCast(Member(settings, "xtcMain"), DevExpress.XtraTab.XtraTabControl)
            tabs.SelectedTabPage = DirectCast(Member(settings, "xtpProperty_group"), DevExpress.XtraTab.XtraTabPage)
            Dim checklist As DevExpress.XtraEditors.ComboBoxEdit = DirectCast(Member(settings, "cbeChecklist"), DevExpress.XtraEditors.ComboBoxEdit)
            WaitFor(Function() checklist.Properties.Items.Count = 3)

            DirectCast(Member(settings, "teProperty_description"), Control).Text = "Oil level"
            checklist.SelectedIndex = 2
            DirectCast(Member(settings, "btnProperty_save_as"), Button).PerformClick()

            Dim sent As String = Journal(dataFolder).Split({vbLf}, StringSplitOptions.None).Single(Function(l) l.Contains(".fensavo_create_machine_machine_property_16_1_107("))
            Assert.Contains("checklist_record_no=""7""", sent)
        Finally
            settings.Dispose()
            translation.GetType().GetField("strTl").SetValue(translation, texts)
        End Try
    End Sub

    <Fact>
    Public Sub A_production_setting_whose_save_fails_says_so()
        server = StandInBackend.Start(port, dataFolder)
        LoginAsDemo(port)
        UiThread.UseThisThread()
        Dim input As New Global.dratenex.frmProduction_settings_input_form("")
        Try
            input.Show()
            ' Part P-100's setting 31 changed from 10 to 12.
            Dim settings As New DataTable
            For Each strColumn As String In {"setting_type", "property_set_value", "new_property_set_value", "omsmp_record_no", "value_priority"}
                settings.Columns.Add(strColumn)
            Next
            settings.Rows.Add("part", "10", "12", "31", "0")
            DirectCast(Member(input, "gcSettings"), DevExpress.XtraGrid.GridControl).DataSource = settings
            input.Part_no = "P-100"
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
            DirectCast(Member(input, "btnUpdate"), Control).Select()
            DirectCast(Member(input, "btnUpdate"), Button).PerformClick()
            timer.Stop()

            Assert.Equal(1, messages)
        Finally
            input.Dispose()
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        HideClient(client)
        EndTest(server, oldFolder, root)
    End Sub

End Class
