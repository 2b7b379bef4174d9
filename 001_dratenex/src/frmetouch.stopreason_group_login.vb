' Runs the touch form's stop-reason group screen and its login tab. Group codes and descriptions
' come from the web service into the parallel arrays stopreason_group_id and
' stopreason_group_description, which update_stopreason_group_screen loads into
' lstStopreason_group. Picking a group filters the gen_stop_* arrays into the report tab's list.
' For login, btnLogin_Click fills the tab from the saved URL and proxy files and adds the login
' control once. Both the control's LoginOk event and btnLogin_ok_Click pass the returned user
' DataSet to VerifyLogin, which stores the company and machine, saves settings and restarts the
' application.
Imports System.Xml
Imports System.IO
Imports System.Net
Imports System.Threading
Imports System.Threading.Thread
Imports System.Web.Services
Imports OpcLabs.EasyOpc.DataAccess
Imports OpcLabs.EasyOpc.DataAccess.OperationModel
Imports OpcLabs.EasyOpc.UA.OperationModel
Imports OpcLabs.EasyOpc.UA
Imports OpcLabs.EasyOpc.UA.Extensions

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Created only by addLoginUC; declared WithEvents so that LoginOk can handle its LoginOk
    ''' event.
    ''' </summary>
    Friend WithEvents ucLogin As ucLogin


#Region "variables"

    ''' <summary>
    ''' Machine whose groups were last loaded into the list; when it differs,
    ''' update_stopreason_group_screen fetches the groups again.
    ''' </summary>
    Dim strLast_stop_reason_machine_selected As String
    ''' <summary>
    ''' Makes addLoginUC build and place the login control only once for the life of the form.
    ''' </summary>
    Dim bolUcLoginLoaded As Boolean

    ''' <summary>
    ''' Group code of the last group chosen in btnStopreason_group_choice_Click.
    ''' </summary>
    Dim strEdited_stop_group As String
    ''' <summary>
    ''' Any non-empty value turns on the "*" marking in update_stopreason_group_screen, while only
    ''' "active" turns on the direct save of a single reason.
    ''' </summary>
    Dim special_function95_status As String

#End Region


#Region "Arrays"


#End Region
    ''' <summary>
    ''' Refills both group arrays from the service for a machine, which defaults to strMachine_id.
    ''' The machine is sent only on the special_function55 path. Array.Clear keeps the old length
    ''' but sets every element to Nothing, so if the fetch then fails,
    ''' update_stopreason_group_screen sees a Nothing first element and tries again.
    ''' </summary>
    Private Sub get_stopreason_group(Optional ByVal srMachine_id As String = "")
        '' Read data from xml
        Dim i As Integer = 0

        If srMachine_id = "" Then srMachine_id = strMachine_id
        If Not IsNothing(stopreason_group_id) Then
            Dim newsize As Integer = stopreason_group_id.Length
            Array.Clear(stopreason_group_id, 0, newsize)
        End If
        If Not IsNothing(stopreason_group_description) Then
            Dim newsize As Integer = stopreason_group_description.Length
            Array.Clear(stopreason_group_description, 0, newsize)
        End If

        Dim empObjDs As DataSet

        Try
            ' The proxy client is rebuilt before each call while the proxy is on.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            If special_function55_status = "active" Then
                empObjDs = objws.fensavo_get_stop_reason_group_list_3_0(StrCompany_id, StrCompany_key, srMachine_id) ''sparar avvikande maskin i denna variabel.
            Else
                empObjDs = objws.fensavo_get_stop_reason_group_list(StrCompany_id, StrCompany_key)
            End If

            If Not empObjDs Is Nothing Then
                ' If the table is missing, the exception is logged in the Catch and the arrays
                ' stay cleared.
                Dim intCount As Integer = empObjDs.Tables("object_stop_reason_groups").Rows.Count

                ' ReDim without Preserve replaces both arrays, sized to the row count; for
                ' example, 5 rows give indices 0 to 4, and 0 rows give empty arrays whose UBound
                ' is -1.
                ReDim stopreason_group_description(intCount - 1)
                ReDim stopreason_group_id(intCount - 1)

                ' Row i feeds both arrays at index i, so a description and its code always share
                ' an index.
                For Each dr As DataRow In empObjDs.Tables("object_stop_reason_groups").Rows
                    stopreason_group_description(i) = empObjDs.Tables("object_stop_reason_groups").Rows(i).Item("description")
                    stopreason_group_id(i) = empObjDs.Tables("object_stop_reason_groups").Rows(i).Item("code")
                    i = i + 1
                Next

            End If
        Catch ex As Exception
            logg("Error , get_stopreason_group" & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the group list box and fetches again when the array holds exactly one entry (UBound
    ''' 0), when the requested machine is not the current one, or when it differs from the machine
    ''' loaded last. If the array is Nothing, UBound throws, and the Catch logs that case and shows
    ''' the message box.
    ''' </summary>
    Private Sub update_stopreason_group_screen(Optional ByVal srMachine_Id As String = "")
        ''Update the screen with the data from xml file
        Dim i As Integer
        Dim new_machine_selected As Boolean = False

        Try

            If srMachine_Id = "" Then srMachine_Id = strMachine_id

            ''Clear the listbox
            lstStopreason_group.Items.Clear()

            If strLast_stop_reason_machine_selected <> srMachine_Id Then
                new_machine_selected = True
            End If

            If UBound(stopreason_group_description) = 0 Or strMachine_id <> srMachine_Id Or new_machine_selected Then ''ÄNDRAD TILL ATT HÄMTA OM DET ÄR OLIKA MASKINER
                get_stopreason_group(srMachine_Id)
            End If

            ' A Nothing first element means the last fetch cleared the array and then failed, so
            ' one more fetch is tried.
            If UBound(stopreason_group_description) > 0 Then
                If stopreason_group_description(0) Is Nothing Then
                    get_stopreason_group(srMachine_Id)
                End If
            End If
            ' Recorded only after any fetch, so the next call can spot a machine change.
            strLast_stop_reason_machine_selected = srMachine_Id

            If Not IsNothing(stopreason_group_description) Then
                ' Each array element adds exactly one list item, so the list index equals the
                ' array index. btnStopreason_group_choice_Click depends on this match.
                For i = 0 To stopreason_group_description.Length - 1
                    If special_function95_status = "" Then         ''grupperade orsaker skippas dessa
                        lstStopreason_group.Items.Add(stopreason_group_description(i))
                    Else
                        ' A group counted exactly 1 in dictStop_reason_group_count gets a "*"
                        ' prefix (Stop becomes *Stop). Counts of 2 or more, and missing keys, show
                        ' the plain text.
                        If dictStop_reason_group_count.ContainsKey(stopreason_group_id(i)) Then
                            If dictStop_reason_group_count(stopreason_group_id(i)) = 1 Then
                                lstStopreason_group.Items.Add("*" & stopreason_group_description(i))
                            Else
                                lstStopreason_group.Items.Add(stopreason_group_description(i))
                            End If
                        Else
                            lstStopreason_group.Items.Add(stopreason_group_description(i))
                        End If




                    End If

                Next
            End If



        Catch ex As Exception

            If Not IsNothing(stopreason_group_description) Then
                logg("Errors occurred in update_stopreason_group_screen, message : " & ex.Message & vbNewLine & "UBound stopreason_group_description : " & UBound(stopreason_group_description), Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Else
                logg("Errors occurred in update_stopreason_group_screen, message : " & ex.Message & vbNewLine & ", array stopreason_group_description was nothing!", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If


            ' Shown after any failure while loading or filling the list.
            MsgBox("Inga grupper laddade, vänligen försök igen.", vbExclamation + vbDefaultButton1, "Inga grupper laddade.")
        End Try
    End Sub

    Private Sub btnStopreason_group_cancel_Click(sender As System.Object, e As System.EventArgs) Handles btnStopreason_group_cancel.Click
        back_to_main_tab.Enabled = False
        back_to_main_tab.Enabled = True
        ' Outside history editing, bolSUO chooses between the history tab and show_tab(False);
        ' while editing history, cancel always returns to the history tab.
        If bolStop_reason_history_edit = False Then ''Ändrad så ja stoppar kommer av att man scannar illa, så skall standard metoden gälla
            If bolSUO Then
                tabeTouch.SelectTab(tabpStop_reason_history)
            Else
                show_tab(False)
            End If
        Else
            tabeTouch.SelectTab(tabpStop_reason_history)
        End If
    End Sub

    ''' <summary>
    ''' With no selection, the first item is selected. At index 0 the selection stays where it is.
    ''' </summary>
    Private Sub btnStopreason_group_up_Click(sender As System.Object, e As System.EventArgs) Handles btnStopreason_group_up.Click
        ''scrolla upp i listboxen
        Dim intGroup_position As Integer

        Dim intLst_Size As Integer

        intGroup_position = lstStopreason_group.SelectedIndex
        intLst_Size = lstStopreason_group.Items.Count
        If intLst_Size = 0 Then Exit Sub
        If intGroup_position = -1 Then
            lstStopreason_group.SelectedIndex = 0
            Exit Sub
        End If

        ' The upper bound check always holds for a valid index, so only the index > 0 test limits
        ' the move.
        If intGroup_position <= intLst_Size - 1 And intGroup_position > 0 Then
            lstStopreason_group.SelectedIndex = intGroup_position - 1
        End If
    End Sub

    ''' <summary>
    ''' With no selection, the first item is selected. Otherwise the selection moves down one and
    ''' stops at the last item.
    ''' </summary>
    Private Sub btnStopreason_group_down_Click(sender As System.Object, e As System.EventArgs) Handles btnStopreason_group_down.Click
        ''scrolla ner i listboxen
        Dim intGroup_position As Integer
        Dim intLst_size As Integer
        intGroup_position = lstStopreason_group.SelectedIndex
        intLst_size = lstStopreason_group.Items.Count
        If intLst_size = 0 Then Exit Sub
        If intGroup_position = -1 Then
            lstStopreason_group.SelectedIndex = 0
            Exit Sub
        End If

        If intGroup_position < intLst_size - 1 Then
            lstStopreason_group.SelectedIndex = intGroup_position + 1
        End If
    End Sub

    ''' <summary>
    ''' Turns the selected list index into a group code through stopreason_group_id, which relies on
    ''' the list order set in update_stopreason_group_screen. The reasons of that group whose active
    ''' flag is the string "True" are then loaded into the report tab, and the tab is switched. With
    ''' no selection, only the message is shown.
    ''' </summary>
    Private Sub btnStopreason_group_choice_Click(sender As System.Object, e As System.EventArgs) Handles btnStopreason_group_choice.Click
        ''Läsa till xmlfilen baserad på vald grupp + maskin och lägg upp orsakerna i listboxen

        Dim intSelected_index As Integer
        Dim strGroup_selected_code As String
        Dim i As Integer
        Dim j As Integer
        j = 0
        strGroup_selected_code = ""

        intSelected_index = lstStopreason_group.SelectedIndex
        If intSelected_index <> -1 Then
            strGroup_selected_code = stopreason_group_id(intSelected_index)
            strEdited_stop_group = strGroup_selected_code ''ej bra men
        Else
            MsgBox(tlFensavo.Tl(172) & " " & tlFensavo.Tl(640), vbExclamation, tlFensavo.Tl(423))
        End If

        Try
            back_to_main_tab.Enabled = False
            ''Ändrad här
            If intSelected_index >= 0 Then
                If Not IsNothing(gen_stop_code) Then
                    'Hämtar storleken på arrayen
                    Dim intGen_stop_reason_count As Integer
                    intGen_stop_reason_count = UBound(gen_stop_code)
                    lstSelect_stop_reason.Items.Clear()
                    ' Runs over every gen_stop_code entry and keeps those whose gen_stop_group
                    ' equals the chosen code. j advances for every entry in the group, active or
                    ' not.
                    For i = 0 To intGen_stop_reason_count
                        ''Ändring av att anpassa stoppkoderna för olika grupper
                        ''drop down med grupper :)
                        If strGroup_selected_code = gen_stop_group(i) Then
                            ''Ändring av att anpassa stoppkoderna för olika grupper

                            If gen_stop_code_active(i) = "True" Then

                                ' The 700 spaces push the code out of the visible width while it
                                ' stays in the item text.
                                lstSelect_stop_reason.Items.Add(gen_stop_description(i) & Space(700) & gen_stop_code(i))
                                gen_stop_description_group(j) = gen_stop_description(i)
                                gen_stop_text_flag_group(j) = gen_stop_text_flag(i)
                                gen_stop_code_group(j) = gen_stop_code(i)
                                consumption_tool_group(j) = consumption_tool(i)
                            End If

                            j = j + 1

                        End If
                    Next
                    ''Hidden if running stop reason history edit
                    If bolStop_reason_history_edit = True And stop_selected(dsStop_reason) = 1 Then

                        lblStop_reason_desc_start.Visible = True
                        lblStop_reason_desc_stopp.Visible = True
                        lblStop_reason_desc_time.Visible = True
                        lblStop_reason_description.Visible = True
                        lblStop_reason_description_caption.Visible = True
                    Else

                        lblStop_reason_desc_start.Visible = False
                        lblStop_reason_desc_stopp.Visible = False
                        lblStop_reason_desc_time.Visible = False
                        lblStop_reason_description.Visible = False
                        lblStop_reason_description_caption.Visible = False

                    End If

                    back_to_main_tab.Enabled = False
                    lblStop_reason_caption.Text = tlFensavo.Tl(614) & " - " & strMachine_id

                    ' Set before the tab changes, to record that the reason list came from a group
                    ' choice.
                    bolStopreason_by_group_show = True
                    ' With "active" and exactly one listed reason, that reason is selected and
                    ' saved at once through the save handler, called with Nothing arguments, and
                    ' the report tab is skipped.
                    If special_function95_status = "active" Then 'bara ett alternativ skickas direkt utan val else visa vanliga vyn
                        If lstSelect_stop_reason.Items.Count = 1 Then
                            lstSelect_stop_reason.SelectedIndex = 0
                            btnStopreason_save_Click(Nothing, Nothing)
                        Else
                            tabeTouch.SelectTab(tabpReport_stop_reason)
                        End If
                    Else
                        tabeTouch.SelectTab(tabpReport_stop_reason)
                    End If
                End If

            End If

        Catch ex As Exception

            logg("Error , btnStopreason_group_choice_Click" & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")


        Finally
            ' The Finally re-enables back_to_main_tab on every path, including errors.
            back_to_main_tab.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Points objws at the candidate URL, runs a compiled-version JSON call and counts the URL good
    ''' when call_code is 0 and the first cell of the first table is non-empty. On success objws
    ''' keeps the new URL; on failure or an exception the old URL is put back.
    ''' </summary>
    Private Function test_alternative_webservice(ByVal strAlternative_URI As String) As Boolean
        Dim objData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_compiled_version)
        Dim jsonResult As New FensavoReturnData
        Dim strResult As String
        Dim strOriginalURI As String
        strOriginalURI = objws.Url.ToString

        Try
            objws.Url = strAlternative_URI
            jsonResult = objData.Execute()
            If jsonResult.call_code = 0 Then
                strResult = jsonResult.GetReturnValue().Tables(0).Rows(0).Item(0)
            End If

            If Not String.IsNullOrEmpty(strResult) Then
                Return True
            Else
                objws.Url = strOriginalURI
                Return False
            End If
        Catch ex As Exception
            objws.Url = strOriginalURI
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Passes True so that VerifyLogin writes the URL now in use to the alternate-URL file.
    ''' </summary>
    Private Sub LoginOk(ByVal dsUser As DataSet) Handles ucLogin.LoginOk
        VerifyLogin(dsUser, True)
    End Sub

    ''' <summary>
    ''' A blank alternative URL field deletes the saved URL file. A filled field must pass
    ''' test_alternative_webservice before it is saved, or the login stops. The machine's IP is the
    ''' first address that DNS returns for the host name, whichever address family it is.
    ''' </summary>
    Private Sub btnLogin_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin_ok.Click
        'Log in to the web service
        Dim dsMachine_is_running As DataSet
        Dim strUsername As String = txtLogin_username.Text
        Dim strPassword As String = txtLogin_password.Text

        Try
            If Trim(txtLogin_alternative_webservice.Text) <> "" Then
                If Not test_alternative_webservice(txtLogin_alternative_webservice.Text) Then
                    MsgBox(tlFensavo.Tl(3329), MsgBoxStyle.Critical, tlFensavo.Tl(3330))
                    Exit Sub
                Else
                    ' FileMode.Create overwrites any earlier content, so the file holds only the
                    ' one URL line.
                    Dim fs As New FileStream(Directory.GetCurrentDirectory() & "\fensavo_alternate_webservice_ini.txt", FileMode.Create, FileAccess.ReadWrite)
                    Dim sw As New StreamWriter(fs)

                    sw.WriteLine(txtLogin_alternative_webservice.Text)
                    sw.Close()
                    sw.Dispose()
                    fs.Dispose()
                End If

            Else
                If System.IO.File.Exists(Directory.GetCurrentDirectory() & "\fensavo_alternate_webservice_ini.txt") Then
                    System.IO.File.Delete(Directory.GetCurrentDirectory() & "\fensavo_alternate_webservice_ini.txt")
                End If
            End If

            Dim strIP As String = Dns.GetHostEntry(Dns.GetHostName()).AddressList.GetValue(0).ToString
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            dsMachine_is_running = objws.fensavo_eTouch_login(strUsername, strPassword, strIP)
            ' Passes False because the URL file was already written or deleted above.
            VerifyLogin(dsMachine_is_running, False)
        Catch ex As Exception
            logg("Error , btnLogin_ok_Click" & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try


    End Sub

    ''' <summary>
    ''' Needs ds_is_valid to accept the set and reads row 0 of object_user. A DBNull machine_id
    ''' becomes an empty string. The numbered logg calls mark each step in the log, and settings are
    ''' saved before the restart so the new process starts with them. Invalid data only shows the
    ''' message and does not restart.
    ''' </summary>
    Private Sub VerifyLogin(ByVal dsUser As DataSet, ByVal update_webservice_file As Boolean)
        Try

            If ds_is_valid(dsUser) Then 'Use the generic one


                logg("1", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                StrCompany_id = dsUser.Tables("object_user").Rows(0).Item("company_id")
                logg("2", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                StrCompany_key = dsUser.Tables("object_user").Rows(0).Item("company_key")
                logg("3", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                strMachine_id = IIf(IsDBNull(dsUser.Tables("object_user").Rows(0).Item("machine_id")), "", dsUser.Tables("object_user").Rows(0).Item("machine_id"))
                logg("4", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                save_ini()

                If update_webservice_file Then
                    Try
                        Dim fs As New FileStream(Directory.GetCurrentDirectory() & "\fensavo_alternate_webservice_ini.txt", FileMode.Create, FileAccess.ReadWrite)
                        Dim sw As New StreamWriter(fs)

                        ' After a successful test this is the alternative URL, so the file keeps
                        ' what was actually used.
                        sw.WriteLine(objws.Url)
                        sw.Close()
                        sw.Dispose()
                        fs.Dispose()
                    Catch ex As Exception
                        'Do nothing if that fails on save to the file.
                    End Try
                End If

                ' Ends this process, so nothing after a successful login runs in this instance.
                restartApp()
            Else
                MsgBox("Invalid user/password, please try again.", vbExclamation + vbDefaultButton1, "Failed logging in.")


            End If

        Catch ex As Exception
            logg("Exception occured in frmEtouch - VerifyLogin, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Starts the same executable with the same working directory and command-line arguments, then
    ''' exits. The new process is started before Application.Exit so the application does not end
    ''' without a successor.
    ''' </summary>
    Private Sub restartApp()

        Dim newInstallation As New System.Diagnostics.Process

        newInstallation.StartInfo.FileName = Application.ExecutablePath
        newInstallation.StartInfo.WorkingDirectory = System.IO.Directory.GetCurrentDirectory
        newInstallation.StartInfo.Arguments = Command()

        newInstallation.Start()
        Application.Exit()

    End Sub

#Region "Login tab"
    ''' <summary>
    ''' Fills the login tab with the saved URL (first line of its file) and, if the proxy file
    ''' exists, the proxy values that read_proxy_settings loads. The control is added and the tab
    ''' selected even when reading these files fails, because both steps sit outside the Try.
    ''' </summary>
    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        Dim bolProxy_file_exists As Boolean

        bolProxy_file_exists = System.IO.File.Exists(Directory.GetCurrentDirectory() & "\fensavo_proxy_ini.txt")
        Try
            If System.IO.File.Exists(Directory.GetCurrentDirectory() & "\fensavo_alternate_webservice_ini.txt") Then
                Dim fs As New FileStream(Directory.GetCurrentDirectory() & "\fensavo_alternate_webservice_ini.txt", FileMode.Open, FileAccess.Read)
                Dim sr As New StreamReader(fs)

                txtLogin_alternative_webservice.Text = sr.ReadLine()
                sr.Close()
                sr.Dispose()
                fs.Dispose()
            End If

            If bolProxy_file_exists = True Then
                read_proxy_settings()

                txtProxy_settings_user.Text = StrProxy_user
                txtProxy_settings_password.Text = StrProxy_password
                txtProxy_settings_domain.Text = StrProxy_domain
                txtProxy_settings_IP_address.Text = StrProxy_IP_address
                ' The integer port is converted implicitly to text.
                txtProxy_settings_port.Text = IntProxy_port

                If BolExpect100Continue Then
                    cbxProxy_settings_expect100continue.Checked = True
                Else
                    cbxProxy_settings_expect100continue.Checked = False
                End If

                If BolProxy Then
                    cbxProxy_settings_on_off.Checked = True
                Else
                    cbxProxy_settings_on_off.Checked = False
                End If


            End If

        Catch ex As Exception
            logg("Error btnLogin_Click(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        addLoginUC()
        tabeTouch.SelectTab(tabpLogin)
    End Sub

    ''' <summary>
    ''' Builds the login control once with the eTouch app name and the current service URL, and
    ''' skips automatic logon. It is placed 5 pixels below the header group box, and the proxy
    ''' settings box goes 5 pixels below the control, at the same width and with a fixed height of
    ''' 275.
    ''' </summary>
    Private Sub addLoginUC()
        Try
            If Not bolUcLoginLoaded Then
                ucLogin = New ucLogin

                ucLogin.app_logging_in = "eTouch"
                ucLogin.strCurrently_selected_url = objws.Url
                ucLogin.skip_autologon = True

                tabpLogin.Controls.Add(Me.ucLogin)

                'Set it to same position as the frmLogin.
                ucLogin.Location = New System.Drawing.Point(gpbLogin_head.Location.X, gpbLogin_head.Location.Y + gpbLogin_head.Height + 5)


                Me.gpbProxy_settings.Location = New System.Drawing.Point(Me.ucLogin.Location.X, Me.ucLogin.Location.Y + Me.ucLogin.Height + 5)
                Me.gpbProxy_settings.Width = Me.ucLogin.Width
                Me.gpbProxy_settings.Anchor = AnchorStyles.Top Or AnchorStyles.Left
                Me.gpbProxy_settings.Height = 275

                Me.ucLogin.Visible = True
                Me.gpbLogin.Visible = True

                Me.tabeTouch.Visible = True

                bolUcLoginLoaded = True
            End If
        Catch ex As Exception
            logg("Exception occured in frmEtouch - addLoginUC, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

#End Region

End Class
