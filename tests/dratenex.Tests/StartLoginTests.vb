' The login of the chooser's path (modStart.start_chosen_app, client mode) against the back-end
' stand-in, whose verify_login refuses: the login dialog, its message box and its buttons are
' driven by a timer on the test's own thread, which ticks inside their modal loops. modStart and
' modShared are Friend modules, so they are reached by reflection. The login writes its server
' files and logs under the working folder, so the test works in a temp folder of its own.
Imports System.Data
Imports System.IO
Imports System.Reflection

<Collection("Working folder")>
Public Class StartLoginTests
    Implements IDisposable

    Private Shared ReadOnly modStart As Type = GetType(Global.dratenex.frmStart).Assembly.GetType("dratenex.modStart", True)
    Private Shared ReadOnly modShared As Type = GetType(Global.dratenex.frmStart).Assembly.GetType("dratenex.modShared", True)
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "startlogin_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFolder As String = Path.Combine(root, "backend")
    Private ReadOnly workFolder As String = Path.Combine(root, "work")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly oldApp As Object = modStart.GetField("StrApp").GetValue(Nothing)
    Private ReadOnly port As Integer = FreePort()
    Private server As Process

    Public Sub New()
        CopyShippedData(dataFolder)
        Directory.CreateDirectory(workFolder)
        Directory.SetCurrentDirectory(workFolder)
        File.WriteAllText(Path.Combine(workFolder, "fensavo_server_addresses.txt"), "http://127.0.0.1:" & port & "&Stand-in back-end&True&1" & Environment.NewLine)
    End Sub

    <Fact>
    Public Sub A_refused_login_from_the_chooser_shows_the_login_again()
        ' The back-end's refusal: call_status with a non-zero call_code and no user.
        JsonAnswer(1, "Wrong username or password", 0).WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.verify_login.xml"), XmlWriteMode.WriteSchema)
        server = StandInBackend.Start(port, dataFolder)
        UiThread.UseThisThread()
        modStart.GetField("StrApp").SetValue(Nothing, "dratenex")
        modShared.GetField("StrLogin_result").SetValue(Nothing, "")

        Dim login As Form = Nothing
        Dim showings As Integer = 0
        Dim messages As Integer = 0
        Dim submitted As Boolean = False
        Dim deadline As Date = Date.Now.AddSeconds(120)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If f.GetType().Name = "MessageBoxForm" Then
                        messages += 1
                        f.Close()
                    End If
                Next
                If login Is Nothing Then
                    login = Application.OpenForms.OfType(Of Global.dratenex.frmLogin_empty)().FirstOrDefault(Function(f) f.Visible)
                    If login Is Nothing Then Return
                    showings = 1
                    AddHandler login.VisibleChanged, Sub() If login.Visible Then showings += 1
                End If
                If Not submitted Then
                    submitted = True
                    login.Controls.Find("txtLogin_username", True).Single().Text = "demo"
                    login.Controls.Find("txtLogin_password", True).Single().Text = "wrong"
                    ' Clicked from the message loop, not inside this tick: the timer does not tick
                    ' again while its handler runs, and the message box must be closed by a tick.
                    login.BeginInvoke(New Action(AddressOf DirectCast(login.Controls.Find("btnLogin_ok", True).Single(), Button).PerformClick))
                ElseIf (showings >= 2 OrElse Date.Now > deadline) AndAlso login.Visible Then
                    timer.Stop()
                    login.BeginInvoke(New Action(AddressOf DirectCast(login.Controls.Find("btnLogin_cancel", True).Single(), Button).PerformClick))
                End If
            End Sub
        timer.Start()

        modStart.GetMethod("start_chosen_app", BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, Nothing)
        timer.Stop()

        Assert.Equal(1, messages)
        Assert.Equal(2, showings)
        Assert.Equal("close_app", modShared.GetField("StrLogin_result").GetValue(Nothing))
        Assert.Contains("""password"":""wrong""", Journal(dataFolder))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        modStart.GetField("StrApp").SetValue(Nothing, oldApp)
        EndTest(server, oldFolder, root)
    End Sub
End Class
