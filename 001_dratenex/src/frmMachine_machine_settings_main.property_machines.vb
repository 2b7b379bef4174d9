' Loads and binds the data behind the machine settings form's property-to-machine section:
' property units, the machines available for and linked to a property, SQL queries and checklists.
' Each DoWork handler calls web services off the UI thread and stores DataSets in form fields, and
' the matching RunWorkerCompleted handler reads those fields on the UI thread and binds them to
' combo boxes or grids. load_available_and_selected_property_machines sets
' intSearched_property_record_no from cbxProperties. The machine loader and the add and remove
' buttons all use that value, and the buttons reload both grids after changing links. TextToId and
' TextToValue show Text in combo boxes and also compare equal to a bare id or value, so a
' selection can be restored by assigning just that id.
Partial Public Class frmMachine_machine_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub bgwLoad_property_units_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_property_units.RunWorkerCompleted
        Dim strSelected_unit As String = Nothing

        Dim colItems As DevExpress.XtraEditors.Controls.ComboBoxItemCollection

        Try
            ' The typed text is saved before the items are cleared and written back in the outer
            ' Finally, so the unit the user had stays in the editor even when the reload fails.
            strSelected_unit = cbeUnit.Text

            colItems = cbeUnit.Properties.Items
            colItems.Clear()

            ' EndUpdate sits in an inner Finally so the item list is not left in update mode when
            ' reading a row throws.
            colItems.BeginUpdate()

            Try
                If ds_is_valid(dsMachine_property_units) = True Then
                    For Each dr_unit As DataRow In dsMachine_property_units.Tables(0).Rows
                        ' Rows whose unit is DBNull are skipped; other values are added as they
                        ' are, with no check for duplicates.
                        If IsDBNull(dr_unit.Item("unit")) = False Then
                            colItems.Add(dr_unit.Item("unit"))
                        End If
                    Next
                End If
            Finally
                colItems.EndUpdate()
            End Try
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_property_units_RunWorkerCompleted, message: " & ex.Message)
        Finally
            cbeUnit.Text = strSelected_unit
        End Try
    End Sub

    Private Sub gvMachine_setting_CustomDrawGroupRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectCustomDrawEventArgs) Handles gvMachine_machine_setting_machine_type_property.CustomDrawGroupRow
        Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridGroupRowInfo
        Dim objValue As Object
        Dim strValue As String

        Try
            objValue = gvMachine_machine_setting_machine_type_property.GetGroupRowValue(e.RowHandle)
            info = CType(CType(e, DevExpress.XtraGrid.Views.Base.CustomDrawObjectEventArgs).Info, DevExpress.XtraGrid.Views.Grid.ViewInfo.GridGroupRowInfo)

            ' Only group rows of the group column are retitled; other group rows keep their
            ' default text.
            If info.Column.FieldName = "group" Then
                ' If the group value is Nothing, ToString throws and the outer catch logs it,
                ' leaving the default group text.
                strValue = gvMachine_machine_setting_machine_type_property.GetGroupRowValue(e.RowHandle).ToString
                Try

                    ' Only the second colon-separated piece is shown, trimmed: "3: Motor" shows
                    ' "Motor", while "3:" or "3: " shows "<Ingen grupp>". With no colon, index 1
                    ' is out of range and the catch below shows the raw value.
                    If String.IsNullOrEmpty(strValue.Split(CChar(":"))(1).Trim) = True Then
                        ' group empty
                        info.GroupText = "<Ingen grupp>"
                    Else
                        ' group non empty
                        info.GroupText = strValue.Split(CChar(":"))(1).Trim
                    End If

                Catch ex1 As Exception
                    info.GroupText = strValue
                End Try
            End If
        Catch ex As Exception
            logg("Exceptino in frmMachine_setting - gvMachine_setting_CustomDrawGroupRow, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnShow_properties_parts_Click(sender As Object, e As EventArgs) Handles btnShow_properties_parts.Click
        load_available_and_selected_property_machines()
    End Sub

    Private Sub bgwLoad_property_parts_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_property_machines.DoWork
        Try
            ' This runs off the UI thread; the results go into fields that RunWorkerCompleted
            ' reads on the UI thread. If a service call throws, both fields are cleared so the
            ' grids are emptied.
            If intSearched_property_record_no <> -1 Then
                ' Both lists are fetched for the same property record number. If the second call
                ' throws, the catch also discards the first result.
                dsAvailable_property_parts = objwsAdmin.fensavo_get_available_property_machine_machines(StrCompany_id, StrCompany_key, intSearched_property_record_no)
                dsSelected_property_parts = objwsAdmin.fensavo_get_selected_property_machine_machines(StrCompany_id, StrCompany_key, intSearched_property_record_no)
            Else
                dsAvailable_property_parts = Nothing
                dsSelected_property_parts = Nothing
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_available_and_selected_machine_properties_DoWork, message: " & ex.Message)
            dsAvailable_property_parts = Nothing
            dsSelected_property_parts = Nothing
        End Try
    End Sub

    Private Sub bgwLoad_property_parts_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_property_machines.RunWorkerCompleted
        Try

            ' Each grid is bound or unbound on its own, so one invalid result empties only its own
            ' grid.
            If ds_is_valid(dsAvailable_property_parts) = True Then
                ' Captions come from tlFensavo.Tl, and the id and description columns are moved to
                ' the first two positions; other columns are left as they are.
                gcAvailable_property_parts.DataSource = dsAvailable_property_parts.Tables(0)
                For Each tmp_column As DevExpress.XtraGrid.Columns.GridColumn In gvAvailable_property_machines.Columns
                    If tmp_column.FieldName = "machine_id" Then
                        tmp_column.Caption = tlFensavo.Tl(1)
                        tmp_column.VisibleIndex = 0
                    End If

                    If tmp_column.FieldName = "machine_description" Then
                        tmp_column.Caption = tlFensavo.Tl(19)
                        tmp_column.VisibleIndex = 1
                    End If
                Next

            Else
                gcAvailable_property_parts.DataSource = Nothing

            End If
            If ds_is_valid(dsSelected_property_parts) = True Then
                gcSelected_property_parts.DataSource = dsSelected_property_parts.Tables(0)
                For Each tmp_column As DevExpress.XtraGrid.Columns.GridColumn In gvSelected_property_machines.Columns
                    If tmp_column.FieldName = "machine_id" Then
                        tmp_column.Caption = tlFensavo.Tl(1)
                        tmp_column.VisibleIndex = 0
                    End If

                    If tmp_column.FieldName = "machine_description" Then
                        tmp_column.Caption = tlFensavo.Tl(19)
                        tmp_column.VisibleIndex = 1
                    End If

                    ' record_no is hidden but stays in the bound table, because
                    ' btnRemove_selected_parts_Click reads it from each selected row to delete the
                    ' link.
                    If tmp_column.FieldName = "record_no" Then
                        tmp_column.Visible = False
                    End If

                Next
            Else
                gcSelected_property_parts.DataSource = Nothing
            End If
        Catch ex As Exception
            logg("Exception in frmPart_settings_main - bgwLoad_property_parts_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAdd_selected_machines_Click(sender As Object, e As EventArgs) Handles btnAdd_selected_machines.Click
        Dim blResult As Boolean
        Dim intSelected_rows() As Integer
        Dim drv_selected As DataRowView
        Dim strMachine_id As String

        Try
            ' Both guards run before any service call, so nothing is changed unless rows are
            ' selected and a property is chosen.
            If gvAvailable_property_machines.SelectedRowsCount = 0 Then
                MsgBox("Var god välj vilka artiklar du vill lägga på egenskapen.", MsgBoxStyle.Information, "Lägg till")
                Exit Sub
            End If

            If intSearched_property_record_no = -1 Then
                MsgBox("Var god välj vilken egenskap du vill använda.", MsgBoxStyle.Information, "Lägg till")
                Exit Sub
            End If

            ' blResult starts True and turns False on the first failed create. VB's And does not
            ' short-circuit, so the service is still called for every later row.
            blResult = True
            intSelected_rows = gvAvailable_property_machines.GetSelectedRows()
            For counter = 0 To intSelected_rows.Length - 1
                Dim row As Integer = intSelected_rows(counter)
                drv_selected = CType(gvAvailable_property_machines.GetRow(row), DataRowView)

                If Not drv_selected Is Nothing Then
                    ' The machine id from the row's machine_id column is linked to the current
                    ' property; the last argument is passed as -1.
                    strMachine_id = drv_selected.Item("machine_id")
                    blResult = blResult And _
                               objwsAdmin.fensavo_create_machine_machine_setting_machine_property(StrCompany_id, StrCompany_key, strMachine_id, intSearched_property_record_no, -1)
                End If
            Next
            ' Reloading after the loop refreshes both grids from the server, including rows that
            ' were linked before a failure.
            load_available_and_selected_property_machines()
            If blResult = False Then
                MsgBox("Lyckades in lägga till alla valda artiklar på egenskapen.", MsgBoxStyle.Exclamation, "Lägga till")
            End If
        Catch ex As Exception
            logg("Exception in frmPart_settings_main - btnAdd_selected_parts_Click, message: " & ex.Message)
            ' Rows processed before the exception stay linked. The reload shows them, and the same
            ' warning appears as for a reported failure.
            load_available_and_selected_property_machines()
            MsgBox("Lyckades in lägga till alla valda artiklar på egenskapen.", MsgBoxStyle.Exclamation, "Lägga till")
        End Try
    End Sub

    Private Sub load_available_and_selected_property_machines()
        Try
            ' While the loader is busy the call does nothing, so intSearched_property_record_no is
            ' not updated and no message is shown.
            If bgwLoad_property_machines.IsBusy = False Then
                Try
                    ' Value is a String converted implicitly to Integer. With no selection, .Value
                    ' is read on Nothing and throws; a non-numeric value fails the conversion.
                    ' Both cases land in the catch and give -1.
                    intSearched_property_record_no = CType(cbxProperties.SelectedItem, TextToValue).Value
                Catch ex As Exception
                    intSearched_property_record_no = -1
                End Try

                ' The worker runs only for a chosen property, so the -1 branch in DoWork is
                ' reached only if the field changes in between.
                If intSearched_property_record_no <> -1 Then
                    bgwLoad_property_machines.RunWorkerAsync()
                Else
                    MsgBox("Var god välj en egenskap.", MsgBoxStyle.Information, "Egenskap")
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmPart_settings_main - load_available_and_selected_property_parts, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnRemove_selected_parts_Click(sender As Object, e As EventArgs) Handles btnRemove_selected_parts.Click

        Dim blResult As Boolean
        Dim intSelected_rows() As Integer
        Dim drv_selected As DataRowView
        Dim intRecord_no As Integer

        Try
            If gvSelected_property_machines.SelectedRowsCount = 0 Then
                MsgBox("Var god välj vilka artiklar du vill ta bort från egenskapen.", MsgBoxStyle.Information, "Ta bort")
                Exit Sub
            End If

            If intSearched_property_record_no = -1 Then
                MsgBox("Var god välj vilken egenskap du vill använda.", MsgBoxStyle.Information, "Ta bort")
                Exit Sub
            End If

            ' As in the add handler, And keeps calling the delete service for the remaining rows
            ' after a failure, and the grids are reloaded either way.
            blResult = True
            intSelected_rows = gvSelected_property_machines.GetSelectedRows()
            For counter = 0 To intSelected_rows.Length - 1
                Dim row As Integer = intSelected_rows(counter)
                drv_selected = CType(gvSelected_property_machines.GetRow(row), DataRowView)

                If Not drv_selected Is Nothing Then

                    ' The delete call receives only the record_no of the selected grid row, not
                    ' the machine id.
                    intRecord_no = drv_selected.Item("record_no")
                    blResult = blResult And objwsAdmin.fensavo_delete_machine_machine_setting_machine_property(StrCompany_id, StrCompany_key, intRecord_no)
                End If
            Next
            load_available_and_selected_property_machines()
            If blResult = False Then
                MsgBox("Lyckades in ta bort alla valda artiklar. Vissa kanske används.", MsgBoxStyle.Exclamation, "Ta bort")
            End If

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnRemove_selected_machine_property_Click, message: " & ex.Message)
            load_available_and_selected_property_machines()
            MsgBox("Lyckades in ta bort alla valda artiklar. Vissa kanske används.", MsgBoxStyle.Exclamation, "Ta bort")
        End Try
    End Sub

    Public Sub restore_xml_settings(ByRef gcTable As DevExpress.XtraGrid.GridControl, ByRef lhLayout_handler As Layout_Handler)
        Dim gvTemp_upper_grid As DevExpress.XtraGrid.Views.Grid.GridView
        Try
            ' Saved handler settings are loaded only when both arguments are set; the layout file
            ' check below runs either way.
            If gcTable IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                lhLayout_handler.load_settings()
            End If

            ' A saved layout file is applied to the grid's main view. Without one, every column of
            ' the first view is hidden and the customization form opens so the user picks which
            ' columns to show.
            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                gvTemp_upper_grid = CType(gcTable.ViewCollection.Item(0), DevExpress.XtraGrid.Views.Grid.GridView)

                For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvTemp_upper_grid.Columns
                    col.Visible = False
                Next
                gvTemp_upper_grid.ShowCustomization()
            End If

        Catch ex As Exception
            logg("Errors occurred in frmPart_setting - load_xml_settings message : " & ex.Message)
        End Try
    End Sub

    Private Sub btnReload_group_Click(sender As Object, e As EventArgs) Handles btnReload_group.Click
        load_property_and_property_group()
    End Sub

    Private Sub bgwLoad_query_and_checklist_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_query_and_checklist.DoWork
        Try

            ' Unlike the machine loader, a failure here leaves the DataSet fields as they were. If
            ' the second call throws, the first has already been replaced, so the completed
            ' handler binds new queries with old checklists.
            dsSql_queries = objws.fensavo_get_sql_query_link_list(StrCompany_id, StrCompany_key)
            dsChecklist = objwsAdmin.fensavo_get_list_header(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - bgwLoad_query_and_checklist_DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoad_query_and_checklist_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_query_and_checklist.RunWorkerCompleted
        Dim intSelected_id As Integer

        Dim strText As String
        Dim intID As Integer

        Try

            ' The current choice is read as an Id before the list is rebuilt; no selection or a
            ' non-TextToId item gives -1.
            Try
                intSelected_id = CType(cbeChecklist.SelectedItem, TextToId).Id
            Catch ex As Exception
                intSelected_id = -1
            End Try

            cbeChecklist.Properties.Items.Clear()
            ' The first entry has Id -1, so the -1 fallback above reselects it.
            cbeChecklist.Properties.Items.Add(New TextToId(tlFensavo.Tl(4996), -1))

            If ds_is_valid(dsChecklist) = True Then
                For Each dr As DataRow In dsChecklist.Tables(0).Rows
                    strText = dr.Item("description")
                    intID = dr.Item("record_no")
                    cbeChecklist.Properties.Items.Add(New TextToId(strText, intID))
                Next
            End If
            ' An Integer is assigned here; TextToId.Equals is what lets an Integer match the item
            ' with that Id after the rebuild.
            cbeChecklist.SelectedItem = intSelected_id

            Try
                intSelected_id = CType(cbeQuery.SelectedItem, TextToId).Id
            Catch ex As Exception
                intSelected_id = -1
            End Try

            cbeQuery.Properties.Items.Clear()
            cbeQuery.Properties.Items.Add(New TextToId(tlFensavo.Tl(4996), -1))

            If ds_is_valid(dsSql_queries) = True Then
                For Each dr As DataRow In dsSql_queries.Tables(0).Rows
                    ' DBNull maps to empty text or -1, and such rows are skipped, so only queries
                    ' with both a description and a record number are offered.
                    strText = CStr(IIf(IsDBNull(dr.Item("description")) = True, "", dr.Item("description")))
                    intID = CInt(IIf(IsDBNull(dr.Item("record_no")) = True, -1, dr.Item("record_no")))

                    If String.IsNullOrEmpty(strText) = False AndAlso intID <> -1 Then
                        cbeQuery.Properties.Items.Add(New TextToId(strText, intID))
                    End If
                Next
            End If
            cbeQuery.SelectedItem = intSelected_id


        Catch ex As Exception
            logg("Exception in frmTool_settings_main - bgwLoad_query_and_checklist_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

    Private Sub cbeData_source_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbeData_source.SelectedIndexChanged
        Try
            ' Id 1 enables only the checklist picker and 2 only the query picker; 0 and any other
            ' id disable both. If the item is not a TextToId, .Id throws and the enabled states
            ' stay as they were.
            Select Case CType(cbeData_source.SelectedItem, TextToId).Id
                Case 0 ' none
                    cbeQuery.Enabled = False
                    cbeChecklist.Enabled = False
                Case 1 ' checklist
                    cbeQuery.Enabled = False
                    cbeChecklist.Enabled = True
                Case 2 ' query
                    cbeQuery.Enabled = True
                    cbeChecklist.Enabled = False
                Case Else
                    cbeQuery.Enabled = False
                    cbeChecklist.Enabled = False
            End Select
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - cbeData_source_SelectedIndexChanged, message: " & ex.Message)
        End Try
    End Sub

    Private Sub gvMachine_machine_setting_machine_type_property_CustomRowCellEdit(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles gvMachine_machine_setting_machine_type_property.CustomRowCellEdit

        Dim intCheck_list_no As Integer


        Dim ri As DevExpress.XtraEditors.Repository.RepositoryItem


        Try
            If TypeOf sender Is DevExpress.XtraGrid.Views.Grid.GridView Then
                Dim gvTemp_view As DevExpress.XtraGrid.Views.Grid.GridView

                gvTemp_view = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)

                ' Only columns listed in lstMachines get a custom editor, and only when the row's
                ' data_source is 1; a DBNull data_source counts as 0.
                If lstMachines.Contains(e.Column.FieldName) Then
                    If IIf(IsDBNull(gvTemp_view.GetRowCellValue(e.RowHandle, "data_source")) = True, 0, gvTemp_view.GetRowCellValue(e.RowHandle, "data_source")) = 1 Then ' 1 = checklist

                        ' A DBNull checklist_record_no becomes -1 before the repository lookup.
                        intCheck_list_no = CInt(IIf(IsDBNull(gvTemp_view.GetRowCellValue(e.RowHandle, "checklist_record_no")) = True, -1, gvTemp_view.GetRowCellValue(e.RowHandle, "checklist_record_no")))

                        ri = listManager.GetRepository(intCheck_list_no)
                        ' If no repository item comes back, the cell keeps its default editor.
                        If ri IsNot Nothing Then
                            ' The item is registered with the grid control once; later cells reuse
                            ' it instead of adding it again.
                            If gvTemp_view.GridControl.RepositoryItems.Contains(ri) = False Then
                                gvTemp_view.GridControl.RepositoryItems.Add(ri)
                            End If
                            e.RepositoryItem = ri
                        End If
                    End If
                End If


            End If
        Catch ex As Exception
            logg("Exception in gvMachine_machine_setting_machine_type_property_CustomRowCellEdit, message: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Combo box item pairing display text with an integer Id; ToString returns Text so the editor
    ''' shows the text.
    ''' </summary>
    Private Class TextToId
        Public Text As String
        Public Id As Integer

        Public Sub New(Text As String, Id As Integer)
            Me.Text = Text
            Me.Id = Id
        End Sub

        Public Overrides Function ToString() As String
            Return Text
        End Function

        ''' <summary>
        ''' An Integer, or any object whose ToString parses as an integer, is compared with Id, e.g.
        ''' 7 or "7" equals the item with Id 7. A TextToId is always compared by its Id, even
        ''' when its Text parses as a number.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            Dim intCompare As Integer

            If obj Is Nothing Then
                Equals = False
            ElseIf TypeOf obj Is TextToId Then
                Equals = (CType(obj, TextToId).Id = Id)
            Else
                ' Any object that is not a TextToId is compared by number when its text parses as
                ' an integer.
                If Int32.TryParse(obj.ToString, intCompare) Then
                    Equals = (intCompare = Id)
                Else
                    ' Other objects reach this cast; it throws for them, and they compare unequal.
                    Try
                        Equals = (CType(obj, TextToId).Id = Id)
                    Catch ex As Exception
                        Equals = False
                    End Try

                End If
            End If
        End Function
    End Class

    ''' <summary>
    ''' Combo box item like TextToId but with a String Value; cbxProperties items are read as this
    ''' type in load_available_and_selected_property_machines.
    ''' </summary>
    Private Class TextToValue
        Public Text As String
        Public Value As String


        Public Sub New(ByVal Text As String, ByVal Value As String)
            Me.Text = Text
            Me.Value = Value
        End Sub

        Public Overrides Function ToString() As String
            Return Text
        End Function

        Public Overrides Function Equals(obj As Object) As Boolean
            If obj Is Nothing Then
                Equals = False
            Else
                ' A String is compared with Value directly, so "12" equals the item whose Value is
                ' "12". Other objects are compared by Value as a TextToValue, or by their ToString
                ' when that cast fails.
                If TypeOf obj Is String Then
                    Equals = (obj.ToString = Value)
                Else
                    Try
                        Equals = (CType(obj, TextToValue).Value = Value)
                    Catch ex As Exception
                        Equals = (obj.ToString = Value)
                    End Try
                End If
            End If
        End Function
    End Class
End Class
