' Starts the desktop program in one of several modes and keeps the process alive with the matching
' message loop. Main first registers crash handlers and skins, reads an optional web-service
' address and loads shared images. It then takes the mode key StrApp from the first recognised
' command-line word or, failing that, from a per-user or general start file. A known key opens its
' form at once; with neither argument nor file, a chooser form is shown and start_chosen_app opens
' the mode held in StrApp afterwards. save_start_ini writes the same start files that
' read_start_ini reads, so a saved mode is used on the next start.
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Window
Imports dratenex.modShared
Imports Bugsnag
Imports DevExpress.Skins
Imports DevExpress.UserSkins
Imports Newtonsoft.Json
Module modStart
    Public StrVersion As String = "25.4.0" 'XX.11 = maintenance release, this must be updated every time this program is changed
    ''' <summary>
    ''' True once a mode is known, either from a recognised command-line word or from a start file
    ''' that exists; False sends Main to the chooser form instead.
    ''' </summary>
    Dim bolStart As Boolean = False
    Public StrStartupMessage As String = ""
    ''' <summary>
    ''' Created in Main before any branch runs; only some modes show it, and the
    ''' fensavo_internal_activities branch disposes it.
    ''' </summary>
    Public frmSplash As SplashScreen1
    ''' <summary>
    ''' Windows logon name, used to build the per-user start file name; for a user named user1 that
    ''' is user1_fensavo_start_ini.txt.
    ''' </summary>
    Public StrWindows_user As String
    ''' <summary>
    ''' Mode key that selects the branch in Main and start_chosen_app; it starts as Nothing, which
    ''' VB's = operator treats as equal to an empty string.
    ''' </summary>
    Public StrApp As String


    ''' <summary>
    ''' Main is the entry point, so a mode that neither blocks in ShowDialog nor calls
    ''' Application.Run ends the program as soon as Main returns.
    ''' </summary>
    Sub Main()
        Try
            AddHandler Windows.Forms.Application.ThreadException, AddressOf frmDashboard.UIThread_exception
            ' SetUnhandledExceptionMode must run before the first window is created, which is why
            ' it comes ahead of the splash form; ThrowException lets UI-thread exceptions travel
            ' on to currentDomain_UnhandledException.
            Windows.Forms.Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
            ' Last resort for exceptions that nothing catches on any thread; that handler logs and
            ' ends the process with FailFast.
            AddHandler AppDomain.CurrentDomain.UnhandledException, AddressOf currentDomain_UnhandledException

            ' Skinning is enabled before any form is built, so the DevExpress skins also paint
            ' normal and MDI forms; BonusSkins.Register adds the extra skin set.
            SkinManager.EnableFormSkins()
            SkinManager.EnableMdiFormSkins()
            BonusSkins.Register()

            frmSplash = New SplashScreen1

            ' Relative to the working directory, not the executable's folder; the folder is
            ' created further down, once a mode is known, if it is missing.
            Dim images_directory As String = System.IO.Directory.GetCurrentDirectory() & "\images"
            ' One login form instance is reused for every retry of the login loops below.
            Dim frm_empty_login As New frmLogin_empty

            StrWindows_user = Environment.UserName
            ' Runs before any form is opened, so the first line of the alternate file replaces
            ' objws.Url for the whole session.
            read_alternate_ws_ini()

            ' Runs ahead of the images-folder check, so on a first run without the folder the
            ' images are only logged as missing.
            load_generic_images()

            ' With bolUpdate False nothing starts and the application exits.
            If bolUpdate Then
                ' Command() holds the raw argument text; splitting on single spaces breaks a
                ' quoted value containing spaces into several words.
                Dim argarr() As String = Command().Split(" "c)
                ' The mac_ and path prefixes are inspected before the mode words are matched.
                handle_additional_startup_parameters(argarr)
                ' The first word naming a mode wins and later words are ignored; matching is
                ' case-insensitive with an optional - or / prefix, so "/ETouch" selects
                ' fensavo_etouch.
                For Each para As String In argarr
                    Select Case para.ToLower
                        Case "client", "-client", "/client" ' standard run for standard users
                            logg("Starting up client with input args ")
                            StrApp = "dratenex"
                            bolStart = True
                            Exit For
                        Case "etouch", "-etouch", "/etouch"
                            StrApp = "fensavo_etouch"
                            logg("Starting up eTouch with input args ")
                            bolStart = True
                            Exit For
                        Case "dashboard", "-dashboard", "/dashboard"
                            StrApp = "fensavo_dashboard"
                            logg("Starting up dashboard with input args ")
                            bolStart = True
                            Exit For
                        Case "sf90_printout", "-sf90_printout", "/sf90_printout"
                            StrApp = "fensavo_SF90_printout"
                            logg("Starting up SF90_printout with input args")
                            bolStart = True
                            Exit For
                        Case "opc_connector", "-opc_connector", "/opc_connector"
                            StrApp = "fensavo_opc_connector"
                            logg("Starting up dashboard with input args ")
                            bolStart = True
                            Exit For
                        Case "scheduler", "-scheduler", "/scheduler"
                            StrApp = "fensavo_scheduler"
                            logg("Starting up dashboard with input args ")
                            bolStart = True
                            Exit For
                    End Select
                Next
                ' With no recognised word StrApp is still Nothing, which equals "" here, so the
                ' start files decide; they may also leave bolStart False.
                If StrApp = "" Then read_start_ini()
                ' bolStart True opens the mode directly; False shows the chooser form.
                If bolStart Then
                    Windows.Forms.Application.EnableVisualStyles()
                    If Not System.IO.Directory.Exists(images_directory) Then
                        System.IO.Directory.CreateDirectory(images_directory)
                    End If
                    Try ' Dummy action just to make sure usFensavo is read initially
                        ' Any exception here is swallowed, so startup continues even when reading
                        ' usFensavo fails.
                        Dim strCat = usFensavo.Activities_category
                    Catch ex As Exception

                    End Try
                    ' Unknown keys, including Nothing from an empty start file, fall through to
                    ' Case Else, which runs the standard login and client.
                    Select Case StrApp
                        Case "fensavo_SF90_printout"
                            Windows.Forms.Application.EnableVisualStyles()
                            Dim frm As New frmSF90_printout
                            frm.StartPosition = FormStartPosition.CenterScreen
                            ' Setting both the minimum and maximum to the current size stops the
                            ' window from being resized.
                            frm.MinimumSize = frm.Size
                            frm.MaximumSize = frm.Size
                            frm.Show()
                            ' Application.Run without a form keeps the message loop going until
                            ' Application.Exit is called; closing the shown form alone does not
                            ' end the process. The other Show/Run pairs below behave the same way.
                            Windows.Forms.Application.Run()
                        Case "fensavo_quick_touch"
                            Windows.Forms.Application.EnableVisualStyles()
                            frmQuick_touch.Show()
                            Windows.Forms.Application.Run()
                        Case "fensavo_etouch"
                            Windows.Forms.Application.EnableVisualStyles()
                            frmetouch.Show()
                            Windows.Forms.Application.Run()
                        Case "fensavo_attention"
                            Windows.Forms.Application.EnableVisualStyles()
                            frmSplash.Show()
                            frmSplash.set_splash_screen_text("")
                            frmAttention.Show()
                            ' DoEvents lets the splash and the attention form paint before the
                            ' message loop starts.
                            Windows.Forms.Application.DoEvents()
                            Windows.Forms.Application.Run()
                        Case "dratenex" 'standard fensavo client
                            Windows.Forms.Application.EnableVisualStyles()
                            ' The loop ends only on OK, or when the login form sets bolClose. A
                            ' "retry" result clears bolClose (frmLogin_empty.ShowDialog) so the
                            ' dialog is shown again.
                            Do Until (StrLogin_result = "OK" AndAlso StrLogin_result <> "retry")
                                If frm_empty_login.bolClose Then Exit Do
                                frm_empty_login.ShowDialog()
                            Loop
                            ' Also reached when the loop ends through bolClose; then no client
                            ' opens, and the close_app check below decides whether to exit.
                            If StrLogin_result = "OK" Then
                                frm_empty_login.Dispose()
                                frmClient.Show()
                                ' Milliseconds since the Unix epoch are taken before and after
                                ' load_size_file; stamps of 1000 and 1350 log 350 ms, and only
                                ' company id 1001 writes the figure.
                                Dim dt_start As DateTime = DateTime.UtcNow
                                Dim ts_start As TimeSpan = dt_start.Subtract(New DateTime(1970, 1, 1))
                                Dim il_start As Object = CLng(ts_start.TotalMilliseconds)
                                load_size_file(usFensavo.Username, frmClient)
                                Dim dt As DateTime = DateTime.UtcNow
                                Dim ts As TimeSpan = dt.Subtract(New DateTime(1970, 1, 1))
                                Dim il As Object = CLng(ts.TotalMilliseconds)
                                ' il and il_start are typed Object holding Long values, so the
                                ' subtraction is resolved at run time and yields a Long.
                                If StrCompany_id = "1001" Then logg("upstart time in ms: " & il - il_start)
                                Windows.Forms.Application.Run()
                            End If

                            ' A login result of close_app asks WinForms to exit; Main returns
                            ' right afterwards.
                            If StrLogin_result = "close_app" Then Windows.Forms.Application.Exit()
                        Case "fensavo_internal_activities"
                            Windows.Forms.Application.EnableVisualStyles()
                            frmSplash.Show()
                            frmSplash.set_splash_screen_text("")
                            ' The chooser is built while the splash is visible, and the splash is
                            ' disposed before the modal dialog opens; when the dialog closes, Main
                            ' returns and the program ends.
                            Dim frm As New frmInternal_activities_chooser("standalone", "", -1)
                            frmSplash.Dispose()
                            frm.ShowDialog()
                            frm.Dispose()
                        Case "fensavo_ex"
                            Windows.Forms.Application.EnableVisualStyles()
                            frmSplash.Show()
                            frmSplash.set_splash_screen_text("")
                            frmFensavo_ex.Show()
                            ' The splash covers only the construction and showing of
                            ' frmFensavo_ex.
                            frmSplash.Close()
                            Windows.Forms.Application.Run()
                        Case "fensavo_KPI"
                            Windows.Forms.Application.EnableVisualStyles()
                            ' Same login loop as the client branch: bolClose ends it without a
                            ' login, and then nothing opens.
                            Do Until StrLogin_result = "OK"
                                If frm_empty_login.bolClose Then Exit Do
                                frm_empty_login.ShowDialog()
                            Loop
                            If StrLogin_result = "OK" Then
                                frm_empty_login.Dispose()
                                frmSplash.Show()
                                frmSplash.set_splash_screen_text("")
                                frmKPI.Show()
                                Windows.Forms.Application.Run()
                            End If
                        Case "fensavo_material_weighing"
                            Windows.Forms.Application.EnableVisualStyles()
                            frmSplash.Show()
                            frmSplash.set_splash_screen_text("")
                            frmMaterialWeighing.Show()
                            Windows.Forms.Application.Run()

                        Case "fensavo_scheduler"
                            Windows.Forms.Application.EnableVisualStyles()
                            frmScheduler.Show()
                            Windows.Forms.Application.Run()
                        Case "fensavo_opc_connector"
                            logg("starting opc_connector place1")
                            Windows.Forms.Application.EnableVisualStyles()
                            frmOpc_connector.Show()
                            Windows.Forms.Application.Run()
                        Case "fensavo_assembly_instructor"
                            ' Numbered log markers 12 to 15 show how far construction and display
                            ' of frmAssembly_instructor got.
                            logg("12")
                            Windows.Forms.Application.EnableVisualStyles()

                            logg("13")
                            Dim frm As New frmAssembly_instructor
                            logg("14")
                            If frm Is Nothing Then logg("program is nothing")
                            ' Exceptions from the dialog are logged here with their inner details
                            ' and never reach Main's outer Catch; afterwards Main returns and the
                            ' program ends.
                            Try
                                frm.ShowDialog()
                            Catch ex As Exception

                                logg("Message: " & ex.Message)
                                logg("Source: " & ex.Source)
                                logg("Stacktrace: " & ex.StackTrace)
                                If ex.InnerException IsNot Nothing Then
                                    logg("Inner exception: " & ex.InnerException.Message)
                                    logg("Inner stacktrace: " & ex.InnerException.StackTrace)
                                End If

                            End Try

                            logg("15")
                        Case "fensavo_dashboard"
                            Windows.Forms.Application.EnableVisualStyles()
                            ' Shown modally with no Application.Run after it, so closing the
                            ' dashboard ends the program.
                            Dim frm As New frmDashboard("", 0, False, -1, True)
                            frm.ShowDialog()

                        Case "fensavo_landavia"
                            Windows.Forms.Application.EnableVisualStyles()
                            Dim frm As New frmLandavia
                            frm.ShowDialog()
                        Case "fensavo_server_watch"
                            Windows.Forms.Application.EnableVisualStyles()
                            Try
                                Dim frm = New frmEmpty_user_control_form With {
                                    .Text = "Fensavo server watch"
                                }
                                Dim ucStatus As New ucServer_status
                                ucStatus.Visible = True
                                frm.Controls.Add(ucStatus)
                                ucStatus.Dock = DockStyle.Fill
                                frm.Text = "Fensavo Serverwatch - " & StrVersion
                                ' After the modal watch window closes, Exit and End stop the
                                ' process, so the Run below is reached only when this Try block
                                ' throws.
                                frm.ShowDialog()
                                Windows.Forms.Application.Exit()
                                End
                            Catch ex As Exception
                                logg("exception in frmetouch - tsbtnPerformance_deviations_click, message: " & ex.Message)
                            End Try
                            Windows.Forms.Application.Run()
                        Case "fensavo_tiles"
                            ' Prepare the process to run
                            Dim start As New ProcessStartInfo() With {
                                .FileName = "FensavoTiles.exe"
                            }
                            ' Main returns right after Process.Start, so this process ends while
                            ' FensavoTiles.exe keeps running.
                            Process.Start(start)
                        Case Else
                            ' Any other key, including Nothing, gets the login and then the client
                            ' form, as in the dratenex branch but with the splash shown.
                            Windows.Forms.Application.EnableVisualStyles()
                            Do Until StrLogin_result = "OK"
                                If frm_empty_login.bolClose Then Exit Do
                                frm_empty_login.ShowDialog()
                            Loop
                            If StrLogin_result = "OK" Then
                                frm_empty_login.Dispose()
                                frmSplash.Show()
                                frmSplash.set_splash_screen_text("")
                                frmClient.Show()
                                Windows.Forms.Application.Run()
                            End If
                    End Select
                Else
                    ' No mode is known, so the chooser form is shown modally and start_chosen_app
                    ' opens whatever StrApp holds afterwards.
                    frmStart.ShowDialog()
                    Windows.Forms.Application.EnableVisualStyles()
                    start_chosen_app()
                End If
            Else
                Windows.Forms.Application.Exit()
            End If
        Catch ex As Exception
            ' Dashboard, scheduler and OPC-connector failures are only logged, with no message box
            ' waiting for a click.
            If Not (StrApp = "fensavo_dashboard" Or StrApp = "fensavo_scheduler" Or StrApp = "fensavo_opc_connector") Then
                MsgBox("Unhandled exception encountered, exiting application.")
            End If
            logg("Errors occurred in modStart, Main message : " & ex.Message)
            logg("stack trace: " & ex.StackTrace)
            If ex.InnerException IsNot Nothing Then logg("Errors occurred in modStart, Inner message : " & ex.InnerException.Message)
            Windows.Forms.Application.Exit()


        End Try
    End Sub
    ''' <summary>
    ''' Reads characters 1 to 4 of each argument, so the first character, such as - or /, is
    ''' skipped. For "/pathX" the value is everything after the fifth character, "X"; for mac_ it is
    ''' everything after the eleventh. A mac_ argument shorter than eleven characters makes
    ''' Substring throw, which the Catch logs, and the remaining arguments are then not checked.
    ''' </summary>
    Private Sub handle_additional_startup_parameters(strArg() As String)
        Try
            For Each strPara As String In strArg

                If Len(strPara) > 4 Then
                    Select Case strPara.Substring(1, 4)
                        Case "mac_"
                            Dim mac As String = strPara.Substring(11, Len(strPara) - 11)
                        Case "path"
                            Dim path As String = strPara.Substring(5, Len(strPara) - 5)
                    End Select
                End If
            Next
        Catch ex As Exception
            logg("Exception in modStart.Main, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Builds a message from the sender, the thrown object's type and its message, logs it, then
    ''' ends the process with Environment.FailFast, which skips finally blocks. If ExceptionObject
    ''' is not an Exception, DirectCast throws and the outer Catch calls FailFast with that cast
    ''' error's message instead.
    ''' </summary>
    Public Sub currentDomain_UnhandledException(ByVal sender As Object, ByVal e As UnhandledExceptionEventArgs)
        Try
            Dim exCaught_ex As Exception = DirectCast(e.ExceptionObject, Exception)
            Dim exception_message As String
            If exCaught_ex Is Nothing Then
                exception_message = "exCaught_ex is nothing"
            Else
                exception_message = (exCaught_ex).Message
            End If

            ' Provide some useful information about the exception
            Dim objectInfo As String
            ' GetType is guarded on its own, so a failure here still lets the log line be written.
            Try
                objectInfo = e.ExceptionObject.GetType().ToString()
            Catch
                objectInfo = "Unable to determine object type."
            End Try

            Dim sender_str As String
            If sender Is Nothing Then sender_str = "Nothing" Else sender_str = sender.ToString
            Dim errorMessage As String = "Exception caught in currentDomain_UnhandledException, sender : " & sender_str & _
               vbCrLf + ",  causing object-type : " & objectInfo & ", " & vbCrLf & "caught exception message : " & exception_message
            logg("currentDomain_UnhandledException: " & errorMessage)
            ' The stack-trace logging has its own Try, so a failure inside it cannot prevent the
            ' FailFast below.
            Try
                Dim ex As Exception = DirectCast(e.ExceptionObject, Exception)
                logg("----------------------------------------------------------------------------------------------")
                Dim strMethod = GetExecutingMethodName()
                logg("modStart caught an unhandled error. Exception site: " & ex.StackTrace)

                logg("Exception message: " & ex.Message)
                logg("----------------------------------------------------------------------------------------------")

            Catch ex_inner As Exception
            End Try

            Environment.FailFast(errorMessage)
        Catch exitApp As Exception
            Environment.FailFast("currentDomain_UnhandledException : This piece of code should never be run under normal circumstances, message: " & exitApp.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Walks every frame of the current call stack, innermost first, and joins Type.Method names
    ''' with CRLF; StackTrace(False) leaves out file and line data. A frame whose method has no
    ''' declaring type throws; that is logged and the names collected so far are returned.
    ''' </summary>
    Private Function GetExecutingMethodName() As String
        Dim method As String = ""
        Try
            Dim stackTrace As New StackTrace(False)
            For i As Integer = 0 To stackTrace.FrameCount - 1
                Dim sf = stackTrace.GetFrame(i)
                Dim mb = sf.GetMethod
                method += mb.DeclaringType.FullName & "." & mb.Name + vbCrLf
            Next
        Catch ex As Exception
            logg("exception occured in modStart - GetExecutingMethodName, message: " & ex.Message)
        End Try
        Return method
    End Function
    ''' <summary>
    ''' Only the first line of the file is used as the web-service address; without the file,
    ''' objws.Url is not touched here.
    ''' </summary>
    Private Sub read_alternate_ws_ini()
        Dim ini_file_name As String = ""
        Dim strAlternate_ws As String = ""
        Try
            ini_file_name = System.IO.Directory.GetCurrentDirectory() & "\fensavo_alternate_webservice_ini.txt"
            If File.Exists(ini_file_name) Then
                Dim myFileStream As New FileStream(ini_file_name, FileMode.Open, FileAccess.Read)
                Dim myStreamReader As New StreamReader(myFileStream)
                strAlternate_ws = myStreamReader.ReadLine()
                objws.Url = strAlternate_ws
                logg("Alternate webservice-adress used : " & strAlternate_ws)
            End If
        Catch ex As Exception
            logg("Errors occurred in read_alternate_ws_ini, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the module named by StrApp after the chooser form, mirroring the branches in Main.
    ''' Unlike Main, the dashboard, landavia and server-watch branches call Application.Run after their
    ''' modal dialog, so the process stays alive until Application.Exit.
    ''' </summary>
    Private Sub start_chosen_app()
        Dim images_directory As String = System.IO.Directory.GetCurrentDirectory & "\images"
        ' Each call, including each recursive call through Case Else, gets its own login form
        ' instance.
        Dim frm_empty_login As New frmLogin_empty

        If Not System.IO.Directory.Exists(images_directory) Then
            System.IO.Directory.CreateDirectory(images_directory)
        End If

        Select Case StrApp
            Case "fensavo_SF90_printout"
                Windows.Forms.Application.EnableVisualStyles()
                ' Uses the VB default instance of frmSF90_printout, unlike Main, which creates a
                ' fixed-size new instance.
                frmSF90_printout.StartPosition = FormStartPosition.CenterScreen
                frmSF90_printout.Show()
                Windows.Forms.Application.Run()
            Case "fensavo_quick_touch"
                Windows.Forms.Application.EnableVisualStyles()
                frmQuick_touch.Show()
                Windows.Forms.Application.Run()
            Case "fensavo_etouch"
                Windows.Forms.Application.EnableVisualStyles()
                frmetouch.Show()
                Windows.Forms.Application.Run()
            Case "fensavo_attention"
                Windows.Forms.Application.EnableVisualStyles()
                frmAttention.Show()
                Windows.Forms.Application.Run()
            Case "dratenex" 'standard fensavo client
                Windows.Forms.Application.EnableVisualStyles()
                ' This login loop has no retry condition; bolClose ends it with nothing opened.
                Do Until StrLogin_result = "OK"
                    If frm_empty_login.bolClose Then Exit Do
                    frm_empty_login.ShowDialog()
                Loop
                If StrLogin_result = "OK" Then
                    frm_empty_login.Dispose()
                    frmClient.Show()
                    Windows.Forms.Application.Run()
                End If
            Case "fensavo_internal_activities"
                Windows.Forms.Application.EnableVisualStyles()
                ' When the dialog closes, this method returns and the program ends, because no
                ' message loop is started.
                Dim frm As New frmInternal_activities_chooser("standalone", "", -1)
                frm.ShowDialog()
                frm.Dispose()
            Case "fensavo_ex"
                Windows.Forms.Application.EnableVisualStyles()
                frmFensavo_ex.Show()
                Windows.Forms.Application.Run()
            Case "fensavo_KPI"
                Windows.Forms.Application.EnableVisualStyles()
                Do Until StrLogin_result = "OK"
                    If frm_empty_login.bolClose Then Exit Do
                    frm_empty_login.ShowDialog()
                Loop
                If StrLogin_result = "OK" Then
                    frm_empty_login.Dispose()
                    frmKPI.Show()
                    Windows.Forms.Application.Run()
                End If
            Case "fensavo_material_weighing"
                Windows.Forms.Application.EnableVisualStyles()
                frmMaterialWeighing.Show()
                Windows.Forms.Application.Run()

            Case "fensavo_scheduler"
                Windows.Forms.Application.EnableVisualStyles()
                frmScheduler.Show()
                Windows.Forms.Application.Run()
            Case "fensavo_opc_connector"
                logg("starting opc_connector place2")
                Windows.Forms.Application.EnableVisualStyles()
                frmOpc_connector.Show()
                Windows.Forms.Application.Run()
            Case "fensavo_assembly_instructor"
                Windows.Forms.Application.EnableVisualStyles()
                ' Shown non-modally with a message loop here, whereas Main shows a new instance
                ' modally.
                frmAssembly_instructor.Show()
                Windows.Forms.Application.Run()
            Case "fensavo_dashboard"
                Windows.Forms.Application.EnableVisualStyles()
                Dim frm As New frmDashboard("", 0, False, -1, True)
                frm.ShowDialog()
                Windows.Forms.Application.Run()
            Case "fensavo_landavia"
                Windows.Forms.Application.EnableVisualStyles()
                Dim frm As New frmLandavia
                frm.ShowDialog()
                Windows.Forms.Application.Run()
            Case "fensavo_server_watch"
                Windows.Forms.Application.EnableVisualStyles()
                Try
                    Dim frm = New frmEmpty_user_control_form With {
                        .Text = "Fensavo server watch"
                    }
                    Dim ucStatus As New ucServer_status
                    frm.Controls.Add(ucStatus)
                    ucStatus.Dock = DockStyle.Fill
                    frm.Visible = True
                    frm.Text = "Fensavo Serverwatch - " & StrVersion
                    frm.ShowDialog()
                    Windows.Forms.Application.Run()
                Catch ex As Exception
                    logg("exception in frmetouch - tsbtnPerformance_deviations_click, message: " & ex.Message)
                End Try
                Windows.Forms.Application.Run()
            Case "fensavo_tiles"
                ' Prepare the process to run
                Dim start As New ProcessStartInfo() With {
                    .FileName = "FensavoTiles.exe"
                }
                Process.Start(start)
            Case Else
                ' With no known choice, the chooser is shown again and the mode chosen there is
                ' started; closed again without a choice, nothing starts.
                frmStart.ShowDialog()
                Windows.Forms.Application.EnableVisualStyles()
                If StrApp <> "" Then start_chosen_app()
        End Select
    End Sub
    ''' <summary>
    ''' The per-user file wins over the general one. Only its first line is read into StrApp, and
    ''' bolStart becomes True even when that line is empty or unknown, which Main's Case Else then
    ''' handles. With neither file present, bolStart becomes False and Main shows the chooser. A
    ''' read error is shown in a message box and leaves bolStart as it was.
    ''' </summary>
    Private Sub read_start_ini()
        Dim ini_file_name As String
        Dim ini_file_name_user As String
        Dim bolGeneral_inifile_exists As Boolean = False
        Dim bolUser_start_inifile_exists As Boolean = False
        Dim project_path_start_ini_txt = System.IO.Directory.GetCurrentDirectory()

        ini_file_name = project_path_start_ini_txt & "\fensavo_start_ini.txt"
        bolGeneral_inifile_exists = File.Exists(ini_file_name)


        ' The per-user file sits beside the general one in the working directory, named with the
        ' logon name as a prefix.
        ini_file_name_user = project_path_start_ini_txt & "\" & StrWindows_user & "_fensavo_start_ini.txt"
        bolUser_start_inifile_exists = File.Exists(ini_file_name_user)
        Try
            If bolUser_start_inifile_exists Then
                Dim myFileStream As New FileStream(ini_file_name_user, FileMode.Open, FileAccess.Read)
                Dim myStreamReader As New StreamReader(myFileStream)

                StrApp = myStreamReader.ReadLine()
                myStreamReader.Close()

                myFileStream = Nothing
                bolStart = True
            ElseIf bolGeneral_inifile_exists Then
                Dim myFileStream As New FileStream(ini_file_name, FileMode.Open, FileAccess.Read)
                Dim myStreamReader As New StreamReader(myFileStream)
                StrApp = myStreamReader.ReadLine()
                myStreamReader.Close()
                myFileStream = Nothing
                bolStart = True
            Else
                bolStart = False
                'fallback to default start
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine + ex.Source)
        End Try

    End Sub
    ''' <summary>
    ''' Writes the same key to both the general and the current user's start file, replacing any
    ''' earlier content through FileMode.Create, so read_start_ini finds it next time in the
    ''' per-user file. There is no Try, so an IO error, such as a read-only folder, goes to the
    ''' caller.
    ''' </summary>
    Public Sub save_start_ini(ByVal start_application As String)
        Dim project_path_start_ini_txt = System.IO.Directory.GetCurrentDirectory()
        Dim strFilename As String = project_path_start_ini_txt & "\fensavo_start_ini.txt" 'just give the file a name

        Dim myFileStream As New FileStream(strFilename, FileMode.Create, FileAccess.Write)
        Dim myStreamWriter As New StreamWriter(myFileStream)
        myStreamWriter.WriteLine(start_application)
        myStreamWriter.Close()
        myFileStream = Nothing

        strFilename = project_path_start_ini_txt & "\" & StrWindows_user & "_fensavo_start_ini.txt" 'just give the file a name

        myFileStream = New FileStream(strFilename, FileMode.Create, FileAccess.Write)
        myStreamWriter = New StreamWriter(myFileStream)
        myStreamWriter.WriteLine(start_application)
        myStreamWriter.Close()
        myFileStream = Nothing
    End Sub
    ''' <summary>
    ''' Loads fixed images from the images folder under the working directory into imgVTG and into
    ''' slots 1 to 6 of imgSF174; slot 0 is not set here. All loads share one Try, so the first
    ''' missing file stops the later ones from loading and is only logged. Image.FromFile keeps each
    ''' file locked while its image is alive.
    ''' </summary>
    Public Sub load_generic_images()
        Try
            imgVTG = Image.FromFile(System.IO.Directory.GetCurrentDirectory() & "/images/VTG.jpg")
            imgSF174(1) = Image.FromFile(System.IO.Directory.GetCurrentDirectory() & "/images/tool_status_red.jpg")
            imgSF174(2) = Image.FromFile(System.IO.Directory.GetCurrentDirectory() & "/images/tool_status_blue.jpg")
            imgSF174(3) = Image.FromFile(System.IO.Directory.GetCurrentDirectory() & "/images/tool_status_yellow.jpg")
            imgSF174(4) = Image.FromFile(System.IO.Directory.GetCurrentDirectory() & "/images/tool_status_orange.jpg")
            imgSF174(5) = Image.FromFile(System.IO.Directory.GetCurrentDirectory() & "/images/tool_status_green.jpg")
            imgSF174(6) = Image.FromFile(System.IO.Directory.GetCurrentDirectory() & "/images/tool_status_ztWarning.png")
        Catch ex As Exception
            logg("Toolpictures not present in images-catalog ..." & vbCrLf & ex.Message)
        End Try
    End Sub

End Module
