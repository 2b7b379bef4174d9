' Runs an admin screen for rules that tie a production event (work order start or stop, finished
' internal activity, and others) to a machine, part, tool, part type and internal activity. Load
' fills the combo boxes from the admin and general web services and binds the fetched rule table
' to a DevExpress grid through a DataView. The Filter button narrows that view by part and tool
' text. Edit copies the first selected grid row into the combo boxes and stores its record_no,
' which is what lets Save update that rule. Save new creates a rule from the same fields. Delete
' removes the selected rule, and every successful change clears the form and reloads the grid.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Public Class ucInternal_activity_events_admin

    'Private vars
    Private intSelected_record_no As Integer
    ''' <summary>
    ''' Points to the view over the most recently fetched table. Each reload builds a new view, and
    ''' apply_filter is run on it before binding, so the filter text survives saves and deletes.
    ''' </summary>
    Private dvData_view As DataView
    Private ttTranslate_Table As Translate_Tables = New Translate_Tables()
    ''' <summary>
    ''' Created in Load before the first grid load, because load_internal_activity_events passes it
    ''' to restore_xml_settings.
    ''' </summary>
    Private lhLayout_handler As Layout_Handler

    ''' <summary>
    ''' The order matters: the layout handler must exist before the grid is loaded, and translations
    ''' must be loaded before column captions are set. The combo boxes are filled before the grid,
    ''' and filling cbxEvents raises its selection handler, which sets the initial enabled state of
    ''' the dependent controls.
    ''' </summary>
    Private Sub ucInternal_activity_events_admin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            'Setup the layout handling
            lhLayout_handler = New Layout_Handler(gcGrid)
            lhLayout_handler.Owner = usFensavo.Username
            lhLayout_handler.function_name = "admin_internal_activity_events"
            lhLayout_handler.custom_overview_menu_name = "table"

            'Translate the form
            translate_form()

            'Load comboboxes
            load_comboboxes()

            'Make sure the active checkbox is checked
            cbxActive.Checked = True

            'Load the internal activity events
            load_internal_activity_events()

        Catch ex As Exception
            logg("Exception in ucInternal_activity_events_admin - Load, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the editor and empties both filter boxes. The grid's RowFilter is not changed here;
    ''' the empty filter takes effect on the next apply_filter, which also runs inside every reload.
    ''' </summary>
    Public Sub reset()
        clear_fields()

        tbxFilter_part_no.Text = ""
        tbxFilter_tool_id.Text = ""
    End Sub

    ''' <summary>
    ''' Each combo is moved to index 0 only when it has items, because a loader that failed before
    ''' adding its placeholder can leave a combo empty. In the loaded combos, index 0 is the "all",
    ''' "-1" or "source" placeholder, except for cbxEvents, where it is the finishedIA event.
    ''' </summary>
    Private Sub clear_fields()
        Try
            'Reset the combobox selections
            If Me.cbxPart_no.Items.Count > 0 Then
                cbxPart_no.SelectedIndex = 0
            End If

            cbxActive.Checked = True

            If cbxEvents.Items.Count > 0 Then
                cbxEvents.SelectedIndex = 0
            End If

            If cbxInternal_activity.Items.Count > 0 Then
                cbxInternal_activity.SelectedIndex = 0
            End If

            If cbxEvent_internal_activity.Items.Count > 0 Then
                cbxEvent_internal_activity.SelectedIndex = 0
            End If

            If cbxMachine.Items.Count > 0 Then
                cbxMachine.SelectedIndex = 0
            End If

            If cbxTo_machine.Items.Count > 0 Then
                cbxTo_machine.SelectedIndex = 0
            End If

            If cbxTool_id.Items.Count > 0 Then
                cbxTool_id.SelectedIndex = 0
            End If

            If cbxPart_type.Items.Count > 0 Then
                cbxPart_type.SelectedIndex = 0
            End If

            ' Dropping the stored record and disabling Save means that only a new Edit can make
            ' Save usable again.
            intSelected_record_no = -1
            btnSave.Enabled = False

            cbxInherit_timestamp.Checked = False
            nudMin_time_between_creation.Value = 0

            If cbxTool_status.Items.Count > 0 Then
                cbxTool_status.SelectedIndex = 0
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activity_events_admin - clear_fields, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The per-user translation table is loaded here first because load_internal_activity_events
    ''' later uses it to caption the grid columns. Editor labels get a trailing colon; the filter
    ''' labels use the same texts without one.
    ''' </summary>
    Private Sub translate_form()
        'load translation for this user control
        Call ttTranslate_Table.load_translation()

        ' --------------- group box name -----------
        gbxInternal_activity.Text = tlFensavo.Tl(2865)
        gbxInternal_activity_list.Text = tlFensavo.Tl(2866)

        ' --------------- label text -----------
        lblPart_no.Text = tlFensavo.Tl(1594) & ":"
        lblPart_number_filter.Text = tlFensavo.Tl(1594)
        lblActive.Text = tlFensavo.Tl(786) & ":"
        lblEvent.Text = tlFensavo.Tl(2863) & ":"
        lblInternal_activity.Text = tlFensavo.Tl(2864) & ":"
        lblMachine_id.Text = tlFensavo.Tl(1) & ":"
        lblTool_id.Text = tlFensavo.Tl(496) & ":"
        lblTool_id_filter.Text = tlFensavo.Tl(496)
        lblEvent_internal_activity.Text = tlFensavo.Tl(3360) & ":"
        lblPart_type.Text = tlFensavo.Tl(2965) & ":"
        lblMin_time_between_creation.Text = tlFensavo.Tl(3973) & ":"
        lblTo_machine.Text = tlFensavo.Tl(4474) & ":"

        ' --------------- button text -----------
        btnDelete.Text = tlFensavo.Tl(281)
        btnEdit.Text = tlFensavo.Tl(506)
        btnFilter.Text = tlFensavo.Tl(1378)
        btnSave.Text = tlFensavo.Tl(169)
        btnSave_new.Text = tlFensavo.Tl(515)

        ' --------------- rest text ----------
        lblTool_status.Text = tlFensavo.Tl(4358)
        lblInherit_timestamp.Text = tlFensavo.Tl(4477)

    End Sub

    ''' <summary>
    ''' Builds a DataView RowFilter expression from the two filter boxes. Single quotes are doubled
    ''' so that they stay inside the quoted literal. For example, part text AB'1 with tool text T5
    ''' gives: part_no like '%AB''1%' and tool_id like '%T5%'.
    ''' </summary>
    Private Sub apply_filter()
        Try
            Dim strFilter As String = Nothing

            Dim strPart_no As String = tbxFilter_part_no.Text.Replace("'", "''")
            Dim strTool_id As String = tbxFilter_tool_id.Text.Replace("'", "''")

            ' The four combinations are part only, tool only, both joined with "and", or neither.
            ' When both boxes are empty the filter stays Nothing, which removes any existing row
            ' filter.
            If Not String.IsNullOrEmpty(strPart_no) Then
                strFilter = "part_no like '%" & strPart_no & "%'"
                If Not String.IsNullOrEmpty(strTool_id) Then
                    strFilter = strFilter & " and tool_id like '%" & strTool_id & "%'"
                End If
            ElseIf Not String.IsNullOrEmpty(strTool_id) Then
                strFilter = "tool_id like '%" & strTool_id & "%'"
            End If


            ' Guards against a Filter click before any data has been loaded.
            If Not dvData_view Is Nothing Then
                dvData_view.RowFilter = strFilter
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activity_events_admin - apply_filter, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fetches every rule from the admin service and rebinds the grid, while keeping the user's
    ''' scroll position and focused row across the rebind.
    ''' </summary>
    Private Sub load_internal_activity_events()
        Dim dsData_set As DataSet
        Dim intTopRowIndex As Integer
        Dim intFocusedRowHandle As Integer

        Try
            dsData_set = objwsAdmin.fensavo_get_internal_activity_events(StrCompany_id, StrCompany_key)

            ' The positions are captured before the DataSource changes, because rebinding resets
            ' them.
            intTopRowIndex = Me.gvGrid.TopRowIndex
            intFocusedRowHandle = Me.gvGrid.FocusedRowHandle


            ' When the dataset is not valid, the grid is unbound. dvData_view then keeps its
            ' previous view, so a later Filter click affects a view that is no longer shown.
            If ds_is_valid(dsData_set) Then
                dvData_view = New DataView(dsData_set.Tables(0))

                ' The filter is applied before binding so that the grid never shows the unfiltered
                ' rows.
                apply_filter()

                gcGrid.DataSource = dvData_view

                ' The saved layout is restored after binding so that it applies to the columns of
                ' the newly bound table.
                restore_xml_settings(gcGrid, lhLayout_handler, "admin_internal_activities_event")
            Else
                gcGrid.DataSource = Nothing
            End If

            Dim grid_column As GridColumn

            ' Every column is captioned from the translation of its field name. This happens on
            ' every reload, after the layout restore, so the restored layout does not override the
            ' captions.
            For Each grid_column In Me.gvGrid.Columns

                grid_column.Caption = ttTranslate_Table.translate(grid_column.FieldName)

            Next

            ' Restoring the handles after the rebind returns the user to the same rows after a
            ' save or delete, as long as the row order has not shifted.
            Me.gvGrid.TopRowIndex = intTopRowIndex
            Me.gvGrid.FocusedRowHandle = intFocusedRowHandle


        Catch ex As Exception
            logg("Exception in ucInternal_activity_events_admin - load_internal_acitivty_events, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each loader catches its own exceptions, so a failing web service call leaves only its own
    ''' combo box incomplete while the remaining combo boxes still load.
    ''' </summary>
    Private Sub load_comboboxes()
        Try
            'Add the machines to the machine filter combobox and the to machine combobox
            load_machines()

            'Add the parts no to the part no filter combobox
            load_parts()

            'Load the internal activities
            load_internal_activities()

            'Load part types
            load_part_types()

            'Load tools
            load_tools()

            'Load the events
            load_events()

            'Load the tool status
            load_tool_status()
        Catch ex As Exception
            logg("Exception in ucInternal_activity_events_admin - load_comboboxes, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills both machine combos from one machine list. cbxMachine starts with an "all" entry, and
    ''' cbxTo_machine starts with a "source" entry; those codes are what gets saved when no specific
    ''' machine is chosen.
    ''' </summary>
    Private Sub load_machines()
        Dim dsData_set As DataSet
        Dim oname As String
        Dim ono As String

        Try
            'Empty the combobox
            Me.cbxMachine.Items.Clear()
            Me.cbxTo_machine.Items.Clear()

            'Get the machine list from the web service
            dsData_set = objws.fensavo_get_machine_list(StrCompany_id, StrCompany_key)

            'Add a first empty record to be able to filter on all machines
            Me.cbxMachine.Items.Add(New TextToValue("<" & tlFensavo.Tl(570) & ">", "all"))

            'Add a first record for the source machine
            Me.cbxTo_machine.Items.Add(New TextToValue("<" & tlFensavo.Tl(4473) & ">", "source"))

            If ds_is_valid(dsData_set) Then
                For Each drDatarow As DataRow In dsData_set.Tables(0).Rows
                    ' IIf evaluates both branches, which is harmless here. A DBNull cell becomes
                    ' an empty string, so the row is then skipped by the check below.
                    oname = IIf(IsDBNull(drDatarow.Item("object_description")) = False, drDatarow.Item("object_description"), "")
                    ono = IIf(IsDBNull(drDatarow.Item("object_no")) = False, drDatarow.Item("object_no"), "")

                    ' A machine is listed only when both its number and its description are
                    ' present.
                    If (Not String.IsNullOrEmpty(ono) And Not String.IsNullOrEmpty(oname)) Then
                        ' Because showValue is True, the item displays as number, colon,
                        ' description. For example, object_no M12 with description Lathe displays
                        ' as "M12: Lathe", while its Value stays M12.
                        Me.cbxMachine.Items.Add(New TextToValue(oname, ono, True)) 'Include the machine_id in the name
                        Me.cbxTo_machine.Items.Add(New TextToValue(oname, ono, True)) 'Include the machine_id in the name
                    End If
                Next
            End If

            ' Selecting index 0 picks the placeholder, which is always present even if the service
            ' returned nothing.
            Me.cbxMachine.SelectedIndex = 0
            Me.cbxTo_machine.SelectedIndex = 0
        Catch ex As Exception
            logg("Exception in ucInternal_activity_events_admin - load_machines, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the distinct part numbers after an "all" entry. Each item uses the same part_no as
    ''' both its displayed text and its value.
    ''' </summary>
    Private Sub load_parts()
        Dim dsData_set As DataSet
        Dim strPart_no As String
        Dim strPart_value As String

        Try
            'Empty the combobox
            Me.cbxPart_no.Items.Clear()

            'Get all part numbers
            dsData_set = objwsAdmin.fensavo_get_distinct_part(StrCompany_id, StrCompany_key)

            'Add a first empty record to be able to filter on all parts
            Me.cbxPart_no.Items.Add(New TextToValue("<" & tlFensavo.Tl(570) & ">", "all"))

            If ds_is_valid(dsData_set) Then
                For Each drDatarow As DataRow In dsData_set.Tables(0).Rows
                    strPart_no = IIf(IsDBNull(drDatarow.Item("part_no")) = False, drDatarow.Item("part_no"), "")
                    strPart_value = IIf(IsDBNull(drDatarow.Item("part_no")) = False, drDatarow.Item("part_no"), "")

                    If (Not String.IsNullOrEmpty(strPart_value) And Not String.IsNullOrEmpty(strPart_no)) Then
                        Me.cbxPart_no.Items.Add(New TextToValue(strPart_no, strPart_value))
                    End If
                Next
            End If

            Me.cbxPart_no.SelectedIndex = 0
        Catch ex As Exception
            logg("Exception in ucInternal_activity_events_admin - load_parts, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills two combos from the same activity list. The placeholder value "-1" is what
    ''' btnSave_Click and btnSave_new_Click send when no activity is chosen.
    ''' </summary>
    Private Sub load_internal_activities()
        Dim dsData_set As DataSet
        Dim strActivity As String
        Dim strActivity_id As String

        Try
            'Empty the combobox
            Me.cbxInternal_activity.Items.Clear()
            Me.cbxEvent_internal_activity.Items.Clear()

            'Get all connected internal activities
            dsData_set = objwsAdmin.fensavo_get_internal_activities_all(StrCompany_id, StrCompany_key, True)

            'Add a first empty record to be able to filter on all internal activities
            Me.cbxInternal_activity.Items.Add(New TextToValue("<" & tlFensavo.Tl(580) & ">", "-1"))
            Me.cbxEvent_internal_activity.Items.Add(New TextToValue("<" & tlFensavo.Tl(580) & ">", "-1"))

            If ds_is_valid(dsData_set) Then

                For Each drDatarow As DataRow In dsData_set.Tables(0).Rows
                    strActivity = IIf(IsDBNull(drDatarow.Item("description")) = False, drDatarow.Item("description"), "")
                    ' record_no is converted to a string so that it can serve as the item Value.
                    ' The save handlers parse it back with Integer.TryParse.
                    strActivity_id = IIf(IsDBNull(drDatarow.Item("record_no")) = False, drDatarow.Item("record_no").ToString(), "")

                    If (Not String.IsNullOrEmpty(strActivity_id) And Not String.IsNullOrEmpty(strActivity)) Then
                        Me.cbxInternal_activity.Items.Add(New TextToValue(strActivity, strActivity_id))
                        Me.cbxEvent_internal_activity.Items.Add(New TextToValue(strActivity, strActivity_id))
                    End If
                Next
            End If

            Me.cbxInternal_activity.SelectedIndex = 0
            Me.cbxEvent_internal_activity.SelectedIndex = 0
        Catch ex As Exception
            logg("Exception in ucInternal_activity_events - load_internal_activities, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Lists part types after an "all" entry. Each item's value is part_type_id as a string, which
    ''' is also the form btnEdit_Click uses to look the item up.
    ''' </summary>
    Private Sub load_part_types()
        Dim dsData_set As DataSet
        Dim strDescription As String
        Dim strID As String

        Try
            'Empty the combobox
            Me.cbxPart_type.Items.Clear()

            'Get all part types
            dsData_set = objws.fensavo_get_part_types(StrCompany_id, StrCompany_key)

            'Add a first empty record to be able to filter on all
            Me.cbxPart_type.Items.Add(New TextToValue("<" & tlFensavo.Tl(580) & ">", "all"))

            If ds_is_valid(dsData_set) Then

                For Each drDatarow As DataRow In dsData_set.Tables(0).Rows
                    strDescription = IIf(IsDBNull(drDatarow.Item("part_type_description")) = False, drDatarow.Item("part_type_description"), "")
                    strID = IIf(IsDBNull(drDatarow.Item("part_type_id")) = False, drDatarow.Item("part_type_id").ToString(), "")

                    If (Not String.IsNullOrEmpty(strID) And Not String.IsNullOrEmpty(strDescription)) Then
                        Me.cbxPart_type.Items.Add(New TextToValue(strDescription, strID))
                    End If
                Next
            End If

            Me.cbxPart_type.SelectedIndex = 0
        Catch ex As Exception
            logg("Exception in ucInternal_activity_events - load_internal_activities, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lists tools after an "all" entry. Each item displays as tool_id, colon, description, while
    ''' its Value is the plain tool_id, so the saved value carries no description.
    ''' </summary>
    Private Sub load_tools()
        Dim dsData_set As DataSet
        Dim strTool_description As String
        Dim strTool_id As String

        Try
            'Empty the combobox
            Me.cbxTool_id.Items.Clear()

            'Get all tools
            dsData_set = objws.fensavo_get_tools_main(StrCompany_id, StrCompany_key)

            'Add a first empty record to be able to filter on all
            Me.cbxTool_id.Items.Add(New TextToValue("<" & tlFensavo.Tl(570) & ">", "all"))

            If ds_is_valid(dsData_set) Then

                For Each drDatarow As DataRow In dsData_set.Tables(0).Rows
                    strTool_description = IIf(IsDBNull(drDatarow.Item("tool_description")) = False, drDatarow.Item("tool_description"), "")
                    strTool_id = IIf(IsDBNull(drDatarow.Item("tool_id")) = False, drDatarow.Item("tool_id"), "")

                    If (Not String.IsNullOrEmpty(strTool_id) And Not String.IsNullOrEmpty(strTool_description)) Then
                        Me.cbxTool_id.Items.Add(New TextToValue(strTool_description, strTool_id, True))
                    End If
                Next
            End If

            Me.cbxTool_id.SelectedIndex = 0
        Catch ex As Exception
            logg("Exception in ucInternal_activity_events - load_tools, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The Value of each item is the event code that is saved and matched in
    ''' cbxEvents_SelectedIndexChanged. Only the displayed text is translated. Index 0 is
    ''' finishedIA, and setting SelectedIndex to 0 raises the selection handler.
    ''' </summary>
    Private Sub load_events()
        Me.cbxEvents.Items.Clear()

        Me.cbxEvents.Items.Add(New TextToValue(tlFensavo.Tl(3359), "finishedIA"))
        Me.cbxEvents.Items.Add(New TextToValue(tlFensavo.Tl(2869), "stopWO"))
        Me.cbxEvents.Items.Add(New TextToValue(tlFensavo.Tl(2868), "fpOK"))
        Me.cbxEvents.Items.Add(New TextToValue(tlFensavo.Tl(2867), "startWO"))
        Me.cbxEvents.Items.Add(New TextToValue(tlFensavo.Tl(1349), "printPalletFlag"))
        Me.cbxEvents.Items.Add(New TextToValue(tlFensavo.Tl(4150), "toolService"))
        Me.cbxEvents.Items.Add(New TextToValue(tlFensavo.Tl(7425), "SF414FirstRecord"))
        Me.cbxEvents.Items.Add(New TextToValue(tlFensavo.Tl(7426), "SF414LastRecord"))
        Me.cbxEvents.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Fixed tool status codes 1 to 5, preceded by a "-1" entry that stands for no filtering. The
    ''' displayed texts are literal and are not run through the translator.
    ''' </summary>
    Private Sub load_tool_status()
        Me.cbxTool_status.Items.Clear()

        Me.cbxTool_status.Items.Add(New TextToValue("<Alla>", "-1")) 'Used for not filtering
        Me.cbxTool_status.Items.Add(New TextToValue("1. Under kalibrering", "1"))
        Me.cbxTool_status.Items.Add(New TextToValue("2. Spärrad, underkänd", "2"))
        Me.cbxTool_status.Items.Add(New TextToValue("3. Tillverkas", "3"))
        Me.cbxTool_status.Items.Add(New TextToValue("4. Under konstruktion", "4"))
        Me.cbxTool_status.Items.Add(New TextToValue("5. Utlånad", "5"))

        Me.cbxTool_status.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Updates the rule loaded by Edit. The fields are checked in a fixed order, and the first
    ''' empty one shows a message and stops the save without calling the service.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            If intSelected_record_no <> -1 Then
                'Make sure all needed fields are populated

                'Get the part no
                Dim strPart_no As String = getSelectedValue(cbxPart_no)
                ' getSelectedValue also returns typed text when nothing is selected, so a part
                ' number that Edit wrote into the box as text still passes this check.
                If String.IsNullOrEmpty(strPart_no) Then
                    MsgBox(tlFensavo.Tl(2845), vbExclamation, tlFensavo.Tl(2865))
                    Exit Sub
                End If

                'Get the machine
                Dim strMachine As String = getSelectedValue(cbxMachine)
                If String.IsNullOrEmpty(strMachine) Then
                    MsgBox(tlFensavo.Tl(4850), vbExclamation, tlFensavo.Tl(2865))
                    Exit Sub
                End If

                'Get the tool id
                Dim strTool_id As String = getSelectedValue(cbxTool_id)
                If String.IsNullOrEmpty(strTool_id) Then
                    MsgBox(tlFensavo.Tl(1389), vbExclamation, tlFensavo.Tl(2865))
                    Exit Sub
                End If

                'Get the event
                Dim strEvent As String = getSelectedValue(cbxEvents)
                If String.IsNullOrEmpty(strEvent) Then
                    MsgBox(tlFensavo.Tl(2870), vbExclamation, tlFensavo.Tl(2865))
                    Exit Sub
                End If

                'Get the part type
                Dim strPart_type As String = getSelectedValue(cbxPart_type)
                If String.IsNullOrEmpty(strPart_type) Then
                    MsgBox(tlFensavo.Tl(3709), vbExclamation, tlFensavo.Tl(2865))
                    Exit Sub
                End If

                'Get the internal activity id
                Dim intActivity_id As Integer

                ' Both the "-1" placeholder and any unparseable text end up as -1.
                If Not Integer.TryParse(getSelectedValue(cbxInternal_activity), intActivity_id) Then
                    intActivity_id = -1
                End If

                'Get the event internal activity id
                Dim intEvent_activity_id As Integer

                If Not Integer.TryParse(getSelectedValue(cbxEvent_internal_activity), intEvent_activity_id) Then
                    intEvent_activity_id = -1
                End If

                'Get active
                Dim booActive As Boolean = cbxActive.Checked

                'Get inherit timestamp
                Dim booInherit_timestamp As Boolean = cbxInherit_timestamp.Checked

                'Get minumum time between creations
                Dim intMin_time_between_creation As Integer = nudMin_time_between_creation.Value

                'Get the tool status
                Dim strTool_status As String = getSelectedValue(cbxTool_status)
                If String.IsNullOrEmpty(strTool_status) Then
                    MsgBox("Var god välj en giltlig verktygsstatus.", vbExclamation, tlFensavo.Tl(2865))
                    Exit Sub
                End If

                'Get the to machine
                Dim strTo_machine As String = getSelectedValue(cbxTo_machine)

                ' On success the form is cleared and the grid reloaded. On failure the inputs are
                ' kept so the user can adjust them and try again.
                If Not objwsAdmin.fensavo_update_internal_activity_events_16_1_68(StrCompany_id, StrCompany_key, intSelected_record_no, strMachine, strPart_no, strTool_id, intActivity_id, strEvent, booActive, intEvent_activity_id, strPart_type, booInherit_timestamp, intMin_time_between_creation, strTool_status, strTo_machine) Then
                    MsgBox(tlFensavo.Tl(2871) & ".", vbExclamation, tlFensavo.Tl(2865))
                Else
                    'Clear the fields
                    clear_fields()

                    'Reload the internal activity events
                    load_internal_activity_events()
                End If
            Else
                ' Reached when Save is clicked without a prior Edit, or after clear_fields has
                ' reset the stored record.
                MsgBox(tlFensavo.Tl(1156) & ".", vbInformation, tlFensavo.Tl(2865))
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activity_events_admin - btnSave_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the Value of the selected TextToValue. When nothing is selected, it returns the
    ''' typed text instead, or Nothing when that text is empty. Exceptions are logged and also yield
    ''' Nothing.
    ''' </summary>
    Private Function getSelectedValue(cbxCombobox As ComboBox) As String
        Try
            ' This branch is what lets btnEdit_Click load a part or tool that is missing from the
            ' list by writing its raw value into Text.
            If cbxCombobox.SelectedItem Is Nothing Then
                Return If(Not String.IsNullOrEmpty(cbxCombobox.Text), cbxCombobox.Text, Nothing)
            End If
            ' Every item these combos hold is a TextToValue, so the assignment from SelectedItem
            ' succeeds for them.
            Dim valueToText As TextToValue = cbxCombobox.SelectedItem
            If valueToText IsNot Nothing Then
                Return valueToText.Value
            End If

        Catch ex As Exception
            logg("Exception in ucInternal_activity_events_admin - getSelectedValue, message: " & ex.Message)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Copies the first selected grid row into the editor. Raw column values are assigned to
    ''' SelectedItem, and TextToValue.Equals matches them against each item's Value. Null columns
    ''' are mapped to the placeholder codes so that the placeholder entries get selected.
    ''' </summary>
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            If gvGrid.GetSelectedRows().Length > 0 Then
                Dim rData_row As DataRowView = CType(Me.gvGrid.GetRow(Me.gvGrid.GetSelectedRows(0)), DataRowView)

                ' This record_no is the one that btnSave_Click later sends to the update call.
                intSelected_record_no = rData_row("record_no")


                cbxActive.Checked = IIf(IsDBNull(rData_row("active")) = True, False, rData_row("active"))
                ' A null event falls back to startWO. Changing the selection raises
                ' cbxEvents_SelectedIndexChanged, which enables or disables the dependent controls
                ' to match.
                cbxEvents.SelectedItem = IIf(IsDBNull(rData_row("event_type")) = True, "startWO", rData_row("event_type"))
                cbxMachine.SelectedItem = IIf(IsDBNull(rData_row("machine_id")) = True, "all", rData_row("machine_id"))


                Dim strPart As String = IIf(IsDBNull(rData_row("part_no")) = True, "all", rData_row("part_no"))
                ' Contains relies on TextToValue.Equals. If no item has that value, the selection
                ' is cleared and the raw value is written to Text, so getSelectedValue still
                ' returns it on save.
                If cbxPart_no.Items.Contains(strPart) Then
                    cbxPart_no.SelectedItem = strPart
                Else
                    cbxPart_no.SelectedItem = Nothing
                    cbxPart_no.Text = strPart
                End If

                Dim strTool As String = IIf(IsDBNull(rData_row("tool_id")) = True, "all", rData_row("tool_id"))
                If cbxTool_id.Items.Contains(strTool) Then
                    cbxTool_id.SelectedItem = strTool
                Else
                    cbxTool_id.SelectedItem = Nothing
                    cbxTool_id.Text = strTool
                End If

                ' ToString turns both the -1 fallback and numeric ids into strings, which is how
                ' the activity and part type item values are stored.
                cbxInternal_activity.SelectedItem = IIf(IsDBNull(rData_row("internal_activity_id")) = True, -1, rData_row("internal_activity_id")).ToString
                cbxEvent_internal_activity.SelectedItem = IIf(IsDBNull(rData_row("event_internal_activity_id")) = True, -1, rData_row("event_internal_activity_id")).ToString
                cbxPart_type.SelectedItem = IIf(IsDBNull(rData_row("part_type_id")) = True, "all", rData_row("part_type_id")).ToString
                ' A null value becomes 0, which is the same default that clear_fields uses.
                nudMin_time_between_creation.Value = IIf(IsDBNull(rData_row("min_time_between_creation")) = True, 0, rData_row("min_time_between_creation"))
                cbxTool_status.SelectedItem = IIf(IsDBNull(rData_row("tool_status")) = True, "-1", rData_row("tool_status"))

                ' A value that cannot be read as a Boolean, such as DBNull, throws here, and the
                ' catch then unchecks the box.
                Try
                    cbxInherit_timestamp.Checked = rData_row("inherit_timestamp")
                Catch ex As Exception
                    cbxInherit_timestamp.Checked = False
                End Try

                ' If reading this column fails, the catch falls back to the "source" entry.
                Try
                    cbxTo_machine.SelectedItem = IIf(IsDBNull(rData_row("to_machine")) = True, "source", rData_row("to_machine"))
                Catch ex As Exception
                    cbxTo_machine.SelectedItem = "source"
                End Try

                ' Save becomes usable only after a row has been loaded.
                btnSave.Enabled = True
            Else
                MsgBox(tlFensavo.Tl(2872) & ".", vbInformation, tlFensavo.Tl(2865))
            End If
        Catch ex As Exception
            logg("Error in ucInternal_activity_events_admin - btnEdit_Click, message: " & ex.Message)
            MsgBox(tlFensavo.Tl(1172) & ". " & tlFensavo.Tl(2060), vbCritical, tlFensavo.Tl(2865))
        End Try
    End Sub

    ''' <summary>
    ''' Creates a new rule. It runs the same checks and conversions as btnSave_Click but does not
    ''' need a loaded record, and it shows a different message when no machine is chosen.
    ''' </summary>
    Private Sub btnSave_new_Click(sender As Object, e As EventArgs) Handles btnSave_new.Click
        Try

            'Make sure all needed fields are populated

            'Get the part no
            Dim strPart_no As String = getSelectedValue(cbxPart_no)
            If String.IsNullOrEmpty(strPart_no) Then
                MsgBox(tlFensavo.Tl(2845) & ".", vbExclamation, tlFensavo.Tl(2865))
                Exit Sub
            End If

            'Get the machine
            Dim strMachine As String = getSelectedValue(cbxMachine)
            If String.IsNullOrEmpty(strMachine) Then
                MsgBox(tlFensavo.Tl(4807) & ".", vbExclamation, tlFensavo.Tl(2865))
                Exit Sub
            End If

            'Get the tool id
            Dim strTool_id As String = getSelectedValue(cbxTool_id)
            If String.IsNullOrEmpty(strTool_id) Then
                MsgBox(tlFensavo.Tl(1389) & ".", vbExclamation, tlFensavo.Tl(2865))
                Exit Sub
            End If

            'Get the event
            Dim strEvent As String = getSelectedValue(cbxEvents)
            If String.IsNullOrEmpty(strEvent) Then
                MsgBox(tlFensavo.Tl(2870) & ".", vbExclamation, tlFensavo.Tl(2865))
                Exit Sub
            End If
            ' When the event combo has no selected item, getSelectedValue returns the displayed
            ' text. These two checks convert the translated SF414 texts back into their event
            ' codes.
            If strEvent = tlFensavo.Tl(7425) Then
                strEvent = "SF414FirstRecord"
            ElseIf strEvent = tlFensavo.Tl(7426) Then
                strEvent = "SF414LastRecord"
            End If

            'Get the part type
            Dim strPart_type As String = getSelectedValue(cbxPart_type)
            If String.IsNullOrEmpty(strPart_type) Then
                MsgBox(tlFensavo.Tl(3709), vbExclamation, tlFensavo.Tl(2865))
                Exit Sub
            End If

            'Get the internal activity id
            Dim intActivity_id As Integer

            If Not Integer.TryParse(getSelectedValue(cbxInternal_activity), intActivity_id) Then
                intActivity_id = -1
            End If

            'Get the event internal activity id
            Dim intEvent_activity_id As Integer

            If Not Integer.TryParse(getSelectedValue(cbxEvent_internal_activity), intEvent_activity_id) Then
                intEvent_activity_id = -1
            End If

            'Get active
            Dim booActive As Boolean = cbxActive.Checked

            'Get inherit timestamp
            Dim booInherit_timestamp As Boolean = cbxInherit_timestamp.Checked

            'Get minumum time between creations
            Dim intMin_time_between_creation As Integer = nudMin_time_between_creation.Value

            'Get the tool status
            Dim strTool_status As String = getSelectedValue(cbxTool_status)
            If String.IsNullOrEmpty(strTool_status) Then
                MsgBox("Var god välj en giltlig verktygsstatus.", vbExclamation, tlFensavo.Tl(2865))
                Exit Sub
            End If

            'Get the to machine
            Dim strTo_machine As String = getSelectedValue(cbxTo_machine)

            ' A successful create clears the form and reloads the grid, so the new rule appears in
            ' the list.
            If Not objwsAdmin.fensavo_create_internal_activity_events_16_1_68(StrCompany_id, StrCompany_key, strMachine, strPart_no, strTool_id, intActivity_id, strEvent, booActive, intEvent_activity_id, strPart_type, booInherit_timestamp, intMin_time_between_creation, strTool_status, strTo_machine) Then
                MsgBox(tlFensavo.Tl(2873) & ".", vbExclamation, tlFensavo.Tl(2865))
            Else
                'Clear the fields
                clear_fields()

                'Reload the internal activity events
                load_internal_activity_events()
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activity_events_admin - btnSave_new_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnFilter_Click(sender As Object, e As EventArgs) Handles btnFilter.Click
        apply_filter()
    End Sub

    ''' <summary>
    ''' Deletes the first selected row as soon as the button is clicked. The grid is reloaded after
    ''' both outcomes, so it shows the rules the server currently holds.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            If gvGrid.GetSelectedRows().Length > 0 Then
                Dim rData_row As DataRowView = CType(Me.gvGrid.GetRow(Me.gvGrid.GetSelectedRows(0)), DataRowView)

                Dim intDelete_record_no As Integer = rData_row("record_no")

                ' After a successful delete the form is cleared as well, so a stored record_no
                ' cannot point to the removed rule.
                If objwsAdmin.fensavo_delete_internal_activity_events(StrCompany_id, StrCompany_key, intDelete_record_no) = True Then
                    'Clear the fields
                    clear_fields()

                    'Reload the items
                    load_internal_activity_events()
                Else
                    MsgBox(tlFensavo.Tl(2874) & ".", vbInformation, tlFensavo.Tl(2865))

                    'Reload the items
                    load_internal_activity_events()
                End If
            Else
                MsgBox(tlFensavo.Tl(2875) & ".", vbInformation, tlFensavo.Tl(2865))
            End If
        Catch ex As Exception
            logg("Error in ucInternal_activity_events_admin - btnDelete_Click, message: " & ex.Message)
            MsgBox(tlFensavo.Tl(2876) & ". " & tlFensavo.Tl(2381) & ".", vbCritical, tlFensavo.Tl(2865))
        End Try
    End Sub

    ''' <summary>
    ''' Enables or disables the dependent inputs for the chosen event. Every pass first enables tool
    ''' and part type and disables tool status, then each case adjusts from there.
    ''' </summary>
    Private Sub cbxEvents_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxEvents.SelectedIndexChanged
        Try
            If Me.cbxEvents.SelectedItem IsNot Nothing Then
                Dim valueToText As TextToValue = Me.cbxEvents.SelectedItem
                If valueToText IsNot Nothing Then

                    'Enable the two comboboxes
                    cbxTool_id.Enabled = True
                    cbxPart_type.Enabled = True
                    cbxTool_status.Enabled = False

                    Select Case valueToText.Value
                        Case "startWO"
                            cbxEvent_internal_activity.Enabled = False
                            ' The integer -1 matches the "-1" placeholder through
                            ' TextToValue.Equals, which compares the string form of the argument
                            ' with each item's Value.
                            cbxEvent_internal_activity.SelectedItem = -1
                            cbxInherit_timestamp.Enabled = False
                            cbxTool_status.Enabled = True
                        Case "fpOK"
                            cbxEvent_internal_activity.Enabled = False
                            cbxEvent_internal_activity.SelectedItem = -1
                            cbxInherit_timestamp.Enabled = False
                        Case "stopWO"
                            cbxEvent_internal_activity.Enabled = False
                            cbxEvent_internal_activity.SelectedItem = -1
                            cbxInherit_timestamp.Enabled = False
                            cbxTool_status.Enabled = True
                        ' Only finishedIA leaves the event internal activity and inherit timestamp
                        ' inputs enabled.
                        Case "finishedIA"
                            cbxEvent_internal_activity.Enabled = True
                            cbxInherit_timestamp.Enabled = True
                        ' Print pallet flag rules also disable the tool and part type inputs,
                        ' although their current values are still read and saved.
                        Case "printPalletFlag"
                            cbxEvent_internal_activity.Enabled = False
                            cbxEvent_internal_activity.SelectedItem = -1
                            cbxInherit_timestamp.Enabled = False
                            cbxTool_id.Enabled = False
                            cbxPart_type.Enabled = False
                        ' For toolService and the SF414 events, only the defaults above apply. The
                        ' event internal activity and inherit timestamp inputs keep whatever
                        ' enabled state the previous selection left them in.
                        Case Else

                    End Select
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activity_events_admin - cbxEvents_SelectedIndexChanged, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Pairs the text shown in a combo box with the code that is saved. The combo box displays
    ''' items through ToString.
    ''' </summary>
    Private Class TextToValue
        Public Text As String
        Public Value As String
        ''' <summary>
        ''' When this is True, the code is shown in front of the text, as with machines and tools.
        ''' </summary>
        Private showValue As Boolean
        Public Sub New(text As String, value As String, Optional showValue As Boolean = False)
            Me.Text = text
            Me.Value = value
            Me.showValue = showValue
        End Sub

        Public Overrides Function ToString() As String
            If showValue Then
                Return Value & ": " & Text
            End If
            Return Text
        End Function

        ''' <summary>
        ''' Compares a TextToValue by its Value. For any other object the cast throws, and the catch
        ''' compares that object's ToString with Value, so a raw code such as "all", "-1" or -1
        ''' matches the item that carries it.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            Try
                If obj Is Nothing Then
                    Return False
                End If
                Return CType(obj, TextToValue).Value = Value

            Catch ex As Exception
                Return obj.ToString() = Me.Value
            End Try
        End Function
    End Class
End Class
