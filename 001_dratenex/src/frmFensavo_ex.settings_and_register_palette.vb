' Runs a pallet-handling station form that reads a small settings text file at startup, chooses a
' working view from the stored function name, and then polls an RFID reader in a timer-driven
' loop. Each tick of tmrFensavo_ex stops that timer and starts the background worker, which reads
' a tag for the current function into plRegister or plEject. The completion handler then updates
' the labels on the UI thread and re-enables the timer, so only one read is ever in flight. The
' login, function-list and settings handlers fill the shared strCompany_id, strCompany_key and
' strFunction and persist them through save_ini. Every web service call first swaps objws for the
' proxy-configured instance when bolProxy is set, and tmrEmpty_palette periodically clears the
' registering state.
Partial Public Class frmFensavo_ex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Buttons of the on-screen keyboard, declared WithEvents so that handlers can attach to them
    ''' through Handles clauses.
    ''' </summary>
    Private WithEvents btnKeyboard_space As Button
    Private WithEvents btnKeyboard_backspace As Button
    Private WithEvents btnKeyboard_plus As Button
    Private WithEvents btnKeyboard_minus As Button
    Private WithEvents btnKeyboard_empty_all As Button

    ''' <summary>
    ''' Disposing this main form ends the whole application, which also closes other open forms such
    ''' as the splash.
    ''' </summary>
    Private Sub frmFensavo_ex_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed

        Application.Exit()

    End Sub

    ''' <summary>
    ''' Startup order matters here: the settings are read first, strFunction picks the tab and the
    ''' timer intervals, and only then is the polling timer started.
    ''' </summary>
    Private Sub frmFensavo_ex_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        frmSplash.Show()
        ' Lets the splash form paint before the slower settings and web service loading below
        ' blocks the UI thread.
        Application.DoEvents()

        ' On one named machine the connection string is replaced; everywhere else strConnection
        ' keeps whatever value it already had.
        If Environment.MachineName.Equals("DEV-PC01") Then
            strConnection = "Provider=SQLOLEDB;workstation id=DEV-PC01;packet size=4096;user id=sa;password=" _
                & "<password>;data source=fensavo_sql2;persist security info=False;initial catalog=" _
                & "fensavo"
        End If

        tabFensavo_ex.SendToBack()
        picLogga.BringToFront()

        ' read_ini returns True only when company id, company key and function are all non-empty
        ' after reading.
        If read_ini() = True Then

            ' Make sure ini file with company_id, company_key and function is always written
            save_ini()

            read_parameters_WS()

            ' Select the view which matchas strFunction
            Select Case strFunction
                ' Register mode sets the clear interval to 15 × 60000 = 900000 ms; the clear timer
                ' itself is started by the choose and register button handlers.
                Case "tabpRegister_palette"
                    tabFensavo_ex.SelectTab(tabpRegister_palette)
                    load_register_palette()
                    tmrEmpty_palette.Interval = 15 * 60000 ' Every 15 minute

                    ' Interval between every RFID-read
                    tmrFensavo_ex.Interval = 2000

                ' Eject mode clears the display first and switches the clear timer off, because
                ' its tick does nothing for this function.
                Case "tabpEject_palette"
                    empty_eject_palette()
                    tabFensavo_ex.SelectTab(tabpEject_palette)
                    tmrEmpty_palette.Interval = 15 * 60000 ' Every 15 minute
                    tmrEmpty_palette.Enabled = False

                    'Interval between every Rfid-read.
                    tmrFensavo_ex.Interval = 2000

                ' In this mode a poll every 15000 ms does no RFID read; the completion handler
                ' only reloads the list of ongoing kuts each time.
                Case "tabpInput_kuts_ongoing"

                    ' Interval between update of the list of ongoing kuts
                    tmrEmpty_palette.Enabled = False
                    tmrFensavo_ex.Interval = 15000

                    load_input_kuts_list()
                    empty_input_list_ongoing()
                    fill_input_list_ongoing()

                    tabFensavo_ex.SelectTab(tabpInput_kuts_ongoing)

            End Select

            ' Shows the company id and the version on two lines.
            lblVersion.Text = strCompany_id & vbNewLine & strVersion

        Else

            ' On failure, a missing id or key sends the user to the login tab; if they are present
            ' but no function is stored, the input kuts tab is opened instead.
            If strCompany_id = "" Or strCompany_key = "" Then

                MsgBox("company_id och company_key måste fyllas i!", MsgBoxStyle.Exclamation, "Inställningar")

                tabFensavo_ex.SelectTab(tabpLogin)

            ElseIf strFunction = "" Then

                tabFensavo_ex.SelectTab(tabpInput_kuts_ongoing)

            End If
        End If


        'Laddar tangentbordet
        create_image_to_keyboard()


        ' The polling timer starts on every path, including a failed read_ini; with an empty
        ' strFunction the worker and completion handlers fall through without doing anything.
        tmrFensavo_ex.Enabled = True

    End Sub

    ''' <summary>
    ''' Resets all settings to empty or default values and then overwrites them from up to five
    ''' lines of fensavo_ex_ini.txt in the working directory.
    ''' </summary>
    Private Function read_ini() As Boolean

        Dim bol As Boolean = False
        Dim ds As New DataSet

        ' Reset values to company_id and company_key
        strCompany_id = ""
        strCompany_key = ""
        strFunction = ""
        ' Registering polls the new-palette reader and ejecting polls the out reader: lines 4 and 5
        ' of the ini file, these addresses when the file has no such lines.
        strIP_new_palette = "192.168.2.235"
        strIP_out_palette = "192.168.2.234"

        ' Read filestream setup
        Dim fs_read As IO.FileStream
        Dim sr_read As IO.StreamReader = Nothing

        Dim strFile As String = IO.Directory.GetCurrentDirectory() & "\fensavo_ex_ini.txt"
        Dim exists As Boolean = IO.File.Exists(strFile)


        Try

            If exists = True Then

                fs_read = New IO.FileStream(strFile, IO.FileMode.Open, IO.FileAccess.Read)
                sr_read = New IO.StreamReader(fs_read)

                ' Read strings from ini file
                strCompany_id = sr_read.ReadLine()
                strCompany_key = sr_read.ReadLine()
                strFunction = sr_read.ReadLine()
                ' Past the end of the file ReadLine gives Nothing, which VB compares as equal to
                ' "", so a file of only three lines keeps both default reader addresses.
                Dim strIP As String = sr_read.ReadLine()
                If strIP <> "" Then strIP_new_palette = strIP
                strIP = sr_read.ReadLine()
                If strIP <> "" Then strIP_out_palette = strIP

                ' This True is provisional; the validation below decides the final result.
                bol = True

                ' Clear everything
                sr_read.Close()
                sr_read = Nothing
                fs_read = Nothing

            End If

            ' The result depends only on the three values, not on whether the file existed. For
            ' example, a file with an id, a key and a blank third line gives False.
            If strCompany_id = "" Or strCompany_key = "" Then
                bol = False
            ElseIf strFunction = "" Then
                bol = False
            ElseIf strCompany_id <> "" And strCompany_key <> "" And strFunction <> "" Then
                bol = True
            End If

        Catch ex As Exception
            ' Any I/O error is logged and reported as False, so the caller takes the same path as
            ' for missing settings.
            logg("Error read_ini(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            If Not IsNothing(sr_read) Then sr_read.Close()
            sr_read = Nothing
            fs_read = Nothing
            bol = False
        End Try

        Return bol

    End Function

    ''' <summary>
    ''' Writes the settings in the same line order that read_ini reads them.
    ''' </summary>
    Private Sub save_ini()

        Dim strFile As String = IO.Directory.GetCurrentDirectory() & "\fensavo_ex_ini.txt"

        Dim fs_write As IO.FileStream
        Dim sr_write As IO.StreamWriter = Nothing

        Try

            ' Writes only when all three values are set; otherwise the existing file is left as it
            ' was.
            If strCompany_id <> "" And strCompany_key <> "" And strFunction <> "" Then

                ' FileMode.Create truncates an existing file, so the five lines written below
                ' replace the old contents completely.
                fs_write = New IO.FileStream(strFile, IO.FileMode.Create, IO.FileAccess.ReadWrite)
                sr_write = New IO.StreamWriter(fs_write)

                sr_write.WriteLine(strCompany_id)
                sr_write.WriteLine(strCompany_key)
                sr_write.WriteLine(strFunction)
                sr_write.WriteLine(strIP_new_palette)
                sr_write.WriteLine(strIP_out_palette)

                sr_write.Close()
                sr_write = Nothing
                fs_write = Nothing

            End If

        Catch ex As Exception
            logg("Error save_ini(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            If Not IsNothing(sr_write) Then sr_write.Close()
            sr_write = Nothing
            fs_write = Nothing
        End Try

    End Sub

    Private Sub read_parameters_WS()

    End Sub

    ''' <summary>
    ''' Fills the proxy fields from fensavo_proxy_ini.txt before showing the login tab; without that
    ''' file the fields keep their previous text.
    ''' </summary>
    Private Sub btnSettings_login_Click(sender As Object, e As EventArgs) Handles btnSettings_login.Click


        Dim strFile As String = IO.Directory.GetCurrentDirectory() & "\fensavo_proxy_ini.txt"
        Dim exists As Boolean = IO.File.Exists(strFile)

        Try

            If exists = True Then

                ' read_proxy_settings loads the shared proxy variables, which are then copied into
                ' the controls.
                read_proxy_settings()

                txtProxy_settings_user.Text = strProxy_user
                txtProxy_settings_password.Text = strProxy_password
                txtProxy_settings_domain.Text = strProxy_domain
                txtProxy_settings_IP_address.Text = strProxy_IP_address
                txtProxy_settings_port.Text = CStr(intProxy_port)

                If bolExpect100Continue = True Then
                    cbxProxy_settings_expect100continue.Checked = True
                Else
                    cbxProxy_settings_expect100continue.Checked = False
                End If

                If bolProxy = True Then
                    cbxProxy_settings_on_off.Checked = True
                Else
                    cbxProxy_settings_on_off.Checked = False
                End If

            End If

        Catch ex As Exception

            logg("Error btnSettings_login_Click(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try

        tabFensavo_ex.SelectTab(tabpLogin)

    End Sub

    Private Sub btnSettings_download_new_version_Click(sender As Object, e As EventArgs) Handles btnSettings_download_new_version.Click

        Loader.get_new_version_loader()

    End Sub

    Private Sub btnSettings_delete_start_ini_Click(sender As Object, e As EventArgs) Handles btnSettings_delete_start_ini.Click

        clear_start_ini(Nothing)


    End Sub

    Private Sub btnSettings_functions_Click(sender As Object, e As EventArgs) Handles btnSettings_functions.Click

        tabFensavo_ex.SelectTab(tabpFunctions_list)

    End Sub

    ''' <summary>
    ''' Moves the selection one row up. With no selection it picks the first row, and at the first
    ''' row it stays put; an empty list does nothing.
    ''' </summary>
    Private Sub btnFunction_list_up_Click(sender As Object, e As EventArgs) Handles btnFunction_list_up.Click

        Dim intIndex As Integer = lstFunction_list.SelectedIndex
        Dim intMaxItem As Integer = lstFunction_list.Items.Count

        If intMaxItem <> 0 Then

            If intIndex = -1 Then

                lstFunction_list.SelectedIndex = 0

            Else

                If intIndex <= intMaxItem - 1 And intIndex > 0 Then

                    lstFunction_list.SelectedIndex = intIndex - 1

                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Moves the selection one row down. For example, with 3 items and index 2 selected, 2 &lt; 2
    ''' fails, so the selection stays on the last row.
    ''' </summary>
    Private Sub btnFunction_list_down_Click(sender As Object, e As EventArgs) Handles btnFunction_list_down.Click

        Dim intIndex As Integer = lstFunction_list.SelectedIndex
        Dim intMaxItem As Integer = lstFunction_list.Items.Count

        If intMaxItem <> 0 Then

            If intIndex = -1 Then

                lstFunction_list.SelectedIndex = 0

            Else

                If intIndex < intMaxItem - 1 Then

                    lstFunction_list.SelectedIndex = intIndex + 1

                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Maps the displayed function text to the name of a tab, which is stored in strFunction and
    ''' matched by the Select Case blocks in the load, timer and worker handlers.
    ''' </summary>
    Private Sub btnFunction_list_save_Click(sender As Object, e As EventArgs) Handles btnFunction_list_save.Click

        Dim strText As String = lstFunction_list.Text

        Select Case strText
            Case "Registrera paletter"

                strFunction = tabpRegister_palette.Name

                tabFensavo_ex.SelectTab(tabpRegister_palette)

                load_register_palette()
                tmrEmpty_palette.Interval = 15 * 60000 ' Every 15 minute

                ' Interval between every RFID-read
                tmrFensavo_ex.Interval = 2000

            ' Unlike the load path, this case changes neither timer interval nor the clear timer,
            ' so they keep their current settings.
            Case "Utmatning paletter"

                strFunction = tabpEject_palette.Name

                tabFensavo_ex.SelectTab(tabpEject_palette)


            Case "Inmatning kuts - nytt material"

                strFunction = tabpInput_kuts_ongoing.Name

                load_input_kuts_list()
                empty_input_list_ongoing()
                fill_input_list_ongoing()

                tabFensavo_ex.SelectTab(tabpInput_kuts_ongoing)

            ' The warnings view is only displayed; strFunction is not changed.
            Case "Visa varningar [Robotcell/Cover]"
                tabFensavo_ex.SelectTab(tabShowWarnings)

            Case Else

                MsgBox("Du måste välja en funktion i listan!", MsgBoxStyle.Exclamation, "Funktioner")

        End Select

        ' Runs for every case, including the warnings and the no-selection cases, saving whatever
        ' strFunction currently holds.
        save_ini()

    End Sub

    ''' <summary>
    ''' Logs in through the web service and stores the company id and key it returns.
    ''' </summary>
    Private Sub btnLogin_ok_Click(sender As Object, e As EventArgs) Handles btnLogin_ok.Click

        Dim ds As DataSet

        Dim strUsername As String = txtLogin_username.Text
        Dim strPassword As String = txtLogin_password.Text

        Try

            lblMessage.Text = "Loggar in..."

            ' The value sent as the computer name is the first address of this host's DNS entry,
            ' converted to text.
            Dim strComputerName As String = System.Net.Dns.GetHostEntry(System.Net.Dns.GetHostName).AddressList.GetValue(0).ToString

            If bolProxy = True Then
                objws = webservicelocal_proxy()
            End If

            ' Only the first row of the object_user table is used; if no DataSet comes back, the
            ' user stays on the login tab.
            ds = objws.fensavo_ex_login(strUsername, strPassword, strComputerName)

            If Not ds Is Nothing Then

                strCompany_id = CStr(ds.Tables("object_user").Rows(0).Item("company_id"))
                strCompany_key = CStr(ds.Tables("object_user").Rows(0).Item("company_key"))

                ' save_ini writes nothing until strFunction is also set, so on a first login the
                ' file is written only after a function is saved in the list.
                save_ini()

                tabFensavo_ex.SelectTab(tabpFunctions_list)
            End If

            lblMessage.Text = ""

        Catch ex As Exception

            logg("Error , btnLogin_ok_Click" & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            lblMessage.Text = ""

        End Try

    End Sub

    ''' <summary>
    ''' Copies the proxy form into the shared proxy variables and persists them through save_proxy.
    ''' </summary>
    Private Sub btnProxy_settings_save_Click(sender As Object, e As EventArgs) Handles btnProxy_settings_save.Click

        ' IsNumeric also accepts decimals, which CInt rounds; for example "8080.6" is stored as
        ' 8081.
        If IsNumeric(txtProxy_settings_port.Text) Then

            strProxy_user = txtProxy_settings_user.Text
            strProxy_password = txtProxy_settings_password.Text
            strProxy_domain = txtProxy_settings_domain.Text
            strProxy_IP_address = txtProxy_settings_IP_address.Text
            intProxy_port = CInt(txtProxy_settings_port.Text)

            If cbxProxy_settings_expect100continue.Checked = True Then
                bolExpect100Continue = True
            Else
                bolExpect100Continue = False
            End If

            If cbxProxy_settings_on_off.Checked = True Then
                bolProxy = True
            Else
                bolProxy = False
            End If

            save_proxy()

        Else
            MsgBox("Port must be a number!", MsgBoxStyle.Exclamation, "Proxy")
        End If


    End Sub

    ''' <summary>
    ''' Clicking the logo is the way into the settings tab.
    ''' </summary>
    Private Sub picLogga_Click(sender As Object, e As EventArgs) Handles picLogga.Click

        tabFensavo_ex.SelectTab(tabpSettings)

    End Sub

    ''' <summary>
    ''' Same up-navigation rules as the function list, applied to the pallet type list.
    ''' </summary>
    Private Sub btnRegister_palette_up_Click(sender As Object, e As EventArgs) Handles btnRegister_palette_up.Click

        Dim intIndex As Integer = lstRegister_palette.SelectedIndex
        Dim intMaxItem As Integer = lstRegister_palette.Items.Count

        If intMaxItem <> 0 Then

            If intIndex = -1 Then
                lstRegister_palette.SelectedIndex = 0
            Else
                If intIndex <= intMaxItem - 1 And intIndex > 0 Then
                    lstRegister_palette.SelectedIndex = intIndex - 1
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same down-navigation rules as the function list, applied to the pallet type list.
    ''' </summary>
    Private Sub btnRegister_palette_down_Click(sender As Object, e As EventArgs) Handles btnRegister_palette_down.Click

        Dim intIndex As Integer = lstRegister_palette.SelectedIndex
        Dim intMaxItem As Integer = lstRegister_palette.Items.Count

        If intMaxItem <> 0 Then

            If intIndex = -1 Then

                lstRegister_palette.SelectedIndex = 0

            Else

                If intIndex < intMaxItem - 1 Then

                    lstRegister_palette.SelectedIndex = intIndex + 1

                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the pallet type list from the web service; because the list is cleared first, a
    ''' failed call leaves it empty.
    ''' </summary>
    Private Sub load_register_palette()

        Dim ds As DataSet

        Dim intCounter As Integer = 0

        lstRegister_palette.Items.Clear()

        Try

            If bolProxy = True Then
                objws = webservicelocal_proxy()
            End If

            ds = objws.fensavo_get_palette_types(strCompany_id, strCompany_key)

            If Not ds Is Nothing Then

                For Each drRow As DataRow In ds.Tables("fensavo_ex_palette_type").Rows

                    ' Each item reads "type_id : description"; the choose handler reads the type
                    ' id and the description back from the selected item.
                    lstRegister_palette.Items.Add(ds.Tables("fensavo_ex_palette_type").Rows(intCounter).Item("type_id") & " : " &
                     ds.Tables("fensavo_ex_palette_type").Rows(intCounter).Item("description"))

                    intCounter = intCounter + 1

                Next
            End If

        Catch ex As Exception
            logg("Error , load_register_palette" & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Pauses the clear timer while a type is chosen, so a tick cannot reset plRegister halfway
    ''' through.
    ''' </summary>
    Private Sub btnRegister_palette_choose_Click(sender As Object, e As EventArgs) Handles btnRegister_palette_choose.Click

        tmrEmpty_palette.Enabled = False

        Dim strChoose As String = get_value_in_list_box(lstRegister_palette)

        If strChoose <> "" Then

            plRegister.Type_id = strChoose
            plRegister.Type_description = get_value_in_list_box_end(lstRegister_palette)
            lblRegister_palette_type.Text = plRegister.Type_id & " " & plRegister.Type_description

            If plRegister.RFID <> "" Then
                lblRegister_palette_ID.Text = plRegister.RFID
            End If

            ' Clears the selection, so the next choice has to be made deliberately.
            lstRegister_palette.SelectedIndex = -1

        Else
            MsgBox("Du måste välja palett typ!", MsgBoxStyle.Exclamation, "Registrera palett")
        End If

        ' Re-enabling restarts the countdown, so the 15-minute clear is measured from this choice.
        tmrEmpty_palette.Enabled = True


    End Sub

    ''' <summary>
    ''' In register mode this forgets the current tag, the chosen type and the status, so a pallet
    ''' left unattended is not registered with stale data.
    ''' </summary>
    Private Sub tmrEmpty_palette_Tick(sender As Object, e As EventArgs) Handles tmrEmpty_palette.Tick

        tmrEmpty_palette.Enabled = False

        Select Case strFunction
            Case "tabpRegister_palette"
                plRegister.RFID = ""
                lblRegister_palette_type.Text = "-"
                lblRegister_palette_ID.Text = "-"
                lblRegister_palette_status.Text = "-"
                plRegister.empty_palette()

            Case "tabpEject_palette"

        End Select

        tmrEmpty_palette.Enabled = True


    End Sub

    ''' <summary>
    ''' The timer is disabled before the worker starts, because RunWorkerAsync throws while the
    ''' worker is still busy; the completion handler turns the timer back on.
    ''' </summary>
    Private Sub tmrGet_palette_RFID_Tick(sender As Object, e As EventArgs) Handles tmrFensavo_ex.Tick
        tmrFensavo_ex.Enabled = False
        bgwFensavo_ex.RunWorkerAsync() 'this tells the program to do the 'DoWork' Handler
    End Sub

    'DoWork
    Private Sub bgwGet_palette_RFID_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwFensavo_ex.DoWork

        Dim strRFID As String

        Select Case strFunction
            Case "tabpRegister_palette"

                ' This call blocks the worker until the reader replies or its limits run out.
                strRFID = get_RFID(strIP_new_palette)

                ' A failed read is not stored, so the last good tag stays on plRegister.
                If strRFID <> "read error" Then
                    plRegister.RFID = strRFID
                End If

            Case "tabpEject_palette"

                strRFID = get_RFID(strIP_out_palette)

                ' "none" clears the eject pallet and arms bolNew_eject_palette, so the next real
                ' tag is handled exactly once.
                If strRFID = "none" Then

                    plEject.empty_palette()

                    bolNew_eject_palette = True

                    plEject.RFID = strRFID

                Else

                    ' While the same pallet stays in front of the reader, repeated reads are
                    ' skipped until a "none" re-arms the flag; error results are never processed.
                    If bolNew_eject_palette = True And strRFID <> "read error" And strRFID <> "error" Then

                        plEject.RFID = strRFID
                        load_eject_palette()
                        save_eject_palette()
                        bolNew_eject_palette = False

                    End If

                End If


            Case "tabpInput_kuts_list"

        End Select

    End Sub

    ''' <summary>
    ''' Runs on the UI thread after each read and shows the outcome for the current function.
    ''' </summary>
    Private Sub bgwGet_palette_RFID_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwFensavo_ex.RunWorkerCompleted

        Select Case strFunction
            Case "tabpRegister_palette"
                If plRegister.RFID <> "read error" Then
                    lblRegister_palette_ID.Text = plRegister.RFID
                End If

            Case "tabpEject_palette"

                ' The raw value is shown as is, so "none" or an error text can appear in the
                ' label.
                lblEject_palette_id.Text = plEject.RFID

                lblEject_palette_latest_reading.Text = "Senaste avläsning: " & Now

                ' When armed (no pallet present), the eject display is cleared; otherwise the
                ' details are filled in once, when New_RFID signals a newly recorded pallet.
                If bolNew_eject_palette = True Then

                    empty_eject_palette()

                    'New_RFID set when a new eject palette is recorded.
                ElseIf plEject.New_RFID = True Then

                    fill_eject_palette()

                    plEject.New_RFID = False

                End If


            Case "tabpInput_kuts_ongoing"

                ' In input kuts mode every poll reloads the list, at the 15-second interval set on
                ' load.
                load_input_kuts_list()

        End Select

        ' Restarts polling only after this update, so reads never overlap.
        tmrFensavo_ex.Enabled = True

    End Sub

    ''' <summary>
    ''' Saves the chosen type with the read tag through the web service, using fixed values:
    ''' position "out", 10 pieces, weight 0, not reserved.
    ''' </summary>
    Private Sub btnRegister_palette_register_Click(sender As Object, e As EventArgs) Handles btnRegister_palette_register.Click

        ' Register palette

        Dim strResult As String


        Dim strPosition As String = "out"
        Dim IntNo_of_pieces As Integer = 10
        Dim intInput_weight As Integer = 0
        Dim bolRevserve As Boolean = False

        tmrEmpty_palette.Enabled = False

        Try

            ' Rejects a missing type as well as the reader's sentinel results, so no sentinel text
            ' is ever saved as a pallet id.
            If plRegister.Type_id = "" Or plRegister.RFID = "" Or plRegister.RFID = "none" Or plRegister.RFID = "error" Or plRegister.RFID = "read error" Then
                lblRegister_palette_status.Text = "Typ eller ID får inte vara tomt eller vara error, palett är inte sparad"
            Else


                If bolProxy = True Then
                    objws = webservicelocal_proxy()
                End If

                strResult = objws.fensavo_ex_save_palette(strCompany_id, strCompany_key, plRegister.Type_id, plRegister.RFID,
                                                        strPosition, "", "", IntNo_of_pieces, "", "", "", "", intInput_weight,
                                                        "", CStr(Now), bolRevserve, "", "", "", "")

                ' "Exist" means the tag was already registered, and the reply is reported as a
                ' changed type.
                If strResult = "Exist" Then
                    ' Post exists, update?
                    lblRegister_palette_status.Text = "Palett typ ändrad."

                ElseIf strResult = "OK" Then
                    lblRegister_palette_status.Text = "Palett registrerad."

                Else
                    lblRegister_palette_status.Text = "Fel inträffade vid sparning av palett." & vbNewLine & "Meddelande : " & strResult
                End If

            End If
        Catch ex As Exception

            logg("Error, btnRegister_palette_register_Click" & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' Only the general message label is set here; the pallet status label keeps its
            ' previous text.
            lblMessage.Text = "Kommunikationsfel"

        End Try

        ' Re-enabling restarts the 15-minute clear countdown from this registration.
        tmrEmpty_palette.Enabled = True


    End Sub

    ''' <summary>
    ''' Passes the reader's result through unchanged; callers check for the "none", "error" and
    ''' "read error" results.
    ''' </summary>
    Private Function get_RFID(ByVal ip_address As String) As String

        Dim rfid As String

        rfid = TCPServer.TCP_RFID(ip_address, "S", 5000, 5000)

        Return rfid

    End Function


    ''' <summary>
    ''' Looks up the read tag and reports its stored type. "Not" means unknown, any other result
    ''' except "error" is shown as the type, and "error" leaves the status unchanged.
    ''' </summary>
    Private Sub btnRegister_palette_show_Click(sender As Object, e As EventArgs) Handles btnRegister_palette_show.Click

        Try

            If plRegister.Type_id = "" Or plRegister.RFID = "" Then

                lblRegister_palette_status.Text = "Typ eller ID får inte vara tomt"

            Else

                If bolProxy = True Then
                    objws = webservicelocal_proxy()
                End If

                Dim strResult As String = objws.fensavo_ex_find_palette(strCompany_id, strCompany_key, plRegister.RFID)

                If strResult = "Not" Then
                    lblRegister_palette_status.Text = "Palett med ID " & plRegister.RFID & " finns inte i systemet!"
                ElseIf strResult <> "error" Then
                    lblRegister_palette_status.Text = "Palett med ID " & plRegister.RFID & " finns registrerad i systemet som typ " & strResult
                End If

            End If

        Catch ex As Exception

            logg("Error, btnRegister_palette_register_Click" & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try

    End Sub

    Private Sub btnEject_palette_print_Click(sender As Object, e As EventArgs) Handles btnEject_palette_print.Click


    End Sub

    ''' <summary>
    ''' Loads the history before switching tabs, so the tab opens already filled.
    ''' </summary>
    Private Sub btnEject_palette_history_Click(sender As Object, e As EventArgs) Handles btnEject_palette_history.Click

        load_history_palette()

        tabFensavo_ex.SelectTab(tabpPalette_history)

    End Sub
End Class
