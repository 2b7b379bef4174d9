' Fills the part settings form with property units, the parts linked to a chosen property, the
' checklist and query lists, and the default part settings. Each load uses a BackgroundWorker:
' DoWork calls the web service and stores DataSets in form fields, and RunWorkerCompleted binds
' those fields to controls on the UI thread. intSearched_property_record_no is shared state.
' load_available_and_selected_property_parts sets it from cbxProperties, the worker and the add
' and remove handlers read it, and -1 means no property. Failures are logged through logg and not
' rethrown, so the form stays open.
Imports dratenex.frmTool_settings_main
Imports DevExpress.Data
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports Newtonsoft.Json.Linq
Imports System.ComponentModel
Imports System.Data.Common

Imports Newtonsoft
Imports Newtonsoft.Json
Imports DevExpress.XtraGrid.Views.Base
Imports OkumaToolDataSystem.ToolInventorySystem.Cip_client
Imports DevExpress.XtraGrid
Partial Public Class frmPart_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Property values"

    ''' <summary>
    ''' Runs on the worker thread and only fetches the data, so the controls are touched in the
    ''' completed handler. If the call throws, dsMachine_property_units keeps its earlier value and
    ''' the combo is refilled from that.
    ''' </summary>
    Private Sub bgwLoad_property_units_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_property_units.DoWork
        Try
            dsMachine_property_units = objwsAdmin.fensavo_get_part_property_units(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in bgwLoad_property_units_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub bgwLoad_property_units_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_property_units.RunWorkerCompleted
        Dim strCurr_unit As String
        Dim itmsUnits As ComboBoxItemCollection

        Try
            ' The current text is saved before the items are cleared, and the Finally block writes
            ' it back. A reload, or a failure while filling, does not wipe what the user typed or
            ' picked.
            strCurr_unit = cbeUnit.Text
            itmsUnits = cbeUnit.Properties.Items

            itmsUnits.Clear()
            itmsUnits.BeginUpdate()

            ' Both branches call EndUpdate, and the inner Finally makes sure of it even if adding
            ' an item throws, so the item list is not left in update mode.
            If ds_is_valid(dsMachine_property_units) Then
                Try
                    For Each dr As DataRow In dsMachine_property_units.Tables(0).Rows
                        ' Null units are skipped. Duplicate units are added as many times as they
                        ' occur in the table.
                        If Not IsDBNull(dr("unit")) Then
                            itmsUnits.Add(dr("unit"))
                        End If
                    Next
                Finally
                    itmsUnits.EndUpdate()
                End Try
            Else
                itmsUnits.EndUpdate()
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_property_units_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            cbeUnit.Text = strCurr_unit
        End Try
    End Sub

    ''' <summary>
    ''' Handles group rows of gvPart_setting_part_type_property grouped on the "group" column and
    ''' shows only the text after the first colon. Example: "10:Length" shows "Length", "10:" shows
    ''' "&lt;Ingen grupp&gt;", and "10" has no second part, so indexing throws and the whole value
    ''' "10" is shown. With "a:b:c" only "b" is shown.
    ''' </summary>
    Private Sub gvMachine_setting_CustomDrawGroupRow(sender As Object, e As RowObjectCustomDrawEventArgs) Handles gvPart_setting_part_type_property.CustomDrawGroupRow
        Try
            Dim v = gvPart_setting_part_type_property.GetGroupRowValue(e.RowHandle)
            Dim groupInfo As GridGroupRowInfo = CType(e.Info, GridGroupRowInfo)
            If groupInfo.Column.FieldName = "group" Then
                Dim strGroup As String = gvPart_setting_part_type_property.GetGroupRowValue(e.RowHandle).ToString()
                Try
                    If String.IsNullOrEmpty(strGroup.Split(CChar(":"))(1).Trim()) Then
                        groupInfo.GroupText = "<Ingen grupp>"
                    Else
                        groupInfo.GroupText = strGroup.Split(CChar(":"))(1).Trim
                    End If
                Catch ex As Exception
                    groupInfo.GroupText = strGroup
                End Try
            End If
        Catch ex As Exception
            logg("Exceptino in frmMachine_setting - gvMachine_setting_CustomDrawGroupRow, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub btnShow_properties_parts_Click(sender As Object, e As EventArgs) Handles btnShow_properties_parts.Click
        load_available_and_selected_property_parts()
    End Sub

    ''' <summary>
    ''' Both lists are fetched only when a property is chosen. If either call fails, both fields are
    ''' cleared, so the completed handler empties both grids instead of showing one stale list
    ''' beside one fresh one.
    ''' </summary>
    Private Sub bgwLoad_property_parts_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_property_parts.DoWork
        Try

            If intSearched_property_record_no <> -1 Then
                dsAvailable_property_parts = objwsAdmin.fensavo_get_available_property_parts(StrCompany_id, StrCompany_key, intSearched_property_record_no)
                dsSelected_property_parts = objwsAdmin.fensavo_get_selected_property_parts(StrCompany_id, StrCompany_key, intSearched_property_record_no)
            Else
                dsAvailable_property_parts = Nothing
                dsSelected_property_parts = Nothing
            End If
        Catch ex As Exception
            dsAvailable_property_parts = Nothing
            dsSelected_property_parts = Nothing
            logg("Exception in frmMachine_settings_main - bgwLoad_available_and_selected_machine_properties_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' The grids are bound to table 0 of each DataSet, part_no is put first and part_description
    ''' second, and their captions come from tlFensavo.Tl. In the selected grid record_no is hidden
    ''' but stays in the row, where the remove handler reads it.
    ''' </summary>
    Private Sub bgwLoad_property_parts_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_property_parts.RunWorkerCompleted
        Try
            If ds_is_valid(dsAvailable_property_parts) Then
                gcAvailable_property_parts.DataSource = dsAvailable_property_parts.Tables(0)
                For Each col As GridColumn In gvAvailable_property_parts.Columns
                    If col.FieldName = "part_no" Then
                        col.Caption = tlFensavo.Tl(1594)
                        col.VisibleIndex = 0
                    End If
                    If col.FieldName = "part_description" Then
                        col.Caption = tlFensavo.Tl(19)
                        col.VisibleIndex = 1
                    End If
                Next
            Else
                gcAvailable_property_parts.DataSource = Nothing
            End If
            If ds_is_valid(dsSelected_property_parts) Then
                gcSelected_property_parts.DataSource = dsSelected_property_parts.Tables(0)
                For Each col As GridColumn In gvSelected_property_parts.Columns
                    If col.FieldName = "part_no" Then
                        col.Caption = tlFensavo.Tl(1594)
                        col.VisibleIndex = 0
                    End If
                    If col.FieldName = "part_description" Then
                        col.Caption = tlFensavo.Tl(19)
                        col.VisibleIndex = 1
                    End If
                    If col.FieldName = "record_no" Then
                        col.Visible = False
                    End If
                Next
            Else
                gcSelected_property_parts.DataSource = Nothing
            End If
        Catch ex As Exception
            logg("Exception in frmPart_settings_main - bgwLoad_property_parts_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Links every selected available part to the current property. A selection and a property are
    ''' checked first, and a message is shown when either is missing.
    ''' </summary>
    Private Sub btnAdd_selected_parts_Click(sender As Object, e As EventArgs) Handles btnAdd_selected_parts.Click
        Try
            If gvAvailable_property_parts.SelectedRowsCount = 0 Then
                MsgBox("Var god välj vilka artiklar du vill lägga på egenskapen.", vbInformation, "Lägg till")
                Exit Sub
            End If
            If intSearched_property_record_no = -1 Then
                MsgBox("Var god välj vilken egenskap du vill använda.", vbInformation, "Lägg till")
                Exit Sub
            End If
            Dim blnSuccess As Boolean = True
            For Each row_no As Integer In gvAvailable_property_parts.GetSelectedRows()
                Dim drv As DataRowView = CType(gvAvailable_property_parts.GetRow(row_no), DataRowView)
                If Not drv Is Nothing Then
                    Dim strPart_no As String = drv.Item("part_no")
                    ' The last argument is passed as -1. VB's And evaluates both operands, so the
                    ' service is still called for the remaining rows after one returns False.
                    ' blnSuccess ends up False if any single call fails.
                    blnSuccess = blnSuccess And objwsAdmin.fensavo_create_part_setting_part_property(StrCompany_id, StrCompany_key, strPart_no, intSearched_property_record_no, -1)
                End If
            Next
            ' Reloading after the loop makes both grids show the server's state, including a
            ' partial success.
            load_available_and_selected_property_parts()
            If Not blnSuccess Then MsgBox("Lyckades in lägga till alla valda artiklar på egenskapen.", vbExclamation, "Lägga till")
        Catch ex As Exception
            logg("Exception in frmPart_settings_main - btnAdd_selected_parts_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' Some rows may already have been linked before the exception, so the grids are
            ' reloaded here too and the same warning is shown.
            load_available_and_selected_property_parts()
            MsgBox("Lyckades in lägga till alla valda artiklar på egenskapen.", vbExclamation, "Lägga till")
        End Try
    End Sub

    ''' <summary>
    ''' Reads the property from cbxProperties on each call. If the worker is busy, the request is
    ''' dropped, not queued, and intSearched_property_record_no keeps its old value.
    ''' </summary>
    Private Sub load_available_and_selected_property_parts()
        Try
            If Not bgwLoad_property_parts.IsBusy Then
                Try
                    ' With no selection DirectCast yields Nothing and .Value throws. The catch
                    ' turns that, or a wrong item type, into -1.
                    intSearched_property_record_no = DirectCast(cbxProperties.SelectedItem, frmPart_settings_main.TextToValue).Value
                Catch ex As Exception
                    intSearched_property_record_no = -1
                End Try
                If intSearched_property_record_no <> -1 Then
                    bgwLoad_property_parts.RunWorkerAsync()
                Else
                    MsgBox("Var god välj en egenskap.", vbInformation, "Egenskap")
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmPart_settings_main - load_available_and_selected_property_parts, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Removes links by the link's own record_no from the hidden column, not by part_no. As with
    ''' adding, every selected row is tried and one failure gives the warning.
    ''' </summary>
    Private Sub btnRemove_selected_parts_Click(sender As Object, e As EventArgs) Handles btnRemove_selected_parts.Click
        Try
            If gvSelected_property_parts.SelectedRowsCount = 0 Then
                MsgBox("Var god välj vilka artiklar du vill ta bort från egenskapen.", vbInformation, "Ta bort")
                Exit Sub
            End If
            If intSearched_property_record_no = -1 Then
                MsgBox("Var god välj vilken egenskap du vill använda.", vbInformation, "Ta bort")
                Exit Sub
            End If
            Dim blnSuccess As Boolean = True
            For Each row_no As Integer In gvSelected_property_parts.GetSelectedRows()
                Dim drv As DataRowView = CType(gvSelected_property_parts.GetRow(row_no), DataRowView)
                If Not drv Is Nothing Then
                    ' record_no is read without a null check. A DBNull here throws, which leads to
                    ' the catch path that reloads the grids and warns.
                    Dim intProperty_setting_part_record_no As Integer = drv.Item("record_no")
                    blnSuccess = blnSuccess And objwsAdmin.fensavo_delete_part_setting_part_property(StrCompany_id, StrCompany_key, intProperty_setting_part_record_no)
                End If
            Next
            load_available_and_selected_property_parts()
            If Not blnSuccess Then MsgBox("Lyckades in ta bort alla valda artiklar. Vissa kanske används.", vbExclamation, "Ta bort")
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnRemove_selected_machine_property_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            load_available_and_selected_property_parts()
            MsgBox("Lyckades in ta bort alla valda artiklar. Vissa kanske används.", vbExclamation, "Ta bort")
        End Try
    End Sub


    ''' <summary>
    ''' Lets the layout handler load its settings, then restores the main view of gcTable from
    ''' usFensavo.Overview_xml_filename. The file name does not depend on which grid is passed in.
    ''' </summary>
    Public Sub restore_xml_settings(ByRef gcTable As GridControl, ByRef lhLayout_handler As Layout_Handler)
        Try
            If Not gcTable Is Nothing AndAlso Not lhLayout_handler Is Nothing Then
                lhLayout_handler.load_settings()
            End If

            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                ' If the layout file is missing, every column of the first view is hidden and the
                ' customization window opens, so the user picks the visible columns.
                Dim gvView As GridView = CType(gcTable.ViewCollection(0), GridView)
                For Each col As GridColumn In gvView.Columns
                    col.Visible = False
                Next
                gvView.ShowCustomization()
            End If
        Catch ex As Exception
            logg("Errors occurred in frmPart_setting - load_xml_settings message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnReload_group_Click(sender As Object, e As EventArgs) Handles btnReload_group.Click
        load_property_and_property_group()
    End Sub

    ''' <summary>
    ''' Queries come from objws and checklists from objwsAdmin. If the first call throws, the second
    ''' is skipped and both fields keep their earlier values.
    ''' </summary>
    Private Sub bgwLoad_query_and_checklist_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_query_and_checklist.DoWork
        Try
            dsSql_queries = objws.fensavo_get_sql_query_link_list(StrCompany_id, StrCompany_key)
            dsChecklist = objwsAdmin.fensavo_get_list_header(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - bgwLoad_query_and_checklist_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds both combos. Each list starts with an item with Id -1, whose caption comes from
    ''' tlFensavo.Tl, and -1 means "none" across these editors.
    ''' </summary>
    Private Sub bgwLoad_query_and_checklist_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_query_and_checklist.RunWorkerCompleted
        Try
            'Load checklist
            Dim cur_selected As Integer
            ' The current checklist Id is captured before the items are cleared, because clearing
            ' drops the selected item.
            Try
                If cbeChecklist.SelectedItem IsNot Nothing Then
                    cur_selected = DirectCast(cbeChecklist.SelectedItem, frmPart_settings_main.TextToId).Id
                Else
                    cur_selected = -1
                End If
            Catch ex As Exception
                cur_selected = -1
            End Try
            cbeChecklist.Properties.Items.Clear()
            cbeChecklist.Properties.Items.Add(New frmPart_settings_main.TextToId(tlFensavo.Tl(4996), -1))
            If ds_is_valid(dsChecklist) Then
                Dim cur_desc As String
                Dim cur_record_no As Integer
                For Each dr As DataRow In dsChecklist.Tables(0).Rows
                    ' description and record_no are read without null checks. A DBNull value
                    ' throws, which ends the rebuild, and the query combo is then not refilled.
                    cur_desc = dr("description")
                    cur_record_no = dr("record_no")
                    cbeChecklist.Properties.Items.Add(New frmPart_settings_main.TextToId(cur_desc, cur_record_no))
                Next
            End If
            cbeChecklist.SelectedItem = cur_selected

            ' A missing selection makes the cast produce Nothing, and .Id then throws, so the
            ' catch gives -1.
            Try
                cur_selected = DirectCast(cbeQuery.SelectedItem, frmPart_settings_main.TextToId).Id
            Catch ex As Exception
                cur_selected = -1
            End Try
            cbeQuery.Properties.Items.Clear()
            cbeQuery.Properties.Items.Add(New frmPart_settings_main.TextToId(tlFensavo.Tl(4996), -1))
            Dim cur_query_str As String
            Dim cur_query_record_no As Integer
            If ds_is_valid(dsSql_queries) Then
                For Each dr As DataRow In dsSql_queries.Tables(0).Rows
                    ' Rows with a null or empty description or a null record_no are skipped, so
                    ' every added query has text and an Id other than -1. Example: record_no 7
                    ' with a null description is left out.
                    cur_query_str = IIf(IsDBNull(dr("description")), "", dr("description"))
                    cur_query_record_no = IIf(IsDBNull(dr("record_no")), -1, dr("record_no"))
                    If Not String.IsNullOrEmpty(cur_query_str) AndAlso cur_query_record_no <> -1 Then
                        cbeQuery.Properties.Items.Add(New frmPart_settings_main.TextToId(cur_query_str, cur_query_record_no))
                    End If
                Next
            End If
            cbeQuery.SelectedItem = cur_selected
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - bgwLoad_query_and_checklist_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Enables only the editor that the chosen data source uses: Id 0 enables neither, 1 the
    ''' checklist, 2 the query, and any other Id neither. If the selected item is not a TextToId,
    ''' the exception is logged and the Enabled states stay as they were.
    ''' </summary>
    Private Sub cbeData_source_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbeData_source.SelectedIndexChanged
        Try
            Dim cur_id As Integer = DirectCast(cbeData_source.SelectedItem, frmPart_settings_main.TextToId).Id
            Select Case cur_id
                Case 0
                    cbeQuery.Enabled = False
                    cbeChecklist.Enabled = False
                Case 1
                    cbeQuery.Enabled = False
                    cbeChecklist.Enabled = True
                Case 2
                    cbeQuery.Enabled = True
                    cbeChecklist.Enabled = False
                Case Else
                    cbeQuery.Enabled = False
                    cbeChecklist.Enabled = False
            End Select
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - cbeData_source_SelectedIndexChanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' For columns listed in lstParts whose row has data_source 1 (a null counts as 0), the cell
    ''' gets the editor that listManager gives for the row's checklist_record_no (a null counts as
    ''' -1).
    ''' </summary>
    Private Sub gvPart_setting_part_type_property_CustomRowCellEdit(sender As Object, e As CustomRowCellEditEventArgs) Handles gvPart_setting_part_type_property.CustomRowCellEdit
        Try
            If TypeOf sender Is GridView Then
                Dim gvView As GridView = CType(sender, GridView)
                If lstParts.Contains(e.Column.FieldName) AndAlso IIf(IsDBNull(gvView.GetRowCellValue(e.RowHandle, "data_source")), 0, gvView.GetRowCellValue(e.RowHandle, "data_source")) = 1 Then
                    Dim checklist_record_no As Integer = IIf(IsDBNull(gvView.GetRowCellValue(e.RowHandle, "checklist_record_no")), -1, gvView.GetRowCellValue(e.RowHandle, "checklist_record_no"))
                    Dim cbeParts_editor As RepositoryItem = listManager.GetRepository(checklist_record_no)
                    ' If listManager returns Nothing, e.RepositoryItem is left alone and the
                    ' column's default editor is used.
                    If Not cbeParts_editor Is Nothing Then
                        ' The editor must be in the grid control's RepositoryItems before it is
                        ' assigned. The Contains check stops it from being added again, since this
                        ' event fires for each cell.
                        If Not gvView.GridControl.RepositoryItems.Contains(cbeParts_editor) Then
                            gvView.GridControl.RepositoryItems.Add(cbeParts_editor)
                        End If
                        e.RepositoryItem = cbeParts_editor
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in gvPart_setting_part_type_property_CustomRowCellEdit, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

#End Region

#Region "Default default part settings"

    ''' <summary>
    ''' Does nothing while a load is running. Otherwise it stores the focused row handle and top row
    ''' index of both grids in form fields, then disables the apply, add and remove buttons before
    ''' starting the worker. The buttons are not re-enabled here.
    ''' </summary>
    Private Sub load_default_part_settings()
        If Not bgwLoad_default_setting_part.IsBusy Then
            AvailableFocusedRowHandle = gvAvailable_default_part_settings.FocusedRowHandle
            AvailableTopRowIndex = gvAvailable_default_part_settings.TopRowIndex
            SelectedFocusedRowHandle = gvSelected_default_part_settings.FocusedRowHandle
            SelectedTopRowIndex = gvSelected_default_part_settings.TopRowIndex

            btnApply_all.Enabled = False
            btnAdd_selected_default_part_settings.Enabled = False
            btnRemove_selected_default_part_settings.Enabled = False
            bgwLoad_default_setting_part.RunWorkerAsync()
        End If
    End Sub
    ''' <summary>
    ''' Despite their names, dsDefault_tool_settings_available and dsDefault_tool_settings_selected
    ''' receive the part settings. If the first call throws, the second is skipped, and both fields
    ''' keep their earlier values.
    ''' </summary>
    Private Sub bgwLoad_default_setting_part_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_default_setting_part.DoWork
        Try
            dsDefault_tool_settings_available = objwsAdmin.fensavo_get_available_default_part_settings(StrCompany_id, StrCompany_key)
            dsDefault_tool_settings_selected = objwsAdmin.fensavo_get_selected_default_part_settings(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in bgwLoad_default_setting_part_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

#End Region

End Class
