' Implements a dialog for picking up to six internal activity records and starting a test batch
' from them. On Load, per-user layout handlers are prepared for the two grids. On Shown,
' configured defaults are read, the type list is filled, and the last 24 hours are searched into
' the available grid. Add and Remove move rows between the available table and an empty copy of
' it. Create starts the mother activity to get a batch number, starts one child activity per
' selected row under that batch, and deletes the whole batch if any per-row update fails.
Imports dratenex.modShared
Imports Microsoft.Office.Interop
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports System.Math
Imports System.Data.SqlClient

Public Class frmInternal_activity_chooser_sf0

    ''' <summary>
    ''' Holds the batch number after Create succeeds and stays -1 otherwise, so the code that opened
    ''' this dialog can read it after the form closes.
    ''' </summary>
    Public StartedRecordNo As Integer = -1
    ' Shared vars
    Dim strStandard_type_code As String
    Dim iaMother As Internal_activity
    ''' <summary>
    ''' Record number of the activity used as the template for each child; -1 when the configured
    ''' value could not be read, which blocks Create.
    ''' </summary>
    Dim intChild_record_no As Integer

    ' Layout
    Private WithEvents lhAvailable_layout_handler As Layout_Handler
    Private WithEvents lhSelected_layout_handler As Layout_Handler

    ' Translate tables
    Private ttTranslate As Translate_Tables

#Region "Internal classes"
    ''' <summary>
    ''' Combo box item that shows the description but is identified by its code.
    ''' </summary>
    Private Class Internal_Activity_Type

        Public Code As String
        Public Description As String

        Public Sub New(Code As String, Description As String)
            Me.Code = Code
            Me.Description = Description
        End Sub

        Public Overrides Function ToString() As String
            Return Description
        End Function

        ''' <summary>
        ''' Two items are equal when their codes match, and an item also equals any other object
        ''' whose string form is its code; load_types relies on this when it sets SelectedItem to a
        ''' bare code string.
        ''' </summary>
        Public Overloads Overrides Function Equals(obj As Object) As Boolean
            If (obj Is Nothing) Then
                Return False
            ElseIf TypeOf obj Is Internal_Activity_Type Then
                Return String.Equals(DirectCast(obj, Internal_Activity_Type).Code, Code)
            Else
                Return obj.ToString().Equals(Code)
            End If
        End Function

    End Class
#End Region

#Region "Init procedures"
    Public Sub New(iaMother As Internal_activity)

        InitializeComponent()
        Me.iaMother = iaMother

        translate_form()
    End Sub

    Private Sub translate_form()
        Me.Text = tlFensavo.Tl(3554)
        gbxSearch.Text = tlFensavo.Tl(415)
        lblDate_from.Text = tlFensavo.Tl(50)
        lblDate_to.Text = tlFensavo.Tl(52)
        lblType.Text = tlFensavo.Tl(361)
        btnSearch.Text = tlFensavo.Tl(415)
        gbxSelection.Text = tlFensavo.Tl(480)
        btnCancel.Text = tlFensavo.Tl(484)
        btnCreate.Text = tlFensavo.Tl(4895)
    End Sub

    ''' <summary>
    ''' Reads the template activity's record number from the multitable settings; any failure leaves
    ''' -1, which btnCreate_Click treats as "not configured".
    ''' </summary>
    Private Sub get_children_activity_record_no()
        Try
            intChild_record_no = get_multitable_value("internal_activity_sf0", "sf0_child_record_no")
        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser_sf0 - get_children_activity_record_no, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            intChild_record_no = -1
        End Try
    End Sub

    ''' <summary>
    ''' On failure the field keeps its previous value (Nothing on first load), so load_types falls
    ''' back to the first type.
    ''' </summary>
    Private Sub get_standard_type()
        Try
            strStandard_type_code = get_multitable_value("internal_activity_sf0", "sf0_standard_type_code")
        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser_sf0 - get_standard_type, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the type list from the web service inside BeginUpdate/EndUpdate, with null codes or
    ''' descriptions stored as empty strings. It must run after get_standard_type so the configured
    ''' default can be preselected; an empty result leaves nothing selected.
    ''' </summary>
    Private Sub load_types()
        Try
            cbxTypes.Properties.Items.Clear()
            Dim ds As DataSet = objws.fensavo_get_internal_activity_types(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then
                With cbxTypes.Properties.Items
                    .BeginUpdate()
                    Try
                        For Each dr As DataRow In ds.Tables(0).Rows
                            Dim strCode As String = IIf(IsDBNull(dr("code")), "", dr("code"))
                            Dim strDescription As String = IIf(IsDBNull(dr("description")), "", dr("description"))
                            .Add(New Internal_Activity_Type(strCode, strDescription))
                        Next
                    Finally
                        .EndUpdate()
                    End Try
                End With
                If cbxTypes.Properties.Items.Count > 0 Then
                    If String.IsNullOrEmpty(strStandard_type_code) Then
                        cbxTypes.SelectedIndex = 0
                    Else
                        cbxTypes.SelectedItem = strStandard_type_code
                    End If

                End If
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser_sf0 - load_types, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Searches activities in the chosen date range and type, then rebinds both grids, which
    ''' discards any earlier selection.
    ''' </summary>
    Private Sub load_activities()
        Try
            gcAvailable.DataSource = Nothing
            gcSelected.DataSource = Nothing

            Dim dtDate_from As DateTime
            Dim dtDate_to As DateTime
            Dim strType As String

            dtDate_from = deDate_from.DateTime
            dtDate_to = deDate_to.DateTime

            Try
                ' With no selected item the cast fails, and the type falls back to the string
                ' "-1".
                strType = CType(cbxTypes.SelectedItem, Internal_Activity_Type).Code
            Catch ex As Exception
                strType = -1
            End Try


            Dim ds As DataSet
            ' Dates go to the service as text, e.g. 2024-03-05 14:07:00, with seconds already zero
            ' from the Shown handler unless the user edits them.
            ds = objws.fensavo_get_internal_activity_sf0_16_1_10(StrCompany_id, StrCompany_key, dtDate_from.ToString("yyyy-MM-dd HH:mm:ss"), dtDate_to.ToString("yyyy-MM-dd HH:mm:ss"), strType, "")
            If ds_is_valid(ds) Then
                gcAvailable.DataSource = ds.Tables(0)
                ' The selected grid is bound to an empty copy of the same table so both grids
                ' share one schema, which ImportRow in the move buttons needs.
                Dim dt As DataTable = ds.Tables(0).Copy()
                dt.Rows.Clear()
                gcSelected.DataSource = dt
            End If

            ' Layouts are restored after binding so they apply to the new columns; captions are
            ' translated afterwards so a restored layout cannot overwrite them.
            restore_available_xml_settings()
            restore_selected_xml_settings()

            translate_tables()

        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser_sf0 - load_activities, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Both restore methods use the same XML file name. It is deleted first so a file left by the
    ''' other grid or an earlier run is never applied here. If the layout handler does not produce
    ''' the file again, the default column setup is used.
    ''' </summary>
    Sub restore_available_xml_settings()
        Try
            Try
                My.Computer.FileSystem.DeleteFile(usFensavo.Overview_xml_filename)
            Catch ex As Exception

            End Try

            If lhAvailable_layout_handler IsNot Nothing Then
                lhAvailable_layout_handler.load_settings()
            End If

            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcAvailable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                set_standard_columns_available()
            End If
        Catch ex As Exception
            logg("Errors occurred in frminternal_activity_viewer - load_xml_settings message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Sub restore_selected_xml_settings()
        Try
            Try
                My.Computer.FileSystem.DeleteFile(usFensavo.Overview_xml_filename)
            Catch ex As Exception

            End Try

            If lhSelected_layout_handler IsNot Nothing Then
                lhSelected_layout_handler.load_settings()
            End If

            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcSelected.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                set_standard_columns_selected()
            End If
        Catch ex As Exception
            logg("Errors occurred in frminternal_activity_viewer - load_xml_settings message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Default layout shows only timestamp (ascending, minute precision), machine_id and
    ''' description, and hides every other returned column.
    ''' </summary>
    Private Sub set_standard_columns_available()
        Try
            For Each gc As GridColumn In gvAvailable.Columns
                If gc.FieldName = "timestamp" Then
                    gc.Visible = True
                    gc.SortIndex = 1
                    gc.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
                    gc.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                    gc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                    gc.DisplayFormat.FormatString = "yyyy-MM-dd HH:mm"
                ElseIf gc.FieldName = "machine_id" Then
                    gc.Visible = True
                ElseIf gc.FieldName = "description" Then
                    gc.Visible = True
                Else
                    gc.Visible = False
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser_sf0 - set_standard_columns_available, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Same default layout as the available grid, so moved rows look identical in both lists.
    ''' </summary>
    Private Sub set_standard_columns_selected()
        Try
            For Each gc As GridColumn In gvSelected.Columns
                If gc.FieldName = "timestamp" Then
                    gc.Visible = True
                    gc.SortIndex = 1
                    gc.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
                    gc.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                    gc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                    gc.DisplayFormat.FormatString = "yyyy-MM-dd HH:mm"
                ElseIf gc.FieldName = "machine_id" Then
                    gc.Visible = True
                ElseIf gc.FieldName = "description" Then
                    gc.Visible = True
                Else
                    gc.Visible = False
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser_sf0 - set_standard_columns_selected, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    ''' <summary>
    ''' Asks for confirmation only when something has been selected, since closing discards the
    ''' selection without creating anything.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        If gvSelected.RowCount > 0 Then
            Dim intDecission = MessageBox.Show("Alla ändringar kommer att gå förlorade. Är du säker på att du vill avsluta?", "Avsluta", MessageBoxButtons.YesNo)
            If intDecission = DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The order matters: the standard type must be known before load_types, and the child record
    ''' number before Create can be used. The date range is the last 24 hours, cut to whole minutes,
    ''' e.g. 10:42:37 gives 09:42 yesterday to 10:42 today.
    ''' </summary>
    Private Sub frmInternal_activity_chooser_sf0_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            get_standard_type()
            get_children_activity_record_no()
            load_types()
            deDate_to.DateTime = New DateTime(Now.Year, Now.Month, Now.Day, Now.Hour, Now.Minute, 0)
            deDate_from.DateTime = New DateTime(Now.Year, Now.Month, Now.Day, Now.Hour, Now.Minute, 0).AddDays(-1)
            btnSearch.Focus()
            load_activities()
        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser_sf0 - frmInternal_activity_chooser_sf0_Shown, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Layout handlers are created only for a logged-in user with a name; otherwise both stay
    ''' Nothing, and the restore methods skip them and use the default columns.
    ''' </summary>
    Private Sub frmInternal_activity_chooser_sf0_Load(sender As Object, e As EventArgs) Handles Me.Load
        CenterForm(Me, Owner)

        ' Translation tables are loaded here because translate_tables runs from load_activities
        ' during Shown, after Load.
        ttTranslate = New Translate_Tables()
        ttTranslate.load_translation()

        If usFensavo IsNot Nothing Then
            If Not String.IsNullOrEmpty(usFensavo.Username) Then
                lhAvailable_layout_handler = New Layout_Handler(gcAvailable)
                lhSelected_layout_handler = New Layout_Handler(gcSelected)
                lhAvailable_layout_handler.Owner = usFensavo.Username
                lhSelected_layout_handler.Owner = usFensavo.Username
                lhAvailable_layout_handler.function_name = "internal_activity_sf0_available"
                lhSelected_layout_handler.function_name = "internal_activity_sf0_selected"
                lhAvailable_layout_handler.custom_overview_menu_name = "table_available"
                lhSelected_layout_handler.custom_overview_menu_name = "table_selected"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Replaces every column caption with the translated text for its field name, in both grids.
    ''' </summary>
    Private Sub translate_tables()
        Try
            For Each gc As DevExpress.XtraGrid.Columns.GridColumn In gvAvailable.Columns
                gc.Caption = ttTranslate.translate(gc.FieldName)
            Next

            For Each gc As DevExpress.XtraGrid.Columns.GridColumn In gvSelected.Columns
                gc.Caption = ttTranslate.translate(gc.FieldName)
            Next
        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser_sf0 - translate_tables, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
#End Region

#Region "Clicks"
    ''' <summary>
    ''' Moves the first selected available row into the selected table. When six rows are already
    ''' selected it returns without any message.
    ''' </summary>
    Private Sub btnAdd_selected_Click(sender As Object, e As EventArgs) Handles btnAdd_selected.Click
        Try
            If gvAvailable.SelectedRowsCount = 0 Then
                MsgBox("Please select a row.", MsgBoxStyle.Information, "Add")
                Exit Sub
            End If
            If gvSelected.RowCount >= 6 Then
                Exit Sub
            End If
            Dim rwHandle As Integer = gvAvailable.GetSelectedRows(0)
            Dim drRow As DataRow = gvAvailable.GetDataRow(rwHandle)
            Dim dtSelected As DataTable = gcSelected.DataSource()

            ' ImportRow copies the row into the selected table. That table is then rebound as a
            ' fresh copy so the grid shows the new row.
            dtSelected.ImportRow(drRow)
            gcSelected.DataSource = Nothing
            gcSelected.DataSource = dtSelected.Copy()
            ' Deleting through the view and then calling AcceptChanges removes the row from the
            ' available table entirely, so it cannot be added twice.
            gvAvailable.DeleteRow(rwHandle)
            CType(gcAvailable.DataSource, DataTable).AcceptChanges()

        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser_sf0 - btnAdd_selected_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Try
            ' A new search rebinds both grids, so the user must confirm before losing the current
            ' selection.
            If gvSelected.RowCount > 0 Then
                Dim intDecission = MessageBox.Show("Alla ändringar kommer att gå förlorade. Är du säker på att du vill fortsätta?", "Sök", MessageBoxButtons.YesNo)
                If intDecission = DialogResult.No Then
                    Exit Sub
                End If
            End If
            load_activities()
        Catch ex As Exception
            logg("Exception in frminternal_activity_chooser_sf0 - btnSearch_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Reverse of Add: the first selected row in the selected grid goes back into the available
    ''' table. The guard checks the selected grid's row count, not its selection count.
    ''' </summary>
    Private Sub btnRemove_selected_Click(sender As Object, e As EventArgs) Handles btnRemove_selected.Click
        Try
            If gvSelected.RowCount = 0 Then
                MsgBox("Please select a row.", MsgBoxStyle.Information, "Add")
                Exit Sub
            End If
            Dim rwHandle As Integer = gvSelected.GetSelectedRows(0)
            Dim drRow As DataRow = gvSelected.GetDataRow(rwHandle)
            Dim dtAvailable As DataTable = gcAvailable.DataSource()

            dtAvailable.ImportRow(drRow)
            gcAvailable.DataSource = Nothing
            gcAvailable.DataSource = dtAvailable.Copy()
            gvSelected.DeleteRow(rwHandle)
            CType(gcSelected.DataSource, DataTable).AcceptChanges()
        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser_sf0 - btnRemove_selected_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Before creating anything, requires at least one selected row, a configured template record
    ''' number, and a mother activity.
    ''' </summary>
    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        ' Stays -1 until the mother activity has started, so the catch block knows whether there
        ' is a batch to delete.
        Dim intBatch_no As Integer = -1
        Try
            If gvSelected.RowCount = 0 Then
                MsgBox("Var god vilka märvärden som ska vara med i testet.", MsgBoxStyle.Information, "Skapa test")
                Exit Sub
            End If

            If intChild_record_no = -1 Then
                MsgBox("Var god ange vilken ID testaktivteterna ska ha. Se loggen för mer information.", MsgBoxStyle.Exclamation, "Skapa test")
                logg("To set the child activity add table: internal_activity_sf0, fieldName: sf0_child_record_no and value: <the record number of the child activity> in fensavo_ex_multitable.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Exit Sub
            End If

            If iaMother Is Nothing Then
                MsgBox("Misslyckades med att skapa testet. Se logg för mer information.", MsgBoxStyle.Exclamation, "Skapa test")
                logg("iaMother is nothing. This should not be the case...", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Exit Sub
            End If

            Dim dtSelected As DataTable = gcSelected.DataSource()
            ' Template activity whose first row seeds every child activity; if it is not found,
            ' nothing is started and the dialog stays open.
            Dim ds As DataSet = objws.fensavo_get_internal_activity_record_no(StrCompany_id, StrCompany_key, intChild_record_no)
            If ds_is_valid(ds) Then
                ' The mother's checklist is removed before it is started; its start call returns
                ' the batch number that links all children.
                iaMother.remove_checklist()

                intBatch_no = iaMother.start_activity(usFensavo.Username, True, DateTime.MinValue, 1)

                ' One child per selected row, e.g. three selected rows give the mother plus three
                ' children, each with Batch_record_link set to the batch number and
                ' Other_record_link set to that row's record_no.
                For Each dr As DataRow In dtSelected.Rows
                    Dim ia As New Internal_activity(ds.Tables(0).Rows(0))
                    ia.Batch_record_link = intBatch_no
                    ia.Other_record_link = dr("record_no")
                    ' A missing machine id becomes "ALL"; missing part, card or order values below
                    ' become empty strings or -1 before they are sent.
                    ia.Machine_Id = IIf(IsDBNull(dr("machine_id")), "ALL", dr("machine_id"))
                    Dim intNew_record_no As Integer = ia.start_activity(usFensavo.Username, True, DateTime.MinValue, 1)

                    Dim strPart_no As String = IIf(IsDBNull(dr("part_no")), "", dr("part_no"))
                    Dim strPart_type_id As String = IIf(IsDBNull(dr("part_type_id")), "", dr("part_type_id"))
                    Dim intCard_no As Integer = IIf(IsDBNull(dr("card_no")), -1, dr("card_no"))
                    Dim intP_order As Integer = IIf(IsDBNull(dr("p_order")), -1, dr("p_order"))
                    Dim strActivityTimestamp As String = dr("timestamp")
                    ' Copies the source row's timestamp into the new child's "timestamp" checklist
                    ' value. If that fails, the whole batch is deleted, the result is reset to -1,
                    ' and the dialog stays open.
                    If Not objws.fensavo_update_internal_activity_checklist_value_by_name_16_1_15(StrCompany_id, StrCompany_key, intNew_record_no, strActivityTimestamp, 1, "timestamp", "") Then
                        objws.fensavo_delete_internal_activity_batch(StrCompany_id, StrCompany_key, intBatch_no)
                        MsgBox("Misslyckades med att skapa testet. Aktiviteten saknar en checklista med timestamp.", MsgBoxStyle.Information, "Skapa test")
                        StartedRecordNo = -1
                        Exit Sub
                    End If
                    ' Writes the part and order data to the child; failure rolls back the whole
                    ' batch, the same way as the timestamp step.
                    If Not objws.fensavo_update_internal_activity_work_order_info(StrCompany_id, StrCompany_key, intNew_record_no, strPart_no, strPart_type_id, intCard_no, intP_order) Then
                        objws.fensavo_delete_internal_activity_batch(StrCompany_id, StrCompany_key, intBatch_no)
                        MsgBox("Misslyckades med att skapa testet. Misslyckades med att uppdatera produktionsinställningar på testet.", MsgBoxStyle.Information, "Skapa test")
                        StartedRecordNo = -1
                        Exit Sub
                    End If


                Next
                ' Success is recorded only after every child is fully updated, then the dialog
                ' closes.
                StartedRecordNo = intBatch_no
                Me.Close()
            Else
                MsgBox("Hittade ej aktiviteten som är vald som test aktivitet.", MsgBoxStyle.Exclamation, "Skapa test")
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser_sf0 - btnCreate_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' Deletes the batch on an unexpected error only when one was started and not yet
            ' reported as success. Errors while deleting are ignored so the user still sees the
            ' failure message.
            If intBatch_no <> -1 AndAlso StartedRecordNo <> intBatch_no Then
                Try
                    objws.fensavo_delete_internal_activity_batch(StrCompany_id, StrCompany_key, intBatch_no)
                Catch
                End Try
                MsgBox("Misslyckades med att skapa testet. Se logg för mer information.", MsgBoxStyle.Exclamation, "Skapa test")
            End If
        End Try
    End Sub
#End Region

End Class
