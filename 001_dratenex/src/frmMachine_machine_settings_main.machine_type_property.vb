' Turns a flat result set of machine and property rows into a pivot table with one row per
' property and one text column per machine, shows it in a grouped grid, and saves edited values.
' The fill method builds the pivot and keeps, in dictProperty, the source DataRow for each
' property and machine pair. The update click later copies grid cells back through those kept
' rows, stamps dsMachine_setting_machine_type_property with the searched machine type, sends it to
' the web service object and reloads. Grid events block editing of empty cells and of rows with
' data_source 2, and paint empty cells gray. The remaining handlers react to tab changes by
' starting background loaders, delete a property after confirmation, and load property units on a
' worker thread.
Imports System.ComponentModel
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmMachine_machine_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds the pivot. Each distinct machine_id becomes a column, each distinct
    ''' property_record_link becomes a row, and each cell holds that machine's property_set_value.
    ''' For example, source rows (M1, 5, "10"), (M2, 5, "12") and (M1, 7, "on") give two rows and
    ''' columns M1 and M2. Row 7 under M2 stays DBNull, which the grid events treat as "machine
    ''' lacks this property".
    ''' </summary>
    Private Sub fill_machine_machine_setting_machine_type_property_table(dsData As DataSet)
        Try
            ' Both collections are reset so that a reload does not keep machines or dictionary
            ' keys from an earlier load.
            lstMachines = New List(Of String)
            dictProperty.Clear()

            ' The field is cleared first and assigned only at the very end. If the dataset is
            ' invalid or any step throws, it stays Nothing, and the update click then refuses to
            ' save.
            dtMachine_machine_setting_machine_type_property = Nothing

            ' The fixed descriptive columns come first; machine columns are appended after them.
            Dim dtMachine_machine_setting_machine_type_property_temp As New DataTable
            dtMachine_machine_setting_machine_type_property_temp.Columns.Add("property_record_link", GetType(Integer))
            dtMachine_machine_setting_machine_type_property_temp.Columns.Add("property_description", GetType(String))
            dtMachine_machine_setting_machine_type_property_temp.Columns.Add("view_order", GetType(Integer))
            dtMachine_machine_setting_machine_type_property_temp.Columns.Add("group_description", GetType(String))
            dtMachine_machine_setting_machine_type_property_temp.Columns.Add("group_order", GetType(Integer))
            dtMachine_machine_setting_machine_type_property_temp.Columns.Add("unit", GetType(String))
            dtMachine_machine_setting_machine_type_property_temp.Columns.Add("group", GetType(String))
            dtMachine_machine_setting_machine_type_property_temp.Columns.Add("data_source", GetType(Integer))
            dtMachine_machine_setting_machine_type_property_temp.Columns.Add("checklist_record_no", GetType(Integer))

            If ds_is_valid(dsData) Then
                For Each drDatarow As DataRow In dsData.Tables(0).Rows
                    If Not IsDBNull(drDatarow("machine_id")) Then
                        ' Collects distinct machine ids in first-seen order, so machine columns
                        ' appear in the order the rows deliver them.
                        If Not lstMachines.Contains(drDatarow("machine_id")) Then
                            lstMachines.Add(drDatarow("machine_id"))
                        End If
                    End If
                Next

                For Each machine As String In lstMachines
                    Dim column As DataColumn
                    ' The column is named by the machine id itself. An id equal to a fixed column
                    ' name such as "unit" or "group" makes Columns.Add throw, and the outer catch
                    ' then leaves the pivot as Nothing.
                    column = New DataColumn(machine, GetType(String))
                    column.AllowDBNull = True
                    ' A DBNull default keeps "no value for this machine" apart from an empty set
                    ' value, which is stored as "".
                    column.DefaultValue = DBNull.Value
                    dtMachine_machine_setting_machine_type_property_temp.Columns.Add(column)
                Next

                ' Used as a set. The first source row for a property supplies its descriptive
                ' fields, and later rows for the same property are skipped even if those fields
                ' differ.
                Dim dictPropertyHandler As New Dictionary(Of Integer, Boolean)
                'keep only one instance of each property and add that to the working table
                For Each drDatarow As DataRow In dsData.Tables(0).Rows
                    If Not IsDBNull(drDatarow("property_record_link")) Then
                        Dim intProperty_record_link As Integer = CInt(drDatarow("property_record_link"))
                        If Not dictPropertyHandler.ContainsKey(intProperty_record_link) Then
                            dictPropertyHandler.Add(intProperty_record_link, True)

                            Dim strProperty_description As String
                            Dim intView_order As Integer
                            Dim strGroup_description As String
                            Dim intGroup_order As Integer
                            Dim strUnit As String
                            Dim intData_source As Integer
                            Dim intChecklist_record_no As Integer

                            ' Each field is read separately, so one DBNull or unconvertible value
                            ' falls back to its own default ("" or 0) without losing the others.
                            Try
                                strProperty_description = CStr(drDatarow("property_description"))
                            Catch ex As Exception
                                strProperty_description = ""
                            End Try
                            Try
                                intView_order = CInt(drDatarow("view_order"))
                            Catch ex As Exception
                                intView_order = 0
                            End Try
                            Try
                                strGroup_description = CStr(drDatarow("group_description"))
                            Catch ex As Exception
                                strGroup_description = ""
                            End Try
                            Try
                                intGroup_order = CInt(drDatarow("group_order"))
                            Catch ex As Exception
                                intGroup_order = 0
                            End Try
                            Try
                                strUnit = CStr(drDatarow("unit"))
                            Catch ex As Exception
                                strUnit = ""
                            End Try
                            Try
                                intData_source = CInt(drDatarow("data_source"))
                            Catch ex As Exception
                                intData_source = 0
                            End Try
                            Try
                                intChecklist_record_no = CInt(drDatarow("checklist_record_no"))
                            Catch ex As Exception
                                ' Unlike the other numeric fields, a missing checklist number
                                ' falls back to -1 rather than 0.
                                intChecklist_record_no = -1
                            End Try
                            Dim drNewRow As DataRow = dtMachine_machine_setting_machine_type_property_temp.NewRow
                            drNewRow("property_record_link") = intProperty_record_link
                            drNewRow("property_description") = strProperty_description
                            drNewRow("view_order") = intView_order
                            drNewRow("group_description") = strGroup_description
                            drNewRow("group_order") = intGroup_order
                            drNewRow("unit") = strUnit
                            ' For example, group_order 3 and description "Motor" give
                            ' "0000000003: Motor". The grid groups on this text; the order is padded
                            ' so the groups sort as text in numeric order.
                            drNewRow("group") = IntegerToString(intGroup_order, 10) + ": " + strGroup_description
                            drNewRow("data_source") = intData_source
                            drNewRow("checklist_record_no") = intChecklist_record_no

                            dtMachine_machine_setting_machine_type_property_temp.Rows.Add(drNewRow)
                        End If
                    End If
                Next

                ' Runs once per machine over all source rows and, for each match, over all pivot
                ' rows. The cost grows as machines times source rows times properties.
                For Each machine As String In lstMachines
                    For Each drDatarow As DataRow In dsData.Tables(0).Rows
                        If Not IsDBNull(drDatarow("machine_id")) Then
                            If drDatarow("machine_id") = machine Then
                                If Not IsDBNull(drDatarow("property_record_link")) Then
                                    Dim intProperty_record_link As Integer = CInt(drDatarow("property_record_link"))
                                    ' The key is the link and the machine joined by a hyphen, for
                                    ' example "5-M1". Only the first source row for a pair is
                                    ' kept, and the update click writes back into that row.
                                    If Not dictProperty.ContainsKey(intProperty_record_link.ToString + "-" + machine) Then
                                        dictProperty.Add(intProperty_record_link.ToString + "-" + machine, drDatarow)
                                    End If

                                    Dim strSet_value As String
                                    Try
                                        ' A DBNull set value becomes "". A machine that has the
                                        ' property therefore shows an editable empty cell, not a
                                        ' gray DBNull cell.
                                        strSet_value = IIf(IsDBNull(drDatarow("property_set_value")), "", drDatarow("property_set_value"))
                                    Catch ex As Exception
                                        strSet_value = Nothing
                                    End Try

                                    For Each drPropertyRow As DataRow In dtMachine_machine_setting_machine_type_property_temp.Rows
                                        ' Linear search for the pivot row of this property. Each
                                        ' property has exactly one row because of the set above.
                                        If drPropertyRow("property_record_link") = intProperty_record_link Then
                                            drPropertyRow(machine) = strSet_value
                                        End If
                                    Next
                                End If
                            End If
                        End If
                    Next
                Next

                ' The sort order is group_order, group_description, view_order, then
                ' property_description. ToTable copies the rows in that order into a new table,
                ' which becomes the pivot.
                Dim dvDatasource = New DataView(dtMachine_machine_setting_machine_type_property_temp)
                dvDatasource.Sort = "group_order, group_description, view_order, property_description"
                dtMachine_machine_setting_machine_type_property = dvDatasource.ToTable
            End If
        Catch ex As Exception
            ' Any failure is only logged, and the pivot stays Nothing.
            logg("Exception in frmMachine_settings_main - fill_machine_setting_part_type_property_table, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Expects the grid to be already bound to the pivot, because every column is looked up by
    ''' name; a missing column throws and is logged. Only the listed descriptive columns are locked.
    ''' The machine columns and the other remaining columns keep the grid's default editability.
    ''' </summary>
    Private Sub adjust_grid()
        Try
            gvMachine_machine_setting_machine_type_property.Columns("property_record_link").Visible = False
            gvMachine_machine_setting_machine_type_property.Columns("view_order").Visible = False
            gvMachine_machine_setting_machine_type_property.Columns("group_description").Visible = False
            gvMachine_machine_setting_machine_type_property.Columns("group_order").Visible = False
            gvMachine_machine_setting_machine_type_property.Columns("property_record_link").OptionsColumn.AllowEdit = False
            gvMachine_machine_setting_machine_type_property.Columns("view_order").OptionsColumn.AllowEdit = False
            gvMachine_machine_setting_machine_type_property.Columns("group_description").OptionsColumn.AllowEdit = False
            gvMachine_machine_setting_machine_type_property.Columns("group_order").OptionsColumn.AllowEdit = False
            gvMachine_machine_setting_machine_type_property.Columns("property_description").OptionsColumn.AllowEdit = False
            gvMachine_machine_setting_machine_type_property.Columns("unit").OptionsColumn.AllowEdit = False

            ' The description caption comes from the translation lookup, while the unit caption is
            ' fixed text.
            gvMachine_machine_setting_machine_type_property.Columns("property_description").Caption = tlFensavo.Tl(4583)
            gvMachine_machine_setting_machine_type_property.Columns("unit").Caption = "Enhet"
            gvMachine_machine_setting_machine_type_property.Columns("property_description").VisibleIndex = 0
            gvMachine_machine_setting_machine_type_property.Columns("unit").VisibleIndex = 1

            'control the sort order
            gvMachine_machine_setting_machine_type_property.BeginSort()
            gvMachine_machine_setting_machine_type_property.ClearSorting()
            gvMachine_machine_setting_machine_type_property.Columns("view_order").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            gvMachine_machine_setting_machine_type_property.Columns("view_order").SortIndex = 0
            gvMachine_machine_setting_machine_type_property.Columns("property_description").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            gvMachine_machine_setting_machine_type_property.Columns("property_description").SortIndex = 1
            ' Grouping on "group" orders groups by its zero-padded prefix. Rows inside each group
            ' then sort by view_order and then by description.
            gvMachine_machine_setting_machine_type_property.Columns("group").GroupIndex = 0
            gvMachine_machine_setting_machine_type_property.EndSort()
            ' Groups are expanded so every property row is visible after the regrouping.
            gvMachine_machine_setting_machine_type_property.ExpandAllGroups()
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - adjust_grid, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Splits the comma-separated machine text and trims each part, so "M1, M2 ,M3" gives M1, M2
    ''' and M3. Empty text, or an exception, returns Nothing. Empty parts such as the one in
    ''' "M1,,M2" are kept as "".
    ''' </summary>
    Private Function get_selected_machines() As String()
        Try
            Dim strSelected_machines As String = teMachine_setting_part_nos.Text
            If String.IsNullOrEmpty(strSelected_machines) Then
                Return Nothing
            Else
                Dim strArray() As String = strSelected_machines.Split(",")
                For intPoint = 0 To strArray.Length - 1
                    strArray(intPoint) = strArray(intPoint).Trim
                Next
                Return strArray
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - get_selected_machines, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Stops the editor from opening in two cases: the focused cell is DBNull, meaning the machine
    ''' lacks the property, or the row's data_source is 2. The check runs only when at least one row
    ''' is selected.
    ''' </summary>
    Private Sub gvMachine_setting_part_type_property_ShowingEditor(sender As Object, e As CancelEventArgs) Handles gvMachine_machine_setting_machine_type_property.ShowingEditor
        Try
            Dim sendinggv As GridView = CType(sender, GridView)
            If sendinggv.GetSelectedRows.Length > 0 Then
                Dim column As GridColumn = sendinggv.FocusedColumn
                Dim rowHandle As Integer = sendinggv.FocusedRowHandle

                Dim strProperty_version As Object = sendinggv.GetRowCellValue(rowHandle, column)
                ' DBNull cells are exactly the cells with no source row in dictProperty, so an
                ' edit there would have nowhere to be saved.
                If IsDBNull(strProperty_version) Then
                    e.Cancel = True
                End If

                'disable direct edit for checklists or queries
                Try
                    ' A DBNull data_source counts as 0, so such rows stay editable. This test
                    ' applies to every column of the row, machine columns included.
                    If IIf(IsDBNull(sendinggv.GetRowCellValue(rowHandle, "data_source")), 0, sendinggv.GetRowCellValue(rowHandle, "data_source")) = 2 Then
                        e.Cancel = True
                    End If
                Catch ex As Exception
                    logg("Exception in frmMachine_settings_main - gvMachine_setting_part_type_property_ShowingEditor, disable edit for data_source. Message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End Try

            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - gvMachine_setting_part_type_property_ShowingEditor, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Paints every DBNull cell gray, which matches the cells the editor refuses to open. Cells
    ''' holding "" stay in the normal color.
    ''' </summary>
    Private Sub gvMachine_setting_part_type_property_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles gvMachine_machine_setting_machine_type_property.RowCellStyle
        Try
            Dim sendinggv As GridView = CType(sender, GridView)
            If IsDBNull(e.CellValue) Then
                e.Appearance.BackColor = Color.Gray
            End If

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - gvMachine_setting_part_type_property_RowCellStyle, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub btnUpdate_machine_setting_part_type_property_Click(sender As Object, e As EventArgs) Handles btnUpdate_machine_setting_part_type_property.Click
        Try
            ' Both the pivot and the dataset to send must exist. The pivot is Nothing after a
            ' failed or invalid load.
            If dtMachine_machine_setting_machine_type_property Is Nothing OrElse dsMachine_setting_machine_type_property Is Nothing Then
                MsgBox("Var god ladda data innan du uppdaterar.", MsgBoxStyle.Information, "Uppdatera")
                Exit Sub
            End If

            Dim strOut As String
            For Each col As DataColumn In dtMachine_machine_setting_machine_type_property.Columns
                strOut += col.ColumnName + "        "
            Next

            For Each drDatarow As DataRow In dtMachine_machine_setting_machine_type_property.Rows
                strOut = ""
                For Each column As DataColumn In dtMachine_machine_setting_machine_type_property.Columns
                    strOut += drDatarow(column).ToString + "        "
                Next
            Next

            ' Copies each machine cell back into its source row through the same "link-machine"
            ' key the fill method used. Pairs with no key, which are the DBNull cells, are
            ' skipped.
            For Each machine As String In lstMachines
                For Each drDatarow As DataRow In dtMachine_machine_setting_machine_type_property.Rows
                    If dtMachine_machine_setting_machine_type_property.Columns.Contains(machine) Then
                        If Not IsDBNull(drDatarow("property_record_link")) Then
                            Dim intProperty_record_link As Integer = CInt(drDatarow("property_record_link"))
                            If dictProperty.ContainsKey(intProperty_record_link.ToString + "-" + machine) Then
                                ' Writes straight into the kept source DataRow, so the change is
                                ' held in that row's table rather than in the pivot.
                                dictProperty(intProperty_record_link.ToString + "-" + machine)("property_set_value") = drDatarow(machine)
                            End If
                        End If
                    End If
                Next
            Next

            ' Every row to be sent is stamped with the machine type that was last searched,
            ' whatever the rows held before.
            For Each row As DataRow In dsMachine_setting_machine_type_property.Tables(0).Rows
                row("machine_type_record_link") = intSearched_machine_type_record_link
            Next

            ' The service returns False on failure. The form then shows a message and keeps the
            ' current grid without reloading.
            If objwsAdmin.fensavo_update_machine_machine_setting_machine_property_16_1_121(StrCompany_id, StrCompany_key, dsMachine_setting_machine_type_property, usFensavo.Username) = False Then
                MsgBox("Misslyckades med att uppdatera datan!", MsgBoxStyle.Exclamation, "Uppdatera")
            Else
                'reload machine type and selected machine
                cbeMachine_setting_machine_type.SelectedItem = intSearched_machine_type_record_link
                teMachine_setting_part_nos.Text = ""
                For intPoint = 0 To strSearched_machines.Length - 1
                    teMachine_setting_part_nos.Text += strSearched_machines(intPoint)
                    If intPoint < strSearched_machines.Length - 1 Then
                        teMachine_setting_part_nos.Text += ", "
                    End If
                Next
                ' Reloading after a save rebuilds the pivot, so the grid shows the stored values.
                load_machine_machine_setting_machine_type_property()
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnUpdate_machine_setting_part_type_property_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try


    End Sub
    ''' <summary>
    ''' On each tab switch the tab's grids are cleared and its background loaders started. A loader
    ''' that is already busy is not restarted, so that tab relies on the run in progress.
    ''' </summary>
    Private Sub xtcMain_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles xtcMain.SelectedPageChanged
        Try
            Select Case xtcMain.SelectedTabPage.Name
                Case "xtpMain"
                    'clear
                    gcMachine_machine_setting_machine_type_property.DataSource = Nothing
                    gvMachine_machine_setting_machine_type_property.Columns.Clear()
                    teMachine_setting_part_nos.Text = ""

                    'fill machine type and selected machine combobox
                    If Not bgwLoad_part_type_and_part_no.IsBusy Then
                        bgwLoad_part_type_and_part_no.RunWorkerAsync()
                    End If

                    'fill machine_property_machine_and_group
                    If Not bgwLoad_machine_property_machine_and_group.IsBusy Then
                        ' The main tab and the machine property tab both start this same loader,
                        ' and whichever switch comes second while it runs starts nothing.
                        bgwLoad_machine_property_machine_and_group.RunWorkerAsync()
                    End If
                Case "xtpProperty_group"
                    clear_property_fields()

                    gcProperty.DataSource = Nothing
                    gvProperty.Columns.Clear()

                    'load group
                    If Not bgwLoad_property_group.IsBusy Then
                        bgwLoad_property_group.RunWorkerAsync()
                    End If

                    'load property
                    If Not bgwLoad_property.IsBusy Then
                        bgwLoad_property.RunWorkerAsync()
                    End If

                    'load the combobox contnent for query_no and groupbox combo query_no
                    If Not bgwLoad_query_and_checklist.IsBusy Then
                        bgwLoad_query_and_checklist.RunWorkerAsync()
                    End If
                Case "xtpMachine_property"
                    gcAvailable_machine_property.DataSource = Nothing
                    gcSelected_machine_property.DataSource = Nothing
                    gvSelected_part_property.Columns.Clear()

                    If Not bgwLoad_machine_property_machine_and_group.IsBusy Then
                        bgwLoad_machine_property_machine_and_group.RunWorkerAsync()
                    End If
            End Select
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - xtcMain_SelectedPageChanged, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Opens a non-modal part setting window owned by this form, so it stays above this form and
    ''' closes with it.
    ''' </summary>
    Private Sub btnShow_machine_view_Click(sender As Object, e As EventArgs)
        Try
            Dim frmPart_setting_view As New frmPart_setting(Nothing, Nothing, False) With {.Owner = Me}
            frmPart_setting_view.Show()
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnShow_machine_view_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub btnProperty_delete_Click(sender As Object, e As EventArgs) Handles btnProperty_delete.Click
        Try
            ' Exactly one selected row is required; zero or several rows only show a message.
            If gvProperty.SelectedRowsCount = 1 Then
                Dim drv As DataRowView = gvProperty.GetRow(gvProperty.GetSelectedRows(0))
                ' The record number is read without a DBNull check, while a DBNull description is
                ' shown as "".
                Dim intRecord_no As Integer = drv("record_no")
                Dim strDescription As String = IIf(IsDBNull(drv("description")), "", drv("description"))
                ' Only an explicit No cancels; the dialog offers just Yes and No.
                If MessageBox.Show("Är du säker på att du vill ta bort " + strDescription, "Ta bort", MessageBoxButtons.YesNo) = DialogResult.No Then
                    Exit Sub
                End If

                ' A False result is reported as a possible "already in use" case. The list is
                ' reloaded whether or not the delete succeeded.
                If objwsAdmin.fensavo_delete_machine_machine_property(StrCompany_id, StrCompany_key, intRecord_no) = False Then
                    MsgBox("Misslyckades med att ta bort egenskapen. Den kanske redan används.", MsgBoxStyle.Exclamation, "Egenskap")
                End If
                load_property_and_property_group()
            Else
                MsgBox("Var god välj en rad att ta bort.", MsgBoxStyle.Information, "Egenskap")
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnProperty_group_delete_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the worker thread and only stores the service result in the field. On an exception
    ''' it logs, and the field keeps its previous value.
    ''' </summary>
    Private Sub bgwLoad_property_units_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_property_units.DoWork
        Try
            dsMachine_property_units = objwsAdmin.fensavo_get_machine_machine_property_units(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in bgwLoad_property_units_DoWork, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
