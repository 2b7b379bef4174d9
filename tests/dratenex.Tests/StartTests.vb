' The start choice of the client (modStart.save_start_ini and read_start_ini, and the chooser
' frmStart), and which start mode wins: the per-user start file over the general one, a keyword on
' the command line over both. modStart is a Friend module, so its members are reached by
' reflection. The start files live in the working folder, so each test works in a temp folder of
' its own and restores the old one; the collection keeps these tests from running beside each other.
' modStart builds the file names with "\": on Windows they name files in the folder; under Mono
' they do so only with MONO_IOMAP=all (as .ci/run sets it); otherwise Linux makes files named
' "<folder>\fensavo_start_ini.txt" beside the folder, and these tests say so.
Imports System.IO
Imports System.Reflection

<Collection("Working folder")>
Public Class StartTests
    Implements IDisposable

    Private Shared ReadOnly modStart As Type = GetType(Global.dratenex.frmStart).Assembly.GetType("dratenex.modStart", True)
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "start_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly oldApp As Object = GetValue("StrApp")
    Private ReadOnly oldUser As Object = GetValue("StrWindows_user")

    Public Sub New()
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            Assert.True(Environment.GetEnvironmentVariable("MONO_IOMAP") = "all",
                        "modStart joins the start file names with ""\"": under Mono run the tests with MONO_IOMAP=all, as .ci/run does")
        End If
        Directory.CreateDirectory(folder)
        Directory.SetCurrentDirectory(folder)
        SetValue("StrWindows_user", "tester")
        SetValue("StrApp", "")
    End Sub

    <Fact>
    Public Sub A_saved_choice_is_the_one_the_next_start_reads()
        modStart.GetMethod("save_start_ini").Invoke(Nothing, New Object() {"fensavo_landavia"})

        Assert.Equal("fensavo_landavia" & Environment.NewLine, File.ReadAllText(Path.Combine(folder, "fensavo_start_ini.txt")))
        Assert.Equal("fensavo_landavia" & Environment.NewLine, File.ReadAllText(Path.Combine(folder, "tester_fensavo_start_ini.txt")))

        ' The next start: Main calls read_start_ini when no keyword named a start mode.
        SetValue("bolStart", False)
        modStart.GetMethod("read_start_ini", BindingFlags.Static Or BindingFlags.NonPublic).Invoke(Nothing, Nothing)

        Assert.Equal("fensavo_landavia", GetValue("StrApp"))
        Assert.True(CBool(GetValue("bolStart")))
    End Sub

    <Fact>
    Public Sub Picking_a_start_mode_in_the_chooser_sets_and_stores_it()
        Using frm As New Global.dratenex.frmStart
            frm.Show()
            Dim button As Button = AllControls(frm).OfType(Of Button)().Single(Function(b) CStr(b.Tag) = "fensavo_KPI")

            button.PerformClick()

            Assert.Equal("fensavo_KPI", GetValue("StrApp"))
            Assert.Equal("fensavo_KPI", File.ReadAllLines(Path.Combine(folder, "fensavo_start_ini.txt")).First())
            Assert.Equal("fensavo_KPI", File.ReadAllLines(Path.Combine(folder, "tester_fensavo_start_ini.txt")).First())
            Assert.False(frm.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub The_users_own_start_file_is_chosen_over_the_general_one()
        File.WriteAllText(Path.Combine(folder, "fensavo_start_ini.txt"), "fensavo_dashboard" & Environment.NewLine)
        File.WriteAllText(Path.Combine(folder, "tester_fensavo_start_ini.txt"), "fensavo_KPI" & Environment.NewLine)
        SetValue("bolStart", False)

        modStart.GetMethod("read_start_ini", BindingFlags.Static Or BindingFlags.NonPublic).Invoke(Nothing, Nothing)

        Assert.Equal("fensavo_KPI", GetValue("StrApp"))
        Assert.True(CBool(GetValue("bolStart")))
    End Sub

    ''' <summary>
    ''' Main reads the keyword from the process's own command line (Command()), so the program is
    ''' started as a process in the temp folder, with both start files naming other modes. Main's
    ''' branch for the opc connector logs "starting opc_connector place1" before its form opens; the
    ''' test waits for that line and then ends the process.
    ''' </summary>
    <Fact>
    Public Sub A_keyword_on_the_command_line_is_chosen_over_both_start_files()
        File.WriteAllText(Path.Combine(folder, "fensavo_start_ini.txt"), "fensavo_tiles" & Environment.NewLine)
        File.WriteAllText(Path.Combine(folder, Environment.UserName & "_fensavo_start_ini.txt"), "fensavo_SF90_printout" & Environment.NewLine)
        Dim exe As String = New Uri(modStart.Assembly.CodeBase).LocalPath ' where it was built, beside its libraries (Location may be a shadow copy)
        Dim start As New ProcessStartInfo() With {.WorkingDirectory = folder, .UseShellExecute = False, .RedirectStandardError = True, .RedirectStandardOutput = True}
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            start.FileName = "mono"
            start.Arguments = """" & exe & """ opc_connector"
        Else
            start.FileName = exe
            start.Arguments = "opc_connector"
        End If
        Dim log As String = ""
        Dim errs As String = ""
        Using program As Process = Process.Start(start)
            Try
                Dim deadline As DateTime = DateTime.Now.AddSeconds(90)
                Do Until log.Contains("starting opc_connector place1") OrElse program.HasExited OrElse DateTime.Now > deadline
                    Threading.Thread.Sleep(500)
                    If Directory.Exists(Path.Combine(folder, "fensavo_log")) Then
                        log = String.Concat(Directory.GetFiles(Path.Combine(folder, "fensavo_log")).Select(Function(f) ReadShared(f)))
                    End If
                Loop
            Finally
                If Not program.HasExited Then program.Kill()
                program.WaitForExit()
                errs = program.StandardOutput.ReadToEnd() & program.StandardError.ReadToEnd()
            End Try
        End Using

        Assert.True(log.Contains("starting opc_connector place1"), log & errs)
    End Sub

    ''' <summary>
    ''' The update check (clsWeb_client.CheckURL, which Loader.get_new_version_loader asks before
    ''' each download) of a reachable address whose host is written in capitals, as a server's
    ''' name often is: the answer names it in lower case, and the address still counts as found.
    ''' </summary>
    <Fact>
    Public Sub A_reachable_address_with_its_host_in_capitals_passes_the_update_check()
        Dim port As Integer = StandInBackend.FreePort()
        Using listener As New Net.HttpListener()
            listener.Prefixes.Add("http://*:" & port & "/")
            listener.Start()
            Dim answering As Task = Task.Run(Sub()
                                                 Dim ctx As Net.HttpListenerContext = listener.GetContext()
                                                 ctx.Response.StatusCode = 200
                                                 ctx.Response.Close()
                                             End Sub)

            Dim found As Boolean = New Global.dratenex.clsWeb_client().CheckURL("http://LOCALHOST:" & port & "/download/client/1/fensavo_loader.zip")

            answering.Wait(5000)
            Assert.True(found)
        End Using
    End Sub

    Private Shared Function GetValue(name As String) As Object
        Return modStart.GetField(name, BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Nothing)
    End Function

    Private Shared Sub SetValue(name As String, value As Object)
        modStart.GetField(name, BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).SetValue(Nothing, value)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SetValue("StrApp", oldApp)
        SetValue("StrWindows_user", oldUser)
        EndTest(Nothing, oldFolder, folder)
    End Sub
End Class
