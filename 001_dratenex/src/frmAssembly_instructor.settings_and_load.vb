' Holds the form's settings-backed properties and its startup sequence. On Load, the form reads
' the logging and machine-link files, then the settings dictionary, and checks that the required
' keys are present. It then loads the division server settings, logs in, and applies the language,
' button images and PDF width before starting the timers. If settings are missing or login fails,
' it opens the admin form on tab 3 and exits the application. The Language setter, the Order
' setter and init_buttons share the button and translation state, so they can be called again
' later to refresh the UI.
Imports System.IO
Imports eltevik
Imports dratenex.Okuma.ToolDataSystem
Imports DevExpress.XtraPdfViewer
Imports dratenex.Okuma.Boundary
Imports Newtonsoft.Json
Imports DevExpress.Data.Helpers
Imports System.Runtime.InteropServices
Imports DevExpress.XtraEditors

Partial Public Class frmAssembly_instructor
    Inherits System.Windows.Forms.Form

    Public ReadOnly Property SkipCurrentAction As Boolean
        Get

            ' True when a scrap cycle is flagged, or when a pause or stop is pending and
            ' bolGo_to_end_loop is set. For example, pause pending with bolGo_to_end_loop False
            ' and no scrap gives False.
            Return (bolScrap_cycle Or ((bolPause_pending Or bolStop_pending) And bolGo_to_end_loop))

        End Get
    End Property
    Public Property Language As String
        Get
            Return strLanguage
        End Get
        Set(value As String)

            strLanguage = value
            ' The language is only pushed to the translation objects and saved while usFensavo
            ' exists. Before that, only the field is stored.
            If usFensavo IsNot Nothing Then
                usFensavo.Lang_code = value
                tlFensavo.Lang_code = value
                settingsManager.addSetting("language", value, True)
                ' Texts are re-translated before init_buttons and translate_form run, so the
                ' fallback button texts and labels read the new language.
                tlFensavo.translate_texts(StrCompany_id, StrCompany_key, False)
                init_buttons()
                translate_form()
                ' Clears the input panel's messages so text in the previous language does not stay
                ' on screen.
                If userInput IsNot Nothing Then
                    userInput.Correct_message = ""
                    userInput.Error_Message = ""
                    userInput.Input_Message = ""
                End If
            End If

        End Set
    End Property
    Public Property Pdf_percentage_width As Double
        Get
            Return dblPdf_percentage_width
        End Get
        Set(value As Double)

            ' -1 is the request for the default of 75. Any other value at or below 0 is clamped to
            ' 0, and values of 100 or more are clamped to 100. For example, 120 becomes 100 and -5
            ' becomes 0.
            Try
                If value = -1 Then
                    dblPdf_percentage_width = 75
                ElseIf value <= 0 Then
                    dblPdf_percentage_width = 0
                ElseIf value >= 100 Then
                    dblPdf_percentage_width = 100
                Else
                    dblPdf_percentage_width = value
                End If
                ' The splitter moves only for widths in (0, 100], so a stored 0 leaves it where it
                ' was. For example, a container 800 wide at 75 gives a SplitterDistance of 600.
                ' The field is already updated if this assignment throws.
                If dblPdf_percentage_width > 0 And dblPdf_percentage_width <= 100 Then
                    scSplit_container.SplitterDistance = scSplit_container.Width * (dblPdf_percentage_width / 100)
                End If
                logg("Assembly instructor - Pdf_percentage_width = " & dblPdf_percentage_width.ToString)
            Catch ex As Exception
                logg("Exception in frmAssembly_instructor - Pdf_percentage_width, message: " & ex.Message)
            End Try

        End Set
    End Property
    Private Property Order As Started_Order
        Get
            Return currentOrder
        End Get
        Set(value As Started_Order)

            ' A non-Nothing order means an order is running: pause, stop and scrap are enabled,
            ' while start, continue and admin are disabled. Nothing reverses this and also clears
            ' the input message, so userInput must exist by then.
            currentOrder = value
            If currentOrder IsNot Nothing Then
                btnPause_order.Enabled = True
                btnStop_order.Enabled = True
                btnStart.Enabled = False
                btnContinue.Enabled = False
                btnAdmin.Enabled = False
                ucOn_off.IsOn = True
                btnScrap_cycle.Enabled = True
            Else
                btnPause_order.Enabled = False
                btnStop_order.Enabled = False
                btnStart.Enabled = True
                btnAdmin.Enabled = True
                btnContinue.Enabled = True
                ucOn_off.IsOn = False
                userInput.Input_Message = ""
                btnScrap_cycle.Enabled = False
            End If

        End Set
    End Property
    ''' <summary>
    ''' Label texts come from the translation object by fixed index. A failure is logged and leaves
    ''' the labels unchanged.
    ''' </summary>
    Private Sub translate_form()

        Try
            lblOrder_no.Text = tlFensavo.Tl(24)
            lblArticle.Text = tlFensavo.Tl(107)
            lblCycle.Text = tlFensavo.Tl(574)
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - translate_form, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Loads each button image from the images folder under the current working directory. When an
    ''' image is set, the button text is cleared and the previous background image is disposed
    ''' before it is replaced. A file that cannot be loaded raises an exception, so the catch logs
    ''' it and the buttons after it keep their old state.
    ''' </summary>
    Public Sub init_buttons()

        Try

            Dim strImage_folder As String = Directory.GetCurrentDirectory() & "\images\"

            Dim imgButton As Image = Image.FromFile(strImage_folder & "continue_blue.png")
            If imgButton Is Nothing Then
                btnContinue.Text = tlFensavo.Tl(2337)
            Else
                btnContinue.Text = ""
                If btnContinue.BackgroundImage IsNot Nothing Then btnContinue.BackgroundImage.Dispose()
                btnContinue.BackgroundImage = imgButton
            End If

            imgButton = Image.FromFile(strImage_folder & "pause_blue.png")
            If imgButton Is Nothing Then
                btnPause_order.Text = tlFensavo.Tl(2338)
            Else
                btnPause_order.Text = ""
                If btnPause_order.BackgroundImage IsNot Nothing Then btnPause_order.BackgroundImage.Dispose()
                btnPause_order.BackgroundImage = imgButton
            End If

            imgButton = Image.FromFile(strImage_folder & "stop_red.png")
            If imgButton Is Nothing Then
                btnStop_order.Text = tlFensavo.Tl(92)
            Else
                btnStop_order.Text = ""
                If btnStop_order.BackgroundImage IsNot Nothing Then btnStop_order.BackgroundImage.Dispose()
                btnStop_order.BackgroundImage = imgButton
            End If

            imgButton = Image.FromFile(strImage_folder & "start_green.png")
            If imgButton Is Nothing Then
                btnStart.Text = tlFensavo.Tl(110)
            Else
                btnStart.Text = ""
                If btnStart.BackgroundImage IsNot Nothing Then btnStart.BackgroundImage.Dispose()
                btnStart.BackgroundImage = imgButton
            End If

            imgButton = Image.FromFile(strImage_folder & "wrench.png")
            If imgButton Is Nothing Then
                btnAdmin.Text = tlFensavo.Tl(45)
            Else
                btnAdmin.Text = ""
                If btnAdmin.BackgroundImage IsNot Nothing Then btnAdmin.BackgroundImage.Dispose()
                btnAdmin.BackgroundImage = imgButton
            End If

            imgButton = Image.FromFile(strImage_folder & "hand_thumb_down.png")
            If imgButton Is Nothing Then
                btnScrap_cycle.Text = tlFensavo.Tl(65)
            Else
                btnScrap_cycle.Text = ""
                If btnScrap_cycle.BackgroundImage IsNot Nothing Then btnScrap_cycle.BackgroundImage.Dispose()
                btnScrap_cycle.BackgroundImage = imgButton
            End If

            ' The flag follows the current language code: SWE, GER and EST have their own flags,
            ' and any other code, such as ENG, gets the British flag.
            Select Case tlFensavo.Lang_code
                Case "SWE"
                    imgButton = Image.FromFile(strImage_folder & "flags" & Path.DirectorySeparatorChar & "sweden.gif")
                Case "GER"
                    imgButton = Image.FromFile(strImage_folder & "flags" & Path.DirectorySeparatorChar & "germany.gif")
                Case "EST"
                    imgButton = Image.FromFile(strImage_folder & "flags" & Path.DirectorySeparatorChar & "estonia.gif")
                Case Else
                    imgButton = Image.FromFile(strImage_folder & "flags" & Path.DirectorySeparatorChar & "great-britain.gif")
            End Select

            If imgButton Is Nothing Then
                btnLanguage.Text = tlFensavo.Tl(265)
            Else
                btnLanguage.Text = ""
                If btnLanguage.BackgroundImage IsNot Nothing Then btnLanguage.BackgroundImage.Dispose()
                btnLanguage.BackgroundImage = imgButton
            End If

            imgButton = Image.FromFile(strImage_folder & "edit.png")
            If imgButton Is Nothing Then
                btnPdf_settings.Text = "PDF-" & tlFensavo.Tl(1384)
            Else
                btnPdf_settings.Text = ""
                If btnPdf_settings.BackgroundImage IsNot Nothing Then btnPdf_settings.BackgroundImage.Dispose()
                btnPdf_settings.BackgroundImage = imgButton
            End If

        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - init_buttons, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Returns False when the settings dictionary is Nothing or lacks any of the five login keys.
    ''' Only the keys' presence is checked, so empty values pass.
    ''' </summary>
    Private Function validate_settings() As Boolean

        If settings Is Nothing Then
            Return False
        End If


        If Not settings.ContainsKey("company_id") Then
            Return False
        End If

        If Not settings.ContainsKey("company_key") Then
            Return False
        End If

        If Not settings.ContainsKey("machine_id") Then
            Return False
        End If

        If Not settings.ContainsKey("password") Then
            Return False
        End If

        If Not settings.ContainsKey("username") Then
            Return False
        End If

        Return True

    End Function
    ''' <summary>
    ''' Reads machine_link.txt from assembly_files. The first row is parsed as a Boolean, and
    ''' anything unparsable gives False. The second row, trimmed, is the linked machine. If the file
    ''' cannot be read, both fields keep their previous values.
    ''' </summary>
    Private Sub load_machine_link_setting()

        Dim strFile As String = Directory.GetCurrentDirectory() & "\assembly_files\" & "machine_link.txt"
        Dim strRows As String()
        Try
            strRows = My.Computer.FileSystem.ReadAllText(strFile).Split(vbNewLine)
        Catch ex As Exception
            strRows = Nothing
        End Try
        If strRows IsNot Nothing Then

            If strRows.Length >= 1 Then
                Try
                    bolUse_linked_machine = Boolean.Parse(strRows(0))
                Catch ex As Exception
                    bolUse_linked_machine = False
                End Try
            End If

            If strRows.Length >= 2 Then
                strLinked_machine = strRows(1).Trim
            End If

        End If

    End Sub
    ''' <summary>
    ''' Startup order matters: the settings must be loaded and validated before the login, the
    ''' language and the UI setup, because all of these read the settings dictionary.
    ''' </summary>
    Private Sub frmAssembly_instructor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' The numbered log lines mark how far startup got before a failure.
            logg("assembly 1")

            Text = "Fensavo Smart Guide " & StrVersion

            logg("assembly 2")

            load_logging_settings()
            logg("assembly 3")

            load_machine_link_setting()

            logg("assembly 4")

            ' Fills the form-level settings dictionary that validate_settings checks and the rest
            ' of Load reads.
            settings = settingsManager.getSettings()
            pnlOn_off.Controls.Add(ucOn_off)
            ucOn_off.Dock = System.Windows.Forms.DockStyle.Fill

            logg("assembly 5")

            If validate_settings() Then

                logg("assembly 6")

                ' Division server settings are loaded before the login so the fields are set for
                ' later use.
                load_division_settings()

                logg("assembly 7")

                Dim strUsername As String = settings("username")
                Dim strPassword As String = settings("password")
                StrCompany_id = settings("company_id")
                StrCompany_key = settings("company_key")
                strMachine_id = settings("machine_id")
                login(strUsername, strPassword, StrCompany_id, StrCompany_key, "")
                ' The login outcome is read from StrLogin_result and compared case-insensitively
                ' with "ok".
                If Not StrLogin_result.ToLower = "ok" Then

                    ' On failure, the order buttons are disabled and the admin form is shown
                    ' modally on tab 3. The application exits once that dialog closes, and Return
                    ' skips the rest of Load.
                    MsgBox("Failed to login with user " & strUsername)
                    logg("Assembly Instructor: Failed to login with user " & strUsername & ". Starting admin.")
                    btnContinue.Enabled = False
                    btnStart.Enabled = False
                    btnStop_order.Enabled = False
                    btnPause_order.Enabled = False
                    btnScrap_cycle.Enabled = False
                    Dim form As frmAssembly_admin = New frmAssembly_admin
                    form.Selected_tab = 3
                    form.ShowDialog()
                    Application.Exit()
                    Return

                End If

                ' Reassigned from the dictionary, so the values used below match the stored
                ' settings whatever the login call did with these fields.
                StrCompany_id = settings("company_id")
                StrCompany_key = settings("company_key")
                strMachine_id = settings("machine_id")

                ' Assigning through the property pushes the language to the translation objects
                ' and saves it when usFensavo exists. ENG is used when no language is stored.
                If settings.ContainsKey("language") Then
                    Language = settings("language")
                Else
                    Language = "ENG"
                End If

                translate_form()

                init_buttons()

                ' Without Smart_guide, the order buttons stay disabled and only the start PDF is
                ' shown. None of the timers or input panels below are set up.
                If usFensavo.Smart_guide Then

                    If settings.ContainsKey("pdf_width") Then
                        Try
                            Dim dblTemp As Double
                            ' A non-numeric pdf_width skips both the setter and the save, leaving
                            ' the width and splitter as they were. A numeric value is clamped by
                            ' the setter before saving, so "150" is saved as 100.
                            If Double.TryParse(settings("pdf_width"), dblTemp) Then
                                Pdf_percentage_width = Double.Parse(settings("pdf_width"))
                                save_pdf_percentage_width(Pdf_percentage_width)
                            End If
                        Catch ex As Exception
                            ' Falls back to the default of 75 through the -1 request.
                            Pdf_percentage_width = -1
                        End Try
                    Else
                        Pdf_percentage_width = -1
                    End If

                    ' Marks that the stored settings were applied.
                    bolSettings_read = True

                    logg("Assembly Instructor: Starting up. Company_id: " & StrCompany_id & ", Company_key: " & StrCompany_key & ", machine_id: " & strMachine_id)

                    pdfViewer.ZoomMode = PdfZoomMode.FitToWidth
                    tlFensavo.read_translation("")

                    ' The array is sized to an upper bound equal to RowCount, so it has one more
                    ' element than the action panel has rows.
                    ReDim ctrList(tbpAction_panel.RowCount)

                    pnlUser_view.Controls.Add(userViewer)
                    userViewer.Dock = System.Windows.Forms.DockStyle.Fill

                    set_user_panel(userInput)

                    tmrFocus_input.Enabled = True
                    tmrStart_bgwWebservice_queue_handler.Enabled = True
                    tmrRemove_old_logs.Enabled = True
                    sqWebservice_queue.MaxSize = 1000
                    ' Runs after the timers start and before Order is cleared and the form is
                    ' shown.
                    reset_components()
                    ' Setting Order to Nothing puts the buttons into the idle state. This needs
                    ' userInput, which set_user_panel has just placed.
                    Order = Nothing
                    Show()
                    userInput.Focus()
                Else
                    btnContinue.Enabled = False
                    btnStart.Enabled = False
                    btnStop_order.Enabled = False
                    btnPause_order.Enabled = False
                    set_start_pdf()
                End If
            Else

                logg("Assembly Instructor: Starting up. No start settings. Starting admin.")
                btnContinue.Enabled = False
                btnStart.Enabled = False
                btnStop_order.Enabled = False
                btnPause_order.Enabled = False
                btnScrap_cycle.Enabled = False
                Dim form As frmAssembly_admin = New frmAssembly_admin
                form.Selected_tab = 3
                form.ShowDialog()
                ' As on a failed login, startup ends when the admin dialog closes.
                Application.Exit()

            End If
        Catch ex As Exception


            logg("Exception in frmAssembly_instructor - frmAssembly_instructor_Load, message: " & ex.Message)

            ' The inner message is logged as well, because failures inside called code may only
            ' show the root cause there.
            If ex.InnerException IsNot Nothing Then
                logg("Exception in frmAssembly_instructor - frmAssembly_instructor_Load, inner message: " & ex.InnerException.Message)
            End If

        End Try

    End Sub
    ''' <summary>
    ''' Reads address, port and timeout from vision.txt in assembly_files. A missing key leaves the
    ''' matching field at its current value. The local settings variable shadows the form's
    ''' dictionary, so the login settings are not touched.
    ''' </summary>
    Private Sub load_division_settings()


        Try

            Dim settingsMan As SettingsManager = New SettingsManager("assembly_files", "vision.txt")
            Dim settings As Dictionary(Of String, String) = settingsMan.getSettings()

            If settings.ContainsKey("address") Then
                Try
                    strDivision_address = settings("address")
                Catch ex As Exception
                    logg("Exception in frmAssembly_instructor - load_division_settings, invalid address to division server set. Using localhost as standard.")
                    strDivision_address = "127.0.0.1"
                End Try
            End If

            If settings.ContainsKey("port") Then
                Try
                    ' The string is converted to Integer here. Non-numeric text throws and falls
                    ' back to 2006, and so does a number outside 0 to 65535; for example, 70000
                    ' gives 2006.
                    intDivision_port = settings("port")
                    If intDivision_port < 0 Or intDivision_port > 65535 Then
                        intDivision_port = 2006
                    End If

                Catch ex As Exception
                    logg("Exception in frmAssembly_instructor - load_division_settings, invalid port to division server set. Using 2006 as standard.")
                    intDivision_port = 2006
                End Try
            End If

            If settings.ContainsKey("timeout") Then
                Try
                    ' Non-numeric text or a negative value gives 60000 ms. A value of 0 is kept as
                    ' it is.
                    intDivision_timeout = settings("timeout")
                    If intDivision_timeout < 0 Then
                        intDivision_timeout = 60000
                    End If

                Catch ex As Exception
                    logg("Exception in frmAssembly_instructor - load_division_settings, invalid timeout to division server set. Using 60000 ms as standard.")
                    intDivision_timeout = 60000
                End Try
            End If

        Catch ex As Exception

            ' Failures outside the per-key handlers, such as the settings file failing to load,
            ' are logged and leave all three fields unchanged.
            logg("Exception in frmAssembly_instructor - load_division_settings, message: " & ex.Message)

        End Try

    End Sub


End Class
