' Loads the property values of a chosen part type for a comma-separated list of part numbers into
' an editable grid, and sends the edits back through the web services.
' load_part_setting_part_type_property reads the selection and calls the service. It hands the
' returned DataSet to fill_part_setting_part_type_property_table, which pivots it into one row per
' property and one column per part number. adjust_grid then hides helper columns and groups the
' rows. The fields lstParts, dictProperty, dsPart_setting_part_type_property,
' dtPart_setting_part_type_property and intSearched_part_type_record_link carry one load over to
' the update button, which writes grid edits back into the source rows, saves them and reloads.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Imports readschedules
Imports tsthelper
Imports dratenex.fensavoWebService


Imports DevExpress.Charts.Model
Imports System.ComponentModel
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraTreeList.Nodes

Partial Public Class frmPart_settings_main
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Part_type and part_setting_part_type_property"

    ''' <summary>
    ''' Entry point for the property grid. It needs both part numbers in the text box and a part
    ''' type in the combo box; otherwise it shows a message and leaves the grid as it was, since
    ''' clearing happens only after both checks pass.
    ''' </summary>
    Private Sub load_part_setting_part_type_property()
        Try
            strSearched_parts = get_selected_parts()

            If strSearched_parts Is Nothing Then
                MsgBox("Var god välj vilka artiklar du vill se.", MsgBoxStyle.Information, "Artikel")
                Exit Sub
            End If
            If cbePart_setting_part_type.SelectedItem Is Nothing Then
                MsgBox("Var god välj en artikeltyp.", MsgBoxStyle.Information, "Artikeltyp")
                Exit Sub
            End If

            ' Kept in a field so the update handler stamps this same part type on every saved row,
            ' even if the combo box changes after loading.
            intSearched_part_type_record_link = CInt(CType(cbePart_setting_part_type.SelectedItem, TextToValue).Value)

            ' Joins the trimmed part numbers with ";" for the web service, with no separator after
            ' the last one. For example, "A1, B2" typed in the text box becomes "A1;B2".
            Dim strPart_numbers As String = ""
            For i = 0 To strSearched_parts.Length - 1
                strPart_numbers &= strSearched_parts(i)

                If i < strSearched_parts.Length - 1 Then
                    strPart_numbers &= ";"
                End If
            Next

            ' Unbinding and clearing the columns lets the grid build its columns from the new
            ' table, whose part-number columns differ with each search.
            gcPart_setting_part_type_property.DataSource = Nothing
            gvPart_setting_part_type_property.Columns.Clear()

            dsPart_setting_part_type_property = objws.fensavo_get_part_setting_part_property(StrCompany_id, StrCompany_key, strPart_numbers, intSearched_part_type_record_link)

            ' On an invalid DataSet the grid stays empty and the update button keeps whatever
            ' enabled state it had before.
            If ds_is_valid(dsPart_setting_part_type_property) Then
                fill_part_setting_part_type_property_table(dsPart_setting_part_type_property)

                gcPart_setting_part_type_property.DataSource = dtPart_setting_part_type_property

                ' adjust_grid addresses the fixed column names created by the fill step, so it
                ' must run after the DataSource is set.
                adjust_grid()

                ' lstParts was just rebuilt by the fill step, so every part-number column of this
                ' load gets multi-line display.
                For Each strPart In lstParts
                    SetMultiLineOnColumn(strPart, gvPart_setting_part_type_property)
                Next

                ' Update becomes possible only after a load whose DataSet passed ds_is_valid.
                btnUpdate_machine_setting_part_type_property.Enabled = True
            End If

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - load_machine_setting_part_type_property, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Pivots the flat result, one source row per part/property pair, into nine fixed columns
    ''' followed by one String column per distinct part number. It also rebuilds lstParts and
    ''' dictProperty, which the update handler relies on.
    ''' </summary>
    Private Sub fill_part_setting_part_type_property_table(ByVal dsData As DataSet)
        Try
            lstParts = New List(Of String)
            dictProperty.Clear()
            ' Cleared first so that an invalid DataSet or a later exception leaves Nothing instead
            ' of the previous search's table, and the update handler then refuses to save.
            dtPart_setting_part_type_property = Nothing

            Dim dtProperties As New DataTable()

            dtProperties.Columns.Add("property_record_link", GetType(Integer))
            dtProperties.Columns.Add("property_description", GetType(String))
            dtProperties.Columns.Add("view_order", GetType(Integer))
            dtProperties.Columns.Add("group_description", GetType(String))
            dtProperties.Columns.Add("group_order", GetType(Integer))
            dtProperties.Columns.Add("unit", GetType(String))
            dtProperties.Columns.Add("group", GetType(String))
            dtProperties.Columns.Add("data_source", GetType(Integer))
            dtProperties.Columns.Add("checklist_record_no", GetType(Integer))

            If (Not ds_is_valid(dsData)) Then
                Exit Sub
            End If

            ' First pass collects the distinct part numbers in the order they first appear. They
            ' become the column names and drive the later loops; NULL part numbers are skipped.
            For Each drData As DataRow In dsData.Tables(0).Rows
                If Not IsDBNull(drData("part_no")) Then
                    If Not lstParts.Contains(CType(drData("part_no"), String)) Then
                        lstParts.Add(CType(drData("part_no"), String))
                    End If
                End If
            Next

            ' Part columns default to DBNull, and a cell stays DBNull when that part has no source
            ' row for the property. ShowingEditor uses this to block editing and RowCellStyle to
            ' paint the cell gray.
            For Each strPart In lstParts
                Dim column As New DataColumn(strPart, GetType(String))
                column.AllowDBNull = True
                column.DefaultValue = DBNull.Value
                dtProperties.Columns.Add(column)
            Next

            ' Second pass makes one grid row per distinct property_record_link. The descriptive
            ' fields come from the first source row for that property; later rows for the same
            ' property only contribute part values in the third pass.
            Dim dictUsed_properties As New Dictionary(Of Integer, Boolean)

            For Each drData As DataRow In dsData.Tables(0).Rows
                Dim intRecord_no As Integer
                Dim drNew As DataRow

                If Not IsDBNull(drData("property_record_link")) Then
                    intRecord_no = CType(drData("property_record_link"), Integer)

                    If Not dictUsed_properties.ContainsKey(intRecord_no) Then                       ' so that we add every measurement only once
                        dictUsed_properties.Add(intRecord_no, True)

                        Dim strName As String
                        Dim iOrderNo As Integer
                        Dim strGroup_description As String
                        Dim iGroup_order As Integer
                        Dim strUnit As String
                        Dim iData_source As Integer
                        Dim iChecklist_record_no As Integer

                        ' Each field is read in its own Try, so a DBNull or a value that won't
                        ' convert falls back to a default without losing the row: empty text, 0,
                        ' or -1 for checklist_record_no.
                        Try
                            strName = CType(drData("property_description"), String)
                        Catch ex As Exception
                            strName = ""
                        End Try
                        Try
                            iOrderNo = CType(drData("view_order"), Integer)
                        Catch ex As Exception
                            iOrderNo = 0
                        End Try
                        Try
                            strGroup_description = CType(drData("group_description"), String)
                        Catch ex As Exception
                            strGroup_description = ""
                        End Try
                        Try
                            iGroup_order = CType(drData("group_order"), Integer)
                        Catch ex As Exception
                            iGroup_order = 0
                        End Try
                        Try
                            strUnit = CType(drData("unit"), String)
                        Catch ex As Exception
                            strUnit = ""
                        End Try
                        Try
                            iData_source = CType(drData("data_source"), Integer)
                        Catch ex As Exception
                            iData_source = 0
                        End Try
                        Try
                            iChecklist_record_no = CType(drData("checklist_record_no"), Integer)
                        Catch ex As Exception
                            iChecklist_record_no = -1
                        End Try

                        drNew = dtProperties.NewRow

                        drNew("property_record_link") = intRecord_no
                        drNew("property_description") = strName
                        drNew("view_order") = iOrderNo
                        drNew("group_description") = strGroup_description
                        drNew("group_order") = iGroup_order
                        drNew("unit") = strUnit
                        ' The grid groups on this text. For example, group_order 2 and "Mått" give
                        ' "0000000002: Mått"; the order is padded so the groups sort as text in
                        ' numeric order.
                        drNew("group") = IntegerToString(iGroup_order, 10) & ": " & strGroup_description
                        drNew("data_source") = iData_source
                        drNew("checklist_record_no") = iChecklist_record_no

                        dtProperties.Rows.Add(drNew)
                    End If
                End If
            Next

            ' Third pass fills the cell of each part/property pair. The matching grid row is found
            ' by a linear scan, so the work grows with parts × source rows × property rows.
            For Each strPart In lstParts
                For Each drData As DataRow In dsData.Tables(0).Rows
                    Dim intRecord_no As Integer
                    Dim strValue As String

                    If Not IsDBNull(drData("part_no")) Then
                        If drData("part_no") = strPart Then
                            If Not IsDBNull(drData("property_record_link")) Then
                                intRecord_no = CType(drData("property_record_link"), Integer)

                                ' The key is the record link, a dash and the part number; property
                                ' 17 for part "A1" gives "17-A1". Only the first source row per
                                ' key is kept, and the update handler writes the edited value back
                                ' into that same DataRow.
                                If Not dictProperty.ContainsKey(intRecord_no.ToString & "-" & strPart) Then
                                    dictProperty.Add(intRecord_no.ToString & "-" & strPart, drData)
                                End If

                                Try
                                    ' A NULL set value becomes "", so the cell differs from a
                                    ' missing pair, which stays DBNull and is locked and gray.
                                    strValue = CType(IIf(IsDBNull(drData("property_set_value")), "", drData("property_set_value")), String)
                                Catch ex As Exception
                                    strValue = Nothing
                                End Try

                                For Each drProperties As DataRow In dtProperties.Rows
                                    If drProperties("property_record_link") = intRecord_no Then
                                        drProperties(strPart) = strValue
                                    End If
                                Next
                            End If
                        End If
                    End If
                Next
            Next

            ' Sorting through a DataView and copying with ToTable gives a table ordered by group
            ' and then by view order. The grid applies its own grouping and sorting on top in
            ' adjust_grid.
            Dim dvProperty As New DataView(dtProperties)
            dvProperty.Sort = "group_order, group_description, view_order, property_description"

            dtPart_setting_part_type_property = dvProperty.ToTable()
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - fill_machine_setting_part_type_property_table, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Hides the four ordering columns and makes the description and unit read-only. It puts those
    ''' two first, then groups by the padded "group" text and sorts each group by view_order and
    ''' then description. Columns not named here keep the grid's defaults.
    ''' </summary>
    Private Sub adjust_grid()
        Try
            gvPart_setting_part_type_property.Columns("property_record_link").Visible = False
            gvPart_setting_part_type_property.Columns("view_order").Visible = False
            gvPart_setting_part_type_property.Columns("group_description").Visible = False
            gvPart_setting_part_type_property.Columns("group_order").Visible = False

            gvPart_setting_part_type_property.Columns("property_record_link").OptionsColumn.AllowEdit = False
            gvPart_setting_part_type_property.Columns("view_order").OptionsColumn.AllowEdit = False
            gvPart_setting_part_type_property.Columns("group_description").OptionsColumn.AllowEdit = False
            gvPart_setting_part_type_property.Columns("group_order").OptionsColumn.AllowEdit = False
            gvPart_setting_part_type_property.Columns("property_description").OptionsColumn.AllowEdit = False
            gvPart_setting_part_type_property.Columns("unit").OptionsColumn.AllowEdit = False

            gvPart_setting_part_type_property.Columns("property_description").Caption = tlFensavo.Tl(4583)
            gvPart_setting_part_type_property.Columns("unit").Caption = "Enhet"

            gvPart_setting_part_type_property.Columns("property_description").VisibleIndex = 0
            gvPart_setting_part_type_property.Columns("unit").VisibleIndex = 1

            ' BeginSort and EndSort wrap the sort and group changes so the view reorders once
            ' rather than after each assignment.
            gvPart_setting_part_type_property.BeginSort()
            gvPart_setting_part_type_property.ClearSorting()

            gvPart_setting_part_type_property.Columns("view_order").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            gvPart_setting_part_type_property.Columns("view_order").SortIndex = 0
            gvPart_setting_part_type_property.Columns("property_description").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            gvPart_setting_part_type_property.Columns("property_description").SortIndex = 1

            gvPart_setting_part_type_property.Columns("group").GroupIndex = 0
            gvPart_setting_part_type_property.EndSort()
            ' Run after EndSort so that every group is open after each load.
            gvPart_setting_part_type_property.ExpandAllGroups()
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - adjust_grid, message: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Splits the text box on commas and trims each entry, so " A1 , B2" gives {"A1", "B2"}.
    ''' Doubled commas leave "" entries in the array. Returns Nothing for empty text or on an
    ''' exception, and the caller treats Nothing as no selection.
    ''' </summary>
    Private Function get_selected_parts() As String()
        Try
            Dim strParts As String = tePart_setting_part_nos.Text

            If String.IsNullOrEmpty(strParts) Then
                Return Nothing
            End If

            Dim strArray() As String = strParts.Split(","c)

            For i = 0 To strArray.Length - 1
                strArray(i) = strArray(i).Trim
            Next

            Return strArray
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - get_selected_machines, message: " & ex.Message)
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Cancels editing of DBNull cells, which are part/property pairs without a source row, and of
    ''' every cell in a row whose data_source is 2. Both checks run only while at least one row is
    ''' selected.
    ''' </summary>
    Private Sub gvMachine_setting_part_type_property_ShowingEditor(sender As Object, e As CancelEventArgs) Handles gvPart_setting_part_type_property.ShowingEditor
        Try
            Dim gridview As GridView = sender

            If gridview.GetSelectedRows.Length > 0 Then
                Dim column As DevExpress.XtraGrid.Columns.GridColumn = gridview.FocusedColumn

                Dim intRowHandle As Integer = gridview.FocusedRowHandle

                If IsDBNull(gridview.GetRowCellValue(intRowHandle, column)) Then
                    e.Cancel = True
                End If

                Try
                    ' disable edit for data_source:
                    If IIf(IsDBNull(gridview.GetRowCellValue(intRowHandle, "data_source")), 0, gridview.GetRowCellValue(intRowHandle, "data_source")) = 2 Then
                        e.Cancel = True
                    End If
                Catch ex As Exception
                    logg("Exception in frmPart_settings_main - gvMachine_setting_part_type_property_ShowingEditor, disable edit for data_source. Message: " & ex.Message)
                End Try
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - gvMachine_setting_part_type_property_ShowingEditor, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Paints every DBNull cell gray, in any column, matching the part cells that ShowingEditor
    ''' refuses to edit.
    ''' </summary>
    Private Sub gvMachine_setting_part_type_property_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles gvPart_setting_part_type_property.RowCellStyle
        Try
            Dim gvMachine_property As DevExpress.XtraGrid.Views.Grid.GridView = sender

            If IsDBNull(e.CellValue) Then
                e.Appearance.BackColor = Color.Gray
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - gvMachine_setting_part_type_property_RowCellStyle, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies each part-column cell back into its source DataRow through dictProperty and stamps
    ''' the loaded part type on every source row. It then sends the whole DataSet to the admin
    ''' service and reloads.
    ''' </summary>
    Private Sub btnUpdate_machine_setting_part_type_property_Click(sender As Object, e As EventArgs) Handles btnUpdate_machine_setting_part_type_property.Click
        Try
            If dtPart_setting_part_type_property Is Nothing OrElse dsPart_setting_part_type_property Is Nothing Then
                MsgBox("Var god ladda data innan du uppdaterar.", MsgBoxStyle.Information, "Uppdatera")
                Exit Sub
            End If

            Dim str As String
            For Each col As DataColumn In dtPart_setting_part_type_property.Columns
                str &= (col.ColumnName & "        ")
            Next

            For Each dr As DataRow In dtPart_setting_part_type_property.Rows
                str = ""
                For Each col As DataColumn In dtPart_setting_part_type_property.Columns
                    str &= (dr(col).ToString & "        ")
                Next
            Next


            ' A cell without a dictProperty entry has no source row to write into, so its value is
            ' not saved; ShowingEditor already keeps such cells from being edited.
            For Each strPart In lstParts
                For Each drData As DataRow In dtPart_setting_part_type_property.Rows
                    Dim intRecord_no_property As Integer

                    If dtPart_setting_part_type_property.Columns.Contains(strPart) Then
                        If Not IsDBNull(drData("property_record_link")) Then
                            intRecord_no_property = CType(drData("property_record_link"), Integer)

                            If dictProperty.ContainsKey(intRecord_no_property.ToString & "-" & strPart) Then
                                ' dictProperty holds rows of dsPart_setting_part_type_property, so
                                ' this assignment changes the DataSet that is sent below.
                                dictProperty(intRecord_no_property.ToString & "-" & strPart)("property_set_value") = drData(strPart)
                            End If
                        End If
                    End If
                Next
            Next

            ' Every row, edited or not, gets the part type that was loaded, not the current combo
            ' selection.
            For Each drData As DataRow In dsPart_setting_part_type_property.Tables(0).Rows
                drData("part_type_record_link") = intSearched_part_type_record_link
            Next

            ' When the service reports failure, the grid keeps its edits and no reload happens.
            If Not objwsAdmin.fensavo_update_part_setting_part_property_16_1_121(StrCompany_id, StrCompany_key, dsPart_setting_part_type_property, usFensavo.Username) Then
                MsgBox("Misslyckades med att uppdatera datan!", MsgBoxStyle.Exclamation, "Uppdatera")
                Exit Sub
            End If

            ' Rebuilds the text box from the saved search with ", " separators so the reload below
            ' uses the same parts; get_selected_parts trims the spaces again.
            cbePart_setting_part_type.SelectedItem = intSearched_part_type_record_link
            tePart_setting_part_nos.Text = ""

            For i = 0 To strSearched_parts.Length - 1
                tePart_setting_part_nos.Text &= strSearched_parts(i)

                If i < strSearched_parts.Length - 1 Then
                    tePart_setting_part_nos.Text &= ", "
                End If
            Next

            ' The reload rebuilds the DataSet, the table and dictProperty from the server, so
            ' later edits refer to fresh rows.
            load_part_setting_part_type_property()
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnUpdate_machine_setting_part_type_property_Click, message: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Each tab clears its own grids and starts its background loaders. A worker that is already
    ''' busy is skipped rather than queued, so the page then gets only what that running load
    ''' delivers.
    ''' </summary>
    Private Sub xtcMain_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles xtcMain.SelectedPageChanged
        Try
            Select Case xtcMain.SelectedTabPage.Name()
                Case "xtpMain"
                    ' part_type and part_setting_part_type_property
                    gcPart_setting_part_type_property.DataSource = Nothing
                    gvPart_setting_part_type_property.Columns.Clear()
                    tePart_setting_part_nos.Text = ""

                    ' The machine-property loader is started both from this tab and from
                    ' xtpMachine_property.
                    If Not bgwLoad_part_type_and_part_no.IsBusy Then
                        bgwLoad_part_type_and_part_no.RunWorkerAsync()
                    End If
                    If Not bgwLoad_machine_property_machine_and_group.IsBusy Then
                        bgwLoad_machine_property_machine_and_group.RunWorkerAsync()
                    End If
                Case "xtpProperty_group"
                    ' property and property_group
                    clear_property_fields()
                    gcProperty.DataSource = Nothing
                    gvProperty.Columns.Clear()

                    If Not bgwLoad_property_group.IsBusy Then
                        bgwLoad_property_group.RunWorkerAsync()
                    End If
                    If Not bgwLoad_property.IsBusy Then
                        bgwLoad_property.RunWorkerAsync()
                    End If
                    If Not bgwLoad_query_and_checklist.IsBusy Then
                        bgwLoad_query_and_checklist.RunWorkerAsync()
                    End If
                Case "xtpMachine_property"
                    ' machine_property_machine_and_group
                    gcAvailable_machine_property.DataSource = Nothing
                    gcSelected_machine_property.DataSource = Nothing
                    gvSelected_part_property.Columns.Clear()

                    If Not bgwLoad_machine_property_machine_and_group.IsBusy Then
                        bgwLoad_machine_property_machine_and_group.RunWorkerAsync()
                    End If
            End Select
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - xtcMain_SelectedPageChanged, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnShow_machine_view_Click(sender As Object, e As EventArgs) Handles btnShow_machine_view.Click
        Try
            Dim frm As New frmPart_setting(Nothing, Nothing, False) With {.Owner = Me}   'with Nothing and False the frmPart_setting form will have its own datasources

            ' Shown modeless, with this form as owner.
            frm.Show()
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnShow_machine_view_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes exactly one selected property after a Yes/No confirmation; zero or several selected
    ''' rows only give a message. The property lists are reloaded whether or not the service reports
    ''' success.
    ''' </summary>
    Private Sub btnProperty_delete_Click(sender As Object, e As EventArgs) Handles btnProperty_delete.Click
        Try
            If gvProperty.SelectedRowsCount = 1 Then
                Dim dataRowView As DataRowView = CType(gvProperty.GetRow(gvProperty.GetSelectedRows()(0)), DataRowView)

                ' record_no identifies the property to the delete call; it is read before the
                ' confirmation so the description can be shown with it.
                Dim record_no As Integer = dataRowView("record_no")

                Dim strDescription As String = IIf(IsDBNull(dataRowView("description")), "", dataRowView("description"))

                If MessageBox.Show("Är du säker på att du vill ta bort " & strDescription, "Ta bort", MessageBoxButtons.YesNo) = DialogResult.No Then
                    Exit Sub
                End If

                If Not objwsAdmin.fensavo_delete_part_property(StrCompany_id, StrCompany_key, record_no) Then
                    MsgBox("Misslyckades med att ta bort egenskapen. Den kanske redan används.", MsgBoxStyle.Exclamation, "Egenskap")
                End If

                load_property_and_property_group()
            Else
                MsgBox("Var god välj en rad att ta bort.", MsgBoxStyle.Information, "Egenskap")
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnProperty_group_delete_Click, message: " & ex.Message)
        End Try
    End Sub

#End Region

End Class
