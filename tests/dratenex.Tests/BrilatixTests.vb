Imports System.Diagnostics
Imports System.IO
Imports System.IO.Compression
Imports System.Net
Imports System.Reflection
Imports System.Reflection.Emit
Imports System.Threading

' Runs the updater (Brilatix.exe, Form1) as a user does, under Mono in a working folder of its own,
' against an HttpListener on 127.0.0.1 that serves dratenex.zip.
Public Class BrilatixTests

    ' Serves one file at /download/client/<company>/dratenex.zip and notes the paths asked for.
    Private Class ZipServer
        Implements IDisposable
        Private ReadOnly listener As New HttpListener()
        Public ReadOnly Paths As New List(Of String)
        Public ReadOnly Url As String

        Public Sub New(company As String, body As Byte())
            Dim port = FreePort()
            Url = "http://127.0.0.1:" & port
            listener.Prefixes.Add(Url & "/")
            listener.Start()
            Dim wanted = "/download/client/" & company & "/dratenex.zip"
            Dim t As New Thread(
                Sub()
                    While listener.IsListening
                        Dim ctx As HttpListenerContext
                        Try
                            ctx = listener.GetContext()
                        Catch
                            Exit While
                        End Try
                        SyncLock Paths
                            Paths.Add(ctx.Request.Url.AbsolutePath)
                        End SyncLock
                        If ctx.Request.Url.AbsolutePath = wanted Then
                            ctx.Response.ContentType = "application/zip"
                            ctx.Response.ContentLength64 = body.Length
                            ctx.Response.OutputStream.Write(body, 0, body.Length)
                        Else
                            ctx.Response.StatusCode = 404
                        End If
                        ctx.Response.Close()
                    End While
                End Sub)
            t.IsBackground = True
            t.Start()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            listener.Close()
        End Sub
    End Class

    ' A tiny client program: writes its arguments, joined by "|", to started_with.txt in its working folder.
    Private Shared Function TinyClient(folder As String) As Byte()
        Dim name As New AssemblyName("dratenex")
        Dim ab = AppDomain.CurrentDomain.DefineDynamicAssembly(name, AssemblyBuilderAccess.Save, folder)
        Dim mb = ab.DefineDynamicModule("dratenex", "dratenex.exe")
        Dim tb = mb.DefineType("Program", TypeAttributes.Public Or TypeAttributes.Class)
        Dim main = tb.DefineMethod("Main", MethodAttributes.Public Or MethodAttributes.Static, GetType(Void), {GetType(String())})
        Dim il = main.GetILGenerator()
        il.Emit(OpCodes.Ldstr, "started_with.txt")
        il.Emit(OpCodes.Ldstr, "|")
        il.Emit(OpCodes.Ldarg_0)
        il.Emit(OpCodes.Call, GetType(String).GetMethod("Join", {GetType(String), GetType(String())}))
        il.Emit(OpCodes.Call, GetType(File).GetMethod("WriteAllText", {GetType(String), GetType(String)}))
        il.Emit(OpCodes.Ret)
        tb.CreateType()
        ab.SetEntryPoint(main, PEFileKinds.ConsoleApplication)
        ab.Save("dratenex.exe")
        Dim bytes = File.ReadAllBytes(Path.Combine(folder, "dratenex.exe"))
        File.Delete(Path.Combine(folder, "dratenex.exe"))
        Return bytes
    End Function

    Private Shared Function MakeZip(files As Dictionary(Of String, Byte())) As Byte()
        Using ms As New MemoryStream()
            Dim zip As New ZipArchive(ms, ZipArchiveMode.Create, True)
            For Each f In files
                Using s As Stream = zip.CreateEntry(f.Key).Open()
                    s.Write(f.Value, 0, f.Value.Length)
                End Using
            Next
            zip.Dispose()
            Return ms.ToArray()
        End Using
    End Function

    Private Shared Function NewFolder() As String
        Dim d = Path.Combine(Path.GetTempPath(), "brilatix_test_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d
    End Function

    ' Starts Brilatix.exe in the folder with the arguments, waits till it ends and its client has written its file.
    Private Shared Sub RunUpdater(folder As String, args As String)
        ' CodeBase, not Location: the runner may shadow-copy Brilatix.exe away from its config and dlls.
        Dim exe = New Uri(GetType(Brilatix.Form1).Assembly.CodeBase).LocalPath
        Dim psi As New ProcessStartInfo("mono", """" & exe & """ " & args)
        psi.WorkingDirectory = folder
        psi.UseShellExecute = False
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        psi.RedirectStandardError = True
        Using p = Process.Start(psi)
            Dim errors = p.StandardError.ReadToEndAsync()
            Dim ended = p.WaitForExit(60000)
            If Not ended Then p.Kill()
            Assert.True(ended, "Brilatix.exe did not end within 60 s")
            Assert.True(p.ExitCode = 0, "Brilatix.exe ended with " & p.ExitCode & ": " & errors.Result)
        End Using
        Dim started = Path.Combine(folder, "started_with.txt")
        Dim until = DateTime.Now.AddSeconds(20)
        While Not File.Exists(started) AndAlso DateTime.Now < until
            Thread.Sleep(200)
        End While
    End Sub

    Private Shared Function LogText(folder As String) As String
        Dim logFile = Path.Combine(folder, "fensavo_log", DatePart(DateInterval.Year, Now) & DatePart(DateInterval.DayOfYear, Now) & "_pelrolor_logg.txt")
        Assert.True(File.Exists(logFile), "no log " & logFile)
        Return File.ReadAllText(logFile)
    End Function

    <Fact>
    Public Sub Update_downloads_unpacks_and_starts_the_client_with_the_passed_on_arguments()
        Dim folder = NewFolder()
        Try
            File.WriteAllText(Path.Combine(folder, "version.txt"), "old")
            Dim zip = MakeZip(New Dictionary(Of String, Byte()) From {
                {"dratenex.exe", TinyClient(folder)},
                {"version.txt", Text.Encoding.ASCII.GetBytes("new")}})
            Using server As New ZipServer("1001", zip)
                RunUpdater(folder, server.Url & " 1001 /etouch mac_adress:AA-BB-CC")
                Assert.Contains("/download/client/1001/dratenex.zip", server.Paths)
            End Using

            Assert.Equal(zip, File.ReadAllBytes(Path.Combine(folder, "dratenex.zip")))
            Assert.True(File.Exists(Path.Combine(folder, "dratenex.exe")))
            Assert.Equal("new", File.ReadAllText(Path.Combine(folder, "version.txt")))
            Assert.Equal("/etouch|mac_adress:AA-BB-CC", File.ReadAllText(Path.Combine(folder, "started_with.txt")))
            For Each d In {"excel_templates", "help/ENG", "help/SWE", "help/GER", "images/flags", "de", "es", "ja", "ru", "user_files", "fensavo_log"}
                Assert.True(Directory.Exists(Path.Combine(folder, d)), "missing folder " & d)
            Next
            Dim log = LogText(folder)
            Assert.Contains("Started download from http://127.0.0.1:", log)
            Assert.Contains("company_id-inparameter was [1001]", log)
            Assert.Contains("Successfully started dratenex.exe", log)
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub Broken_zip_is_logged_and_the_client_already_in_the_folder_still_starts()
        Dim folder = NewFolder()
        Try
            File.WriteAllBytes(Path.Combine(folder, "dratenex.exe"), TinyClient(folder))
            Using server As New ZipServer("2002", Text.Encoding.ASCII.GetBytes("this is not a zip file"))
                RunUpdater(folder, server.Url & " 2002 /etouch")
            End Using

            Dim log = LogText(folder)
            Assert.Contains("Progress [9]", log)
            Assert.Equal("/etouch", File.ReadAllText(Path.Combine(folder, "started_with.txt")))
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub
End Class
