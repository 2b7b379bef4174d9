' Drives a login panel. On load it reads a saved per-Windows-user domain code and fills the server
' combo from fensavo_server_addresses.txt, then points objws and objwsAdmin at the chosen server.
' If autologon is not skipped, it then starts a background worker whose completion presses OK for
' the user. The OK path logs in, remembers the chosen server per Windows user, rewrites the server
' file and raises LoginOk or shows a message per result string. The combo items are the shared
' state: get_fensavo_server and update_fensavo_server both rewrite the file from them, so
' load_servers must run first.
Imports System.ComponentModel
Imports System.IO
Imports Dorvario.FensavoJsonFunctions

Public Class ucLogin
#Region "Props"
    ''' <summary>
    ''' Set by both the Disposed handler and Cancel, just before or after CloseCalled is raised.
    ''' </summary>
    Public BolClose As Boolean = False
    ''' <summary>
    ''' Defaults to "client", the only value for which a good login calls load_machines; the
    ''' property setter also hides Cancel for "eTouch".
    ''' </summary>
    Private strApp_logging_in As String = "client"
    ''' <summary>
    ''' Read only by load_servers, which adds a "Legacy" entry when this URL differs from a new
    ''' Service1's default Url; it must be set before Load runs to take effect.
    ''' </summary>
    Public strCurrently_selected_url As String = ""
    Private strRes As String = "OK"
    Private strDomain_user As String = ""
    Public bolSkip_autologon As Boolean = False
    Private strDomainFile As String
    Dim dsLogin As DataSet = New DataSet

#End Region

#Region "Events"
    Public Event CloseCalled()
    Public Event LoginOk(dsUser As DataSet)
#End Region

#Region "New and Load"
#End Region

#Region "Properties"
    Public Property skip_autologon As Boolean
        Get
            Return bolSkip_autologon
        End Get
        Set(value As Boolean)
            bolSkip_autologon = value
        End Set
    End Property
    Public Property domain_user As String
        Get
            Return strDomain_user
        End Get
        Set(value As String)
            strDomain_user = value
        End Set
    End Property
    Public Property res As String
        Get
            Return strRes
        End Get
        Set(value As String)
            strRes = value
        End Set
    End Property
    Public Property app_logging_in As String
        Get
            Return strApp_logging_in
        End Get
        Set(value As String)
            strApp_logging_in = value
            ' The eTouch form passes "eTouch"; its login tab shows no Cancel.
            If strApp_logging_in = "eTouch" Then
                btnLogin_cancel.Visible = False
            End If
        End Set
    End Property
#End Region

#Region "Private functions"
    ''' <summary>
    ''' Filled from the user file in Load and cleared after the autologin attempt, so it is passed
    ''' to login only while an automatic try is pending.
    ''' </summary>
    Dim domain_user_code As String
#End Region

#Region "Form events"
    ''' <summary>
    ''' Disposal counts as closing, so hosts listening to CloseCalled learn of it even without
    ''' Cancel.
    ''' </summary>
    Private Sub frmLogin_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        BolClose = True
        RaiseEvent CloseCalled()
    End Sub
    Private Function get_domain_user_code_from_file() As String
        Dim strFileName As String = get_valid_file_name(Directory.GetCurrentDirectory & "\user_files\user_domain_file_" & System.Security.Principal.WindowsIdentity.GetCurrent().Name.ToString() & ".txt")
        Dim myFile As FileStream = Nothing
        Dim myStream As StreamReader = Nothing

        Try
            If File.Exists(strFileName) Then
                'Pick up settings from user-file
                myFile = New FileStream(strFileName, FileMode.Open, FileAccess.Read)
                myStream = New StreamReader(myFile)

                get_domain_user_code_from_file = myStream.ReadLine()
            Else
                get_domain_user_code_from_file = ""
            End If
        Catch ex As Exception
            get_domain_user_code_from_file = ""
        Finally
            'Close req. elements
            If IsNothing(myStream) = False Then
                myStream.Close()
            End If
            If IsNothing(myFile) = False Then
                myFile = Nothing
            End If

        End Try
    End Function
    ''' <summary>
    ''' The first block fills the autologin inputs. The second points the web services at the chosen
    ''' server and starts both background workers.
    ''' </summary>
    Private Sub frmLogin_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' With autologon skipped, domain_user and domain_user_code keep their prior values,
            ' and bgwAutologin is not started further down.
            If Not skip_autologon Then
                domain_user_code = get_domain_user_code_from_file()
                domain_user = System.Security.Principal.WindowsIdentity.GetCurrent().Name.ToString()
            End If
        Catch ex As Exception
            logg("Exception in frmLogin_load, trying to fetch domain_user_code and domain_user, message : " & ex.Message)
        End Try


        Try
            ' The alive ping runs in parallel with the rest of Load; IsBusy guards against a
            ' second start when Load runs again.
            If Not bgwFensavoAlive.IsBusy Then bgwFensavoAlive.RunWorkerAsync()
            ' Must be set before load_servers, which reads this file name to restore the last
            ' server used by this Windows user.
            strDomainFile = StrWindows_user & "_fensavo_server_address.txt"
            Dim strFensavoServerAddress As String = ""
            Dim strFensavoServerAdminAddress As String = ""

            If app_logging_in <> "eTouch" Then
                CenterForm(ParentForm, ParentForm.Owner)
            End If

            ' Each SendToBack moves a control to the bottom, so the final stack from top is
            ' picLogga, picBackground, tabLogin, with every other control above them.
            picLogga.SendToBack()
            picBackground.SendToBack()
            tabLogin.SendToBack()

            ' load_servers has to fill and select the combo before get_fensavo_server, which
            ' returns Nothing when nothing is selected.
            load_servers()
            Dim myServer_Item As Server_Item = get_fensavo_server()
            strFensavoServerAddress = myServer_Item.FensavoAddress
            strFensavoServerAdminAddress = myServer_Item.FensavoAdminAddress

            ' The default combo item carries no address, so in that case the service keeps the Url
            ' it already had.
            If String.IsNullOrEmpty(strFensavoServerAddress) Then strFensavoServerAddress = objws.Url()
            objws.Url = strFensavoServerAddress

            If String.IsNullOrEmpty(strFensavoServerAdminAddress) Then strFensavoServerAdminAddress = objwsAdmin.Url
            objwsAdmin.Url = strFensavoServerAdminAddress

            If Not bolSkip_autologon Then
                ' Autologin is finished in bgwAutologin_RunWorkerCompleted, which presses OK once
                ' the worker ends.
                If Not bgwAutologin.IsBusy Then bgwAutologin.RunWorkerAsync()
            End If

            BringToFront()
            Focus()
            txtLogin_username.Focus()
        Catch ex As Exception
            logg("fmrLogin - frmLogin_load, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the combo. The default item comes first, then the file's entries in file order,
    ''' then a possible Legacy entry. Selection ends on the last item flagged Selected, and is then
    ''' overridden by the name in this user's last-server file.
    ''' </summary>
    Private Sub load_servers()
        Try
            Dim listFensavoServer As New List(Of Server_Item)
            Dim strFileName As String = "fensavo_server_addresses.txt"

            ' Address is Nothing here; the login code then falls back to the service's existing
            ' Url.
            Dim serverItem As New Server_Item(vbNullString, "<Default>", False, "")

            'Clear items and add default item
            cbxAddress.Items.Clear()
            cbxAddress.Items.Add(serverItem)
            ' Keeps the default selected when the file is missing or flags no item.
            cbxAddress.SelectedIndex = 0

            'Check if file exists
            If My.Computer.FileSystem.FileExists($"{My.Computer.FileSystem.CurrentDirectory}{Path.DirectorySeparatorChar}{strFileName}") Then
                Dim lines() As String = File.ReadAllLines($"{My.Computer.FileSystem.CurrentDirectory}{Path.DirectorySeparatorChar}{strFileName}")
                Dim outputs() As String

                'Add items to combobox
                If Not IsNothing(lines) Then
                    If lines.Length > 0 Then
                        For Each line As String In lines
                            ' Rows with fewer than two fields are ignored. Rows with two or with
                            ' five or more fields reach no Add either, so only three- or
                            ' four-field rows become entries.
                            outputs = line.Split(New Char() {Server_Item.Separator})

                            'Create Server_Item and add items
                            If outputs.Length > 1 Then

                                'Add chosen address as active
                                If outputs(1) <> "<Default>" Then
                                    ' A row whose fields fail conversion in the Server_Item
                                    ' constructor raises InvalidCastException; only that row is
                                    ' skipped and the rest still load.
                                    Try
                                    If outputs.Length = 3 Then
                                        'Backwards compatibility, for files created prior to the addition of serveradmin
                                        listFensavoServer.Add(New Server_Item(outputs(0), outputs(1), outputs(2), ""))
                                    ElseIf outputs.Length = 4 Then
                                        'serveradmin added
                                        listFensavoServer.Add(New Server_Item(outputs(0), outputs(1), outputs(2), outputs(3)))
                                    End If
                                    Catch exLine As InvalidCastException
                                        ' Other exception types are not caught here and fall to
                                        ' the outer handler, which stops the load.
                                        logg($"Exception in frmLogin - load_servers, line skipped, message: {exLine.Message}")
                                    End Try
                                Else
                                    'Update default serverItem with companyid
                                    If outputs.Length >= 4 Then serverItem.Company_id = outputs(3)
                                End If
                            End If

                        Next

                        'Add a legacy version of Service1.asmx as active if it differs from the selected new one
                        If strCurrently_selected_url <> "" Then
                            Dim strNewURLvalue As String = strCurrently_selected_url.ToLower.Replace("/localws/service1.asmx", "")
                            Dim service As New Service1
                            If service.Url.ToLower <> strCurrently_selected_url.ToLower Then
                                Dim bolActiveAddressAdded As Boolean = False

                                ' Exactly one matching item ends Selected; every other entry read
                                ' from the file is cleared so the loop at 221 picks the legacy
                                ' address.
                                For Each item As Server_Item In listFensavoServer
                                    If item.Address = strNewURLvalue Then
                                        item.Selected = True
                                        bolActiveAddressAdded = True
                                    Else
                                        item.Selected = False
                                    End If
                                Next

                                If bolActiveAddressAdded = False Then
                                    'Active item is not in list, add it as selected
                                    Dim activeServerItem As New Server_Item(strNewURLvalue, "Legacy", True)
                                    listFensavoServer.Add(activeServerItem)
                                End If
                            End If
                        End If

                        For Each item As Server_Item In listFensavoServer
                            cbxAddress.Items.Add(item)
                            If item.Selected Then
                                ' If several items are flagged, the last one added wins.
                                cbxAddress.SelectedItem = item
                            End If
                        Next
                    End If
                End If

            End If

            'Set the last successful login as active if nothing else is set as active
            If Not My.Computer.FileSystem.DirectoryExists($"{My.Computer.FileSystem.CurrentDirectory}{Path.DirectorySeparatorChar}user_files") Then
                ' This relative path resolves against the current directory, the same directory
                ' the check above uses.
                My.Computer.FileSystem.CreateDirectory("user_files")
            End If
            If My.Computer.FileSystem.FileExists($"{My.Computer.FileSystem.CurrentDirectory}{Path.DirectorySeparatorChar}user_files{Path.DirectorySeparatorChar}{strDomainFile}") Then
                Dim lines() As String = File.ReadAllLines($"{My.Computer.FileSystem.CurrentDirectory}{Path.DirectorySeparatorChar}user_files{Path.DirectorySeparatorChar}{strDomainFile}")
                Try
                    For Each item As Server_Item In listFensavoServer
                        ' Only file entries are compared, so the default item is never restored
                        ' this way. An empty file makes lines(0) throw, and the empty catch keeps
                        ' the earlier selection.
                        If item.Description = lines(0) Then cbxAddress.SelectedItem = item
                    Next
                Catch ex As Exception

                End Try
            End If

        Catch ex As Exception
            logg($"Exception in frmLogin - load_servers, message: {ex.Message}")
        End Try

    End Sub
    ''' <summary>
    ''' Reads the selected server and points the services at it. It then applies proxy settings and
    ''' calls login, whose outcome is read from the shared StrLogin_result rather than the returned
    ''' DataSet. The overlay opened here is closed in Finally on every path.
    ''' </summary>
    Private Sub btnLogin_ok_Click(sender As Object, e As EventArgs) Handles btnLogin_ok.Click
        Dim strUsername As String
        Dim strPassword As String
        Dim strFensavoServerAddress As String
        Dim strFensavoServerAdminAddress As String
        Dim strCompany_id As String = ""
        ' The presence of fensavo_proxy_ini.txt alone decides whether read_proxy_settings runs or
        ' BolProxy is turned off.
        Dim bolProxy_set As Boolean = System.IO.File.Exists(IO.Directory.GetCurrentDirectory & "\fensavo_proxy_ini.txt")

        Dim handle As DevExpress.XtraSplashScreen.IOverlaySplashScreenHandle = Nothing

        Try

            handle = ShowProgressPanel()

            strUsername = txtLogin_username.Text
            strPassword = txtLogin_password.Text
            Dim bs As Server_Item = get_fensavo_server()
            strFensavoServerAddress = bs.FensavoAddress
            strFensavoServerAdminAddress = bs.FensavoAdminAddress
            strCompany_id = bs.Company_id
            If String.IsNullOrEmpty(strFensavoServerAddress) Then strFensavoServerAddress = objws.Url()
            objws.Url = strFensavoServerAddress
            If String.IsNullOrEmpty(strFensavoServerAdminAddress) Then strFensavoServerAdminAddress = objwsAdmin.Url()
            objwsAdmin.Url = strFensavoServerAdminAddress

            If bolProxy_set Then
                read_proxy_settings()
            Else
                BolProxy = False
            End If

            ' Milliseconds since the Unix epoch. If this is 1,000 and the value at 306 is 1,850,
            ' the log shows 850 ms for login plus load_machines.
            Dim login_time_before As Long = (DateTime.UtcNow - New DateTime(1970, 1, 1)).TotalMilliseconds
            ' domain_user and domain_user_code are non-empty only during an autologin attempt or
            ' before it clears them, which lets login try the domain route.
            Dim dsTemp_user As DataSet = login(strUsername, strPassword, strCompany_id, domain_user, domain_user_code)

            'Save server settings
            If Not cbxAddress.SelectedItem Is Nothing Then
                Dim serveritem As Server_Item = cbxAddress.SelectedItem
                If Not serveritem Is Nothing Then
                    ' Either the selected item's own address was used, or the default item was
                    ' selected and the service's fallback Url equals the fixed address in this
                    ' line. This runs before the result is checked, so the server is remembered
                    ' whether or not the login succeeded.
                    If (serveritem.FensavoAddress = strFensavoServerAddress) Or (String.IsNullOrEmpty(serveritem.FensavoAddress) And strFensavoServerAddress = "http://localserver.example/localws/Service1.asmx") Then
                        If Not My.Computer.FileSystem.DirectoryExists($"{My.Computer.FileSystem.CurrentDirectory}{Path.DirectorySeparatorChar}user_files") Then
                            My.Computer.FileSystem.CreateDirectory("user_files")
                        End If

                        ' The file holds only the Description, which load_servers matches against
                        ' item descriptions on the next start.
                        File.WriteAllText($"{My.Computer.FileSystem.CurrentDirectory}{Path.DirectorySeparatorChar}user_files{Path.DirectorySeparatorChar}{strDomainFile}", serveritem.Description)

                    End If
                End If
            End If

            If StrLogin_result = "OK" Then
                res = "OK"
                ' Only the "client" host gets load_machines; other hosts such as eTouch skip it.
                If app_logging_in = "client" Then
                    load_machines()
                End If
                Dim login_time_after As Long = (DateTime.UtcNow - New DateTime(1970, 1, 1)).TotalMilliseconds

                logg("login time in ms: " & login_time_after - login_time_before)

                ' Runs only after success, when the company id from this session is known.
                update_fensavo_server()
                RaiseEvent LoginOk(dsTemp_user)
            Else
                ' Each result string known here gets its own message. Several of them set
                ' StrLogin_result to "retry", which bgwAutologin_RunWorkerCompleted checks to
                ' delete the domain code file.
                If StrLogin_result = "Failed domainlogin" Then
                    ' The saved code gave a failed domain login, so the file is removed and the
                    ' next start asks for manual login.
                    delete_domain_user_code_file()
                    MsgBox("Failed domainlogin, please login manually", MsgBoxStyle.OkOnly, "Login")
                    txtLogin_username.Text = ""
                    txtLogin_password.Text = ""
                    txtLogin_username.Select()
                    StrLogin_result = "retry"
                ElseIf StrLogin_result = "7485" Then
                    MsgBox("Selected user is not allowed to log in from used IP-number (not whitelisted)", MsgBoxStyle.Information)
                ElseIf StrLogin_result = "7635" Then
                    MsgBox("User does not exist, or has a expired validationdate.", MsgBoxStyle.Critical, StrApp)
                    txtLogin_username.Text = ""
                    txtLogin_password.Text = ""
                    txtLogin_username.Select()
                    StrLogin_result = "retry"
                ElseIf StrLogin_result = "Wrong" Then
                    MsgBox("Wrong username and/or password.", MsgBoxStyle.Exclamation, "Login")
                    txtLogin_username.Text = ""
                    txtLogin_password.Text = ""
                    txtLogin_username.Select()
                    StrLogin_result = "retry"
                ElseIf StrLogin_result = "Fail" Then
                    MsgBox("Login is not possible, no connection to the server", MsgBoxStyle.OkOnly, "Login")
                    txtLogin_username.Text = ""
                    txtLogin_password.Text = ""
                    txtLogin_username.Focus()
                ElseIf StrLogin_result = "Faulty company id" Then
                    MsgBox("Connection established to server, the company id was not found.", MsgBoxStyle.OkOnly, "Login")
                    txtLogin_username.Text = ""
                    txtLogin_password.Text = ""
                    txtLogin_username.Focus()
                ElseIf StrLogin_result = "retry" Then
                    MsgBox("Wrong username and/or password.", MsgBoxStyle.Exclamation, "Login")
                    txtLogin_username.Text = ""
                    txtLogin_password.Text = ""
                    txtLogin_username.Focus()
                Else
                    MsgBox("Unknown error, please check logfiles or contact Evrovo for further assistance.", MsgBoxStyle.OkOnly, "Login")
                    txtLogin_username.Text = ""
                    txtLogin_password.Text = ""
                    txtLogin_username.Focus()
                End If
            End If
        Catch ex As Exception
            logg("Error btnLogin_ok_Click, " & ex.Message)
        Finally
            ' handle is Nothing if ShowOverlayForm threw, and CloseProgressPanel skips it then.
            CloseProgressPanel(handle)
        End Try
    End Sub
    Private Function ShowProgressPanel() As DevExpress.XtraSplashScreen.IOverlaySplashScreenHandle
        ' Covers this control with a DevExpress overlay while the login call blocks the UI thread.
        Return DevExpress.XtraSplashScreen.SplashScreenManager.ShowOverlayForm(Me)
    End Function
    Private Sub CloseProgressPanel(ByVal handle As DevExpress.XtraSplashScreen.IOverlaySplashScreenHandle)
        If Not handle Is Nothing Then DevExpress.XtraSplashScreen.SplashScreenManager.CloseOverlayForm(handle)
    End Sub


    ''' <summary>
    ''' This also rewrites fensavo_server_addresses.txt, with Selected set only on the current
    ''' combo item. It returns Nothing when nothing is selected or when writing the file throws.
    ''' </summary>
    Private Function get_fensavo_server() As Server_Item
        ' The file is deleted and recreated, so a failure between Delete and the end of writing
        ' can leave it missing or partly written.
        Dim strFileName As String = "fensavo_server_addresses.txt"
        Dim selectedServer As Server_Item

        Try
            'Put server address list into listFensavoServer-list
            Dim listFensavoServer As New List(Of Server_Item)
            If Not cbxAddress.SelectedItem Is Nothing Then
                selectedServer = cbxAddress.SelectedItem
                If Not selectedServer Is Nothing Then
                    For Each item As Server_Item In cbxAddress.Items
                        ' Server_Item.Equals decides which entry counts as the selected one.
                        If item.Equals(selectedServer) Then
                            item.Selected = True
                        Else
                            item.Selected = False
                        End If
                        listFensavoServer.Add(item)
                    Next
                    'end update listFensavoServer

                    'Kill file if it exists
                    If File.Exists($"{My.Computer.FileSystem.CurrentDirectory}{Path.DirectorySeparatorChar}{strFileName}") Then
                        File.Delete($"{My.Computer.FileSystem.CurrentDirectory}{Path.DirectorySeparatorChar}{strFileName}")
                    End If

                    'Create file
                    File.Create($"{My.Computer.FileSystem.CurrentDirectory}{Path.DirectorySeparatorChar}{strFileName}").Dispose()

                    'Append contents from accounts-list
                    Using streamW As StreamWriter = File.AppendText($"{My.Computer.FileSystem.CurrentDirectory}{Path.DirectorySeparatorChar}{strFileName}")
                        For Each item As Server_Item In listFensavoServer
                            ' Rows are written in combo order, default first. load_servers
                            ' recognizes the default row by "<Default>" in its second field and
                            ' only copies its company id.
                            streamW.WriteLine(item.ToFileRow)
                        Next
                    End Using

                    Return selectedServer
                End If
            End If

        Catch ex As Exception
            logg($"Exception in frmLogin - get_fensavo_server, message: {ex.Message}")
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' After a good login, the session company id is stored on the selected item and the whole list
    ''' is written again. Selected flags are left as get_fensavo_server set them.
    ''' </summary>
    Private Sub update_fensavo_server()
        Dim strFileName As String = "fensavo_server_addresses.txt"
        Dim selectedServer As Server_Item
        Try
            'Put server address list into listFensavoServer-list
            Dim listFensavoServer As New List(Of Server_Item)
            If Not cbxAddress.SelectedItem Is Nothing Then
                selectedServer = cbxAddress.SelectedItem
                If Not selectedServer Is Nothing Then
                    For Each item As Server_Item In cbxAddress.Items
                        'set companyid if item is selected
                        If item.Equals(selectedServer) Then
                            item.Company_id = StrCompany_id
                        End If

                        listFensavoServer.Add(item)
                    Next
                    'end update listFensavoServer

                    'Kill file if it exists
                    If File.Exists($"{My.Computer.FileSystem.CurrentDirectory}{Path.DirectorySeparatorChar}{strFileName}") Then
                        File.Delete($"{My.Computer.FileSystem.CurrentDirectory}{Path.DirectorySeparatorChar}{strFileName}")
                    End If

                    'Create file
                    File.Create($"{My.Computer.FileSystem.CurrentDirectory}{Path.DirectorySeparatorChar}{strFileName}").Dispose()

                    'Append contents from accounts-list
                    Using streamW As StreamWriter = File.AppendText($"{My.Computer.FileSystem.CurrentDirectory}{Path.DirectorySeparatorChar}{strFileName}")
                        For Each item As Server_Item In listFensavoServer
                            streamW.WriteLine(item.ToFileRow)
                        Next
                    End Using

                End If
            End If

        Catch ex As Exception
            logg($"Exception in frmLogin - get_fensavo_server, message: {ex.Message}")
        End Try


    End Sub
    ''' <summary>
    ''' Raises CloseCalled before BolClose is set, so handlers of the event still read the old
    ''' value. It also sets StrLogin_result to "close_app".
    ''' </summary>
    Private Sub btnLogin_cancel_Click(sender As Object, e As EventArgs) Handles btnLogin_cancel.Click
        RaiseEvent CloseCalled()
        BolClose = True
        StrLogin_result = "close_app"
    End Sub

    Private Sub btnProxy_settings_save_Click(sender As Object, e As EventArgs) Handles btnProxy_settings_save.Click
        ' IsNumeric also accepts decimals such as "80.6", which CInt rounds to 81.
        If IsNumeric(txtProxy_settings_port.Text) Then
            StrProxy_user = txtProxy_settings_user.Text
            StrProxy_password = txtProxy_settings_password.Text
            StrProxy_domain = txtProxy_settings_domain.Text
            StrProxy_IP_address = txtProxy_settings_IP_address.Text
            IntProxy_port = CInt(txtProxy_settings_port.Text)
            BolExpect100Continue = cbxProxy_settings_expect100continue.Checked
            BolProxy = cbxProxy_settings_on_off.Checked
            ' Runs only after all shared proxy globals are set, then returns to the support list
            ' tab.
            save_proxy()
            tabLogin.SelectedTab = tabpSupport_list
        Else
            MsgBox("Port must be a number!", MsgBoxStyle.Exclamation, "Proxy")
        End If
    End Sub
    Private Sub btnProxy_settings_cancel_Click(sender As Object, e As EventArgs) Handles btnProxy_settings_cancel.Click
        tabLogin.SelectedTab = tabpSupport_list
    End Sub
    Private Sub txtLogin_password_KeyDown(sender As Object, e As KeyEventArgs) Handles txtLogin_password.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter in the password box runs the same login path as the OK button, passing the
            ' KeyEventArgs as plain EventArgs.
            btnLogin_ok_Click(sender, e)
        End If
    End Sub
    Private Sub btnAdd_server_Click(sender As Object, e As EventArgs) Handles btnAdd_server.Click
        Try
            Dim myFrmServer_items As New frmServer_items
            myFrmServer_items.ShowDialog(Me)
            ' Rebuilding after the modal dialog closes shows its edits to the server file and
            ' resets the selection from the file and the last-server name.
            load_servers()
        Catch ex As Exception
            logg("Exception in frmLogin - btnAdd_server_Click, message: " & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' This runs on a worker thread and only logs the service Url; the login itself happens in the
    ''' completion handler.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwAutologin.DoWork
        Try
            logg("fensavo_get_login_info_for_domain_user : objws.url [" & objws.Url.ToString & "]")
        Catch ex As Exception
            logg("fmrLogin - frmLogin_load: failed to load fensavo_get_login_info_for_domain_user, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' BackgroundWorker raises this on the thread that started it, here the UI thread, so
    ''' PerformClick and the control access are allowed.
    ''' </summary>
    Private Sub bgwAutologin_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwAutologin.RunWorkerCompleted
        If Not String.IsNullOrEmpty(strDomain_user) AndAlso Not String.IsNullOrEmpty(domain_user_code) Then
            ' PerformClick runs btnLogin_ok_Click synchronously, so StrLogin_result already holds
            ' this attempt's outcome on the next line.
            btnLogin_ok.PerformClick()
            If StrLogin_result = "retry" Then delete_domain_user_code_file()

            ' Clearing both values means a later manual OK does not send the domain credentials
            ' again.
            domain_user = ""
            domain_user_code = ""
        End If
    End Sub

    ''' <summary>
    ''' Brings the host form forward, focuses the username box and clears the domain user, so later
    ''' logins in this instance carry no domain name.
    ''' </summary>
    Private Sub frmLogin_Shown()
        ParentForm.BringToFront()
        ParentForm.Focus()
        txtLogin_username.Focus()
        strDomain_user = ""
    End Sub

    ''' <summary>
    ''' Sends fensavo_alive with empty company id and key from a worker thread. The returned
    ''' call_message is logged, and any exception is dropped without logging.
    ''' </summary>
    Private Sub bgwFensavoAlive_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwFensavoAlive.DoWork
        Try
            Dim myData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.fensavo_alive) With {
                .company_id = "",
                .company_key = "",
                .Timeout = 1200000
            }
            Dim returnData As FensavoReturnData = myData.Execute()
            logg("fensavoAlive: " & returnData.call_message)
        Catch ex As Exception

        End Try
    End Sub
#End Region

End Class
