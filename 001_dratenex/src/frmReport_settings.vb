' Dialog for one report that keeps its saved settings: a named snapshot of the report form's
' controls plus schedule, e-mail, file output, printer, message group and archive options. The
' constructor fills the stored-settings list, the schedule options, the printers and the message
' groups. Picking a list item copies its values into the fields but leaves them read-only. The
' Load button applies the stored XML to the report controls through reportFactory and unlocks
' editing only for the setting's owner. Save and Update validate the fields, serialize the report
' controls to XML, send everything with a record number (-1 for a new row), then reload the list
' and clear the fields. bolOwner, the Loaded property and dictSchedule_options are the shared
' state that decide which controls are enabled.
Imports System.Text.RegularExpressions

Public Class frmReport_settings

    ''' <summary>
    ''' Control collection of the report form, passed to reportFactory both to serialize the
    ''' controls into XML on save and to restore them on load.
    ''' </summary>
    Private colControl As Control.ControlCollection
    Private strReport_name As String
    ''' <summary>
    ''' Maps each translated schedule label shown in cbxSchedule to the code stored with the
    ''' setting, such as "none" or "daily"; lookups go both ways through this map.
    ''' </summary>
    Private dictSchedule_options As Dictionary(Of String, String)

    Private Declare Function GetForegroundWindow Lib "user32.dll" () As IntPtr

    Private Declare Function GetWindowThreadProcessId Lib "user32.dll" (ByVal hwnd As IntPtr, ByRef lpdwProcessID As Integer) As Integer

    ''' <summary>
    ''' Gates editing of the form: reading returns bolLoaded, and setting it refreshes the Enabled
    ''' state of the edit controls and their dependants.
    ''' </summary>
    Public Property Loaded() As Boolean
        Get
            Return Me.bolLoaded
        End Get
        Set(value As Boolean)

            ' A True value is kept only when the current user owns the setting; for anyone else
            ' the form is forced read-only whatever value is passed.
            If bolOwner Then
                Me.bolLoaded = value
            Else
                Me.bolLoaded = False
            End If

            btnUpdate_report_settings.Enabled = Me.bolLoaded
            tbxSelected_name.Enabled = Me.bolLoaded
            cbxSchedule.Enabled = Me.bolLoaded
            cbxAvailable_for_all.Enabled = Me.bolLoaded
            cbxQuick_report.Enabled = Me.bolLoaded
            txtFile_name.Enabled = Me.bolLoaded
            txtFolder.Enabled = Me.bolLoaded
            cbxTo_printer.Enabled = Me.bolLoaded
            ' The dependent control groups run after the parent checkboxes above are set, because
            ' each one reads its parent's Enabled state.
            Enable_printer_settings()
            enable_file_archive_settings()
            ' set_enabled_on_schedule reads Loaded back through the getter, so it sees the value
            ' just stored in bolLoaded.
            set_enabled_on_schedule()

            cbxInEtouch.Enabled = bolLoaded
            cbxUse_custom_xml.Enabled = bolLoaded

        End Set
    End Property

    ''' <summary>
    ''' Setting this shows or hides every scheduling control (type, time, e-mail, message group)
    ''' before the flag itself is stored.
    ''' </summary>
    Public Property report_runner() As Boolean
        Get
            Return bolReport_runner
        End Get
        Set(value As Boolean)

            show_scheduler_components(value)
            bolReport_runner = value
        End Set
    End Property

    Private Sub show_scheduler_components(ByVal bolVisible As Boolean)
        lblSchedule_type.Visible = bolVisible
        lblEmail.Visible = bolVisible
        lblSchedule_time.Visible = bolVisible
        cbxSchedule.Visible = bolVisible
        tbxEmail.Visible = bolVisible
        lblReport_settings_message_group.Visible = bolVisible
        cmbMessage_group.Visible = bolVisible
        dtpTime_picker.Visible = bolVisible
    End Sub

    ''' <summary>
    ''' Read-only snapshot of one saved report setting row, stored directly as a list box item; the
    ''' list box shows it through ToString.
    ''' </summary>
    Private Class Stored_setting
        Private intRecord_no As Integer
        Private strSetting_name As String
        Private strSchedule_type As String
        Private dtSchedule_time As DateTime
        Private strEmail_address As String
        Private bolAvailable_for_all As Boolean
        Private bolQuick_report As Boolean
        Private strFolder As String
        Private strFile_name As String
        Private bolTo_printer As Boolean
        Private strPrinter As String
        Private intPrint_pages As Integer
        Private bolIn_eTouch As Boolean
        Private bolUse_custom_xml As Boolean
        Private strMessage_group As String

        Private bolFile_archive As Boolean
        Private intArchive_timer As Integer
        Private strUsername As String

        Public ReadOnly Property file_archive() As Boolean
            Get
                Return Me.bolFile_archive
            End Get
        End Property
        Public ReadOnly Property archive_timer() As Integer
            Get
                Return Me.intArchive_timer
            End Get
        End Property

        Public ReadOnly Property Use_custom_xml() As Boolean
            Get
                Return Me.bolUse_custom_xml
            End Get
        End Property
        Public ReadOnly Property To_printer() As Boolean
            Get
                Return Me.bolTo_printer
            End Get
        End Property
        Public ReadOnly Property Printer() As String
            Get
                Return Me.strPrinter
            End Get
        End Property
        Public ReadOnly Property Print_pages() As Integer
            Get
                Return Me.intPrint_pages
            End Get
        End Property
        Public ReadOnly Property record_no() As Integer
            Get
                Return Me.intRecord_no
            End Get
        End Property
        Public ReadOnly Property setting_name() As String
            Get
                Return Me.strSetting_name
            End Get
        End Property
        Public ReadOnly Property schedule_type() As String
            Get
                Return Me.strSchedule_type
            End Get
        End Property
        Public ReadOnly Property schedule_time() As DateTime
            Get
                Return Me.dtSchedule_time
            End Get
        End Property
        Public ReadOnly Property email_address() As String
            Get
                Return Me.strEmail_address
            End Get
        End Property
        Public ReadOnly Property available_for_all() As Boolean
            Get
                Return Me.bolAvailable_for_all
            End Get
        End Property
        Public ReadOnly Property quick_report() As Boolean
            Get
                Return Me.bolQuick_report
            End Get
        End Property
        Public ReadOnly Property folder() As String
            Get
                Return Me.strFolder
            End Get
        End Property

        Public ReadOnly Property file_name() As String
            Get
                Return Me.strFile_name
            End Get
        End Property

        Public ReadOnly Property in_eTouch() As Boolean
            Get
                Return Me.bolIn_eTouch
            End Get
        End Property

        Public ReadOnly Property message_group() As String
            Get
                Return Me.strMessage_group
            End Get
        End Property

        Public ReadOnly Property username() As String
            Get
                Return Me.strUsername
            End Get
        End Property

        ''' <summary>
        ''' Builds a setting from explicit values; each argument goes straight into its field with
        ''' no checks.
        ''' </summary>
        Public Sub New(ByVal intRecord_no As Integer, ByVal strSetting_name As String, ByVal strSchedule_type As String,
                       ByVal strSchedule_time As DateTime, ByVal strEmail_address As String,
                       ByVal available_for_all As Boolean, ByVal quick_report As Boolean, ByVal to_printer As Boolean,
                       ByVal printer As String, ByVal print_pages As Integer, ByVal bolIn_eTouch As Boolean, ByVal bolUse_custom_xml As Boolean,
                       ByVal strMessage_group As String, ByVal bolFile_archive As Boolean, ByVal intArchive_timer As Integer, ByVal strUsername As String)
            Me.intRecord_no = intRecord_no
            Me.strSetting_name = strSetting_name
            Me.strSchedule_type = strSchedule_type
            Me.dtSchedule_time = strSchedule_time
            Me.strEmail_address = strEmail_address
            Me.bolAvailable_for_all = available_for_all
            Me.bolQuick_report = quick_report
            Me.bolTo_printer = to_printer
            Me.strPrinter = printer
            Me.intPrint_pages = print_pages
            Me.bolIn_eTouch = bolIn_eTouch
            Me.bolUse_custom_xml = bolUse_custom_xml
            Me.strMessage_group = strMessage_group
            Me.bolFile_archive = bolFile_archive
            Me.intArchive_timer = intArchive_timer
            Me.strUsername = strUsername
        End Sub

        ''' <summary>
        ''' Builds a setting from a row of the get_report_settings result. Any column that is DBNull
        ''' gets a default: -1 for the record number, empty or Nothing for text, False for flags, 1
        ''' for the archive days. The columns read from here on sit inside Try blocks, so a missing
        ''' column or a failed conversion also falls back to the default. The first six columns are
        ''' read outside any Try, so an error there escapes to the caller, which logs it and skips
        ''' the row.
        ''' </summary>
        Public Sub New(ByVal drRow As DataRow)

            If Not IsDBNull(drRow.Item("record_no")) Then
                intRecord_no = CInt(drRow.Item("record_no"))
            Else
                ' -1 is the same "no record" value that intSelceted_report_record_no uses.
                intRecord_no = -1
            End If

            If Not IsDBNull(drRow.Item("user_name")) Then
                strUsername = drRow.Item("user_name")
            Else
                strUsername = ""
            End If

            If Not IsDBNull(drRow.Item("setting_name")) Then
                strSetting_name = drRow.Item("setting_name")
            Else
                strSetting_name = Nothing
            End If

            If Not IsDBNull(drRow.Item("schedule_type")) Then
                strSchedule_type = drRow.Item("schedule_type")
            Else
                strSchedule_type = Nothing
            End If

            ' The schedule time is parsed from the column's value; a null or unparsable value
            ' becomes DateTime.MinValue, which the list handler replaces with Now.
            If Not IsDBNull(drRow.Item("schedule_time")) Then
                Try
                    dtSchedule_time = DateTime.Parse(drRow.Item("schedule_time"))
                Catch ex As Exception
                    dtSchedule_time = DateTime.MinValue
                End Try
            Else
                dtSchedule_time = DateTime.MinValue
            End If

            If Not IsDBNull(drRow.Item("email_address")) Then
                strEmail_address = drRow.Item("email_address")
            Else
                strEmail_address = Nothing
            End If

            Try
                bolAvailable_for_all = IIf(IsDBNull(drRow.Item("available_for_all")), False, drRow.Item("available_for_all"))
            Catch ex As Exception
                bolAvailable_for_all = False
            End Try

            Try
                bolQuick_report = IIf(IsDBNull(drRow.Item("quick_report")), False, drRow.Item("quick_report"))
            Catch ex As Exception
                bolQuick_report = False
            End Try

            Try
                strFolder = IIf(IsDBNull(drRow.Item("folder_name")), "", drRow.Item("folder_name"))
            Catch ex As Exception
                strFolder = ""
            End Try

            Try
                strFile_name = IIf(IsDBNull(drRow.Item("file_name")), "", drRow.Item("file_name"))
            Catch ex As Exception
                strFile_name = ""
            End Try

            Try
                bolTo_printer = IIf(IsDBNull(drRow.Item("to_printer")), False, drRow.Item("to_printer"))
            Catch ex As Exception
                bolTo_printer = False
            End Try

            Try
                strPrinter = IIf(IsDBNull(drRow.Item("printer")), "", drRow.Item("printer"))
            Catch ex As Exception
                strPrinter = ""
            End Try

            ' Any failure reading or converting the print page count falls back to one page.
            Try
                intPrint_pages = IIf(IsDBNull(drRow.Item("print_pages")), "", drRow.Item("print_pages"))
            Catch ex As Exception
                intPrint_pages = 1
            End Try

            Try
                bolIn_eTouch = IIf(IsDBNull(drRow.Item("available_in_etouch")), False, drRow.Item("available_in_etouch"))
            Catch ex As Exception
                bolIn_eTouch = False
            End Try

            Try
                bolUse_custom_xml = IIf(IsDBNull(drRow.Item("use_custom_xml")), False, drRow.Item("use_custom_xml"))
            Catch ex As Exception
                bolUse_custom_xml = False
            End Try

            Try
                strMessage_group = IIf(IsDBNull(drRow.Item("message_group")), "", drRow.Item("message_group"))
            Catch ex As Exception
                strMessage_group = ""
            End Try

            Try
                bolFile_archive = IIf(IsDBNull(drRow.Item("save_to_archive")), False, drRow.Item("save_to_archive"))
            Catch ex As Exception
                bolFile_archive = False
            End Try
            Try
                ' The number of days to keep archived files defaults to 1, the same value
                ' clear_fields puts in the spinner.
                intArchive_timer = IIf(IsDBNull(drRow.Item("archive_days")), 1, drRow.Item("archive_days"))
            Catch ex As Exception
                intArchive_timer = 1
            End Try

        End Sub

        ''' <summary>
        ''' List box display text, for example "anna - Weekly" for user "anna" and setting "Weekly";
        ''' the remove confirmation also shows this text.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return strUsername & " - " & Me.strSetting_name
        End Function
    End Class

    ''' <summary>
    ''' Order matters: the stored settings load before the schedule options, and reportFactory is
    ''' assigned last, so none of the load methods may use reportFactory.
    ''' </summary>
    Public Sub New(ByRef colControl As Control.ControlCollection, ByVal strReport_name As String, ByRef reportFactory As clsReportFactory)

        InitializeComponent()

        Me.colControl = colControl
        Me.strReport_name = strReport_name

        ' If this finds no valid result it sets Loaded, and set_enabled_on_schedule then runs
        ' while dictSchedule_options is still Nothing. That is harmless only because it first
        ' checks that cbxSchedule has a selected item.
        load_stored_settings()
        load_schedule_options()
        load_printers()
        load_message_groups()

        Me.reportFactory = reportFactory

    End Sub

    ''' <summary>
    ''' Fills the printer combo from the web service. Each item keeps the printer number as its
    ''' value and shows "number: name"; rows missing either part are skipped. The first printer is
    ''' preselected, and any exception is only logged, which leaves the combo as filled so far.
    ''' </summary>
    Private Sub load_printers()
        Try


            Dim ds As DataSet = objws.fensavo_get_printer(StrCompany_id, StrCompany_key)

            Dim strPrinter_no As String
            Dim strPrinter_name As String

            If ds_is_valid(ds) Then
                For Each drRow As DataRow In ds.Tables(0).Rows
                    strPrinter_no = IIf(IsDBNull(drRow.Item("printer_no")), "", drRow.Item("printer_no"))
                    strPrinter_name = IIf(IsDBNull(drRow.Item("printer_name")), "", drRow.Item("printer_name"))

                    If Not String.IsNullOrEmpty(strPrinter_no) AndAlso Not String.IsNullOrEmpty(strPrinter_name) Then
                        cbxPrinter.Items.Add(New TextToValue(strPrinter_no, strPrinter_no & ": " & strPrinter_name))
                    End If
                Next

                If cbxPrinter.Items.Count > 0 Then
                    cbxPrinter.SelectedIndex = 0
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmReport_settings - load_printers, message: " & ex.Message,,)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the label-to-code map and lists its labels in cbxSchedule. The first entry is the
    ''' translated "none" placeholder, which is why the code elsewhere treats SelectedIndex &gt; 0
    ''' as a real schedule. Dictionary.Add throws on a duplicate key, so every translated label,
    ''' including the combined "Mon - Fri" style ones, must be distinct.
    ''' </summary>
    Private Sub load_schedule_options()
        dictSchedule_options = New Dictionary(Of String, String)()
        dictSchedule_options.Add("<" & tlFensavo.Tl(580) & ">", "none")
        dictSchedule_options.Add(tlFensavo.Tl(1039), "daily")
        dictSchedule_options.Add(tlFensavo.Tl(1837), "monday")
        dictSchedule_options.Add(tlFensavo.Tl(1838), "tuesday")
        dictSchedule_options.Add(tlFensavo.Tl(1839), "wednesday")
        dictSchedule_options.Add(tlFensavo.Tl(1840), "thursday")
        dictSchedule_options.Add(tlFensavo.Tl(1841), "friday")
        dictSchedule_options.Add(tlFensavo.Tl(1842), "saturday")
        dictSchedule_options.Add(tlFensavo.Tl(1843), "sunday")
        dictSchedule_options.Add(tlFensavo.Tl(1837) & " - " & tlFensavo.Tl(1841), "monday_to_friday")
        dictSchedule_options.Add(tlFensavo.Tl(1838) & " - " & tlFensavo.Tl(1842), "tuesday_to_saturday")
        dictSchedule_options.Add(tlFensavo.Tl(1993), "first_day_of_month")

        For Each entry In dictSchedule_options
            cbxSchedule.Items.Add(entry.Key)
        Next

        If cbxSchedule.Items.Count >= 1 Then
            cbxSchedule.SelectedIndex = 0
        End If
    End Sub

    Private Function validate_email_format(ByVal email As String) As Boolean

        If String.IsNullOrEmpty(email) = True Then
            Return True
        End If

        Dim validator = New Regex("^(?<user>[^@]+)@(?<host>.+)$")
        Dim match = validator.Match(email)
        Dim Success = match.Success
        Return Success

    End Function


    ''' <summary>
    ''' Backing field for Loaded; it starts False, so the form is read-only until a load, a clear or
    ''' an empty list unlocks it.
    ''' </summary>
    Dim bolLoaded As Boolean = False

    ''' <summary>
    ''' Reloads the list with the current user's saved settings for this report, using the
    ''' get_report_settings JSON function. A row that fails to convert is logged and left out, and
    ''' the remaining rows still load.
    ''' </summary>
    Private Sub load_stored_settings()
        Try

            lbxStored_settings.Items.Clear()

            Dim ds As New DataSet
            Dim d As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_report_settings)
            Dim bal_return_data As New FensavoReturnData
            d.AddValue("user_name", usFensavo.Username)
            d.AddValue("report_name", strReport_name)
            ds = d.Execute.GetReturnValue

            If ds_is_valid(ds) Then
                For Each drRow As DataRow In ds.Tables(0).Rows
                    Try
                        lbxStored_settings.Items.Add(New Stored_setting(drRow))
                    Catch ex As Exception
                        logg("Exception1 in frmReport_settings - load_stored_settings, message: " & ex.Message,,)
                    End Try


                Next
            Else
                ' With no valid result there is nothing to load, so the user becomes owner and the
                ' form is unlocked to create a new setting.
                bolOwner = True
                Loaded = True
            End If
        Catch ex As Exception
            logg("Exception2 in frmReport_settings - load_stored_settings, message: " & ex.Message,,)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the message group combo. Index 0 is always a placeholder with an empty value, meaning
    ''' "no group". Each real group keeps its id as the value and shows "id: description". The
    ''' dataset is used without a validity check, so a failure there is logged and leaves only the
    ''' placeholder.
    ''' </summary>
    Private Sub load_message_groups()
        Try
            Dim ds As DataSet

            cmbMessage_group.Items.Clear()

            ds = objwsAdmin.fensavo_get_message_group(StrCompany_id, StrCompany_key)

            cmbMessage_group.Items.Add(New TextToValue("", "<" & tlFensavo.Tl(580) & ">"))

            For Each dr As DataRow In ds.Tables(0).Rows
                Dim group_id = IIf(IsDBNull(dr.Item("group_id")), Nothing, dr.Item("group_id"))
                Dim group_description = IIf(IsDBNull(dr.Item("group_description")), Nothing, dr.Item("group_description"))
                cmbMessage_group.Items.Add(New TextToValue(CStr(group_id), group_id + ": " + group_description))
            Next

            If cmbMessage_group.Items.Count > 0 Then
                cmbMessage_group.SelectedIndex = 0
            End If

        Catch ex As Exception
            logg("Exception in frmReport_settings - load_message_groups, message: " & ex.Message,,)
        End Try
    End Sub

    ''' <summary>
    ''' Saves through the save_report_settings JSON function. record_no -1 comes from the Save
    ''' button and an existing record number from the Update button. Besides the passed fields, it
    ''' reads every option from the controls and serializes the report controls through
    ''' reportFactory. On a valid reply it reloads the list, clears the fields and confirms;
    ''' otherwise, or on any exception, it shows the translated failure message.
    ''' </summary>
    Private Sub save_report_settings_to_xml(ByVal strSetting_name As String, ByVal strSchedule_type As String, ByVal strSchedule_time As String, ByVal strEmail As String, ByVal record_no As Integer)
        Try
            Dim bolAvailable_for_all As Boolean = cbxAvailable_for_all.Checked
            Dim bolQuick_report As Boolean = cbxQuick_report.Checked
            Dim strFolder As String = txtFolder.Text
            Dim strFile_name As String = txtFile_name.Text
            Dim strXml As String = reportFactory.generateReportSettingsXml(colControl)
            Dim bolTo_printer As Boolean = cbxTo_printer.Checked
            Dim strPrinter As String
            Dim bolIn_etouch As Boolean = cbxInEtouch.Checked
            Dim bolUse_custom_xml As Boolean = cbxUse_custom_xml.Checked

            Dim strMessage_group As String = ""
            Dim intPrint_pages As Integer


            ' With no printer selected, the cast yields Nothing and reading .value throws, so the
            ' empty string is sent instead.
            Try
                strPrinter = CType(cbxPrinter.SelectedItem, TextToValue).value
            Catch ex As Exception
                strPrinter = ""
            End Try

            intPrint_pages = Convert.ToInt32(nudPrint_pages.Value)


            ' The placeholder at index 0 is skipped, so an empty string is sent when no group is
            ' chosen.
            If cmbMessage_group.Items.Count > 0 AndAlso cmbMessage_group.SelectedIndex <> 0 Then
                strMessage_group = CType(cmbMessage_group.SelectedItem, TextToValue).value
            End If

            Dim d As New FensavoJsonSendData(FensavoJsonFunctions.Functions.save_report_settings)

            d.AddValue("username", usFensavo.Username)
            d.AddValue("setting_name", strSetting_name)
            d.AddValue("report_name", strReport_name)
            d.AddValue("xml", strXml)
            d.AddValue("schedule_type", strSchedule_type)
            d.AddValue("schedule_time", strSchedule_time)
            d.AddValue("email", strEmail)
            d.AddValue("available_for_all", bolAvailable_for_all.ToString())
            d.AddValue("quick_report", bolQuick_report.ToString())
            d.AddValue("folder", strFolder)
            d.AddValue("file_name", strFile_name)
            d.AddValue("to_printer", bolTo_printer.ToString())
            d.AddValue("print_pages", intPrint_pages)
            d.AddValue("printer", strPrinter)
            d.AddValue("in_etouch", bolIn_etouch.ToString())
            d.AddValue("use_custom_xml", bolUse_custom_xml.ToString())
            d.AddValue("message_group", strMessage_group)
            d.AddValue("save_to_archive", cbFile_archive.Checked.ToString())
            d.AddValue("archive_days", seFile_archive_timer.Value)
            d.AddValue("record_no", record_no)

            ' The list is reloaded before the fields are cleared, so the new or changed setting
            ' shows up and the edit fields start empty.
            If d.Execute().ValidReturnData Then
                load_stored_settings()
                clear_fields()
                MsgBox(tlFensavo.Tl(1992)) 'Report settings successfully saved
            Else
                MsgBox(tlFensavo.Tl(2059)) 'Unable to save the report settings
            End If
        Catch ex As Exception
            logg("Client, save_report_settings_to_xml, message: " & ex.Message,,)
            MsgBox(tlFensavo.Tl(2059)) 'Unable to save the report settings
        End Try
    End Sub

    ''' <summary>
    ''' Sends the current dialog values and the serialized report controls to the web service's
    ''' update call for the given record number. No validation happens here. The message group stays
    ''' Nothing when the placeholder is selected, and any exception is shown to the user in a
    ''' message box.
    ''' </summary>
    Private Sub update_report_settings(ByVal strFile As String, ByVal strSchedule_type As String,
                                       ByVal strSchedule_time As String, ByVal strEmail As String, ByVal intRecord_no As Integer)

        Try
            Dim bolQuick_report As Boolean = cbxQuick_report.Checked
            Dim bolAvailable_for_all As Boolean = cbxAvailable_for_all.Checked
            Dim strFolder As String = txtFolder.Text
            Dim strFile_name As String = txtFile_name.Text
            Dim bolTo_printer As Boolean = cbxTo_printer.Checked
            Dim strPrinter As String
            Dim bolIn_etouch As Boolean = cbxInEtouch.Checked
            Dim bolUse_custom_xml As Boolean = cbxUse_custom_xml.Checked
            Dim strMessage_group As String
            Dim intPrint_pages As Integer

            Try
                strPrinter = CType(cbxPrinter.SelectedItem, TextToValue).value
            Catch ex As Exception
                strPrinter = ""
            End Try

            intPrint_pages = Convert.ToInt32(nudPrint_pages.Value)


            If cmbMessage_group.Items.Count > 0 AndAlso cmbMessage_group.SelectedIndex <> 0 Then
                strMessage_group = CType(cmbMessage_group.SelectedItem, TextToValue).value
            End If


            Dim strXml As String = reportFactory.generateReportSettingsXml(colControl)

            objws.fensavo_update_report_settings_data_16_1_122(StrCompany_id, StrCompany_key, usFensavo.Username,
                                                  strFile, strReport_name, strXml, strSchedule_type, strSchedule_time,
                                                      strEmail, intRecord_no, bolAvailable_for_all, bolQuick_report, strFolder, strFile_name, bolTo_printer, strPrinter, intPrint_pages, bolIn_etouch, bolUse_custom_xml, strMessage_group)

            load_stored_settings()
            clear_fields()
            MsgBox(tlFensavo.Tl(1994), MsgBoxStyle.Information, tlFensavo.Tl(1995)) 'Report settings successfully updated, Report updated

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Resets the edit fields for a new entry. The printer, eTouch and custom-XML controls are left
    ''' as they are. Setting the record number back to -1 makes the Load button do nothing until
    ''' another list item is picked.
    ''' </summary>
    Private Sub clear_fields()

        intSelceted_report_record_no = -1
        tbxSelected_name.Clear()
        tbxEmail.Clear()
        If cbxSchedule.Items.Count >= 1 Then
            cbxSchedule.SelectedIndex = 0
        End If

        dtpTime_picker.Value = Now
        cbxQuick_report.Checked = False
        cbxAvailable_for_all.Checked = False
        txtFile_name.Text = ""
        txtFolder.Text = ""
        If cmbMessage_group.Items.Count > 0 Then
            cmbMessage_group.SelectedIndex = 0
        End If
        cbFile_archive.Checked = False
        seFile_archive_timer.Value = 1


    End Sub

    Private bolReport_runner As Boolean = False

    ''' <summary>
    ''' True when the current user may edit: set on a new or empty state, or when the selected
    ''' setting's username matches the user.
    ''' </summary>
    Private bolOwner As Boolean

    Private reportFactory As clsReportFactory

    Private intInactivity_counter As Integer
    ''' <summary>
    ''' Record number of the list item last selected; -1 means none, and btnLoad only acts on values
    ''' of 0 or more.
    ''' </summary>
    Private intSelceted_report_record_no As Integer = -1

    ''' <summary>
    ''' Creates a new setting (record number -1). The checks run in order: time, schedule code,
    ''' name, e-mail characters, e-mail format, file path. The first one that fails shows its own
    ''' message. The chosen schedule label is turned into its code before validation.
    ''' </summary>
    Private Sub btnSave_report_settings_Click(sender As Object, e As EventArgs) Handles btnSave_report_settings.Click

        Try
            Dim strSetting_name As String = tbxSelected_name.Text
            Dim strSchedule_type As String = cbxSchedule.SelectedItem.ToString()
            Dim strEmail As String = tbxEmail.Text
            ' 24-hour text form of the picker value; the time part of 2:05 PM becomes "14:05:00".
            Dim strSchedule_time As String = dtpTime_picker.Value.ToString("yyyy-MM-dd HH:mm:ss")

            strSchedule_type = dictSchedule_options.Item(strSchedule_type)

            If validate_string(strSchedule_time) = True Then
                If validate_string(strSchedule_type) = True Then
                    If validate_string(strSetting_name) = True Then
                        If validate_email_chars(strEmail) Then
                            If validate_email_format(strEmail) = True Then
                                If validate_file_path() Then
                                    save_report_settings_to_xml(strSetting_name, strSchedule_type, strSchedule_time, strEmail, -1)
                                    ' Only the backing field is reset here, so the Enabled states
                                    ' set by the Loaded property stay as they were.
                                    bolLoaded = False
                                End If
                            Else
                                MsgBox(tlFensavo.Tl(1982), vbInformation, tlFensavo.Tl(1983)) 'Invalid email address, Are you sure you enter a valid email address?
                            End If
                        Else
                            MsgBox(tlFensavo.Tl(3583), vbInformation, tlFensavo.Tl(1983)) 'Not valid characters, å ä ö
                        End If
                    Else
                        MsgBox(tlFensavo.Tl(1990), vbInformation, tlFensavo.Tl(1985)) 'Enter a unique setting name, Choose a unique name for your setting
                    End If
                Else
                    MsgBox(tlFensavo.Tl(1986), vbInformation, tlFensavo.Tl(1987)) 'Choose how you want to schedulate the mail
                End If
            Else
                MsgBox(tlFensavo.Tl(1988), vbInformation, tlFensavo.Tl(1989)) 'Choose at what time you want to schedulate the mail
            End If

        Catch ex As Exception
            Logg("btnSave_report_settings_Click: " & ex.Message())
        End Try

    End Sub

    ''' <summary>
    ''' Rejects Nothing, "" and exactly one space; "  " with two spaces, or any other text, passes.
    ''' </summary>
    Private Function validate_string(ByVal strValue As String) As Boolean
        If strValue Is Nothing Then
            Return False
        ElseIf strValue.Equals("") Then
            Return False
        ElseIf strValue.Equals(" ") Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Applies the stored XML of the last selected setting to the report form's controls. Editing
    ''' is unlocked only when that succeeds, and even then only for the owner, because of the Loaded
    ''' setter.
    ''' </summary>
    Private Sub btnLoad_report_settings_Click(sender As Object, e As EventArgs) Handles btnLoad_report_settings.Click
        If tbxSelected_name.Text IsNot Nothing Then
            If intSelceted_report_record_no >= 0 Then
                If Not reportFactory.loadReportSettingsFromXml(colControl, Me.intSelceted_report_record_no) Then

                    MsgBox("Unable to load settings.", vbCritical Or vbOKOnly, "Report")
                Else

                    Loaded = True
                End If
            End If
        End If

    End Sub

    Private Sub btnCancel_report_settings_Click(sender As Object, e As EventArgs) Handles btnCancel_report_settings.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies the selected setting into the edit fields, records whether the user owns it, then
    ''' locks the form until the Load button is used. The picker cannot hold DateTime.MinValue,
    ''' which is below its minimum date, so an unparsed stored time throws and is replaced by Now.
    ''' </summary>
    Private Sub lbxStored_settings_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbxStored_settings.SelectedIndexChanged
        Try
            If lbxStored_settings.SelectedItem IsNot Nothing Then
                Dim stored_setting As Stored_setting = lbxStored_settings.SelectedItem

                If stored_setting IsNot Nothing Then
                    tbxSelected_name.Text = stored_setting.setting_name
                    tbxEmail.Text = stored_setting.email_address

                    Try
                        dtpTime_picker.Value = stored_setting.schedule_time
                    Catch ex As Exception
                        dtpTime_picker.Value = Now
                    End Try

                    ' Reverse lookup: the first label whose code matches the stored schedule type
                    ' is selected; if none matches, the current selection stays.
                    For i As Integer = 0 To cbxSchedule.Items.Count - 1
                        If (dictSchedule_options.Item(cbxSchedule.Items.Item(i)).Equals(stored_setting.schedule_type)) Then
                            cbxSchedule.SelectedIndex = i
                        End If
                    Next

                    cbxQuick_report.Checked = stored_setting.quick_report
                    cbxAvailable_for_all.Checked = stored_setting.available_for_all
                    txtFolder.Text = stored_setting.folder
                    txtFile_name.Text = stored_setting.file_name
                    cbxTo_printer.Checked = stored_setting.To_printer
                    nudPrint_pages.Value = stored_setting.Print_pages
                    cbxPrinter.SelectedItem = stored_setting.Printer
                    cbxInEtouch.Checked = stored_setting.in_eTouch
                    cbxUse_custom_xml.Checked = stored_setting.Use_custom_xml
                    cmbMessage_group.SelectedItem = stored_setting.message_group

                    If usFensavo.Username = stored_setting.username Then
                        bolOwner = True
                    Else
                        bolOwner = False
                    End If

                    ' Always locks after a selection, owner or not; btnLoad is what unlocks.
                    Loaded = False

                    intSelceted_report_record_no = stored_setting.record_no
                    cbFile_archive.Checked = stored_setting.file_archive
                    seFile_archive_timer.Value = stored_setting.archive_timer

                End If
            End If

            ' An empty list, for example after the last setting is removed and the list reloaded,
            ' unlocks the form for a new setting.
            If lbxStored_settings.Items.Count = 0 Then
                bolOwner = True
                Loaded = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            logg("lbxStored_settings_SelectedIndexChanged, message: " & ex.Message,,)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected setting by the record number of the list item, after a Yes/No
    ''' confirmation that shows the item's display text. A nonzero call_code shows the returned
    ''' translation index, or a generic text when that index is 0, and leaves the list untouched.
    ''' </summary>
    Private Sub btnRemove_report_settings_Click(sender As Object, e As EventArgs) Handles btnRemove_report_settings.Click
        If lbxStored_settings.SelectedIndex >= 0 Then
            Dim strValue As String = lbxStored_settings.SelectedItem.ToString()
            If validate_string(strValue) = True Then
                If MsgBox(tlFensavo.Tl(1000) & tlFensavo.Tl(1981).ToLower & " " & strValue & "?", MsgBoxStyle.YesNo, tlFensavo.Tl(1981)) = vbYes Then 'Report settings
                    Dim d As New FensavoJsonSendData(FensavoJsonFunctions.Functions.delete_report_settings)
                    Dim bal_return_data As New FensavoReturnData
                    Dim ds As New DataSet
                    ' Deletes the record number read from the selected list item itself.
                    d.AddValue("record_no", CType(lbxStored_settings.SelectedItem, Stored_setting).record_no)
                    bal_return_data = d.Execute()

                    If bal_return_data.call_code <> 0 Then
                        If bal_return_data.call_message_translation <> 0 Then
                            show_three_second_message(tlFensavo.Tl(bal_return_data.call_message_translation), MyBase.ParentForm)
                        Else
                            show_three_second_message(tlFensavo.Tl(6997), MyBase.ParentForm) 'unknown
                        End If
                        Exit Sub
                    End If

                    load_stored_settings()
                    clear_fields()
                End If
            End If
        Else
            MsgBox(tlFensavo.Tl(1990), vbInformation, tlFensavo.Tl(1981)) 'Enter a unique setting name
        End If


    End Sub

    ''' <summary>
    ''' Overwrites the selected setting with the same checks as Save, but passes the item's record
    ''' number. With no list item selected it does nothing and shows no message.
    ''' </summary>
    Private Sub btnUpdate_report_settings_Click(sender As Object, e As EventArgs) Handles btnUpdate_report_settings.Click
        Try
            Dim strSetting_name As String = tbxSelected_name.Text
            Dim strSchedule_type As String = cbxSchedule.SelectedItem.ToString()
            Dim strEmail As String = tbxEmail.Text
            Dim strSchedule_time As String = dtpTime_picker.Value.ToString("yyyy-MM-dd HH:mm:ss")

            Dim stored_setting As Stored_setting = lbxStored_settings.SelectedItem
            Dim strFolder As String = txtFolder.Text
            Dim strFile_name As String = txtFile_name.Text
            Dim intRecord_no As Integer


            If stored_setting IsNot Nothing Then
                intRecord_no = stored_setting.record_no

                strSchedule_type = dictSchedule_options.Item(strSchedule_type)


                If validate_string(strSchedule_time) = True Then
                    If validate_string(strSchedule_type) = True Then
                        If validate_string(strSetting_name) = True Then
                            If validate_email_chars(strEmail) Then
                                If validate_email_format(strEmail) = True Then
                                    If validate_file_path() Then
                                        save_report_settings_to_xml(strSetting_name, strSchedule_type, strSchedule_time, strEmail, intRecord_no)
                                        ' Goes through the property, so after an update the form
                                        ' is locked again until the setting is reloaded.
                                        Loaded = False
                                    End If
                                Else
                                    MsgBox(tlFensavo.Tl(1982), vbInformation, tlFensavo.Tl(1983)) 'Invalid email address, Are you sure you enter a valid email address?
                                End If
                            Else
                                MsgBox(tlFensavo.Tl(3583), vbInformation, tlFensavo.Tl(1983)) 'Not valid characters, å ä ö
                            End If
                        Else
                            MsgBox(tlFensavo.Tl(1984), vbInformation, tlFensavo.Tl(1985)) 'Enter a unique report name, Choose a unique name for your report setting
                        End If
                    Else
                        MsgBox(tlFensavo.Tl(1986), vbInformation, tlFensavo.Tl(1987)) 'Choose how you want to schedulate the mail
                    End If
                Else
                    MsgBox(tlFensavo.Tl(1988), vbInformation, tlFensavo.Tl(1989)) 'Choose at what time you want to schedulate the mail
                End If
            End If
        Catch ex As Exception
            Logg("btnSave_report_settings_Click: " & ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Lower-cases the address before checking, so "Å", "Ä" and "Ö" are rejected too; an empty
    ''' address passes.
    ''' </summary>
    Private Function validate_email_chars(ByVal email As String) As Boolean

        If String.IsNullOrEmpty(email) Then
            Return True
        ElseIf email.ToLower.Contains("å") OrElse
            email.ToLower.Contains("ä") OrElse
            email.ToLower.Contains("ö") Then
            Return False
        Else
            Return True
        End If

    End Function

    Private Sub cbxSchedule_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxSchedule.SelectedIndexChanged
        set_enabled_on_schedule()
    End Sub


    ''' <summary>
    ''' Sets the Enabled state of the schedule-dependent controls. For a selected stored setting:
    ''' while unlocked, the "none" schedule disables them and a real schedule enables them; while
    ''' locked, all are disabled. For a new setting (no list item), "none" also unchecks the printer
    ''' option and resets the message group, and a real schedule re-enables the printer checkbox as
    ''' well.
    ''' </summary>
    Private Sub set_enabled_on_schedule()

        If cbxSchedule.SelectedItem IsNot Nothing Then

            If lbxStored_settings.SelectedItem IsNot Nothing Then

                If Loaded Then
                    If dictSchedule_options.Item(cbxSchedule.SelectedItem.ToString()).Equals("none") Then
                        dtpTime_picker.Enabled = False
                        tbxEmail.Enabled = False
                        txtFile_name.Enabled = False
                        txtFolder.Enabled = False
                        cbxTo_printer.Enabled = False

                        cmbMessage_group.Enabled = False
                        cbFile_archive.Enabled = False
                        seFile_archive_timer.Enabled = False
                    ElseIf cbxSchedule.SelectedIndex > 0 Then
                        dtpTime_picker.Enabled = True
                        tbxEmail.Enabled = True
                        txtFile_name.Enabled = True
                        txtFolder.Enabled = True
                        cmbMessage_group.Enabled = True
                        cbFile_archive.Enabled = True
                    End If

                Else
                    dtpTime_picker.Enabled = False
                    tbxEmail.Enabled = False
                    txtFile_name.Enabled = False
                    txtFolder.Enabled = False
                    cbxTo_printer.Enabled = False
                    cmbMessage_group.Enabled = False
                    cbFile_archive.Enabled = False
                    seFile_archive_timer.Enabled = False


                End If

            Else

                If dictSchedule_options.Item(cbxSchedule.SelectedItem.ToString()).Equals("none") Then
                    dtpTime_picker.Enabled = False
                    tbxEmail.Enabled = False
                    txtFile_name.Enabled = False
                    txtFolder.Enabled = False
                    cbxTo_printer.Checked = False
                    cbxTo_printer.Enabled = False
                    If cmbMessage_group.Items.Count > 0 Then
                        cmbMessage_group.SelectedIndex = 0
                    Else
                        cmbMessage_group.SelectedIndex = -1
                    End If
                    cmbMessage_group.Enabled = False
                    cbFile_archive.Enabled = False
                    seFile_archive_timer.Enabled = False
                ElseIf cbxSchedule.SelectedIndex > 0 Then
                    dtpTime_picker.Enabled = True
                    tbxEmail.Enabled = True
                    txtFile_name.Enabled = True
                    txtFolder.Enabled = True
                    cbxTo_printer.Enabled = True
                    cmbMessage_group.Enabled = True
                    cbFile_archive.Enabled = True
                End If

            End If
            ' These run last because the printer and archive sub-controls depend on the Enabled
            ' state set just above.
            Enable_printer_settings()
            enable_file_archive_settings()
        End If

    End Sub

    ''' <summary>
    ''' Applies the user's DevExpress skin, if one is set, before translating the captions.
    ''' </summary>
    Private Sub frmReport_settings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not String.IsNullOrEmpty(usFensavo.skin) Then
            DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(usFensavo.skin)
        End If

        translate_from()
    End Sub

    Private Sub translate_from()
        btnCancel_report_settings.Text = tlFensavo.Tl(484) 'Cancel
        btnLoad_report_settings.Text = tlFensavo.Tl(1980) 'Load
        btnRemove_report_settings.Text = tlFensavo.Tl(1981) 'Remove
        btnSave_report_settings.Text = tlFensavo.Tl(515) 'Save
        btnUpdate_report_settings.Text = tlFensavo.Tl(169) 'Update
        Me.Text = tlFensavo.Tl(45) 'Settings
        lblInEtouch.Text = tlFensavo.Tl(4985) 'In eTouch
        lblFor_all.Text = tlFensavo.Tl(3870) 'Available for all
        lblQuick_report.Text = tlFensavo.Tl(3871) 'Quick report
        lblEmail.Text = tlFensavo.Tl(38) & ":" 'E-mail
        lblSchedule_time.Text = tlFensavo.Tl(27) & ":" 'Time
        lblSchedule_type.Text = tlFensavo.Tl(1996) & ":" 'Schedule type
        lblSetting_name.Text = tlFensavo.Tl(149) & ":" 'Name
        ' The inactivity timer is started together with the captions, so it runs from the first
        ' load of the form.
        tmrInactivity_timer.Enabled = True
        lblFile_name.Text = tlFensavo.Tl(3900)
        lblFolder.Text = tlFensavo.Tl(875)
        lblPrint_pages.Text = tlFensavo.Tl(4437)
        lblTo_printer.Text = tlFensavo.Tl(4438)
        btnClear.Text = tlFensavo.Tl(836)
        fbdFolder_browser.Description = tlFensavo.Tl(111)
        lblUse_custom_xml.Text = tlFensavo.Tl(5037)
        lblReport_settings_message_group.Text = tlFensavo.Tl(5406)
        lblFile_archive.Text = tlFensavo.Tl(6288) 'Save to archive
        lblFile_archive_timer.Text = tlFensavo.Tl(6289) 'Keep for x days
    End Sub

    ''' <summary>
    ''' Starts a new setting. Clearing the list selection fires SelectedIndexChanged with no item.
    ''' The user is then made owner and the form unlocked, and the schedule is set to index 1, the
    ''' first real option after "none", so the schedule fields are enabled.
    ''' </summary>
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click

        Try
            lbxStored_settings.ClearSelected()
            bolOwner = True
            Loaded = True
            tbxEmail.Text = ""
            tbxSelected_name.Text = ""
            dtpTime_picker.Value = Now
            cbxSchedule.SelectedIndex = 1
            txtFile_name.Text = ""
            txtFolder.Text = ""
            cbxUse_custom_xml.Checked = False
            If cmbMessage_group.Items.Count > 0 Then
                cmbMessage_group.SelectedIndex = 0
            End If

        Catch ex As Exception
            logg("Exception in frmReport_settings - btnClear_Click, message: " & ex.Message,,)
        End Try
    End Sub

    ''' <summary>
    ''' eTouch and custom XML apply only to quick reports; unchecking quick report clears and
    ''' disables both.
    ''' </summary>
    Private Sub cbxQuick_report_CheckedChanged(sender As Object, e As EventArgs) Handles cbxQuick_report.CheckedChanged
        If cbxQuick_report.Checked Then
            cbxInEtouch.Enabled = True
            cbxUse_custom_xml.Enabled = True
        Else
            cbxInEtouch.Checked = False
            cbxInEtouch.Enabled = False

            cbxUse_custom_xml.Checked = False
            cbxUse_custom_xml.Enabled = False
        End If

    End Sub

    Private Sub btnAddress_Click(sender As Object, e As EventArgs) Handles btnAddress.Click
        If fbdFolder_browser.ShowDialog = DialogResult.OK Then
            txtFolder.Text = fbdFolder_browser.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Appends the extension on every click, so two clicks on "report" give "report.pdf.pdf".
    ''' </summary>
    Private Sub btnPDF_Click(sender As Object, e As EventArgs) Handles btnPDF.Click
        txtFile_name.Text &= ".pdf"
    End Sub

    ''' <summary>
    ''' Returns False when the user cancels. With both folder and file name filled: a missing folder
    ''' asks whether to keep the path (No aborts), and a name without a dot asks to add ".pdf" (Yes
    ''' appends it, No keeps the name, Cancel aborts). With only one of the two filled, the user is
    ''' asked whether to go on anyway. With neither filled it just returns True.
    ''' </summary>
    Private Function validate_file_path() As Boolean
        If txtFolder.Text.Length <> 0 And txtFile_name.Text.Length <> 0 Then
            If My.Computer.FileSystem.DirectoryExists(txtFolder.Text) = False Then
                Dim result = MsgBox(tlFensavo.Tl(3879), vbYesNo, tlFensavo.Tl(45)) 'Cannot find any folder with the specified path, Would you like to use the specified path?, eTouch Settings

                If result = vbNo Then
                    Return False
                End If
            End If

            If txtFile_name.Text.Contains(".") = False Then
                Dim result = MsgBox(tlFensavo.Tl(3880), vbYesNoCancel, tlFensavo.Tl(45)) 'Are you sure you have choosen the correct file format and entered a name of the selected file?', eTouch settings 
                If result = vbYes Then
                    txtFile_name.Text &= ".pdf"
                ElseIf result = vbCancel Then
                    Return False
                End If
            End If
        ElseIf txtFolder.Text.Length > 0 And txtFile_name.Text.Length = 0 Or txtFolder.Text.Length = 0 And txtFile_name.Text.Length > 0 Then
            If MsgBox(tlFensavo.Tl(3881), vbYesNo, tlFensavo.Tl(45)) = vbNo Then 'File name or folder path is missing,  Do you want to proceed anyway?, eTouch settings
                Return False
            End If
        End If

        Return True

    End Function

    ''' <summary>
    ''' The page count and printer choice are usable only while the printer checkbox is both enabled
    ''' and checked.
    ''' </summary>
    Private Sub Enable_printer_settings()

        If cbxTo_printer.Enabled Then
            If cbxTo_printer.Checked Then
                nudPrint_pages.Enabled = True
                cbxPrinter.Enabled = True
            Else
                nudPrint_pages.Enabled = False
                cbxPrinter.Enabled = False
            End If
        Else
            nudPrint_pages.Enabled = False
            cbxPrinter.Enabled = False
        End If

    End Sub

    Private Sub cbxTo_printer_CheckedChanged(sender As Object, e As EventArgs) Handles cbxTo_printer.CheckedChanged
        Enable_printer_settings()
    End Sub

    Private Sub cbFile_archive_CheckedChanged(sender As Object, e As EventArgs) Handles cbFile_archive.CheckedChanged
        enable_file_archive_settings()
    End Sub
    ''' <summary>
    ''' Same rule as the printer group: the days spinner is usable only while the archive checkbox
    ''' is enabled and checked.
    ''' </summary>
    Private Sub enable_file_archive_settings()

        If cbFile_archive.Enabled Then
            If cbFile_archive.Checked Then
                seFile_archive_timer.Enabled = True
            Else
                seFile_archive_timer.Enabled = False
            End If
        Else
            seFile_archive_timer.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Clamps the spinner value into its Minimum..Maximum range; any exception, such as a sender
    ''' that is not a NumericUpDown, is silently ignored.
    ''' </summary>
    Private Sub seFile_archive_timer_ValueChanged(sender As Object, e As EventArgs) Handles seFile_archive_timer.ValueChanged
        Try


            Dim nud_sender = CType(sender, NumericUpDown)

            If nud_sender.Value > nud_sender.Maximum Then
                nud_sender.Value = nud_sender.Maximum
            End If

            If nud_sender.Value < nud_sender.Minimum Then
                nud_sender.Value = nud_sender.Minimum
            End If

        Catch ex As Exception

        End Try


    End Sub
End Class
