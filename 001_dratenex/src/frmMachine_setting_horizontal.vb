''' <summary>
''' Lets the user pick a machine and an optional part type, then shows that machine's settings as
''' one grid row per part, with one column per numeric property id. The user can edit cells, save
''' the edits, add an empty part, copy a part's row or delete a part, all through the objws service
''' calls. A background worker fills the two selection combos from the service when the form is
''' shown. Show captures the search keys and reloads the grid, and the later actions reuse those
''' keys. Cell edits collect in lstUpdated_values until Update sends them. Add, copy and delete
''' refuse to run while edits are pending, because each of them reloads the grid and that reload
''' clears the list.
''' </summary>
Public Class frmMachine_setting_horizontal
    ''' <summary>
    ''' When not empty, this value is put into the machine combo's SelectedItem after the lists
    ''' load. Otherwise the first machine is selected.
    ''' </summary>
    Private strSelected_machine As String
    ''' <summary>
    ''' -1 means no part type. It is set once, from strSelected_part_type_id, when the selection
    ''' lists load. Add sends this value, not the part type picked in the combo.
    ''' </summary>
    Private intSelected_part_type_record_link As Integer = -1
    ''' <summary>
    ''' Compared as text with each part type row's part_type_id when the lists load. The record_no
    ''' of the last matching row becomes intSelected_part_type_record_link.
    ''' </summary>
    Private strSelected_part_type_id As String
    Private dsMachines As DataSet
    Private dsPart_types As DataSet
    ''' <summary>
    ''' The "original_table" from the last load, with one row per part, part type and property. The
    ''' cell edit handler scans it to find a cell's value_priority.
    ''' </summary>
    Private dtSource As DataTable
    ''' <summary>
    ''' The search keys read from the combos at the last Show click. Load, Add and Copy reuse them,
    ''' and every recorded edit is stamped with this machine id.
    ''' </summary>
    Private strSearch_machine_id As String
    Private intSearch_part_type_id As Integer
    ''' <summary>
    ''' Edits not yet saved. It holds at most one entry per machine, part, part type and property,
    ''' because ValueChange.Equals compares only those fields.
    ''' </summary>
    Private lstUpdated_values As New List(Of ValueChange)
    Private WithEvents lhLayout_handler As Layout_Handler
    ''' <summary>
    ''' Note text keyed by omsmp_record_no. The tooltip handler looks up a cell here by parsing its
    ''' column's field name as that number.
    ''' </summary>
    Private dictTool_tips As New Dictionary(Of Integer, String)
    ''' <summary>
    ''' One MaxLength editor per field length, shared by every column with that length. It is never
    ''' cleared, so later reloads reuse the same editors.
    ''' </summary>
    Private dictRepository_items As New Dictionary(Of Integer, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit)

    ''' <summary>
    ''' A combo item that shows Text and carries Value as a string. Integer values passed to the
    ''' constructor become their text, so -1 is stored as "-1".
    ''' </summary>
    Private Class TextToValue
        Public Text As String
        Public Value As String

        Public Sub New(Text As String, Value As String)
            Me.Text = Text
            Me.Value = Value
        End Sub

        Public Overrides Function ToString() As String
            Return Text
        End Function

        ''' <summary>
        ''' Matches a plain string, or any object whose ToString gives the same text, against Value.
        ''' An Integer 12 fails the DirectCast and goes to the catch branch, where "12" = Value
        ''' decides. So 12 matches an item whose Value is "12".
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            If obj Is Nothing Then
                Return False
            ElseIf TypeOf obj Is String Then
                Return obj.ToString = Value
            Else
                Try
                    Return DirectCast(obj, TextToValue).Value = Value
                Catch ex As Exception
                    Return obj.ToString = Value
                End Try
            End If
        End Function
    End Class
    ''' <summary>
    ''' One pending cell edit. value and value_priority are payload only. Equals leaves them out, so
    ''' a later edit of the same cell counts as equal to the earlier one.
    ''' </summary>
    Private Class ValueChange
        Public part_type_record_link As Integer
        Public part_no As String
        Public machine_id As String
        Public property_record_link As Integer
        Public value As String
        Public value_priority As Integer = -1
        Public Sub New(machine_id As String, part_no As String, part_type_record_link As Integer, property_record_link As Integer, value As String, value_priority As Integer)
            Me.machine_id = machine_id
            Me.part_no = part_no
            Me.part_type_record_link = part_type_record_link
            Me.property_record_link = property_record_link
            Me.value = value
            Me.value_priority = value_priority
        End Sub
        Public Overrides Function Equals(obj As Object) As Boolean
            If obj Is Nothing Then
                Return False
            ElseIf TypeOf obj Is ValueChange Then
                With DirectCast(obj, ValueChange)
                    Return .machine_id = Me.machine_id AndAlso
                    .property_record_link = Me.property_record_link AndAlso
                    .part_no = Me.part_no AndAlso
                    .part_type_record_link = Me.part_type_record_link
                End With
            Else
                Return MyBase.Equals(obj)
            End If
        End Function
    End Class
    ''' <summary>
    ''' Runs on the worker thread and only fetches data. RunWorkerCompleted reads both fields on the
    ''' UI thread. If a call throws, the error is logged and the fields keep whatever they held
    ''' before, which may be Nothing. The ds_is_valid checks in the completed handler cover that
    ''' case.
    ''' </summary>
    Private Sub bgwLoad_selection_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_selection.DoWork
        Try
            dsMachines = objws.fensavo_get_machine_list_3_0(StrCompany_id, StrCompany_key)
            dsPart_types = objws.fensavo_get_part_types(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmMachine_setting_horizontal - bgwLoad_selection_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills both combos, then applies any preset machine and part type. Show is enabled in
    ''' Finally, so it becomes usable even when filling fails.
    ''' </summary>
    Private Sub bgwLoad_selection_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_selection.RunWorkerCompleted
        Try
            With ceMachine_id.Properties.Items
                .Clear()
                .BeginUpdate()
                Try
                    If ds_is_valid(dsMachines) Then
                        For Each dtRow As DataRow In dsMachines.Tables(0).Rows
                            ' A machine is listed only if both its number and description are
                            ' present. The item shows "number: description" and carries the number
                            ' as Value.
                            If Not IsDBNull(dtRow.Item("object_no")) And Not IsDBNull(dtRow.Item("object_description")) Then
                                .Add(New TextToValue(dtRow.Item("object_no") & ": " & dtRow.Item("object_description"), dtRow.Item("object_no")))
                            End If
                        Next
                    End If
                Finally
                    .EndUpdate()
                End Try
            End With

            If Not String.IsNullOrEmpty(strSelected_machine) Then
                ' A string is assigned here. TextToValue.Equals compares a string against an
                ' item's Value.
                ceMachine_id.SelectedItem = strSelected_machine
            Else
                ' With no preset machine, the first listed machine is selected. If the list is
                ' empty, this throws and the Catch below logs it.
                ceMachine_id.SelectedIndex = 0
            End If

            With cePart_type.Properties.Items
                .Clear()
                .BeginUpdate()
                Try
                    ' The first entry stands for "no part type". Its Value becomes "-1", which
                    ' Show turns back into -1.
                    .Add(New TextToValue("<Ingen>", -1))
                    If ds_is_valid(dsPart_types) Then
                        For Each dtRow As DataRow In dsPart_types.Tables(0).Rows
                            If Not IsDBNull(dtRow.Item("part_type_description")) And Not IsDBNull(dtRow.Item("record_no")) Then
                                .Add(New TextToValue(dtRow.Item("part_type_description"), dtRow.Item("record_no")))
                            End If
                        Next
                    End If
                Finally
                    .EndUpdate()
                End Try
            End With

            ' Defaults to the no-part-type entry before any preset is applied.
            cePart_type.SelectedIndex = 0
            If ds_is_valid(dsPart_types) Then
                For Each dtRow As DataRow In dsPart_types.Tables(0).Rows
                    ' The rows are searched by part_type_id, but the stored link is record_no. If
                    ' several rows match, the last one wins. If none match, the link stays -1 and
                    ' the combo stays on the no-part-type entry.
                    If Not IsDBNull(dtRow.Item("part_type_id")) AndAlso dtRow.Item("part_type_id").ToString = strSelected_part_type_id Then
                        intSelected_part_type_record_link = dtRow.Item("record_no")
                    End If
                Next
            End If

            If intSelected_part_type_record_link <> -1 Then
                ' An Integer is assigned here, so matching goes through the catch branch of
                ' TextToValue.Equals, which compares the number's text with Value.
                cePart_type.SelectedItem = intSelected_part_type_record_link
            End If

        Catch ex As Exception
            logg("Exception in frmMachine_setting_horizontal - bgwLoad_selection_RunWorkerCompleted, message: " & ex.Message)
        Finally
            btnShow.Enabled = True
        End Try
    End Sub

    Private Sub btnShow_Click(sender As Object, e As EventArgs) Handles btnShow.Click
        Try
            Try
                ' If nothing is selected, the cast fails and the search runs with an empty machine
                ' id instead of stopping.
                strSearch_machine_id = DirectCast(ceMachine_id.SelectedItem, TextToValue).Value
            Catch ex As Exception
                strSearch_machine_id = ""
            End Try
            Try
                ' The no-part-type entry gives CInt("-1") = -1. The fallback also gives -1, so
                ' both cases mean no part type.
                intSearch_part_type_id = CInt(DirectCast(cePart_type.SelectedItem, TextToValue).Value)
            Catch ex As Exception
                intSearch_part_type_id = -1
            End Try

            ' The layout is restored after the reload, because the reload clears and rebuilds
            ' every grid column.
            load_machine_setting_data()
            Call restore_xml_settings(gcMachine_setting, lhLayout_handler)
        Catch ex As Exception
            logg("Exception in frmMachine_setting - btnShow_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the grid for the current search keys. The dataset carries "horizontal_table", bound to
    ''' the grid, and "original_table", kept as dtSource and used for tooltips, field lengths and
    ''' value priorities. It ends by clearing pending edits, so any unsaved edit is lost on every
    ''' successful reload.
    ''' </summary>
    Private Sub load_machine_setting_data()
        Try
            Dim dsMachine_setting As DataSet
            Dim intOmsmp_priority As Integer
            Dim strNote As String
            Dim intField_length As Integer

            logg("frmMachine_setting_horizontal - load_machine_setting_data, 1")
            dsMachine_setting = objws.fensavo_get_machine_settings_all_parts_machine_view(StrCompany_id, StrCompany_key, strSearch_machine_id, intSearch_part_type_id)
            logg("frmMachine_setting_horizontal - load_machine_setting_data, 2")

            ' Unbinding and clearing the columns first makes the grid build a fresh set of columns
            ' from the new table. Without this, property columns from the previous machine would
            ' linger.
            gcMachine_setting.DataSource = Nothing
            gvMachine_setting.Columns.Clear()
            gcMachine_setting.DataSource = dsMachine_setting.Tables("horizontal_table")
            logg("frmMachine_setting_horizontal - load_machine_setting_data, 3")

            For Each gcColumn As DevExpress.XtraGrid.Columns.GridColumn In gvMachine_setting.Columns
                If gcColumn.FieldName = "part_no" Then
                    gcColumn.OptionsColumn.AllowEdit = False
                    gcColumn.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
                    gcColumn.Caption = tlFensavo.Tl(604)
                ElseIf gcColumn.FieldName = "part_type_description" Then
                    gcColumn.OptionsColumn.AllowEdit = False
                    gcColumn.Caption = tlFensavo.Tl(3646)
                ElseIf gcColumn.FieldName = "part_type_record_link" Then
                    ' This column stays editable only to be hidden. restore_xml_settings hides it
                    ' when no saved layout file exists.
                    gcColumn.OptionsColumn.AllowEdit = False
                End If
            Next
            logg("frmMachine_setting_horizontal - load_machine_setting_data, 4")

            dtSource = dsMachine_setting.Tables("original_table")
            dictTool_tips.Clear()
            logg("frmMachine_setting_horizontal - load_machine_setting_data, 5")
            For Each dtRow As DataRow In dtSource.Rows
                ' Nulls map to sentinels: -1 for no priority, "" for no note and 0 for no length.
                ' A negative length is treated as 0, so only positive lengths get an editor.
                intOmsmp_priority = IIf(IsDBNull(dtRow.Item("omsmp_record_no")), -1, dtRow.Item("omsmp_record_no"))
                strNote = IIf(IsDBNull(dtRow.Item("note")), "", dtRow.Item("note"))
                intField_length = IIf(IsDBNull(dtRow.Item("field_length")), 0, dtRow.Item("field_length"))
                If intField_length < 0 Then intField_length = 0

                ' When several rows share a priority number, the last non-empty note wins.
                If intOmsmp_priority <> -1 AndAlso Not String.IsNullOrEmpty(strNote) Then
                    If dictTool_tips.ContainsKey(intOmsmp_priority) Then
                        dictTool_tips.Item(intOmsmp_priority) = strNote
                    Else
                        dictTool_tips.Add(intOmsmp_priority, strNote)
                    End If
                End If

                ' The column is found by using the priority number as the field name. For example,
                ' priority 17 with field_length 40 gives column "17" an editor with MaxLength 40.
                ' Rows whose number has no column are skipped.
                If intField_length <> 0 AndAlso intOmsmp_priority <> -1 Then
                    Dim gcProperty_column As DevExpress.XtraGrid.Columns.GridColumn = gvMachine_setting.Columns.ColumnByFieldName(intOmsmp_priority.ToString)
                    If gcProperty_column IsNot Nothing Then
                        If dictRepository_items.ContainsKey(intField_length) Then
                            gcProperty_column.ColumnEdit = dictRepository_items.Item(intField_length)
                        Else
                            Dim objRepositoryItemTextEdit As New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
                            objRepositoryItemTextEdit.MaxLength = intField_length
                            gcProperty_column.ColumnEdit = objRepositoryItemTextEdit
                            dictRepository_items.Add(intField_length, objRepositoryItemTextEdit)
                        End If
                    End If
                End If
            Next
            logg("frmMachine_setting_horizontal - load_machine_setting_data, 6")

            ' Reached only if everything above succeeded. After an exception, the pending edits
            ' survive even though the grid may have been rebound.
            lstUpdated_values.Clear()
        Catch ex As Exception
            logg("Exception in frmMachine_setting - load_machine_setting_data, message: " & ex.Message)
        End Try
    End Sub

    Private Sub frmMachine_setting_horizontal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The layout handler needs the grid to exist, so it is created at Load. Show and the
        ' reload actions rely on it being set.
        CenterForm(Me, Owner)
        lhLayout_handler = New Layout_Handler(gcMachine_setting)
        lhLayout_handler.Owner = StrCompany_id
        lhLayout_handler.function_name = "machine_settings_horizontal_grid"
        lhLayout_handler.custom_overview_menu_name = "table"
    End Sub

    Private Sub frmMachine_setting_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Try
            Call translate_form()
            ' Guards against starting the worker twice. RunWorkerAsync throws on a worker that is
            ' still busy.
            If Not bgwLoad_selection.IsBusy Then
                bgwLoad_selection.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_setting_horizontal - Shown, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Records an edit against the row's part and the column's property id. Only columns whose
    ''' field name parses as an integer are recorded, so fixed columns and failed parses (-1) are
    ''' skipped.
    ''' </summary>
    Private Sub gvMachine_setting_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvMachine_setting.CellValueChanged
        Try
            Dim strPart_no_check As String
            Dim intPart_type_record_link_check As Integer
            Dim intProperty_record_link As Integer
            Dim intValue_priority As Integer = 0

            ' Nulls become Nothing and -1, the same sentinels used in the dtSource scan below, so
            ' both sides compare alike.
            strPart_no_check = IIf(IsDBNull(gvMachine_setting.GetRowCellValue(e.RowHandle, "part_no")), Nothing, gvMachine_setting.GetRowCellValue(e.RowHandle, "part_no"))
            intPart_type_record_link_check = IIf(IsDBNull(gvMachine_setting.GetRowCellValue(e.RowHandle, "part_type_record_link")), -1, gvMachine_setting.GetRowCellValue(e.RowHandle, "part_type_record_link"))
            Try
                intProperty_record_link = CInt(e.Column.FieldName)
            Catch ex As Exception
                intProperty_record_link = -1
            End Try
            ' Looks up value_priority for this part, part type and property. If no row matches, it
            ' stays 0. If several rows match, the last one wins.
            With dtSource
                For Each dtRow As DataRow In .Rows
                    Dim strPart_no As String = IIf(IsDBNull(dtRow.Item("part_no")), Nothing, dtRow.Item("part_no"))
                    Dim intPart_type_record_link As Integer = IIf(IsDBNull(dtRow.Item("part_type_record_link")), -1, dtRow.Item("part_type_record_link"))
                    Dim intProperty_record_link_row As Integer = dtRow.Item("property_record_link")

                    If strPart_no = strPart_no_check And intPart_type_record_link = intPart_type_record_link_check And intProperty_record_link = intProperty_record_link_row Then
                        intValue_priority = IIf(IsDBNull(dtRow.Item("value_priority")), 0, dtRow.Item("value_priority"))
                    End If
                Next
            End With

            If intProperty_record_link <> -1 Then
                Dim objValue_change As New ValueChange(strSearch_machine_id, strPart_no_check, intPart_type_record_link_check, intProperty_record_link, e.Value.ToString, intValue_priority)
                ' Remove followed by Add replaces any earlier edit of the same cell. Because
                ' Equals ignores the value, the list keeps only the latest value, moved to the
                ' end.
                lstUpdated_values.Remove(objValue_change)
                lstUpdated_values.Add(objValue_change)
            End If

        Catch ex As Exception
            logg("Exception in frmMachine_setting_horizontal - gvMachine_setting_CellValueChanged, message: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Sends every pending edit as one table. The list is cleared only when the service reports
    ''' success, so after a failure the edits stay and can be sent again. The grid is not reloaded
    ''' here.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            If lstUpdated_values.Count > 0 Then
                Dim dtSend_data As New DataTable("send_data")
                dtSend_data.Columns.Add("property_set_value", GetType(String))
                dtSend_data.Columns.Add("machine_id", GetType(String))
                dtSend_data.Columns.Add("part_no", GetType(String))
                dtSend_data.Columns.Add("part_type_record_link", GetType(Integer))
                dtSend_data.Columns.Add("value_priority", GetType(Boolean))
                dtSend_data.Columns.Add("machine_property_record_link", GetType(Integer))

                For Each updated_value As ValueChange In lstUpdated_values
                    Dim dtNewRow As DataRow = dtSend_data.NewRow
                    ' Each ValueChange field maps to one column. The service receives the property
                    ' id under the column name machine_property_record_link.
                    dtNewRow("property_set_value") = updated_value.value
                    dtNewRow("machine_id") = updated_value.machine_id
                    dtNewRow("part_no") = updated_value.part_no
                    dtNewRow("part_type_record_link") = updated_value.part_type_record_link
                    dtNewRow("value_priority") = updated_value.value_priority
                    dtNewRow("machine_property_record_link") = updated_value.property_record_link
                    dtSend_data.Rows.Add(dtNewRow)
                Next
                If objws.fensavo_update_machine_setting_part_type_property_from_machine_view(StrCompany_id, StrCompany_key, dtSend_data) Then
                    MsgBox(tlFensavo.Tl(1992), MsgBoxStyle.Information, tlFensavo.Tl(169))
                    lstUpdated_values.Clear()
                Else
                    MsgBox(tlFensavo.Tl(5510), MsgBoxStyle.Exclamation, tlFensavo.Tl(169))
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_setting_horizontal - btnUpdate_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAdd_part_Click(sender As Object, e As EventArgs) Handles btnAdd_part.Click
        Try
            If lstUpdated_values.Count > 0 Then
                ' Blocks while edits are pending, because a successful add reloads the grid and
                ' would discard them. The reply to the prompt is not read, so both answers stop
                ' here.
                MsgBox(tlFensavo.Tl(5502), MsgBoxStyle.YesNo, tlFensavo.Tl(4895))
                Exit Sub
            End If

            ' InputBox returns an empty string on cancel, so cancelling and leaving the box empty
            ' both do nothing.
            Dim strPart_no As String = InputBox(tlFensavo.Tl(5507), tlFensavo.Tl(5508))
            If Not String.IsNullOrEmpty(strPart_no) Then
                ' The machine is the one from the last Show click, not the one now shown in the
                ' combo.
                If objws.fensavo_machine_setting_add_empty_part_settings(StrCompany_id, StrCompany_key, strSearch_machine_id, strPart_no, intSelected_part_type_record_link) Then
                    Call load_machine_setting_data()
                    Call restore_xml_settings(gcMachine_setting, lhLayout_handler)
                Else
                    MsgBox(tlFensavo.Tl(5509) & strPart_no, MsgBoxStyle.Exclamation, tlFensavo.Tl(604))
                End If
            End If

        Catch ex As Exception
            logg("Exception in frmMachine_setting_horizontal - btnAdd_part_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Try
            Me.Close()
        Catch ex As Exception
            logg("Exception in frmMachine_setting_horizontal - btnClose_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCopy_row_Click(sender As Object, e As EventArgs) Handles btnCopy_row.Click
        If lstUpdated_values.Count > 0 Then
            MsgBox(tlFensavo.Tl(5502), MsgBoxStyle.YesNo, tlFensavo.Tl(4895))
            Exit Sub
        End If

        Dim strSource_part_no As String = ""
        Dim intSource_part_type_record_link As Integer = -1
        ' Only the first selected row is used. A null part_type_record_link fails the Integer
        ' conversion and falls back to -1.
        If gvMachine_setting.SelectedRowsCount > 0 Then
            Try
                strSource_part_no = gvMachine_setting.GetRowCellValue(gvMachine_setting.GetSelectedRows(0), "part_no")
            Catch ex As Exception
                strSource_part_no = ""
                logg("Exception in frmMachine_setting_horizontal - btnCopy_row_Click, message: " & ex.Message)
            End Try
            Try
                intSource_part_type_record_link = gvMachine_setting.GetRowCellValue(gvMachine_setting.GetSelectedRows(0), "part_type_record_link")
            Catch ex As Exception
                intSource_part_type_record_link = -1
            End Try
        End If

        If Not String.IsNullOrEmpty(strSource_part_no) Then
            Dim strNew_part_no As String = InputBox(tlFensavo.Tl(5503), tlFensavo.Tl(3287))
            If Not String.IsNullOrEmpty(strNew_part_no) Then
                ' The copy keeps the source's part type: the same link is sent for both the source
                ' and the new part.
                If objws.fensavo_machine_setting_copy_settings(StrCompany_id, StrCompany_key, strSearch_machine_id, strSource_part_no, intSource_part_type_record_link, strNew_part_no, intSource_part_type_record_link) Then
                    Call load_machine_setting_data()
                    Call restore_xml_settings(gcMachine_setting, lhLayout_handler)
                Else
                    MsgBox(tlFensavo.Tl(5504) & strSource_part_no & tlFensavo.Tl(5505) & strNew_part_no, MsgBoxStyle.Exclamation, tlFensavo.Tl(604))
                End If
            End If
        Else
            MsgBox(tlFensavo.Tl(5506))
        End If
    End Sub

    ''' <summary>
    ''' Loads the handler's settings, then applies the saved overview layout if its file exists.
    ''' Otherwise it hides the part type link column and fits the column widths. Callers run it
    ''' after each reload, because rebinding resets the columns.
    ''' </summary>
    Public Sub restore_xml_settings(ByRef gcTable As DevExpress.XtraGrid.GridControl, ByRef lhLayout_handler As Layout_Handler)
        Try
            If Not gcTable Is Nothing AndAlso Not lhLayout_handler Is Nothing Then
                lhLayout_handler.load_settings()
            End If

            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                ' This fallback works on gvMachine_setting directly, whatever grid was passed in.
                For Each gvMachine_setting_column As DevExpress.XtraGrid.Columns.GridColumn In gvMachine_setting.Columns
                    If gvMachine_setting_column.FieldName = "part_type_record_link" Then gvMachine_setting_column.Visible = False
                Next
                gvMachine_setting.BestFitColumns()
            End If

        Catch ex As Exception
            logg("Errors occurred in frmPart_setting - load_xml_settings message : " & ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        ' Same pending-edit check as Add and Copy. A delete reloads the grid, which would drop
        ' unsaved edits.
        If lstUpdated_values.Count > 0 Then
            MsgBox(tlFensavo.Tl(5498), MsgBoxStyle.YesNo, tlFensavo.Tl(5206))
            Exit Sub
        End If

        Dim strPart_no_to_delete As String = ""
        Dim intPart_type_record_link As Integer = -1
        If gvMachine_setting.SelectedRowsCount > 0 Then
            Try
                strPart_no_to_delete = gvMachine_setting.GetRowCellValue(gvMachine_setting.GetSelectedRows(0), "part_no")
            Catch ex As Exception
                strPart_no_to_delete = ""
                logg("Exception in frmMachine_setting_horizontal - btnDelete_Click, message: " & ex.Message)
            End Try
            Try
                ' The delete call is keyed by part number and part type link only. A null link
                ' falls back to -1.
                intPart_type_record_link = gvMachine_setting.GetRowCellValue(gvMachine_setting.GetSelectedRows(0), "part_type_record_link")
            Catch ex As Exception
                intPart_type_record_link = -1
            End Try
        End If

        If Not String.IsNullOrEmpty(strPart_no_to_delete) Then
            ' Nothing is deleted unless the user answers Yes.
            If MessageBox.Show(tlFensavo.Tl(5499) & strPart_no_to_delete & "?", tlFensavo.Tl(5497), MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then
                If objws.fensavo_delete_machine_setting_part_property(StrCompany_id, StrCompany_key, strPart_no_to_delete, intPart_type_record_link) Then
                    Call load_machine_setting_data()
                    Call restore_xml_settings(gcMachine_setting, lhLayout_handler)
                Else
                    MsgBox(tlFensavo.Tl(5500) & strPart_no_to_delete & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(604))
                End If
            End If
        Else
            MsgBox(tlFensavo.Tl(5501))
        End If
    End Sub

    ''' <summary>
    ''' Shows the note for the property column under the mouse. The column's field name is parsed as
    ''' the omsmp_record_no key of dictTool_tips. Cells whose field name does not parse become -1
    ''' and get no tooltip.
    ''' </summary>
    Private Sub ToolTip_GetActiveObjectInfo(ByVal sender As Object, ByVal e As DevExpress.Utils.ToolTipControllerGetActiveObjectInfoEventArgs) Handles toolTipController.GetActiveObjectInfo
        Try
            If e.SelectedControl Is gcMachine_setting Then
                Dim obj As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = gvMachine_setting.CalcHitInfo(e.ControlMousePosition)
                If obj.InRowCell Then
                    Dim dtRow As DataRow = gvMachine_setting.GetDataRow(obj.RowHandle)
                    Dim intchk As Integer = -1
                    Try
                        intchk = CInt(obj.Column.FieldName)
                    Catch ex As Exception
                        intchk = -1
                    End Try
                    Dim str As String = ""

                    If dictTool_tips.ContainsKey(intchk) Then
                        str = dictTool_tips.Item(intchk)
                    End If

                    If Not String.IsNullOrEmpty(str) Then
                        ' The "row:field" text identifies the cell the tooltip belongs to, so
                        ' moving to another cell counts as a new tooltip target.
                        Dim textToDisplayInTooltip As String = obj.RowHandle & ":" & obj.Column.FieldName
                        e.Info = New DevExpress.Utils.ToolTipControlInfo(textToDisplayInTooltip, str)
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_setting_horizontal - ToolTip_GetActiveObjectInfo, message: " & ex.Message)
        End Try
    End Sub

    Private Sub frmMachine_setting_horizontal_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Only closing by the user or by the owner form asks about unsaved edits. Other close
        ' reasons close without a prompt.
        If e.CloseReason = CloseReason.UserClosing Or e.CloseReason = CloseReason.FormOwnerClosing Then
            If lstUpdated_values.Count > 0 Then
                If MsgBox("Det finns osparade ändringar. Är du säker på att du vill stänga ner formuläret?", MsgBoxStyle.YesNo, "Avsluta") <> MsgBoxResult.Yes Then
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets every caption from translation ids. Shown calls it before the background load starts.
    ''' Any failure is ignored, so the designer captions remain.
    ''' </summary>
    Private Sub translate_form()
        Try
            gcSelection.Text = tlFensavo.Tl(480)
            lblMachine_id.Text = tlFensavo.Tl(1)
            lblPart_type.Text = tlFensavo.Tl(3646)
            btnShow.Text = tlFensavo.Tl(516)
            gpMachine_setting_grid.Text = tlFensavo.Tl(4582)
            Me.Text = tlFensavo.Tl(4595)
            btnUpdate.Text = tlFensavo.Tl(169)
            btnAdd_part.Text = tlFensavo.Tl(5494)
            btnCopy_row.Text = tlFensavo.Tl(5496)
            btnDelete.Text = tlFensavo.Tl(5497)
            btnClose.Text = tlFensavo.Tl(792)
        Catch ex As Exception
        End Try
    End Sub

End Class
