' The internal activities mode (start file fensavo_internal_activities) as modStart opens it: the
' chooser in stand-alone mode, shown modal, against the back-end stand-in stubs/SoapBackend on a
' free port with a checklist activity in a copy of its data folder. A timer plays the user in the
' modal forms: the employee number in the keyboard the chooser asks with, Perform on the activity
' (signature with verification), a value on each checklist row with the keypad, then its exit.
' Controls are Friend members, reached by reflection; each click is raised on the control itself.
Imports System.Data
Imports System.IO

<Collection("Working folder")>
Public Class ChecklistTests
    Implements IDisposable

    Private ReadOnly modShared As Type = GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.modShared", True)
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "checklist_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFolder As String = Path.Combine(root, "backend")
    Private ReadOnly workFolder As String = Path.Combine(root, "work")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private server As Process

    Private step_no As Integer = 0
    Private questions As New List(Of String)
    Private note As String = Nothing

    <Fact>
    Public Sub A_checklist_activity_shows_its_rows_and_its_signing_is_sent()
        Serve_the_checklist_activity()

        UiThread.UseThisThread()
        Dim user As New Windows.Forms.Timer With {.Interval = 300}
        AddHandler user.Tick, AddressOf Play_the_user
        user.Start()
        ' As modStart's fensavo_internal_activities branch.
        Dim frm As New Global.dratenex.frmInternal_activities_chooser("standalone", "", -1)
        frm.ShowDialog()
        frm.Dispose()
        user.Stop()

        Assert.Equal({"Oil level (mm)", "Pressure (bar)"}, questions)
        Dim journal As String = StandInBackend.Journal(dataFolder)
        Assert.Contains("Service1.fensavo_verify_employee(company_id=""1"", company_key=""standin-key-1"", machine_id="""", employee_id=""123"")", journal)
        Assert.Contains("function_name=""update_internal_activity_owner"", json_data=""{""record_no"":""501"",""owner"":""123"",""user"":""123""", journal)
        Assert.Contains("Service1.fensavo_update_internal_activity_action_list_checklist_21_8_0(company_id=""1"", company_key=""standin-key-1"", record_no=""9001"", entered_value=""50"", who=""123""", journal)
        Assert.Contains("Service1.fensavo_update_internal_activity_action_list_checklist_21_8_0(company_id=""1"", company_key=""standin-key-1"", record_no=""9002"", entered_value=""6"", who=""123""", journal)
        Assert.Matches("function_name=""fensavo_update_internal_activity_action_list_status"", json_data=""\{""record_no"":""501"",""who"":""123"",""finished_date"":""[^""]+"",""status"":""1""\}""", journal)
    End Sub

    ''' <summary>
    ''' Activity 501 with its two checklist rows in a copy of the stand-in's data, and the client
    ''' pointed at it.
    ''' </summary>
    Private Sub Serve_the_checklist_activity()
        CopyShippedData(dataFolder)

        Dim activities As DataSet = JsonAnswer()
        Dim list As DataTable = activities.Tables.Add("activities")
        list.Columns.Add("record_no", GetType(Integer))
        list.Columns.Add("action_description", GetType(String))
        list.Columns.Add("use_checklist", GetType(Boolean))
        list.Columns.Add("action_id", GetType(Integer))
        list.Columns.Add("authentication_mode", GetType(String))
        list.Columns.Add("special_function_number", GetType(Integer))
        list.Columns.Add("machine_id", GetType(String))
        list.Columns.Add("perform", GetType(Integer))
        list.Rows.Add(501, "Daily press check", True, 77, "USER_WITH_VERIFICATION", -1, "M1", 1)
        activities.WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.get_internal_activity_action_list.xml"), XmlWriteMode.WriteSchema)

        Dim checklist As DataSet = JsonAnswer()
        Dim rows As DataTable = checklist.Tables.Add("checklist")
        For Each column As String In {"question", "deviation_text", "entered_value", "exception_note", "value_unit", "work_order_no", "card_no", "machine_id", "part_no", "part_type_id", "tool_id", "p_order"}
            rows.Columns.Add(column, GetType(String))
        Next
        For Each column As String In {"record_no", "row_number", "input_type", "checklist_status"}
            rows.Columns.Add(column, GetType(Integer))
        Next
        For Each column As String In {"checklist_row_locked", "locked", "allow_user_edit"}
            rows.Columns.Add(column, GetType(Boolean))
        Next
        For Each column As String In {"nominal_value", "lower_limit", "upper_limit", "lower_reasonable_limit", "upper_reasonable_limit"}
            rows.Columns.Add(column, GetType(Double))
        Next
        AddRow(rows, 9001, 1, "Oil level (mm)", 50, 40, 60, "mm")
        AddRow(rows, 9002, 2, "Pressure (bar)", 6, 4, 8, "bar")
        checklist.WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.get_internal_activity_action_list_checklist.xml"), XmlWriteMode.WriteSchema)
        JsonAnswer().WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.update_internal_activity_owner.xml"), XmlWriteMode.WriteSchema)
        JsonAnswer().WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.fensavo_update_internal_activity_action_list_status.xml"), XmlWriteMode.WriteSchema)
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_is_valid_employee_number.txt"), "true")
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_verify_employee.txt"), "true")
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_get_employee_lang_code.txt"), "ENG")
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_update_internal_activity_action_list_checklist_21_8_0.txt"), "OK")

        Directory.CreateDirectory(workFolder)
        Directory.SetCurrentDirectory(workFolder)
        Dim port As Integer = FreePort()
        server = StandInBackend.Start(port, dataFolder)
        PointClientAtServer(port)
        modShared.GetField("StrCompany_id").SetValue(Nothing, "1")
        modShared.GetField("StrCompany_key").SetValue(Nothing, "standin-key-1")
    End Sub

    <Fact>
    Public Sub A_deviation_note_the_backend_did_not_store_is_not_shown_as_the_rows_answer()
        Serve_the_checklist_activity()
        JsonAnswer(4, "Unspecified error").WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.internal_activities_set_deviation.xml"), XmlWriteMode.WriteSchema)
        UiThread.UseThisThread()
        Dim user As New Windows.Forms.Timer With {.Interval = 300}
        AddHandler user.Tick, AddressOf Play_the_user_with_a_deviation
        user.Start()
        Dim frm As New Global.dratenex.frmInternal_activities_chooser("standalone", "", -1)
        frm.ShowDialog()
        frm.Dispose()
        user.Stop()

        Assert.Contains("function_name=""internal_activities_set_deviation"", json_data=""{""record_no"":""9001"",""deviation"":""Gauge broken""}""", StandInBackend.Journal(dataFolder))
        Assert.Equal("", note)
    End Sub

    ''' <summary>
    ''' As Play_the_user up to the checklist; there a deviation note on the first row, then the
    ''' row's note as the grid holds it, and the exit.
    ''' </summary>
    Private Sub Play_the_user_with_a_deviation(sender As Object, e As EventArgs)
        Dim forms As Form() = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).ToArray()
        Dim checklist As Form = forms.FirstOrDefault(Function(f) TypeOf f Is Global.dratenex.frmInternal_activities_new)
        Select Case step_no
            Case 0, 1
                Play_the_user(sender, e)
            Case 2
                If checklist Is Nothing Then Return
                step_no = 3
                checklist.BeginInvoke(New MethodInvoker(Sub() Raise(Member(Member(checklist, "keypad"), "btnDeviation"), "Click")))
            Case 3
                Dim keyboard As Form = forms.FirstOrDefault(Function(f) TypeOf f Is Global.dratenex.frmKeyboard)
                If keyboard Is Nothing Then Return
                step_no = 4
                DirectCast(Member(keyboard, "txtInput_text"), TextBox).Text = "Gauge broken"
                Raise(Member(keyboard, "btnKeyboard_text_save"), "Click")
            Case 4
                For Each box As Form In forms.Where(Function(f) f.GetType().Name = "MessageBoxForm")
                    box.Close()
                    Return
                Next
                If checklist Is Nothing OrElse forms.Any(Function(f) TypeOf f Is Global.dratenex.frmKeyboard) Then Return
                step_no = 5
                Dim lines As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(Member(checklist, "gvLines"), DevExpress.XtraGrid.Views.Grid.GridView)
                note = If(TypeOf lines.GetRowCellValue(0, "exception_note") Is String, CStr(lines.GetRowCellValue(0, "exception_note")), "")
                Raise(Member(Member(checklist, "keypad"), "btnExit"), "Click")
        End Select
    End Sub

    ''' <summary>
    ''' One step a tick; a click that opens a modal form returns only when that form closes, and the
    ''' ticks go on inside it.
    ''' </summary>
    Private Sub Play_the_user(sender As Object, e As EventArgs)
        Dim forms As Form() = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).ToArray()
        Select Case step_no
            Case 0
                ' The chooser asks for the employee number first.
                Dim keyboard As Form = forms.FirstOrDefault(Function(f) TypeOf f Is Global.dratenex.frmKeyboard)
                If keyboard Is Nothing Then Return
                step_no = 1
                DirectCast(Member(keyboard, "txtInput_text"), TextBox).Text = "123"
                Raise(Member(keyboard, "btnKeyboard_text_save"), "Click")
            Case 1
                Dim chooser As Form = forms.FirstOrDefault(Function(f) TypeOf f Is Global.dratenex.frmInternal_activities_chooser)
                If chooser Is Nothing OrElse DirectCast(Member(chooser, "gvActivities"), DevExpress.XtraGrid.Views.Grid.GridView).RowCount = 0 Then Return
                step_no = 2
                ' Clicked from the form's message loop: the checklist opens modal, and the ticks
                ' go on only outside this handler.
                chooser.BeginInvoke(New MethodInvoker(Sub()
                                                          Raise(Member(chooser, "btnPerform"), "Click")
                                                          ' Back from Perform: the activity is done.
                                                          chooser.Close()
                                                      End Sub))
            Case 2
                Dim checklist As Form = forms.FirstOrDefault(Function(f) TypeOf f Is Global.dratenex.frmInternal_activities_new)
                If checklist Is Nothing Then Return
                step_no = 3
                Dim lines As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(Member(checklist, "gvLines"), DevExpress.XtraGrid.Views.Grid.GridView)
                For row As Integer = 0 To lines.RowCount - 1
                    questions.Add(CStr(lines.GetRowCellValue(row, "question")))
                Next
                Dim keypad As Object = Member(checklist, "keypad")
                Raise(Member(keypad, "btnFive"), "Click")
                Raise(Member(keypad, "btnZero"), "Click")
                Raise(Member(keypad, "btnEnter"), "Click")
                lines.FocusedRowHandle = 1
                Raise(Member(keypad, "btnSix"), "Click")
                step_no = 4
                Raise(Member(keypad, "btnExit"), "Click")
        End Select
    End Sub

    <Fact>
    Public Sub Checklist_links_whose_clear_the_backend_refused_are_not_created_over_the_old_ones_and_the_user_is_told()
        Serve_the_checklist_activity()
        WriteTable(dataFolder, "fensavo_get_checklist_3_0", "object_checklist", {"record_no", "description"}, New Object() {1, "Oil"})
        JsonAnswer(4, "Unspecified error").WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.internal_activities_multiple_checklists.xml"), XmlWriteMode.WriteSchema)
        UiThread.UseThisThread()
        ' A new activity's lists (no saved links to read), checklist Oil chosen.
        Dim lists As New Global.dratenex.ucInternalActivityMultipleChecklists()
        lists.SelectedActivityRecordNo = -1
        Dim unselected As ListBox = DirectCast(Member(lists, "lbxUnselectedChecklists"), ListBox)
        WaitFor(Function() unselected.Items.Count = 1)
        unselected.SelectedIndex = 0
        Raise(DirectCast(Member(lists, "btnAdd"), Control), "Click")

        Dim messages As Integer = 0
        Dim timer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.GetType().Name = "MessageBoxForm").ToList()
                                       messages += 1
                                       f.Close()
                                   Next
                               End Sub
        timer.Start()
        lists.SaveNew(601)
        timer.Stop()

        Dim journal As String = StandInBackend.Journal(dataFolder)
        Assert.Contains("""feature"":""clear"",""activity_record_no"":""601""", journal)
        Assert.DoesNotContain("""feature"":""create""", journal)
        Assert.Equal(1, messages)
    End Sub

    <Fact>
    Public Sub The_show_button_lists_the_lines_of_the_schema_chosen()
        Serve_the_checklist_activity()
        WriteTable(dataFolder, "fensavo_get_internal_activity_schema_lines_schema_id", "object_internal_activity_schema_lines", {"record_no", "company_id", "code", "rownumber", "start_time", "create_time", "end_time", "cancel_time", "frequency"}, New Object() {31, "1", "1", 1, "06:00", 10, 60, 120, "1"})
        UiThread.UseThisThread()
        Using admin As New Global.dratenex.frmAdmin()
            Dim schemas As ComboBox = DirectCast(Member(admin, "cmbInternal_activity_schema_lines_id"), ComboBox)
            schemas.SelectedIndex = schemas.Items.Add("1 : Day schema")
            Raise(DirectCast(Member(admin, "btnInternal_activity_schema_lines_show"), Control), "Click")

            Assert.Contains(".fensavo_get_internal_activity_schema_lines_schema_id(company_id=""1"", company_key=""standin-key-1"", schema_id=""1"")", StandInBackend.Journal(dataFolder))
            Dim lines As DataTable = DirectCast(DirectCast(Member(admin, "dgvInternal_activity_schema_lines"), DataGridView).DataSource, DataTable)
            Assert.Equal(31, CInt(lines.Rows.Cast(Of DataRow)().Single()("record_no")))
        End Using
    End Sub

    Private Shared Sub AddRow(rows As DataTable, record_no As Integer, row_number As Integer, question As String, nominal As Double, lower As Double, upper As Double, unit As String)
        Dim row As DataRow = rows.NewRow()
        row("record_no") = record_no
        row("row_number") = row_number
        row("question") = question
        row("input_type") = 0
        row("machine_id") = "M1"
        row("nominal_value") = nominal
        row("lower_limit") = lower
        row("upper_limit") = upper
        row("value_unit") = unit
        rows.Rows.Add(row)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        EndTest(server, oldFolder, root)
    End Sub

End Class
