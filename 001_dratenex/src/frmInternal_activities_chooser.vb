' Shows a list of internal activities that a worker picks from, performs, and takes or releases
' ownership of. It runs in one of three modes chosen by the constructor's mode string: etouch,
' standalone or client. On load the form secures company credentials, a language and, in
' standalone mode, a valid employee number. It then configures the layout handler, reads the saved
' selections and toggles, and calls load_activities, which queries the web service and rebinds the
' DevExpress grid while two timers keep the clock and the list current. btnPerform_Click checks
' the signature required by the selected row, claims the activity on the server, opens the
' matching perform dialog, optionally starts follow-up activities and records the finished status
' before reloading. In standalone mode a BackgroundWorker keeps a snapshot of all open record
' numbers, so new ones raise an alert. A row count that grows between loads flashes the window
' when the application is not in the foreground.
Imports br_service
Imports System.IO
Imports Newtonsoft.Json
Imports DevExpress.XtraBars.Alerter
Imports System.Runtime.InteropServices

Public Class frmInternal_activities_chooser
    ''' <summary>
    ''' Sent to the server as display_mode on every list request. NORMAL and OLD let the user
    ''' perform the selected row; OLD opens checklists read-only and records no status for plain
    ''' activities. OTHERS_ON_MACHINE disables btnPerform through the CurrentDisplayMode setter.
    ''' </summary>
    Public Enum DISPLAYMODE
        NORMAL
        OLD
        OTHERS_ON_MACHINE
    End Enum

    ''' <summary>
    ''' Machine this form is tied to; empty in the client's own mode. It is the selection owner for
    ''' etouch requests and for client requests that name a machine. It is also the title prefix,
    ''' the layout owner in etouch mode, and the machine passed to employee verification and to the
    ''' history lookup.
    ''' </summary>
    Private strMachine_name As String = Nothing
    Private ttTranslate As New Translate_Tables
    ''' <summary>
    ''' Written only through the private Touch setter in the constructor: true for etouch and
    ''' standalone, false for client. It selects the large button fonts and the on-screen keyboard
    ''' instead of an InputBox, and it is passed on to the follow-up time dialog.
    ''' </summary>
    Private bolTouch As Boolean
    ''' <summary>
    ''' Exactly one of these three mode flags is set by the constructor, and most branches in the
    ''' form choose their selection owner, layout owner and visible buttons from them.
    ''' </summary>
    Private bolEtouch As Boolean = False
    Private bolStand_alone As Boolean = False
    Private bolClient As Boolean = False
    ''' <summary>
    ''' Signature of the current worker. The value "-1" marks a perform without a signature and is
    ''' treated like an empty value by the ownership buttons. Outside standalone and own-client
    ''' modes, tmrReset_signature clears this field so the next perform asks again.
    ''' </summary>
    Private strUser_number As String = ""
    ''' <summary>
    ''' bolShow_completed is sent as show_finished and bolShow_others decides whether the request
    ''' filters on the current owner. Both are persisted together in the toggle file, and
    ''' strShow_types is a colon-separated list of type record numbers that the title resolves
    ''' through dictType_map.
    ''' </summary>
    Public bolShow_completed As Boolean = False
    Public bolShow_others As Boolean = False
    Public strShow_types As String = ""
    Public strShow_machines As String = ""


    ''' <summary>
    ''' Rooted at an internal_activities folder under the current directory; both the company
    ''' settings file and the toggle file are plain names resolved inside it.
    ''' </summary>
    Private fileManager As File_Manager = New File_Manager(IO.Directory.GetCurrentDirectory + IO.Path.DirectorySeparatorChar + "internal_activities")
    ''' <summary>
    ''' Built once in the Load handler from company, mode and owner, for example
    ''' C1_42_standalone_toggle_settings.txt.
    ''' </summary>
    Private strFile_name As String
    Private strCompany_file_name As String
    ''' <summary>
    ''' Button font sizes: the standard size for client mode, the larger one for the touch modes,
    ''' applied by resize_components.
    ''' </summary>
    Private dblStandard_font_size As Double = 8.25
    Private dblEtouch_font_size As Double = 12.5

    ''' <summary>
    ''' WithEvents so the StartEditSettings and EndEditSettings events can pause and resume the
    ''' refresh timer while a layout is being edited.
    ''' </summary>
    Private WithEvents lhLayout_handler As Layout_Handler

    Private strLayout_name As String = "internal_activities_chooser"
    Private intSelected_row As Integer = -1
    Private intSelected_top_row As Integer = -1
    Private intLayout_identifier As String = -1

    Private internal_activities As frmInternal_activities_new
    Private bolOwn_selected_activity As Boolean = False
    Public dsTypes As DataSet

    ''' <summary>
    ''' Maps an activity type record number to its description, with -1 mapped to a bracketed
    ''' placeholder text. Filled by load_types and read when load_activities builds the title.
    ''' </summary>
    Private dictType_map As New Dictionary(Of Integer, String)

    Private bolIgnore_authentication As Boolean = False

    Private strWork_order_no As String = ""
    Private strCard_no As String = ""
    Private intRecord_no As Integer = -1
    Private bolDont_show_form As Boolean = False
    ''' <summary>
    ''' True only in client mode when no machine name was given. The user's login name then replaces
    ''' the machine as selection owner and layout owner, the history button is hidden and the
    ''' signature is not reset by the timer.
    ''' </summary>
    Private bolOwn As Boolean = False
    Private bolEditable As Boolean = True

    ''' <summary>
    ''' Read once in the Load handler to decide whether the others-on-machine toggle button is
    ''' shown.
    ''' </summary>
    Private bolOthers_on_machine_button As Boolean = False
    Private bolShow_future As Boolean = False

    Private _currentDisplayMode As DISPLAYMODE = DISPLAYMODE.NORMAL

    Private dsInternal_activities As DataSet
    ''' <summary>
    ''' Hash of the layout last applied to the grid; -1 forces the first application. Comparing it
    ''' on each reload lets timer refreshes skip re-applying an unchanged layout.
    ''' </summary>
    Private intLayoutLatestHash As Integer = -1
    ''' <summary>
    ''' Row count of the last successful load. -1 means unknown, so the next load cannot trigger a
    ''' flash; btnPerform_Click resets it for that reason.
    ''' </summary>
    Private intLatest_activity_count As Integer = -1

    ''' <summary>
    ''' Written by the BackgroundWorker thread in DoWork and read on the UI thread in
    ''' RunWorkerCompleted; no other code touches it.
    ''' </summary>
    Private dsCheck_for_new_activities As DataSet
    ''' <summary>
    ''' Record numbers seen in the previous background snapshot. While it is empty, a snapshot only
    ''' seeds it and raises no alert.
    ''' </summary>
    Private lstCurrent_activities As New List(Of Integer)

    Private isActive As Boolean
    ''' <summary>
    ''' Set while an alert window is open, so a further new activity does not stack a second alert
    ''' on top of it.
    ''' </summary>
    Private isAlertActive As Boolean = False

    ''' <summary>
    ''' Focused row handle and top visible row captured before the grid gets a new data source and
    ''' restored afterwards, so periodic refreshes do not jump the selection. They keep their
    ''' previous values when the grid was empty.
    ''' </summary>
    Private selRow As Integer
    Private firstRow As Integer

#Region "Properties"
    ''' <summary>
    ''' Sent as show_future in load_activities and swaps the toggle button label; it is not
    ''' persisted and starts false on every open.
    ''' </summary>
    Public Property Show_future() As Boolean
        Get
            Return bolShow_future
        End Get
        Set(ByVal value As Boolean)
            bolShow_future = value
            If bolShow_future Then
                btnToggle_show_future.Text = tlFensavo.Tl(4722)
            Else
                btnToggle_show_future.Text = tlFensavo.Tl(4721)
            End If
        End Set
    End Property
    Public Property Others_on_machine_button() As Boolean
        Get
            Return bolOthers_on_machine_button
        End Get
        Set(ByVal value As Boolean)
            bolOthers_on_machine_button = value
        End Set
    End Property
    ''' <summary>
    ''' Setting the mode re-runs translate_form so the window and button captions follow it, and
    ''' disables btnPerform only for OTHERS_ON_MACHINE. It does not reload; callers call
    ''' load_activities themselves.
    ''' </summary>
    Public Property CurrentDisplayMode() As DISPLAYMODE
        Get
            Return _currentDisplayMode
        End Get
        Set(ByVal value As DISPLAYMODE)
            _currentDisplayMode = value

            translate_form()

            If (value = DISPLAYMODE.OTHERS_ON_MACHINE) Then
                btnPerform.Enabled = False
            Else
                btnPerform.Enabled = True
            End If
        End Set
    End Property

    Public Property Editable() As Boolean
        Get
            Return bolEditable
        End Get
        Set(ByVal value As Boolean)
            bolEditable = value
        End Set
    End Property
    ''' <summary>
    ''' When not -1, load_activities fetches only this activity, selects row 0 and performs it
    ''' immediately. btnPerform_Click sets it back to -1 and closes the form after the attempt, so
    ''' in this state the form acts as a one-shot launcher.
    ''' </summary>
    Public Property record_no() As Integer
        Get
            Return intRecord_no
        End Get
        Set(ByVal value As Integer)
            intRecord_no = value
        End Set
    End Property
    Public Property card_no() As String
        Get
            Return strCard_no
        End Get
        Set(ByVal value As String)
            strCard_no = value
        End Set
    End Property
    Public Property work_order_no() As String
        Get
            Return strWork_order_no
        End Get
        Set(ByVal value As String)
            strWork_order_no = value
        End Set
    End Property

    ''' <summary>
    ''' When true, btnPerform_Click skips the authentication_mode check entirely and claims the
    ''' activity with whatever strUser_number holds.
    ''' </summary>
    Public Property Ignore_authentication() As Boolean
        Get
            Return bolIgnore_authentication
        End Get
        Set(ByVal value As Boolean)
            bolIgnore_authentication = value

        End Set
    End Property
    ''' <summary>
    ''' Besides storing the flag, the setter picks the toggle label from the translation table,
    ''' falling back to a built-in English text when the translated entry is empty.
    ''' </summary>
    Public Property Show_others() As Boolean
        Get
            Return bolShow_others
        End Get
        Set(ByVal value As Boolean)
            bolShow_others = value
            If bolShow_others Then
                btnShow_own_open.Text = IIf(String.IsNullOrEmpty(tlFensavo.Tl(4795)), "Show mine", tlFensavo.Tl(4795))
            Else
                btnShow_own_open.Text = IIf(String.IsNullOrEmpty(tlFensavo.Tl(4796)), "Show open", tlFensavo.Tl(4796))
            End If


        End Set
    End Property
    ''' <summary>
    ''' Drives the ownership button label; check_owners_ship recomputes it from the focused row's
    ''' owner column after row changes and ownership updates.
    ''' </summary>
    Public Property Own_selected_activity() As Boolean
        Get
            Return bolOwn_selected_activity
        End Get
        Set(ByVal value As Boolean)
            bolOwn_selected_activity = value
            If bolOwn_selected_activity Then
                btnToggle_ownership.Text = tlFensavo.Tl(4791)
            Else
                btnToggle_ownership.Text = tlFensavo.Tl(4790)
            End If

        End Set
    End Property
    Public Property Machine_Name() As String
        Get
            Return strMachine_name
        End Get
        Set(ByVal value As String)
            strMachine_name = value
        End Set
    End Property
    Public Property Layout_identifier() As Integer
        Get
            Return intLayout_identifier
        End Get
        Set(ByVal value As Integer)
            intLayout_identifier = value
        End Set
    End Property
    ''' <summary>
    ''' Only the property, not the field, updates the ownership buttons. They are shown only in
    ''' standalone mode with a real number, for example "42" shows them, while "-1", "" or any
    ''' client or etouch form hides them.
    ''' </summary>
    Public Property User_number() As String
        Get
            Return strUser_number
        End Get
        Set(ByVal value As String)
            strUser_number = value
            If Not bolClient And Not bolEtouch And (strUser_number <> "-1") And Not String.IsNullOrEmpty(strUser_number) Then
                btnShow_own_open.Enabled = True
                btnToggle_ownership.Enabled = True
                btnShow_own_open.Visible = True
                btnToggle_ownership.Visible = True
            Else
                btnShow_own_open.Enabled = False
                btnToggle_ownership.Enabled = False
                btnShow_own_open.Visible = False
                btnToggle_ownership.Visible = False
            End If
        End Set
    End Property
    ''' <summary>
    ''' Private setter: only the constructor decides touch behaviour, from the mode string.
    ''' </summary>
    Public Property Touch() As Boolean
        Get
            Return bolTouch
        End Get
        Private Set(ByVal value As Boolean)
            bolTouch = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Mode matching ignores case, and any unrecognised string falls into client mode. For example
    ''' New("ETouch", "M1") gives an etouch form for machine M1, while New("client") with no machine
    ''' gives an own-client form.
    ''' </summary>
    Public Sub New(ByVal mode As String, Optional ByVal machine_name As String = "", Optional ByVal layout_identifier As Integer = -1)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.Machine_Name = machine_name
        Me.Layout_identifier = layout_identifier
        Select Case mode.ToLower
            Case "etouch"
                bolEtouch = True
                Touch = True
            Case "standalone"
                bolStand_alone = True
                Touch = True
            Case Else
                bolClient = True
                Touch = False
                ' A client form without a machine name works on the logged-in user's own
                ' activities instead of a machine's.
                If (String.IsNullOrEmpty(machine_name)) Then
                    bolOwn = True
                Else
                    bolOwn = False
                End If
        End Select

    End Sub
    ''' <summary>
    ''' Fetches the activity list for the current mode and filters and binds it to the grid. It also
    ''' applies the saved layout when it changed, rebuilds the title from the toggles and selected
    ''' types, and performs the activity at once when record_no is set.
    ''' </summary>
    Public Sub load_activities()
        Try
            Dim ds As New DataSet
            ' BeginUpdate here is paired with EndUpdate in Finally, so the grid repaints once even
            ' when a step below throws.
            gcActivities.BeginUpdate()
            ' A preset record number bypasses all filters and loads that single activity's
            ' information.
            If record_no <> -1 Then
                ds = objws.fensavo_get_internal_activity_info(StrCompany_id, StrCompany_key, record_no)
            Else
                Dim strMachine As String
                ' Chooses the selection owner by mode. Standalone uses the worker's number, client
                ' uses the machine or, in own mode, the login name, and etouch uses the machine.
                If bolStand_alone Then
                    strMachine = strUser_number
                ElseIf bolClient Then
                    strMachine = strMachine_name
                    If bolOwn Then
                        strMachine = usFensavo.Username
                    End If
                Else
                    strMachine = strMachine_name
                End If

                Dim jsData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_internal_activity_action_list)
                Dim returnData = New FensavoReturnData

                jsData.AddValue("show_finished", bolShow_completed)
                ' With others hidden, the request filters on the current worker as owner; an empty
                ' owner lifts that filter.
                jsData.AddValue("activity_owner", IIf(Not bolShow_others, strUser_number, ""))
                jsData.AddValue("selection_owner", strMachine)
                ' Only a standalone form that shows others restricts the list to open activities.
                jsData.AddValue("show_only_open", bolStand_alone And bolShow_others)
                jsData.AddValue("display_mode", CurrentDisplayMode)
                jsData.AddValue("show_future", Show_future)

                ds = jsData.Execute.GetReturnValue()

            End If
            If ds_is_valid(ds) Then

                ' Saves the position only when rows exist, so an empty grid does not overwrite the
                ' last good position with invalid handles.
                If Me.gvActivities.RowCount > 0 Then
                    Me.selRow = gvActivities.FocusedRowHandle
                    Me.firstRow = gvActivities.TopRowIndex
                End If
                Me.gcActivities.DataSource = ds.Tables(0)
                Me.gvActivities.TopRowIndex = Me.firstRow
                Me.gvActivities.FocusedRowHandle = Me.selRow

                ' Selecting row 0 matters because btnPerform_Click acts on GetSelectedRows, not on
                ' the focused row.
                If record_no <> -1 Then

                    Me.gvActivities.SelectRow(0)

                End If


                ' Standalone only: starts the background snapshot for alerts and flashes the
                ' window when rows were added while the application is in the background. For
                ' example a previous count of 5 and a new count of 7 flashes, while a previous
                ' count of -1 never does.
                If Me.bolStand_alone Then
                    CheckForNewActivities()
                    If Not intLatest_activity_count = -1 AndAlso
                                        intLatest_activity_count < ds.Tables(0).Rows.Count AndAlso
                                        Not ApplicationIsActivated() Then
                        WindowsApi.FlashWindow(Process.GetCurrentProcess().MainWindowHandle, True, True, 5)
                    End If

                End If

                intLatest_activity_count = ds.Tables(0).Rows.Count
            ElseIf Not ds Is Nothing Then
                If ds.Tables.Count > 0 Then
                    gcActivities.DataSource = ds.Tables(0)
                End If
            End If
            ' Deletes the user's overview XML file before load_settings runs; the restore below
            ' reads the same path.
            IO.File.Delete(usFensavo.Overview_xml_filename)
            lhLayout_handler.load_settings()
            ' The layout is only re-applied when the handler's hash differs from the one last
            ' applied, which keeps timer refreshes from resetting the columns.
            If lhLayout_handler.Hash <> intLayoutLatestHash Then
                ' A hash of 0 gets the built-in default columns from init_columns.
                If lhLayout_handler.Hash = 0 Then
                    init_columns()
                    intLayoutLatestHash = lhLayout_handler.Hash
                Else
                    Try
                        ' Every column is hidden first, so the restored layout starts from no
                        ' visible columns rather than from whatever the previous layout showed.
                        For Each col As DevExpress.XtraGrid.Columns.GridColumn In Me.gvActivities.Columns
                            col.Visible = False
                        Next

                        Me.gcActivities.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
                        intLayoutLatestHash = lhLayout_handler.Hash
                    Catch ex As Exception
                    End Try
                End If
            End If

            ' Captions are retranslated on every load, after any layout has been restored.
            translate_columns()
            ' With others shown, the title names the work order and card when a work order is set,
            ' otherwise it names the machine. In the mine-only view it uses the machine prefix
            ' with a different caption.
            If bolShow_others Then
                If Not strWork_order_no = "" Then
                    lblTitle.Text = tlFensavo.Tl(586) + ": " +
                            IIf(Not String.IsNullOrEmpty(strWork_order_no), strWork_order_no + ", ", "") +
                            LCase(tlFensavo.Tl(1767)) + " " + strCard_no + ", " + LCase(tlFensavo.Tl(4798)) + " "
                Else
                    lblTitle.Text = IIf(Not String.IsNullOrEmpty(strMachine_name), strMachine_name + ": ", "") + tlFensavo.Tl(4798) + " "
                End If
                If Not String.IsNullOrEmpty(strShow_types) Then
                    ' Appends the selected type names, for example strShow_types "3:7" with map
                    ' entries 3 and 7 gives both descriptions joined by a comma.
                    Dim arrTypes As String() = strShow_types.Split(":")
                    If Not arrTypes Is Nothing Then
                        lblTitle.Text += " " + tlFensavo.Tl(4800) + ": "
                        Dim intType As Integer
                        For intCount As Integer = 0 To arrTypes.Length - 1
                            Try
                                intType = CInt(arrTypes(intCount))
                                ' An id missing from dictType_map or a part that is not a number
                                ' throws, and the catch drops that part together with its trailing
                                ' separator.
                                lblTitle.Text += dictType_map(intType)
                                If intCount < arrTypes.Length - 1 Then
                                    lblTitle.Text += ", "
                                End If
                            Catch ex As Exception

                            End Try
                        Next
                    End If
                End If
            Else
                lblTitle.Text = IIf(Not String.IsNullOrEmpty(strMachine_name), strMachine_name + ": ", "") + tlFensavo.Tl(4799) + " "
            End If

        Catch ex As Exception
            ' Any failure is only logged, and the grid keeps what it showed before.
            logg("Exception in frmInternal_activities_chooser - load_activities, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            gcActivities.EndUpdate()
        End Try
        ' Runs after EndUpdate so the perform dialogs open over a fully painted grid;
        ' btnPerform_Click then resets record_no and closes the form.
        If record_no <> -1 Then
            btnPerform_Click(Nothing, Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Default layout: only the description, due date and cancel date columns stay visible and
    ''' read-only, every other column is hidden, captions come from the translation table, widths
    ''' are best-fitted and date columns get a date format.
    ''' </summary>
    Private Sub init_columns()
        Try
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In Me.gvActivities.Columns
                If col.FieldName = "action_description" Then
                    col.OptionsColumn.AllowEdit = False
                ElseIf col.FieldName = "due_date" Then
                    col.OptionsColumn.AllowEdit = False
                ElseIf col.FieldName = "cancel_date" Then
                    col.OptionsColumn.AllowEdit = False
                Else
                    col.Visible = False
                End If
                col.Caption = ttTranslate.translate(col.FieldName)


            Next
            Me.gvActivities.BestFitColumns()
            format_dates()

        Catch ex As Exception
            logg("Exception in frmInternal_activities_chooser - init_columns, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Detects date columns by content. For each column up to the first 30 rows are checked, and
    ''' one non-null value that Date.TryParse accepts switches the column to the "G" general date
    ''' and long time format of the current culture.
    ''' </summary>
    Private Sub format_dates()
        For Each col As DevExpress.XtraGrid.Columns.GridColumn In Me.gvActivities.Columns
            Try
                ' Capped at the grid's row count, so a list of 12 rows checks 12 and a list of 500
                ' checks 30.
                Dim intNo_of_rows As Object = 30


                If intNo_of_rows > gvActivities.RowCount Then
                    intNo_of_rows = gvActivities.RowCount
                End If

                For row_ind As Integer = 0 To intNo_of_rows - 1
                    If Not IsDBNull(Me.gvActivities.GetDataRow(row_ind).Item(col.FieldName)) Then
                        Dim strValue As String = Me.gvActivities.GetDataRow(row_ind).Item(col.FieldName)
                        Dim dtOut As New Date
                        If Date.TryParse(strValue, dtOut) Then
                            col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                            col.DisplayFormat.FormatString = "G"
                        End If
                    End If
                Next
            Catch ex As Exception

            End Try
        Next
    End Sub
    ''' <summary>
    ''' Asks for an employee number and stores it through User_number. It returns true only when
    ''' something was entered and, with validate set, when the web service accepts it for this
    ''' machine.
    ''' </summary>
    Private Function prompt_for_user_number(ByVal validate As Boolean) As Boolean
        Try
            Dim frmKey As New frmKeyboard
            Dim strResult As String
            ' Touch modes use the on-screen keyboard form; client mode uses an InputBox prefilled
            ' with the current user's employee value.
            If bolTouch Then
                Dim bolAnonymous As Boolean = False
                ' The special function state is queried only when machine id, company id and
                ' company key are all non-empty; otherwise bolAnonymous stays false.
                If strMachine_id <> "" AndAlso StrCompany_id <> "" AndAlso StrCompany_key <> "" Then
                    bolAnonymous = objws.fensavo_get_special_function_state(StrCompany_id, StrCompany_key, strMachine_id, 209)
                End If

                frmKey.show_input_form(strResult, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 50, "Fensavo - " + tlFensavo.Tl(898), tlFensavo.Tl(1495), 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, True, bolAnonymous, 0, "", False)
            Else
                If usFensavo IsNot Nothing Then
                    strResult = InputBox(tlFensavo.Tl(763), tlFensavo.Tl(898), usFensavo.Employee)
                Else
                    strResult = InputBox(tlFensavo.Tl(763), tlFensavo.Tl(898), "")
                End If

            End If
            ' An empty result, including a cancelled InputBox which returns "", counts as failure.
            If String.IsNullOrEmpty(strResult) Then
                Return False
            Else
                If validate Then
                    ' A rejected number falls through to the final Return False without changing
                    ' User_number.
                    If objws.fensavo_verify_employee(StrCompany_id, StrCompany_key, strMachine_name, strResult) Then
                        User_number = strResult
                        Return True
                    End If
                Else
                    User_number = strResult
                    Return True
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_chooser - prompt_for_user_number, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Performs the first selected activity. It checks the required signature, claims the activity
    ''' for the signer, opens the dialog for its special function or checklist, starts follow-up
    ''' activities when configured, records the finished status and reloads the list.
    ''' </summary>
    Private Sub btnPerform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPerform.Click
        Try

            ' Reset so the reload after performing cannot flash the window for rows this user's
            ' own action added.
            intLatest_activity_count = -1
            ' Does nothing in OTHERS_ON_MACHINE mode, matching the disabled button.
            If CurrentDisplayMode = DISPLAYMODE.NORMAL Or CurrentDisplayMode = DISPLAYMODE.OLD Then
                ' Paused so the signature cannot be cleared while dialogs are open; Finally turns
                ' it back on.
                Me.tmrReset_signature.Enabled = False

                If gvActivities.GetSelectedRows.Length > 0 Then
                    '*** Use GetSelectedRows()(0)  because otherwise we will perform the activity that is being clicked,
                    ' but we are going to save the data to the activity that is selected.
                    Dim intSelected_row_handle As Integer = gvActivities.GetSelectedRows()(0)
                    Dim intActivity_record_no As Integer
                    Dim strActivity_description As String
                    Dim bolUse_checklist As Boolean = True
                    Dim strPdf_name As String = ""
                    Dim intPdf_number As Integer = -1
                    ' Every row value falls back to a default when DBNull: -1 for links and ids,
                    ' 100 for zoom, 0 for scroll offsets and delay minutes, 1 for quantities,
                    ' false for flags and NO_SIGNATURE for authentication.
                    intActivity_record_no = IIf(IsDBNull(gvActivities.GetRowCellValue(intSelected_row_handle, "record_no")), "", gvActivities.GetRowCellValue(intSelected_row_handle, "record_no"))
                    strActivity_description = IIf(IsDBNull(gvActivities.GetRowCellValue(intSelected_row_handle, "action_description")), "", gvActivities.GetRowCellValue(intSelected_row_handle, "action_description"))
                    bolUse_checklist = IIf(IsDBNull(gvActivities.GetRowCellValue(intSelected_row_handle, "use_checklist")), False, gvActivities.GetRowCellValue(intSelected_row_handle, "use_checklist"))
                    strPdf_name = IIf(IsDBNull(gvActivities.GetRowCellValue(intSelected_row_handle, "pdf_name")), "", gvActivities.GetRowCellValue(intSelected_row_handle, "pdf_name"))
                    intPdf_number = IIf(IsDBNull(gvActivities.GetRowCellValue(intSelected_row_handle, "document_link")), -1, gvActivities.GetRowCellValue(intSelected_row_handle, "document_link"))

                    Dim intAction_id As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(intSelected_row_handle, "action_id")), -1, gvActivities.GetRowCellValue(intSelected_row_handle, "action_id"))
                    Dim sglZoom As Single = IIf(IsDBNull(gvActivities.GetRowCellValue(intSelected_row_handle, "zoom")), 100, gvActivities.GetRowCellValue(intSelected_row_handle, "zoom"))
                    Dim sglPosX As Single = IIf(IsDBNull(gvActivities.GetRowCellValue(intSelected_row_handle, "horizontal_scroll")), 0, gvActivities.GetRowCellValue(intSelected_row_handle, "horizontal_scroll"))
                    Dim sglPosY As Single = IIf(IsDBNull(gvActivities.GetRowCellValue(intSelected_row_handle, "vertical_scroll")), 0, gvActivities.GetRowCellValue(intSelected_row_handle, "vertical_scroll"))
                    Dim strAuthentication_mode As String = IIf(IsDBNull(gvActivities.GetRowCellValue(intSelected_row_handle, "authentication_mode")), "NO_SIGNATURE", gvActivities.GetRowCellValue(intSelected_row_handle, "authentication_mode"))
                    Dim intSpecial_function As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(intSelected_row_handle, "special_function_number")), -1, gvActivities.GetRowCellValue(intSelected_row_handle, "special_function_number"))
                    Dim intOutput_on_ok_activity As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(intSelected_row_handle, "output_on_ok_create_activity")), -1, gvActivities.GetRowCellValue(intSelected_row_handle, "output_on_ok_create_activity"))
                    Dim dblOutput_on_ok_after_minutes As Double = IIf(IsDBNull(gvActivities.GetRowCellValue(intSelected_row_handle, "output_on_ok_create_after")), 0, gvActivities.GetRowCellValue(intSelected_row_handle, "output_on_ok_create_after"))
                    Dim bolOutput_on_ok_enter_time As Boolean = IIf(IsDBNull(gvActivities.GetRowCellValue(intSelected_row_handle, "output_on_ok_enter_time")), False, gvActivities.GetRowCellValue(intSelected_row_handle, "output_on_ok_enter_time"))
                    Dim intOutput_on_deviation_activity As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(intSelected_row_handle, "output_on_deviation_create_activity")), -1, gvActivities.GetRowCellValue(intSelected_row_handle, "output_on_deviation_create_activity"))
                    Dim dblOutput_on_deviation_after_minutes As Double = IIf(IsDBNull(gvActivities.GetRowCellValue(intSelected_row_handle, "output_on_deviation_create_after")), 0, gvActivities.GetRowCellValue(intSelected_row_handle, "output_on_deviation_create_after"))
                    Dim bolOutput_on_deviation_enter_time As Boolean = IIf(IsDBNull(gvActivities.GetRowCellValue(intSelected_row_handle, "output_on_deviation_enter_time")), False, gvActivities.GetRowCellValue(intSelected_row_handle, "output_on_deviation_enter_time"))
                    Dim intInput_group_record_link As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(intSelected_row_handle, "input_group_record_link")), -1, gvActivities.GetRowCellValue(intSelected_row_handle, "input_group_record_link"))
                    Dim intNo_of_activities_to_create_or_ok As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(intSelected_row_handle, "output_quantity_to_create_on_ok")), 1, gvActivities.GetRowCellValue(intSelected_row_handle, "output_quantity_to_create_on_ok"))
                    Dim intNo_of_activities_to_create_on_deviation As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(intSelected_row_handle, "output_quantity_to_create_on_deviation")), 1, gvActivities.GetRowCellValue(intSelected_row_handle, "output_quantity_to_create_on_deviation"))
                    Dim strMachine_id As String = IIf(IsDBNull(gvActivities.GetRowCellValue(intSelected_row_handle, "machine_id")), "", gvActivities.GetRowCellValue(intSelected_row_handle, "machine_id"))
                    Dim intPerform As Integer
                    ' A missing perform column or one that cannot be converted is treated as 1, so
                    ' such rows can still be performed.
                    Try
                        intPerform = IIf(IsDBNull(gvActivities.GetRowCellValue(intSelected_row_handle, "perform")), 1, gvActivities.GetRowCellValue(intSelected_row_handle, "perform"))
                    Catch ex As Exception
                        intPerform = 1
                    End Try

                    If intPerform = 1 Then
                        ' Authentication modes are matched case-insensitively; any other value
                        ' requires nothing.
                        If Not bolIgnore_authentication Then
                            Select Case strAuthentication_mode.ToLower
                                Case Is = "no_signature"
                                    ' An activity without a signature still needs an owner value,
                                    ' so "-1" is used when no worker is known.
                                    If String.IsNullOrEmpty(strUser_number) Then
                                        User_number = "-1"
                                    End If
                                Case Is = "user_with_verification"
                                    ' A stored number is verified first; only when it is missing,
                                    ' "-1" or rejected is the worker prompted with validation. For
                                    ' example "42" accepted by the service goes straight on.
                                    Dim bolUser_is_valid As Boolean = False
                                    If Not strUser_number = "-1" And Not String.IsNullOrEmpty(strUser_number) Then
                                        bolUser_is_valid = objws.fensavo_verify_employee(StrCompany_id, StrCompany_key, strMachine_name, User_number)
                                    End If
                                    If bolUser_is_valid And Not strUser_number = "-1" And Not String.IsNullOrEmpty(strUser_number) Then

                                    ElseIf Not prompt_for_user_number(True) Then
                                        MsgBox("Invalid user number.", MsgBoxStyle.Exclamation, "Internal activities")
                                        ' In one-shot mode a failed signature also resets
                                        ' record_no and closes the form.
                                        If Not intRecord_no = -1 Then
                                            intRecord_no = -1
                                            Me.Close()
                                        End If
                                        Exit Sub
                                    End If
                                Case Is = "user_without_verification"
                                    ' Prompts without verification only when no real number is
                                    ' stored.
                                    If strUser_number = "-1" Or String.IsNullOrEmpty(strUser_number) Then
                                        If Not prompt_for_user_number(False) Then
                                            MsgBox("Invalid user number.", MsgBoxStyle.Exclamation, "Internal activities")
                                            If Not intRecord_no = -1 Then
                                                intRecord_no = -1
                                                Me.Close()
                                            End If
                                            Exit Sub
                                        End If

                                    End If

                            End Select
                        End If

                        If strUser_number Is Nothing Then
                            logg("User number is nothing.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        Else
                            logg("User number is not nothing. User number: " + strUser_number, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        End If

                        If objws Is Nothing Then
                            logg("objWs is nothing.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        Else
                            logg("objWs is not nothing. User number", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        End If


                        ' Claims the activity for the signer before any dialog opens. Client and
                        ' etouch forms send ignore_owner true, and strUser_number must be non-null
                        ' here because Trim is called on it.
                        Dim setOwner = New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_internal_activity_owner)
                        setOwner.AddValue("record_no", intActivity_record_no)
                        setOwner.AddValue("owner", strUser_number.Trim())
                        setOwner.AddValue("user", strUser_number.Trim())

                        setOwner.AddValue("ignore_owner", bolClient Or bolEtouch)

                        ' Only a successful claim (call_code 0) continues; otherwise the else
                        ' branch reports the failure.
                        If (setOwner.Execute.call_code = 0) Then
                            ' Dispatches on special_function_number: -1 is a checklist or plain
                            ' activity, 0 to 4 open their own perform forms, and any other value
                            ' goes straight to the close and reload steps.
                            Select Case intSpecial_function
                                Case -1
                                    If bolUse_checklist Then
                                        ' Opens the checklist form for the activity; its Completed
                                        ' and Status results decide the follow-up and the recorded
                                        ' status.
                                        internal_activities = New frmInternal_activities_new(Touch, strUser_number, intActivity_record_no, strActivity_description, intAction_id)

                                        internal_activities.Machine_id = strMachine_name
                                        ' OLD mode always opens the checklist read-only; otherwise
                                        ' the form's Editable flag is passed on.
                                        If CurrentDisplayMode = DISPLAYMODE.OLD Then
                                            internal_activities.Editable = False
                                        Else
                                            internal_activities.Editable = bolEditable
                                        End If

                                        internal_activities.strLayout_owner = lhLayout_handler.Owner
                                        ' The standard PDF with its saved zoom and scroll offsets
                                        ' is handed over only when both a document number of at
                                        ' least 0 and a name are present.
                                        If (intPdf_number >= 0) And Not String.IsNullOrEmpty(strPdf_name) Then
                                            internal_activities.Standard_pdf_name = strPdf_name
                                            internal_activities.Standard_pdf_number = intPdf_number
                                            internal_activities.Standard_pdf_zoom = sglZoom
                                            internal_activities.Standard_pdf_vertical_scroll = sglPosY
                                            internal_activities.Standard_pdf_horizontal_scroll = sglPosX
                                        End If

                                        internal_activities.StartPosition = FormStartPosition.CenterParent
                                        internal_activities.WindowState = FormWindowState.Maximized
                                        internal_activities.ShowDialog(Me)
                                        ' Status 1 and status 4 can start follow-up activities
                                        ' from the ok or deviation columns. Any other completed
                                        ' status goes straight to the status update.
                                        If internal_activities.Completed Then
                                            Dim bolDo_update As Boolean = True
                                            Select Case internal_activities.Status
                                                Case Is = 1
                                                    'Create new activity.
                                                    If intOutput_on_ok_activity > 0 Then
                                                        If bolOutput_on_ok_enter_time Then
                                                            Dim frmTime As New frmCreate_internal_activity_at_specific_time(strUser_number, intActivity_record_no, intOutput_on_ok_activity, bolTouch)
                                                            Call frmTime.ShowDialog()
                                                            ' The time dialog's FinishActivty result decides
                                                            ' whether the current activity is closed.
                                                            bolDo_update = frmTime.FinishActivty
                                                        Else
                                                            Dim ds_next_activity As DataSet = objws.fensavo_get_internal_activity_record_no(StrCompany_id, StrCompany_key, intOutput_on_ok_activity)
                                                            If ds_is_valid(ds_next_activity) Then
                                                                Dim act_next As New Internal_activity(ds_next_activity.Tables(0).Rows(0))
                                                                ' Start time is now plus the configured minutes, for
                                                                ' example 10:00 with 15 minutes gives 10:15.
                                                                ' Schedule is cleared and the row's machine is used.
                                                                Dim dtm_start_time As DateTime = Now.AddMinutes(dblOutput_on_ok_after_minutes)
                                                                act_next.Schedule = Nothing
                                                                act_next.Machine_Id = strMachine_id
                                                                Dim ret_val As Integer = act_next.start_activity(strUser_number, True, dtm_start_time, intNo_of_activities_to_create_or_ok)

                                                                ' If the follow-up cannot be started, the current
                                                                ' activity is left open so nothing is lost between
                                                                ' the two.
                                                                If ret_val <= 0 Then
                                                                    MsgBox("Unable to start a new activity. The current activity will not be closed.")
                                                                    bolDo_update = False
                                                                End If
                                                            Else
                                                                MsgBox("Unable to find the new activity. The current activity will not be closed.")
                                                                bolDo_update = False
                                                            End If

                                                        End If

                                                    End If
                                                Case Is = 4
                                                    'Create new activity
                                                    If intOutput_on_deviation_activity > 0 Then
                                                        If bolOutput_on_deviation_enter_time Then
                                                            Dim frmTime As New frmCreate_internal_activity_at_specific_time(strUser_number, intActivity_record_no, intOutput_on_deviation_activity, bolTouch)
                                                            Call frmTime.ShowDialog()
                                                            bolDo_update = frmTime.FinishActivty
                                                        Else
                                                            Dim ds_next_activity As DataSet = objws.fensavo_get_internal_activity_record_no(StrCompany_id, StrCompany_key, intOutput_on_deviation_activity)
                                                            If ds_is_valid(ds_next_activity) Then
                                                                Dim act_next As New Internal_activity(ds_next_activity.Tables(0).Rows(0))
                                                                Dim dtm_start_time As DateTime = Now.AddMinutes(dblOutput_on_deviation_after_minutes)
                                                                act_next.Schedule = Nothing
                                                                act_next.Machine_Id = strMachine_id
                                                                Dim ret_val As Integer = act_next.start_activity(strUser_number, True, dtm_start_time, intNo_of_activities_to_create_on_deviation)

                                                                If ret_val <= 0 Then
                                                                    MsgBox("Unable to start a new activity. The current activity will not be closed.")
                                                                    bolDo_update = False
                                                                End If
                                                            Else
                                                                MsgBox("Unable to find the new activity. The current activity will not be closed.")
                                                                bolDo_update = False
                                                            End If

                                                        End If

                                                    End If
                                            End Select
                                            ' Records the status returned by the checklist form,
                                            ' signed by the worker and stamped with the local time
                                            ' in yyyy-MM-dd HH:mm:ss format.
                                            If bolDo_update Then
                                                Dim setStatus = New FensavoJsonSendData(FensavoJsonFunctions.Functions.fensavo_update_internal_activity_action_list_status)
                                                Dim returnStatus As New FensavoReturnData

                                                setStatus.AddValue("record_no", intActivity_record_no)
                                                setStatus.AddValue("who", strUser_number)
                                                setStatus.AddValue("finished_date", Now.ToString("yyyy-MM-dd HH:mm:ss"))
                                                setStatus.AddValue("status", internal_activities.Status)

                                                returnStatus = setStatus.Execute

                                                ' A failed status update is only logged; the user
                                                ' sees no message and the list is reloaded anyway.
                                                If (returnStatus.call_code <> 0) Then
                                                    logg("frminternal_activities_chooser.btnPerform_click : Error returned from fensavo_update_internal_activity_action_list_status, message : " + returnStatus.call_message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                                End If
                                            End If
                                        End If
                                        ' Disposed after its Status has been read, since the
                                        ' status update above still needs it.
                                        internal_activities.Dispose()

                                    Else
                                        ' Rows linked to an input group open the production
                                        ' settings form instead of a checklist, and a successful
                                        ' entry marks the activity done with status 1.
                                        If intInput_group_record_link <> -1 Then
                                            Dim strPart_type_id As String
                                            Dim intPart_record_no As Integer = -1
                                            strPart_type_id = IIf(IsDBNull(gvActivities.GetRowCellValue(intSelected_row_handle, "part_type_id")), "", gvActivities.GetRowCellValue(intSelected_row_handle, "part_type_id"))
                                            ' The part type's record number is looked up only when
                                            ' a part type id is present; otherwise -1 is passed.
                                            If Not String.IsNullOrEmpty(strPart_type_id) Then
                                                Dim ds_part_type As DataSet = objws.fensavo_get_part_type_by_id(StrCompany_id, StrCompany_key, strPart_type_id)
                                                If ds_is_valid(ds_part_type) Then
                                                    intPart_record_no = ds_part_type.Tables(0).Rows(0).Item("record_no")
                                                End If
                                            End If
                                            Dim frmInput_for_efficiency_calc As New frmProduction_settings_input_form(strUser_number)
                                            With frmInput_for_efficiency_calc
                                                .Touch = True
                                                .Tool_id = IIf(IsDBNull(gvActivities.GetRowCellValue(intSelected_row_handle, "tool_id")), "", gvActivities.GetRowCellValue(intSelected_row_handle, "tool_id"))
                                                .Part_no = IIf(IsDBNull(gvActivities.GetRowCellValue(intSelected_row_handle, "part_no")), "", gvActivities.GetRowCellValue(intSelected_row_handle, "part_no"))
                                                .Machine_id = IIf(IsDBNull(gvActivities.GetRowCellValue(intSelected_row_handle, "machine_id")), "", gvActivities.GetRowCellValue(intSelected_row_handle, "machine_id"))
                                                .Part_type_record_no = intPart_record_no
                                                .Input_group = intInput_group_record_link
                                                ' Close_on_update lets the form close itself once
                                                ' the input is saved, and Success is read after
                                                ' ShowDialog returns.
                                                .Close_on_update = True
                                            End With
                                            frmInput_for_efficiency_calc.ShowDialog(Me)
                                            If frmInput_for_efficiency_calc.Success Then
                                                Dim setStatus = New FensavoJsonSendData(FensavoJsonFunctions.Functions.fensavo_update_internal_activity_action_list_status)
                                                Dim returnStatus As New FensavoReturnData

                                                setStatus.AddValue("record_no", intActivity_record_no)
                                                setStatus.AddValue("who", strUser_number)
                                                setStatus.AddValue("finished_date", Now.ToString("yyyy-MM-dd HH:mm:ss"))
                                                setStatus.AddValue("status", 1)
                                                returnStatus = setStatus.Execute

                                                If returnStatus.call_code <> 0 Then
                                                    logg("frmInternal_activities_chooser.btnPerform_click : Error returned from fensavo_update_internal_activity_action_list_status, message : " + returnStatus.call_message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                                End If


                                            End If
                                            frmInput_for_efficiency_calc.Dispose()
                                        Else
                                            ' A tool service counter of 1 or more first asks for
                                            ' confirmation; answering No leaves without claiming
                                            ' changes or reloading.
                                            If (CInt(IIf(IsDBNull(gvActivities.GetRowCellValue(intSelected_row_handle, "tool_service_counter")), -1, gvActivities.GetRowCellValue(intSelected_row_handle, "tool_service_counter"))) >= 1) Then
                                                If MessageBox.Show(tlFensavo.Tl(4221) + vbNewLine + tlFensavo.Tl(4222), tlFensavo.Tl(4223), MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                                                    Exit Sub
                                                End If
                                            End If
                                            ' In OLD mode a plain activity only shows a timed
                                            ' message and nothing is recorded.
                                            If CurrentDisplayMode = DISPLAYMODE.OLD Then
                                                Dim frmTimed_message As New frmTimed_message_box(tlFensavo.Tl(4088), 3000, 1000)
                                                frmTimed_message.StartPosition = FormStartPosition.CenterParent
                                                frmTimed_message.ShowDialog(Me)
                                            Else
                                                ' Plain activity in NORMAL mode: runs the same ok
                                                ' follow-up as a checklist with status 1, then
                                                ' records status 1.
                                                Dim bolDo_update As Boolean = True
                                                If intOutput_on_ok_activity > 0 Then
                                                    If bolOutput_on_ok_enter_time Then
                                                        Dim frmTime As New frmCreate_internal_activity_at_specific_time(strUser_number, intActivity_record_no, intOutput_on_ok_activity, bolTouch)
                                                        Call frmTime.ShowDialog()
                                                        bolDo_update = frmTime.FinishActivty
                                                    Else
                                                        Dim ds_next_activity As DataSet = objws.fensavo_get_internal_activity_record_no(StrCompany_id, StrCompany_key, intOutput_on_ok_activity)
                                                        If ds_is_valid(ds_next_activity) Then
                                                            Dim act_next As New Internal_activity(ds_next_activity.Tables(0).Rows(0))
                                                            Dim dtm_start_time As DateTime = Now.AddMinutes(dblOutput_on_ok_after_minutes)
                                                            act_next.Schedule = Nothing
                                                            act_next.Machine_Id = strMachine_id
                                                            Dim ret_val As Integer = act_next.start_activity(strUser_number, True, dtm_start_time, intNo_of_activities_to_create_or_ok)

                                                            If ret_val <= 0 Then
                                                                MsgBox("Unable to start a new activity. The current activity will not be closed.")
                                                                bolDo_update = False
                                                            End If
                                                        Else
                                                            MsgBox("Unable to find the new activity. The current activity will not be closed.")
                                                            bolDo_update = False
                                                        End If

                                                    End If

                                                End If

                                                If bolDo_update Then
                                                    Dim setStatus = New FensavoJsonSendData(FensavoJsonFunctions.Functions.fensavo_update_internal_activity_action_list_status)
                                                    Dim returnStatus As New FensavoReturnData

                                                    setStatus.AddValue("record_no", intActivity_record_no)
                                                    setStatus.AddValue("who", strUser_number)
                                                    setStatus.AddValue("finished_date", Now.ToString("yyyy-MM-dd HH:mm:ss"))
                                                    setStatus.AddValue("status", 1)

                                                    returnStatus = setStatus.Execute
                                                    If returnStatus.call_code <> 0 Then
                                                        logg("frmInternal_activities_chooser.btnPerform_click : Error returned from fensavo_update_internal_activity_action_list_status, message : " + returnStatus.call_message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                                    End If
                                                    ' Timed confirmation naming the activity, shown only
                                                    ' after the update was attempted.
                                                    Dim frmTimed_message As New frmTimed_message_box(tlFensavo.Tl(28) + " " + strActivity_description + " " + tlFensavo.Tl(2556) + " .", tlFensavo.Tl(28), 3000)
                                                    frmTimed_message.StartPosition = FormStartPosition.CenterParent
                                                    frmTimed_message.ShowDialog(Me)
                                                End If
                                            End If
                                        End If
                                    End If
                                ' Special functions 0 to 4 each open their own form, with the
                                ' description as window title and the form's Editable flag. These
                                ' forms record their own results; nothing is updated here
                                ' afterwards.
                                Case Is = 0
                                    Dim frmSf0_perform As New frmInternal_activities_sf0_perform(intActivity_record_no, strUser_number)
                                    frmSf0_perform.Editable = bolEditable
                                    frmSf0_perform.Text = strActivity_description
                                    frmSf0_perform.WindowState = FormWindowState.Maximized
                                    frmSf0_perform.ShowDialog(Me)
                                    frmSf0_perform.Dispose()
                                Case Is = 1
                                    Dim frmSf1_perform As New frmInternal_activities_sf1_perform(intActivity_record_no, strUser_number)
                                    frmSf1_perform.Editable = bolEditable
                                    frmSf1_perform.Text = strActivity_description
                                    frmSf1_perform.WindowState = FormWindowState.Maximized
                                    frmSf1_perform.ShowDialog(Me)
                                    frmSf1_perform.Dispose()
                                Case Is = 2
                                    Dim frmSf2_perform As New frmInternal_activities_sf2_perform(intActivity_record_no, strUser_number)
                                    frmSf2_perform.Editable = bolEditable
                                    frmSf2_perform.Text = strActivity_description
                                    frmSf2_perform.WindowState = FormWindowState.Maximized
                                    frmSf2_perform.ShowDialog(Me)
                                    frmSf2_perform.Dispose()
                                Case Is = 3
                                    Dim frmSf3_perform As New frmInternal_activities_sf3_perform(intActivity_record_no, strUser_number)
                                    frmSf3_perform.Editable = bolEditable
                                    frmSf3_perform.Text = strActivity_description
                                    frmSf3_perform.WindowState = FormWindowState.Maximized
                                    frmSf3_perform.ShowDialog(Me)
                                    frmSf3_perform.Dispose()
                                Case Is = 4
                                    Dim frmSf4_perform As New frmInternal_activities_sf4_perform(intActivity_record_no, strUser_number)
                                    frmSf4_perform.Editable = bolEditable
                                    frmSf4_perform.Text = strActivity_description
                                    frmSf4_perform.WindowState = FormWindowState.Maximized
                                    frmSf4_perform.ShowDialog(Me)
                                    frmSf4_perform.Dispose()
                            End Select
                            ' In one-shot mode the form closes after any performed activity.
                            If Not intRecord_no = -1 Then
                                intRecord_no = -1
                                Me.Close()
                            End If
                        Else
                            ' The claim was refused, so nothing is opened; one-shot mode still
                            ' resets and closes.
                            MsgBox(tlFensavo.Tl(2526) + " " + tlFensavo.Tl(2527) + ".", MsgBoxStyle.Exclamation)
                            If Not intRecord_no = -1 Then
                                intRecord_no = -1
                                Me.Close()
                            End If

                        End If
                    Else
                        ' A row with perform set to something other than 1 is refused; Exit Sub
                        ' skips the reload, but Finally still runs.
                        MsgBox(tlFensavo.Tl(5839) + ".", MsgBoxStyle.OkOnly, tlFensavo.Tl(5840))
                        Exit Sub
                    End If
                    ' Reloads after every handled row so finished activities and new follow-ups
                    ' appear at once.
                    Me.load_activities()
                Else
                    MsgBox(tlFensavo.Tl(2529) + ".", MsgBoxStyle.Information, tlFensavo.Tl(2528))
                End If

            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_chooser - btnPerform_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(2197) + ". " + tlFensavo.Tl(2060) + ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(2061))
        Finally
            ' Finally runs on every exit, including the early ones. It re-enables the signature
            ' timer and sets the shared bolActivity_list_reload_needed flag.
            Me.tmrReset_signature.Enabled = True
            bolActivity_list_reload_needed = True
        End Try
    End Sub

    ''' <summary>
    ''' Touch navigation: focuses the grid and sends an arrow key, so the grid's own keyboard
    ''' handling moves the focused row.
    ''' </summary>
    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click
        Try
            Me.gvActivities.Focus()
            SendKeys.Send("{UP}")
        Catch ex As Exception
            logg("Exception in frmInternal_activities_chooser - btnUp_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click
        Try
            Me.gvActivities.Focus()
            SendKeys.Send("{DOWN}")
        Catch ex As Exception
            logg("Exception in frmInternal_activities_chooser - btnDown_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Stores company id and key as "id;key" in UTF-16 text inside the internal_activities folder,
    ''' for example "C1;K1". The Load handler reads it when either value is missing.
    ''' </summary>
    Public Sub save_company_settings()
        Try
            Dim data As String
            data = StrCompany_id + ";" + StrCompany_key
            If Not fileManager.save_file_to_disk(strCompany_file_name, System.Text.Encoding.Unicode.GetBytes(data), Nothing) Then
                logg("Unable to save toggle settings in frmInternal_activities_chooser - save_toggle_settings.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser - save_toggle_settings, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' A file with no semicolon leaves the key unset, because index 1 throws and the catch stores
    ''' Nothing.
    ''' </summary>
    Private Sub load_company_settings()
        Try
            Dim bytData As Byte() = fileManager.load_file_from_disk(strCompany_file_name, Nothing)
            If bytData IsNot Nothing Then
                Dim strData As String = System.Text.Encoding.Unicode.GetString(bytData)
                If strData IsNot Nothing Then
                    Dim arrParts As String() = strData.Split(";")
                    If arrParts IsNot Nothing Then
                        Try
                            StrCompany_id = arrParts(0)
                        Catch ex As Exception
                            StrCompany_id = Nothing
                        End Try
                        Try
                            StrCompany_key = arrParts(1)
                        Catch ex As Exception
                            StrCompany_key = Nothing
                        End Try

                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_chooser - load_company_settings, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Startup order matters. Credentials come first, then language, then the user object and
    ''' standalone employee check, then file names, types, layout handler, selections and toggles.
    ''' The first load runs before the timers start.
    ''' </summary>
    Private Sub frmInternal_activities_chooser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        strCompany_file_name = "company_settings.txt"

        ' Only when either credential is missing: load them from file, prompt for whatever is
        ' still empty, and close the form when the user enters nothing.
        If String.IsNullOrEmpty(StrCompany_id) Or String.IsNullOrEmpty(StrCompany_key) Then
            logg("frmInternal_activities_chooser_Load - No company_id or company_key. Loading company from file.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            load_company_settings()
            If String.IsNullOrEmpty(StrCompany_id) Then
                Dim frmKey As New frmKeyboard()
                frmKey.show_input_form(StrCompany_id, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 200, "Fensavo - Internal activity", "Enter company ID", 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)
                If String.IsNullOrEmpty(StrCompany_id) Then
                    MsgBox("Internal Activities need a company ID to run correctly. The program will now exit.")
                    Me.Close()
                    Exit Sub
                End If
            End If
            If String.IsNullOrEmpty(StrCompany_key) Then
                Dim frmKey As New frmKeyboard()
                frmKey.show_input_form(StrCompany_key, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 200, "Fensavo - Internal activity", "Enter company key", 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)
                If String.IsNullOrEmpty(StrCompany_key) Then
                    MsgBox("Internal Activities need a company ID to run correctly. The program will now exit.")
                    Me.Close()
                    Exit Sub
                End If
            End If
            ' The pair is checked against the web service and saved only when valid, so a wrong
            ' entry is asked again on the next start.
            If objws.fensavo_check_if_company_exists(StrCompany_id, StrCompany_key, StrCompany_id, StrCompany_key) Then
                save_company_settings()
            Else
                MsgBox("Combination of Company ID and Company Key is not valid.")
                Me.Close()
                Exit Sub
            End If
        End If
        ' Without a language code the company language is used, falling back to "ENG", before
        ' texts are translated.
        If String.IsNullOrEmpty(tlFensavo.Lang_code) Then
            logg("frmInternal_activities_chooser_Load - No translation found. Loading company default.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            tlFensavo.Lang_code = objws.fensavo_get_company_system_language(StrCompany_id, StrCompany_key)
            If String.IsNullOrEmpty(tlFensavo.Lang_code) Then
                tlFensavo.Lang_code = "ENG"
            End If
            tlFensavo.translate_texts(StrCompany_id, StrCompany_key, False)
        End If
        For Each strText As String In tlFensavo.strTl
            If String.IsNullOrEmpty(strText) Then
            End If
        Next
        If usFensavo Is Nothing Then
            usFensavo = New User
        End If
        ' Built only when empty, for example user_files\C1_42_internal_activity_standalone.xml. In
        ' standalone mode the number may still be empty here because it is asked for below.
        If String.IsNullOrEmpty(usFensavo.Overview_xml_filename) Then
            usFensavo.Overview_xml_filename = IO.Directory.GetCurrentDirectory() & IO.Path.DirectorySeparatorChar & "user_files" & IO.Path.DirectorySeparatorChar & StrCompany_id & "_" & Me.User_number & "_internal_activity_standalone.xml"
        End If
        Dim bolSuccess As Boolean = True
        ' Standalone forms loop until the service accepts the entered number; an empty entry
        ' leaves bolSuccess false and the form closes below.
        If String.IsNullOrEmpty(strUser_number) And bolStand_alone Then
            Do
                bolSuccess = False
                Dim frmKey As New frmKeyboard
                frmKey.show_input_form(Me.User_number, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 200, "Fensavo - " + tlFensavo.Tl(898), tlFensavo.Tl(1495), 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)
                If String.IsNullOrEmpty(User_number) Then
                    MsgBox(tlFensavo.Tl(4810) + " " + tlFensavo.Tl(4811) + "." + tlFensavo.Tl(4812) + ".")
                    Exit Do
                Else
                    bolSuccess = objws.fensavo_is_valid_employee_number(StrCompany_id, StrCompany_key, User_number)
                    If Not bolSuccess Then
                        MsgBox(User_number + tlFensavo.Tl(4808) + ". " + tlFensavo.Tl(4809) + ".")
                    End If
                End If
            Loop While Not bolSuccess
        End If
        If Not bolSuccess Then
            logg("frmInternal_activities_chooser_Load - No valid user found. Now exiting.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Me.Close()
            Exit Sub
        End If
        Dim strEmployee_lang_code As String = objws.fensavo_get_employee_lang_code(StrCompany_id, StrCompany_key, User_number)
        ' The employee's language replaces the current one only on touch forms without a machine
        ' name.
        If (tlFensavo.Lang_code <> strEmployee_lang_code) And (Touch = True And String.IsNullOrEmpty(Machine_Name)) Then
            tlFensavo.Lang_code = strEmployee_lang_code
            tlFensavo.translate_texts(StrCompany_id, StrCompany_key, False)
        End If

        ttTranslate.load_translation()
        ' Toggle file name by mode: the worker number for standalone, the login name for client
        ' and the machine for etouch, for example C1_M1_etouch_toggle_settings.txt.
        strFile_name = StrCompany_id + "_"
        If bolStand_alone Then
            strFile_name += strUser_number + "_standalone_"

            btnHistory.Visible = False
            btnHistory.Enabled = False
        ElseIf bolClient Then
            strFile_name += usFensavo.Username + "_client_"
            If bolOwn Then
                btnHistory.Visible = False
                btnHistory.Enabled = False
            End If
        Else
            strFile_name += strMachine_name + "_etouch_"
        End If
        strFile_name += "toggle_settings.txt"

        ' Types must be loaded before the first load_activities, because the title resolves type
        ' ids through dictType_map.
        load_types()
        translate_form()
        If Me.Others_on_machine_button Then
            btnShow_others_on_machine.Visible = True
        End If

        lblClock.Text = Now.ToString("HH:mm:ss")
        lhLayout_handler = New Layout_Handler(gcActivities)


        lhLayout_handler.custom_overview_menu_name = "own_overview"
        lhLayout_handler.custom_user_view = True

        ' Layouts are stored per function name, with the layout identifier appended when it is 0
        ' or more, for example internal_activities_chooser_2.
        lhLayout_handler.function_name = strLayout_name

        lhLayout_handler.forced_admin_rights = True
        If Me.Layout_identifier >= 0 Then
            lhLayout_handler.function_name += "_" + Me.Layout_identifier.ToString()
        End If


        ' Layout owner by mode: the machine for etouch, the login name for both client variants
        ' and the worker number for standalone.
        If Me.bolEtouch Then
            lhLayout_handler.Owner = Me.strMachine_name
        End If

        If Me.bolClient Then
            If Me.bolOwn Then
                lhLayout_handler.Owner = usFensavo.Username()
            Else
                lhLayout_handler.Owner = usFensavo.Username()
            End If

        End If
        If Me.bolStand_alone Then
            lhLayout_handler.Owner = Me.strUser_number
        End If
        ' Only users with Usertype 9 or higher get the create button.
        If usFensavo.Usertype >= 9 Then
            btnCreate_internal_activity.Visible = True
        End If

        resize_components()

        ' Show_others defaults to true; load_toggle_settings may override it from the saved file,
        ' and only then does the first load run.
        Me.Show_others = True
        load_selected_types()
        load_selected_machines()
        load_toggle_settings()
        load_activities()
        ' Timers start after the first load, so the initial load never overlaps a refresh tick.
        tmrClock.Enabled = True
        tmrRefresh_activities.Enabled = True
        Me.tmrReset_signature.Enabled = True
        ' Repeats the ownership button rule for cases where strUser_number was never set through
        ' the property, and always hides them on client and etouch forms.
        If strUser_number = "-1" Or strUser_number = "" Or bolEtouch Or bolClient Then
            btnToggle_ownership.Enabled = False
            btnShow_own_open.Enabled = False
            btnToggle_ownership.Visible = False
            btnShow_own_open.Visible = False
        End If
        If bolDont_show_form Then
            Me.Visible = False
        End If

        ' Type selection is offered only in standalone mode; moving activities and future view
        ' only on client forms.
        If bolEtouch Then
            btnSelect_type.Visible = False
        ElseIf bolStand_alone Then
            btnSelect_type.Visible = True
        Else
            btnSelect_type.Visible = False
        End If
        If bolClient Then
            btnMove_activity.Visible = True
            btnToggle_show_future.Visible = True
        Else
            btnMove_activity.Visible = False
            btnToggle_show_future.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Sets each column caption from its field name through the translation table.
    ''' </summary>
    Private Sub translate_columns()
        Try

            For Each col As DevExpress.XtraGrid.Columns.GridColumn In Me.gvActivities.Columns
                col.Caption = ttTranslate.translate(col.FieldName)
            Next
        Catch ex As Exception
            logg("Exception in frmInternal_activities_chooser - translate_columns, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Sets all captions for the current mode. OTHERS_ON_MACHINE and OLD change the window title
    ''' and the toggle caption, and OLD also renames the perform button.
    ''' </summary>
    Private Sub translate_form()
        Try
            btnCreate_internal_activity.Text = tlFensavo.Tl(693)
            If CurrentDisplayMode = DISPLAYMODE.OTHERS_ON_MACHINE Then
                Me.Text = tlFensavo.Tl(4087) + " - v." + strVersion
                btnShow_others_on_machine.Text = tlFensavo.Tl(4795)
            ElseIf CurrentDisplayMode = DISPLAYMODE.OLD Then
                btnPerform.Text = tlFensavo.Tl(4085)
                Text = tlFensavo.Tl(4086) + " - v." + strVersion
                btnShow_others_on_machine.Text = tlFensavo.Tl(4087)
            Else
                btnPerform.Text = tlFensavo.Tl(4792)
                Text = tlFensavo.Tl(898) + " - v." + strVersion
                btnShow_others_on_machine.Text = tlFensavo.Tl(4087)
            End If
            btnSelect_type.Text = tlFensavo.Tl(361) + "/ " + tlFensavo.Tl(1)
            btnToggle_ownership.Text = tlFensavo.Tl(4790)
            btnClose.Text = tlFensavo.Tl(792)
            btnHistory.Text = tlFensavo.Tl(3331)
            btnMove_activity.Text = tlFensavo.Tl(4689)
            btnToggle_show_future.Text = tlFensavo.Tl(4721)
        Catch ex As Exception
            logg("Exception in frmInternal_activities_chooser - translate_form, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Applies one font size to every button: the standard size in client mode and the larger size
    ''' in touch modes.
    ''' </summary>
    Private Sub resize_components()
        If bolTouch = False Then
            btnShow_own_open.Font = New Font("Microsoft Sans Serif", dblStandard_font_size)
            btnMove_activity.Font = New Font("Microsoft Sans Serif", dblStandard_font_size)
            btnToggle_show_future.Font = New Font("Microsoft Sans Serif", dblStandard_font_size)
            btnCreate_internal_activity.Font = New Font("Microsoft Sans Serif", dblStandard_font_size)
            btnPerform.Font = New Font("Microsoft Sans Serif", dblStandard_font_size)
            btnToggle_ownership.Font = New Font("Microsoft Sans Serif", dblStandard_font_size)
            btnSelect_type.Font = New Font("Microsoft Sans Serif", dblStandard_font_size)
            btnClose.Font = New Font("Microsoft Sans Serif", dblStandard_font_size)
            btnHistory.Font = New Font("Microsoft Sans Serif", dblStandard_font_size)
            btnShow_others_on_machine.Font = New Font("Microsoft Sans Serif", dblStandard_font_size)
            Exit Sub

        Else
            btnCreate_internal_activity.Font = New Font("Microsoft Sans Serif", dblEtouch_font_size)
            btnToggle_ownership.Font = New Font("Microsoft Sans Serif", dblEtouch_font_size)
            btnPerform.Font = New Font("Microsoft Sans Serif", dblEtouch_font_size)
            btnMove_activity.Font = New Font("Microsoft Sans Serif", dblEtouch_font_size)
            btnToggle_show_future.Font = New Font("Microsoft Sans Serif", dblEtouch_font_size)
            btnSelect_type.Font = New Font("Microsoft Sans Serif", dblEtouch_font_size)
            btnShow_others_on_machine.Font = New Font("Microsoft Sans Serif", dblEtouch_font_size)
            btnShow_own_open.Font = New Font("Microsoft Sans Serif", dblEtouch_font_size)
            btnClose.Font = New Font("Microsoft Sans Serif", dblEtouch_font_size)
            btnHistory.Font = New Font("Microsoft Sans Serif", dblEtouch_font_size)

            Exit Sub


        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the grid row font one point larger in the same family, for example 8.25 becomes
    ''' 9.25.
    ''' </summary>
    Public Sub increase_font()
        Try
            gvActivities.Appearance.Row.Font = New Font(gvActivities.Appearance.Row.Font.FontFamily.Name, gvActivities.Appearance.Row.Font.SizeInPoints + 1)
        Catch ex As Exception
            logg("Exception in frmInternal_activities_chooser - increase_font, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Public Function get_font_size() As Single
        Return gvActivities.Appearance.Row.Font.SizeInPoints
    End Function

    ''' <summary>
    ''' One point smaller; reaching zero makes the Font constructor throw, which is only logged and
    ''' leaves the size unchanged.
    ''' </summary>
    Public Sub decrease_font()
        Try
            gvActivities.Appearance.Row.Font = New Font(gvActivities.Appearance.Row.Font.FontFamily.Name, gvActivities.Appearance.Row.Font.SizeInPoints - 1)
        Catch ex As Exception
            logg("Exception in frmInternal_activities_chooser - decrease_font, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Sorts the column chooser list alphabetically each time the customization form opens.
    ''' </summary>
    Private Sub gvGrid_view_ShowCustomization(ByVal sender As Object, ByVal e As System.EventArgs) Handles gvActivities.ShowCustomizationForm
        Try
            CType(gvActivities.CustomizationForm, DevExpress.XtraEditors.Customization.CustomizationFormBase).ActiveListBox.SortOrder = SortOrder.Ascending
        Catch ex As Exception
            logg("Exception in ucOverviewTable - gvGrid_view_ShowCustomization, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the start-new form. Etouch forms and the "-1" signature always take ownership; when
    ''' the user chooses to, the new activity's owner is set to strUser_number. The list is reloaded
    ''' afterwards either way.
    ''' </summary>
    Private Sub btnCreate_internal_activity_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCreate_internal_activity.Click
        Try
            Dim bolAlways_take_ownership As Boolean = False
            If strUser_number = "-1" Or bolEtouch Then
                bolAlways_take_ownership = True
            End If
            Dim frmNew_activty As New frmInternal_activities_start_new(strMachine_name, bolAlways_take_ownership, strShow_types)
            frmNew_activty.Font_size = gvActivities.Appearance.Row.Font.Size
            frmNew_activty.StartPosition = FormStartPosition.CenterParent
            frmNew_activty.ShowDialog(Me)
            If frmNew_activty.Take_ownership Then
                'Take ownership:
                If Not frmNew_activty.Activity_record_no = -1 Then
                    Dim setOwner = New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_internal_activity_owner)
                    Dim takeReturn As FensavoReturnData
                    setOwner.AddValue("record_no", frmNew_activty.Activity_record_no)
                    setOwner.AddValue("owner", strUser_number)
                    setOwner.AddValue("user", strUser_number)
                    setOwner.AddValue("ignore_owner", False)
                    takeReturn = setOwner.Execute
                    ' call_code is checked after GetReturnValue; a failure is only logged.
                    takeReturn.GetReturnValue()
                    If Not takeReturn.call_code = 0 Then
                        logg("frmInternal_activities_chooser - btnCreate_internal_activity_Click, Unable to take ownership of activity with record_no: " + frmNew_activty.Activity_record_no.ToString(), Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If
                Else
                    logg("frmInternal_activities_chooser - btnCreate_internal_activity_Click, Unable to take ownership of activity. It failed to start.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If
            End If
            frmNew_activty.Dispose()

            load_activities()
        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser - btnCreate_internal_activity, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Releases the selected activity when the worker owns it, otherwise claims it. This needs a
    ''' real worker number and a client or standalone form; etouch forms do nothing here.
    ''' </summary>
    Private Sub btnToggle_ownership_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToggle_ownership.Click
        Try

            If Not strUser_number = "-1" And Not String.IsNullOrEmpty(strUser_number) Then
                If bolClient Or bolStand_alone Then
                    Dim intActivity_record_no As Integer = -1
                    If gvActivities.GetSelectedRows().Length > 0 Then
                        If Not IsDBNull(gvActivities.GetRowCellValue(gvActivities.GetSelectedRows()(0), "record_no")) Then
                            intActivity_record_no = gvActivities.GetRowCellValue(gvActivities.GetSelectedRows()(0), "record_no")
                            ' Releasing sends an empty owner, signed by the current worker.
                            If bolOwn_selected_activity Then
                                logg("Updating internal activity owner: Null on activity record_no: " + intActivity_record_no.ToString(), Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                Dim setOwner = New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_internal_activity_owner)
                                Dim takeReturn As FensavoReturnData
                                setOwner.AddValue("record_no", intActivity_record_no)
                                setOwner.AddValue("owner", "")
                                setOwner.AddValue("user", strUser_number)
                                setOwner.AddValue("ignore_owner", False)
                                takeReturn = setOwner.Execute
                                takeReturn.GetReturnValue()

                                If takeReturn.call_code = 0 Then
                                    ' The cell is updated locally before the reload so the grid
                                    ' shows the change even if the reload fails.
                                    gvActivities.SetRowCellValue(gvActivities.GetSelectedRows()(0), "owner", Nothing)
                                    Own_selected_activity = False
                                    load_activities()
                                Else
                                    MsgBox("Failed to remove ownership of the activity.")
                                    logg("Failed to update internal activity.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                End If
                            Else
                                logg("Updating internal activity owner: " + strUser_number + " on activity record_no: " + intActivity_record_no.ToString(), Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                Dim setOwner = New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_internal_activity_owner)
                                Dim takeReturn As FensavoReturnData
                                setOwner.AddValue("record_no", intActivity_record_no)
                                setOwner.AddValue("owner", strUser_number)
                                setOwner.AddValue("user", strUser_number)
                                setOwner.AddValue("ignore_owner", False)
                                takeReturn = setOwner.Execute
                                takeReturn.GetReturnValue()

                                If takeReturn.call_code = 0 Then
                                    gvActivities.SetRowCellValue(gvActivities.GetSelectedRows()(0), "owner", strUser_number)
                                    Own_selected_activity = False
                                    load_activities()
                                Else
                                    MsgBox(tlFensavo.Tl(2535) + ".")
                                    logg("Failed to update internal activity.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                End If
                            End If

                        Else
                            logg("Failed to update owner of internal activity. Reason: record_no is dbnull.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        End If
                    Else
                        logg("Unable to update owner of internal activity. Reason: No internal activity are selected.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If
                    ' Recomputes ownership from the focused row, since the flag was reset to false
                    ' above.
                    check_owners_ship()
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_chooser - btnToggle_ownership_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub gvActivities_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvActivities.FocusedRowChanged
        Try
            check_owners_ship()
        Catch ex As Exception
            logg("Exception in frmInternal_activities_chooser - gvActivities_FocusedRowChanged, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' The worker owns the focused row when its owner cell equals strUser_number; DBNull or any
    ''' exception counts as not owned.
    ''' </summary>
    Private Sub check_owners_ship()
        Try
            If Not IsDBNull(gvActivities.GetRowCellValue(gvActivities.FocusedRowHandle, "owner")) Then
                If (strUser_number = gvActivities.GetRowCellValue(gvActivities.FocusedRowHandle, "owner")) Then
                    Own_selected_activity = True
                Else
                    Own_selected_activity = False
                End If
            Else
                Own_selected_activity = False
            End If
        Catch ex As Exception
            Own_selected_activity = False
        End Try
    End Sub

    ''' <summary>
    ''' Saves the two toggles as "True;False" style text, which load_toggle_settings parses back
    ''' with Boolean.Parse.
    ''' </summary>
    Public Sub save_toggle_settings()
        Try
            Dim data As String
            data = bolShow_completed.ToString() + ";" + bolShow_others.ToString()
            If Not fileManager.save_file_to_disk(strFile_name, System.Text.Encoding.Unicode.GetBytes(data), Nothing) Then
                logg("Unable to save toggle settings in frmInternal_activities_chooser - save_toggle_settings.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser - save_toggle_settings, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Missing or unreadable parts fall back to false, and Show_others is set through the property
    ''' so its button label follows.
    ''' </summary>
    Private Sub load_toggle_settings()
        Try
            Dim bytData As Byte() = fileManager.load_file_from_disk(strFile_name, Nothing)
            If bytData IsNot Nothing Then
                Dim strData As String = System.Text.Encoding.Unicode.GetString(bytData)
                If strData IsNot Nothing Then
                    Dim arrParts As String() = strData.Split(";")
                    If arrParts IsNot Nothing Then
                        For Each strText As String In arrParts
                            logg(strText, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        Next
                        Try
                            bolShow_completed = Boolean.Parse(arrParts(0))
                        Catch ex As Exception
                            bolShow_completed = False
                        End Try
                        Try
                            Me.Show_others = Boolean.Parse(arrParts(1))
                        Catch ex As Exception
                            Me.Show_others = False
                        End Try
                    End If
                End If
            End If
            logg("Show completed: " + bolShow_completed.ToString() + ", Show others: " + bolShow_others.ToString() + ", show_types: " + strShow_types, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser - load_toggle_settings, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
    ''' <summary>
    ''' Builds strShow_types from the server's saved type_id selection for the mode's owner, joining
    ''' values with colons, for example rows 3 and 7 give "3:7". It appends to the existing value,
    ''' which is empty at startup.
    ''' </summary>
    Private Sub load_selected_types()
        Try
            Dim strSelection_owner As String
            If bolStand_alone Then
                strSelection_owner = strUser_number
            ElseIf bolClient Then
                If bolOwn Then
                    strSelection_owner = usFensavo.Username
                Else
                    strSelection_owner = strMachine_name
                End If
            Else
                strSelection_owner = strMachine_name
            End If

            Dim ds_types As DataSet = objws.fensavo_get_internal_activity_selection(StrCompany_id, StrCompany_key, strSelection_owner, "type_id")
            If ds_is_valid(ds_types) Then
                For Each row As DataRow In ds_types.Tables(0).Rows
                    If Not IsDBNull(row("value")) Then
                        strShow_types += row("value") + ":"
                    End If
                Next

                If strShow_types.EndsWith(":") Then
                    strShow_types = strShow_types.Remove(strShow_types.Length - 1, 1)
                End If
            End If

        Catch ex As Exception
            logg("Exception in frmInternal_activities_chooser - load_selected_types, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for machine_id selections, but client forms always use the login name. An empty
    ''' result falls back to the form's own machine.
    ''' </summary>
    Private Sub load_selected_machines()
        Try
            Dim strSelection_owner As String
            If bolStand_alone Then
                strSelection_owner = strUser_number
            ElseIf bolClient Then
                strSelection_owner = usFensavo.Username
            Else
                strSelection_owner = strMachine_name
            End If
            Dim ds_machines As DataSet = objws.fensavo_get_internal_activity_selection(StrCompany_id, StrCompany_key, strSelection_owner, "machine_id")
            If ds_is_valid(ds_machines) Then
                For Each row As DataRow In ds_machines.Tables(0).Rows
                    If Not IsDBNull(row("value")) Then
                        strShow_machines += row("value") + ":"
                    End If
                Next
                If strShow_machines.EndsWith(":") Then
                    strShow_machines = strShow_machines.Remove(strShow_machines.Length - 1, 1)
                End If
            End If
            If String.IsNullOrEmpty(strShow_machines) Then
                strShow_machines = strMachine_name
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_chooser - load_selected_machines, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds dictType_map from the server's type list, adding the -1 placeholder first. A
    ''' duplicate record number makes Add throw, which is logged and leaves the map only partly
    ''' filled.
    ''' </summary>
    Public Sub load_types()
        Try
            dsTypes = objws.fensavo_get_internal_activity_types(StrCompany_id, StrCompany_key)
            If ds_is_valid(dsTypes) Then
                dictType_map.Clear()
                dictType_map.Add(-1, "<" + tlFensavo.Tl(4900) + ">")
                For Each row As DataRow In dsTypes.Tables(0).Rows
                    If Not IsDBNull(row("record_no")) And Not IsDBNull(row("description")) Then
                        dictType_map.Add(row("record_no"), row("description"))
                    End If
                Next

            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_chooser - load_action_description, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' The timer is disabled during the load because load_activities can open modal dialogs. Their
    ''' message loop would otherwise let further ticks start nested reloads.
    ''' </summary>
    Private Sub tmrRefresh_activities_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrRefresh_activities.Tick
        Try
            tmrRefresh_activities.Enabled = False
            load_activities()
            tmrRefresh_activities.Enabled = True
        Catch ex As Exception
            logg("Exception in frmInternal_activities_chooser - tmrRefresh_activities_Tick, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub tmrClock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrClock.Tick
        Try
            lblClock.Text = Now.ToString("HH:mm:ss")
        Catch ex As Exception
            logg("Exception in frminternal_activities_chooser - tmrClock_Tick, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Reloads types and opens the type chooser for the owner. When it completes, the new type and
    ''' machine selections are applied, an empty machine selection falls back to this form's
    ''' machine, and the list is reloaded.
    ''' </summary>
    Private Sub btnSelect_type_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles btnSelect_type.Click
        Try
            load_types()
            Dim strSelection_owner As String
            If bolStand_alone Then
                strSelection_owner = strUser_number
            ElseIf bolClient Then
                strSelection_owner = strMachine_name
            Else
                strSelection_owner = strMachine_name
            End If
            Dim frmTypes_chooser As New frmInternal_activities_type_chooser(strSelection_owner)
            frmTypes_chooser.Separator = ":"
            frmTypes_chooser.StartPosition = FormStartPosition.CenterParent
            frmTypes_chooser.ShowDialog(Me)
            If frmTypes_chooser.Completed Then
                strShow_types = frmTypes_chooser.TypeResult
                strShow_machines = frmTypes_chooser.MachineResult
                If String.IsNullOrEmpty(strShow_machines) Then
                    strShow_machines = strMachine_name
                End If
                load_activities()
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_chooser - btnSelect_type_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Switches between "mine" and "others" views for a real worker on client or standalone forms,
    ''' saves the choice and reloads.
    ''' </summary>
    Private Sub btnShow_own_open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow_own_open.Click
        If Not strUser_number = "-1" And Not String.IsNullOrEmpty(strUser_number) Then
            If bolClient Or bolStand_alone Then
                Me.Show_others = Not Me.Show_others
                Me.save_toggle_settings()
                load_activities()
                check_owners_ship()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clicking the logo opens the settings dialog, but only on standalone forms.
    ''' </summary>
    Private Sub picLogga_Click(ByVal sender As Object, ByVal e As EventArgs) Handles picLogga.Click
        Try
            If bolStand_alone = True Then
                Dim frmFrmInternal_activity_ini As New frmInternal_activity_ini()
                frmFrmInternal_activity_ini.StartPosition = FormStartPosition.CenterParent
                frmFrmInternal_activity_ini.ShowDialog(Me)
                frmFrmInternal_activity_ini.Dispose()
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_chooser - picLogga_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Try
            Me.Close()
        Catch ex As Exception
            logg("Exception in frmInternal_activities_chooser - btnClose_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Resumes automatic refresh once layout editing ends.
    ''' </summary>
    Private Sub lhLayou_handler_EndEditSettings(ByVal sender As Object, ByVal e As EventArgs) Handles lhLayout_handler.EndEditSettings
        tmrRefresh_activities.Start()
    End Sub

    ''' <summary>
    ''' Stops refresh while a layout is edited, so a reload cannot re-apply the stored layout over
    ''' the unfinished edit.
    ''' </summary>
    Private Sub lhLayou_handler_StartEditSettings(ByVal sender As Object, ByVal e As EventArgs) Handles lhLayout_handler.StartEditSettings
        tmrRefresh_activities.Stop()
    End Sub

    Private Sub lhLayout_handler_SettingsUpdated(ByVal sender As Object, ByVal e As EventArgs) Handles lhLayout_handler.SettingsUpdated


    End Sub

    ''' <summary>
    ''' On etouch and machine-bound client forms the signature expires at each tick; writing the
    ''' field directly leaves the button visibility unchanged.
    ''' </summary>
    Private Sub tmrReset_signature_Tick(sender As Object, e As EventArgs) Handles tmrReset_signature.Tick
        If Not bolStand_alone And Not bolOwn Then
            strUser_number = ""
        End If
    End Sub

    ''' <summary>
    ''' Looks up the machine's running orders and opens the history viewer for the first order's
    ''' card number. Without running orders it shows an information message.
    ''' </summary>
    Private Sub btnHistory_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHistory.Click
        Try
            If Not String.IsNullOrEmpty(strMachine_name) Then
                Dim ds_orders As DataSet = objws.fensavo_get_machine_running_orders(StrCompany_id, StrCompany_key, strMachine_name)
                If ds_is_valid(ds_orders) Then
                    Dim card_no As String = IIf(IsDBNull(ds_orders.Tables(0).Rows(0).Item("card_no")), "", ds_orders.Tables(0).Rows(0).Item("card_no"))
                    Dim strMachine As String
                    If bolEtouch Then
                        strMachine = strMachine_name
                    ElseIf bolStand_alone Then
                        logg("1", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    Else
                        strMachine = ""
                    End If

                    Dim Internal_activity_viewer As New frmInternal_activity_viewer(card_no, "card_no", strMachine)
                    Internal_activity_viewer.Current_order_row = ds_orders.Tables(0).Rows(0)
                    Internal_activity_viewer.ShowDialog()
                Else
                    MsgBox(tlFensavo.Tl(3333) + ".", MsgBoxStyle.Information, tlFensavo.Tl(612))
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_chooser - btnHistory_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Toggles between NORMAL and OTHERS_ON_MACHINE; in OLD mode the mode stays the same, but the
    ''' list is still reloaded.
    ''' </summary>
    Private Sub btnShow_others_on_machine_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnShow_others_on_machine.Click
        Try
            If CurrentDisplayMode = DISPLAYMODE.OTHERS_ON_MACHINE Then
                CurrentDisplayMode = DISPLAYMODE.NORMAL
            ElseIf CurrentDisplayMode = DISPLAYMODE.NORMAL Then
                CurrentDisplayMode = DISPLAYMODE.OTHERS_ON_MACHINE
            End If
            load_activities()
        Catch ex As Exception
            logg("Exception in frmInternal_activities_chooser - btnShow_others_on_machine_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' After a successful move, Stop and Start restart the refresh interval, so the next automatic
    ''' reload comes a full interval after this manual one.
    ''' </summary>
    Private Sub btnMove_activity_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMove_activity.Click
        Try
            If gvActivities.SelectedRowsCount > 0 Then
                Dim intInternal_activities_record_no As Integer = gvActivities.GetRowCellValue(gvActivities.GetSelectedRows()(0), "record_no")
                Dim frmMove_activity As New frmMove_activity(intInternal_activities_record_no)
                frmMove_activity.ShowDialog(Me)
                If frmMove_activity.Updated Then
                    tmrRefresh_activities.Stop()
                    tmrRefresh_activities.Start()
                    load_activities()

                End If
                frmMove_activity.Dispose()

            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser - btnMove_activity_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Flips the future flag, which also relabels the button, then reloads with the new filter.
    ''' </summary>
    Private Sub btnToggle_show_future_Click(sender As Object, e As EventArgs) Handles btnToggle_show_future.Click
        Try
            Me.Show_future = Not Me.Show_future
            load_activities()
        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser - btnMove_activity_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Starts the background snapshot only when the worker is idle, so a refresh during a slow
    ''' request is simply skipped.
    ''' </summary>
    Private Sub CheckForNewActivities()
        Try
            If Not bgwGet_all_activities.IsBusy Then
                bgwGet_all_activities.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser - CheckForNewActivities, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a worker thread. It asks for all unfinished, open activities in the worker's
    ''' selection regardless of owner, in NORMAL mode without future items, and leaves the result in
    ''' dsCheck_for_new_activities.
    ''' </summary>
    Private Sub bgwGet_all_activities_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwGet_all_activities.DoWork
        Try
            Dim jsData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_internal_activity_action_list)
            Dim returnData = New FensavoReturnData

            jsData.AddValue("show_finished", False)
            jsData.AddValue("activity_owner", "")
            jsData.AddValue("selection_owner", strUser_number)
            jsData.AddValue("show_only_open", True)      'Shows all activities for a selection owner.
            jsData.AddValue("display_mode", 0)
            jsData.AddValue("show_future", False)

            returnData = jsData.Execute

            dsCheck_for_new_activities = returnData.GetReturnValue()

        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser - bgwGet_all_activities_DoWork, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Compares the new snapshot with the previous one. Any record number not seen before raises a
    ''' single alert with the description of the last such row, for example previous 10 and 11 with
    ''' new 10, 11 and 12 alerts for 12.
    ''' </summary>
    Private Sub bgwGet_all_activities_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwGet_all_activities.RunWorkerCompleted
        Try

            Dim newActivity As Boolean = False
            Dim strActivity_name As String
            Dim intRecord_no As Integer
            If ds_is_valid(dsCheck_for_new_activities) Then
                If lstCurrent_activities.Count <> 0 Then
                    For Each dr As DataRow In dsCheck_for_new_activities.Tables(0).Rows
                        intRecord_no = IIf(IsDBNull(dr("record_no")), -1, dr("record_no"))
                        If intRecord_no <> -1 Then
                            If Not lstCurrent_activities.Contains(intRecord_no) Then
                                newActivity = True
                                strActivity_name = IIf(IsDBNull(dr("action_description")), "", dr("action_description"))
                            End If
                        End If
                    Next

                End If
                ' The snapshot is replaced completely, so activities that disappeared are
                ' forgotten and rows with a null record number are stored as -1.
                lstCurrent_activities.Clear()
                For Each dr As DataRow In dsCheck_for_new_activities.Tables(0).Rows
                    intRecord_no = IIf(IsDBNull(dr("record_no")), -1, dr("record_no"))
                    lstCurrent_activities.Add(intRecord_no)
                Next

            End If
            ' No alert while one is already open; the next new record is only reported if it is
            ' still new compared with the replaced snapshot.
            If newActivity AndAlso Not isAlertActive Then
                AlertControl.Show(Me, tlFensavo.Tl(5087), strActivity_name)
            End If

        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser - bgwGet_all_activities_RunWorkerCompleted, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' user32 import: writes the id of the process owning the given window into lpdwProcessId.
    ''' </summary>
    <DllImport("user32.dll")>
    Private Shared Function GetWindowThreadProcessId(
    <[In]> ByVal hWnd As IntPtr,
    ByRef lpdwProcessId As Integer) As Integer
    End Function

    ''' <summary>
    ''' user32 import: returns the handle of the current foreground window, or zero when there is
    ''' none.
    ''' </summary>
    <DllImport("user32.dll")>
    Private Shared Function GetForegroundWindow() As IntPtr
    End Function
    ''' <summary>
    ''' The application counts as active when the foreground window belongs to this process; with no
    ''' foreground window it is treated as inactive.
    ''' </summary>
    Private Function ApplicationIsActivated() As Boolean
        Dim activatedHandle = GetForegroundWindow()
        If activatedHandle = IntPtr.Zero Then
            Return False       'No window is currently activated
        End If

        Dim procId As Integer = Process.GetCurrentProcess().Id
        Dim activeProcId As Integer
        GetWindowThreadProcessId(activatedHandle, activeProcId)

        Return activeProcId = procId

    End Function


    ''' <summary>
    ''' Clicking the alert restores and raises the form only when the application is in the
    ''' background, then closes the alert.
    ''' </summary>
    Private Sub AlertControl_AlertClick(sender As Object, e As AlertClickEventArgs) Handles AlertControl.AlertClick
        Try
            If Not ApplicationIsActivated() Then

                If Me.WindowState = FormWindowState.Minimized Then
                    Me.WindowState = FormWindowState.Normal
                End If
                Me.BringToFront()
            End If


            e.AlertForm.Close()
        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser - AlertControl_AlertClick, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Marks an alert as open and, when the application is in the background, presses the pin
    ''' button so the alert stays visible until the worker reacts.
    ''' </summary>
    Private Sub AlertControl_FormLoad(sender As Object, e As AlertFormLoadEventArgs) Handles AlertControl.FormLoad
        Me.isAlertActive = True
        If Not ApplicationIsActivated() Then


            e.Buttons.PinButton.SetDown(True)
        End If

    End Sub

    ''' <summary>
    ''' Clears the flag so the next new activity can raise an alert again.
    ''' </summary>
    Private Sub AlertControl_FormClosing(sender As Object, e As AlertFormClosingEventArgs) Handles AlertControl.FormClosing
        Me.isAlertActive = False
    End Sub

End Class
