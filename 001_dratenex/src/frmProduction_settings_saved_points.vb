' Maintains two server-side lists through web-service calls: saved point types, which are plain
' descriptions, and saved points, which link a type to a machine, part, tool, timestamp, note and
' user. On load, three BackgroundWorkers fetch the types, the points and the machine/part/tool
' choices. Each DoWork only fills a DataSet field, and the matching RunWorkerCompleted binds it on
' the UI thread. Edit buttons copy the selected grid row into the editors and remember its
' record_no in a field, where -1 means "nothing loaded". Save-new creates, save updates the
' remembered record, and each successful write reloads its list through the same worker.
Imports System.ComponentModel

Public Class frmProduction_settings_saved_points

#Region " Attributes "

    Private Username As String 'Username for the logged in user, used when saving points

    ''' <summary>
    ''' Written by the type worker's DoWork and read by its completion handler; if the fetch throws,
    ''' it keeps its previous value.
    ''' </summary>
    Private dsSaved_point_types As DataSet
    ''' <summary>
    ''' record_no of the type loaded by btnEdit, or -1; btnSave only writes while this is above -1,
    ''' and clear_production_settings_saved_points_type resets it.
    ''' </summary>
    Private intSelected_type_record_no As Integer = -1

    ''' <summary>
    ''' Loaded in the constructor and then used by both grid completion handlers to turn column
    ''' field names into captions.
    ''' </summary>
    Private ttTranslate_table As New Translate_Tables

    ''' <summary>
    ''' The three lookup datasets are filled together by bgwLoad_other_data_DoWork and consumed once
    ''' by its completion handler to fill the machine, part and tool editors.
    ''' </summary>
    Private dsMachines As DataSet
    Private dsParts As DataSet
    Private dsTools As DataSet

    ''' <summary>
    ''' record_no of the saved point loaded by the point edit button, or -1 when none is loaded
    ''' (also when the row's record_no is DBNull); the point save button does nothing while it is
    ''' -1.
    ''' </summary>
    Private intSelected_point_record_no As Integer = -1
    ''' <summary>
    ''' Filled by bgwLoad_production_settings_saved_points_DoWork and bound to the points grid when
    ''' that worker completes.
    ''' </summary>
    Private dsSaved_points As DataSet
    ''' <summary>
    ''' Starts True and changes only through the Editable setter, which also keeps the write buttons
    ''' in step.
    ''' </summary>
    Private bolEditable As Boolean = True

#End Region

#Region " Properties "

    ''' <summary>
    ''' The setter pushes the flag to the six write buttons, covering save-new, save and delete for
    ''' both types and points. The edit and order-search buttons stay enabled, so a read-only user
    ''' can still load a record into the editors but cannot store or delete anything.
    ''' </summary>
    Public Property Editable As Boolean
        Get
            Return bolEditable
        End Get
        Set(value As Boolean)
            bolEditable = value
            btnDelete.Enabled = bolEditable
            btnProduction_settings_saved_point_save_new.Enabled = bolEditable
            btnProduction_settings_saved_point_save.Enabled = bolEditable
            btnProduction_settings_saved_point_delete.Enabled = bolEditable

            btnSave.Enabled = bolEditable
            btnSave_new.Enabled = bolEditable
        End Set
    End Property

#End Region

#Region " Constructors "

    ''' <summary>
    ''' InitializeComponent must run first, because translate_form and the Editable setter both
    ''' touch controls it creates. The translation table is loaded here so the column captions can
    ''' be translated later, when the workers complete after Load.
    ''' </summary>
    Public Sub New(Username As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Username = Username

        'Load translations
        ttTranslate_table.load_translation()

        translate_form()

        'Editable
        If check_security("Saved Points - Write") > usFensavo.Usertype Then
            Me.Editable = False
        End If

    End Sub

    ''' <summary>
    ''' Sets every caption from numeric text keys through tlFensavo.Tl. The same key is reused
    ''' wherever the type and point panels show the same caption.
    ''' </summary>
    Private Sub translate_form()

        Me.Text = tlFensavo.Tl(5197)
        Me.btnDelete.Text = tlFensavo.Tl(1981) '"Ta bort"
        Me.btnEdit.Text = tlFensavo.Tl(506) '"Redigera"
        Me.btnSave.Text = tlFensavo.Tl(43) '"Spara"
        Me.btnSave_new.Text = tlFensavo.Tl(515) '"Spara ny"
        btnProduction_settings_saved_point_delete.Text = tlFensavo.Tl(1981)
        btnProduction_settings_saved_point_edit.Text = tlFensavo.Tl(506)
        btnProduction_settings_saved_point_save.Text = tlFensavo.Tl(43)
        btnProduction_settings_saved_point_save_new.Text = tlFensavo.Tl(515)
        gcProduction_settings_saved_point_types.Text = tlFensavo.Tl(361)
        lblDescription.Text = tlFensavo.Tl(19) '"Beskrivning"
        xtpProduction_setting_type.Text = tlFensavo.Tl(361)
        xtpProduction_settings_saved_point.Text = tlFensavo.Tl(5197)
        gcProduciont_settings_saved_point.Text = tlFensavo.Tl(5198)
        lblProduction_settings_saved_point_machine_id.Text = tlFensavo.Tl(1)
        lblProduction_settings_saved_point_note.Text = tlFensavo.Tl(115)
        lblProduction_settings_saved_point_part_no.Text = tlFensavo.Tl(604)
        lblProduction_settings_saved_point_timestamp.Text = tlFensavo.Tl(3364)
        lblProduction_settings_saved_point_tool_id.Text = tlFensavo.Tl(704)
        lblProduction_settings_saved_points_type.Text = tlFensavo.Tl(361)
        gcProduction_setting_type.Text = tlFensavo.Tl(361)
        btnSearch_order.Text = tlFensavo.Tl(3378)
    End Sub

#End Region

#Region " Background workers "

#Region "bgwLoad_production_settings_saved_point_types"

    ''' <summary>
    ''' Starts the type fetch only when the worker is idle, so a request made while a fetch is
    ''' running is ignored rather than queued.
    ''' </summary>
    Private Sub load_production_settings_saved_point_types()
        Try
            If Not bgwLoad_production_settings_saved_point_types.IsBusy Then
                bgwLoad_production_settings_saved_point_types.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmProduction_settings_saved_points - load_production_settings_saved_point_type, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Centres on the owner, then starts the type and point fetches, defaults the point timestamp
    ''' to now and starts the lookup fetch. The three workers run independently and may complete in
    ''' any order.
    ''' </summary>
    Private Sub frmProduction_settings_saved_points_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CenterForm(Me, Me.Owner)
        load_production_settings_saved_point_types()
        load_production_settings_saved_points()
        Me.deTimestamp.DateTime = Now
        load_other_data()
    End Sub

    ''' <summary>
    ''' Runs on a worker thread, so it only stores the result. Binding and combo filling happen in
    ''' the completion handler on the UI thread.
    ''' </summary>
    Private Sub bgwLoad_production_settings_saved_point_types_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_production_settings_saved_point_types.DoWork
        Try
            dsSaved_point_types = objwsAdmin.fensavo_get_productions_setting_saved_point_type(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmProduction_settings_saved_points - bgwLoad_production_settings_saved_point_types_Dowork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the first table to the type grid, translates the captions and hides the key columns.
    ''' It then rebuilds the type combo used by the point editor, holding ID and description pairs.
    ''' For example, rows (5,"Start"), (DBNull,"X") and (7,"") add only the pair for 5, because rows
    ''' with a DBNull record_no or an empty description are skipped.
    ''' </summary>
    Private Sub bgwLoad_production_settings_saved_point_types_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_production_settings_saved_point_types.RunWorkerCompleted
        Try
            Dim intRecord_no As Integer
            Dim strDescription As String
            If dsSaved_point_types.Tables.Count > 0 Then
                Me.gcProduction_settings_saved_point_types.DataSource = dsSaved_point_types.Tables(0)
                For Each gc As DevExpress.XtraGrid.Columns.GridColumn In Me.gvProduction_settings_saved_point_types.Columns
                    gc.Caption = ttTranslate_table.Translate(gc.FieldName)
                    If gc.FieldName = "record_no" Then
                        gc.Visible = False
                    End If
                    If gc.FieldName = "company_id" Then
                        gc.Visible = False
                    End If
                Next

                ' Cleared before refilling because this handler also runs after every type save or
                ' delete, and items would otherwise be duplicated.
                Me.cbeProduction_settings_save_point_type.Properties.Items.Clear()
                For Each dr As DataRow In dsSaved_point_types.Tables(0).Rows
                    intRecord_no = IIf(IsDBNull(dr("record_no")), -1, dr("record_no"))
                    strDescription = IIf(IsDBNull(dr("description")), "", dr("description"))
                    If intRecord_no <> -1 AndAlso Not String.IsNullOrEmpty(strDescription) Then
                        cbeProduction_settings_save_point_type.Properties.Items.Add(New TextToID(intRecord_no, strDescription))
                    End If
                Next

                ' Preselects the first type so a new point has a type by default. With no items
                ' nothing is selected, and the point save handlers then send -1 through their
                ' catch.
                If cbeProduction_settings_save_point_type.Properties.Items.Count > 0 Then
                    cbeProduction_settings_save_point_type.SelectedIndex = 0
                End If

            End If
        Catch ex As Exception
            logg("Exception in frmProduction_settings_saved_points - bgwLoad_production_settings_saved_point_types, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Creates a new type from the description box with a synchronous service call on the UI
    ''' thread. It ignores any record loaded by btnEdit, so the loaded type stays unchanged, and the
    ''' editor is cleared afterwards. An empty description shows a message and makes no call.
    ''' </summary>
    Private Sub btnSave_new_Click(sender As Object, e As EventArgs) Handles btnSave_new.Click
        Try
            If Not String.IsNullOrEmpty(Me.teDescription.Text) Then
                If objwsAdmin.fensavo_create_productions_setting_saved_point_type(StrCompany_id, StrCompany_key, Me.teDescription.Text) = True Then
                    load_production_settings_saved_point_types()
                    clear_production_settings_saved_points_type()
                Else
                    MsgBox(tlFensavo.Tl(5199) & " " & Me.teDescription.Text)
                End If
            Else
                MsgBox(tlFensavo.Tl(5200) & ".")
            End If
        Catch ex As Exception
            logg("Exception in frmProduction_settings_saved_points - btnSave_new_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the first selected grid row and copies its record_no and description into the editor.
    ''' This arms btnSave for an update of that record.
    ''' </summary>
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            If Me.gvProduction_settings_saved_point_types.SelectedRowsCount > 0 Then
                Dim intRow As Integer = Me.gvProduction_settings_saved_point_types.GetSelectedRows(0)
                Me.intSelected_type_record_no = Me.gvProduction_settings_saved_point_types.GetRowCellValue(intRow, "record_no")
                Me.teDescription.Text = Me.gvProduction_settings_saved_point_types.GetRowCellValue(intRow, "description")
            End If
        Catch ex As Exception
            logg("Exception in frmProduction_settings_saved_points - btnEdit_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' After this btnSave does nothing until btnEdit loads a type again.
    ''' </summary>
    Private Sub clear_production_settings_saved_points_type()
        Me.teDescription.Text = ""
        Me.intSelected_type_record_no = -1
    End Sub

    ''' <summary>
    ''' Updates the type loaded by btnEdit with the edited description. When no type is loaded, the
    ''' outer check fails and nothing is shown.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            If Me.intSelected_type_record_no > -1 Then 'Should always be true but check just to make sure
                If Not String.IsNullOrEmpty(Me.teDescription.Text) Then
                    If objwsAdmin.fensavo_update_productions_setting_saved_point_type(StrCompany_id, StrCompany_key, Me.intSelected_type_record_no, Me.teDescription.Text) = True Then
                        load_production_settings_saved_point_types()
                        clear_production_settings_saved_points_type()
                    Else
                        MsgBox(tlFensavo.Tl(5201) & " " & Me.teDescription.Text)
                    End If
                Else
                    MsgBox(tlFensavo.Tl(5202))
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmProduction_settings_saved_points - btnSave_Click, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes the type under the grid selection, not the one loaded into the editor, and asks for
    ''' no confirmation. The description is read before the call so a failure message can name it.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            If Me.gvProduction_settings_saved_point_types.SelectedRowsCount > 0 Then
                Dim intRow As Integer = Me.gvProduction_settings_saved_point_types.GetSelectedRows(0)
                Dim intRecord_no As Integer = Me.gvProduction_settings_saved_point_types.GetRowCellValue(intRow, "record_no")
                Dim strDescription As String = Me.gvProduction_settings_saved_point_types.GetRowCellValue(intRow, "description")
                If objwsAdmin.fensavo_delete_productions_setting_saved_point_type(StrCompany_id, StrCompany_key, intRecord_no) = True Then
                    load_production_settings_saved_point_types()
                Else
                    MsgBox(tlFensavo.Tl(5203) & " " & strDescription)
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmProduction_settings_saved_points - btnDelete_Click, message: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "bgwLoad_other_data"

    ''' <summary>
    ''' The three fetches run in sequence inside one Try. An exception in one skips the ones after
    ''' it, so for example a failing machine list leaves dsParts and dsTools at their previous
    ''' values.
    ''' </summary>
    Private Sub bgwLoad_other_data_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_other_data.DoWork
        Try
            Me.dsMachines = objws.fensavo_get_machine_list_3_0(StrCompany_id, StrCompany_key)

            Me.dsParts = objws.fensavo_get_parts_from_erp(StrCompany_id, StrCompany_key)

            Me.dsTools = objwsAdmin.fensavo_get_active_tools(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmProduction_settings_saved_points - bgwLoad_other_data_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds a computed "tool_id: tool_description" column only when it is not already there, so
    ''' repeated calls and datasets that already carry it are left alone. DBNull parts become empty,
    ''' so tool T12 without a description shows as "T12: ". The editor displays that column and
    ''' returns tool_id as its value.
    ''' </summary>
    Private Sub add_tools_to_grid_look_up(ByRef sleSearch_look_up_edit As DevExpress.XtraEditors.SearchLookUpEdit, ByRef dsTools As DataSet)
        'Update the description combination column from the group of columns only if the dataset is not created 
        'before (as some datasets already contains it from ERP):
        If ds_is_valid(dsTools) = True AndAlso dsTools.Tables(0).Columns.Contains("tool_display_member") = False Then
            dsTools.Tables(0).Columns.Add("tool_display_member", GetType(String))
            For Each dr As DataRow In dsTools.Tables(0).Rows
                dr("tool_display_member") = IIf(IsDBNull(dr("tool_id")), "", dr("tool_id")) & ": " & IIf(IsDBNull(dr("tool_description")), "", dr("tool_description"))
            Next
        End If

        ' The data source is dropped and auto-population is switched off before rebinding, so the
        ' popup shows only the two columns added below and not every column in the table.
        sleSearch_look_up_edit.Properties.DataSource = Nothing
        sleSearch_look_up_edit.Properties.PopupView.OptionsBehavior.AutoPopulateColumns = False

        sleSearch_look_up_edit.Properties.DataSource = New DataView(dsTools.Tables(0))
        sleSearch_look_up_edit.Properties.DisplayMember = "tool_display_member"
        sleSearch_look_up_edit.Properties.ValueMember = "tool_id"

        sleSearch_look_up_edit.Properties.PopupView.Columns.Clear()

        Dim gcTool_id As DevExpress.XtraGrid.Columns.GridColumn = sleSearch_look_up_edit.Properties.PopupView.Columns.AddField("tool_id")
        gcTool_id.VisibleIndex = 0
        gcTool_id.Caption = "Id"

        Dim gcDescription As DevExpress.XtraGrid.Columns.GridColumn = sleSearch_look_up_edit.Properties.PopupView.Columns.AddField("tool_description")
        gcDescription.VisibleIndex = 1
        gcDescription.Caption = "Description"

        sleSearch_look_up_edit.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFit
        ' The popup width is twice the editor width, capped at the form width; an editor 300 wide
        ' on a form 500 wide gives 500.
        sleSearch_look_up_edit.Properties.PopupFormWidth = Math.Min(sleSearch_look_up_edit.Width * 2, Me.Width)
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after the lookup fetch and fills the three point editors from
    ''' whichever datasets are valid.
    ''' </summary>
    Private Sub bgwLoad_other_data_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_other_data.RunWorkerCompleted
        Try
            Dim strObject_no As String
            Dim strObject_name As String

            If ds_is_valid(Me.dsMachines) Then
                Me.cbeMachine_id.Properties.Items.Clear()
                ' A leading entry with an empty value is always added first, so the machine list
                ' is never empty and a point can be saved without a machine (machine_id "").
                Me.cbeMachine_id.Properties.Items.Add(New TextToValue("", tlFensavo.Tl(4998)))
                For Each dr As DataRow In Me.dsMachines.Tables(0).Rows
                    strObject_no = IIf(IsDBNull(dr("object_no")), "", dr("object_no"))
                    strObject_name = IIf(IsDBNull(dr("object_description")), "", dr("object_description"))
                    ' Machines missing either their object number or their description are left
                    ' out of the combo.
                    If Not String.IsNullOrEmpty(strObject_no) AndAlso Not String.IsNullOrEmpty(strObject_name) Then
                        Me.cbeMachine_id.Properties.Items.Add(New TextToValue(strObject_no, strObject_name))
                    End If
                Next
                ' Because the leading entry exists, index 0 is always that empty-value entry, not
                ' a real machine.
                If Me.cbeMachine_id.Properties.Items.Count > 0 Then
                    Me.cbeMachine_id.SelectedIndex = 0
                End If
            End If

            Dim strPart_no As String
            If ds_is_valid(Me.dsParts) Then
                Me.cbeParts.Properties.Items.Clear()
                For Each dr As DataRow In Me.dsParts.Tables(0).Rows
                    strPart_no = IIf(IsDBNull(dr("part_no")), "", dr("part_no"))
                    ' Parts are plain strings, so the part number shown is also the value sent
                    ' when saving.
                    If Not String.IsNullOrEmpty(strPart_no) Then
                        Me.cbeParts.Properties.Items.Add(strPart_no)
                    End If
                Next
                ' Setting EditValue to "" leaves no part preselected rather than picking the first
                ' one.
                If Me.cbeParts.Properties.Items.Count > 0 Then
                    Me.cbeParts.EditValue = ""
                End If
            End If

            ' Runs outside the ds_is_valid checks above; add_tools_to_grid_look_up performs its
            ' own check only for the column step.
            add_tools_to_grid_look_up(Me.glueTools, Me.dsTools)

        Catch ex As Exception
            logg("Exception in frmProduction_settings_saved_points - bgwLoad_other_data_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same idle guard as the other loaders; only the Load handler calls it.
    ''' </summary>
    Private Sub load_other_data()
        Try
            If Not Me.bgwLoad_other_data.IsBusy Then
                Me.bgwLoad_other_data.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmProuction_settings_saved_points - load_other_data, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Gathers each point field in its own Try so a missing or mismatched selection becomes -1 or
    ''' "" instead of aborting the save. For example, with no tool chosen the selected row is
    ''' Nothing, indexing it throws, and tool_id is sent as "". The timestamp is sent as text in the
    ''' 24-hour yyyy-MM-dd HH:mm:ss form, and the logged-in username goes with the record.
    ''' </summary>
    Private Sub btnProduction_settings_saved_point_save_new_Click(sender As Object, e As EventArgs) Handles btnProduction_settings_saved_point_save_new.Click
        Try
            Dim intType As Integer
            Try
                intType = CType(cbeProduction_settings_save_point_type.SelectedItem, TextToID).ID
            Catch ex As Exception
                intType = -1
            End Try
            Dim datTimestamp As Date = Me.deTimestamp.DateTime
            Dim strPart_no As String
            Try
                strPart_no = Me.cbeParts.EditValue
            Catch ex As Exception
                strPart_no = ""
            End Try

            Dim strTool_id As String
            Try
                strTool_id = CType(Me.glueTools.GetSelectedDataRow(), DataRowView)("tool_id")
            Catch ex As Exception
                strTool_id = ""
            End Try

            Dim strMachine_id As String
            Try
                strMachine_id = CType(cbeMachine_id.SelectedItem, TextToValue).value
            Catch ex As Exception
                strMachine_id = ""
            End Try

            If objwsAdmin.fensavo_create_productions_setting_saved_point(StrCompany_id, StrCompany_key, intType, _
                                                                          strMachine_id, strPart_no, strTool_id, datTimestamp.ToString("yyyy-MM-dd HH:mm:ss"), teNote.Text, Me.Username) = True Then
                clear_production_settings_saved_points()
                load_production_settings_saved_points()
            Else
                MsgBox(tlFensavo.Tl(5204) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(43))
            End If
        Catch ex As Exception
            logg("Exception in frmProduction_settings_saved_points - btnProduction_settings_saved_point_save_new_Click, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Resets the point editor to the defaults used after load: empty machine entry, no part, the
    ''' current time, the first type and no loaded record. The tool lookup keeps its value.
    ''' </summary>
    Private Sub clear_production_settings_saved_points()
        Me.teNote.Text = ""
        Me.cbeMachine_id.SelectedIndex = 0
        Me.cbeParts.EditValue = ""
        Me.deTimestamp.DateTime = Now
        Me.cbeProduction_settings_save_point_type.SelectedIndex = 0
        Me.intSelected_point_record_no = -1
    End Sub

#End Region

#Region "bgwLoad_production_settings_saved_points"

    ''' <summary>
    ''' Same idle guard as the type loader; it is called from Load and after each point create,
    ''' update or delete.
    ''' </summary>
    Private Sub load_production_settings_saved_points()
        Try
            If Not Me.bgwLoad_production_settings_saved_points.IsBusy Then
                Me.bgwLoad_production_settings_saved_points.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmProduction_settings_saved_points - load_production_settings_saved_points, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoad_production_settings_saved_points_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_production_settings_saved_points.DoWork
        Try
            Me.dsSaved_points = objwsAdmin.fensavo_get_productions_setting_saved_point(StrCompany_id, StrCompany_key)

        Catch ex As Exception
            logg("Exception in frmProduction_settings_saved_points - bgwLoad_production_settings_saved_points_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the type handler, this one checks for Nothing before using the dataset. It binds the
    ''' first table, translates the captions and hides the key and audit columns. The timestamp
    ''' column gets a fixed 24-hour format matching the text sent on save.
    ''' </summary>
    Private Sub bgwLoad_production_settings_saved_points_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_production_settings_saved_points.RunWorkerCompleted
        Try
            If Not Me.dsSaved_points Is Nothing AndAlso Me.dsSaved_points.Tables.Count > 0 Then
                Me.gcProduction_setting_saved_points.DataSource = Me.dsSaved_points.Tables(0)
                For Each gc As DevExpress.XtraGrid.Columns.GridColumn In Me.gvProduction_setting_saved_points.Columns
                    gc.Caption = ttTranslate_table.Translate(gc.FieldName)
                    If gc.FieldName = "record_no" Then
                        gc.Visible = False
                    ElseIf gc.FieldName = "company_id" Then
                        gc.Visible = False

                    ElseIf gc.FieldName = "type_record_link" Then
                        gc.Visible = False

                    ElseIf gc.FieldName = "created_by" Then
                        gc.Visible = False
                    ElseIf gc.FieldName = "created_time" Then
                        gc.Visible = False
                    ElseIf gc.FieldName = "updated_by" Then
                        gc.Visible = False
                    ElseIf gc.FieldName = "updated_time" Then
                        gc.Visible = False
                    ElseIf gc.FieldName = "timestamp" Then
                        gc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                        gc.DisplayFormat.FormatString = "yyyy-MM-dd HH:mm:ss"

                    End If
                Next

            End If
        Catch ex As Exception
            logg("Exception in frmProduction_settings_saved_points - bgwLoad_production_settings_saved_points_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Needs exactly one selected row. It reads each cell with a DBNull default (empty text, -1 for
    ''' the record and type links, now for the timestamp) and pushes the values into the editors.
    ''' The record_no is kept so the save button updates this record.
    ''' </summary>
    Private Sub btnProduction_settings_saved_point_edit_Click(sender As Object, e As EventArgs) Handles btnProduction_settings_saved_point_edit.Click
        Try
            If Me.gvProduction_setting_saved_points.SelectedRowsCount = 1 Then
                Dim intRow As Integer = Me.gvProduction_setting_saved_points.GetSelectedRows(0)
                Dim strMachine_id As String = IIf(IsDBNull(Me.gvProduction_setting_saved_points.GetRowCellValue(intRow, "machine_id")), "", Me.gvProduction_setting_saved_points.GetRowCellValue(intRow, "machine_id"))
                Dim strTool_id As String = IIf(IsDBNull(Me.gvProduction_setting_saved_points.GetRowCellValue(intRow, "tool_id")), "", Me.gvProduction_setting_saved_points.GetRowCellValue(intRow, "tool_id"))
                Dim strPart_no As String = IIf(IsDBNull(Me.gvProduction_setting_saved_points.GetRowCellValue(intRow, "part_no")), "", Me.gvProduction_setting_saved_points.GetRowCellValue(intRow, "part_no"))
                Dim strNote As String = IIf(IsDBNull(Me.gvProduction_setting_saved_points.GetRowCellValue(intRow, "note")), "", Me.gvProduction_setting_saved_points.GetRowCellValue(intRow, "note"))
                Me.intSelected_point_record_no = IIf(IsDBNull(Me.gvProduction_setting_saved_points.GetRowCellValue(intRow, "record_no")), -1, Me.gvProduction_setting_saved_points.GetRowCellValue(intRow, "record_no"))
                Dim datTimestamp As Date = IIf(IsDBNull(Me.gvProduction_setting_saved_points.GetRowCellValue(intRow, "timestamp")), Now, Me.gvProduction_setting_saved_points.GetRowCellValue(intRow, "timestamp"))
                Dim intType_record_link As Integer = IIf(IsDBNull(Me.gvProduction_setting_saved_points.GetRowCellValue(intRow, "type_record_link")), -1, Me.gvProduction_setting_saved_points.GetRowCellValue(intRow, "type_record_link"))
                cbeMachine_id.SelectedItem = strMachine_id
                Me.cbeParts.EditValue = strPart_no
                Me.cbeProduction_settings_save_point_type.SelectedItem = intType_record_link
                Me.teNote.Text = strNote
                Me.deTimestamp.EditValue = datTimestamp
                glueTools.EditValue = strTool_id
            End If
        Catch ex As Exception
            logg("Exception in frmProduction_settings_saved_point_edit_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Updates the record loaded by the edit button, collecting fields exactly as save-new does. On
    ''' success it clears the editor, which sets the record back to -1, and reloads. On failure it
    ''' shows the same message key as create.
    ''' </summary>
    Private Sub btnProduction_settings_saved_point_save_Click(sender As Object, e As EventArgs) Handles btnProduction_settings_saved_point_save.Click
        Try
            If Me.intSelected_point_record_no <> -1 Then
                Dim intType As Integer
                Try
                    intType = CType(Me.cbeProduction_settings_save_point_type.SelectedItem, TextToID).ID
                Catch ex As Exception
                    intType = -1
                End Try
                Dim datTimestamp As Date = Me.deTimestamp.DateTime
                Dim strPart_no As String
                Try
                    strPart_no = Me.cbeParts.EditValue
                Catch ex As Exception
                    strPart_no = ""
                End Try

                Dim strTool_id As String
                Try
                    strTool_id = CType(Me.glueTools.GetSelectedDataRow(), DataRowView)("tool_id")
                Catch ex As Exception
                    strTool_id = ""
                End Try

                Dim strMachine_id As String
                Try
                    strMachine_id = CType(Me.cbeMachine_id.SelectedItem, TextToValue).value
                Catch ex As Exception
                    strMachine_id = ""
                End Try

                If objwsAdmin.fensavo_update_productions_setting_saved_point(StrCompany_id, StrCompany_key, Me.intSelected_point_record_no, intType, _
                                                                      strMachine_id, strPart_no, strTool_id, datTimestamp.ToString("yyyy-MM-dd HH:mm:ss"), teNote.Text, Me.Username) = True Then
                    clear_production_settings_saved_points()
                    load_production_settings_saved_points()
                Else
                    MsgBox(tlFensavo.Tl(5204) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(43))
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmProduction_settings_saved_points - btnProduction_settings_Saved_point_save_Click, message: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Deletes the single selected point after a Yes/No confirmation and reloads on success. It
    ''' does not touch the editor or the loaded record number.
    ''' </summary>
    Private Sub btnProduction_settings_saved_point_delete_Click(sender As Object, e As EventArgs) Handles btnProduction_settings_saved_point_delete.Click
        Try
            If Me.gvProduction_setting_saved_points.SelectedRowsCount = 1 Then
                Dim intRecord_no As Integer = Me.gvProduction_setting_saved_points.GetRowCellValue(Me.gvProduction_setting_saved_points.GetSelectedRows(0), "record_no")
                If MsgBox(tlFensavo.Tl(5205) & "?", MsgBoxStyle.YesNo, tlFensavo.Tl(5206)) = MsgBoxResult.Yes Then
                    If objwsAdmin.fensavo_delete_productions_setting_saved_point(StrCompany_id, StrCompany_key, intRecord_no) Then
                        load_production_settings_saved_points()
                    Else
                        MsgBox(tlFensavo.Tl(5207) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(5206))
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmProduction_settings_saved_points - btnProduction_settings_saved_point_delete_Click, message: " & ex.Message)
        End Try
    End Sub

#End Region


#End Region

    ''' <summary>
    ''' Opens the order search as a modal dialog owned by this form. Only when it reports a
    ''' selection are its time, machine, part and tool copied into the editors. Type, note and any
    ''' loaded record number are left as they are, so a following save either creates or updates
    ''' depending on whether a point was loaded for editing.
    ''' </summary>
    Private Sub btnSearch_order_Click_1(sender As Object, e As EventArgs) Handles btnSearch_order.Click
        Dim frmSearch_order As New frmGet_order_for_saved_point
        frmSearch_order.ShowDialog(Me)

        If frmSearch_order.Selected Then
            Me.deTimestamp.EditValue = frmSearch_order.Time
            cbeMachine_id.SelectedItem = frmSearch_order.Machine_id
            Me.cbeParts.EditValue = frmSearch_order.Part_no
            glueTools.EditValue = frmSearch_order.Tool_id
        End If

    End Sub

End Class
