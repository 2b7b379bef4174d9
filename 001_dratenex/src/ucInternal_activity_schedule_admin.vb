' Provides an admin control for listing, creating, editing and deleting internal activity
' schedules through the objwsAdmin web service. A schedule has one of three types. TIME uses a
' scheduling choice plus up to 12 clock times, AMOUNT uses a counter and a threshold, and
' TIME_FREQUENCY uses a frequency unit and a number of hours, with a start time for EACH_HOUR.
' cbxType_SelectedIndexChanged enables the input group for the chosen type, and the two save
' handlers validate only that type's inputs before sending every field to the service.
' btnEdit_Click copies the selected grid row into the inputs and sets Record_no, which switches
' btnSave on. Saving or deleting sets Record_no back to -1 and reloads the grid through
' get_schedules.
Imports Microsoft.Office.Interop.Excel
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Public Class ucInternal_activity_schedule_admin
    ''' <summary>
    ''' Each list pairs translated display text with the fixed code string used by the service and
    ''' the Select Case blocks; fill_lists rebuilds them and fill_comboboxes copies them into the
    ''' matching combo boxes.
    ''' </summary>
    Dim lstTypes As New List(Of TextToValue)
    Dim lstScheduling As New List(Of TextToValue)
    Dim lstCounters As New List(Of TextToValue)
    Dim lstFrequency As New List(Of TextToValue)
    ''' <summary>
    ''' Supplies grid column captions keyed by field name in get_schedules.
    ''' </summary>
    Dim tlTable As New Translate_Tables

    ''' <summary>
    ''' -1 means no stored schedule is loaded for editing; any other value is the record_no that
    ''' btnSave_Click updates and that btnDelete_Click prefers over the grid selection.
    ''' </summary>
    Dim selectedRecord_no As Integer = -1
    ''' <summary>
    ''' When True, fill_lists offers only the TIME type, so the amount and frequency groups can
    ''' never be enabled through cbxType.
    ''' </summary>
    Dim bolOnly_allow_time_input As Boolean = False

    ''' <summary>
    ''' Setting the property also reruns enable_buttons, so assigning -1 after a save or delete
    ''' switches btnSave off again.
    ''' </summary>
    Public Property Record_no() As Integer
        Get
            Return selectedRecord_no
        End Get
        Set(ByVal value As Integer)
            selectedRecord_no = value
            enable_buttons()
        End Set
    End Property

    ''' <summary>
    ''' Disables all three type-specific groups first, then loads translations, builds the lists and
    ''' combo boxes, and loads the grid. fill_comboboxes selects the first type, and the resulting
    ''' selection change runs cbxType_SelectedIndexChanged, which re-enables that type's group; TIME
    ''' is the first type in both list variants.
    ''' </summary>
    Public Sub New(ByVal only_allow_time As Boolean)
        ' This call is required by the designer.
        InitializeComponent()
        bolOnly_allow_time_input = only_allow_time

        ' Add any initialization after the InitializeComponent() call.
        time_enabled(False)
        amount_enabled(False)
        time_frequency_enabled(False)
        ' Must run before get_schedules, which reads captions from tlTable.
        tlTable.load_translation()
        translate()
        fill_lists()
        fill_comboboxes()
        get_schedules()
        enable_buttons()
    End Sub

    ''' <summary>
    ''' Only btnSave depends on the state, and it is enabled only while a record is loaded; the
    ''' other three buttons end up enabled in both branches.
    ''' </summary>
    Private Sub enable_buttons()
        Try
            If selectedRecord_no = -1 Then
                btnSave_new.Enabled = True
                btnSave.Enabled = False
                btnEdit.Enabled = True
                btnDelete.Enabled = True
            Else
                btnSave_new.Enabled = True
                btnSave.Enabled = True
                btnEdit.Enabled = True
                btnDelete.Enabled = True
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activity_schedule_admin - enable_buttons, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Sets every caption from tlFensavo.Tl by numeric text key; reset runs it again along with the
    ''' other setup steps.
    ''' </summary>
    Private Sub translate()
        gbxSchedule.Text = tlFensavo.Tl(4882)
        gbxTime.Text = tlFensavo.Tl(27)
        gbxAmount.Text = tlFensavo.Tl(4883)
        gbxFrequency.Text = tlFensavo.Tl(1006)
        gbxSchedule_list.Text = tlFensavo.Tl(4884)
        lblDescription_text.Text = tlFensavo.Tl(19)
        lblType_text.Text = tlFensavo.Tl(361)
        lblScheduling.Text = tlFensavo.Tl(4885)
        lblTime.Text = tlFensavo.Tl(27)
        lblCounter.Text = tlFensavo.Tl(1584)
        lblAmount_counter.Text = tlFensavo.Tl(4883)
        lblFrequency_start_time.Text = tlFensavo.Tl(51)
        lblTimer.Text = tlFensavo.Tl(4886)
        lblAmount_timer.Text = tlFensavo.Tl(4883)
        btnDelete.Text = tlFensavo.Tl(281)
        btnEdit.Text = tlFensavo.Tl(506)
        btnSave.Text = tlFensavo.Tl(169)
        btnSave_new.Text = tlFensavo.Tl(515)
    End Sub

    ''' <summary>
    ''' Loads all schedules for the current company into gcSchedules, or unbinds the grid when the
    ''' returned DataSet fails ds_is_valid. Column settings are applied after binding on every call,
    ''' so each reload keeps the internal columns hidden. Errors are only logged.
    ''' </summary>
    Private Sub get_schedules()
        Try
            Dim ds As DataSet = objwsAdmin.fensavo_get_internal_activity_schema(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then
                Dim dt As DataTable = ds.Tables(0)
                ' dt is the same table object as ds.Tables(0), so whatever
                ' convertFromLocalToDBTime does to dt is what gets bound on the next line.
                convertFromLocalToDBTime(dt)
                gcSchedules.DataSource = ds.Tables(0)
            Else
                gcSchedules.DataSource = Nothing
            End If

            ' Captions are looked up by the column's FieldName, but visibility is keyed by the
            ' column Name, so these checks depend on the grid's column names staying as they are.
            For Each col As GridColumn In gvSchedules.Columns
                col.Caption = tlTable.translate(col.FieldName)
                If col.Name = "colrecord_no" Then col.Visible = False
                If col.Name = "colcompany_id" Then col.Visible = False
                If col.Name = "collast_scheduled" Then col.Visible = False
                If col.Name = "colamount_last_scheduled" Then col.Visible = False
                If col.Name = "colnext_run_scheduled" Then col.Visible = False
                ' Only the clock part of time_start is displayed, which is the same HH:mm:ss form
                ' that InternalActivityTime shows in lbxTimes.
                If col.Name = "coltime_start" Then
                    col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                    col.DisplayFormat.FormatString = "HH:mm:ss"
                End If
            Next
        Catch ex As Exception
            logg("Exception in ucInternal_activity_schedule_admin - get_schedules, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the four option lists from scratch, so repeated calls through reset don't duplicate
    ''' entries. The Value strings are the codes that the save handlers send and that btnEdit_Click
    ''' matches against grid data, so they have to agree with the stored codes.
    ''' </summary>
    Private Sub fill_lists()
        'Type
        lstTypes.Clear()
        ' With only time input allowed, TIME is the single type offered.
        If bolOnly_allow_time_input Then
            lstTypes.Add(New TextToValue(tlFensavo.Tl(27), "TIME"))
        Else
            lstTypes.Add(New TextToValue(tlFensavo.Tl(27), "TIME"))
            lstTypes.Add(New TextToValue(tlFensavo.Tl(4883), "AMOUNT"))
            lstTypes.Add(New TextToValue(tlFensavo.Tl(1006), "TIME_FREQUENCY"))
        End If

        'Scheduling
        lstScheduling.Clear()
        lstScheduling.Add(New TextToValue(tlFensavo.Tl(1837), "monday"))
        lstScheduling.Add(New TextToValue(tlFensavo.Tl(1838), "tuesday"))
        lstScheduling.Add(New TextToValue(tlFensavo.Tl(1839), "wednesday"))
        lstScheduling.Add(New TextToValue(tlFensavo.Tl(1840), "thursday"))
        lstScheduling.Add(New TextToValue(tlFensavo.Tl(1841), "friday"))
        lstScheduling.Add(New TextToValue(tlFensavo.Tl(1842), "saturday"))
        lstScheduling.Add(New TextToValue(tlFensavo.Tl(1843), "sunday"))
        lstScheduling.Add(New TextToValue(tlFensavo.Tl(1993), "first_day_of_month"))
        lstScheduling.Add(New TextToValue(tlFensavo.Tl(4909), "monday_to_friday"))
        lstScheduling.Add(New TextToValue(tlFensavo.Tl(1039), "daily"))

        lstScheduling.Add(New TextToValue(tlFensavo.Tl(5259), "first_monday_of_month"))
        lstScheduling.Add(New TextToValue(tlFensavo.Tl(5260), "first_tuesday_of_month"))
        lstScheduling.Add(New TextToValue(tlFensavo.Tl(5261), "first_wednesday_of_month"))
        lstScheduling.Add(New TextToValue(tlFensavo.Tl(5262), "first_thursday_of_month"))
        lstScheduling.Add(New TextToValue(tlFensavo.Tl(5263), "first_friday_of_month"))
        lstScheduling.Add(New TextToValue(tlFensavo.Tl(5264), "first_saturday_of_month"))
        lstScheduling.Add(New TextToValue(tlFensavo.Tl(5265), "first_sunday_of_month"))
        lstScheduling.Add(New TextToValue(tlFensavo.Tl(5266), "last_monday_of_month"))
        lstScheduling.Add(New TextToValue(tlFensavo.Tl(5267), "last_tuesday_of_month"))
        lstScheduling.Add(New TextToValue(tlFensavo.Tl(5268), "last_wednesday_of_month"))
        lstScheduling.Add(New TextToValue(tlFensavo.Tl(5269), "last_thursday_of_month"))
        lstScheduling.Add(New TextToValue(tlFensavo.Tl(5270), "last_friday_of_month"))
        lstScheduling.Add(New TextToValue(tlFensavo.Tl(5271), "last_saturday_of_month"))
        lstScheduling.Add(New TextToValue(tlFensavo.Tl(5272), "last_sunday_of_month"))

        'Counters
        lstCounters.Clear()
        lstCounters.Add(New TextToValue(tlFensavo.Tl(80), "CYCLE"))
        lstCounters.Add(New TextToValue(tlFensavo.Tl(1282), "GOOD_QTY"))

        'Frequency
        lstFrequency.Clear()
        ' Of these frequency units, only EACH_HOUR also uses a start time, as
        ' cbxFrequency_SelectedIndexChanged and the save handlers show.
        lstFrequency.Add(New TextToValue(tlFensavo.Tl(4910), "RUN_HOUR"))
        lstFrequency.Add(New TextToValue(tlFensavo.Tl(4911), "CALENDAR_HOUR"))
        lstFrequency.Add(New TextToValue(tlFensavo.Tl(4912), "EACH_HOUR"))
    End Sub

    ''' <summary>
    ''' Items are the TextToValue objects themselves, so each box shows their ToString text while
    ''' the handlers read .Value from SelectedItem. The first entry is selected whenever a list is
    ''' non-empty, so each box starts with a selection instead of Nothing.
    ''' </summary>
    Private Sub fill_comboboxes()
        'Type
        cbxType.Items.Clear()
        For Each txt_to_val As TextToValue In lstTypes
            cbxType.Items.Add(txt_to_val)
        Next
        If cbxType.Items.Count > 0 Then cbxType.SelectedIndex = 0

        'Scheduling
        cbxScheduling.Items.Clear()
        For Each txt_to_val As TextToValue In lstScheduling
            cbxScheduling.Items.Add(txt_to_val)
        Next
        If cbxScheduling.Items.Count > 0 Then cbxScheduling.SelectedIndex = 0

        'Counters
        cbxCounters.Items.Clear()
        For Each txt_to_val As TextToValue In lstCounters
            cbxCounters.Items.Add(txt_to_val)
        Next
        If cbxCounters.Items.Count > 0 Then cbxCounters.SelectedIndex = 0

        'Frequency
        cbxFrequency.Items.Clear()
        For Each txt_to_val As TextToValue In lstFrequency
            cbxFrequency.Items.Add(txt_to_val)
        Next
        If cbxFrequency.Items.Count > 0 Then cbxFrequency.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Enables the input group belonging to the selected type and disables the other two; a Value
    ''' outside the three cases leaves all groups as they were.
    ''' </summary>
    Private Sub cbxType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxType.SelectedIndexChanged
        Try
            Dim txt_to_val As TextToValue = cbxType.SelectedItem
            If txt_to_val IsNot Nothing Then
                Select Case txt_to_val.Value
                    Case "TIME"
                        time_enabled(True)
                        amount_enabled(False)
                        time_frequency_enabled(False)
                    Case "AMOUNT"
                        time_enabled(False)
                        amount_enabled(True)
                        time_frequency_enabled(False)
                    Case "TIME_FREQUENCY"
                        time_enabled(False)
                        amount_enabled(False)
                        time_frequency_enabled(True)
                End Select
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activity_schedule_admin - cbxType_SelectedIndexChanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Each *_enabled helper toggles one type's group box together with the controls inside it.
    ''' </summary>
    Private Sub time_enabled(ByVal enabled As Boolean)
        gbxTime.Enabled = enabled
        cbxScheduling.Enabled = enabled
        dtpTime.Enabled = enabled
    End Sub

    Private Sub amount_enabled(ByVal enabled As Boolean)
        gbxAmount.Enabled = enabled
        cbxCounters.Enabled = enabled
        tbxAmount.Enabled = enabled
    End Sub

    Private Sub time_frequency_enabled(ByVal enabled As Boolean)
        gbxFrequency.Enabled = enabled
        cbxFrequency.Enabled = enabled
        tbxAmount_frequency.Enabled = enabled
    End Sub

    ''' <summary>
    ''' Creates a new schedule. Input is checked in a fixed order: description, then type, then only
    ''' the fields of the chosen type. The first failure shows a message and returns without calling
    ''' the service.
    ''' </summary>
    Private Sub btnSave_new_Click(sender As Object, e As EventArgs) Handles btnSave_new.Click
        Try
            If String.IsNullOrEmpty(tbxDescription.Text) Then
                MsgBox(tlFensavo.Tl(4913) + ".", vbExclamation, tlFensavo.Tl(515))
                Exit Sub
            End If

            Dim type As TextToValue = cbxType.SelectedItem
            If type Is Nothing Then
                MsgBox(tlFensavo.Tl(4914) + ".", vbExclamation, tlFensavo.Tl(515))
                Exit Sub
            End If

            'Get input
            Dim txt_to_val As TextToValue = cbxType.SelectedItem
            Dim times As New List(Of String)
            Dim txt_to_val_frequency As TextToValue = cbxFrequency.SelectedItem
            Dim txt_to_val_counter As TextToValue = cbxCounters.SelectedItem
            Dim txt_to_val_scheduling As TextToValue = cbxScheduling.SelectedItem
            Dim amount_counter As Double
            Dim amount_frequency As Double

            ' Empty or unparsable text yields -1, which the AMOUNT branch rejects; for the other
            ' types this -1 is still passed to the service as the counter amount.
            Try
                amount_counter = Double.Parse(tbxAmount.Text)
            Catch ex As Exception
                amount_counter = -1
            End Try

            ' Hours are converted to seconds, e.g. 1.5 becomes 1.5 * 60 * 60 = 5400, and
            ' btnEdit_Click divides by 3600 to show 1.5 again. Empty or unparsable text gives -1,
            ' which is not multiplied.
            Try
                amount_frequency = Double.Parse(tbxAmount_frequency.Text)
                amount_frequency = amount_frequency * 60 * 60
            Catch ex As Exception
                amount_frequency = -1
            End Try

            If txt_to_val IsNot Nothing Then
                Select Case txt_to_val.Value
                    Case "TIME"
                        If cbxScheduling.SelectedItem Is Nothing Then
                            MsgBox(tlFensavo.Tl(4915) + ".", vbExclamation, tlFensavo.Tl(515))
                            Exit Sub
                        End If
                        If lbxTimes.Items.Count = 0 Then
                            MsgBox(tlFensavo.Tl(4916) + " " + tlFensavo.Tl(4917) + ".", vbExclamation, tlFensavo.Tl(169))
                            Exit Sub
                        End If
                        ' Each list entry is sent as a full yyyy-MM-dd HH:mm:ss string; entries
                        ' holding DateTime.MinValue are skipped, so times can be shorter than
                        ' lbxTimes.
                        For Each time_var As InternalActivityTime In lbxTimes.Items
                            If time_var IsNot Nothing Then
                                If time_var.time <> DateTime.MinValue Then
                                    times.Add(time_var.time.ToString("yyyy-MM-dd HH:mm:ss"))
                                End If
                            End If
                        Next
                    ' AMOUNT adds nothing to times. Empty text gets its own message before the
                    ' parse result is checked.
                    Case "AMOUNT"
                        If cbxCounters.SelectedItem Is Nothing Then
                            MsgBox(tlFensavo.Tl(4918) + ".", vbExclamation, tlFensavo.Tl(515))
                            Exit Sub
                        End If
                        If String.IsNullOrEmpty(tbxAmount.Text) Then
                            MsgBox(tlFensavo.Tl(4919) + ".", vbExclamation, tlFensavo.Tl(515))
                            Exit Sub
                        End If
                        If amount_counter = -1 Then
                            MsgBox(tbxAmount.Text & " " + tlFensavo.Tl(4920) + ".", vbExclamation, tlFensavo.Tl(515))
                            Exit Sub
                        End If
                    Case "TIME_FREQUENCY"
                        If cbxFrequency.SelectedItem Is Nothing Then
                            MsgBox(tlFensavo.Tl(4921) + ".", vbExclamation, tlFensavo.Tl(515))
                            Exit Sub
                        End If
                        If String.IsNullOrEmpty(tbxAmount_frequency.Text) Then
                            MsgBox(tlFensavo.Tl(4922) + ".", vbExclamation, tlFensavo.Tl(515))
                            Exit Sub
                        End If
                        If amount_frequency = -1 Then
                            MsgBox(tbxAmount_frequency.Text & " " + tlFensavo.Tl(4923) + ".", vbExclamation, tlFensavo.Tl(515))
                            Exit Sub
                        End If
                        ' Only EACH_HOUR sends a start time, as the single element of times; the
                        ' other frequency units send an empty array.
                        If txt_to_val_frequency.Value = "EACH_HOUR" Then times.Add(dtpFrequency_start_time.Value.ToString("yyyy-MM-dd HH:mm:ss"))
                End Select
            End If

            ' Values for every type go to the service whatever type is chosen, so unused ones
            ' arrive as the current combo selection or -1. On success the inputs are cleared and
            ' the grid reloaded, while Record_no is left unchanged.
            objwsAdmin.fensavo_create_internal_activity_schema_15_2_85(StrCompany_id, StrCompany_key, tbxDescription.Text, type.Value, IIf(txt_to_val_scheduling IsNot Nothing, txt_to_val_scheduling.Value, ""), IIf(txt_to_val_frequency IsNot Nothing, txt_to_val_frequency.Value, ""), amount_frequency, IIf(txt_to_val_counter IsNot Nothing, txt_to_val_counter.Value, ""), amount_counter, times.ToArray)
            clear_input()
            get_schedules()
        Catch ex As Exception
            ' Any exception, including one from the service call, is logged and reported with a
            ' generic failure message; the inputs are kept for another try.
            logg("Exception in ucInternal_activity_schedule_admin - btnSave_new_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(4924) & ". " + tlFensavo.Tl(2060) + ".", vbCritical, tlFensavo.Tl(515))
        End Try
    End Sub

    ''' <summary>
    ''' Public entry point that reinitialises the control. It clears the inputs and reruns the
    ''' constructor's setup steps, except disabling the groups and loading translations. Record_no
    ''' is not reset, so an edit in progress keeps btnSave enabled.
    ''' </summary>
    Sub reset()
        Try
            clear_input()
            translate()
            fill_lists()
            fill_comboboxes()
            get_schedules()
            enable_buttons()
        Catch ex As Exception
            logg("Exception in ucInternal_activity_schedule_admin - reset, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Empties all inputs and reselects the first entry of each combo box. It does not touch
    ''' Record_no, so callers that finish an edit reset that value separately.
    ''' </summary>
    Private Sub clear_input()
        Try
            lbxTimes.Items.Clear()
            tbxDescription.Text = ""
            dtpTime.Value = Now
            dtpFrequency_start_time.Value = Now
            tbxAmount.Text = ""
            tbxAmount_frequency.Text = ""

            If cbxType.Items.Count > 0 Then cbxType.SelectedIndex = 0
            If cbxCounters.Items.Count > 0 Then cbxCounters.SelectedIndex = 0
            If cbxFrequency.Items.Count > 0 Then cbxFrequency.SelectedIndex = 0
            If cbxScheduling.Items.Count > 0 Then cbxScheduling.SelectedIndex = 0
        Catch ex As Exception
            logg("Exception in ucInternal_activity_schedule_admin - clear_input, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Updates the schedule loaded by btnEdit_Click, using the same validation and value
    ''' preparation as btnSave_new_Click; message titles use the save caption instead of the
    ''' save-new one.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            If Record_no <> -1 Then
                If String.IsNullOrEmpty(tbxDescription.Text) Then
                    MsgBox(tlFensavo.Tl(4913) + ".", vbExclamation, tlFensavo.Tl(169))
                    Exit Sub
                End If

                Dim type As TextToValue = cbxType.SelectedItem
                If type Is Nothing Then
                    MsgBox(tlFensavo.Tl(4914) + ".", vbExclamation, tlFensavo.Tl(169))
                    Exit Sub
                End If

                'Get input
                Dim txt_to_val As TextToValue = cbxType.SelectedItem
                Dim times As New List(Of String)
                Dim txt_to_val_frequency As TextToValue = cbxFrequency.SelectedItem
                Dim txt_to_val_counter As TextToValue = cbxCounters.SelectedItem
                Dim txt_to_val_scheduling As TextToValue = cbxScheduling.SelectedItem
                Dim amount_counter As Double
                Dim amount_frequency As Double

                Try
                    amount_counter = Double.Parse(tbxAmount.Text)
                Catch ex As Exception
                    amount_counter = -1
                End Try

                Try
                    amount_frequency = Double.Parse(tbxAmount_frequency.Text)
                    amount_frequency = amount_frequency * 60 * 60
                Catch ex As Exception
                    amount_frequency = -1
                End Try

                If txt_to_val IsNot Nothing Then
                    Select Case txt_to_val.Value
                        Case "TIME"
                            If cbxScheduling.SelectedItem Is Nothing Then
                                MsgBox(tlFensavo.Tl(4915) + ".", vbExclamation, tlFensavo.Tl(169))
                                Exit Sub
                            End If
                            If lbxTimes.Items.Count = 0 Then
                                MsgBox(tlFensavo.Tl(4916) + " " + tlFensavo.Tl(4917) + ".", vbExclamation, tlFensavo.Tl(169))
                                Exit Sub
                            End If
                            For Each time_var As InternalActivityTime In lbxTimes.Items
                                If time_var IsNot Nothing Then
                                    If time_var.time <> DateTime.MinValue Then
                                        times.Add(time_var.time.ToString("yyyy-MM-dd HH:mm:ss"))
                                    End If
                                End If
                            Next
                        Case "AMOUNT"
                            If cbxCounters.SelectedItem Is Nothing Then
                                MsgBox(tlFensavo.Tl(4918) + ".", vbExclamation, tlFensavo.Tl(169))
                                Exit Sub
                            End If
                            If String.IsNullOrEmpty(tbxAmount.Text) Then
                                MsgBox(tlFensavo.Tl(4919) + ".", vbExclamation, tlFensavo.Tl(169))
                                Exit Sub
                            End If
                            If amount_counter = -1 Then
                                MsgBox(tbxAmount.Text & " " + tlFensavo.Tl(4920) + ".", vbExclamation, tlFensavo.Tl(169))
                                Exit Sub
                            End If
                        Case "TIME_FREQUENCY"
                            If cbxFrequency.SelectedItem Is Nothing Then
                                MsgBox(tlFensavo.Tl(4921) + ".", vbExclamation, tlFensavo.Tl(169))
                                Exit Sub
                            End If
                            If String.IsNullOrEmpty(tbxAmount_frequency.Text) Then
                                MsgBox(tlFensavo.Tl(4922) + ".", vbExclamation, tlFensavo.Tl(169))
                                Exit Sub
                            End If
                            If amount_frequency = -1 Then
                                MsgBox(tbxAmount_frequency.Text & " " + tlFensavo.Tl(4923) + ".", vbExclamation, tlFensavo.Tl(169))
                                Exit Sub
                            End If
                            If txt_to_val_frequency.Value = "EACH_HOUR" Then times.Add(dtpFrequency_start_time.Value.ToString("yyyy-MM-dd HH:mm:ss"))
                    End Select
                End If

                ' Sends Record_no as the key. After the update succeeds, the inputs are cleared,
                ' the grid is reloaded and Record_no is set to -1, which disables btnSave again.
                objwsAdmin.fensavo_update_internal_activity_schema_in_admin_15_2_85(StrCompany_id, StrCompany_key, Record_no, tbxDescription.Text, type.Value, IIf(txt_to_val_scheduling IsNot Nothing, txt_to_val_scheduling.Value, ""), IIf(txt_to_val_frequency IsNot Nothing, txt_to_val_frequency.Value, ""), amount_frequency, IIf(txt_to_val_counter IsNot Nothing, txt_to_val_counter.Value, ""), amount_counter, times.ToArray)
                clear_input()
                get_schedules()
                Record_no = -1
            Else
                ' Reached only without a loaded record, a state in which enable_buttons keeps
                ' btnSave disabled.
                MsgBox(tlFensavo.Tl(4925) + ".", vbInformation, tlFensavo.Tl(169))
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activity_schedule_admin - btnUpdate_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Deletes one schedule after a Yes/No confirmation showing its description. A record loaded
    ''' for editing takes priority over the grid selection. Otherwise the first selected grid row is
    ''' used, where a DBNull record_no becomes -1 and a DBNull description becomes an empty string.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            Dim id As Integer
            Dim description As String
            If Record_no <> -1 Then
                id = Record_no
                description = tbxDescription.Text
            ElseIf gvSchedules.SelectedRowsCount > 0 Then
                ' With several rows selected, only the first index from GetSelectedRows is used.
                Dim row As Integer = gvSchedules.GetSelectedRows()(0)
                id = IIf(IsDBNull(gvSchedules.GetRowCellValue(row, "record_no")), -1, gvSchedules.GetRowCellValue(row, "record_no"))
                description = IIf(IsDBNull(gvSchedules.GetRowCellValue(row, "description")), "", gvSchedules.GetRowCellValue(row, "description"))
            Else
                MsgBox(tlFensavo.Tl(4926) + ".", MsgBoxStyle.Information, tlFensavo.Tl(281))
                Exit Sub
            End If

            If MsgBox(tlFensavo.Tl(2380) & " " & description & "?", MsgBoxStyle.YesNo, tlFensavo.Tl(281)) = MsgBoxResult.Yes Then
                ' Answering No exits before any state change; after the call, the inputs are
                ' cleared and Record_no is reset, even when the id came from the grid.
                objwsAdmin.fensavo_delete_internal_activity_schema(StrCompany_id, StrCompany_key, id)
            Else : Exit Sub
            End If
            clear_input()
            Record_no = -1
            get_schedules()
        Catch ex As Exception
            logg("Exception in ucInternal_activity_schedule_admin - btnDelete_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the one selected grid row into the inputs for editing; zero or several selected rows
    ''' show a message instead. Record_no is assigned first, which enables btnSave through the
    ''' property setter.
    ''' </summary>
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            If gvSchedules.SelectedRowsCount = 1 Then
                Dim row As Integer = gvSchedules.GetSelectedRows()(0)

                'db fields
                Record_no = IIf(IsDBNull(gvSchedules.GetRowCellValue(row, "record_no")), -1, gvSchedules.GetRowCellValue(row, "record_no"))
                Dim description As String = IIf(IsDBNull(gvSchedules.GetRowCellValue(row, "description")), "", gvSchedules.GetRowCellValue(row, "description"))
                ' type, time_type, amount_type and time_frequency_unit hold the code strings from
                ' fill_lists and are assigned to SelectedItem below.
                Dim type As String = IIf(IsDBNull(gvSchedules.GetRowCellValue(row, "type")), "", gvSchedules.GetRowCellValue(row, "type"))
                Dim time_type As String = IIf(IsDBNull(gvSchedules.GetRowCellValue(row, "time_type")), "", gvSchedules.GetRowCellValue(row, "time_type"))
                Dim time_frequency_unit As String = IIf(IsDBNull(gvSchedules.GetRowCellValue(row, "time_frequency_unit")), "", gvSchedules.GetRowCellValue(row, "time_frequency_unit"))
                Dim time_frequency_amount As String = IIf(IsDBNull(gvSchedules.GetRowCellValue(row, "time_frequency_amount")), "", gvSchedules.GetRowCellValue(row, "time_frequency_amount"))
                Dim amount_type As String = IIf(IsDBNull(gvSchedules.GetRowCellValue(row, "amount_type")), "", gvSchedules.GetRowCellValue(row, "amount_type"))
                Dim amount_amount As String = IIf(IsDBNull(gvSchedules.GetRowCellValue(row, "amount_amount")), "", gvSchedules.GetRowCellValue(row, "amount_amount"))
                Dim time_start As String = IIf(IsDBNull(gvSchedules.GetRowCellValue(row, "time_start")), "", gvSchedules.GetRowCellValue(row, "time_start"))
                Dim times As New List(Of DateTime)

                ' Collects up to 12 stored start times, time_start through time_start_12, skipping
                ' DBNull; this matches the 12-entry cap in btnAdd_time_Click.
                If Not IsDBNull(gvSchedules.GetRowCellValue(row, "time_start")) Then times.Add(gvSchedules.GetRowCellValue(row, "time_start"))
                If Not IsDBNull(gvSchedules.GetRowCellValue(row, "time_start_2")) Then times.Add(gvSchedules.GetRowCellValue(row, "time_start_2"))
                If Not IsDBNull(gvSchedules.GetRowCellValue(row, "time_start_3")) Then times.Add(gvSchedules.GetRowCellValue(row, "time_start_3"))
                If Not IsDBNull(gvSchedules.GetRowCellValue(row, "time_start_4")) Then times.Add(gvSchedules.GetRowCellValue(row, "time_start_4"))
                If Not IsDBNull(gvSchedules.GetRowCellValue(row, "time_start_5")) Then times.Add(gvSchedules.GetRowCellValue(row, "time_start_5"))
                If Not IsDBNull(gvSchedules.GetRowCellValue(row, "time_start_6")) Then times.Add(gvSchedules.GetRowCellValue(row, "time_start_6"))
                If Not IsDBNull(gvSchedules.GetRowCellValue(row, "time_start_7")) Then times.Add(gvSchedules.GetRowCellValue(row, "time_start_7"))
                If Not IsDBNull(gvSchedules.GetRowCellValue(row, "time_start_8")) Then times.Add(gvSchedules.GetRowCellValue(row, "time_start_8"))
                If Not IsDBNull(gvSchedules.GetRowCellValue(row, "time_start_9")) Then times.Add(gvSchedules.GetRowCellValue(row, "time_start_9"))
                If Not IsDBNull(gvSchedules.GetRowCellValue(row, "time_start_10")) Then times.Add(gvSchedules.GetRowCellValue(row, "time_start_10"))
                If Not IsDBNull(gvSchedules.GetRowCellValue(row, "time_start_11")) Then times.Add(gvSchedules.GetRowCellValue(row, "time_start_11"))
                If Not IsDBNull(gvSchedules.GetRowCellValue(row, "time_start_12")) Then times.Add(gvSchedules.GetRowCellValue(row, "time_start_12"))

                'fields
                lbxTimes.Items.Clear()
                tbxDescription.Text = description
                ' Only the code string is assigned here; TextToValue.Equals is what lets it
                ' compare equal to the item that has that Value.
                cbxType.SelectedItem = type
                cbxScheduling.SelectedItem = time_type
                dtpTime.Value = Now
                dtpFrequency_start_time.Value = Now

                ' Only TIME fills lbxTimes, and only TIME_FREQUENCY restores the start picker;
                ' when time_start fails to parse, the picker falls back to the current time.
                ' AMOUNT leaves both pickers at Now.
                Select Case type
                    Case "TIME"
                        Try
                            dtpTime.Value = Now
                            For Each time_var As DateTime In times
                                If time_var <> DateTime.MinValue Then lbxTimes.Items.Add(New InternalActivityTime(time_var))
                            Next
                            ' dtpTime shows the first stored time, while lbxTimes lists every
                            ' stored time.
                            dtpTime.Value = DateTime.Parse(time_start)
                        Catch ex As Exception
                            dtpTime.Value = Now
                        End Try
                    Case "TIME_FREQUENCY"
                        Try
                            dtpFrequency_start_time.Value = DateTime.Parse(time_start)
                        Catch ex As Exception
                            dtpFrequency_start_time.Value = Now
                        End Try
                End Select

                ' A stored amount of -1 is shown as an empty box, which is the same -1 the save
                ' handlers send for empty or unparsable text.
                cbxCounters.SelectedItem = amount_type
                If amount_amount = -1 Then
                    tbxAmount.Text = ""
                Else
                    tbxAmount.Text = amount_amount
                End If

                cbxFrequency.SelectedItem = time_frequency_unit
                ' Stored frequency amounts are seconds, and a negative value is shown as empty;
                ' e.g. 7200 is shown as 7200 / 3600 = 2 hours.
                If time_frequency_amount < 0 Then
                    tbxAmount_frequency.Text = ""
                Else
                    tbxAmount_frequency.Text = time_frequency_amount / (60 * 60)
                End If
            Else
                MsgBox(tlFensavo.Tl(4927) + ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(506))
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activity_schedule_admin - btnEdit_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' The start time picker is editable only for EACH_HOUR, the only unit for which the save
    ''' handlers send dtpFrequency_start_time.
    ''' </summary>
    Private Sub cbxFrequency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxFrequency.SelectedIndexChanged
        Try
            Dim selected_text_to_value As TextToValue = cbxFrequency.SelectedItem
            If selected_text_to_value IsNot Nothing Then
                If selected_text_to_value.Value = "EACH_HOUR" Then
                    dtpFrequency_start_time.Enabled = True
                Else
                    dtpFrequency_start_time.Enabled = False
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activity_schedule_admin - cbxFrequency_SelectedIndexChanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Adds the picker's time to lbxTimes, up to 12 entries to match the 12 stored time columns.
    ''' Duplicates are compared by clock text through InternalActivityTime.Equals, so once 08:30:00
    ''' is listed, 08:30:00 on any other date is ignored without a message.
    ''' </summary>
    Private Sub btnAdd_time_Click(sender As Object, e As EventArgs) Handles btnAdd_time.Click
        Try
            If lbxTimes.Items.Count < 12 Then
                Dim swp_time As New InternalActivityTime(dtpTime.Value)
                If Not lbxTimes.Items.Contains(swp_time) Then
                    lbxTimes.Items.Add(swp_time)
                End If
            Else
                MsgBox(tlFensavo.Tl(2813), MsgBoxStyle.Information, tlFensavo.Tl(898))
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activity_schedule_admin - btnAdd_time_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Removes only the selected entry and does nothing when none is selected.
    ''' </summary>
    Private Sub btnRemove_time_Click(sender As Object, e As EventArgs) Handles btnRemove_time.Click
        Try
            If lbxTimes.SelectedItem IsNot Nothing Then
                lbxTimes.Items.Remove(lbxTimes.SelectedItem)
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activity_schedule_admin - btnRemove_time_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    'classes
    Private Class TextToValue
        ''' <summary>
        ''' Holds the display text and the code string behind one combo box entry; ToString returns
        ''' Text, so the box shows the translated text.
        ''' </summary>
        Public Text As String
        Public Value As String

        Public Sub New(ByVal text As String, ByVal value As String)
            Me.Text = text
            Me.Value = value
        End Sub

        Public Overrides Function ToString() As String
            Return Text
        End Function

        ''' <summary>
        ''' Returns True when the other object's ToString equals Value, so a plain code string such
        ''' as "TIME" matches the entry built with Value "TIME"; otherwise the base reference
        ''' equality decides.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            If obj.ToString.Equals(Me.Value) Then Return True
            Return MyBase.Equals(obj)
        End Function
    End Class

    Private Class InternalActivityTime
        ''' <summary>
        ''' Wraps a DateTime for lbxTimes. It is shown and compared as HH:mm:ss, so the date part
        ''' plays no role in display or in duplicate checks, though the save handlers send the full
        ''' date-time.
        ''' </summary>
        Public time As DateTime

        Public Sub New(ByVal time As DateTime)
            Me.time = time
        End Sub

        Public Overrides Function ToString() As String
            Return time.ToString("HH:mm:ss")
        End Function

        ''' <summary>
        ''' Nothing never matches; any other object matches when its ToString equals this HH:mm:ss
        ''' text, so a plain string "08:30:00" matches an entry holding 08:30:00 on any date.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            If obj Is Nothing Then Return False
            Return ToString.Equals(obj.ToString)
        End Function
    End Class
End Class
