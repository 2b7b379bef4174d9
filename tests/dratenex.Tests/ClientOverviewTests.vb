' frmClient's machine overview and its saved overviews against the back-end stand-in
' stubs/SoapBackend (started on a free port with a copy of its shipped data folder, to which each
' test adds the rows it needs; its journal shows the calls the client made): the overview of the
' department chosen in the overview's combo box, and a saved overview opened from its menu item.
' The form's members are Friend or Private, so they are reached by reflection. The client works in
' a temp folder of its own that gets a placeholder for each image it asks for.
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Reflection

<Collection("Working folder")>
Public Class ClientOverviewTests
    Implements IDisposable

    Private Const Members As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "clientoverview_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFolder As String = Path.Combine(root, "backend")
    Private ReadOnly workFolder As String = Path.Combine(root, "work")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly port As Integer = FreePort()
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
    Public Sub Overview_of_the_department_chosen_asks_the_backend_for_that_department()
        Dim departments As DataSet = JsonAnswer()
        Dim rows As DataTable = departments.Tables.Add("object_departments")
        rows.Columns.Add("code", GetType(String))
        rows.Columns.Add("description", GetType(String))
        rows.Rows.Add("D1", "Moulding")
        rows.Rows.Add("D2", "Assembly")
        departments.WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.get_location_type.xml"), XmlWriteMode.WriteSchema)
        StartClient()

        ' Overview - Department: the combo box lists the back-end's departments.
        DirectCast(Member("tsmiOverview_department"), ToolStripMenuItem).PerformClick()
        Dim combo As ComboBox = DirectCast(Member("cmbOverview_dep"), ComboBox)
        WaitFor(Function() combo.Items.Count = 2)
        combo.SelectedIndex = 1
        DirectCast(Member("btnOverview_show_dep"), Button).PerformClick()

        Dim calls As String = Journal()
        Dim shown As String = calls.Substring(calls.LastIndexOf("Service1.fensavo_get_overview_client_3_0_Q("))
        Assert.StartsWith("Service1.fensavo_get_overview_client_3_0_Q(company_id=""1"", company_key=""standin-key-1"", ", shown)
        Assert.Contains(", who=""demo"", strTime_span=""Today"", strCriteria=""department"", strCriteria_value=""D2"")", shown.Substring(0, shown.IndexOf(vbLf)))
    End Sub

    <Fact>
    Public Sub A_saved_machine_overview_opens_from_its_menu_item()
        Dim saved As DataSet = JsonAnswer()
        Dim rows As DataTable = saved.Tables.Add("overview")
        rows.Columns.Add("record_no", GetType(Integer))
        rows.Columns.Add("string_value", GetType(String))
        rows.Columns.Add("days", GetType(Integer))
        rows.Columns.Add("username", GetType(String))
        rows.Rows.Add(41, "Press line", 0, "demo")
        saved.WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.overview_information.xml"), XmlWriteMode.WriteSchema)
        StartClient()

        ' Overview - Machine overview lists it before its add item.
        Dim menu As ToolStripMenuItem = DirectCast(Member("tsmiOverview_machine"), ToolStripMenuItem)
        Assert.Equal("Press line", menu.DropDownItems(0).Text)
        Assert.Same(Member("tsmiOverview_machine_add"), menu.DropDownItems(menu.DropDownItems.Count - 1))
        Assert.Contains("""system_function"":""machine_overview""", Journal())
        menu.DropDownItems(0).PerformClick()

        Dim viewer As Global.dratenex.frmOverviewViewer = Application.OpenForms.OfType(Of Global.dratenex.frmOverviewViewer)().Single()
        Try
            Assert.True(viewer.Visible)
            Assert.Equal("Press line", viewer.Text)
            Assert.Single(AllControls(viewer).OfType(Of Global.dratenex.ucMyMachinesOverview)())
            ' The viewer loads the machine overview.
            WaitFor(Function() Journal().Contains("Service1.fensavo_get_overview_machine("))
        Finally
            viewer.Close()
        End Try
    End Sub

    ''' <summary>
    ''' A DataSet as fensavo_execute_json answers a successful call: its call_status (call_code 0).
    ''' </summary>
    Private Shared Function JsonAnswer() As DataSet
        Dim answer As New DataSet("NewDataSet")
        Dim status As DataTable = answer.Tables.Add("call_status")
        status.Columns.Add("call_code", GetType(Integer))
        status.Columns.Add("call_message", GetType(String))
        status.Rows.Add(0, "")
        Return answer
    End Function

    Private Shared Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    Private Sub StartClient()
        server = StandInBackend.Start(port, dataFolder)
        client = StandInBackend.ShowClientAfterLogin(port, workFolder)
    End Sub

    ''' <summary>
    ''' Pumps the form thread's messages until the condition holds (the client's loads hand their
    ''' results back through them), at most 30 s.
    ''' </summary>
    Private Shared Sub WaitFor(condition As Func(Of Boolean))
        Dim deadline As Date = Date.Now.AddSeconds(30)
        Do Until condition()
            If Date.Now > deadline Then Throw New TimeoutException()
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Private Function Member(name As String) As Object
        Return GetType(Global.dratenex.frmClient).GetProperty(name, Members).GetValue(client)
    End Function

    Private Function Journal() As String
        Using reader As New StreamReader(New FileStream(Path.Combine(dataFolder, "journal.txt"), FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            Return reader.ReadToEnd()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The form stays undisposed (disposing it ends the application): hidden, with its timers
        ' stopped, so that it does nothing while later tests pump messages.
        If client IsNot Nothing Then
            client.Hide()
            For Each field As FieldInfo In GetType(Global.dratenex.frmClient).GetFields(BindingFlags.NonPublic Or BindingFlags.Instance)
                Dim timer As Windows.Forms.Timer = TryCast(field.GetValue(client), Windows.Forms.Timer)
                If timer IsNot Nothing Then timer.Enabled = False
            Next
        End If
        Directory.SetCurrentDirectory(oldFolder)
        If server IsNot Nothing AndAlso Not server.HasExited Then server.Kill()
        If server IsNot Nothing Then server.WaitForExit(5000)
        Try
            Directory.Delete(root, True)
        Catch ex As IOException
        End Try
    End Sub

End Class
