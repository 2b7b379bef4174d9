''' <summary>
''' Maintains recipe records through a grid and an edit panel. A background worker fetches recipes,
''' part types, parts and machines from the admin web services. Its completion handler binds the
''' recipes to the grid, restores the grid layout once, translates column captions, and rebuilds the
''' three combo boxes, each with a leading placeholder item. Edit copies the single selected grid
''' row into the panel and remembers its record number in selected_record_no. Update then saves to
''' that record number, while Create saves with -1. After a successful save or a confirmed delete,
''' the worker is restarted to refresh the lists and the panel is cleared.
''' </summary>
Public Class ucRecipes
    Private dsRecipes As DataSet
    Private dsPart_type As DataSet
    Private dsParts As DataSet
    Private dsMachines As DataSet
    Private ttTranslate As Translate_Tables
    Private WithEvents lhLayout_handler As Layout_Handler

    ''' <summary>
    ''' Guards the layout restore so it runs only on the first successful load. Later reloads after
    ''' create, update or delete would otherwise reset any column changes the user made.
    ''' </summary>
    Private first_time As Boolean = True
    ''' <summary>
    ''' Record number of the row last picked by Edit or Delete. -1 means no row is picked, and in
    ''' that case update_recipe_list leaves without saving.
    ''' </summary>
    Private selected_record_no As Integer = -1

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ttTranslate = New Translate_Tables()
        ' Translation tables supply the grid column captions in load_completed; the labels and
        ' buttons use tlFensavo instead.
        ttTranslate.load_translation()
        Call translate_form()
        'Create layout handler
        lhLayout_handler = New Layout_Handler(gcRecipes)
        ' Owner and function name identify whose saved grid layout this handler loads in
        ' restore_xml_settings.
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "admin_recipes"
        lhLayout_handler.custom_overview_menu_name = "table"
    End Sub
    Public Sub load_control() Handles Me.Load
        ' RunWorkerAsync throws if the worker is already running, so a load that is still in
        ' progress is left to finish rather than started twice.
        If Not bgwDataloader.IsBusy Then
            bgwDataloader.RunWorkerAsync()
        End If
        Call translate_form()
    End Sub
    ''' <summary>
    ''' Runs on the worker thread and only fills the four dataset fields. The UI is touched only in
    ''' load_completed, on the UI thread. An exception here reaches load_completed as e.Error, and
    ''' any dataset not yet assigned keeps its previous value.
    ''' </summary>
    Private Sub load_data() Handles bgwDataloader.DoWork
        dsRecipes = objwsAdmin.fensavo_get_recipes(StrCompany_id, StrCompany_key)
        dsPart_type = objwsAdmin.fensavo_get_part_type(StrCompany_id, StrCompany_key)
        dsParts = objwsAdmin.fensavo_get_part_list_3_0_K(StrCompany_id, StrCompany_key)
        dsMachines = objws.fensavo_get_available_machines_15_2_18(StrCompany_id, StrCompany_key)
    End Sub

    Private Sub load_completed(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwDataloader.RunWorkerCompleted
        Try
            ' A worker error is logged but not returned on. Whichever datasets are valid are still
            ' bound below.
            If Not e.Error Is Nothing Then
                logg("error in ucRecipes - load_data, message: " & e.Error.Message)
            End If
            If (ds_is_valid(dsRecipes)) Then
                gcRecipes.DataSource = dsRecipes.Tables(0)
                If first_time Then
                    restore_xml_settings(gcRecipes, lhLayout_handler)
                    first_time = False
                End If
                ' Captions are looked up by field name, so a field with no translation keeps
                ' whatever the translator returns for it.
                For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvRecipes.Columns
                    column.Caption = ttTranslate.translate(column.FieldName)
                Next
            End If
            If (ds_is_valid(dsPart_type)) Then
                Dim ID As Integer
                Dim description As String
                cmbPart_type.Properties.Items.Clear()
                ' Placeholder with ID -1 heads the list and is selected below. An untouched combo
                ' therefore yields part_type_record_link -1.
                cmbPart_type.Properties.Items.Add(New TextToID(-1, tlFensavo.Tl(580)))
                For Each dr_row As DataRow In dsPart_type.Tables(0).Rows
                    ' IIf evaluates both branches, which is harmless here because reading a DBNull
                    ' item does not throw. A row whose record_no is DBNull becomes -1 and is
                    ' skipped, so it never shows as a choice.
                    ID = IIf(IsDBNull(dr_row.Item("record_no")), -1, dr_row.Item("record_no"))
                    description = IIf(IsDBNull(dr_row.Item("part_type_id")), "", dr_row.Item("part_type_id")) & " - " & IIf(IsDBNull(dr_row.Item("part_type_description")), "", dr_row.Item("part_type_description"))
                    If ID <> -1 Then
                        cmbPart_type.Properties.Items.Add(New TextToID(ID, description))
                    End If
                Next
                cmbPart_type.SelectedIndex = 0
            End If
            If (ds_is_valid(dsParts)) Then
                Dim source_part_no As String
                Dim description As String
                cmbPart_no.Properties.Items.Clear()
                cmbPart_no.Properties.Items.Add(New TextToValue("", tlFensavo.Tl(580)))
                For Each dr_row As DataRow In dsParts.Tables(0).Rows
                    source_part_no = IIf(IsDBNull(dr_row.Item("part_no")), "", dr_row.Item("part_no"))
                    ' Part description comes from the unnamed column "Column1" of the part list; a
                    ' DBNull becomes an empty description.
                    description = IIf(IsDBNull(dr_row.Item("Column1")), "", dr_row.Item("Column1"))
                    ' Rows with an empty or DBNull part_no are left out, so the value "" belongs
                    ' only to the placeholder.
                    If source_part_no <> "" Then
                        cmbPart_no.Properties.Items.Add(New TextToValue(source_part_no, source_part_no & " - " & description))
                    End If
                Next
                cmbPart_no.SelectedIndex = 0
            End If
            If (ds_is_valid(dsMachines)) Then
                Dim object_no As String
                Dim description As String
                cmbMachine.Properties.Items.Clear()
                cmbMachine.Properties.Items.Add(New TextToValue("", tlFensavo.Tl(580)))
                For Each dr_row As DataRow In dsMachines.Tables(0).Rows
                    object_no = IIf(IsDBNull(dr_row.Item("object_no")), "", dr_row.Item("object_no"))
                    description = IIf(IsDBNull(dr_row.Item("object_description")), "", dr_row.Item("object_description"))
                    If object_no <> "" Then
                        cmbMachine.Properties.Items.Add(New TextToValue(object_no, object_no & " - " & description))
                    End If
                Next
                cmbMachine.SelectedIndex = 0
            End If
        Catch ex As Exception
            logg("error in ucRecipes - load_completed, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Each combo is reset only if it has items, because before the first load completes the lists
    ''' are still empty. selected_record_no is not reset here.
    ''' </summary>
    Public Sub clear_form()
        txtRecipe_id.Text = ""
        If cmbPart_type.Properties.Items.Count > 0 Then
            cmbPart_type.SelectedIndex = 0
        End If
        If cmbPart_no.Properties.Items.Count > 0 Then
            cmbPart_no.SelectedIndex = 0
        End If
        If cmbMachine.Properties.Items.Count <> 0 Then
            cmbMachine.SelectedIndex = 0
        End If
        sePriority.Value = 0
        ceActive.Checked = False
    End Sub

    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        Call update_recipe_list(True)
    End Sub

    ''' <summary>
    ''' Shared by Create (new_recipe True) and Update (False). It reads the panel into local values,
    ''' sends them to fensavo_update_recipes_16_1_36 with record number -1 for a new recipe, and
    ''' treats only the reply "OK" as success.
    ''' </summary>
    Private Sub update_recipe_list(new_recipe As Boolean)
        Dim recordno = -1
        Dim recipe_id As String = ""
        Dim part_type_record_link As Integer = -1
        Dim part_no As String = ""
        Dim priority As Integer = -1
        Dim active As Boolean = False
        Dim machine_id As String = ""

        Try
            If new_recipe Then
                recordno = -1
            Else
                If selected_record_no <> -1 Then
                    recordno = selected_record_no
                Else
                    Exit Sub
                End If
            End If
            recipe_id = txtRecipe_id.Text
            Try
                If cmbPart_type.SelectedIndex <> -1 Then
                    ' A selected item that is not a TextToID makes the cast throw. The catch below
                    ' turns that into -1, the same as "no part type".
                    part_type_record_link = CType(cmbPart_type.SelectedItem, TextToID).ID
                End If
            Catch ex As Exception
                part_type_record_link = -1
            End Try
            Try
                Dim obj As Object = cmbPart_no.SelectedItem

                ' Combo items are normally TextToValue. Any other selected object is converted
                ' with CStr, and a failed conversion falls back to "".
                If TypeOf obj Is TextToValue Then
                    part_no = DirectCast(obj, TextToValue).value
                Else
                    part_no = CStr(obj)
                End If
            Catch ex As Exception
                part_no = ""
            End Try
            priority = Convert.ToInt32(sePriority.Value)
            If new_recipe Then
                ' A new recipe is always saved as active, whatever the checkbox showed; the box is
                ' ticked so the form matches.
                ceActive.CheckState = CheckState.Checked
            End If
            active = ceActive.Checked
            Try
                If cmbMachine.SelectedIndex <> -1 Then
                    machine_id = CType(cmbMachine.SelectedItem, TextToValue).value
                End If
            Catch ex As Exception
                machine_id = ""
            End Try

            ' An empty recipe id shows the same warning as a failed save, and nothing is sent.
            If recipe_id <> "" Then
                If objwsAdmin.fensavo_update_recipes_16_1_36(StrCompany_id, StrCompany_key, recordno, recipe_id, part_type_record_link, part_no, priority, active, machine_id) = "OK" Then
                    ' Reload refreshes the grid and the combos. The form is cleared whether or not
                    ' the reload could start.
                    If Not bgwDataloader.IsBusy Then
                        bgwDataloader.RunWorkerAsync()
                    End If
                    Call clear_form()
                Else
                    MsgBox(tlFensavo.Tl(4094), MsgBoxStyle.Exclamation, tlFensavo.Tl(4092))
                End If
            Else
                MsgBox(tlFensavo.Tl(4094), MsgBoxStyle.Exclamation, tlFensavo.Tl(4092))
            End If
        Catch ex As Exception
            logg("error in ucRecipes - update_recipe_list, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Dim dr_row As DataRow
        Dim rowHandles() As Integer
        Try
            ' Acts only when exactly one row is selected. Zero or several selected rows leave the
            ' panel unchanged.
            If gvRecipes.SelectedRowsCount = 1 Then
                rowHandles = gvRecipes.GetSelectedRows()
                dr_row = gvRecipes.GetDataRow(rowHandles(0))
                If Not dr_row Is Nothing Then
                    selected_record_no = IIf(IsDBNull(dr_row.Item("record_no")), -1, dr_row.Item("record_no"))
                    txtRecipe_id.Text = IIf(IsDBNull(dr_row.Item("recipe_id")), "", dr_row.Item("recipe_id"))
                    ' Part type, part and machine are selected by their raw column values, not by
                    ' the TextToID or TextToValue items the combos hold.
                    cmbPart_type.SelectedItem = IIf(IsDBNull(dr_row.Item("part_type_record_link")), -1, dr_row.Item("part_type_record_link"))
                    cmbPart_no.SelectedItem = IIf(IsDBNull(dr_row.Item("part_no")), "", dr_row.Item("part_no"))
                    sePriority.Value = IIf(IsDBNull(dr_row.Item("priority")), 0, dr_row.Item("priority"))
                    ceActive.Checked = IIf(IsDBNull(dr_row.Item("active")), False, dr_row.Item("active"))
                    cmbMachine.SelectedItem = IIf(IsDBNull(dr_row.Item("machine_id")), "", dr_row.Item("machine_id"))
                End If
            End If
        Catch ex As Exception
            ' Any failure while filling the panel clears it, so a half-copied row is not left for
            ' Update.
            Call clear_form()
            logg("error in ucRecipes - btnEdit_click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Call update_recipe_list(False)
    End Sub

    Private Sub translate_form()
        lblHeader.Text = tlFensavo.Tl(4092)
        lblRecipe_id.Text = tlFensavo.Tl(4093)
        lblPart_type.Text = tlFensavo.Tl(2965)
        lblPart_no.Text = tlFensavo.Tl(393)
        lblPriority.Text = tlFensavo.Tl(702)
        lblActive.Text = tlFensavo.Tl(786)
        lblMachine.Text = tlFensavo.Tl(1)
        btnDelete.Text = tlFensavo.Tl(281)
        btnEdit.Text = tlFensavo.Tl(506)
        btnUpdate.Text = tlFensavo.Tl(169)
        btnCreate.Text = tlFensavo.Tl(4895)
    End Sub

    ''' <summary>
    ''' Deletes the single selected row after an OK/Cancel prompt. The service's return value is not
    ''' checked before reloading.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Dim dr_row As DataRow
        Dim rowHandles() As Integer
        Try
            If gvRecipes.SelectedRowsCount = 1 Then
                rowHandles = gvRecipes.GetSelectedRows()
                dr_row = gvRecipes.GetDataRow(rowHandles(0))
                If Not dr_row Is Nothing Then
                    selected_record_no = IIf(IsDBNull(dr_row.Item("record_no")), -1, dr_row.Item("record_no"))
                    If selected_record_no <> -1 Then
                        If MsgBox(tlFensavo.Tl(4290), MsgBoxStyle.OkCancel, tlFensavo.Tl(4289)) = MsgBoxResult.Ok Then
                            objwsAdmin.fensavo_delete_recipes(StrCompany_id, StrCompany_key, selected_record_no)
                            If Not bgwDataloader.IsBusy Then
                                bgwDataloader.RunWorkerAsync()
                            End If
                            Call clear_form()
                            ' Reset after deleting so a following Update cannot target the removed
                            ' record.
                            selected_record_no = -1
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in ucRecipes - btnDelete_Click message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the handler's saved settings first. If the overview XML file exists, the grid layout
    ''' is restored from it. Otherwise a default layout is built: every column is hidden, six are
    ''' shown in a fixed order, and widths are fitted.
    ''' </summary>
    Private Sub restore_xml_settings(ByRef gcTable As DevExpress.XtraGrid.GridControl, ByRef lhLayout_handler As Layout_Handler)
        Dim gvTable As DevExpress.XtraGrid.Views.Grid.GridView
        Try
            If Not gcTable Is Nothing And Not lhLayout_handler Is Nothing Then
                lhLayout_handler.load_settings()
            End If
            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                ' The first view in the collection is taken as the grid's recipe view when
                ' building the default layout.
                gvTable = gcTable.ViewCollection.Item(0)
                For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvTable.Columns
                    col.Visible = False
                Next
                gvTable.Columns("recipe_id").Visible = True
                gvTable.Columns("part_type_id").Visible = True
                gvTable.Columns("part_type_description").Visible = True
                gvTable.Columns("part_no").Visible = True
                gvTable.Columns("active").Visible = True
                gvTable.Columns("priority").Visible = True

                gvTable.Columns("recipe_id").VisibleIndex = 0
                gvTable.Columns("part_type_id").VisibleIndex = 1
                gvTable.Columns("part_type_description").VisibleIndex = 2
                gvTable.Columns("part_no").VisibleIndex = 3
                gvTable.Columns("active").VisibleIndex = 4
                gvTable.Columns("priority").VisibleIndex = 5

                ' For one particular company id returned by real_or_test, five more columns are
                ' shown. The inner Try ignores a missing column so the rest of the default layout
                ' still completes.
                If real_or_test(StrCompany_id) = "5072" Then
                    Try
                        gvTable.Columns("sName").Visible = True
                        gvTable.Columns("dtChanged").Visible = True
                        gvTable.Columns("iChangedBy").Visible = True
                        gvTable.Columns("bTestRun").Visible = True
                        gvTable.Columns("bActive").Visible = True

                        gvTable.Columns("sName").VisibleIndex = 5
                        gvTable.Columns("dtChanged").VisibleIndex = 6
                        gvTable.Columns("iChangedBy").VisibleIndex = 7
                        gvTable.Columns("bTestRun").VisibleIndex = 8
                        gvTable.Columns("bActive").VisibleIndex = 9
                    Catch ex As Exception
                    End Try
                End If
                ' Widths are fitted first, then auto width is switched off so those fitted widths
                ' are kept and the grid scrolls horizontally instead of squeezing columns.
                gvTable.BestFitColumns()
                gvTable.OptionsView.ColumnAutoWidth = False
            End If

        Catch ex As Exception
            logg("Errors occurred in ucRecipes - load_xml_settings message : " & ex.Message)
        End Try
    End Sub
End Class
