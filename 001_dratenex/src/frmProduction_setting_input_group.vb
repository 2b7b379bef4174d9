''' <summary>
''' Maintains input groups in three parts: a grid of groups that can be created, edited and deleted
''' through objwsAdmin; two grids that move production settings into or out of the group picked in
''' cbeInput_groups; and two grids that add or remove machine couplings for the group picked in
''' cmbMachine_coupling_input_groups. Groups load on a BackgroundWorker, and its completion handler
''' fills the grid and both combo boxes. Selecting a coupling group then starts the coupling load on
''' a second worker. Each change calls the service and then reloads the data it affects, keeping
''' each grid's scroll and focus.
''' </summary>
Public Class frmProduction_setting_input_group
    ''' <summary>
    ''' Filled by bgwLoad_input_groups_DoWork and read by its completion handler. It is not cleared
    ''' before a load, so a failed call leaves the previous result to be rebound.
    ''' </summary>
    Dim dsInput_groups As DataSet
    ''' <summary>
    ''' Backing field for Record_no. Always set through the property so that btnUpdate stays in step
    ''' with it.
    ''' </summary>
    Dim intRecord_no As Integer
    Dim ttTranslate As Translate_Tables
    ''' <summary>
    ''' Group whose settings are shown in gvSelected and gvNot_selected. btnSelect and btnDeselect
    ''' use this value, not the combo's current item, so they act on the group whose grids are on
    ''' screen even if the combo was changed after loading.
    ''' </summary>
    Dim searched_input_group_record_no As Integer
    ''' <summary>
    ''' Written by the coupling DoWork on the worker thread and read by the completion handler on
    ''' the UI thread. The worker's completion orders the two steps.
    ''' </summary>
    Dim dsMachine_coupling_left_grid As DataSet
    Dim dsMachine_coupling_right_grid As DataSet
    ''' <summary>
    ''' Coupling group id, shared by the coupling DoWork and by btnAdd and btnRemove, so adds and
    ''' removes go to the group whose grids were last loaded.
    ''' </summary>
    Dim intInput_groups_id As Integer
    ''' <summary>
    ''' Set when a coupling load is asked for while one is running. The completion handler then
    ''' clears it and runs one more load, so several requests made during a run collapse into a
    ''' single reload.
    ''' </summary>
    Dim boolReload_machine_coupling As Boolean
    ''' <summary>
    ''' These four are used only by the coupling completion handler. The other loaders declare
    ''' locals with the same names that shadow them.
    ''' </summary>
    Dim topRowIndex As Integer
    Dim focusedRowHandle As Integer
    Dim topRowIndex2 As Integer
    Dim focusedRowHandle2 As Integer


    Private Sub frmProduction_setting_input_group_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Centres the form on its owner before it is first shown.
        CenterForm(Me, Owner)
    End Sub

    Private Sub frmProduction_setting_input_group_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' The group load runs asynchronously, so load_machine_coupling below usually finds the
        ' coupling combo still empty and does nothing. The coupling grids are filled later, when
        ' the group load's completion selects the first combo item.
        load_input_groups()
        ' Starts with no group being edited, which disables btnUpdate through the property setter.
        Record_no = -1
        ' The translation tables must be loaded before load_selected_and_not_selected_properties
        ' runs, because that method uses ttTranslate for column captions.
        ttTranslate = New Translate_Tables
        ttTranslate.load_translation()
        translate_form()
        load_machine_coupling()

    End Sub

    Private Sub load_input_groups()
        Try

            ' A click that arrives while a load is running is ignored rather than queued. The
            ' running load's completion still rebinds the grid.
            If Not bgwLoad_input_groups.IsBusy Then
                bgwLoad_input_groups.RunWorkerAsync()
            End If

        Catch ex As Exception
            logg("Exception in frmProduction_setting_input_group - load_input_groups, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoad_input_groups_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_input_groups.DoWork
        Try

            ' Runs on a worker thread, so it only fetches data and does not touch controls. An
            ' exception is logged, and the completion handler still runs with whatever
            ' dsInput_groups holds.
            dsInput_groups = objwsAdmin.fensavo_get_setting_input_groups(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmProduction_setting_input_group - bgwLoad_input_groups_DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoad_input_groups_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_input_groups.RunWorkerCompleted
        Try
            Dim topRowIndex As Integer
            Dim focusedRowHandle As Integer

            ' The grid's scroll position and focused row are saved before rebinding and restored
            ' after. For example, top row 3 and focus 5 come back as 3 and 5, so a refresh after
            ' an edit keeps the view in place when the row order is unchanged.
            topRowIndex = gvInput_groups.TopRowIndex
            focusedRowHandle = gvInput_groups.FocusedRowHandle
            ' If the first load failed, dsInput_groups is Nothing, so this line throws and the
            ' Catch logs the error with the grid and combos left as they were.
            gcInput_groups.DataSource = dsInput_groups.Tables(0)
            gvInput_groups.TopRowIndex = topRowIndex
            gvInput_groups.FocusedRowHandle = focusedRowHandle

            ' Only the description column is shown. Its caption is set from text entry 19 through
            ' tlFensavo.Tl.
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvInput_groups.Columns
                If col.FieldName = "description" Then
                    col.Visible = True
                    col.Caption = tlFensavo.Tl(19)
                Else
                    col.Visible = False
                End If
            Next

            ' Each item pairs a group's record_no with its description, so later code reads the id
            ' back through TextToID.ID. A DBNull in either field makes the conversion throw, which
            ' ends the fill and is logged.
            cbeInput_groups.Properties.Items.Clear()
            For Each row As DataRow In dsInput_groups.Tables(0).Rows
                cbeInput_groups.Properties.Items.Add(New TextToID(CInt(row("record_no")), CStr(row("description"))))
            Next

            ' Selecting the first group puts a valid item in place for
            ' load_selected_and_not_selected_properties. With no groups, the combo stays without a
            ' selection.
            If cbeInput_groups.Properties.Items.Count > 0 Then
                cbeInput_groups.SelectedIndex = 0
            End If

            ' The coupling combo is filled from the same rows. Setting its SelectedIndex raises
            ' SelectedIndexChanged when the index changes, and that event starts the coupling
            ' load.
            cmbMachine_coupling_input_groups.Properties.Items.Clear()
            For Each row As DataRow In dsInput_groups.Tables(0).Rows
                cmbMachine_coupling_input_groups.Properties.Items.Add(New TextToID(CInt(row("record_no")), CStr(row("description"))))
            Next

            If cmbMachine_coupling_input_groups.Properties.Items.Count > 0 Then
                cmbMachine_coupling_input_groups.SelectedIndex = 0
            End If

        Catch ex As Exception
            logg("Exception in frmProduction_setting_input_group - bgwLoad_input_groups_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCreate_new_Click(sender As Object, e As EventArgs) Handles btnCreate_new.Click
        Try

            ' An empty description is rejected locally. The service's False result is shown to the
            ' user as a likely duplicate description.
            If Not String.IsNullOrEmpty(teInput_group_description.Text) Then
                ' The three check boxes are sent as the group's input, output and machine-specific
                ' flags. On success, the form is reset to defaults and the list is reloaded.
                If objwsAdmin.fensavo_create_setting_input_groups(StrCompany_id, StrCompany_key, teInput_group_description.Text, ceInput.Checked, ceOutput.Checked, ceMachine_specific.Checked) Then
                    clear_input()
                    load_input_groups()
                Else
                    MsgBox("Misslyckades med att skapa inmatningsgruppen. Verifiera att beskrivningen är unik.", MsgBoxStyle.Exclamation, "Inmatningsgrupp")
                End If
            Else
                MsgBox("Ange beskrivning för den nya inmatningsgruppen.", MsgBoxStyle.Information, "Inmatningsgrupp")
            End If

        Catch ex As Exception
            logg("Exception in frmProduction_setting_input_group - btnCreate_new_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the edit fields to the defaults for a new group: input and output checked,
    ''' machine-specific unchecked. Setting Record_no to -1 also disables btnUpdate.
    ''' </summary>
    Private Sub clear_input()
        teInput_group_description.Text = ""
        Record_no = -1
        ceInput.Checked = True
        ceOutput.Checked = True
        ceMachine_specific.Checked = False
    End Sub

    ''' <summary>
    ''' Captions come from numbered text entries through tlFensavo.Tl. The inline comments give the
    ''' Swedish and English wording of some entries.
    ''' </summary>
    Private Sub translate_form()
        btnCreate_new.Text = tlFensavo.Tl(515)
        btnDelete.Text = tlFensavo.Tl(281)
        btnEdit.Text = tlFensavo.Tl(506)
        btnInput.Text = tlFensavo.Tl(5013) 'Inmatning/Input
        btnShow_input_groups.Text = tlFensavo.Tl(516)
        btnUpdate.Text = tlFensavo.Tl(707)
        ceInput.Text = tlFensavo.Tl(5013) 'Inmatning/Input
        ceOutput.Text = tlFensavo.Tl(5012) 'Utmatning/Output

        lblEdit_input_group_label.Text = tlFensavo.Tl(5419) 'Inmatningsgrupp
        lblInput_group_description_label.Text = tlFensavo.Tl(19)

        gcEdit_input_group.Text = tlFensavo.Tl(5007) 'Inmatningsgrupp
        gcEdit_input_groups.Text = tlFensavo.Tl(5008) 'Inmatningsgrupper
        gcInput_group_container.Text = tlFensavo.Tl(5008)


        Me.Text = tlFensavo.Tl(5008)
        gcSelected_and_not_selected_properties.Text = tlFensavo.Tl(3551)
        xtpInput_group.Text = tlFensavo.Tl(5005) 'Inmatningsgrupp
        xtpInput_group_link.Text = tlFensavo.Tl(5009) 'Inmatningsgrupper

        gcpTool_property.Text = tlFensavo.Tl(5448) 'maskinkoppling
        lblTool_property_machine.Text = tlFensavo.Tl(5419) 'Inmatningsgrupp
        gcpSelected_machine_properties.Text = tlFensavo.Tl(1781) 'Produktionsinställningar (  Valda )
        gcpAvailable_machine_properties.Text = tlFensavo.Tl(1779) 'Produktionsinställningar

        xtpMachine_coupling.Text = tlFensavo.Tl(5448) 'maskinkoppling
        ceMachine_specific.Text = tlFensavo.Tl(5449)
    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try

            ' Only the first selected row is loaded into the edit fields. With nothing selected,
            ' the fields and Record_no keep their current values.
            If gvInput_groups.GetSelectedRows.Length > 0 Then
                Dim intSelectedRow = gvInput_groups.GetSelectedRows(0)
                ' IIf evaluates both branches and returns Object, so the value is converted to
                ' Integer on assignment. A row with record_no 12 sets Record_no to 12 and enables
                ' btnUpdate; a DBNull gives -1 and keeps it disabled.
                Record_no = IIf(IsDBNull(gvInput_groups.GetRowCellValue(intSelectedRow, "record_no")), -1, gvInput_groups.GetRowCellValue(intSelectedRow, "record_no"))
                ' A DBNull description gives -1, which shows in the text box as the text "-1".
                teInput_group_description.Text = IIf(IsDBNull(gvInput_groups.GetRowCellValue(intSelectedRow, "description")), -1, gvInput_groups.GetRowCellValue(intSelectedRow, "description"))

                ' DBNull flags are shown as unchecked. Other values are converted to Boolean on
                ' assignment.
                ceInput.Checked = IIf(IsDBNull(gvInput_groups.GetRowCellValue(intSelectedRow, "input")), False, gvInput_groups.GetRowCellValue(intSelectedRow, "input"))
                ceOutput.Checked = IIf(IsDBNull(gvInput_groups.GetRowCellValue(intSelectedRow, "output")), False, gvInput_groups.GetRowCellValue(intSelectedRow, "output"))
                ceMachine_specific.Checked = IIf(IsDBNull(gvInput_groups.GetRowCellValue(intSelectedRow, "machine_specific")), False, gvInput_groups.GetRowCellValue(intSelectedRow, "machine_specific"))



            End If

        Catch ex As Exception
            logg("Exception in frmProduction_setting_input_group - btnEdit_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try

            If Not String.IsNullOrEmpty(teInput_group_description.Text) Then
                ' Updates the group in Record_no, which btnEdit sets. Because btnUpdate is
                ' disabled while Record_no is -1, this runs only after a row has been loaded for
                ' editing.
                If objwsAdmin.fensavo_update_setting_input_groups(StrCompany_id, StrCompany_key, Record_no, teInput_group_description.Text, ceInput.Checked, ceOutput.Checked, ceMachine_specific.Checked) Then
                    clear_input()
                    load_input_groups()
                Else
                    MsgBox("Misslyckades med att uppdatera inmatningsgruppen. Verifiera att beskrivningen är unik.", MsgBoxStyle.Exclamation, "Inmatningsgrupp")
                End If
            Else
                MsgBox("Ange ny beskrivning för inmatningsgruppen.", MsgBoxStyle.Information, "Inmatningsgrupp")
            End If

        Catch ex As Exception
            logg("Exception in frmProduction_setting_input_group - btnUpdate_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try

            If gvInput_groups.GetSelectedRows.Length > 0 Then
                Dim intSelectedRow = gvInput_groups.GetSelectedRows(0)
                Dim strDescription As String
                ' The id and description are read from the first selected row. A DBNull id becomes
                ' -1 and is still sent to the service if the user confirms.
                Dim intGroup_record_no As Integer = IIf(IsDBNull(gvInput_groups.GetRowCellValue(intSelectedRow, "record_no")), -1, gvInput_groups.GetRowCellValue(intSelectedRow, "record_no"))
                strDescription = IIf(IsDBNull(gvInput_groups.GetRowCellValue(intSelectedRow, "description")), -1, gvInput_groups.GetRowCellValue(intSelectedRow, "description"))


                ' The default button is No, so the group is deleted only after an explicit Yes.
                ' Record_no and the edit fields are not reset afterwards.
                If DevExpress.XtraEditors.XtraMessageBox.Show("Är du säker på att du vill ta bort " & strDescription & "?", "Ta bort inmatningsgrupp", MessageBoxButtons.YesNo, DevExpress.Utils.DefaultBoolean.False) = Windows.Forms.DialogResult.Yes Then

                    If objwsAdmin.fensavo_delete_setting_input_group(StrCompany_id, StrCompany_key, intGroup_record_no) Then
                        load_input_groups()
                    Else
                        MsgBox("Misslyckades med att ta bort inmatningsgruppen.", MsgBoxStyle.Exclamation, "Inmatningsgrupp")
                    End If
                End If
            End If

        Catch ex As Exception
            logg("Exception in frmProduction_setting_input_group - btnEdit_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnShow_input_groups_Click(sender As Object, e As EventArgs) Handles btnShow_input_groups.Click
        Try
            ' Loads the settings for the group currently chosen in cbeInput_groups and makes it
            ' the target of btnSelect and btnDeselect.
            load_selected_and_not_selected_properties()

        Catch ex As Exception
            logg("Exception in frmProduction_setting_input_group - btnShow_input_groups_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub load_selected_and_not_selected_properties()
        Try
            Dim liste_selected As DataSet
            Dim liste_not_selected As DataSet
            Dim topRowIndex As Integer
            Dim focusedRowHandle As Integer
            Dim topRowIndex2 As Integer
            Dim focusedRowHandle2 As Integer


            ' Scroll and focus of both grids are saved before rebinding and restored at the end,
            ' so moving settings between the grids does not jump the view.
            topRowIndex = gvSelected.TopRowIndex
            focusedRowHandle = gvSelected.FocusedRowHandle
            topRowIndex2 = gvNot_selected.TopRowIndex
            focusedRowHandle2 = gvNot_selected.FocusedRowHandle

            ' If the combo has no item selected, the cast gives Nothing and reading ID throws. The
            ' Catch then logs the error and leaves both grids unchanged.
            searched_input_group_record_no = CType(cbeInput_groups.SelectedItem, TextToID).ID

            ' The two service calls return the settings outside and inside the group. Both read
            ' Tables(0), so a result with no tables throws and is logged.
            liste_not_selected = objwsAdmin.fensavo_get_production_settings_not_in_input_group(StrCompany_id, StrCompany_key, searched_input_group_record_no)
            liste_selected = objwsAdmin.fensavo_get_production_settings_in_input_group(StrCompany_id, StrCompany_key, searched_input_group_record_no)

            gcNot_selected.DataSource = liste_not_selected.Tables(0)
            gcSelected.DataSource = liste_selected.Tables(0)

            ' Only description and group_description are shown. Every column, visible or not, gets
            ' its caption from ttTranslate by field name.
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvSelected.Columns
                If col.FieldName = "description" Then
                    col.Visible = True
                ElseIf col.FieldName = "group_description" Then
                    col.Visible = True
                Else
                    col.Visible = False
                End If
                col.Caption = ttTranslate.translate(col.FieldName)
            Next

            'not selected properties
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvNot_selected.Columns
                If col.FieldName = "description" Then
                    col.Visible = True
                ElseIf col.FieldName = "group_description" Then
                    col.Visible = True
                Else
                    col.Visible = False
                End If
                col.Caption = ttTranslate.translate(col.FieldName)
            Next

            ' Grouping by group_description requires that column in both results, or the Columns
            ' lookup fails and is logged. ExpandAllGroups then opens every group so the rows are
            ' visible without clicking.
            gvSelected.Columns("group_description").GroupIndex = 0
            gvNot_selected.Columns("group_description").GroupIndex = 0
            gvSelected.ExpandAllGroups()
            gvNot_selected.ExpandAllGroups()

            gvSelected.TopRowIndex = topRowIndex
            gvSelected.FocusedRowHandle = focusedRowHandle

            gvNot_selected.TopRowIndex = topRowIndex2
            gvNot_selected.FocusedRowHandle = focusedRowHandle2

        Catch ex As Exception
            logg("Exception in frmProduction_setting_input_group - load_selected-and_not_selected_properties, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        Try
            Dim boolOK As Boolean = True
            Dim intSetting_record_no As Integer
            Dim setting_type As String

            ' Every selected row in the not-selected grid is added to
            ' searched_input_group_record_no. The service needs both the setting's record_no and
            ' its setting_type to identify it.
            For Each row_index As Integer In gvNot_selected.GetSelectedRows
                If row_index <> -1 Then
                    intSetting_record_no = CInt(gvNot_selected.GetRowCellValue(row_index, "record_no"))
                    setting_type = CStr(gvNot_selected.GetRowCellValue(row_index, "setting_type"))
                    ' VB's And does not short-circuit, so the service call still runs for every
                    ' remaining row after a failure. boolOK ends up False if any single call
                    ' failed.
                    boolOK = boolOK And objwsAdmin.fensavo_select_production_setting_input_group(StrCompany_id, StrCompany_key, searched_input_group_record_no, intSetting_record_no, setting_type)
                End If
            Next

            ' One combined warning is shown when any row failed. The successful rows stay added,
            ' and the reload below shows the actual state.
            If Not boolOK Then
                MsgBox("Lyckades inte lägga till alla produktionsinställningar till gruppen.", MsgBoxStyle.Exclamation, "Lägg till")
            End If

            ' The reload runs whether or not every call succeeded, so the grids always reflect
            ' what the service holds.
            load_selected_and_not_selected_properties()

        Catch ex As Exception
            logg("Exception in frmProduction_setting_input_group - btnSelect_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnDeselect_Click(sender As Object, e As EventArgs) Handles btnDeselect.Click
        Try
            Dim boolOK As Boolean = True
            Dim intSetting_record_no As Integer
            Dim setting_type As String
            For Each row_index As Integer In gvSelected.GetSelectedRows

                If row_index <> -1 Then
                    intSetting_record_no = CInt(gvSelected.GetRowCellValue(row_index, "record_no"))
                    setting_type = CStr(gvSelected.GetRowCellValue(row_index, "setting_type"))
                    ' Mirrors btnSelect_Click for the selected grid: every selected row is removed
                    ' from the group, and failures are combined into one warning.
                    boolOK = boolOK And objwsAdmin.fensavo_deselect_production_setting_input_group(StrCompany_id, StrCompany_key, searched_input_group_record_no, intSetting_record_no, setting_type)
                End If
            Next

            If Not boolOK Then
                MsgBox("Lyckades inte ta bort alla produktionsinställningar till gruppen.", MsgBoxStyle.Exclamation, "Lägg till")
            End If

            load_selected_and_not_selected_properties()

        Catch ex As Exception
            logg("Exception in frmProduction_setting_input_group - btnDeselect_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnInput_Click(sender As Object, e As EventArgs) Handles btnInput.Click
        Dim frmPssi As New frmProduction_settings_input_form("")

        ' Only when usFensavo.Usertype equals 9 does the input form get PromptForDate set.
        ' Otherwise it keeps its own default.
        If usFensavo.Usertype = 9 Then
            frmPssi.PromptForDate = True
        End If

        ' ShowDialog blocks until the input form closes. Because a form shown with ShowDialog is
        ' not disposed on close, it is disposed explicitly here.
        frmPssi.ShowDialog(Me)
        frmPssi.Dispose()
    End Sub

    Private Sub load_machine_coupling()
        Try

            ' A request made while a load is running is queued and run when that load completes.
            ' intInput_groups_id is written only when no load runs, so DoWork reads a stable id.
            If Not bgwLoad_machine_coupling.IsBusy Then

                ' With no coupling group selected (for example, before the group list has loaded),
                ' no load starts and the grids keep their previous data.
                If cmbMachine_coupling_input_groups.SelectedItem IsNot Nothing Then
                    intInput_groups_id = CType(cmbMachine_coupling_input_groups.SelectedItem, TextToID).ID
                    bgwLoad_machine_coupling.RunWorkerAsync()
                End If

            Else
                boolReload_machine_coupling = True
            End If

        Catch ex As Exception
            logg("Exception in frmProduction_setting_input_group - bgwLoad_machine_coupling_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the worker thread using the id captured by load_machine_coupling. The left grid gets
    ''' couplings available to the group, and the right grid gets those already selected.
    ''' </summary>
    Private Sub bgwLoad_machine_coupling_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_machine_coupling.DoWork
        Try
            ' If either call throws, its dataset field stays Nothing, and the completed handler
            ' clears that grid.
            dsMachine_coupling_left_grid = Nothing
            dsMachine_coupling_right_grid = Nothing
            dsMachine_coupling_left_grid = objwsAdmin.fensavo_get_available_machine_coupling(StrCompany_id, StrCompany_key, intInput_groups_id)
            dsMachine_coupling_right_grid = objwsAdmin.fensavo_get_selected_machine_coupling(StrCompany_id, StrCompany_key, intInput_groups_id)
        Catch ex As Exception
            logg("Exception in frmProduction_setting_input_group - bgwLoad_machine_coupling_DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoad_machine_coupling_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_machine_coupling.RunWorkerCompleted
        Try

            ' These writes go to the class-level fields. They save each grid's position before
            ' rebinding so the view can be restored after the columns are set up.
            topRowIndex = gvAvailable_machine_coupling.TopRowIndex
            focusedRowHandle = gvAvailable_machine_coupling.FocusedRowHandle
            topRowIndex2 = gvSelected_machine_coupling.TopRowIndex
            focusedRowHandle2 = gvSelected_machine_coupling.FocusedRowHandle

            ' Add and Remove are disabled while the grids are rebound. If an exception stops the
            ' handler before they are re-enabled, they stay disabled until a later load completes.
            btnAdd.Enabled = False
            btnRemove.Enabled = False

            ' A Nothing dataset, left by a failed DoWork, clears the grid instead of showing stale
            ' couplings.
            If dsMachine_coupling_left_grid IsNot Nothing Then
                gcAvailable_machine_coupling.DataSource = dsMachine_coupling_left_grid.Tables(0)
            Else
                gcAvailable_machine_coupling.DataSource = Nothing
            End If

            If dsMachine_coupling_right_grid IsNot Nothing Then
                gcSelected_machine_coupling.DataSource = dsMachine_coupling_right_grid.Tables(0)
            Else
                gcSelected_machine_coupling.DataSource = Nothing
            End If

            'available//left grid
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvAvailable_machine_coupling.Columns
                ' Only object_no and object_description are shown. Their captions are set from
                ' text entries 179 and 19.
                If col.FieldName = "object_no" Or col.FieldName = "object_description" Then
                    col.Visible = True
                    If col.FieldName = "object_no" Then
                        col.Caption = tlFensavo.Tl(179)
                    Else
                        col.Caption = tlFensavo.Tl(19)
                    End If
                Else
                    col.Visible = False
                End If
            Next

            'selected//right grid
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvSelected_machine_coupling.Columns
                If col.FieldName = "object_no" Or col.FieldName = "object_description" Then
                    col.Visible = True
                    If col.FieldName = "object_no" Then
                        col.Caption = tlFensavo.Tl(179)
                    Else
                        col.Caption = tlFensavo.Tl(19)
                    End If
                Else
                    col.Visible = False
                End If
            Next

            ' Re-enabled only after both grids are bound and configured, so clicks act on the rows
            ' now shown.
            btnAdd.Enabled = True
            btnRemove.Enabled = True

            ' The saved positions are restored after the rebinding. If the new data has fewer
            ' rows, the grid adjusts the values it accepts.
            gvAvailable_machine_coupling.TopRowIndex = topRowIndex
            gvAvailable_machine_coupling.FocusedRowHandle = focusedRowHandle

            gvSelected_machine_coupling.TopRowIndex = topRowIndex2
            gvSelected_machine_coupling.FocusedRowHandle = focusedRowHandle2

        Catch ex As Exception
            logg("Exception in frmProduction_setting_input_group - bgwLoad_machine_coupling_RunWorkerCompleted, message: " & ex.Message)
        End Try

        ' Placed outside the Try so that a queued request still runs after a failed refresh. The
        ' flag is cleared before calling, so each completion starts at most one further load.
        If boolReload_machine_coupling Then
            boolReload_machine_coupling = False
            load_machine_coupling()
        End If
    End Sub

    Private Sub cmbMachine_coupling_input_groups_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbMachine_coupling_input_groups.SelectedIndexChanged
        Try
            ' Each change of coupling group reloads both coupling grids. During a running load,
            ' the request is queued through boolReload_machine_coupling.
            load_machine_coupling()

        Catch ex As Exception
            logg("Exception in frmProduction_setting_input_group - cmbMachine_coupling_input_groups_SelectedIndexChanged, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try

            ' Each selected available row is sent by its object_no to the group in
            ' intInput_groups_id. The service results are not checked, and the reload below shows
            ' what was stored.
            If gvAvailable_machine_coupling.SelectedRowsCount > 0 Then
                For Each row_index As Integer In gvAvailable_machine_coupling.GetSelectedRows
                    Dim object_no As String = CStr(gvAvailable_machine_coupling.GetRowCellValue(row_index, "object_no"))
                    objwsAdmin.fensavo_add_machine_coupling(StrCompany_id, StrCompany_key, intInput_groups_id, object_no)
                Next

                ' The reload runs once after all rows have been sent, not once for each row.
                load_machine_coupling()
            End If

        Catch ex As Exception
            logg("Exception in frmProduction_setting_input_group - btnAdd_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        Try

            If gvSelected_machine_coupling.SelectedRowsCount > 0 Then
                For Each row_index As Integer In gvSelected_machine_coupling.GetSelectedRows
                    Dim object_no As String = CStr(gvSelected_machine_coupling.GetRowCellValue(row_index, "object_no"))
                    ' Removes each selected coupling by object_no from the group last loaded. The
                    ' single reload afterwards refreshes both grids.
                    objwsAdmin.fensavo_delete_machine_coupling(StrCompany_id, StrCompany_key, intInput_groups_id, object_no)
                Next

                load_machine_coupling()
            End If

        Catch ex As Exception
            logg("Exception in frmProduction_setting_input_group - btnRemove_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Holds the record_no of the group loaded for editing, where -1 means none. The setter keeps
    ''' btnUpdate enabled only for a real record, so update calls always carry the id btnEdit read.
    ''' </summary>
    Private Property Record_no() As Integer
        Get
            Return intRecord_no
        End Get
        Set(value As Integer)
            intRecord_no = value
            If intRecord_no = -1 Then
                btnUpdate.Enabled = False
            Else
                btnUpdate.Enabled = True
            End If
        End Set
    End Property
End Class
