' Shows property settings for a part next to the same settings on other parts, and sends new
' values back through the web service object. Loading runs in two stages. A background worker
' first fetches parts and part types, and its completion handler fills both combo boxes and can
' preselect a part and load it at once. After that, load_part_setting_data calls the service and
' passes the result to create_datatable, which pivots it into one row per property and one column
' per part number, and the result is bound to the grid. The search values and pivot table saved by
' that load are what btnUpdate_Click sends and what the grid handlers read.
Imports DevExpress.Data
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Public Class frmPart_setting

    ''' <summary>
    ''' Part number given to the constructor; when it is set, the load completion handler selects it
    ''' and loads the grid right away.
    ''' </summary>
    Private strSelected_part_no As String
    ''' <summary>
    ''' Part type id given to the constructor, matched as text against each part type's part_type_id
    ''' to find that type's record_no.
    ''' </summary>
    Private strSelected_part_type_id As String
    ''' <summary>
    ''' record_no of the part type matching strSelected_part_type_id, or -1 when no type matched; if
    ''' several match, the last one wins.
    ''' </summary>
    Dim intSelected_part_type_record_link As Integer = -1
    Dim dsParts As DataSet
    Dim dsPart_types As DataSet
    Dim dsProperty_settings As DataSet
    ''' <summary>
    ''' Sorted pivot table built by create_datatable; it is the grid's data source and the rows
    ''' btnUpdate_Click reads edited values from.
    ''' </summary>
    Dim dtProperty_settings As DataTable
    ''' <summary>
    ''' Distinct part numbers from the last load, in first-seen order; each one is also the name of
    ''' a column in dtProperty_settings.
    ''' </summary>
    Dim lstParts As List(Of String)
    ''' <summary>
    ''' Source row of each property per part, keyed "property-link-part", e.g. link 12 and part
    ''' "A100" give "12-A100".
    ''' </summary>
    Dim dictProperty As New Dictionary(Of String, DataRow)
    Dim dictOpc_values As New Dictionary(Of Integer, String)
    ''' <summary>
    ''' Part number saved at load time; updates are sent for this part, not for whatever the combo
    ''' box shows later.
    ''' </summary>
    Dim strSearch_part_no As String
    ''' <summary>
    ''' Part type record number saved at load time, -1 when none was chosen or the selection could
    ''' not be read.
    ''' </summary>
    Dim intSearch_part_type_id As Integer
    ''' <summary>
    ''' Touch-screen mode: larger row font, and values are entered through an on-screen keyboard
    ''' instead of in-cell editing.
    ''' </summary>
    Dim bolTouch_screen As Boolean = False
    Private WithEvents lhLayout_handler As Layout_Handler
    Public Sub New(Optional strSelected_part_no As String = Nothing, Optional strSelected_part_type_id As String = Nothing, Optional bolTouch_screen As Boolean = False)

        ' This call is required by the designer.
        InitializeComponent()
        Me.strSelected_part_no = strSelected_part_no
        Me.strSelected_part_type_id = strSelected_part_type_id
        Me.bolTouch_screen = bolTouch_screen
        ' Add any initialization after the InitializeComponent() call.
        lhLayout_handler = New Layout_Handler(gcPart_setting)
        ' The layout handler's Owner is the user name in touch mode and the company id otherwise.
        If bolTouch_screen Then
            lhLayout_handler.Owner = usFensavo.Username
        Else
            lhLayout_handler.Owner = StrCompany_id
        End If
        lhLayout_handler.function_name = "part_settings_grid"
        lhLayout_handler.custom_overview_menu_name = "table"
        translate_form()
    End Sub

    ''' <summary>
    ''' Takes the form captions from the translation lookup; if one lookup throws, the rest keep
    ''' their designer text and the error is logged.
    ''' </summary>
    Private Sub translate_form()
        Try
            Me.Text = tlFensavo.Tl(4572)
            lblPart_no.Text = tlFensavo.Tl(107)
            gcSelection.Text = tlFensavo.Tl(480)
            lblShow_all_parts.Text = tlFensavo.Tl(4581)
            lblPart_type.Text = tlFensavo.Tl(3646)
            btnShow.Text = tlFensavo.Tl(516)
            gpMachine_setting_grid.Text = tlFensavo.Tl(4582)
            btnUpdate.Text = tlFensavo.Tl(169)
        Catch ex As Exception
            logg("Exception in frmPart_setting - translate_form, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and only fetches the two datasets; the controls are filled in
    ''' RunWorkerCompleted. If a call fails, the error is logged and the dataset stays unset, so
    ''' later code checks it with ds_is_valid.
    ''' </summary>
    Private Sub bgwLoad_selection_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_selection.DoWork

        Try
            dsParts = objws.fensavo_get_parts_from_erp(StrCompany_id, StrCompany_key)
            dsPart_types = objws.fensavo_get_part_types(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmMachine_setting - bgwLoad_selection_DoWork, message: " + ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs on the UI thread once both fetches finish. It fills the combo boxes, applies any
    ''' preselection from the constructor and, in the Finally block, enables btnShow even when
    ''' something failed.
    ''' </summary>
    Private Sub bgwLoad_selection_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_selection.RunWorkerCompleted
        Try

            With cePart_no.Properties.Items
                .Clear()
                .BeginUpdate()
                Try

                    If ds_is_valid(dsParts) Then
                        For Each dr As DataRow In dsParts.Tables(0).Rows
                            ' A part is listed only when both its number and description are
                            ' present; the item shows "number: description" and holds the number
                            ' as its Value.
                            If Not IsDBNull(dr("part_no")) And Not IsDBNull(dr("part_description")) Then
                                .Add(New TextToValue(dr("part_no") & ": " & dr("part_description"), dr("part_no")))
                            End If
                        Next
                    End If
                Finally
                    .EndUpdate()
                End Try
            End With

            cePart_no.SelectedIndex = 0

            With cePart_type.Properties.Items
                .Clear()

                .BeginUpdate()

                Try
                    ' The first entry "<Ingen>" has value -1, which is the part type the service
                    ' receives when no real type is chosen.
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

            End With

            cePart_type.SelectedIndex = 0

            ' Finds the record_no of the part type whose part_type_id equals the id given to the
            ' constructor, so that type can be selected.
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
                ' Setting SelectedItem to a raw number depends on TextToValue.Equals, which
                ' compares the number's text with each item's Value.
                cePart_type.SelectedItem = intSelected_part_type_record_link
            End If

            ' With a preselected part the grid loads at once; unlike btnShow_Click, no saved
            ' layout is restored on this path.
            If Not String.IsNullOrEmpty(strSelected_part_no) Then
                cePart_no.SelectedItem = strSelected_part_no
                load_part_setting_data()
            End If

        Catch ex As Exception
            logg("Exception in frmMachines_setting - bgwLoad_selection_RunWorkerCompleted, message: " + ex.Message)
        Finally
            btnShow.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Builds the grid table. Rows are the properties of the searched part, and each part in the
    ''' result gets a string column holding its value for that property. The table is rebuilt from
    ''' scratch on every load, and the sorted copy goes into dtProperty_settings.
    ''' </summary>
    Private Sub create_datatable(dsData As DataSet)

        Try
            lstParts = New List(Of String)
            dictProperty.Clear()
            ' Cleared before the validity check, so an invalid dataset leaves no table from the
            ' previous load.
            dtProperty_settings = Nothing

            Dim dtSettings As New DataTable
            dtSettings.Columns.Add("property_record_link", GetType(Integer))
            dtSettings.Columns.Add("property_description", GetType(String))
            dtSettings.Columns.Add("view_order", GetType(Integer))
            dtSettings.Columns.Add("group", GetType(String))
            dtSettings.Columns.Add("group_description", GetType(String))
            dtSettings.Columns.Add("group_order", GetType(Integer))
            dtSettings.Columns.Add("value_priority", GetType(Boolean))
            dtSettings.Columns.Add("new_set_value", GetType(String))
            dtSettings.Columns.Add("property_opc_record_link", GetType(Integer))
            dtSettings.Columns.Add("part_property_record_link", GetType(Integer))
            dtSettings.Columns.Add("unit", GetType(String))


            If Not ds_is_valid(dsData) Then
                Exit Sub
            End If

            ' Finds the distinct part numbers; each becomes a nullable column whose default is
            ' DBNull, meaning that part lacks the property.
            For Each dr As DataRow In dsData.Tables(0).Rows

                If Not IsDBNull(dr("part_no")) Then
                    If Not lstParts.Contains(dr("part_no")) Then
                        lstParts.Add(dr("part_no"))
                    End If
                End If

            Next

            For Each strPart As String In lstParts
                Dim dc As New DataColumn(strPart, GetType(String))
                dc.AllowDBNull = True
                dc.DefaultValue = DBNull.Value
                dtSettings.Columns.Add(dc)
            Next

            Dim dictProperty_record_link As New Dictionary(Of Integer, Boolean)

            ' Only records of the searched part create rows, one per property_record_link. A
            ' second record for the same property is skipped, so the first one sets the row's
            ' metadata.
            For Each drMatched As DataRow In dsData.Tables(0).Rows
                If Not IsDBNull(drMatched("part_no")) Then
                    If drMatched("part_no") = strSearch_part_no Then
                        If Not IsDBNull(drMatched("property_record_link")) Then
                            Dim intProperty_record_link As Integer = drMatched("property_record_link")

                            If Not dictProperty_record_link.ContainsKey(intProperty_record_link) Then
                                dictProperty_record_link.Add(intProperty_record_link, True)
                                Dim strDescription As String

                                ' Each optional field is read in its own Try, so a missing column
                                ' or a DBNull that cannot be cast falls back to a default and does
                                ' not drop the row.
                                Try
                                    strDescription = drMatched("description")
                                Catch ex As Exception
                                    strDescription = ""
                                End Try

                                Dim intView_order As Integer
                                Try
                                    intView_order = drMatched("view_order")
                                Catch ex As Exception
                                    intView_order = 0
                                End Try

                                Dim strGroup_description As String
                                Try
                                    strGroup_description = drMatched("group_description")
                                Catch ex As Exception
                                    strGroup_description = ""
                                End Try

                                Dim intGroup_order As Integer
                                Try
                                    intGroup_order = drMatched("group_order")
                                Catch ex As Exception
                                    intGroup_order = 0
                                End Try


                                ' Read as an Integer and stored as value_priority > 0, e.g. 1
                                ' gives True and 0 gives False.
                                Dim bolValue_priority As Integer
                                Try
                                    bolValue_priority = drMatched("value_priority")
                                Catch ex As Exception
                                    bolValue_priority = 0
                                End Try

                                Dim intProperty_opc_record_link As Integer
                                Try
                                    intProperty_opc_record_link = drMatched("property_opc_record_link")
                                Catch ex As Exception
                                    intProperty_opc_record_link = -1
                                End Try

                                Dim intPart_property_record_link As Integer
                                Try
                                    ' The part-specific property record id comes from the
                                    ' omsmp_record_no column; -1 when it cannot be read.
                                    intPart_property_record_link = drMatched("omsmp_record_no")
                                Catch ex As Exception
                                    intPart_property_record_link = -1
                                End Try

                                Dim strUnit As String
                                Try
                                    strUnit = drMatched("unit")
                                Catch ex As Exception
                                    strUnit = ""
                                End Try

                                Dim drNew As DataRow = dtSettings.NewRow
                                drNew("property_record_link") = intProperty_record_link
                                drNew("property_description") = strDescription
                                drNew("view_order") = intView_order
                                drNew("group_description") = strGroup_description
                                drNew("group_order") = intGroup_order
                                drNew("value_priority") = bolValue_priority > 0
                                ' -1 marks a missing record link and is stored as DBNull, not as
                                ' -1.
                                drNew("property_opc_record_link") = IIf(intProperty_opc_record_link = -1, DBNull.Value, intProperty_opc_record_link)
                                drNew("part_property_record_link") = intPart_property_record_link
                                drNew("unit") = strUnit
                                ' Grouping key "order: description", with the order padded to
                                ' 10 digits so the keys sort as text in numeric order, e.g. 3 and
                                ' "Temperatur" give "0000000003: Temperatur"; CustomDrawGroupRow
                                ' shows only the part after the colon.
                                drNew("group") = IntegerToString(intGroup_order, 10) & ": " & strGroup_description
                                dtSettings.Rows.Add(drNew)

                            End If
                        End If
                    End If
                End If
            Next

            ' Fills each part's column. Every record of that part writes its value into each
            ' settings row with the same property_record_link. A property the searched part lacks
            ' has no row, so other parts' values for it do not appear.
            For Each strPart In lstParts
                For Each drMatched As DataRow In dsData.Tables(0).Rows
                    If Not IsDBNull(drMatched("part_no")) Then
                        If drMatched("part_no") = strPart Then
                            If Not IsDBNull(drMatched("property_record_link")) Then

                                Dim intProperty_record_link As Integer = drMatched("property_record_link")

                                Dim strDictionary_key As String = intProperty_record_link.ToString & "-" & strPart

                                If Not dictProperty.ContainsKey(strDictionary_key) Then
                                    dictProperty.Add(strDictionary_key, drMatched)
                                End If

                                Dim strProperty_set_value As String

                                Try
                                    ' A DBNull value becomes an empty string. The cell then
                                    ' differs from DBNull, which means the part does not have the
                                    ' property at all and is painted gray.
                                    strProperty_set_value = IIf(IsDBNull(drMatched("property_set_value")), "", drMatched("property_set_value"))
                                Catch ex As Exception
                                    strProperty_set_value = Nothing
                                End Try

                                For Each drPart_setting As DataRow In dtSettings.Rows
                                    If drPart_setting("property_record_link") = intProperty_record_link Then
                                        drPart_setting(strPart) = strProperty_set_value
                                    End If
                                Next

                            End If
                        End If
                    End If
                Next
            Next

            ' Sorts by group order, group description, view order and description, and copies the
            ' result with ToTable so the bound table keeps this row order.
            Dim dvParts As New DataView(dtSettings)
            dvParts.Sort = "group_order, group_description, view_order, property_description"
            dtProperty_settings = dvParts.ToTable
        Catch ex As Exception
            logg("Exception in frmMachine_setting - create_datatable, message: " + ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Starts the background load only when the worker is idle, so a second Shown event cannot
    ''' start another run.
    ''' </summary>
    Private Sub frmMachine_setting_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            If Not bgwLoad_selection.IsBusy Then
                bgwLoad_selection.RunWorkerAsync()
            End If

            If bolTouch_screen Then
                ' In touch mode only the row font size changes, to 15; the family and style stay
                ' the same.
                gvPart_setting.Appearance.Row.Font = New Font(gvPart_setting.Appearance.Row.Font.FontFamily, 15, gvPart_setting.Appearance.Row.Font.Style)
            End If

        Catch ex As Exception
            logg("Exception in frmMachine_setting - Shown, message: " + ex.Message)
        End Try
    End Sub

    Private Sub frmMachine_setting_Load(sender As Object, e As EventArgs) Handles Me.Load
        CenterForm(Me, Owner)
    End Sub

    Private Sub btnShow_Click(sender As Object, e As EventArgs) Handles btnShow.Click
        Try
            load_part_setting_data()
            ' Runs after the grid is rebuilt, so a saved layout file overrides the column
            ' visibility set by load_part_setting_data.
            restore_xml_settings(gcPart_setting, lhLayout_handler)
        Catch ex As Exception
            logg("Exception in frmMachine_setting - btnShow_Click, message: " + ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Reads the current selections into the search fields, asks the service for the settings,
    ''' rebuilds the pivot table and sets up the grid columns, sorting and grouping.
    ''' </summary>
    Private Sub load_part_setting_data()


        Try
            Dim bolShow_all_parts As Boolean = False
            Try
                ' A typed value that matches no item leaves SelectedItem not a TextToValue, so the
                ' cast or .Value throws and the typed text is used as the part number.
                strSearch_part_no = CType(cePart_no.SelectedItem, TextToValue).Value
            Catch ex As Exception
                Try
                    strSearch_part_no = cePart_no.Text
                Catch ex2 As Exception
                    strSearch_part_no = ""
                End Try
            End Try
            Try
                ' The item's string Value converts to Integer here, e.g. "<Ingen>" gives -1.
                intSearch_part_type_id = CType(cePart_type.SelectedItem, TextToValue).Value
            Catch ex As Exception
                intSearch_part_type_id = -1
            End Try

            bolShow_all_parts = ceShow_all_parts.Checked

            Dim dsData As DataSet = objws.fensavo_get_part_settings_machine_view(StrCompany_id, StrCompany_key, intSearch_part_type_id, strSearch_part_no, bolShow_all_parts)

            ' Unbinds and clears the columns first, so the grid builds new columns from the new
            ' table, whose part columns change with each search.
            gcPart_setting.DataSource = Nothing
            gvPart_setting.Columns.Clear()

            If ds_is_valid(dsData) Then
                create_datatable(dsData)
                gcPart_setting.DataSource = dtProperty_settings

                ' Hides every column and locks editing. new_set_value is editable only outside
                ' touch mode, where RowCellClick opens the keyboard instead.
                For Each gColumn As GridColumn In gvPart_setting.Columns
                    gColumn.Visible = False

                    If gColumn.FieldName = "new_set_value" Then
                        If Not bolTouch_screen Then
                            gColumn.OptionsColumn.AllowEdit = True
                        Else
                            gColumn.OptionsColumn.AllowEdit = False
                        End If
                    Else
                        gColumn.OptionsColumn.AllowEdit = False
                    End If
                Next

                ' Giving a VisibleIndex shows the column, so only description, the searched part's
                ' values, new value and unit are shown in this order.
                gvPart_setting.Columns("property_description").VisibleIndex = 1
                gvPart_setting.Columns("property_description").Caption = "Egenskap"
                gvPart_setting.Columns(strSearch_part_no).VisibleIndex = 2
                gvPart_setting.Columns("new_set_value").VisibleIndex = 3
                gvPart_setting.Columns("new_set_value").Caption = "Nytt värde"
                gvPart_setting.Columns("group").Caption = "Grupp"
                gvPart_setting.Columns("unit").Caption = "Enhet"
                gvPart_setting.Columns("unit").VisibleIndex = 5

                ' Adds the other parts' columns after the visible ones; the searched part's column
                ' is already visible and is skipped.
                For Each strPart As String In lstParts
                    If Not gvPart_setting.Columns(strPart) Is Nothing Then
                        If Not gvPart_setting.Columns(strPart).Visible Then
                            gvPart_setting.Columns(strPart).VisibleIndex = gvPart_setting.VisibleColumns.Count
                        End If
                    End If
                Next

                ' Rows are sorted by view_order and description inside each group. Because the
                ' group key starts with the zero-padded group order, groups appear in group_order
                ' order.
                gvPart_setting.BeginSort()
                gvPart_setting.ClearSorting()
                gvPart_setting.Columns("view_order").SortOrder = ColumnSortOrder.Ascending
                gvPart_setting.Columns("view_order").SortIndex = 0
                gvPart_setting.Columns("property_description").SortOrder = ColumnSortOrder.Ascending
                gvPart_setting.Columns("property_description").SortIndex = 1
                gvPart_setting.Columns("group").GroupIndex = 0
                gvPart_setting.EndSort()
                gvPart_setting.ExpandAllGroups()
            End If

        Catch ex As Exception
            logg("Exception in frmMachine_setting - load_machine_setting_data, message: " + ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Paints a part column's cell gray when the part has no record for that row's property,
    ''' meaning the cell is still DBNull.
    ''' </summary>
    Private Sub gvMachine_setting_part_type_property_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles gvPart_setting.RowCellStyle
        Try
            Dim view As GridView = CType(sender, GridView)

            If Not lstParts Is Nothing Then
                If lstParts.Contains(e.Column.FieldName) Then
                    If IsDBNull(e.CellValue) Then
                        e.Appearance.BackColor = Color.Gray
                    End If
                End If
            End If


        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - gvMachine_setting_part_type_property_RowCellStyle, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Collects each row with a non-empty new value and sends it with the part and part type saved
    ''' at load time. If no row was edited, it shows a message and does not call the service.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click

        Try
            Dim dtSend As New DataTable("send_data")
            dtSend.Columns.Add("property_set_value", GetType(String))
            dtSend.Columns.Add("part_no", GetType(String))
            dtSend.Columns.Add("part_type_record_link", GetType(Integer))
            dtSend.Columns.Add("value_priority", GetType(Boolean))
            dtSend.Columns.Add("part_property_record_link", GetType(Integer))

            For Each dr As DataRow In dtProperty_settings.Rows
                If Not IsDBNull(dr("new_set_value")) Then
                    If Not String.IsNullOrEmpty(dr("new_set_value")) Then
                        Dim drSend As DataRow = dtSend.NewRow()
                        drSend("property_set_value") = dr("new_set_value")
                        drSend("part_no") = strSearch_part_no
                        drSend("part_type_record_link") = intSearch_part_type_id
                        drSend("value_priority") = dr("value_priority")
                        ' Identifies the searched part's own property record, taken from its
                        ' omsmp_record_no during the load.
                        drSend("part_property_record_link") = dr("part_property_record_link")
                        dtSend.Rows.Add(drSend)
                    End If
                End If
            Next

            If dtSend.Rows.Count = 0 Then
                MsgBox("Var god ange vilket nytt värde som ska sättas.", vbInformation, "Uppdatera")
                Exit Sub
            End If

            ' On success it selects the loaded part and type again and reloads. The rebuilt table
            ' shows the stored values and empties every new-value cell.
            If objws.fensavo_update_part_setting_part_type_property_from_part_view_16_1_121(StrCompany_id, StrCompany_key, dtSend, usFensavo.Username) Then
                cePart_no.SelectedItem = strSearch_part_no
                cePart_type.SelectedItem = intSearch_part_type_id
                load_part_setting_data()
            Else
                MsgBox("Misslyckades med att uppdatera datan.", MsgBoxStyle.Exclamation, "Uppdatera")
            End If

        Catch ex As Exception
            logg("Exception in frmMachine_setting - btnUpdate_Click, message: " + ex.Message)
        End Try

    End Sub

    Private Sub gvMachine_setting_CustomDrawGroupRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectCustomDrawEventArgs) Handles gvPart_setting.CustomDrawGroupRow
        Try
            Dim objGroup_value = gvPart_setting.GetGroupRowValue(e.RowHandle)
            Dim info = CType(e.Info, DevExpress.XtraGrid.Views.Grid.ViewInfo.GridGroupRowInfo)
            ' Only grouping by the group column gets custom text; any other grouping keeps the
            ' grid's default text.
            If info.Column.FieldName = "group" Then
                Dim strGroup_value As String = objGroup_value.ToString

                Try
                    ' Shows the text after the colon of the grouping key, e.g. "...: Temperatur"
                    ' shows "Temperatur" and an empty description shows "<Ingen grupp>". A key
                    ' without a colon is shown as it is.
                    If String.IsNullOrEmpty(strGroup_value.Split(":")(1).Trim) Then
                        info.GroupText = "<Ingen grupp>"
                    Else
                        info.GroupText = strGroup_value.Split(":")(1).Trim
                    End If
                Catch ex As Exception
                    info.GroupText = strGroup_value
                End Try

            End If
        Catch ex As Exception
            logg("Exceptino in frmMachine_setting - gvMachine_setting_CustomDrawGroupRow, message: " + ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Touch mode only: a click on a new-value cell opens the on-screen keyboard and writes its
    ''' result into that cell.
    ''' </summary>
    Private Sub gvPart_setting_RowCellClick(sender As Object, e As RowCellClickEventArgs) Handles gvPart_setting.RowCellClick
        Try
            If bolTouch_screen Then
                If e.Column.FieldName = "new_set_value" Then

                    Dim strInput_text As String
                    Try
                        strInput_text = e.CellValue
                    Catch ex As Exception
                        strInput_text = ""
                    End Try

                    ' When no new value has been entered yet, the keyboard starts with the
                    ' searched part's current value for this property.
                    If String.IsNullOrEmpty(strInput_text) Then
                        Try
                            strInput_text = gvPart_setting.GetRowCellValue(e.RowHandle, strSearch_part_no)
                        Catch ex As Exception
                            strInput_text = ""
                        End Try
                    End If

                    Dim strProperty_description As String
                    Try
                        strProperty_description = gvPart_setting.GetRowCellValue(e.RowHandle, "property_description")
                    Catch ex As Exception
                        strProperty_description = ""
                    End Try

                    Dim strUnit As String
                    Try
                        strUnit = gvPart_setting.GetRowCellValue(e.RowHandle, "unit")
                    Catch ex As Exception
                        strUnit = ""
                    End Try

                    Dim strReturn_value As String = Nothing
                    Dim frmKeyboard As New frmKeyboard
                    ' The prompt includes the property description and unit. Whatever
                    ' show_input_form leaves in strReturn_value is written into the cell,
                    ' including Nothing.
                    frmKeyboard.show_input_form(strReturn_value, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 10, "Fensavo", "Ange nytt värde för " & strProperty_description & " (" & strUnit & ")", 0, 0, Nothing, "", Nothing, Nothing, strInput_text, False, False, Nothing, Nothing, False, False, False, 0, "", False)
                    gvPart_setting.SetRowCellValue(e.RowHandle, e.Column, strReturn_value)
                    ' Marks the click handled so the grid skips its default processing for this
                    ' cell.
                    e.Handled = True
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmPart_setting - gvPart_setting_RowCellClick, message: " + ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Loads the handler's settings, then restores the grid layout from the user's overview file if
    ''' it exists. If the file is missing, all columns are hidden and the customization window opens
    ''' so the user can choose columns.
    ''' </summary>
    Public Sub restore_xml_settings(ByRef gcTable As GridControl, ByRef lhLayout_handler As Layout_Handler)

        Try

            ' The handler's load_settings runs only when both the grid and the handler are given;
            ' the file check below runs either way.
            If Not gcTable Is Nothing AndAlso Not lhLayout_handler Is Nothing Then
                lhLayout_handler.load_settings()
            End If

            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                Dim gvTable As GridView = gcTable.ViewCollection(0)
                For Each column As GridColumn In gvTable.Columns
                    column.Visible = False
                Next

                gvTable.ShowCustomization()
            End If

        Catch ex As Exception
            logg("Errors occurred in frmPart_setting - load_xml_settings message : " & ex.Message)
        End Try

    End Sub

    Private Sub lblPart_no_Click(sender As Object, e As EventArgs) Handles lblPart_no.Click

    End Sub

    Private Sub gpMachine_setting_grid_Paint(sender As Object, e As PaintEventArgs) Handles gpMachine_setting_grid.Paint

    End Sub

    Private Sub gvPart_setting_ShowingEditor(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles gvPart_setting.ShowingEditor

    End Sub

    ''' <summary>
    ''' Combo box item pairing display text with a string value; ToString gives the text the editor
    ''' shows.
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
        ''' A string matches when it equals Value. Any other object is cast to TextToValue and its
        ''' Value compared; if the cast fails, its text is compared, e.g. the integer 5 matches
        ''' Value "5".
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            If obj Is Nothing Then
                Return False
            End If

            If TypeOf obj Is String Then
                Return obj.ToString = Me.Value
            Else
                Try
                    Return CType(obj, TextToValue).Value = Me.Value
                Catch ex As Exception
                    Return obj.ToString = Me.Value
                End Try
            End If
        End Function
    End Class
End Class
