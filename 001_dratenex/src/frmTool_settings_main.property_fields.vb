' Handles the property section of a tool settings form. Background workers fetch datasets from the
' admin web service into shared form fields, and their RunWorkerCompleted handlers bind those
' datasets to a grid, combo boxes and search look-up editors on the UI thread. Editing copies the
' single selected grid row into the input fields. Saving validates those fields, reads ids from
' the combo items (falling back to defaults when a selection is missing), sends them to the web
' service and reloads. Each handler catches and logs its own exceptions; only validation and save
' failures reach the user as message boxes.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.Utils
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports System.ComponentModel
Partial Public Class frmTool_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs on the UI thread after the property group worker finishes. It rebuilds both group combo
    ''' boxes and passes intSelected_group as the selection to apply, so the group chosen before the
    ''' reload is offered again afterwards.
    ''' </summary>
    Private Sub bgwLoad_property_group_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_property_group.RunWorkerCompleted
        Try
            load_property_group_link_combobox(intSelected_group)
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_property_group_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    ''' <summary>
    ''' Walks the columns the grid currently has, so it is called after load_properties has bound
    ''' the table; a field that is missing from the table is simply skipped. Key and link columns
    ''' are hidden, and the visible ones are ordered description 0, unit 1, group description 2,
    ''' view order 3, with captions from the translation lookup.
    ''' </summary>
    Private Sub adjust_property_columns()
        Try
            For Each gcCol As DevExpress.XtraGrid.Columns.GridColumn In gvProperty.Columns
                If gcCol.FieldName = "record_no" Then gcCol.Visible = False
                If gcCol.FieldName = "company_id" Then gcCol.Visible = False
                If gcCol.FieldName = "description" Then
                    gcCol.Caption = tlFensavo.Tl(19)
                    gcCol.VisibleIndex = 0
                End If
                If gcCol.FieldName = "property_group_record_link" Then gcCol.Visible = False

                If gcCol.FieldName = "view_order" Then
                    gcCol.Caption = tlFensavo.Tl(2254)
                    gcCol.VisibleIndex = 3
                End If
                If gcCol.FieldName = "group_description" Then
                    gcCol.Caption = tlFensavo.Tl(905)
                    gcCol.VisibleIndex = 2
                End If
                If gcCol.FieldName = "group_order" Then gcCol.Visible = False

                If gcCol.FieldName = "unit" Then
                    gcCol.Caption = tlFensavo.Tl(906)
                    gcCol.VisibleIndex = 1
                End If
            Next

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - adjust_property_columns, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Both group combos get identical lists: a bracketed placeholder with id -1 first, then one
    ''' TextToId per row whose description and record_no are both non-null. When ds_is_valid fails,
    ''' only the placeholder is added. intSelected defaults to -1, the placeholder's id.
    ''' </summary>
    Private Sub load_property_group_link_combobox(Optional intSelected As Integer = -1)
        Try
            Dim items As ComboBoxItemCollection = cbeProperty_group_link.Properties.Items
            Dim items2 As ComboBoxItemCollection = cbeProperty_group.Properties.Items
            items.Clear()
            items.BeginUpdate()
            items2.Clear()
            items2.BeginUpdate()
            ' The inner Finally pairs each EndUpdate with its BeginUpdate even when a row
            ' conversion throws. That exception then reaches the outer Catch and is logged, and
            ' the selection lines below are skipped.
            Try
                items.Add(New TextToId("<" & tlFensavo.Tl(580) & ">", -1))
                items2.Add(New TextToId("<" & tlFensavo.Tl(580) & ">", -1))
                If ds_is_valid(dsProperty_group) Then
                    For Each row As DataRow In dsProperty_group.Tables(0).Rows
                        If Not IsDBNull(row("description")) And Not IsDBNull(row("record_no")) Then
                            items.Add(New TextToId(row("description"), row("record_no")))
                            items2.Add(New TextToId(row("description"), row("record_no")))
                        End If
                    Next
                End If
            Finally
                items.EndUpdate()
                items2.EndUpdate()
            End Try

            ' The selection is applied after EndUpdate, so it works on the finished list.
            cbeProperty_group_link.SelectedItem = intSelected
            cbeProperty_group.SelectedItem = -1
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - load_property_group_link, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try


    End Sub


    ''' <summary>
    ''' Checks only that a table exists, not that it has rows, so an empty table shows an empty grid
    ''' while a missing dataset unbinds it.
    ''' </summary>
    Private Sub load_properties()
        Try
            If dsProperty IsNot Nothing AndAlso dsProperty.Tables.Count > 0 Then
                gcProperty.DataSource = dsProperty.Tables(0)
            Else
                gcProperty.DataSource = Nothing
            End If

        Catch ex As Exception
            logg("exception in frmMachine_settings_main - load_properties, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Binds the grid first so adjust_property_columns sees the generated columns. It then fills
    ''' cbxProperties and cmbLocked_properties with the same TextToValue(description, record_no)
    ''' list. Rows with a null description are skipped; record_no is not checked here.
    ''' </summary>
    Private Sub bgwLoad_property_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_property.RunWorkerCompleted

        Try
            load_properties()
            adjust_property_columns()
            ' When the dataset is not valid, both combos keep whatever items they held before,
            ' because Clear is never reached.
            If ds_is_valid(dsProperty) Then

                Dim items As ComboBoxItemCollection = cbxProperties.Properties.Items
                items.Clear()
                items.BeginUpdate()
                Try
                    For Each row As DataRow In dsProperty.Tables(0).Rows
                        If Not IsDBNull(row("description")) Then items.Add(New TextToValue(row("description"), row("record_no")))
                    Next
                Finally
                    items.EndUpdate()
                End Try
                cbxProperties.SelectedIndex = 0
            End If
            If ds_is_valid(dsProperty) Then

                Dim items As ComboBoxItemCollection = cmbLocked_properties.Properties.Items
                items.Clear()
                items.BeginUpdate()
                Try
                    For Each row As DataRow In dsProperty.Tables(0).Rows
                        If Not IsDBNull(row("description")) Then items.Add(New TextToValue(row("description"), row("record_no")))
                    Next
                Finally
                    items.EndUpdate()
                End Try
                cmbLocked_properties.SelectedIndex = 0
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_property_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Starts the loads after the window is first displayed.
    ''' load_machine_property_machine_and_group only starts a worker and returns, so the form does
    ''' not wait for that fetch.
    ''' </summary>
    Private Sub frmMachine_settings_main_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Try
            load_property_and_property_group()
            load_machine_property_machine_and_group()
            start_load_tool_type_and_tool_id()
            load_default_tool_settings()
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main_Shown, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' When nothing is selected, or the item is not a TextToId, the cast throws and the field falls
    ''' back to -1, the same id the placeholder carries.
    ''' </summary>
    Private Sub cbeProperty_group_link_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbeProperty_group_link.SelectedIndexChanged
        Try
            intSelected_group = DirectCast(cbeProperty_group_link.SelectedItem, TextToId).Id

        Catch ex As Exception
            intSelected_group = -1
        End Try
    End Sub

    ''' <summary>
    ''' Returns the inputs to a blank state. Property_record_no goes back to -1 until Edit copies a
    ''' row's record_no into it. Data source 0 and query/checklist -1 match the fallbacks used when
    ''' saving.
    ''' </summary>
    Private Sub clear_property_fields()
        teProperty_description.Text = ""
        intSelected_group = -1
        cbeProperty_group_link.SelectedItem = -1
        seProperty_order.Value = 0
        Property_record_no = -1
        cbeUnit.Text = ""
        cbeChecklist.SelectedItem = -1
        cbeData_source.SelectedItem = 0
        cbeQuery.SelectedItem = -1
    End Sub

    ''' <summary>
    ''' A call while the worker is still running is ignored rather than queued, so only one property
    ''' load runs at a time.
    ''' </summary>
    Private Sub start_load_property()
        If bgwLoad_property.IsBusy <> True Then

            bgwLoad_property.RunWorkerAsync()

        End If
    End Sub

    ''' <summary>
    ''' The checks run in order and the first failure shows its message and returns False. For
    ''' example, a 101-character description passes the empty check and fails the length check. The
    ''' placeholder item is not Nothing, so a group id of -1 passes the last check. An exception
    ''' also returns False.
    ''' </summary>
    Private Function validate_property_fields() As Boolean
        Try
            If String.IsNullOrEmpty(teProperty_description.Text) Then
                MsgBox(tlFensavo.Tl(5711), vbInformation, tlFensavo.Tl(905))
                Return False
            End If
            If teProperty_description.Text.Length > 100 Then
                MsgBox(tlFensavo.Tl(5710), vbInformation, tlFensavo.Tl(905))
                Return False
            End If
            If cbeProperty_group_link.SelectedItem Is Nothing Then
                MsgBox(tlFensavo.Tl(911), vbInformation, tlFensavo.Tl(905))
                Return False
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - validate_property_fields, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Always calls the create service, whatever Property_record_no holds. Each combo id is read
    ''' through a cast with its own fallback: group -1, view order 0, data source 0, query -1,
    ''' checklist -1.
    ''' </summary>
    Private Sub btnProperty_save_as_Click(sender As Object, e As EventArgs) Handles btnProperty_save_as.Click
        Try
            If validate_property_fields() = False Then Exit Sub

            Dim strDescription As String = teProperty_description.Text
            Dim intPropertyGroupRecordLink As Integer
            Try
                intPropertyGroupRecordLink = DirectCast(cbeProperty_group_link.SelectedItem, TextToId).Id
            Catch ex As Exception
                intPropertyGroupRecordLink = -1
            End Try


            Dim intViewOrder As Integer
            Try
                ' Value is a Decimal, and Convert.ToInt32 rounds it to the nearest even integer:
                ' 2.5 becomes 2 and 3.5 becomes 4.
                intViewOrder = Convert.ToInt32(seProperty_order.Value)
            Catch ex As Exception
                intViewOrder = 0
            End Try
            Dim strUnit As String = cbeUnit.Text


            Dim Data_source As Integer
            Try
                Data_source = DirectCast(cbeData_source.SelectedItem, TextToId).Id
            Catch ex As Exception
                Data_source = 0
            End Try

            Dim Query_record_no As Integer
            Try
                Query_record_no = DirectCast(cbeQuery.SelectedItem, TextToId).Id
            Catch ex As Exception
                Query_record_no = -1
            End Try

            Dim Checklist_type As Integer
            Try
                Checklist_type = DirectCast(cbeChecklist.SelectedItem, TextToId).Id
            Catch ex As Exception
                Checklist_type = -1
            End Try

            ' The service takes the checklist argument before the query argument, the reverse of
            ' the order in which they are read above.
            Dim blnResult_create_property As Boolean = objwsAdmin.fensavo_create_tool_property_16_1_105(StrCompany_id, StrCompany_key, strDescription, intPropertyGroupRecordLink, intViewOrder, strUnit, Data_source, Checklist_type, Query_record_no)

            ' On failure the fields are kept so the user can retry; on success they are cleared.
            ' The reload runs in both cases.
            If blnResult_create_property = False Then
                MsgBox(tlFensavo.Tl(5709), vbExclamation, tlFensavo.Tl(4583))
            Else
                clear_property_fields()
            End If

            load_property_and_property_group()
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnProperty_save_as_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        clear_property_fields()
    End Sub

    ''' <summary>
    ''' Needs exactly one selected row; any other count shows a message. Each field is copied inside
    ''' its own Try, so a null or unconvertible value resets only that field to the same default
    ''' that clear_property_fields uses.
    ''' </summary>
    Private Sub btnProperty_edit_Click(sender As Object, e As EventArgs) Handles btnProperty_edit.Click
        Try
            If gvProperty.SelectedRowsCount = 1 Then
                ' GetSelectedRows returns row handles; GetRow turns the first handle into the
                ' DataRowView of the bound table row.
                Dim selectedRowHandle As Integer = gvProperty.GetSelectedRows()(0)
                Dim selectedRowView = DirectCast(gvProperty.GetRow(selectedRowHandle), DataRowView)

                ' Remembers which record was loaded, in the shared field that
                ' clear_property_fields resets to -1.
                Property_record_no = selectedRowView("record_no")
                teProperty_description.Text = IIf(IsDBNull(selectedRowView("description")), "", selectedRowView("description"))

                Try
                    seProperty_order.Value = selectedRowView("view_order")
                Catch ex As Exception
                    seProperty_order.Value = 0
                End Try

                Try
                    cbeProperty_group_link.SelectedItem = CInt(selectedRowView("property_group_record_link"))
                Catch ex As Exception
                    cbeProperty_group_link.SelectedItem = -1
                End Try

                Try
                    cbeUnit.Text = selectedRowView("unit")
                Catch ex As Exception
                    cbeUnit.Text = ""
                End Try

                Try
                    ' A null data_source maps to 0, and a null query or checklist maps to -1, the
                    ' same defaults used by clear and save.
                    cbeData_source.SelectedItem = IIf(IsDBNull(selectedRowView("data_source")), 0, selectedRowView("data_source"))
                Catch ex As Exception
                    cbeData_source.SelectedItem = 0
                End Try

                Try
                    cbeQuery.SelectedItem = IIf(IsDBNull(selectedRowView("sql_query_record_no")), -1, selectedRowView("sql_query_record_no"))
                Catch ex As Exception
                    cbeQuery.SelectedItem = -1
                End Try

                Try
                    cbeChecklist.SelectedItem = IIf(IsDBNull(selectedRowView("checklist_record_no")), -1, selectedRowView("checklist_record_no"))
                Catch ex As Exception
                    cbeChecklist.SelectedItem = -1
                End Try
            Else
                MsgBox(tlFensavo.Tl(2407), vbInformation, tlFensavo.Tl(905))
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnProperty_edit_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a background thread and only stores results in shared fields for the completion
    ''' handler. If the second call throws, dsTool_property_tools already holds the new data while
    ''' dsTool_property_group keeps its previous value.
    ''' </summary>
    Private Sub bgwLoad_tool_and_group_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_machine_property_machine_and_group.DoWork
        Try
            dsTool_property_tools = objwsAdmin.fensavo_get_active_tools(StrCompany_id, StrCompany_key)
            dsTool_property_group = objwsAdmin.fensavo_get_setting_property_group(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_machine_property_machine_and_group_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Binds the same tools dataset to three look-up editors. It then refills cbeProperty_group
    ''' from dsTool_property_group without a placeholder item. load_property_group_link_combobox
    ''' also fills this combo, so whichever handler runs last decides its list.
    ''' </summary>
    Private Sub bgwLoad_machine_property_machine_and_group_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_machine_property_machine_and_group.RunWorkerCompleted
        Try
            add_tools_to_grid_look_up(cbeTool_property_tool, dsTool_property_tools)
            add_tools_to_grid_look_up(cbeTool_setting_tool_id, dsTool_property_tools)
            add_tools_to_grid_look_up(cmbLocked_properties_tool_id, dsTool_property_tools)

            Dim items As ComboBoxItemCollection = cbeProperty_group.Properties.Items
            items.Clear()
            items.BeginUpdate()
            Try

                If ds_is_valid(dsTool_property_group) Then
                    For Each row As DataRow In dsTool_property_group.Tables(0).Rows
                        If Not IsDBNull(row("description")) And Not IsDBNull(row("record_no")) Then
                            items.Add(New TextToId(row("description"), row("record_no")))
                        End If
                    Next
                End If
            Finally
                items.EndUpdate()
            End Try
            cbeProperty_group.SelectedItem = -1

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_machine_property_machine_and_group_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Sub

    ''' <summary>
    ''' Adds a computed tool_display_member column once per table, in the form "tool_id:
    ''' tool_description", with nulls becoming empty text; tool_id T1 with a null description gives
    ''' "T1: ". Later calls with the same dataset find the column and skip the fill, so all three
    ''' editors share the values computed the first time.
    ''' </summary>
    Private Sub add_tools_to_grid_look_up(ByRef sleSearch_look_up_edit As SearchLookUpEdit, ByRef dsTools As DataSet)
        ' Kontrollera om kolumnen inte redan finns innan du lägger till den
        If ds_is_valid(dsTools) Then
            If Not dsTools.Tables(0).Columns.Contains("tool_display_member") Then
                dsTools.Tables(0).Columns.Add("tool_display_member", GetType(String))

                ' Fyll i data för den nya kolumnen
                For Each row As DataRow In dsTools.Tables(0).Rows
                    row("tool_display_member") = IIf(IsDBNull(row("tool_id")), "", row("tool_id")) & ": " & IIf(IsDBNull(row("tool_description")), "", row("tool_description"))
                Next
            End If
        End If


        ' Visa värde och beskrivning
        sleSearch_look_up_edit.Properties.DataSource = Nothing
        ' The data source is cleared before this check, so an invalid dataset leaves the editor
        ' empty instead of bound to older data.
        If Not ds_is_valid(dsTools) Then Exit Sub
        ' Turning off auto-population, together with the Clear below, makes the popup show only
        ' the two columns added here rather than every table column, including the computed one.
        sleSearch_look_up_edit.Properties.PopupView.OptionsBehavior.AutoPopulateColumns = False
        ' The data source and the default value below read table 0 and row 0 directly; the check
        ' above leaves when the dataset has no table or no row.
        sleSearch_look_up_edit.Properties.DataSource = New DataView(dsTools.Tables(0))
        ' The popup shows the combined text, while ValueMember makes EditValue hold the plain
        ' tool_id.
        sleSearch_look_up_edit.Properties.DisplayMember = "tool_display_member" ' Visa båda kolumnerna

        ' Ange vilken kolumn som är värdet (ToolID)
        sleSearch_look_up_edit.Properties.ValueMember = "tool_id"


        sleSearch_look_up_edit.Properties.PopupView.Columns.Clear()

        ' Lägg till de kolumner du vill visa i dropdown-listan
        Dim ColTool_id As Columns.GridColumn = sleSearch_look_up_edit.Properties.PopupView.Columns.AddField("tool_id")
        ColTool_id.VisibleIndex = 0
        ColTool_id.Caption = "Id"

        Dim ColTool_description As Columns.GridColumn = sleSearch_look_up_edit.Properties.PopupView.Columns.AddField("tool_description")
        ColTool_description.VisibleIndex = 1
        ColTool_description.Caption = "Description"


        ' Anpassa popup-fönstrets bredd till kontrollens bredd eller större
        sleSearch_look_up_edit.Properties.BestFitMode = BestFitMode.BestFit
        ' Twice the editor width, capped at the form width: an editor 200 wide on a form 700 wide
        ' gets 400, and an editor 400 wide gets 700.
        sleSearch_look_up_edit.Properties.PopupFormWidth = Math.Min(sleSearch_look_up_edit.Width * 2, Me.Width) ' Anpassa till kontrollens bredd
        ' Välj första raden som standard
        sleSearch_look_up_edit.EditValue = dsTools.Tables(0).Rows(0)("tool_id") ' Välj det första värdet som eksempel
    End Sub


    ''' <summary>
    ''' Like start_load_property, a call while the worker is busy is dropped, not queued.
    ''' </summary>
    Private Sub load_machine_property_machine_and_group()
        If bgwLoad_machine_property_machine_and_group.IsBusy <> True Then
            bgwLoad_machine_property_machine_and_group.RunWorkerAsync()
        End If

    End Sub

    ''' <summary>
    ''' Reads strTool_properties_tool_id and intTool_properties_group_record_link, which are set
    ''' before the worker starts. An empty tool id and a failed call both leave the two datasets as
    ''' Nothing, so code reading them sees the same state for "no tool" and for an error.
    ''' </summary>
    Private Sub bgwLoad_available_and_selected_tool_properties_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_available_and_selected_tool_properties.DoWork
        Try
            If String.IsNullOrEmpty(strTool_properties_tool_id) <> True Then

                dsTool_property_available = objwsAdmin.fensavo_get_available_tool_properties(StrCompany_id, StrCompany_key, strTool_properties_tool_id, intTool_properties_group_record_link)
                ' Unlike the available list, the selected list is fetched for the whole tool with
                ' no group filter.
                dsTool_property_selected = objwsAdmin.fensavo_get_selected_tool_properties(StrCompany_id, StrCompany_key, strTool_properties_tool_id)
            Else
                dsTool_property_available = Nothing
                dsTool_property_selected = Nothing
            End If
        Catch ex As Exception
            dsTool_property_available = Nothing
            dsTool_property_selected = Nothing
            logg("Exception in frmMachine_settings_main - bgwLoad_available_and_selected_machine_properties_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try


    End Sub

End Class
