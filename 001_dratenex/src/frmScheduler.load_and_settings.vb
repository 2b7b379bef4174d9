' Startup and settings code for the scheduler form. It reads and writes small one-line text files
' in the scheduler directory: company id, key and service URL; timer interval; debug-log flag;
' last production calculation time; central/local mode. When a company or timer file is missing or
' unreadable, a prompt fills in the value and writes a new file. The Load handler calls the
' loaders in a fixed order, because later steps read what earlier ones set. It then enables the
' timers that drive the rest of the work. Helpers rewrite date values in transfer dictionaries and
' throttle repeated report e-mails.
Imports dratenex.dbLogic
Imports MQTTnet
Imports Newtonsoft.Json
Imports System.Globalization
Imports System.IO
Imports System.Net.Mail
Imports System.Threading
Partial Public Class frmScheduler
    Inherits System.Windows.Forms.Form

    ' Simple spam filter

#Region "02. Load company and timer settings"
    ''' <summary>
    ''' Caches translations per company id, fetching five language codes once. Later calls for the
    ''' same id skip the fetch entirely. An entry may hold Nothing where get_language_translation
    ''' failed.
    ''' </summary>
    Private Sub load_translations(company_id As String, company_key As String)
        Try
            ' The company entry is added before any fetch runs. If a fetch throws partway through,
            ' later calls still see the key and skip it.
            If Not dictTranslations.ContainsKey(company_id) Then
                dictTranslations.Add(company_id, New Dictionary(Of String, String()))
                dictTranslations(company_id).Add("SWE", get_language_translation("SWE"))
                dictTranslations(company_id).Add("ENG", get_language_translation("ENG"))
                dictTranslations(company_id).Add("GER", get_language_translation("GER"))
                dictTranslations(company_id).Add("EST", get_language_translation("EST"))
                dictTranslations(company_id).Add("TUR", get_language_translation("TUR"))
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - load_translations, message: " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - load_translations")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Sends one remote request with the language code and turns the returned data set into a
    ''' string array through ds_to_array. On any exception it logs, reports to the error-reporting
    ''' client and returns Nothing, so callers must allow for a Nothing array.
    ''' </summary>
    Public Function get_language_translation(lang_code As String) As String()
        Try
            Dim data_to_send As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_language_translation)
            data_to_send.AddValue("language_code", lang_code)
            Dim received_data = data_to_send.Execute.GetReturnValue
            Dim ds_values = ds_to_array(received_data)
            Return ds_values

        Catch ex As Exception
            logg("Exception in geT_language_translation, message : " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - geT_language_translation")
            bugsnagClient.Notify(ex)
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads the debug-log flag from the first line of the heart beat file into cbxDebug_log. A
    ''' missing file gives False. An unparsable or empty line throws in Boolean.Parse and the catch
    ''' also sets False.
    ''' </summary>
    Private Sub load_heart_beat_settings()
        Dim file_exists As Boolean = False
        file_exists = File.Exists(strHeart_beat_file)
        Dim fs As FileStream = Nothing, sr As StreamReader = Nothing
        Try

            If file_exists Then
                fs = New FileStream(strHeart_beat_file, FileMode.Open, FileAccess.Read)
                sr = New StreamReader(fs)
                Dim line As String = sr.ReadLine()
                ' create_heart_beat_settings writes Checked.ToString(), which is "True" or
                ' "False", and Boolean.Parse accepts both back.
                cbxDebug_log.Checked = Boolean.Parse(line)
            Else
                cbxDebug_log.Checked = False
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - load_company_settings, message: " + ex.Message + vbNewLine + ex.Source)
            LeaveBreadCrumbs("Errors occurred frmScheduler - load_company_settings")
            bugsnagClient.Notify(ex)
            cbxDebug_log.Checked = False
        Finally
            If sr IsNot Nothing Then
                sr.Close()
                sr = Nothing
            End If
            If fs IsNot Nothing Then
                fs.Close()
                fs = Nothing
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Reads the company settings ini file
    ''' </summary>
    Private Sub load_company_settings()
        ' The file holds one line in the form id%key%url, and the URL part is optional. On success
        ' the values go to company_id, company_key and objws.Url, and set_global_variable runs.
        Dim file_exists As Boolean = False
        file_exists = System.IO.File.Exists(strCompany_file)
        Try
            If file_exists Then
                Dim fs As New FileStream(strCompany_file, FileMode.Open, FileAccess.Read)
                Dim sr As New StreamReader(fs)
                Dim line As String = sr.ReadLine()
                ' Only the first line is used, so the reader is closed straight after it is read.
                sr.Close()
                ' An empty file makes line Nothing, so Split throws here, outside the inner Try.
                ' The outer catch logs it and no prompt appears.
                Dim company_details() As String = line.Split("%"c)
                Try
                    ' A line with no % separator has only one part, so index 1 throws. The inner
                    ' catch then opens the settings prompt to rebuild the file.
                    company_id = company_details(0)
                    company_key = company_details(1)
                    ' The URL is taken only when there are at least three parts and the third is
                    ' not empty. Otherwise objws.Url keeps its current value.
                    If Not company_details.Length <= 2 Then
                        If Not String.IsNullOrEmpty(company_details(2)) Then
                            objws.Url = company_details(2)
                        End If
                    End If
                    set_global_variable()
                Catch ex As Exception
                    create_company_settings()
                End Try
                sr = Nothing
                fs = Nothing
            Else
                '' No company file exists run the create mode
                create_company_settings()
            End If
            ' Runs after both the read and the create path, so it shows whatever id and key ended
            ' up set.
            lblMessage.Text = "Getting data for company: " + company_id + " with key: " + company_key
        Catch ex As Exception
            logg("Exception in frmScheduler - load_company_settings, message: " + ex.Message + vbNewLine + ex.Source)
            LeaveBreadCrumbs("Errors occurred frmScheduler - load_company_settings")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the latest registered time for the production planning and calculation.
    ''' The possible and planned production is only calculated if needed and during certain times (see tmrCalculate_planned_and_possible_production_today used when calculationg)
    ''' </summary>
    Private Sub load_latest_planned_and_possible_production_settings()
        ' Reads the last time the planned and possible production was calculated from the first
        ' line of its file.
        Dim file_exists As Boolean = False
        file_exists = File.Exists(strLatest_and_planned_production_file)
        Try
            ' The value is reset first, so a missing file or a line that fails to parse leaves
            ' Date.MinValue rather than an older value.
            dtLatest_calculate_possible_and_planned_production = Date.MinValue
            If file_exists Then
                Dim fs As New FileStream(strLatest_and_planned_production_file, FileMode.Open, FileAccess.Read)
                Dim sr As New StreamReader(fs)
                Dim line As String = sr.ReadLine()
                Try
                    ' The line must match yyyy-MM-dd HH:mm:ss exactly under the invariant culture.
                    ' Any other layout is logged and the value stays Date.MinValue.
                    dtLatest_calculate_possible_and_planned_production = Date.ParseExact(line, "yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)

                Catch ex As Exception
                    logg("Exception in frmScheduler - load_latest_planned_and_possible_production_settings, when parseing file. ")
                    LeaveBreadCrumbs("Errors occurred frmScheduler - load_latest_planned_and_possible_production_settings")
                    bugsnagClient.Notify(ex)
                End Try

                sr.Close()
                sr = Nothing
                fs = Nothing
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - load_latest_planned_and_possible_production_settings, message: " + ex.Message + vbNewLine + ex.Source)
            LeaveBreadCrumbs("Errors occurred frmScheduler - load_latest_planned_and_possible_production_settings")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Creates the company settings ini file
    ''' </summary>
    Private Sub create_company_settings()
        ' Shows the company settings dialog modally. If it is confirmed, the values become live
        ' and are written to the company file. If it is cancelled, the form closes.
        Try
            If Not Directory.Exists(strScheduler_dir) Then
                Directory.CreateDirectory(strScheduler_dir)
            End If
            Dim frmCompany_settings As New frmCompany_settings
            frmCompany_settings.ShowDialog()
            If frmCompany_settings.ok Then
                Dim fs As FileStream, sw As StreamWriter
                company_key = frmCompany_settings.company_key
                company_id = frmCompany_settings.company_id
                If Not String.IsNullOrEmpty(frmCompany_settings.Address) Then
                    ' A blank address keeps the existing objws.Url, and that URL is still written
                    ' as the third part of the line.
                    objws.Url = frmCompany_settings.Address
                End If
                ' Globals are set before the file is written, so the running session uses the new
                ' values even if the write then fails.
                set_global_variable()
                fs = System.IO.File.Create(strCompany_file)
                sw = New StreamWriter(fs)
                ' load_company_settings splits this line on %, so strSplit_constant must be that
                ' same character for the file to read back.
                sw.WriteLine(company_id + strSplit_constant + company_key + strSplit_constant + objws.Url)
                sw.Close()
                sw = Nothing
                fs = Nothing
            Else
                Me.Close()
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - create_company_settings, message: " + ex.Message + vbNewLine + ex.Source)
            LeaveBreadCrumbs("Errors occurred frmScheduler - create_company_settings")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Creates the heart beat settings ini file
    ''' </summary>
    Private Sub create_heart_beat_settings()
        ' Overwrites the heart beat file with the current debug-log checkbox state, as the one
        ' line that load_heart_beat_settings reads.
        Try
            If Not Directory.Exists(strScheduler_dir) Then
                Directory.CreateDirectory(strScheduler_dir)
            End If
            If File.Exists(strHeart_beat_file) Then
                File.Delete(strHeart_beat_file)
            End If
            Dim fs As FileStream, sw As StreamWriter
            fs = System.IO.File.Create(strHeart_beat_file)
            sw = New StreamWriter(fs)
            sw.WriteLine(cbxDebug_log.Checked.ToString())
            sw.Close()
            fs = Nothing
        Catch ex As Exception
            logg("Exception in frmScheduler - create_heart_beat_settings, message: " + ex.Message + vbNewLine + ex.Source)
            LeaveBreadCrumbs("Errors occurred frmScheduler - create_heart_beat_settings")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Creates the timer settings ini file
    ''' </summary>
    Private Sub create_timer_settings()
        ' Prompts for the schedule interval in milliseconds. The default of 180000 is three
        ' minutes.
        Try
            If Not Directory.Exists(strScheduler_dir) Then
                Directory.CreateDirectory(strScheduler_dir)
            End If
            Dim fs As FileStream, sw As StreamWriter
            Dim intTimer_intervall_input As String
            intTimer_intervall_input = InputBox("Schedule intervall in milliseconds:", "Schedule intervall", "180000")
            ' A cancelled InputBox returns an empty string, which closes the form instead of
            ' writing a file.
            If Not String.IsNullOrEmpty(intTimer_intervall_input) Then
                ' Input that is not an integer throws here. The catch logs it, leaves
                ' intTimer_intervall unchanged and writes no file.
                intTimer_intervall = Integer.Parse(intTimer_intervall_input)
                fs = System.IO.File.Create(strTimer_file)
                sw = New StreamWriter(fs)
                sw.WriteLine(intTimer_intervall.ToString())
                sw.Close()
                fs = Nothing
            Else
                Me.Close()
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - create_timer_settings, message: " + ex.Message + vbNewLine + ex.Source)
            LeaveBreadCrumbs("Errors occurred frmScheduler - create_timer_settings")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Reads the timer settings ini file
    ''' </summary>
    Private Sub load_timer_settings()
        ' Reads the interval from the timer file. A missing file or a line that is not an integer
        ' sends the user to create_timer_settings.
        Dim file_exists As Boolean = False
        file_exists = System.IO.File.Exists(strTimer_file)
        Try
            If file_exists Then
                Dim fs As New FileStream(strTimer_file, FileMode.Open, FileAccess.Read)
                Dim sr As New StreamReader(fs)
                Dim line As String = sr.ReadLine()
                sr.Close()
                Try
                    intTimer_intervall = Integer.Parse(line)
                Catch ex As Exception
                    create_timer_settings()
                End Try
                sr = Nothing
                fs = Nothing
            Else
                '' No timer file exists run the create mode
                create_timer_settings()
            End If
            ' Shows the interval and the time of the next run, which is now plus the interval. For
            ' 180000 that is three minutes from now.
            lblTime_remaining.Text = "Time intervall (ms): " + intTimer_intervall.ToString() + "  Next run: " + Now.AddMilliseconds(intTimer_intervall).ToString()
        Catch ex As Exception
            logg("Exception in frmScheduler - load_timer_settings, message: " + ex.Message + vbNewLine + ex.Source)
            LeaveBreadCrumbs("Errors occurred frmScheduler - load_timer_settings")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
#End Region
#Region "01. Load and initialization"
    ''' <summary>
    ''' Order matters here. Company settings must load before translations and the company-id
    ''' checks. The timer settings must load before tmrSchedule_timer gets its Interval.
    ''' load_running_central must run before the printer timer check.
    ''' </summary>
    Private Sub frmScheduler_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblTime.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")
        logg("frmScheduler - load 1")
        Try
            ' When checkifrunning returns True, the form closes, the application exits and the
            ' process is killed, so nothing below runs.
            If checkifrunning() Then
                Me.Close()
                Application.Exit()
                Process.GetCurrentProcess().Kill()
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - Load, checkIfRunning message: " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - checkIfRunning")
            bugsnagClient.Notify(ex)
        End Try
        load_company_settings()
        load_timer_settings()
        load_running_central()
        load_mail_settings()
        load_heart_beat_settings()
        load_translations(company_id, company_key)
        load_latest_planned_and_possible_production_settings()
        load_threaded_print_settings()
        delete_old_sys_message_records()
        ' For this company id, tmrSF332 and the IFS sign-in check both tick every 5000 ms.
        If company_id = "1001" Then
            tmrSF332.Interval = 5000
            tmrIFS_check_signed_in.Interval = 5000
        End If
        ' The IFS sign-in check is switched off for every company id except these two.
        If Not company_id = "1001" AndAlso Not company_id = "5008" Then
            tmrIFS_check_signed_in.Enabled = False
        End If
        tmrPerformance_calculation.Enabled = True                                                                      ' Start the production calculation job
        logg("frmScheduler - Performance calculation timer started")
        ' Uses the value from load_timer_settings or from the prompt it may have opened.
        tmrSchedule_timer.Interval = intTimer_intervall
        tmrSchedule_timer.Enabled = True
        ' The printer timer runs only in local mode, as set by load_running_central.
        If Not bolRunning_in_central Then
            tmrPrinter.Enabled = True
        End If
        tmrEvents.Enabled = True                                                                ' Enables the Event timer. Reset state timers and so on. 
        tmrRemove_logg_files.Enabled = True
        tmrSystem_messages.Enabled = True
        tmrClock.Enabled = True
        tmrRemove_expired_schedules.Enabled = True
        tmrHeart_beat.Enabled = True
        tmrExecute_sql_queue.Enabled = True
        tmrAutomatic_stop_reasons.Enabled = True                    ' Enable automatic stop reason
        tmrSF274_tool_check.Enabled = True
        tmrDeleteOldArchiveFiles.Enabled = True
        ' The reinitialise timer is enabled only while the global initialisation flag is still
        ' False.
        If Not bolGlobal_initialization Then
            tmrReinitialize_global_parameters.Enabled = True
        End If
        lblProgress_message.Text = "Waiting..."
        lblVersion.Text = "V. " + version
        syncFilesToApplication = New clsSyncFilesToApplication
        If StrCompany_id = "5100" Or StrCompany_id = "1001" Then
            tmrSF265StartWorkOrderFromQPS.Enabled = True
        End If
        ' The log-file deletion timer is set to 10000 ms here, before it is enabled.
        tmrDelete_log_files.Interval = 10000
        tmrDelete_log_files.Enabled = True
        tmrCalculate_planned_and_possible_production_today.Enabled = True
        tmrEscalation.Enabled = True
        InitializeMiddleWare()
    End Sub
    ''' <summary>
    ''' Reads the central/local mode from the location file and labels the toggle button to match.
    ''' </summary>
    Private Sub load_running_central()
        Dim strContent As String
        Try
            ' Defaults to local mode. Boolean.TryParse also sets the flag to False when the text
            ' does not parse, so only text that reads as True selects central mode.
            bolRunning_in_central = False
            If My.Computer.FileSystem.FileExists(strLocation_file) Then
                strContent = My.Computer.FileSystem.ReadAllText(strLocation_file)
                If Not String.IsNullOrEmpty(strContent) Then
                    Boolean.TryParse(strContent, bolRunning_in_central)
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - load_running_central, message: " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - load_running_central")
            bugsnagClient.Notify(ex)
        End Try
        If bolRunning_in_central Then
            btnToggle_central.Text = "Central server"
        Else
            btnToggle_central.Text = "Local server"
        End If
    End Sub
#End Region
#Region "03. Custom methods"
    ''' <summary>
    ''' Updates the date time string format to yyyy-MM-dd HH:mm:ss
    ''' </summary>
    ''' <param name="dictXml">XML attribute values from transfer file</param>
    Private Sub update_time_to_yyyy_MM_hh(ByVal dictXml As Dictionary(Of String, String))
        ' Rewrites start and stop date and time values into yyyy-MM-dd HH:mm:ss. This happens only
        ' when the value exists, is not empty, fails Date.TryParse under the current culture, and
        ' matches dd/MM/yyyy HH:mm:ss exactly. For example, a day-first value with a day above 12
        ' fails under a month-first culture and is rewritten. A value that already parses is left
        ' as it is.
        Try
            Dim dt As Date
            If dictXml.ContainsKey("dtpStart_date") AndAlso Not String.IsNullOrEmpty(dictXml("dtpStart_date")) AndAlso Not Date.TryParse(dictXml("dtpStart_date"), New Date) Then
                If Date.TryParseExact(dictXml("dtpStart_date"), "dd/MM/yyyy HH:mm:ss", DateTimeFormatInfo.InvariantInfo, DateTimeStyles.None, dt) Then
                    dictXml("dtpStart_date") = dt.ToString("yyyy-MM-dd HH:mm:ss")
                End If
            End If
            If dictXml.ContainsKey("dtpStop_date") AndAlso Not String.IsNullOrEmpty(dictXml("dtpStop_date")) AndAlso Not Date.TryParse(dictXml("dtpStop_date"), New Date) Then
                If Date.TryParseExact(dictXml("dtpStop_date"), "dd/MM/yyyy HH:mm:ss", DateTimeFormatInfo.InvariantInfo, DateTimeStyles.None, dt) Then
                    dictXml("dtpStop_date") = dt.ToString("yyyy-MM-dd HH:mm:ss")
                End If
            End If
            If dictXml.ContainsKey("dtpStart_time") AndAlso Not String.IsNullOrEmpty(dictXml("dtpStart_time")) AndAlso Not Date.TryParse(dictXml("dtpStart_time"), New Date) Then
                If Date.TryParseExact(dictXml("dtpStart_time"), "dd/MM/yyyy HH:mm:ss", DateTimeFormatInfo.InvariantInfo, DateTimeStyles.None, dt) Then
                    dictXml("dtpStart_time") = dt.ToString("yyyy-MM-dd HH:mm:ss")
                End If
            End If
            If dictXml.ContainsKey("dtpStop_time") AndAlso Not String.IsNullOrEmpty(dictXml("dtpStop_time")) AndAlso Not Date.TryParse(dictXml("dtpStop_time"), New Date) Then
                If Date.TryParseExact(dictXml("dtpStop_time"), "dd/MM/yyyy HH:mm:ss", DateTimeFormatInfo.InvariantInfo, DateTimeStyles.None, dt) Then
                    dictXml("dtpStop_time") = dt.ToString("yyyy-MM-dd HH:mm:ss")
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler update_time_to_yyyy_MM_hh, message: " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - update_time_to_yyyy_MM_hh")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Update statistics to a selected time interval. 
    ''' </summary>
    Private Sub update_time_interval(ByVal dictXml As Dictionary(Of String, String))
        ' When a preset interval name is given, the converter works out start and stop dates, and
        ' these overwrite dtpStart_date and dtpStop_date in the dictionary. The value "manually"
        ' leaves the dictionary's own dates untouched.
        Try
            If dictXml.ContainsKey("tipTime_interval_picker") AndAlso Not String.IsNullOrEmpty(dictXml("tipTime_interval_picker")) AndAlso Not dictXml("tipTime_interval_picker") = "manually" Then
                tscTime_span_converter.update_time_interval(dictXml("tipTime_interval_picker"))
                dictXml("dtpStart_date") = tscTime_span_converter.start_date.ToString("yyyy-MM-dd HH:mm:ss")
                dictXml("dtpStop_date") = tscTime_span_converter.stop_date.ToString("yyyy-MM-dd HH:mm:ss")
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler update_time_interval, message: " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - update_time_interval")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
#End Region
#Region "04. Form control change"
    ''' <summary>
    ''' Toggles the schedule timer and updates the button and status text to match the new state.
    ''' </summary>
    Private Sub btnToggle_timer_Click(sender As Object, e As EventArgs) Handles btnToggle_timer.Click
        tmrSchedule_timer.Enabled = Not tmrSchedule_timer.Enabled
        If tmrSchedule_timer.Enabled Then
            btnToggle_timer.Text = "Pause"
            lblProgress_message.Text = "Waiting..."
        Else
            btnToggle_timer.Text = "Resume"
            lblProgress_message.Text = "Paused"
        End If
    End Sub
    ''' <summary>
    ''' Deletes the shared start file and the current Windows user's start file from the current
    ''' directory. Existence is checked up front and only existing files are deleted. The
    ''' confirmation box appears even when neither file existed.
    ''' </summary>
    Private Sub btnClear_start_file_Click(sender As Object, e As EventArgs) Handles btnClear_start_file.Click
        Dim strStart_file As String, strStart_file_action As String
        Dim file_creator_exists As Boolean = False
        Dim file_user_exists As Boolean = False
        Dim curr As String = Directory.GetCurrentDirectory
        strStart_file = curr + "\fensavo_start_ini.txt"
        file_creator_exists = File.Exists(strStart_file)
        strStart_file_action = curr + "\" + StrWindows_user + "_fensavo_start_ini.txt"
        file_user_exists = File.Exists(strStart_file_action)
        Try
            If file_user_exists Then
                File.Delete(strStart_file_action)
            End If
            If file_creator_exists Then
                File.Delete(strStart_file)
            End If
            MsgBox("Start file is removed. Restart fensavo to continue.", MsgBoxStyle.OkOnly, "Start file removed.")

        Catch ex As Exception
            logg("Error btnClear_start_file_Click, " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - btnClear_start_file_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Sends a plain-text mail with an optional in-memory attachment and returns True only when
    ''' SendEmail is reached. The spam filter, having no valid receivers, or any exception all give
    ''' False.
    ''' </summary>
    Private Function send_email_with_attachment(ByVal sender As String, ByVal receiver As String, ByVal title As String, ByVal body As String, attachment() As Byte, ByVal file_name As String, record_no As Integer) As Boolean
        Try
            Dim message As New MailMessage()
            Dim attachment_obj As Net.Mail.Attachment
            Dim receivers() As String
            ' The filter key pairs the receiver string with the report record number. The same
            ' report to a different receiver list is tracked separately.
            Dim key_value = receiver + "-" + record_no.ToString
            If Not dictSimple_spam_filter.ContainsKey(key_value) Then
                ' A new key starts 24 hours in the past, so the first send for that key always
                ' passes the 15-minute check.
                dictSimple_spam_filter.Add(key_value, Now.AddHours(-24))
            End If
            ' Check so that email for a specific report can be sent within time intervall. 
            If DateDiff(DateInterval.Minute, dictSimple_spam_filter(key_value), Now) < 15 Then
                logg("frmScheduler - send_email_with_attachment, mail blocked by spamfilter. Receiver: " + receiver + " report record_no: " + record_no.ToString)
                Return False
            Else
                ' The timestamp is updated before the message is built and sent. A send that fails
                ' afterwards still blocks that key for 15 minutes.
                dictSimple_spam_filter(key_value) = Now
                ' Receivers are separated by semicolons and trimmed. An address that MailAddress
                ' rejects is logged and skipped while the others are kept.
                receivers = receiver.Split(";"c)
                If receivers.Length > 0 Then
                    message.From = New MailAddress(strEmail_sender)
                    For Each add_receiver As String In receivers
                        Try
                            message.To.Add(New MailAddress(add_receiver.Trim()))
                        Catch exa As Exception
                            logg("Exception in scheduler send_email_with_attachment adding receiver: " + add_receiver + ". Message: " + exa.Message)
                            LeaveBreadCrumbs("Errors occurred frmScheduler - send_email_with_attachment")
                            bugsnagClient.Notify(exa)
                        End Try
                    Next
                    ' If every address was rejected, nothing is sent and the method falls through
                    ' to Return False.
                    If message.To.Count > 0 Then
                        message.Subject = title
                        message.IsBodyHtml = False
                        message.Body = body
                        If attachment IsNot Nothing Then
                            If Not String.IsNullOrEmpty(file_name) Then
                                ' With no file name given, the attachment is named "attachment".
                                attachment_obj = New Net.Mail.Attachment(New MemoryStream(attachment), file_name)
                            Else
                                attachment_obj = New Net.Mail.Attachment(New MemoryStream(attachment), "attachment")
                            End If
                            message.Attachments.Add(attachment_obj)
                        End If
                        SendEmail(strEmail_login, strEmail_password, strEmail_server, intEmail_port, bolEmail_use_tls, message)
                        message = Nothing
                        attachment_obj = Nothing
                        Return True
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler.send_email_with_attachment, exception: " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - send_email_with_attachment")
            bugsnagClient.Notify(ex)
        End Try
        Return False
    End Function
#End Region
End Class
