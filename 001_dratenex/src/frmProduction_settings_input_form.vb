' Lets a user view and change the production settings of one input group for a chosen machine,
' part number, tool and part type. Background workers load the input groups, the part types and
' the settings rows from web services, and the rows are shown in a grid whose added
' "new_property_set_value" column is the only editable one. Properties set before the form is
' shown fill the search fields; in touch mode those fields are locked and the search runs by
' itself on Shown. On update, rows whose edited value differs from the loaded one are grouped by
' their "setting_type" into up to five tables and sent to a separate save service per type,
' optionally stamped with a date and user chosen in a picker. Edits are blocked and cells greyed
' for rows with data_source 2 and for property links locked on the current tool; rows with
' data_source 1 get a list editor from listManager.
Imports System.ComponentModel
Imports System.IO
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Public Class frmProduction_settings_input_form
    ''' <summary>
    ''' Maps a tool id to the property record links that are locked for it.
    ''' load_locked_tool_settings rebuilds it, and ShowingEditor and RowCellStyle look it up only
    ''' under the current strTool_id, so links stored under other keys have no effect.
    ''' </summary>
    Private dictLocked_settings As New Dictionary(Of String, List(Of Integer))
    ''' <summary>
    ''' Filled on a worker thread in bgwLoad_input_groups_DoWork and read on the UI thread in the
    ''' matching RunWorkerCompleted handler.
    ''' </summary>
    Private dsInput_groups As DataSet
    ''' <summary>
    ''' Result of the settings search, with the extra "new_property_set_value" column; its first
    ''' table becomes the grid's data source.
    ''' </summary>
    Private dsSettings As DataSet
    Private dsPart_types As DataSet
    ''' <summary>
    ''' Search criteria. They are set through the public properties or copied from the input fields
    ''' by btnSearch_Click, then read by bgwLoad_settings_DoWork and by btnUpdate_Click when it
    ''' builds the save rows.
    ''' </summary>
    Private strPart_no As String
    Private strTool_id As String
    Private strMachine_id As String
    Private intInput_group As Integer
    Private intPart_type_record_no As Integer
    Private ttTranslate As Translate_Tables
    Private bolTouch As Boolean
    Private bolClose_on_update As Boolean = False
    Private bolSuccess As Boolean = False
    ''' <summary>
    ''' When True, btnUpdate_Click asks for a date and user first and saves through the timestamp
    ''' variants of the services.
    ''' </summary>
    Private bolPrompt_for_date As Boolean = False
    ''' <summary>
    ''' DateTime.MinValue means that no date was chosen; btnUpdate_Click resets it on every press.
    ''' </summary>
    Private dtAdd_date As DateTime = DateTime.MinValue
    ''' <summary>
    ''' Supplies list-based repository editors for rows with data_source 1; its lists are loaded
    ''' once in the Load handler.
    ''' </summary>
    Private listManager As New ListManager(StrCompany_id, StrCompany_key)
    Private WithEvents lhLayout As Layout_Handler
    ''' <summary>
    ''' Default sender name passed to the save services, set in the constructor.
    ''' </summary>
    Private employee As String

    Public Property PromptForDate As Boolean
        Get
            Return bolPrompt_for_date
        End Get
        Set(value As Boolean)
            bolPrompt_for_date = value
        End Set
    End Property

    Public ReadOnly Property Success As Boolean
        Get
            Return bolSuccess
        End Get
    End Property

    ''' <summary>
    ''' The setter relabels btnUpdate at once when the control exists; translate_form sets the
    ''' labels again on Shown, so the value can be given before or after the form is created.
    ''' </summary>
    Public Property Close_on_update As Boolean
        Get
            Return bolClose_on_update
        End Get
        Set(value As Boolean)
            bolClose_on_update = value
            If btnUpdate IsNot Nothing Then
                If bolClose_on_update Then
                    btnUpdate.Text = tlFensavo.Tl(3272) ' "Stäng och spara"
                Else
                    btnUpdate.Text = tlFensavo.Tl(43) '"Uppdatera"
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Touch mode locks every search field and hides btnSearch, so the caller must set the criteria
    ''' properties; the Shown handler then loads locked settings and searches without user action.
    ''' It also shows the row-step buttons and turns off column sorting.
    ''' </summary>
    Public Property Touch As Boolean
        Get
            Return bolTouch
        End Get
        Set(value As Boolean)
            bolTouch = value

            If btnSearch IsNot Nothing Then
                btnSearch.Visible = Not bolTouch
            End If
            If teTool_id IsNot Nothing Then
                teTool_id.Enabled = Not bolTouch
            End If
            If teMachine_id IsNot Nothing Then
                teMachine_id.Enabled = Not bolTouch
            End If
            If tePart_no IsNot Nothing Then
                tePart_no.Enabled = Not bolTouch
            End If
            If cbeInput_group IsNot Nothing Then
                cbeInput_group.Enabled = Not bolTouch
            End If
            If cbePart_type IsNot Nothing Then
                cbePart_type.Enabled = Not bolTouch
            End If

            If bolTouch Then
                Me.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.True
            Else
                Me.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.Default
            End If

            If btnRow_up IsNot Nothing Then
                btnRow_up.Visible = bolTouch
            End If
            If btnRow_down IsNot Nothing Then
                btnRow_down.Visible = bolTouch
            End If

            If gvSettings IsNot Nothing Then
                gvSettings.OptionsCustomization.AllowSort = Not bolTouch
            End If
        End Set
    End Property

    ''' <summary>
    ''' The setter writes straight into the text box, so it can only be used after
    ''' InitializeComponent has run in the constructor.
    ''' </summary>
    Public Property Part_no As String
        Get
            Return strPart_no
        End Get
        Set(value As String)
            strPart_no = value
            tePart_no.Text = strPart_no
        End Set
    End Property

    Public Property Tool_id As String
        Get
            Return strTool_id
        End Get
        Set(value As String)
            strTool_id = value
            teTool_id.Text = strTool_id
        End Set
    End Property

    Public Property Machine_id As String
        Get
            Return strMachine_id
        End Get
        Set(value As String)
            strMachine_id = value
            teMachine_id.Text = strMachine_id
        End Set
    End Property

    ''' <summary>
    ''' The selection is only applied here when the combo already holds items; before the items are
    ''' loaded, bgwLoad_input_groups_RunWorkerCompleted applies intInput_group itself.
    ''' </summary>
    Public Property Input_group As Integer
        Get
            Return intInput_group
        End Get
        Set(value As Integer)
            intInput_group = value
            If cbeInput_group IsNot Nothing AndAlso cbeInput_group.Properties.Items.Count > 0 Then
                cbeInput_group.SelectedItem = intInput_group
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same deferral as Input_group: the part type worker's completion handler applies
    ''' intPart_type_record_no once the combo is filled.
    ''' </summary>
    Public Property Part_type_record_no As Integer
        Get
            Return intPart_type_record_no
        End Get
        Set(value As Integer)
            intPart_type_record_no = value
            If cbePart_type IsNot Nothing AndAlso cbePart_type.Properties.Items.Count > 0 Then
                cbePart_type.SelectedItem = intPart_type_record_no
            End If
        End Set
    End Property

    ''' <summary>
    ''' An empty or missing employee argument falls back to usFensavo.Employee, so the save calls
    ''' get a sender name either way.
    ''' </summary>
    Public Sub New(Optional employee As String = "")
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If String.IsNullOrEmpty(employee) Then
            Me.employee = usFensavo.Employee
        Else
            Me.employee = employee
        End If

    End Sub

    ''' <summary>
    ''' Centers the form, loads listManager's lists and sets up the layout handler. Machine_id is
    ''' read here, so a caller must set it before showing the form for the layout owner and file
    ''' name to include it.
    ''' </summary>
    Private Sub frmProduction_settings_input_form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        CenterForm(Me)

        listManager.LoadLists()

        lhLayout = New Layout_Handler(gcSettings)
        lhLayout.Owner = Machine_id
        lhLayout.function_name = "production_settings_input"
        lhLayout.custom_overview_menu_name = "table"
        lhLayout.forced_admin_rights = True
        ' The per-function layout file is named after the logged-in username, or after Machine_id
        ' when there is no username; with an empty username and Machine_id "M1" the file is
        ' "production_settings_input_M1.xml".
        lhLayout.Functionspecific_settings_file = Directory.GetCurrentDirectory & "\user_files\eTouch_XML\production_settings_input_" & IIf(String.IsNullOrEmpty(usFensavo.Username), Machine_id, usFensavo.Username) & ".xml"
        lhLayout.alternative_standard_settings_file = Directory.GetCurrentDirectory & "\user_files\eTouch_XML\default_production_settigns_input.xml"

    End Sub

    ''' <summary>
    ''' Runs on a worker thread and only touches the dataset, never the controls. Input groups whose
    ''' "input" flag is False or DBNull are dropped here, so only input-enabled groups reach the
    ''' combo. An exception is logged and dsInput_groups keeps whatever the call left in it.
    ''' </summary>
    Private Sub bgwLoad_input_groups_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_input_groups.DoWork

        Try

            dsInput_groups = objwsAdmin.fensavo_get_setting_input_groups(StrCompany_id, StrCompany_key)

            If ds_is_valid(dsInput_groups) Then
                ' Walks the rows backwards so that RemoveAt does not shift rows that have not been
                ' checked yet.
                For ii As Integer = dsInput_groups.Tables(0).Rows.Count - 1 To 0 Step -1
                    If Not CBool(IIf(IsDBNull(dsInput_groups.Tables(0).Rows(ii).Item("input")) = True, False, dsInput_groups.Tables(0).Rows(ii).Item("input"))) Then
                        dsInput_groups.Tables(0).Rows.RemoveAt(ii)
                    End If
                Next
            End If

        Catch ex As Exception
            logg("Exception in frmProduction_settings_input_form - bgwLoad_input_groups_DoWork, messge:" & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs on the UI thread after the worker. Each group becomes a TextToID item; a row whose
    ''' description is missing or whose record_no cannot be converted (marked -1) is skipped. A
    ''' preset Input_group above 0 is selected, otherwise the first item.
    ''' </summary>
    Private Sub bgwLoad_input_groups_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_input_groups.RunWorkerCompleted

        Dim strDescription As String
        Dim intRecord_no As Integer

        Try
            cbeInput_group.Properties.Items.Clear()

            If ds_is_valid(dsInput_groups) Then

                For Each dr As DataRow In dsInput_groups.Tables(0).Rows

                    Try
                        strDescription = CStr(dr("description"))
                    Catch ex As Exception
                        strDescription = ""
                    End Try

                    Try
                        intRecord_no = CInt(dr("record_no"))
                    Catch ex As Exception
                        intRecord_no = -1
                    End Try

                    If Not String.IsNullOrEmpty(strDescription) AndAlso intRecord_no <> -1 Then
                        cbeInput_group.Properties.Items.Add(New TextToID(intRecord_no, strDescription))
                    End If

                Next

                If cbeInput_group.Properties.Items.Count > 0 Then
                    If intInput_group > 0 Then
                        cbeInput_group.SelectedItem = intInput_group
                    Else
                        cbeInput_group.SelectedIndex = 0
                    End If
                End If

            End If

        Catch ex As Exception
            logg("Exception in frmProduction_settings_input_form - bgwLoad_input_groups_RunWorkerCompleted, messge:" & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Starts both list workers only when they are idle, so a second Shown event does not raise a
    ''' busy error. ttTranslate is created before the touch-mode search starts, so it is ready when
    ''' the settings completion handler uses it for the column captions.
    ''' </summary>
    Private Sub frmProduction_settings_input_form_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        Try

            If Not bgwLoad_input_groups.IsBusy Then
                bgwLoad_input_groups.RunWorkerAsync()
            End If

            If Not bgwLoad_part_types.IsBusy Then
                bgwLoad_part_types.RunWorkerAsync()
            End If

            ttTranslate = New Translate_Tables
            ttTranslate.load_translation()

            ' In touch mode the criteria come only from the properties set by the caller, so the
            ' locked settings and the settings grid are loaded right away.
            If Touch Then
                load_locked_tool_settings()
                search_production_settings()
                ' The last two rows of tblpMain each get half of 75, that is 37.5.
                Dim total_height As Single = 75
                tblpMain.RowStyles.Item(tblpMain.RowCount - 1).Height = total_height / 2
                tblpMain.RowStyles.Item(tblpMain.RowCount - 2).Height = total_height / 2
            End If

            translate_form()

        Catch ex As Exception
            logg("Exception in frmProduction_settings_input_form - Shown, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Copies the fields into the backing fields directly, not through the properties, so the text
    ''' boxes are not written back. If either combo has no selected item, DirectCast on Nothing
    ''' fails to get an ID, the exception is logged and no search starts.
    ''' </summary>
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click

        Try

            strPart_no = tePart_no.Text
            strTool_id = teTool_id.Text
            strMachine_id = teMachine_id.Text
            intInput_group = DirectCast(cbeInput_group.SelectedItem, TextToID).ID
            intPart_type_record_no = DirectCast(cbePart_type.SelectedItem, TextToID).ID

            ' The locked links are read synchronously on the UI thread before the asynchronous
            ' search, so the dictionary is complete by the time the grid is drawn and edited.
            load_locked_tool_settings()

            search_production_settings()
        Catch ex As Exception
            logg("Exception in frmProduction_settings_input_form - btnSearch_Click, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Clears the dictionary and rebuilds it from the service for strTool_id. Rows with no tool id
    ''' or with a negative or DBNull property link are skipped, and a link that appears twice is
    ''' simply added twice to the list. On an exception the dictionary stays cleared or partly
    ''' filled.
    ''' </summary>
    Private Sub load_locked_tool_settings()

        Dim dsLocked_settings As DataSet
        Dim strLocked_tool_id As String
        Dim intProperty_link As Integer

        Try
            dictLocked_settings.Clear()

            dsLocked_settings = objwsAdmin.fensavo_get_locked_tool_properties_for_tool(StrCompany_id, StrCompany_key, strTool_id)

            If ds_is_valid(dsLocked_settings) Then
                For Each dr As DataRow In dsLocked_settings.Tables(0).Rows
                    strLocked_tool_id = IIf(IsDBNull(dr.Item("tool_id")), "", dr.Item("tool_id"))
                    intProperty_link = IIf(IsDBNull(dr.Item("property_record_link")), -1, dr.Item("property_record_link"))

                    If Not String.IsNullOrEmpty(strLocked_tool_id) AndAlso intProperty_link >= 0 Then
                        If Not dictLocked_settings.ContainsKey(strLocked_tool_id) Then
                            dictLocked_settings.Add(strLocked_tool_id, New List(Of Integer))
                        End If
                        dictLocked_settings.Item(strLocked_tool_id).Add(intProperty_link)
                    End If

                Next
            End If

        Catch ex As Exception
            logg("Exception in frmTool_settings_main - load_locked_tool_settings, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' A search requested while bgwLoad_settings is still running is ignored. The button is
    ''' disabled here and enabled again in the Finally block of the completion handler.
    ''' </summary>
    Private Sub search_production_settings()
        Try

            If Not bgwLoad_settings.IsBusy Then
                btnSearch.Enabled = False
                bgwLoad_settings.RunWorkerAsync()
            End If

        Catch ex As Exception
            logg("Exception in frmProduction_settings_input_form - search_production_settings, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Columns.Add with only a name creates a String column. Every row's current value is copied
    ''' into it, which gives the user an editable copy; btnUpdate_Click later compares the copy with
    ''' the loaded value to find changes. Nothing is added when the service returns no tables.
    ''' </summary>
    Private Sub bgwLoad_settings_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_settings.DoWork

        Try

            dsSettings = objws.fensavo_get_input_group_settings_with_value(StrCompany_id, StrCompany_key, intInput_group, strMachine_id, strPart_no, strTool_id, intPart_type_record_no)

            If dsSettings IsNot Nothing AndAlso dsSettings.Tables.Count > 0 Then
                dsSettings.Tables(0).Columns.Add("new_property_set_value")
                For Each dr As DataRow In dsSettings.Tables(0).Rows
                    dr.Item("new_property_set_value") = dr.Item("property_set_value")
                Next
            End If

        Catch ex As Exception
            logg("Exception in bgwLoad_Settings_DoWork, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Example: input group 7 gives the function name "production_settings_input_7", so each input
    ''' group keeps its own saved layout. The order matters: the defaults are set first, the saved
    ''' XML layout may then override them, and the edit and multiline settings are applied last so
    ''' that no restored layout can make the new-value column read-only.
    ''' </summary>
    Private Sub bgwLoad_settings_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_settings.RunWorkerCompleted
        Try
            lhLayout.function_name = "production_settings_input" & "_" & CStr(intInput_group)

            gcSettings.DataSource = dsSettings.Tables(0)

            adjust_grid_before_layout()
            restore_xml_settings(gcSettings, lhLayout)
            adjust_grid_after_layout()

        Catch ex As Exception
            logg("Exception in frmProduction_settings_input_form - bgwLoad_settings_RunWorkerCompleted, message: " & ex.Message)
        Finally
            btnSearch.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Hides every column, makes it read-only and sets its caption through the translation table.
    ''' It then gives visible indexes 1 to 4 to four named columns, which in the grid also makes
    ''' those four columns visible again.
    ''' </summary>
    Private Sub adjust_grid_before_layout()

        Try
            For Each col As GridColumn In gvSettings.Columns
                col.Caption = ttTranslate.translate(col.FieldName)
                col.Visible = False
                col.OptionsColumn.AllowEdit = False
                col.AppearanceCell.TextOptions.VAlignment = VertAlignment.Center
                col.AppearanceCell.TextOptions.HAlignment = HorzAlignment.Center
            Next

            gvSettings.Columns.Item("property_description").VisibleIndex = 1
            gvSettings.Columns.Item("unit").VisibleIndex = 2
            gvSettings.Columns.Item("property_set_value").VisibleIndex = 3
            gvSettings.Columns.Item("new_property_set_value").VisibleIndex = 4


        Catch ex As Exception
            logg("Exception in frmProduction_settings_input_form - adjust_grid_before_layout, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs after the layout restore so that the new-value column is always editable and both value
    ''' columns wrap their text, whatever the XML layout says.
    ''' </summary>
    Private Sub adjust_grid_after_layout()

        Try
            gvSettings.Columns.Item("new_property_set_value").OptionsColumn.AllowEdit = True
            SetMultiLineOnColumn("property_set_value", gvSettings)
            SetMultiLineOnColumn("new_property_set_value", gvSettings)
        Catch ex As Exception
            logg("Exception in frmProduction_settings_input_form - adjust_grid_after_layout, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs on a worker thread; the result is used only in the completion handler.
    ''' </summary>
    Private Sub bgwLoad_part_types_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_part_types.DoWork
        Try
            dsPart_types = objws.fensavo_get_part_types(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmProduction_settings_input_form - bgwLoad_part_types_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The placeholder item with ID -1 is always added first, so the combo is never empty. When no
    ''' part type is preset, index 0 selects it and a search passes -1 as the part type.
    ''' </summary>
    Private Sub bgwLoad_part_types_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_part_types.RunWorkerCompleted

        Dim intRecord_no As Integer
        Dim strPart_type_id As String
        Dim strPart_type_description As String

        Try
            cbePart_type.Properties.Items.Clear()

            cbePart_type.Properties.Items.Add(New TextToID(-1, "<" & tlFensavo.Tl(4475) & ">"))

            If ds_is_valid(dsPart_types) Then
                For Each dr As DataRow In dsPart_types.Tables(0).Rows
                    intRecord_no = IIf(IsDBNull(dr.Item("record_no")), -1, dr.Item("record_no"))
                    strPart_type_id = IIf(IsDBNull(dr.Item("part_type_id")), "", dr.Item("part_type_id"))
                    strPart_type_description = IIf(IsDBNull(dr.Item("part_type_description")), "", dr.Item("part_type_description"))

                    ' A part type is kept when its record_no is present and at least one of its id
                    ' or description is non-empty; an id "A" with no description is shown as "A:
                    ' ".
                    If intRecord_no <> -1 AndAlso Not (String.IsNullOrEmpty(strPart_type_id) And String.IsNullOrEmpty(strPart_type_description)) Then
                        cbePart_type.Properties.Items.Add(New TextToID(intRecord_no, strPart_type_id & ": " & strPart_type_description))
                    End If
                Next
            End If

            If cbePart_type.Properties.Items.Count > 0 Then
                If intPart_type_record_no > 0 Then
                    cbePart_type.SelectedItem = intPart_type_record_no
                Else
                    cbePart_type.SelectedIndex = 0
                End If
            End If

        Catch ex As Exception
            logg("Exception in frmProduction_settings_input_form - bgwLoad_part_types_RunWorkerCompleted, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Needs a completed search to have a grid data source. Changed rows are routed by
    ''' "setting_type" into five tables, and a row with any other type is not saved. Each non-empty
    ''' table is sent to its own service in a fixed order: part, tool, machine, machine_machine,
    ''' then tool_machine.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click

        Try

            ' This requires a completed search. Before that, DataSource is Nothing and the
            ' exception is logged and reported without saving.
            Dim dt_settings As DataTable = DirectCast(gcSettings.DataSource, DataTable)

            Dim dt_part_settings As New DataTable
            Dim dt_machine_settings As New DataTable
            Dim dt_tool_type_settings As New DataTable
            Dim dt_machine_machine_settings As New DataTable
            Dim dt_tool_machine_settings As New DataTable

            Dim strSetting_type As String
            Dim strNew_property_set_value As String
            Dim strProperty_set_value As String
            Dim intOMSMP_record_no As Integer
            Dim intValue_prio As Integer

            ' The sender name is the form's employee unless the date picker supplies another user.
            Dim strStore_as_sende As String = employee
            dtAdd_date = DateTime.MinValue

            ' Cancelling the date picker leaves the method before anything is saved.
            If bolPrompt_for_date Then
                Dim frm As New frmDate_picker(Now, False)
                frm.ShowDialog(Me)
                If frm.Selected Then
                    dtAdd_date = frm.SelectedDate
                    strStore_as_sende = frm.SelectedUser
                Else
                    Exit Sub
                End If
            End If

            dt_part_settings.Columns.Add("part_no")
            dt_part_settings.Columns.Add("part_type_record_link")
            dt_part_settings.Columns.Add("omsmp_record_no")
            dt_part_settings.Columns.Add("property_set_value")
            dt_part_settings.Columns.Add("value_priority")

            dt_machine_settings.Columns.Add("machine_id")
            dt_machine_settings.Columns.Add("part_no")
            dt_machine_settings.Columns.Add("part_type_record_link")
            dt_machine_settings.Columns.Add("omsmp_record_no")
            dt_machine_settings.Columns.Add("property_set_value")
            dt_machine_settings.Columns.Add("value_priority")

            dt_tool_type_settings.Columns.Add("tool_id")
            dt_tool_type_settings.Columns.Add("tool_type_record_link")
            dt_tool_type_settings.Columns.Add("omsmp_record_no")
            dt_tool_type_settings.Columns.Add("property_set_value")
            dt_tool_type_settings.Columns.Add("value_priority")

            dt_machine_machine_settings.Columns.Add("machine_id")
            dt_machine_machine_settings.Columns.Add("machine_type_record_link")
            dt_machine_machine_settings.Columns.Add("omsmp_record_no")
            dt_machine_machine_settings.Columns.Add("property_set_value")
            dt_machine_machine_settings.Columns.Add("value_priority")

            dt_tool_machine_settings.Columns.Add("machine_id")
            dt_tool_machine_settings.Columns.Add("tool_id")
            dt_tool_machine_settings.Columns.Add("tool_type_record_link")
            dt_tool_machine_settings.Columns.Add("omsmp_record_no")
            dt_tool_machine_settings.Columns.Add("property_set_value")
            dt_tool_machine_settings.Columns.Add("value_priority")

            For Each dr As DataRow In dt_settings.Rows

                strSetting_type = IIf(IsDBNull(dr.Item("setting_type")), "", dr.Item("setting_type"))
                strNew_property_set_value = IIf(IsDBNull(dr.Item("new_property_set_value")), "", dr.Item("new_property_set_value"))
                strProperty_set_value = IIf(IsDBNull(dr.Item("property_set_value")), "", dr.Item("property_set_value"))
                intOMSMP_record_no = IIf(IsDBNull(dr.Item("omsmp_record_no")), -1, dr.Item("omsmp_record_no"))
                intValue_prio = IIf(IsDBNull(dr.Item("value_priority")), 0, dr.Item("value_priority"))

                ' Both values are trimmed, so an edit that only adds spaces does not count as a
                ' change: " 5 " against "5" is not saved.
                strNew_property_set_value = strNew_property_set_value.Trim
                strProperty_set_value = strProperty_set_value.Trim

                ' When a date has been chosen, every row is sent, even unchanged ones, so each
                ' value is stored with that timestamp.
                If strNew_property_set_value <> strProperty_set_value Or (bolPrompt_for_date AndAlso dtAdd_date <> DateTime.MinValue) Then
                    Select Case strSetting_type
                        Case "part"
                            Dim dr_part_setting As DataRow = dt_part_settings.NewRow
                            ' The part and machine rows take the criteria from the last search or
                            ' from the caller's properties, not from the current text in the
                            ' fields.
                            dr_part_setting.Item("part_no") = Part_no
                            dr_part_setting.Item("part_type_record_link") = Part_type_record_no
                            dr_part_setting.Item("omsmp_record_no") = intOMSMP_record_no
                            dr_part_setting.Item("property_set_value") = strNew_property_set_value
                            dr_part_setting.Item("value_priority") = intValue_prio
                            dt_part_settings.Rows.Add(dr_part_setting)

                        Case "machine"
                            Dim dr_machine_setting As DataRow = dt_machine_settings.NewRow
                            dr_machine_setting.Item("machine_id") = Machine_id
                            dr_machine_setting.Item("part_no") = Part_no
                            dr_machine_setting.Item("part_type_record_link") = Part_type_record_no
                            dr_machine_setting.Item("omsmp_record_no") = intOMSMP_record_no
                            dr_machine_setting.Item("property_set_value") = strNew_property_set_value
                            dr_machine_setting.Item("value_priority") = intValue_prio
                            dt_machine_settings.Rows.Add(dr_machine_setting)

                        Case "tool"
                            Dim dr_tool_type_setting As DataRow = dt_tool_type_settings.NewRow
                            dr_tool_type_setting.Item("tool_id") = Tool_id
                            ' The tool, machine_machine and tool_machine tables always send -1 as
                            ' their type record link.
                            dr_tool_type_setting.Item("tool_type_record_link") = -1
                            dr_tool_type_setting.Item("omsmp_record_no") = intOMSMP_record_no
                            dr_tool_type_setting.Item("property_set_value") = strNew_property_set_value
                            dr_tool_type_setting.Item("value_priority") = intValue_prio
                            dt_tool_type_settings.Rows.Add(dr_tool_type_setting)

                        Case "machine_machine"
                            Dim dr_machine_machine_setting As DataRow = dt_machine_machine_settings.NewRow
                            dr_machine_machine_setting.Item("machine_id") = Machine_id
                            dr_machine_machine_setting.Item("machine_type_record_link") = -1
                            dr_machine_machine_setting.Item("omsmp_record_no") = intOMSMP_record_no
                            dr_machine_machine_setting.Item("property_set_value") = strNew_property_set_value
                            dr_machine_machine_setting.Item("value_priority") = intValue_prio
                            dt_machine_machine_settings.Rows.Add(dr_machine_machine_setting)

                        Case "tool_machine"
                            Dim dr_tool_machine_setting As DataRow = dt_tool_machine_settings.NewRow
                            dr_tool_machine_setting.Item("tool_id") = Tool_id
                            dr_tool_machine_setting.Item("machine_id") = Machine_id
                            dr_tool_machine_setting.Item("tool_type_record_link") = -1
                            dr_tool_machine_setting.Item("omsmp_record_no") = intOMSMP_record_no
                            dr_tool_machine_setting.Item("property_set_value") = strNew_property_set_value
                            dr_tool_machine_setting.Item("value_priority") = intValue_prio
                            dt_tool_machine_settings.Rows.Add(dr_tool_machine_setting)


                    End Select
                End If
            Next

            ' bolOK is combined with the non-short-circuit And, so every remaining table is still
            ' sent after one call returns False, and any single failure shows the message.
            Dim bolOK As Boolean = True
            Dim dsSave_settings As DataSet

            If dt_part_settings.Rows.Count > 0 Then
                dsSave_settings = New DataSet
                dsSave_settings.Tables.Add(dt_part_settings)

                ' Without a chosen date the objwsAdmin services are used; with one, the objws
                ' timestamp variants get the date as a "yyyy-MM-dd HH:mm:ss" string. The same
                ' choice repeats for each of the five tables.
                If Not bolPrompt_for_date OrElse dtAdd_date = DateTime.MinValue Then
                    bolOK = bolOK And objwsAdmin.fensavo_update_part_setting_part_property_16_1_121(StrCompany_id, StrCompany_key, dsSave_settings, strStore_as_sende)
                Else
                    bolOK = bolOK And objws.fensavo_update_part_setting_part_property_with_timestamp_16_1_121(StrCompany_id, StrCompany_key, dsSave_settings, dtAdd_date.ToString("yyyy-MM-dd HH:mm:ss"), strStore_as_sende)
                End If
            End If

            If dt_tool_type_settings.Rows.Count > 0 Then
                dsSave_settings = New DataSet
                dsSave_settings.Tables.Add(dt_tool_type_settings)

                If Not bolPrompt_for_date OrElse dtAdd_date = DateTime.MinValue Then
                    bolOK = bolOK And objwsAdmin.fensavo_update_tool_setting_tool_property_16_1_121(StrCompany_id, StrCompany_key, dsSave_settings, strStore_as_sende)
                Else
                    bolOK = bolOK And objws.fensavo_update_tool_setting_tool_property_with_timestamp_16_1_121(StrCompany_id, StrCompany_key, dsSave_settings, dtAdd_date.ToString("yyyy-MM-dd HH:mm:ss"), strStore_as_sende)
                End If
            End If

            If dt_machine_settings.Rows.Count > 0 Then
                dsSave_settings = New DataSet
                dsSave_settings.Tables.Add(dt_machine_settings)

                If Not bolPrompt_for_date OrElse dtAdd_date = DateTime.MinValue Then
                    bolOK = bolOK And objwsAdmin.fensavo_update_machine_setting_part_type_property_16_1_121(StrCompany_id, StrCompany_key, dsSave_settings, strStore_as_sende)
                Else
                    bolOK = bolOK And objws.fensavo_update_machine_setting_part_type_property_with_timestamp_16_1_121(StrCompany_id, StrCompany_key, dsSave_settings, dtAdd_date.ToString("yyyy-MM-dd HH:mm:ss"), strStore_as_sende)
                End If
            End If

            If dt_machine_machine_settings.Rows.Count > 0 Then
                dsSave_settings = New DataSet
                dsSave_settings.Tables.Add(dt_machine_machine_settings)

                If Not bolPrompt_for_date OrElse dtAdd_date = DateTime.MinValue Then
                    bolOK = bolOK And objwsAdmin.fensavo_update_machine_machine_setting_machine_property_16_1_121(StrCompany_id, StrCompany_key, dsSave_settings, strStore_as_sende)
                Else
                    bolOK = bolOK And objws.fensavo_update_machine_machine_setting_machine_property_with_timestamp_16_1_121(StrCompany_id, StrCompany_key, dsSave_settings, dtAdd_date.ToString("yyyy-MM-dd HH:mm:ss"), strStore_as_sende)
                End If
            End If

            If dt_tool_machine_settings.Rows.Count > 0 Then
                dsSave_settings = New DataSet
                dsSave_settings.Tables.Add(dt_tool_machine_settings)

                If Not bolPrompt_for_date OrElse dtAdd_date = DateTime.MinValue Then
                    bolOK = bolOK And objwsAdmin.fensavo_update_tool_machine_setting_tool_type_property_16_1_121(StrCompany_id, StrCompany_key, dsSave_settings, strStore_as_sende)
                Else
                    bolOK = bolOK And objws.fensavo_update_tool_machine_setting_tool_type_property_with_timestamp_16_1_121(StrCompany_id, StrCompany_key, dsSave_settings, dtAdd_date.ToString("yyyy-MM-dd HH:mm:ss"), strStore_as_sende)
                End If
            End If

            ' Success is set and the form closed only when Close_on_update is on; otherwise the
            ' form stays open with the grid as it is.
            If Not bolOK Then
                MsgBox("Misslyckades med att spara delar av inmatningsgruppen.", MsgBoxStyle.Exclamation, "Spara inmatningsgrupp")
            Else
                If Close_on_update Then
                    bolSuccess = True
                    Me.Close()
                End If
            End If

        Catch ex As Exception
            logg("Exception in frmProduction_settings_input_form - btnUpdate_Click, message: " & ex.Message)
            MsgBox("Misslyckades med att spara delar av inmatningsgruppen.", MsgBoxStyle.Exclamation, "Spara inmatningsgrupp")
        End Try

    End Sub

    ''' <summary>
    ''' Only in touch mode: a click on the new-value cell of a row with data_source 0 (a DBNull
    ''' data_source also counts as 0) opens the on-screen keyboard. The value left in strEt_initial
    ''' after the keyboard form closes is written back to the cell unless the form reports
    ''' Cancelled.
    ''' </summary>
    Private Sub gvSettings_RowCellClick(sender As Object, e As RowCellClickEventArgs) Handles gvSettings.RowCellClick

        Dim parent_view As GridView
        Dim intRow_handle As Integer
        Dim strEt_label As String
        Dim strEt_initial As String

        Try
            If Touch Then
                parent_view = CType(sender, GridView)

                If parent_view IsNot Nothing Then
                    intRow_handle = e.RowHandle

                    If e.Column.FieldName = "new_property_set_value" AndAlso IIf(IsDBNull(parent_view.GetRowCellValue(intRow_handle, "data_source")), 0, parent_view.GetRowCellValue(intRow_handle, "data_source")) = 0 Then

                        intRow_handle = e.RowHandle
                        strEt_initial = IIf(IsDBNull(gvSettings.GetRowCellValue(intRow_handle, "new_property_set_value")), "", gvSettings.GetRowCellValue(intRow_handle, "new_property_set_value"))
                        strEt_label = IIf(IsDBNull(gvSettings.GetRowCellValue(intRow_handle, "property_description")), "", gvSettings.GetRowCellValue(intRow_handle, "property_description"))

                        Dim frm As New frmKeyboard
                        frm.show_input_form(strEt_initial, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 200, strEt_label, "Ange nytt värde", 0, 0, Nothing, "", Nothing, Nothing, strEt_initial, False, False, Nothing, Nothing, False, True, False, 0, "", False)

                        If Not frm.Cancelled Then
                            gvSettings.SetRowCellValue(intRow_handle, "new_property_set_value", strEt_initial)
                        End If

                    End If

                End If
            End If
        Catch ex As Exception
            logg("Exception in frmProduction_settings_input_form - gvSettings_RowCellClick, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Closing this way always leaves Success False, so a caller can tell it apart from a close
    ''' after a successful save.
    ''' </summary>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        bolSuccess = False
        Close()
    End Sub

    ''' <summary>
    ''' Sets all captions through tlFensavo; the update and close buttons get one of two caption
    ''' pairs depending on Close_on_update.
    ''' </summary>
    Private Sub translate_form()

        lblInput_group_label.Text = tlFensavo.Tl(5005)
        lblMachine_id_label.Text = tlFensavo.Tl(1)
        lblPart_no_label.Text = tlFensavo.Tl(393)
        lblPart_type.Text = tlFensavo.Tl(2965) '"Artikeltyp"
        lblTool_id_label.Text = tlFensavo.Tl(704)

        If Close_on_update Then
            btnUpdate.Text = tlFensavo.Tl(3272) '"Stäng och spara"
            btnClose.Text = tlFensavo.Tl(484) '"Avbryt"
        Else
            btnUpdate.Text = tlFensavo.Tl(43) '"Uppdatera"
            btnClose.Text = tlFensavo.Tl(792) '"Stäng"
        End If

        btnSearch.Text = tlFensavo.Tl(516) '"Sök"
        Text = tlFensavo.Tl(3551) 'Produktionsinställningar
    End Sub

    ''' <summary>
    ''' Cancels editing for rows with data_source 2 and for rows whose property link is locked on
    ''' the current tool. The two checks sit in separate Try blocks, so a failure in one does not
    ''' skip the other. The checks use the focused row and only run when some row is selected.
    ''' </summary>
    Private Sub gvSettings_ShowingEditor(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles gvSettings.ShowingEditor

        Try
            Dim parent_view As GridView = CType(sender, GridView)

            If parent_view.GetSelectedRows.Length > 0 Then
                Dim intRow_handle As Integer = parent_view.FocusedRowHandle

                Try
                    If IIf(IsDBNull(parent_view.GetRowCellValue(intRow_handle, "data_source")), 0, parent_view.GetRowCellValue(intRow_handle, "data_source")) = 2 Then
                        e.Cancel = True
                    End If
                Catch ex As Exception
                    logg("Exception in frmPart_settings_main - gvSettings_ShowingEditor, disable edit for data_source. Message: " & ex.Message)
                End Try

                Try
                    Dim int_property_link As Integer = CInt(IIf(IsDBNull(parent_view.GetRowCellValue(intRow_handle, "property_record_link")), -1, parent_view.GetRowCellValue(intRow_handle, "property_record_link")))

                    If int_property_link > -1 AndAlso dictLocked_settings.ContainsKey(strTool_id) AndAlso dictLocked_settings.Item(strTool_id).Contains(int_property_link) Then
                        e.Cancel = True
                    End If
                Catch ex As Exception
                    logg("Exception in frmProduction_settings_input_form - gvTool_setting_tool_type_property_ShowingEditor, disable edit for locked tool. Message: " & ex.Message)
                End Try

            End If

        Catch ex As Exception
            logg("Exception in frmProduction_settings_input_form - gvSettings_ShowingEditor, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Rows with data_source 1 get, in the new-value column, the list editor that listManager
    ''' returns for the row's checklist_record_no. An editor is registered with the grid only once.
    ''' Its font is matched to the grid rows and its drop-down shows as many rows as it has items,
    ''' so the whole list is visible without scrolling.
    ''' </summary>
    Private Sub gvSettings_CustomRowCellEdit(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles gvSettings.CustomRowCellEdit
        Try

            If TypeOf sender Is GridView Then
                Dim view As GridView = CType(sender, GridView)

                If e.Column.FieldName = "new_property_set_value" AndAlso IIf(IsDBNull(view.GetRowCellValue(e.RowHandle, "data_source")), 0, view.GetRowCellValue(e.RowHandle, "data_source")) = 1 Then

                    Dim lngList_record_link As Integer = CInt(IIf(IsDBNull(view.GetRowCellValue(e.RowHandle, "checklist_record_no")), -1, view.GetRowCellValue(e.RowHandle, "checklist_record_no")))
                    Dim rep As RepositoryItem = listManager.GetRepository(lngList_record_link)

                    If rep IsNot Nothing Then
                        If Not view.GridControl.RepositoryItems.Contains(rep) Then
                            view.GridControl.RepositoryItems.Add(rep)
                        End If

                        e.RepositoryItem = rep

                        e.RepositoryItem.Appearance.Font = view.Appearance.Row.Font

                        If TypeOf e.RepositoryItem Is DevExpress.XtraEditors.Repository.RepositoryItemComboBox Then
                            Dim cb As DevExpress.XtraEditors.Repository.RepositoryItemComboBox = CType(e.RepositoryItem, DevExpress.XtraEditors.Repository.RepositoryItemComboBox)
                            cb.DropDownRows = cb.Items.Count
                        ElseIf TypeOf e.RepositoryItem Is DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit Then
                            Dim ccb As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit = CType(e.RepositoryItem, DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit)
                            ccb.DropDownRows = ccb.Items.Count
                        End If

                    End If

                End If

            End If
        Catch ex As Exception
            logg("Exception in gvSettings_CustomRowCellEdit, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Greys the new-value cell under the same two conditions that make ShowingEditor cancel
    ''' editing, so grey cells match the cells that cannot be edited.
    ''' </summary>
    Private Sub gvSettings_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles gvSettings.RowCellStyle
        Try
            Dim view As GridView = CType(sender, GridView)
            Dim intRow_handle As Integer = e.RowHandle

            If e.Column.FieldName = "new_property_set_value" AndAlso IIf(IsDBNull(view.GetRowCellValue(intRow_handle, "data_source")), 0, view.GetRowCellValue(intRow_handle, "data_source")) = 2 Then
                e.Appearance.BackColor = Color.LightGray
            End If

            Try
                If e.Column.FieldName = "new_property_set_value" Then
                    Dim int_property_link As Integer = CInt(IIf(IsDBNull(view.GetRowCellValue(intRow_handle, "property_record_link")), -1, view.GetRowCellValue(intRow_handle, "property_record_link")))

                    If int_property_link > -1 AndAlso dictLocked_settings.ContainsKey(strTool_id) AndAlso dictLocked_settings.Item(strTool_id).Contains(int_property_link) Then
                        e.Appearance.BackColor = Color.LightGray
                    End If
                End If
            Catch ex As Exception
                logg("Exception in frmProduction_settings_input_form - gvSettings_RowCellStyle, set grey color for locked tool. Message: " & ex.Message)
            End Try

        Catch ex As Exception
            logg("Exception in frmProduction_settings_input_form - gvSettings_RowCellStyle, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' RowsInfo item 0 is the topmost row on screen, so this focuses the row just above it and the
    ''' grid scrolls up by one row; with handle 10 at the top, row 9 is focused.
    ''' </summary>
    Private Sub btnRow_up_Click(sender As Object, e As EventArgs) Handles btnRow_up.Click

        Try
            gvSettings.FocusedRowHandle = DirectCast(gvSettings.GetViewInfo(), GridViewInfo).RowsInfo.Item(0).RowHandle - 1
        Catch ex As Exception
            logg("Exception in frmProduction_settings_input_form - btnRow_up_Click, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Focuses the last row on screen: with handle 10 at the top and 8 rows shown, row 17 is
    ''' focused, and the grid scrolls when that row is only partly visible.
    ''' </summary>
    Private Sub btnRow_down_Click(sender As Object, e As EventArgs) Handles btnRow_down.Click
        Try
            gvSettings.FocusedRowHandle = DirectCast(gvSettings.GetViewInfo(), GridViewInfo).RowsInfo.Item(0).RowHandle + (DirectCast(gvSettings.GetViewInfo(), GridViewInfo).RowsInfo.Count - 1)
        Catch ex As Exception
            logg("Exception in frmProduction_settings_input_form - btnRow_down_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Calls the handler's load_settings, then restores the grid layout from the first file that
    ''' exists: the per-user or per-machine file, then the shared default file, then the user's
    ''' overview file. When none exists, the defaults from adjust_grid_before_layout remain. It is
    ''' called after DataSource is set, so the columns the layout refers to already exist.
    ''' </summary>
    Private Sub restore_xml_settings(ByRef gcTable As GridControl, ByRef lhLayout_handler As Layout_Handler)

        Try
            If gcTable IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                lhLayout_handler.load_settings()
            End If
            If My.Computer.FileSystem.FileExists(lhLayout_handler.Functionspecific_settings_file) Then
                logg("frmProduction_settings_input_form - restore_xml_settings, use specific settings.")
                gcTable.MainView.RestoreLayoutFromXml(lhLayout_handler.Functionspecific_settings_file)
            ElseIf My.Computer.FileSystem.FileExists(lhLayout_handler.alternative_standard_settings_file) Then
                logg("frmProduction_settings_input_form - restore_xml_settings, use default settings.")
                gcTable.MainView.RestoreLayoutFromXml(lhLayout_handler.alternative_standard_settings_file)
            ElseIf My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                logg("frmProduction_settings_input_form - restore_xml_settings, use default user settings.")
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            End If
        Catch ex As Exception
            logg("Errors occurred in frmProduction_settings_input_form - restore_xml_settings message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Gives the active combo or checked combo editor, and its drop-down list, the same font as the
    ''' grid rows, so touch-sized text stays the same size while editing.
    ''' </summary>
    Private Sub gvSettings_ShownEditor(sender As Object, e As EventArgs) Handles gvSettings.ShownEditor
        Try
            If gvSettings.ActiveEditor IsNot Nothing AndAlso TypeOf gvSettings.ActiveEditor Is ComboBoxEdit Then
                Dim cbe As ComboBoxEdit = CType(gvSettings.ActiveEditor, ComboBoxEdit)

                cbe.Properties.AppearanceDropDown.Font = gvSettings.Appearance.Row.Font
                cbe.Font = gvSettings.Appearance.Row.Font

            ElseIf gvSettings.ActiveEditor IsNot Nothing AndAlso TypeOf gvSettings.ActiveEditor Is CheckedComboBoxEdit Then
                Dim cbe As CheckedComboBoxEdit = CType(gvSettings.ActiveEditor, CheckedComboBoxEdit)

                cbe.Properties.AppearanceDropDown.Font = gvSettings.Appearance.Row.Font
                cbe.Font = gvSettings.Appearance.Row.Font

            End If
        Catch ex As Exception
            logg("Exception in frmProduction_settings_input_form - gvSettings_ShownEditor, message: " & ex.Message)
        End Try
    End Sub
End Class
