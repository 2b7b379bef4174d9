' An employee signed in at the machine terminal (frmetouch) from its employee page, as the etouch
' keyword starts the terminal (see EtouchTests): the back-end stand-in answers from a temp copy of
' its shipped data folder, into which the test writes the rows the page reads: special function 18
' (which shows the page's toolbar item), verify_employee (the employee is signed in nowhere),
' sign_in_at_machine (accepted) and get_signed_in_at_machine (the employees at the machine). An
' employee number can also come from a scanner, typed into the terminal's external input. The
' journal shows what the terminal sent.
Imports System.IO

<Collection("Working folder")>
Public Class EtouchEmployeeTests
    Implements IDisposable

    Private ReadOnly modStart As Type = GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.modStart", True)
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "etouch_employee_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFolder As String = Path.Combine(root, "backend")
    Private ReadOnly workFolder As String = Path.Combine(root, "work")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly oldApp As Object = modStart.GetField("StrApp").GetValue(Nothing)
    Private ReadOnly port As Integer = FreePort()
    Private server As Process
    Private etouch As Global.dratenex.frmetouch

    Public Sub New()
        CopyShippedData(dataFolder)

        Dim functions As DataSet = JsonAnswer(0, "OK")
        functions.Tables.Add("machine_special_functions").Columns.Add("sf", GetType(Integer))
        functions.Tables(1).Rows.Add(18)
        functions.WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.get_machine_special_functions.xml"), XmlWriteMode.WriteSchema)

        Dim verify As DataSet = JsonAnswer(0, "OK")
        Dim employee As DataTable = verify.Tables.Add("employee_verification")
        employee.Columns.Add("currently_signed_in_at_machine", GetType(String))
        employee.Columns.Add("is_signed_in_at_ERP_system", GetType(Boolean))
        employee.Columns.Add("is_valid_employee", GetType(Boolean))
        employee.Rows.Add(DBNull.Value, True, True)
        verify.WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.verify_employee.xml"), XmlWriteMode.WriteSchema)

        JsonAnswer(0, "OK").WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.sign_in_at_machine.xml"), XmlWriteMode.WriteSchema)

        Dim signed_in As DataSet = JsonAnswer(0, "OK")
        Dim at_machine As DataTable = signed_in.Tables.Add("object_man_at_machine")
        at_machine.Columns.Add("employee_number", GetType(String))
        at_machine.Columns.Add("employee_name", GetType(String))
        at_machine.Rows.Add("4711", "Anna Berg")
        signed_in.WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.get_signed_in_at_machine.xml"), XmlWriteMode.WriteSchema)

        Directory.CreateDirectory(workFolder)
        Directory.SetCurrentDirectory(workFolder)
    End Sub

    <Fact>
    Public Sub An_employee_signed_in_from_the_keypad_reaches_the_backend_with_the_machine()
        StartEtouch()
        WaitFor(Function() Text("p_porder_1") = "WO1002", 60)

        DirectCast(Member("man_at_machine"), ToolStripButton).PerformClick()
        Assert.Same(Member("tabpMan_at_machine"), DirectCast(Member("tabeTouch"), TabControl).SelectedTab)

        ' No number: refused on the terminal, nothing is asked of the back-end.
        DirectCast(Member("btnManAtMachine_sign_in"), Button).PerformClick()
        Assert.DoesNotContain("verify_employee", Journal())

        ' The number from the page's keypad, which holds the keyboard key too.
        For Each key As String In {"btnMan_at_machine_key_4", "btnMan_at_machine_key_7", "btnMan_at_machine_key_1", "btnMan_at_machine_key_1", "btnKeyboard"}
            Assert.Same(Member("gpbMan_at_machine"), DirectCast(Member(key), Control).Parent)
        Next
        For Each key As String In {"btnMan_at_machine_key_4", "btnMan_at_machine_key_7", "btnMan_at_machine_key_1", "btnMan_at_machine_key_1"}
            DirectCast(Member(key), Button).PerformClick()
        Next
        Assert.Equal("4711", Text("txtMan_at_machine_id"))
        DirectCast(Member("btnManAtMachine_sign_in"), Button).PerformClick()

        WaitFor(Function() Journal().Contains("function_name=""sign_in_at_machine"""), 60)
        Dim lines As String() = Journal().Split(New String() {vbLf}, StringSplitOptions.None)
        Assert.Contains("json_data=""{""machine_id"":""M1"",""employee"":""4711""}""", lines.Single(Function(l) l.Contains("function_name=""verify_employee""")))
        Assert.Contains("json_data=""{""machine_id"":""M1"",""employee"":""4711""}""", lines.Single(Function(l) l.Contains("function_name=""sign_in_at_machine""")))
        Assert.Contains("Anna Berg", DirectCast(Member("lstManAtMachine_signed_in"), ListBox).Items.Cast(Of Object)().Select(Function(i) i.ToString()))
    End Sub

    <Fact>
    Public Sub A_sign_in_the_backend_refuses_without_a_translation_shows_its_message_and_keeps_the_number()
        ' The back-end refuses the sign-in with a message but no translation id.
        JsonAnswer(1, "Not allowed").WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.sign_in_at_machine.xml"), XmlWriteMode.WriteSchema)
        StartEtouch()
        WaitFor(Function() Text("p_porder_1") = "WO1002", 60)

        DirectCast(Member("man_at_machine"), ToolStripButton).PerformClick()
        For Each key As String In {"btnMan_at_machine_key_4", "btnMan_at_machine_key_7", "btnMan_at_machine_key_1", "btnMan_at_machine_key_1"}
            DirectCast(Member(key), Button).PerformClick()
        Next
        DirectCast(Member("btnManAtMachine_sign_in"), Button).PerformClick()

        WaitFor(Function() Journal().Contains("function_name=""sign_in_at_machine"""), 60)
        ' The operator is told, and the number stays for another try.
        Assert.Contains("Not allowed", Application.OpenForms.OfType(Of Global.dratenex.frmThree_second_message)().Select(Function(f) f.message))
        Assert.Equal("4711", Text("txtMan_at_machine_id"))
    End Sub

    <Fact>
    Public Sub A_scanned_employee_number_signs_the_employee_out_and_the_reply_with_its_header_closes_by_itself()
        ' No card has the code; the number is a valid employee, signed in at this machine.
        WriteTable(dataFolder, "fensavo_get_employee_info_Monitor", "employee", {"fornamn", "efternamn"}, New Object() {"Anna", "Berg"})
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_get_employee_signed_in_Fensavo.txt"), "M1")
        JsonAnswer(0, "OK").WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.sign_out_employee_at_machine.xml"), XmlWriteMode.WriteSchema)
        StartEtouch()
        WaitFor(Function() Text("p_porder_1") = "WO1002", 60)

        ' The reply is a modal dialog that closes itself after its delay (3 s). 15 s after the scan
        ' a reply still open is closed, else the modal loop that Mono leaves running after the
        ' reply disposed itself is ended (UiThread.EndModalLoop), so the scan returns either way.
        ' Exceptions on the UI thread, which the program's handler would end it with, are noted.
        Dim reply As Global.dratenex.frmThree_second_message = Nothing
        Dim left_open As Boolean = False
        Dim errors As New List(Of Exception)
        Dim handler As Threading.ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception)
        Dim scanned As Date = Date.Now
        Dim watch As New Timer() With {.Interval = 200}
        AddHandler watch.Tick, Sub()
                                   If reply Is Nothing Then reply = Application.OpenForms.OfType(Of Global.dratenex.frmThree_second_message)().FirstOrDefault(Function(f) f.message.Contains("[4711]"))
                                   If Date.Now < scanned.AddSeconds(15) Then Return
                                   watch.Stop()
                                   If reply IsNot Nothing AndAlso Not reply.IsDisposed Then
                                       left_open = True
                                       reply.Close()
                                   Else
                                       UiThread.EndModalLoop(etouch)
                                   End If
                               End Sub
        AddHandler Application.ThreadException, handler
        watch.Start()
        Try
            ' A scanner types the number and ends the line with CR.
            DirectCast(Member("txtExternal_input"), TextBox).Text = "4711" & vbCr
        Finally
            watch.Stop()
            RemoveHandler Application.ThreadException, handler
        End Try

        Assert.Empty(errors)
        Assert.NotNull(reply)
        Assert.NotEqual("", reply.header)
        Assert.False(left_open, "the reply was still open 15 s after the scan")
        Dim lines As String() = Journal().Split(New String() {vbLf}, StringSplitOptions.None)
        Assert.Contains("employee_id=""4711""", lines.Single(Function(l) l.Contains("fensavo_get_employee_info_Monitor(")))
        Assert.Contains("json_data=""{""machine_id"":""M1"",""employee_id"":""4711""", lines.Single(Function(l) l.Contains("function_name=""sign_out_employee_at_machine""")))
    End Sub

    Private Sub StartEtouch()
        server = StandInBackend.Start(port, dataFolder)
        etouch = ShowEtouch(port, workFolder)
    End Sub

    Private Function Member(name As String) As Object
        Return StandInBackend.Member(etouch, name)
    End Function

    Private Function Text(name As String) As String
        Return DirectCast(Member(name), Control).Text
    End Function

    Private Function Journal() As String
        Return StandInBackend.Journal(dataFolder)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If etouch IsNot Nothing Then etouch.Hide()
        modStart.GetField("StrApp").SetValue(Nothing, oldApp)
        EndTest(server, oldFolder, root)
    End Sub

End Class
