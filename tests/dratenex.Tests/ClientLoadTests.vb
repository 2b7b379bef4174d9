' The client's first screen after login: frmClient's load path (Me.Load, its start workers and the
' overview table) against the back-end stand-in stubs/SoapBackend, started on a free port with a
' copy of its shipped data folder, whose overview answer and saved overview layout (the columns it
' shows) the grid must end up showing, and whose next answer the overview's timer must show.
' modLogin/modShared are Friend modules and the form's members Private or Friend, so they are
' reached by reflection. The client writes its logs
' under the working folder and opens its images from there, so the test works in a temp folder of
' its own that gets a placeholder for each image.
Imports System.Data
Imports System.IO
Imports System.Reflection

<Collection("Working folder")>
Public Class ClientLoadTests
    Implements IDisposable

    Private Shared ReadOnly modShared As Type = GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.modShared", True)
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "clientload_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFolder As String = Path.Combine(root, "backend")
    Private ReadOnly workFolder As String = Path.Combine(root, "work")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly port As Integer = FreePort()
    Private server As Process
    Private client As Global.dratenex.frmClient
    ' The load replaces the client's shared translation table (modShared.tlFensavo); the next
    ' test gets the one it had.
    Private ReadOnly translation As Object = modShared.GetField("tlFensavo").GetValue(Nothing)
    Private ReadOnly texts As Object = translation.GetType().GetField("strTl").GetValue(translation)

    Public Sub New()
        CopyShippedData(dataFolder)
        Directory.CreateDirectory(workFolder)
        Directory.SetCurrentDirectory(workFolder)
    End Sub

    <Fact>
    Public Sub First_screen_after_login_shows_the_overview_of_the_backends_machines()
        ShowClientAfterLogin()

        Assert.Equal(New String() {"M1 Press 1 R", "M2 Lathe 2 R"}, ShownOverview())
        ' The overview's machines, as the overview rows and their clicks read them.
        Dim listed As IEnumerable = DirectCast(Member(client, "AlOverview"), IEnumerable)
        Assert.Equal(New String() {"M1 Press 1", "M2 Lathe 2"}, listed.Cast(Of Global.dratenex.Transaction)().Select(Function(t) t.Machine_id & " " & t.Machine_description).OrderBy(Function(m) m).ToArray())
    End Sub

    <Fact>
    Public Sub Overview_timer_shows_what_the_backend_answers_next()
        ShowClientAfterLogin()
        ' M2 has stopped since.
        Dim file As String = Path.Combine(dataFolder, "fensavo_get_overview_client_3_0_Q.xml")
        Dim overview As New DataSet()
        overview.ReadXml(file, XmlReadMode.ReadSchema)
        overview.Tables(0).Select("machine_id = 'M2'")(0)("status") = "S"
        overview.WriteXml(file, XmlWriteMode.WriteSchema)

        ' A tick shows what the last load fetched and starts the next load: two ticks fetch and show.
        Dim timer As Windows.Forms.Timer = DirectCast(Member(client, "tmrUpdate_overview"), Windows.Forms.Timer)
        Dim worker As ComponentModel.BackgroundWorker = DirectCast(Member(client, "bgwLoad_overview"), ComponentModel.BackgroundWorker)
        For tick As Integer = 1 To 2
            GetType(Windows.Forms.Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(timer, New Object() {EventArgs.Empty})
            WaitFor(Function() Not worker.IsBusy)
        Next
        Assert.Equal(New String() {"M1 Press 1 R", "M2 Lathe 2 S"}, ShownOverview())
    End Sub

    <Fact>
    Public Sub Captions_are_translated_when_the_language_lacks_a_text()
        ' The chosen language has no text 1517 (it is Nothing); the captions mapped after it must
        ' still come out translated.
        Dim language(8000) As String
        language(1) = "Yes"
        language(5004) = "Minutes"
        language(2273) = "Name"
        translation.GetType().GetField("strTl").SetValue(translation, language)
        Dim table As New Global.dratenex.Translate_Tables()
        table.load_translation()

        Assert.Equal("Minutes ", table.translate("minutes_back"))
        Assert.Equal("Name", table.translate("name"))
    End Sub

    Private Sub ShowClientAfterLogin()
        server = StandInBackend.Start(port, dataFolder)
        client = StandInBackend.ShowClientAfterLogin(port, workFolder)
    End Sub

    ''' <summary>
    ''' What the user sees: the texts of the overview grid's shown columns, row by row.
    ''' </summary>
    Private Function ShownOverview() As String()
        Dim table As Object = Member(client, "ttOverview_table")
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(Member(table, "gvGrid_view"), DevExpress.XtraGrid.Views.Grid.GridView)
        Return Enumerable.Range(0, view.RowCount).Select(Function(h) String.Join(" ", view.VisibleColumns.Cast(Of DevExpress.XtraGrid.Columns.GridColumn)().Select(Function(c) view.GetRowCellDisplayText(h, c)))).OrderBy(Function(t) t).ToArray()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        HideClient(client)
        translation.GetType().GetField("strTl").SetValue(translation, texts)
        EndTest(server, oldFolder, root)
    End Sub

End Class
