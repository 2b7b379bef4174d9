' Shows a machine's property settings for a chosen part number and part type in a DevExpress grid,
' with its current live values, and sends the new values the user enters. The Shown event starts a
' worker that fetches the machine, part and part type lists. Its completion handler fills the
' three combos and may load the grid right away. load_machine_setting_data reads the combos into
' the strSearch_* fields, fetches the settings and pivots them with create_datatable into one row
' per property and one column per machine. A timer and a second worker then refresh the live value
' column over and over, and btnUpdate_Click sends the edited values and reloads.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Public Class frmMachine_setting

    ''' <summary>
    ''' Combo item that shows Text but is matched by Value, so a combo can be given a plain value
    ''' and find the right item.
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

        ''' <summary>
        ''' A string argument is compared with Value, so SelectedItem = "M1" and
        ''' Items.Contains("M1") can find the item whose Value is "M1". A TextToValue is compared by
        ''' its Value. Any other object, such as an Integer, fails the cast and falls back to its
        ''' ToString, so 5 matches an item whose Value is "5".
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean

            If obj Is Nothing Then

                Return False

            ElseIf TypeOf obj Is String Then

                Return obj.ToString = Value

            Else

                Try
                    Return CType(obj, TextToValue).Value = Value
                Catch ex As Exception
                    Return obj.ToString = Value
                End Try
            End If

        End Function

    End Class

    ''' <summary>
    ''' Preselection passed to the constructor; it is only read when the selection lists finish
    ''' loading.
    ''' </summary>
    Dim strSelected_machine As String
    Dim strSelected_part_no As String
    ''' <summary>
    ''' -1 means no part type was preselected. Otherwise it holds the record_no of the part type
    ''' whose part_type_id matched strSelected_part_type_id.
    ''' </summary>
    Dim intSelected_part_type_record_link As Integer = -1
    Dim strSelected_part_type_id As String

    Dim dsMachines As DataSet
    Dim dsParts As DataSet
    Dim dsPart_types As DataSet
    Dim dsProperty_settings As DataSet
    ''' <summary>
    ''' Sorted pivot table the grid is bound to; create_datatable rebuilds it on each load, and the
    ''' OPC worker writes its values into it.
    ''' </summary>
    Dim dtProperty_settings As DataTable

    ''' <summary>
    ''' Distinct machine ids in the order they first appear in the settings data; each one becomes a
    ''' column name in the pivot table.
    ''' </summary>
    Dim lstMachines As List(Of String)

    ''' <summary>
    ''' First raw settings row for each "propertyLink-machineId" key, e.g. "42-M1".
    ''' </summary>
    Dim dictProperty As New Dictionary(Of String, DataRow)
    ''' <summary>
    ''' Live values keyed by property_opc_record_link. The OPC worker fills it and its completion
    ''' handler copies it into the grid table.
    ''' </summary>
    Dim dictOpc_values As New Dictionary(Of Integer, String)

    ''' <summary>
    ''' Criteria used by the last load. Cell colouring and btnUpdate_Click use these values, not the
    ''' current combo selection.
    ''' </summary>
    Dim strSearch_machine_id As String
    Dim strSearch_part_no As String
    Dim intSearch_part_type_id As Integer

    Dim bolTouch_screen As Boolean = False

    Private WithEvents lhLayout_handler As Layout_Handler

    ''' <summary>
    ''' On a touch screen the layout handler's Owner is the user name; otherwise it is the company
    ''' id.
    ''' </summary>
    Public Sub New(Optional ByVal strSelected_machine As String = Nothing, Optional ByVal strSelected_part_no As String = Nothing, Optional ByVal strSelected_part_type_id As String = Nothing, Optional bolTouch_screen As Boolean = False)
        InitializeComponent()
        Me.strSelected_machine = strSelected_machine
        Me.strSelected_part_no = strSelected_part_no
        Me.strSelected_part_type_id = strSelected_part_type_id
        Me.bolTouch_screen = bolTouch_screen
        lhLayout_handler = New Layout_Handler(gcMachine_setting)
        If bolTouch_screen Then
            Me.lhLayout_handler.Owner = usFensavo.Username
        Else
            Me.lhLayout_handler.Owner = StrCompany_id
        End If
        translate_form()
        lhLayout_handler.function_name = "machine_settings_grid"
        lhLayout_handler.custom_overview_menu_name = "table"

    End Sub

    ''' <summary>
    ''' Any exception is swallowed, so labels that cannot be translated keep their designer text.
    ''' </summary>
    Private Sub translate_form()
        Try
            gcSelection.Text = tlFensavo.Tl(480) 'Urval
            lblMachine_id.Text = tlFensavo.Tl(1) 'Maskin
            lblPart_type.Text = tlFensavo.Tl(3646) 'Artikeltyp
            lblPart_no.Text = tlFensavo.Tl(107) 'Artikel
            lblShow_all_machines.Text = tlFensavo.Tl(4976) 'Visa alla maskiner
            btnShow.Text = tlFensavo.Tl(516) 'Visa
            gpMachine_setting_grid.Text = tlFensavo.Tl(4582)
            Me.Text = tlFensavo.Tl(4595) 'Maskininställningar
            btnUpdate.Text = tlFensavo.Tl(169) 'Uppdatera
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and only stores the three DataSets in fields. An exception is
    ''' logged, which leaves any DataSet not yet fetched unset, and the completion handler checks
    ''' each one with ds_is_valid.
    ''' </summary>
    Private Sub bgwLoad_selection_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_selection.DoWork
        Try
            dsMachines = objws.fensavo_get_machine_list_3_0(StrCompany_id, StrCompany_key)
            dsParts = objws.fensavo_get_parts_from_erp(StrCompany_id, StrCompany_key)
            dsPart_types = objws.fensavo_get_part_types(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmMachine_setting - bgwLoad_selection_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after the fetch. It fills the combos, then applies the preselection
    ''' passed to the constructor, and loads the grid by itself only when a part type or part number
    ''' was preselected.
    ''' </summary>
    Private Sub bgwLoad_selection_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_selection.RunWorkerCompleted
        Try
            With ceMachine_id.Properties.Items
                .Clear()
                .BeginUpdate()
                Try
                    If ds_is_valid(dsMachines) Then
                        For Each dr As DataRow In dsMachines.Tables(0).Rows
                            If Not IsDBNull(dr("object_no")) And Not IsDBNull(dr("object_description")) Then
                                .Add(New TextToValue(dr("object_no") & ": " & dr("object_description"), dr("object_no")))
                            End If
                        Next
                    End If
                Finally
                    .EndUpdate()
                End Try
                If Not String.IsNullOrEmpty(strSelected_machine) Then
                    ' The selection matches by Value through TextToValue.Equals. With no
                    ' preselected machine the first machine in the list is chosen.
                    ceMachine_id.SelectedItem = strSelected_machine
                Else
                    ceMachine_id.SelectedIndex = 0
                End If

            End With

            With cePart_no.Properties.Items
                .Clear()
                .BeginUpdate()
                Try
                    ' The "none" item has Value Nothing, so choosing it searches with no part
                    ' number.
                    .Add(New TextToValue("<Ingen>", Nothing))
                    If ds_is_valid(dsParts) Then
                        For Each dr As DataRow In dsParts.Tables(0).Rows
                            If Not IsDBNull(dr("part_no")) And Not IsDBNull(dr("part_description")) Then
                                .Add(New TextToValue(dr("part_no") & ": " & dr("part_description"), dr("part_no")))
                            End If
                        Next
                    End If

                Finally
                    .EndUpdate()
                End Try
                cePart_no.SelectedIndex = 0
            End With

            With cePart_type.Properties.Items
                .Clear()
                .BeginUpdate()
                Try
                    ' Value is a String, so the "none" part type holds "-1".
                    ' load_machine_setting_data converts it back to -1.
                    .Add(New TextToValue("<Ingen>", -1))
                    If ds_is_valid(dsPart_types) Then
                        For Each dr As DataRow In dsPart_types.Tables(0).Rows
                            If Not IsDBNull(dr("part_type_description")) And Not IsDBNull(dr("record_no")) Then
                                .Add(New TextToValue(dr("part_type_description"), dr("record_no")))
                            End If
                        Next
                    End If

                Finally
                    .EndUpdate()
                End Try
                cePart_type.SelectedIndex = 0
            End With

            ' The constructor gets a part_type_id, but the combo values are record_no. This maps
            ' one to the other, and if several rows match, the last one wins.
            If ds_is_valid(dsPart_types) Then
                For Each dr As DataRow In dsPart_types.Tables(0).Rows
                    If Not IsDBNull(dr("part_type_id")) Then
                        If dr("part_type_id").ToString = strSelected_part_type_id Then
                            intSelected_part_type_record_link = dr("record_no")
                        End If
                    End If
                Next

            End If

            If intSelected_part_type_record_link <> -1 Then
                cePart_type.SelectedItem = intSelected_part_type_record_link
            End If
            If Not String.IsNullOrEmpty(strSelected_part_no) Then
                cePart_no.SelectedItem = strSelected_part_no
            End If

            ' A preselected part number that is not in the part list is added as its own item, so
            ' it can still be used as a search value.
            If (cePart_no.SelectedIndex = -1 Or cePart_no.SelectedIndex = 0) And strSelected_part_no <> "" Then

                If Not cePart_no.Properties.Items.Contains(strSelected_part_no) Then
                    cePart_no.Properties.Items.Add(New TextToValue(strSelected_part_no, strSelected_part_no))
                    cePart_no.SelectedItem = strSelected_part_no
                End If

            End If

            If intSelected_part_type_record_link <> -1 OrElse Not String.IsNullOrEmpty(strSelected_part_no) Then
                load_machine_setting_data()
            End If


        Catch ex As Exception
            logg("Exception in frmMachines_setting - bgwLoad_selection_RunWorkerCompleted, message: " & ex.Message)
        Finally
            ' Show is enabled here whether the lists loaded or the handler failed.
            btnShow.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Pivots the raw settings rows, one per machine and property, into one row per property of
    ''' strSearch_machine_id, with a string column per machine holding that machine's
    ''' property_set_value.
    ''' </summary>
    Private Sub create_datatable(ByVal dsData As DataSet)

        Try
            lstMachines = New List(Of String)
            dictProperty.Clear()
            dtProperty_settings = Nothing

            Dim current_row As DataRow
            Dim dtData_table As New DataTable

            dtData_table.Columns.Add("property_record_link", GetType(Integer))
            dtData_table.Columns.Add("property_description", GetType(String))
            dtData_table.Columns.Add("view_order", GetType(Integer))
            dtData_table.Columns.Add("group", GetType(String))
            dtData_table.Columns.Add("group_description", GetType(String))
            dtData_table.Columns.Add("group_order", GetType(Integer))
            dtData_table.Columns.Add("value_priority", GetType(Boolean))
            dtData_table.Columns.Add("new_set_value", GetType(String))
            dtData_table.Columns.Add("opc_now_value", GetType(String))
            dtData_table.Columns.Add("property_opc_record_link", GetType(Integer))
            dtData_table.Columns.Add("machine_property_record_link", GetType(Integer))
            dtData_table.Columns.Add("unit", GetType(String))

            Dim intcol_length As Integer
            ' On invalid data dtProperty_settings stays Nothing and the lists stay empty, because
            ' they were reset above.
            If Not ds_is_valid(dsData) Then Return

            ' First pass: gather the distinct machines and the largest group_order, whose digit
            ' count sets the width of the group key.
            For Each dr As DataRow In dsData.Tables(0).Rows
                If Not IsDBNull(dr("machine_id")) Then
                    If Not lstMachines.Contains(dr("machine_id")) Then
                        lstMachines.Add(dr("machine_id"))
                    End If
                End If
                If Not IsDBNull(dr("group_order")) Then
                    If dr("group_order") > intcol_length Then
                        intcol_length = dr("group_order")
                    End If
                End If
            Next

            ' These cells default to DBNull. A machine that lacks a property keeps DBNull there,
            ' and RowCellStyle paints such cells grey.
            For Each Machine As String In lstMachines
                Dim col As New DataColumn(Machine, GetType(String))
                col.AllowDBNull = True
                col.DefaultValue = DBNull.Value
                dtData_table.Columns.Add(col)
            Next

            ' Only the searched machine creates rows, one per property_record_link, taken from its
            ' first row. Properties that exist only on other machines are not shown.
            Dim dictAdded_property As New Dictionary(Of Integer, Boolean)

            For Each dr As DataRow In dsData.Tables(0).Rows
                If Not IsDBNull(dr("machine_id")) AndAlso dr("machine_id") = strSearch_machine_id Then
                    If Not IsDBNull(dr("property_record_link")) Then
                        Dim intProperty_record_link As Integer = dr("property_record_link")
                        If Not dictAdded_property.ContainsKey(intProperty_record_link) Then

                            dictAdded_property.Add(intProperty_record_link, True)

                            Dim strDescription As String = Nothing
                            ' Each optional column is read in its own Try. A missing column or a
                            ' DBNull that cannot be converted gives the default instead of
                            ' dropping the row.
                            Try
                                strDescription = dr("description")
                            Catch ex As Exception
                                strDescription = ""
                            End Try
                            Dim intView_order As Integer
                            Try
                                intView_order = dr("view_order")
                            Catch ex As Exception
                                intView_order = 0
                            End Try
                            Dim strGroup_desc As String
                            Try
                                strGroup_desc = dr("group_description")
                            Catch ex As Exception
                                strGroup_desc = ""
                            End Try
                            Dim igroup_order As Integer
                            Try
                                igroup_order = dr("group_order")
                            Catch ex As Exception
                                igroup_order = 0
                            End Try
                            Dim bvalue_priority As Integer
                            Try
                                bvalue_priority = dr("value_priority")
                            Catch ex As Exception
                                bvalue_priority = 0
                            End Try
                            Dim intproperty_opc_record_link As Integer
                            Try
                                intproperty_opc_record_link = dr("property_opc_record_link")
                            Catch ex As Exception
                                intproperty_opc_record_link = -1
                            End Try
                            Dim intmachine_property_record_link As Integer
                            Try
                                intmachine_property_record_link = dr("omsmp_record_no")
                            Catch ex As Exception
                                intmachine_property_record_link = -1
                            End Try
                            Dim strUnit As String
                            Try
                                strUnit = dr("unit")
                            Catch ex As Exception
                                strUnit = ""
                            End Try


                            current_row = dtData_table.NewRow
                            current_row("property_record_link") = intProperty_record_link
                            current_row("property_description") = strDescription
                            current_row("view_order") = intView_order
                            current_row("group_description") = strGroup_desc
                            current_row("group_order") = igroup_order
                            ' Any positive value_priority becomes True.
                            current_row("value_priority") = bvalue_priority > 0
                            ' -1 means no OPC link. It is stored as DBNull, so the OPC worker
                            ' skips the row.
                            current_row("property_opc_record_link") = IIf(intproperty_opc_record_link = -1, DBNull.Value, intproperty_opc_record_link)
                            current_row("machine_property_record_link") = intmachine_property_record_link
                            current_row("unit") = strUnit
                            ' Grouping key: group_order formatted by IntegerToString with the
                            ' digit count of the largest group_order (12 gives 2), then ": " and
                            ' the description. CustomDrawGroupRow shows only the part after the
                            ' colon.
                            current_row("group") = IntegerToString(igroup_order, intcol_length.ToString.Length) & ": " & strGroup_desc


                            dtData_table.Rows.Add(current_row)
                        End If

                    End If
                End If
            Next

            ' Second pass: write each machine's set value into the property rows that already
            ' exist. A DBNull set value becomes "", which keeps it apart from a property the
            ' machine lacks.
            For Each sMachine As String In lstMachines
                For Each dr As DataRow In dsData.Tables(0).Rows
                    If Not IsDBNull(dr("machine_id")) AndAlso dr("machine_id") = sMachine Then

                        If Not IsDBNull(dr("property_record_link")) Then

                            Dim intProperty_record_link As Integer = dr("property_record_link")

                            ' When a key repeats, the first row is kept.
                            If Not dictProperty.ContainsKey(intProperty_record_link.ToString & "-" & sMachine) Then

                                dictProperty.Add(intProperty_record_link.ToString & "-" & sMachine, dr)

                            End If

                            Dim sPropery_set_value As String
                            Try
                                sPropery_set_value = IIf(IsDBNull(dr("property_set_value")), "", dr("property_set_value"))
                            Catch ex As Exception
                                sPropery_set_value = Nothing
                            End Try

                            For Each DataRow As DataRow In dtData_table.Rows
                                If DataRow("property_record_link") = intProperty_record_link Then
                                    DataRow(sMachine) = sPropery_set_value
                                End If
                            Next

                        End If
                    End If
                Next dr
            Next sMachine

            ' Sorting through a DataView and copying it with ToTable gives the bound table a fixed
            ' row order.
            Dim dvProperty_settings As New DataView(dtData_table)
            dvProperty_settings.Sort = "group_order, group_description, view_order, property_description"
            dtProperty_settings = dvProperty_settings.ToTable

        Catch ex As Exception
            logg("Exception in frmMachine_setting - create_datatable, message: " & ex.Message)
        End Try
    End Sub

    Private Sub frmMachine_setting_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            ' Started after the form is shown. Show stays disabled until the completion handler
            ' has run.
            If Not bgwLoad_selection.IsBusy Then bgwLoad_selection.RunWorkerAsync()

            If bolTouch_screen Then
                ' Touch-screen rows use a 15 pt font.
                gvMachine_setting.Appearance.Row.Font = New Font(gvMachine_setting.Appearance.Row.Font.FontFamily, 15.0, gvMachine_setting.Appearance.Row.Font.Style)
            End If

        Catch ex As Exception
            logg("Exception in frmMachine_setting - Shown, message: " & ex.Message)
        End Try
    End Sub

    Private Sub frmMachine_setting_Load(sender As Object, e As EventArgs) Handles Me.Load
        CenterForm(Me, Me.Owner)
    End Sub

    Private Sub btnShow_Click(sender As Object, e As EventArgs) Handles btnShow.Click
        Try

            load_machine_setting_data()
            ' The layout is restored after the columns have been set up, so a saved layout
            ' overrides the visibility set in load_machine_setting_data.
            restore_xml_settings(gcMachine_setting, lhLayout_handler)
        Catch ex As Exception
            logg("Exception in frmMachine_setting - btnShow_Click, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Reads the combos into the strSearch_* fields, fetches the settings, rebuilds the grid, and
    ''' starts an OPC value refresh.
    ''' </summary>
    Private Sub load_machine_setting_data()
        Try
            Try
                ' If no TextToValue is selected, .Value or the cast throws and the machine becomes
                ' "".
                strSearch_machine_id = CType(ceMachine_id.SelectedItem, TextToValue).Value
            Catch ex As Exception
                strSearch_machine_id = ""
            End Try

            Try
                ' When the part combo holds typed text rather than an item, the typed text is used
                ' as the part number.
                strSearch_part_no = CType(cePart_no.SelectedItem, TextToValue).Value
            Catch ex As Exception
                Try
                    strSearch_part_no = cePart_no.Text
                Catch ex1 As Exception
                    strSearch_part_no = ""
                End Try
            End Try

            Try
                ' The string Value is converted to Integer; the "none" item gives -1.
                intSearch_part_type_id = CType(cePart_type.SelectedItem, TextToValue).Value
            Catch ex As Exception
                intSearch_part_type_id = -1
            End Try

            Dim bolShow_all_machines As Boolean
            Try
                bolShow_all_machines = cbxShow_all_machines.Checked
            Catch ex As Exception
                bolShow_all_machines = False
            End Try

            Dim dsData As DataSet = objws.fensavo_get_machine_settings_machine_view(StrCompany_id, StrCompany_key, strSearch_machine_id, intSearch_part_type_id, strSearch_part_no, bolShow_all_machines)

            ' The data source is cleared and the columns removed so the grid builds its columns
            ' again from the new table, because the machine columns change with each query.
            gcMachine_setting.DataSource = Nothing
            gvMachine_setting.Columns.Clear()

            If ds_is_valid(dsData) Then

                create_datatable(dsData)
                gcMachine_setting.DataSource = dtProperty_settings

                ' Every column is hidden first; only the columns placed below are shown. On a
                ' touch screen new_set_value is read-only and is filled through RowCellClick
                ' instead.
                For Each col As GridColumn In gvMachine_setting.Columns
                    col.Visible = False
                    If col.FieldName = "new_set_value" Then
                        If Not bolTouch_screen Then
                            col.OptionsColumn.AllowEdit = True
                        Else
                            col.OptionsColumn.AllowEdit = False
                        End If

                    Else
                        col.OptionsColumn.AllowEdit = False
                    End If
                Next

                gvMachine_setting.Columns("property_description").VisibleIndex = 1
                gvMachine_setting.Columns("property_description").Caption = tlFensavo.Tl(4583) 'Inställning

                ' The searched machine's column comes right after the description.
                gvMachine_setting.Columns(strSearch_machine_id).VisibleIndex = 2
                gvMachine_setting.Columns("new_set_value").VisibleIndex = 3
                gvMachine_setting.Columns("new_set_value").Caption = tlFensavo.Tl(2163) 'Nytt värde
                gvMachine_setting.Columns("group").Caption = tlFensavo.Tl(905) 'Grupp

                gvMachine_setting.Columns("opc_now_value").VisibleIndex = 4
                gvMachine_setting.Columns("opc_now_value").Caption = tlFensavo.Tl(4977) 'Aktuellt värde
                gvMachine_setting.Columns("unit").Caption = tlFensavo.Tl(906) 'Enhet
                gvMachine_setting.Columns("unit").VisibleIndex = 5
                ' Each other machine is added after the last visible column, in lstMachines order.
                ' The searched machine is already visible, so it is skipped.
                For Each machine As String In lstMachines
                    If Not gvMachine_setting.Columns(machine) Is Nothing AndAlso Not gvMachine_setting.Columns(machine).Visible Then

                        gvMachine_setting.Columns(machine).VisibleIndex = gvMachine_setting.VisibleColumns.Count

                    End If

                Next

                gvMachine_setting.BeginSort()
                gvMachine_setting.ClearSorting()
                gvMachine_setting.Columns("view_order").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                gvMachine_setting.Columns("view_order").SortIndex = 0
                gvMachine_setting.Columns("property_description").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                gvMachine_setting.Columns("property_description").SortIndex = 1
                ' Rows are grouped by the group key, and inside each group they are sorted by
                ' view_order and then by description.
                gvMachine_setting.Columns("group").GroupIndex = 0
                gvMachine_setting.EndSort()
                gvMachine_setting.ExpandAllGroups()

                load_opc_values()
            End If

        Catch ex As Exception
            logg("Exception in frmMachine_setting - load_machine_setting_data, message: " & ex.Message)
        End Try
    End Sub

    Private Sub load_opc_values()
        ' The worker reads a copy, so it never walks the table the grid is bound to. While a
        ' refresh is running the call does nothing.
        If Not bgwLoad_opc_values.IsBusy Then bgwLoad_opc_values.RunWorkerAsync(If(dtProperty_settings Is Nothing, Nothing, dtProperty_settings.Copy()))
    End Sub

    ''' <summary>
    ''' Yellow marks a row where the searched machine's set value and the live value are both
    ''' non-empty and differ, ignoring case: "ON" and "on" match, while "10" and "10.0" are marked.
    ''' </summary>
    Private Sub gvMachine_setting_part_type_property_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles gvMachine_setting.RowCellStyle
        Try
            Dim g As GridView = sender
            Select Case e.Column.FieldName
                Case strSearch_machine_id
                    If Not IsDBNull(e.CellValue) AndAlso Not String.IsNullOrEmpty(e.CellValue) AndAlso _
                        Not IsDBNull(gvMachine_setting.GetRowCellValue(e.RowHandle, "opc_now_value")) AndAlso _
                        Not String.IsNullOrEmpty(gvMachine_setting.GetRowCellValue(e.RowHandle, "opc_now_value")) AndAlso _
                        e.CellValue.ToString.ToLower <> gvMachine_setting.GetRowCellValue(e.RowHandle, "opc_now_value").ToString.ToLower Then
                        e.Appearance.BackColor = Color.Yellow
                    End If

                Case "opc_now_value"
                    If Not IsDBNull(e.CellValue) AndAlso Not String.IsNullOrEmpty(e.CellValue) AndAlso _
                        Not IsDBNull(gvMachine_setting.GetRowCellValue(e.RowHandle, strSearch_machine_id)) AndAlso _
                        Not String.IsNullOrEmpty(gvMachine_setting.GetRowCellValue(e.RowHandle, strSearch_machine_id)) AndAlso _
                        e.CellValue.ToString.ToLower <> gvMachine_setting.GetRowCellValue(e.RowHandle, strSearch_machine_id).ToString.ToLower Then
                        e.Appearance.BackColor = Color.Yellow
                    End If

                ' The other machines' columns are grey where they hold no value.
                Case Else
                    If Not lstMachines Is Nothing AndAlso lstMachines.Contains(e.Column.FieldName) AndAlso IsDBNull(e.CellValue) Then
                        e.Appearance.BackColor = Color.Gray
                    End If
            End Select

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - gvMachine_setting_part_type_property_RowCellStyle, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Makes one web-service call per row that has an OPC link and keeps the first non-empty value
    ''' for each link. Empty or failed reads are left out, so the grid keeps the value it already
    ''' shows for those rows.
    ''' </summary>
    Private Sub bgwLoad_opc_values_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_opc_values.DoWork
        Try
            dictOpc_values.Clear()
            For Each DataRow As DataRow In CType(e.Argument, DataTable).Rows
                If Not IsDBNull(DataRow("property_opc_record_link")) AndAlso Not IsDBNull("property_record_link") Then
                    Dim intProperty_opc_record_link As Integer = DataRow("property_opc_record_link")
                    Dim intProperty_record_link As Integer = DataRow("property_record_link")

                    Dim strValue As String
                    Try
                        strValue = objws.fensavo_get_opc_last_process_value_by_record_no(StrCompany_id, StrCompany_key, intProperty_opc_record_link)
                    Catch ex As Exception
                        strValue = Nothing
                    End Try
                    If Not String.IsNullOrEmpty(strValue) AndAlso Not dictOpc_values.ContainsKey(intProperty_opc_record_link) Then
                        dictOpc_values.Add(intProperty_opc_record_link, strValue)

                    End If
                End If

            Next
        Catch ex As Exception
            logg("Exception in frmMachine_setting - bgwLoad_opc_values_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' On the UI thread, copies each live value into every row with the same OPC link, between
    ''' BeginInit and EndInit on the view.
    ''' </summary>
    Private Sub bgwLoad_opc_values_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_opc_values.RunWorkerCompleted
        Try
            gvMachine_setting.BeginInit()
            For Each kvp_key_value As KeyValuePair(Of Integer, String) In dictOpc_values
                For Each DataRow As DataRow In dtProperty_settings.Rows
                    If Not IsDBNull(DataRow("property_opc_record_link")) AndAlso DataRow("property_opc_record_link") = kvp_key_value.Key Then
                        DataRow("opc_now_value") = kvp_key_value.Value

                    End If
                Next
            Next
            gvMachine_setting.EndInit()

        Catch ex As Exception
            logg("Exception in frmMachine_setting - bgwLoad_opc_values_RunWorkerCompleted, message: " & ex.Message)
        Finally
            ' Re-enabling the timer here, even after an error, keeps the refresh cycle going: a
            ' tick disables the timer and starts the worker, and this handler turns it back on.
            tmrLoad_opc_values.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Sends one row for each property with a non-empty new value. Each row is tagged with the
    ''' machine, part and part type of the last load, not with the current combo selection.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try

            Dim dtData As New DataTable("send_data")

            dtData.Columns.Add("property_set_value", GetType(String))
            dtData.Columns.Add("machine_id", GetType(String))
            dtData.Columns.Add("part_no", GetType(String))
            dtData.Columns.Add("part_type_record_link", GetType(Integer))
            dtData.Columns.Add("value_priority", GetType(Boolean))
            dtData.Columns.Add("machine_property_record_link", GetType(Integer))

            Dim new_row As DataRow

            For Each DataRow As DataRow In dtProperty_settings.Rows

                If Not IsDBNull(DataRow("new_set_value")) AndAlso Not String.IsNullOrEmpty(DataRow("new_set_value")) Then

                    new_row = dtData.NewRow
                    new_row("property_set_value") = DataRow("new_set_value")
                    new_row("machine_id") = strSearch_machine_id
                    new_row("part_no") = strSearch_part_no
                    new_row("part_type_record_link") = intSearch_part_type_id
                    new_row("value_priority") = DataRow("value_priority")
                    new_row("machine_property_record_link") = DataRow("machine_property_record_link")
                    dtData.Rows.Add(new_row)
                End If

            Next

            ' When no new value was entered the user is asked to enter one, and nothing is sent.
            If dtData.Rows.Count = 0 Then

                MsgBox("Var god ange vilket nytt värde som ska sättas.", MsgBoxStyle.Information, "Uppdatera")
            ElseIf objws.fensavo_update_machine_setting_part_type_property_from_machine_view(StrCompany_id, StrCompany_key, dtData) Then

                ' After a successful update the combos are set back to the searched values and the
                ' grid is reloaded. This rebuilds the table, so the entered new values are
                ' cleared.
                cePart_no.SelectedItem = strSearch_part_no
                cePart_type.SelectedItem = intSearch_part_type_id
                ceMachine_id.SelectedItem = strSearch_machine_id

                load_machine_setting_data()

            Else
                MsgBox("Misslyckades med att uppdatera datan.", MsgBoxStyle.Exclamation, "Uppdatera")
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_setting - btnUpdate_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Group rows show only the text after the colon of the group key: "03: Heating" shows
    ''' "Heating", and "03: " shows the no-group text. A key with no colon makes the Split index
    ''' throw, and the raw key is shown.
    ''' </summary>
    Private Sub gvMachine_setting_CustomDrawGroupRow(sender As Object, e As RowObjectCustomDrawEventArgs) Handles gvMachine_setting.CustomDrawGroupRow
        Try
            Dim sGroup_name As Object = gvMachine_setting.GetGroupRowValue(e.RowHandle)
            Dim info As GridGroupRowInfo = e.Info
            If info.Column.FieldName = "group" Then

                Dim sText As String = sGroup_name.ToString
                Try
                    If String.IsNullOrEmpty(sText.Split(":"c)(1).Trim) Then

                        info.GroupText = "<Ingen grupp>"

                    Else
                        info.GroupText = sText.Split(":"c)(1).Trim
                    End If
                Catch ex As Exception
                    info.GroupText = sText
                End Try


            End If
        Catch ex As Exception
            logg("Exception in frmMachine_setting - gvMachine_setting_CustomDrawGroupRow, message: " & ex.Message)
        End Try
    End Sub

    Private Sub tmrLoad_opc_values_Tick(sender As Object, e As EventArgs) Handles tmrLoad_opc_values.Tick
        Try
            ' The timer is disabled before the refresh starts, so ticks do not pile up while the
            ' worker runs. If a refresh is already busy, the running worker's completion turns the
            ' timer back on.
            tmrLoad_opc_values.Enabled = False
            load_opc_values()
        Catch ex As Exception
            logg("Exception in frmMachine_setting - tmrLoad_opc_values_Tick, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' On a touch screen, clicking new_set_value opens the on-screen keyboard, because the column
    ''' is not editable there.
    ''' </summary>
    Private Sub gvMachine_setting_RowCellClick(sender As Object, e As RowCellClickEventArgs) Handles gvMachine_setting.RowCellClick
        Dim strDescription As String
        Dim strNew_value As String
        Dim strMachine As String
        Dim strUnit As String

        Try
            If bolTouch_screen AndAlso e.Column.FieldName = "new_set_value" Then

                Try
                    ' strMachine holds a value, not a machine id. The keyboard is given the cell's
                    ' current new value or, when that is empty, the searched machine's set value.
                    strMachine = e.CellValue
                Catch ex As Exception
                    strMachine = ""
                End Try

                If String.IsNullOrEmpty(strMachine) Then

                    Try
                        strMachine = gvMachine_setting.GetRowCellValue(e.RowHandle, strSearch_machine_id)
                    Catch ex As Exception
                        strMachine = ""
                    End Try
                End If

                Try
                    strDescription = gvMachine_setting.GetRowCellValue(e.RowHandle, "property_description")
                Catch ex As Exception
                    strDescription = ""
                End Try

                Try
                    strUnit = gvMachine_setting.GetRowCellValue(e.RowHandle, "unit")
                Catch ex As Exception
                    strUnit = ""
                End Try

                Dim frmkeyboard As New frmKeyboard

                Call frmkeyboard.show_input_form(strNew_value, "tabpInput_long_text", tlFensavo, , , 10, "Fensavo", "Ange nytt värde för " & strDescription & " (" & strUnit & ")", , , , , , , strMachine)

                ' Whatever strNew_value holds after show_input_form returns is written into the
                ' cell.
                gvMachine_setting.SetRowCellValue(e.RowHandle, e.Column, strNew_value)

                ' Marks the click as handled so the grid does no further processing of it.
                e.Handled = True

            End If

        Catch ex As Exception
            logg("Exception in frmMachine_setting - gvMachine_setting_RowCellClick, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the handler's settings, then restores the grid from the overview XML file if it
    ''' exists. Otherwise it hides every column of the first view and opens the column customization
    ''' window so the user can pick columns.
    ''' </summary>
    Public Sub restore_xml_settings(ByRef gcTable As DevExpress.XtraGrid.GridControl, ByRef lhLayout_handler As Layout_Handler)

        Try

            If Not gcTable Is Nothing AndAlso Not lhLayout_handler Is Nothing Then
                lhLayout_handler.load_settings()

            End If
            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)

            Else
                Dim gvOrder_view As GridView = gcTable.ViewCollection(0)

                For Each c As GridColumn In gvOrder_view.Columns
                    c.Visible = False
                Next
                gvOrder_view.ShowCustomization()

            End If
        Catch ex As Exception
            logg("Errors occurred in frmPart_setting - load_xml_settings message : " & ex.Message)
        End Try

    End Sub

End Class
