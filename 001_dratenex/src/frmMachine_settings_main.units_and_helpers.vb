' Holds helper types and event handlers for a machine settings form. Small list-item classes show
' one text but compare by an id or a value, and a record keeps a grid's scroll position. The
' handlers save edited machine property values, reload data when a tab page is chosen, delete a
' property, fill the unit list and restore grid layouts. Background workers fetch data from
' objwsAdmin, and their completion handlers fill controls afterwards. Scroll positions pass
' through dictScroll_position, keyed by view name: storeScrollPosition writes an entry and
' loadScrollPosition reads it back.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Partial Public Class frmMachine_settings_main
    Inherits DevExpress.XtraEditors.XtraForm



    ''' <summary>
    ''' List item that displays Text but is matched by Id, so setting a combo's SelectedItem to an
    ''' Integer can select it through Equals.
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
        ''' A TextToId is compared by its Id. Anything else whose ToString parses as an integer is
        ''' compared with Id, so the Integer 12 or the string "12" equals an item with Id 12. Any
        ''' other object must cast to TextToId, otherwise the result is False.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            If obj Is Nothing Then
                Return False
            ElseIf TypeOf obj Is TextToId Then
                Return CType(obj, TextToId).Id = Id
            Else
                Dim intValue As Integer
                If Integer.TryParse(obj.ToString, intValue) Then
                    Return intValue = Id
                Else
                    Try
                        Return CType(obj, TextToId).Id = Id
                    Catch ex As Exception
                        Return False
                    End Try
                End If
            End If
        End Function
    End Class

    ''' <summary>
    ''' List item that displays Text and is matched by Value. A String is compared directly with
    ''' Value, and another TextToValue is compared by its Value. Any other object that fails the
    ''' cast falls back to its ToString, so the Integer 5 equals an item whose Value is "5".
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
        Public Overloads Overrides Function Equals(obj As Object) As Boolean
            If obj Is Nothing Then
                Return False
            Else
                If TypeOf obj Is String Then
                    Return obj.ToString = Value
                Else
                    Try
                        Return CType(obj, TextToValue).Value = Value
                    Catch ex As Exception
                        Return obj.ToString = Value
                    End Try
                End If

            End If
        End Function
    End Class

    ''' <summary>
    ''' Snapshot of a GridView's top visible row and focused row handle, stored per view name in
    ''' dictScroll_position.
    ''' </summary>
    Private Class GridScrollPosition
        Public topRowIndex As Integer
        Public focusedRowHandle As Integer

        Public Sub New(ByVal topRowIndex As Integer, ByVal focusedRowHandle As Integer)
            Me.topRowIndex = topRowIndex
            Me.focusedRowHandle = focusedRowHandle
        End Sub


    End Class

    ''' <summary>
    ''' Saves the edited part type property grid. Values typed under each machine column are copied
    ''' into the matching dictProperty entries, every row is stamped with the part number and part
    ''' type that were searched, and the dataset is sent to the service. On success the search
    ''' inputs are restored and the grid is reloaded.
    ''' </summary>
    Private Sub btnUpdate_machine_setting_part_type_property_Click(sender As Object, e As EventArgs) Handles btnUpdate_machine_setting_part_type_property.Click
        Try
            Dim strDatatable_columns As String = ""
            ' Guard for when nothing has been loaded yet; without it the loops below would fail on
            ' Nothing.
            If dtMachine_setting_part_type_property Is Nothing OrElse dsMachine_setting_part_type_property Is Nothing Then
                MsgBox("Var god ladda data innan du uppdaterar.", MsgBoxStyle.Information, "Uppdatera")
                Exit Sub
            End If
            For Each dcDatatable_column As DataColumn In dtMachine_setting_part_type_property.Columns
                strDatatable_columns &= dcDatatable_column.ColumnName & "        "
            Next
            For Each drDatatable_row As DataRow In dtMachine_setting_part_type_property.Rows
                strDatatable_columns = ""
                For Each dcDatatable_column As DataColumn In dtMachine_setting_part_type_property.Columns
                    strDatatable_columns &= drDatatable_row(dcDatatable_column).ToString & "        "
                Next
            Next

            ' A cell is copied only when the table has a column named by that machine id and the
            ' row has a property_record_link. The dictProperty key joins the link and the machine
            ' id with a dash, so link 7 and machine "M1" give "7-M1". Keys that are absent are
            ' skipped without notice.
            For Each machine_id As String In lstMachines
                For Each dr As DataRow In dtMachine_setting_part_type_property.Rows
                    If dtMachine_setting_part_type_property.Columns.Contains(machine_id) Then
                        If Not IsDBNull(dr("property_record_link")) Then
                            Dim property_record_link As Integer = CInt(dr("property_record_link"))
                            If dictProperty.ContainsKey(property_record_link.ToString & "-" & machine_id) Then
                                dictProperty(property_record_link.ToString & "-" & machine_id)("property_set_value") = dr(machine_id)
                            End If
                        End If
                    End If
                Next
            Next

            ' Each row is stamped with the part number and part type link of the last search, not
            ' with the current combo values.
            For Each dr As DataRow In dsMachine_setting_part_type_property.Tables(0).Rows
                dr("part_no") = strSearched_part_no
                dr("part_type_record_link") = intSearched_part_type_record_link
            Next

            ' A False result from the service leaves the grid as it is and only shows a message.
            If Not objwsAdmin.fensavo_update_machine_setting_part_type_property_16_1_121(StrCompany_id, StrCompany_key, dsMachine_setting_part_type_property, usFensavo.Username) Then
                MsgBox("Misslyckades med att uppdatera datan!", MsgBoxStyle.Exclamation, "Uppdatera")
            Else
                cbeMachine_setting_part_no.SelectedItem = strSearched_part_no
                cbeMachine_setting_part_type.SelectedItem = intSearched_part_type_record_link
                teMachine_setting_machine_ids.Text = ""

                ' Rebuilds the comma-separated machine list, so {"A","B","C"} gives "A, B, C" with
                ' no trailing separator.
                For i As Integer = 0 To strSearched_machines.Length - 1
                    teMachine_setting_machine_ids.Text &= strSearched_machines(i)
                    If i <> strSearched_machines.Length - 1 Then
                        teMachine_setting_machine_ids.Text &= ", "
                    End If
                Next
                load_machine_setting_part_type_property()
                ' Reapplies the saved column layout after the reload, which may have rebuilt the
                ' grid columns.
                restore_xml_settings(gcMachine_setting_part_type_property, lhLayout_handler)
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnUpdate_machine_setting_part_type_property_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Switches by the Name of the selected tab page. For each page it stores the grid scroll
    ''' positions, detaches the data sources and clears columns so old data is not shown, then
    ''' starts that page's loaders. A worker that is already busy is skipped, because RunWorkerAsync
    ''' throws when called on a running BackgroundWorker.
    ''' </summary>
    Private Sub xtcMain_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles xtcMain.SelectedPageChanged
        Try
            Select Case CType(xtcMain.SelectedTabPage, Control).Name
                Case "xtpMain"
                    storeScrollPosition(gvMachine_setting_part_type_property)
                    gcMachine_setting_part_type_property.DataSource = Nothing
                    gvMachine_setting_part_type_property.Columns.Clear()
                    teMachine_setting_machine_ids.Text = ""

                    If Not bgwLoad_part_type_and_part_no.IsBusy Then
                        bgwLoad_part_type_and_part_no.RunWorkerAsync()
                    End If

                    If Not bgwLoad_machine_property_machine_and_group.IsBusy Then
                        bgwLoad_machine_property_machine_and_group.RunWorkerAsync()
                    End If
                Case "xtpProperty_group"
                    clear_property_fields()
                    storeScrollPosition(gvProperty)
                    gcProperty.DataSource = Nothing
                    gvProperty.Columns.Clear()

                    If Not bgwLoad_property_group.IsBusy Then
                        bgwLoad_property_group.RunWorkerAsync()
                    End If

                    If Not bgwLoad_property.IsBusy Then
                        bgwLoad_property.RunWorkerAsync()
                    End If
                Case "xtpMachine_property"
                    storeScrollPosition(gvSelected_machine_property)
                    storeScrollPosition(gvAvailable_machine_property)
                    gcAvailable_machine_property.DataSource = Nothing
                    gcSelected_machine_property.DataSource = Nothing
                    gvSelected_machine_property.Columns.Clear()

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
            ' For this one company id a modal horizontal view is shown and disposed by Using. All
            ' other companies get a non-modal window owned by this form.
            If StrCompany_id = "5011" Then
                Using frmMachine_setting_horizontal As New frmMachine_setting_horizontal()
                    frmMachine_setting_horizontal.ShowDialog(Me)
                End Using
                Exit Sub
            End If
            Dim frmMachine_setting As New frmMachine_setting(Nothing, Nothing, Nothing, False)
            frmMachine_setting.Owner = CType(Me, Form)
            frmMachine_setting.Show()
        Catch ex As Exception
            logg("Exceptino in frmMachine_settings_main - btnShow_machine_view_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the property only when exactly one row is selected, after a Yes/No confirmation. A
    ''' null description is shown as an empty string.
    ''' </summary>
    Private Sub btnProperty_delete_Click(sender As Object, e As EventArgs) Handles btnProperty_delete.Click
        Try
            If gvProperty.SelectedRowsCount = 1 Then
                Dim drRow As DataRowView = CType(gvProperty.GetRow(gvProperty.GetSelectedRows(0)), DataRowView)
                Dim intId As Integer = CInt(drRow("record_no"))
                Dim strDescription As String = IIf(IsDBNull(drRow("description")), "", drRow("description"))
                If MessageBox.Show("Är du säker på att du vill ta bort " & strDescription, "Ta bort", MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub
                If Not objwsAdmin.fensavo_delete_property(StrCompany_id, StrCompany_key, intId) Then
                    MsgBox("Misslyckades med att ta bort egenskapen. Den kanske redan används.", MsgBoxStyle.Exclamation, "Egenskap")
                End If
                ' Reloads in both outcomes, so the grid reflects what the service actually holds.
                load_property_and_property_group()
            Else
                MsgBox("Var god välj en rad att ta bort.", MsgBoxStyle.Information, "Egenskap")
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnProperty_group_delete_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a worker thread and only fills dsMachine_property_units. An exception is logged, so
    ''' the completion handler still runs with the previous value or Nothing.
    ''' </summary>
    Private Sub bgwLoad_property_units_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_property_units.DoWork
        Try
            dsMachine_property_units = objwsAdmin.fensavo_get_property_units(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in bgwLoad_property_units_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Refills the unit combo from the loaded dataset and skips null units. The text shown in the
    ''' editor is kept in strText and put back in Finally, so whatever the user had typed survives
    ''' the refill.
    ''' </summary>
    Private Sub bgwLoad_property_units_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_property_units.RunWorkerCompleted
        Dim strText As String
        Try
            strText = cbeUnit.Text
            With cbeUnit.Properties.Items
                .Clear()
                .BeginUpdate()
                Try
                    If ds_is_valid(dsMachine_property_units) Then
                        Dim drRow As DataRow
                        For Each drRow In dsMachine_property_units.Tables(0).Rows
                            If Not IsDBNull(drRow("unit")) Then
                                .Add(drRow("unit"))
                            End If
                        Next
                    End If
                Finally
                    ' EndUpdate is in Finally so the item list is not left in update mode if
                    ' adding fails.
                    .EndUpdate()
                End Try
            End With
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_property_units_RunWorkerCompleted, message: " & ex.Message)
        Finally
            cbeUnit.Text = strText
        End Try
    End Sub

    Private Sub gvMachine_setting_CustomDrawGroupRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectCustomDrawEventArgs) Handles gvMachine_setting_part_type_property.CustomDrawGroupRow
        Try
            Dim obj As Object = gvMachine_setting_part_type_property.GetGroupRowValue(e.RowHandle)
            Dim info As GridGroupRowInfo = CType(e.Info, GridGroupRowInfo)
            ' Changes only group rows of the "group" column, showing the part after the first
            ' colon. For example, "3: Motor" shows "Motor" and "3:" shows "<Ingen grupp>". A value
            ' with no colon has no second part, so the index throws and the full text is shown
            ' instead.
            If info.Column.FieldName = "group" Then
                Dim strText As String = gvMachine_setting_part_type_property.GetGroupRowValue(e.RowHandle).ToString
                Try
                    If String.IsNullOrEmpty(strText.Split(":")(1).Trim()) Then
                        info.GroupText = "<Ingen grupp>"
                    Else
                        info.GroupText = strText.Split(":")(1).Trim()
                    End If
                Catch ex As Exception
                    info.GroupText = strText
                End Try
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_setting - gvMachine_setting_CustomDrawGroupRow, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the layout handler's settings, then restores the grid layout from the file named by
    ''' usFensavo.Overview_xml_filename if it exists. With no file, every column of the first view
    ''' is hidden and the column customization window is opened so the user picks the columns to
    ''' show.
    ''' </summary>
    Public Sub restore_xml_settings(ByRef gcTable As DevExpress.XtraGrid.GridControl, ByRef lhLayout_handler As Layout_Handler)
        Try
            If gcTable IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                lhLayout_handler.load_settings()
            End If

            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                'Hide columns
                Dim gv As GridView = gcTable.ViewCollection(0)
                For Each col As DevExpress.XtraGrid.Columns.GridColumn In gv.Columns
                    col.Visible = False
                Next
                gv.ShowCustomization()
            End If
        Catch ex As Exception
            logg("Errors occurred in frmPart_setting - load_xml_settings message : " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Records the view's TopRowIndex and FocusedRowHandle under its Name, replacing an earlier
    ''' entry for the same name. Views that share a Name would overwrite each other.
    ''' </summary>
    Private Sub storeScrollPosition(ByVal gvGrid As GridView)
        Try
            If gvGrid IsNot Nothing Then
                Dim scrollPosition As New GridScrollPosition(gvGrid.TopRowIndex, gvGrid.FocusedRowHandle)
                If dictScroll_position.ContainsKey(gvGrid.Name) Then
                    dictScroll_position(gvGrid.Name) = scrollPosition
                Else
                    dictScroll_position.Add(gvGrid.Name, scrollPosition)
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - storeScrollPosition, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Restores what storeScrollPosition saved for this view's Name. It does nothing when there is
    ''' no entry, so calling it before any store is harmless.
    ''' </summary>
    Private Sub loadScrollPosition(ByVal gvGrid As GridView)
        Try
            If gvGrid IsNot Nothing AndAlso dictScroll_position.ContainsKey(gvGrid.Name) Then
                Dim scrollPosition As GridScrollPosition = dictScroll_position(gvGrid.Name)
                If scrollPosition IsNot Nothing Then
                    gvGrid.TopRowIndex = scrollPosition.topRowIndex
                    gvGrid.FocusedRowHandle = scrollPosition.focusedRowHandle
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - loadScrollPosition, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads both the properties and the property groups on request.
    ''' </summary>
    Private Sub btnReload_group_Click(sender As Object, e As EventArgs) Handles btnReload_group.Click
        load_property_and_property_group()
    End Sub

End Class
