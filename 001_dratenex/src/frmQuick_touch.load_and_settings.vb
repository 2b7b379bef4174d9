' Loads settings from a text file in the current directory, or on first run asks for a company ID
' and shows a setup dialog. It then translates the form's texts, fetches the machine list from the
' web service object into alMachines, and draws each machine as a named button in one of five
' 25-slot table panels spread across tab pages. On load the order is: settings, translation,
' machines, background stop-reason load, drawing, hiding the tab headers, refresh and orientation.
' Form-level fields such as the company ID and key, alMachines, cylaLiaPages_used and the good and
' failed retrieval timestamps carry state between these steps. Exceptions are logged rather than
' raised.
Partial Public Class frmQuick_touch
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closing this form disposes it and exits the whole application, so it acts as the main
    ''' window.
    ''' </summary>
    Private Sub frmQuick_touch_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Re-reads the settings, reapplies translations and then runs the same handler as the refresh
    ''' button; unlike the Load handler it does not call load_machines or draw_machine_status
    ''' itself.
    ''' </summary>
    Public Sub reload_ini_settings()
        Try
            read_ini_file()
            tlFensavo.translate_texts(strCompany_id, StrCompany_key, False)
            translate_form_quick_touch()
            pbQuick_touch_refresh_Click(Nothing, Nothing)
        Catch ex As Exception
            logg("Errors occurred in frmQuick_touch, reload_ini_settings, message : " & ex.Message, FENSAVO_QUICKTOUCH_LOGGFILE_NAME, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub frmQuick_touch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            lblQuick_touch_stopreason_machine_header.Text = ""
            lblInformation_last_refresh.Text = ""
            pbLast_failed_update.Visible = False
            pbLast_good_update.Visible = False
            ' Must run first, because it fills the company ID, key, language, font and display
            ' settings that every later step reads.
            read_ini_file()
            ' Set when the user enters nothing at the first-run company ID prompt; End then stops
            ' the process at once.
            If bolEnd_application = True Then
                Close()
                Dispose()
                End
            End If

            pbQuick_touch_refresh.BringToFront()
            tlFensavo.translate_texts(strCompany_id, StrCompany_key, False)
            translate_form_quick_touch()
            ' Fills alMachines, which draw_machine_status reads two lines later, so these calls
            ' cannot be swapped.
            load_machines()
            bgwLoad_stopreasons.RunWorkerAsync()
            draw_machine_status()
            ' Flat buttons, an empty first caption and a 0 by 1 fixed item size make the tab
            ' headers practically invisible, so pages can only be switched from code.
            tabpMachines_and_stop_reasons.Appearance = TabAppearance.FlatButtons
            tabpMachines_and_stop_reasons.TabPages.Item(0).Text = ""
            tabpMachines_and_stop_reasons.ItemSize = New Size(0, 1)
            tabpMachines_and_stop_reasons.SizeMode = TabSizeMode.Fixed
            ' Passing Nothing for sender and arguments reuses the refresh button's handler as a
            ' plain method.
            pbQuick_touch_refresh_Click(Nothing, Nothing)
            orientation_changed(Nothing, Nothing)
        Catch ex As Exception
            logg("Errors occurred in frmQuick_touch_Load, message : " & ex.Message, FENSAVO_QUICKTOUCH_LOGGFILE_NAME, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub draw_machine_status()
        Dim i As Integer = 1
        Dim btn As Button
        Dim strSelected_machine As String = ""
        Dim tlp As TableLayoutPanel
        Dim ftSelected_font As Font
        Try

            ' A font is built only when both name and size were read from settings; otherwise
            ' ftSelected_font stays Nothing and the buttons keep their existing font.
            If strMachine_font <> "" And strMachine_fontsize <> "" Then ftSelected_font = test_font(False, False, False, strMachine_font, strMachine_fontsize)
            For Each m As clsQuick_touch_machine In alMachines

                ' Machines fill pages of 25 in list order; for example the 30th machine (i = 30)
                ' falls in 26 to 50, selects page 2 and is drawn on button btnM_30 inside
                ' tlpMachines_26_to_50.
                If i < 26 Then cylaLiaPages_used = 1
                If i > 25 And i < 51 Then cylaLiaPages_used = 2
                If i > 50 And i < 76 Then cylaLiaPages_used = 3
                If i > 75 And i < 101 Then cylaLiaPages_used = 4
                If i > 100 And i < 126 Then cylaLiaPages_used = 5
                If i > 125 Then cylaLiaPages_used = 999

                Select Case cylaLiaPages_used
                    Case 1
                        tlp = tlpMachines_1_to_25
                    Case 2
                        tlp = tlpMachines_26_to_50
                    Case 3
                        tlp = tlpMachines_51_to_75
                    Case 4
                        tlp = tlpMachines_76_to_100
                    Case 5
                        tlp = tlpMachines_101_to_125
                    Case Else
                        ' A 126th machine triggers this message and ends the process, so the
                        ' drawing never stops part way through the list.
                        MsgBox("Too many machines to handle! This program only supports 125 machines.", MsgBoxStyle.Exclamation, "Fensavo QuickTouch")
                        Dispose()
                        End
                End Select

                ' Button names use the running index across all panels, so each panel must hold
                ' buttons named for its own range, for example btnM_26 to btnM_50 in the second
                ' one.
                btn = tlp.Controls("btnM_" & i)
                btn.Visible = True
                ' The checkbox state read from the last settings line picks the default label:
                ' machine ID or description.
                If csShow_machine_ID = CheckState.Checked Then
                    strSelected_machine = m.machine_id
                Else
                    strSelected_machine = m.machine_description
                End If

                ' "-" is the placeholder fill_machine_array stores for a missing stop reason, so
                ' only stopped machines get the longer label.
                If m.current_stop_reason <> "-" Then
                    ' Only the text before the first colon chooses the layout: "4:x" shows the
                    ' description and then the stop description. A non-numeric or unlisted value
                    ' falls to Case Else, which appends the formatted stop duration to the default
                    ' label.
                    Dim strOption As String = divide(strStop_text_configuration, ":")(0)

                    Select Case If(IsNumeric(strOption), CDbl(strOption), 0)
                        Case 1
                            strSelected_machine = m.machine_id & vbCrLf & m.current_stop_reason_description
                        Case 2
                            strSelected_machine = m.machine_id & vbCrLf & time_format_stop_reason(m.calendar_stop_time_duration, False)
                        Case 3
                            strSelected_machine = m.machine_id & vbCrLf & m.current_stop_reason_description & vbCrLf & time_format_stop_reason(m.calendar_stop_time_duration, False)
                        Case 4
                            strSelected_machine = m.machine_description & vbCrLf & m.current_stop_reason_description
                        Case 5
                            strSelected_machine = m.machine_description & vbCrLf & time_format_stop_reason(m.calendar_stop_time_duration, False)
                        Case 6
                            strSelected_machine = m.machine_description & vbCrLf & time_format_stop_reason(m.calendar_stop_time_duration, False) & vbCrLf & m.current_stop_reason_description
                        Case Else
                            strSelected_machine = strSelected_machine & vbCrLf & time_format_stop_reason(m.calendar_stop_time_duration, False)
                    End Select
                End If

                ' Status "R" always gives green; every other status is coloured through
                ' choose_chart_color from the row's colour value.
                If m.status = "R" Then
                    btn.BackColor = Color.Green
                Else
                    btn.BackColor = choose_chart_color(m.machine_status_color)
                End If

                If Not IsNothing(ftSelected_font) Then btn.Font = ftSelected_font
                btn.Text = strSelected_machine
                i = i + 1
            Next

            ' Only the page of the last machine drawn counts, and every page after it is removed.
            ' With an empty machine list cylaLiaPages_used keeps its previous value and no page is
            ' removed.
            Select Case cylaLiaPages_used
                Case 1
                    tabpMachines_and_stop_reasons.TabPages.Remove(tabpMachines_2)
                    tabpMachines_and_stop_reasons.TabPages.Remove(tabpMachines_3)
                    tabpMachines_and_stop_reasons.TabPages.Remove(tabpMachines_4)
                    tabpMachines_and_stop_reasons.TabPages.Remove(tabpMachines_5)
                Case 2
                    tabpMachines_and_stop_reasons.TabPages.Remove(tabpMachines_3)
                    tabpMachines_and_stop_reasons.TabPages.Remove(tabpMachines_4)
                    tabpMachines_and_stop_reasons.TabPages.Remove(tabpMachines_5)
                Case 3
                    tabpMachines_and_stop_reasons.TabPages.Remove(tabpMachines_4)
                    tabpMachines_and_stop_reasons.TabPages.Remove(tabpMachines_5)
                Case 4
                    tabpMachines_and_stop_reasons.TabPages.Remove(tabpMachines_5)
                Case 5
            End Select
        Catch ex As Exception
            logg("Errors occurred in frmQuick_touch, draw_machine_status, message : " & ex.Message, FENSAVO_QUICKTOUCH_LOGGFILE_NAME, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Public Function format_datediff_time_string(dtStart_time As DateTime, dtStop_time As DateTime) As String
        Dim strResult As String = ""
        Return strResult
    End Function

    Private Sub load_machines()
        Try
            ' On a web service exception only the failed timestamp is set, and alMachines keeps
            ' its earlier contents.
            dsMachines = objws.fensavo_quick_touch_get_machines(strCompany_id, StrCompany_key, "1")
            If fill_machine_array(dsMachines) = "OK" Then dtLast_good_data_retrieval = Now()
        Catch ex As Exception
            logg("Errors occurred in frmQuick_touch, load_machines, message : " & ex.Message, FENSAVO_QUICKTOUCH_LOGGFILE_NAME, "yyyy-MM-dd HH:mm:ss", "")
            dtLast_failed_data_retrieval = Now()
        End Try
    End Sub

    ''' <summary>
    ''' Returns "OK" after a valid dataset is parsed and a message when it is not. It returns ""
    ''' when loading is suspended by bolStop_loading_machines, or when an exception was logged
    ''' before the result was set.
    ''' </summary>
    Private Function fill_machine_array(ByRef ds As DataSet) As String
        Dim strResult As String = ""
        If bolStop_loading_machines = True Then Return ""
        Try

            If ds_is_valid(ds) = True Then

                ' The list is cleared only after the dataset passes the check, so an invalid
                ' dataset leaves the previous machines to be drawn.
                alMachines.Clear()
                For Each dtr As DataRow In ds.Tables(0).Rows
                    Dim m As New clsQuick_touch_machine
                    ' Database nulls become defaults: "-" for the stop reason (tested in
                    ' draw_machine_status), "???" for ID and description, "All" for category and 0
                    ' for duration.
                    m.current_stop_reason = IIf(IsDBNull(dtr("current_stop_reason")), "-", dtr("current_stop_reason"))
                    m.current_stop_reason_description = IIf(IsDBNull(dtr("stop_description")), "", dtr("stop_description"))
                    m.current_stop_start_time = IIf(IsDBNull(dtr("current_stop_time")), "1900-01-01 00:00:00", dtr("current_stop_time"))
                    m.machine_description = IIf(IsDBNull(dtr("object_description")), "???", dtr("object_description"))
                    m.machine_id = IIf(IsDBNull(dtr("object_no")), "???", dtr("object_no"))
                    ' ToString turns a DBNull colour into an empty string instead of raising.
                    m.machine_status_color = dtr("status_color").ToString()

                    m.status = IIf(IsDBNull(dtr("status")), "?", dtr("status").ToString)
                    m.stop_reason_category = IIf(IsDBNull(dtr("stop_reason_category")), "All", dtr("stop_reason_category"))
                    m.current_stop_reason_reset_time = CDate(IIf(IsDBNull(dtr("current_stop_reason_reset_time")), Nothing, dtr("current_stop_reason_reset_time")))
                    m.calendar_stop_time_duration = IIf(IsDBNull(dtr("calendar_stop_time_duration")), 0, dtr("calendar_stop_time_duration"))
                    alMachines.Add(m)
                Next
                dtLast_good_data_retrieval = Now()
            Else
                strResult = "Dataset was empty, no new machine-info retrieved."
                dtLast_failed_data_retrieval = Now()
            End If

            If strResult = "" Then strResult = "OK"
        Catch ex As Exception
            logg("Errors occurred in frmQuick_touch, fill_machine_array, message : " & ex.Message, FENSAVO_QUICKTOUCH_LOGGFILE_NAME, "yyyy-MM-dd HH:mm:ss", "")
            dtLast_failed_data_retrieval = Now()
        End Try
        Return strResult
    End Function

    Public Sub translate_form_quick_touch()
        Try
            Text = "Fensavo QuickTouch"
            gpbOrder_stop_today.Text = tlFensavo.Tl(2487)
            btnCancel.Text = tlFensavo.Tl(484)
        Catch ex As Exception
            logg("Errors occurred in translate_form_quick_touch, message : " & ex.Message, FENSAVO_QUICKTOUCH_LOGGFILE_NAME, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' The settings file is read line by line in a fixed order: company ID, key, collector address,
    ''' language, stop-text layout, machine font and size, stop-reason font and size, then the
    ''' show-ID check state as an integer.
    ''' </summary>
    Private Sub read_ini_file()
        Dim ds As New DataSet
        Dim objStreamreader As IO.StreamReader
        Dim objFileToRead As IO.FileStream
        Dim strProgress As String = ""
        ' These fields are cleared first, so a failed or aborted read leaves them empty rather
        ' than stale.
        strCompany_id = ""
        StrCompany_key = ""
        strSorting = ""
        ' The path is built from the working directory, so launching from another folder looks for
        ' the file there.
        Dim strApplicationvolder As String = IO.Directory.GetCurrentDirectory

        Dim strFiletoRead As String = strApplicationvolder & "\fensavo_quick_touch_ini.txt"
        Dim bolFile_exists As Boolean = IO.File.Exists(strFiletoRead)
        Try


            ' strProgress is written into the error log to show how far the read got.
            strProgress = "1"
            If bolFile_exists = True Then
                objFileToRead = New IO.FileStream(strFiletoRead, IO.FileMode.Open, IO.FileAccess.Read)
                objStreamreader = New IO.StreamReader(objFileToRead)
                strCompany_id = objStreamreader.ReadLine()
                StrCompany_key = objStreamreader.ReadLine()
                strCollector_IP = objStreamreader.ReadLine()
                strLanguage = objStreamreader.ReadLine()
                strStop_text_configuration = objStreamreader.ReadLine()
                strMachine_font = objStreamreader.ReadLine()
                strMachine_fontsize = objStreamreader.ReadLine()
                strStopreason_font = objStreamreader.ReadLine()
                strStopreason_fontsize = objStreamreader.ReadLine()
                csShow_machine_ID = CType(CInt(objStreamreader.ReadLine()), CheckState)
                ' The language from the file decides which texts tlFensavo returns to later
                ' translate calls.
                tlFensavo.Lang_code = strLanguage
                objStreamreader.Close()
                objStreamreader = Nothing
                objFileToRead = Nothing
            Else
                ' First run: the loop prompts until the downloaded default translation gives a
                ' non-empty text for the lookup used as a check, and only then shows the setup
                ' dialog.
                Dim frm As New frmQuicktouch_ini
                Dim bolIni_file_created As Boolean = False
                Dim strCompany_id As String = ""
                tlFensavo.Lang_code = "ENG"
                While bolIni_file_created = False
                    strCompany_id = InputBox("Enter your company ID, or nothing to abort.", "Please configure the application before first use")
                    ' An empty entry flags the application to end, and the Load handler then
                    ' closes it.
                    If strCompany_id = "" Then
                        bolEnd_application = True
                        Exit Sub
                    End If
                    get_default_translation(strCompany_id)
                    If tlFensavo.Tl(5) = "" Then
                    Else
                        bolIni_file_created = True
                    End If
                End While
                frm.ShowDialog()
                frm.Dispose()
            End If

        Catch ex As Exception
            logg("Error read_ini_file(), " & ex.Message & vbCrLf & "Progress : " & strProgress & vbCrLf & "Stacktrace : " & ex.StackTrace.ToString & vbCrLf, FENSAVO_QUICKTOUCH_LOGGFILE_NAME, "yyyy-MM-dd HH:mm:ss", "")
            If IsNothing(objStreamreader) = False Then objStreamreader.Close()
            objStreamreader = Nothing : objFileToRead = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Stores the company's default translation in tlFensavo.strTl; on failure it logs and shows a
    ''' message, leaving strTl unchanged, so the first-run loop keeps prompting.
    ''' </summary>
    Private Sub get_default_translation(ByVal strCompany_id As String)
        Try
            tlFensavo.strTl = objws.fensavo_get_default_translation(strCompany_id)
        Catch ex As Exception
            logg("Errors occurred in frmQuick_touch, get_default_translation, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox("Failed downloading default translation, ini-file might need manual construction ...", MsgBoxStyle.Critical, StrApp)
        End Try
    End Sub


End Class
