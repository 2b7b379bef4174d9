' The assembly instructor's step events (frmAssembly_instructor: each executed step queues an event
' for the back-end, which its queue worker sends as fensavo_assembly_event_logg) against the
' back-end stand-in stubs/SoapBackend, started on a free port with a copy of its shipped data
' folder; its journal shows what was sent. The form's order, step and queue are Private members,
' reached by reflection.
Imports System.IO
Imports System.Reflection

<Collection("Working folder")>
Public Class AssemblyInstructorTests
    Implements IDisposable

    Private Const Members As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "assembly_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFolder As String = Path.Combine(root, "backend")
    Private ReadOnly workFolder As String = Path.Combine(root, "work")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly port As Integer = FreePort()
    Private server As Process
    Private instructor As Global.dratenex.frmAssembly_instructor

    Public Sub New()
        CopyShippedData(dataFolder)
        Directory.CreateDirectory(workFolder)
        Directory.SetCurrentDirectory(workFolder)
    End Sub

    <Fact>
    Public Sub A_step_event_of_an_order_with_a_text_order_number_links_to_the_orders_record()
        server = Start(port, dataFolder)
        PointClientAtServer(port)
        instructor = New Global.dratenex.frmAssembly_instructor()
        ' The started order as run() makes it from the back-end's row: record 7001, order WO-4711.
        Dim order As New Global.dratenex.Started_Order(7001, "A1", "P-100", 2, 0, Date.Now, Nothing, "demo", "Bracket", "WO-4711")
        GetType(Global.dratenex.frmAssembly_instructor).GetProperty("Order", Members).SetValue(instructor, order)
        Dim action As New Global.dratenex.Assembly_action("Check the drawing", True, "USER_INFO", "", 31, "A1", "WO-4711", 1)
        Dim stepControl As New Global.dratenex.ucAssembly_action(action, New Global.dratenex.ucDefault_action_panel())

        ' A step that shows the operator a text.
        GetType(Global.dratenex.frmAssembly_instructor).GetMethod("execute_view", Members).Invoke(instructor, New Object() {stepControl})

        ' The queue worker sends what the step queued.
        Dim queue As Object = Member(instructor, "sqWebservice_queue")
        Dim queued() As Global.dratenex.Webservice_Write = DirectCast(queue.GetType().GetMethod("ToArray").Invoke(queue, Nothing), Global.dratenex.Webservice_Write())
        Assert.Single(queued)
        queued(0).Execute()

        Dim sent As String = Journal(dataFolder).Split({vbLf}, StringSplitOptions.None).Single(Function(l) l.Contains("Service1.fensavo_assembly_event_logg("))
        Assert.Contains("machine_id=""A1""", sent)
        Assert.Contains("instructions_record_link=""31"", status=""EXECUTE""", sent)
        Assert.EndsWith("orders_record_link=""7001"")", sent.Substring(0, sent.IndexOf(")"c) + 1))
    End Sub

    <Fact>
    Public Sub The_start_button_is_usable_again_when_the_back_end_starts_no_order()
        server = Start(port, dataFolder)
        PointClientAtServer(port)
        instructor = New Global.dratenex.frmAssembly_instructor()
        DirectCast(Member(instructor, "settings"), Dictionary(Of String, String))("username") = "demo"
        ' As the start does before start_new; the stand-in has no row for the started order.
        Dim btnStart As Button = DirectCast(Member(instructor, "btnStart"), Button)
        btnStart.Enabled = False

        Dim started As Object = GetType(Global.dratenex.frmAssembly_instructor).GetMethod("start_new", Members).Invoke(instructor, New Object() {1, 5, "WO-4711"})

        Assert.Equal(-1, started)
        Assert.Contains("Service1.fensavo_start_assembly_parts_3_0_S(", Journal(dataFolder))
        Assert.True(btnStart.Enabled)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If instructor IsNot Nothing Then instructor.Dispose()
        EndTest(server, oldFolder, root)
    End Sub
End Class
