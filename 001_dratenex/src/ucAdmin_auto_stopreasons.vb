' Maintains the rules that set a stop reason automatically. A grid lists the rules, and an editor
' panel of single-choice combos, checked combos and time editors creates, edits, updates and
' deletes them through objwsAdmin. Load fills the combos: some synchronously, and department,
' zone, category and calendar through BackgroundWorkers whose completed handlers fill the
' controls. The public load_grid_data, which Load does not call, fetches the rules and restores
' the layout once. It then fetches each rule's condition set, caches it by link id and rewrites
' that row's columns as comma-joined values. Edit reads the cache back into the checked combos,
' and Create and Update validate the form and send a condition table built from the checked items.
Imports DevExpress.Utils

Public Class ucAdmin_auto_stopreasons

    ''' <summary>
    ''' Replaced on every load_grid_data call. Its first table is the grid's data source, so the
    ''' joined values written by load_multiselections_to_grid land in this table.
    ''' </summary>
    Dim dsData_source As New DataSet

    ''' <summary>
    ''' Must have load_translation called before use, which Load does first. It supplies the grid
    ''' column captions, the rule_applied display text and the single apply-rule item.
    ''' </summary>
    Dim ttTranslate As New Translate_Tables
    ''' <summary>
    ''' Bound to gcAuto_stopreasons in New. load_grid_data calls load_settings only on the first
    ''' pass through its layout branch.
    ''' </summary>
    Private WithEvents lhLayout_handler As Layout_Handler

    ''' <summary>
    ''' Holds -1 when no rule is chosen. Edit sets it from the row's record_no and Update sends it
    ''' to the service and resets it to -1 on success. Create ignores it, so a create always adds a
    ''' new rule even while one is being edited.
    ''' </summary>
    Dim selected_record_no As Integer = -1
    ''' <summary>
    ''' Holds -1 when nothing is chosen or the chosen row's link is null. Edit uses it both as the
    ''' dictMultiConditions key and as the value Update sends, so the two must stay in step.
    ''' </summary>
    Dim selected_multi_select_link As Integer = -1

    ''' <summary>
    ''' These three are assigned on worker threads by the DoWork handlers and read on the UI thread
    ''' by the matching RunWorkerCompleted handlers, so the UI must not rely on them while a worker
    ''' is running.
    ''' </summary>
    Dim dsListDep As New DataSet
    Dim dsListZone As New DataSet
    Dim dsListCat As New DataSet
    ''' <summary>
    ''' Unlike its siblings it is not instantiated, so it stays Nothing until bgwCalendar assigns
    ''' it.
    ''' </summary>
    Dim dsCalendar As DataSet

    ''' <summary>
    ''' True until the first load_grid_data has applied the saved or default layout. Later reloads
    ''' skip that branch, so the user's current column arrangement survives refreshes after create,
    ''' update and delete.
    ''' </summary>
    Dim load_layot_settings As Boolean = True

    ' Dictionary för att spara multivalda värden per rad
    Dim dictMultiConditions As New Dictionary(Of Integer, DataSet)

    ''' <summary>
    ''' The layout handler is created after InitializeComponent because it needs the grid control to
    ''' exist. Owner, function_name and custom_overview_menu_name together key the stored layout per
    ''' user and per screen.
    ''' </summary>
    Sub New()
        InitializeComponent()
        Me.lhLayout_handler = New Layout_Handler(Me.gcAuto_stopreasons)

        'init the value we will use to save and read settings for a particular layout
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "admin_auto_stopreasons"
        lhLayout_handler.custom_overview_menu_name = "admin_auto_stopreasons"

    End Sub

    ''' <summary>
    ''' Sets label and button captions from translation ids. An exception is swallowed, so the
    ''' controls not yet reached keep their designer text.
    ''' </summary>
    Private Sub translate_form()
        Try

            lblHeader.Text = tlFensavo.Tl(4547)
            lblMachine_id.Text = tlFensavo.Tl(1)
            lblSet_stopreason.Text = tlFensavo.Tl(3300)
            lblWhen_stopreason.Text = tlFensavo.Tl(4548)
            lblVerify_from_time.Text = tlFensavo.Tl(4549)
            lblVerify_to_time.Text = tlFensavo.Tl(4550)
            lblApply_rule.Text = tlFensavo.Tl(4551)
            lblCalendar.Text = tlFensavo.Tl(18)
            lblCategory.Text = tlFensavo.Tl(332)
            lblDepartment.Text = tlFensavo.Tl(2)
            lblZone.Text = tlFensavo.Tl(331)
            lblDayofWeek.Text = tlFensavo.Tl(4599)

            'buttons
            btnDelete.Text = tlFensavo.Tl(281)
            btnEdit.Text = tlFensavo.Tl(506)
            btnUpdate.Text = tlFensavo.Tl(169)
            btnCreate.Text = tlFensavo.Tl(515)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The translation table is loaded first because load_apply_rule and the grid captions use
    ''' ttTranslate. The first four loaders run on the UI thread. The last four start workers and
    ''' return at once, so their combos fill later, and an Edit before they finish finds no items to
    ''' check there.
    ''' </summary>
    Private Sub ucAdmin_auto_stopreasons_Load(sender As Object, e As EventArgs) Handles Me.Load
        ttTranslate.load_translation()

        translate_form()
        load_set_stopreasons()
        load_when_stopreasons()
        load_machine_list()
        load_apply_rule()
        load_department()
        load_zone()
        load_category()
        load_calendar()
        load_dayofweek()

    End Sub

    ''' <summary>
    ''' Each item's value is a fixed English key, not the display text, and getMulti_conditions
    ''' stores that key as the weekday condition. Edit matches saved rules against these keys, so
    ''' renaming one stops old rules from re-checking. The catch-all here uses the key "all" rather
    ''' than the "0" used by the other checked combos.
    ''' </summary>
    Private Sub load_dayofweek()
        Try
            ' Clearing first keeps a repeated call from duplicating the entries.
            ccbWeekday.Properties.Items.Clear()
            ccbWeekday.Properties.Items.Add(New TextToValue("all", "<" & tlFensavo.Tl(570) & ">"))
            ccbWeekday.Properties.Items.Add(New TextToValue("monday", tlFensavo.Tl(1837)))
            ccbWeekday.Properties.Items.Add(New TextToValue("tuesday", tlFensavo.Tl(1838)))
            ccbWeekday.Properties.Items.Add(New TextToValue("wednesday", tlFensavo.Tl(1839)))
            ccbWeekday.Properties.Items.Add(New TextToValue("thursday", tlFensavo.Tl(1840)))
            ccbWeekday.Properties.Items.Add(New TextToValue("friday", tlFensavo.Tl(1841)))
            ccbWeekday.Properties.Items.Add(New TextToValue("saturday", tlFensavo.Tl(1842)))
            ccbWeekday.Properties.Items.Add(New TextToValue("sunday", tlFensavo.Tl(1843)))
            ccbWeekday.Properties.Items.Add(New TextToValue("monday-friday", tlFensavo.Tl(4601)))
            ccbWeekday.Properties.Items.Add(New TextToValue("saturday-sunday", tlFensavo.Tl(4602)))

        Catch ex As Exception
            logg("Errors occurred in ucAdmin_auto_stopreasons, load_dayofweek, message : " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' BackgroundWorker.RunWorkerAsync throws InvalidOperationException while the worker is busy,
    ''' so a second call during loading is ignored instead.
    ''' </summary>
    Private Sub load_department()
        If Not bgwLoad_department.IsBusy Then
            bgwLoad_department.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Same guard as load_department; the zone list arrives in bgwLoad_zone_RunWorkerCompleted.
    ''' </summary>
    Private Sub load_zone()
        If Not bgwLoad_Zone.IsBusy Then
            bgwLoad_Zone.RunWorkerAsync()
        End If

    End Sub

    ''' <summary>
    ''' Same guard; the category list arrives in bgwLoad_category_RunWorkerCompleted.
    ''' </summary>
    Private Sub load_category()
        If Not bgwLoad_category.IsBusy Then
            bgwLoad_category.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Same guard; the calendar list arrives in bgwload_calendar_RunWorkerCompleted.
    ''' </summary>
    Private Sub load_calendar()
        If Not bgwLoad_calendar.IsBusy Then
            bgwLoad_calendar.RunWorkerAsync()
        End If
    End Sub



    ''' <summary>
    ''' Runs synchronously on the UI thread. Each machine item has object_no as its value and
    ''' "object_no:object_description" as its label, so object_no 12 with description Press gives
    ''' the value 12 and the label "12:Press".
    ''' </summary>
    Private Sub load_machine_list()
        Dim ds_tmp As New DataSet
        Try

            ' The result is not checked before Tables(0) is read. If that read throws, the list
            ' keeps only the catch-all item added just before, and the error is logged.
            ds_tmp = objwsAdmin.fensavo_get_machine_list_3_0_1(StrCompany_id, StrCompany_key, "")
            ccbMachine.Properties.Items.Clear()
            ' The "0" entry is the catch-all, and the grid shows a machine_id of "0" with
            ' translated text in CustomColumnDisplayText.
            ccbMachine.Properties.Items.Add(New TextToValue("0", "<" & tlFensavo.Tl(570) & ">"))
            For Each row As DataRow In ds_tmp.Tables(0).Rows
                ccbMachine.Properties.Items.Add(New TextToValue(row("object_no"), row("object_no") & ":" & row("object_description")))
            Next

        Catch ex As Exception
            logg("Errors occurred in ucAdmin_auto_stopreasons, load_machine_list, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Steps: fetch the rules, bind them, apply the layout once, hide and caption columns, expand
    ''' multi-select conditions into the rows, then size the columns. Create, Update and Delete call
    ''' it again after a change. Any exception is logged and ends the method, so later steps such as
    ''' the condition expansion are skipped.
    ''' </summary>
    Public Sub load_grid_data()
        Dim gvTmp As DevExpress.XtraGrid.Views.Grid.GridView

        Try
            logg("ucAdmin_auto_stopreasons, load_data to grid 0")
            dsData_source = objwsAdmin.fensavo_get_automatic_stopreasons_16_1_97(StrCompany_id, StrCompany_key)
            logg("ucAdmin_auto_stopreasons, load_data to grid 1")
            ' An invalid result unbinds the grid instead of keeping stale rows.
            If ds_is_valid(dsData_source) Then
                gcAuto_stopreasons.DataSource = dsData_source.Tables(0)
            Else
                gcAuto_stopreasons.DataSource = Nothing
            End If


            logg("ucAdmin_auto_stopreasons, load_data to grid 2")

            If load_layot_settings Then
                logg("ucAdmin_auto_stopreasons, load_data to grid 3")

                lhLayout_handler.load_settings()
                logg("ucAdmin_auto_stopreasons, load_data to grid 4")

                ' A saved layout file overrides all column state. Without one, the three helper
                ' columns are hidden as the default arrangement.
                If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                    gcAuto_stopreasons.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
                    logg("ucAdmin_auto_stopreasons, load_data to grid 5")
                Else

                    logg("ucAdmin_auto_stopreasons, load_data to grid 6")

                    gvAuto_stopreasons.Columns("multi_select_condition_link").Visible = False
                    gvAuto_stopreasons.Columns("object_description").Visible = False
                    gvAuto_stopreasons.Columns("when_stopreason_description").Visible = False

                    logg("ucAdmin_auto_stopreasons, load_data to grid 7")

                End If

                ' Cleared inside the branch so the layout is applied only once per control
                ' instance.
                load_layot_settings = False
            End If

            logg("ucAdmin_auto_stopreasons, load_data to grid 8")

            ' This loop runs on every reload and after the layout restore. record_no and
            ' company_id therefore stay hidden even if a saved layout shows them, and captions
            ' always come from ttTranslate by field name.
            gvTmp = gcAuto_stopreasons.ViewCollection(0)
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvTmp.Columns
                If col.Name = "colrecord_no" Then col.Visible = False
                If col.Name = "colcompany_id" Then col.Visible = False
                col.Caption = ttTranslate.translate(col.FieldName)
            Next

            logg("ucAdmin_auto_stopreasons, load_data to grid 9")
            ' Must come after the DataSource assignment because it walks the view's rows. It must
            ' also come before BestFitColumns so the widths fit the joined texts.
            load_multiselections_to_grid()
            logg("ucAdmin_auto_stopreasons, load_data to grid 10")
            ' BestFitColumns sizes each column to its content. Turning off ColumnAutoWidth then
            ' keeps those widths instead of stretching them to fill the grid, so a wide table
            ' scrolls horizontally.
            gvAuto_stopreasons.BestFitColumns()
            gvAuto_stopreasons.OptionsView.ColumnAutoWidth = False
            logg("ucAdmin_auto_stopreasons, load_data to grid 11")


        Catch ex As Exception
            logg("Errors occurred in ucAdmin_auto_stopreasons, load_grid_data, message : " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Makes one service call per row that has a positive link. Only the first dataset for a link
    ''' id is cached, but each row is rewritten from its own fresh result. The cache is rebuilt from
    ''' scratch on every grid load, and btnEdit depends on it being current.
    ''' </summary>
    Private Sub load_multiselections_to_grid()
        Try
            dictMultiConditions.Clear()

            For i = 0 To gvAuto_stopreasons.DataRowCount - 1
                Dim dr As DataRow = gvAuto_stopreasons.GetDataRow(i)

                Dim dsCondition As DataSet
                ' A null link becomes 0, and 0 or less means the rule has no condition set. Such
                ' rows keep their own single values, which btnEdit's fallback branch reads.
                Dim multi_select_condition_link As Integer = IIf(IsDBNull(dr("multi_select_condition_link")), 0, dr("multi_select_condition_link"))

                If multi_select_condition_link > 0 Then
                    dsCondition = objwsAdmin.fensavo_get_condition(StrCompany_id, StrCompany_key, multi_select_condition_link)
                    If Not dictMultiConditions.ContainsKey(multi_select_condition_link) Then
                        dictMultiConditions.Add(multi_select_condition_link, dsCondition)

                    End If
                Else
                    dsCondition = Nothing
                End If

                ' dsCondition is Nothing for rows without a link, so only linked rows are
                ' rewritten.
                If ds_is_valid(dsCondition) Then
                    'We have multiselected values for this record, now we "translate" them to oneliners we can show in the grid
                    'machine_id, department, category, zones, dayofweek, when_stopreason,

                    Dim idx_machine As Integer = 0
                    Dim idx_when_stop_reason As Integer = 0
                    Dim idx_department As Integer = 0
                    Dim idx_category As Integer = 0
                    Dim idx_zone As Integer = 0
                    Dim idx_calendar As Integer = 0
                    Dim idx_dayofweek As Integer = 0

                    'Variabel for the grid
                    Dim txt_machine As String = ""
                    Dim txt_when_stop_reason As String = ""
                    Dim txt_department As String = ""
                    Dim txt_category As String = ""
                    Dim txt_zone As String = ""
                    Dim txt_calendar As String = ""
                    Dim txt_dayofweek As String = ""

                    Dim tag As String
                    Dim value_1 As String

                    ' Values sharing a tag are joined with ", " in row order. For example, rows
                    ' machine_id 12, machine_id 15 and weekday monday give machine_id "12, 15" and
                    ' day_of_week "monday", and tags with no rows give "". Tags not listed in the
                    ' Select are ignored.
                    For Each dr_condition As DataRow In dsCondition.Tables(0).Rows
                        tag = IIf(IsDBNull(dr_condition("tag")), "", dr_condition("tag"))
                        value_1 = IIf(IsDBNull(dr_condition("value_1")), "", dr_condition("value_1"))

                        Select Case tag
                            Case "machine_id"
                                If Not txt_machine = "" Then txt_machine &= ", "
                                txt_machine &= value_1
                                idx_machine += 1
                            Case "department"
                                If Not txt_department = "" Then txt_department &= ", "
                                txt_department &= value_1
                                idx_department += 1
                            Case "category"
                                If Not txt_category = "" Then txt_category &= ", "
                                txt_category &= value_1
                                idx_category += 1
                            Case "zone"
                                If Not txt_zone = "" Then txt_zone &= ", "
                                txt_zone &= value_1
                                idx_zone += 1
                            Case "calendar"
                                If Not txt_calendar = "" Then txt_calendar &= ", "
                                txt_calendar &= value_1
                                idx_calendar += 1
                            Case "weekday"
                                If Not txt_dayofweek = "" Then txt_dayofweek &= ", "
                                txt_dayofweek &= value_1
                                idx_dayofweek += 1
                            Case "when_stop_reason"
                                If Not txt_when_stop_reason = "" Then txt_when_stop_reason &= ", "
                                txt_when_stop_reason &= value_1
                                idx_when_stop_reason += 1

                        End Select
                    Next

                    'update grid
                    dr("machine_id") = txt_machine
                    ' The two description columns are blanked because a joined list has no single
                    ' description, and CustomColumnDisplayText then shows placeholder text for
                    ' them. Note the tag-to-column mapping: the "zone" tag fills "zones" and the
                    ' "weekday" tag fills "day_of_week". These writes change only the local table;
                    ' nothing here sends them back to the service.
                    dr("object_description") = ""
                    dr("when_stopreason_description") = ""
                    dr("department") = txt_department
                    dr("category") = txt_category
                    dr("zones") = txt_zone
                    dr("day_of_week") = txt_dayofweek
                    dr("when_stop_reason") = txt_when_stop_reason

                End If
            Next

        Catch ex As Exception
            logg("Errors occurred in ucAdmin_auto_stopreasons, load_multiselections_to_grid, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the times to midnight, removes the apply-rule selection and unchecks every checked
    ''' combo. It does not touch cmbSet_stopreason or the selected_record_no and
    ''' selected_multi_select_link fields.
    ''' </summary>
    Private Sub clear_form()
        Try

            ' The editors receive the string "00:00:00" as their Time value.
            teVerify_from_time.Time = "00:00:00"
            teVerify_to_time.Time = "00:00:00"
            cmbApply_rule.SelectedIndex = -1

            'Clear checked elements in checkbox
            clear_checked_comboboxes()
        Catch ex As Exception
            logg("Errors occurred in ucAdmin_auto_stopreasons, clear_form, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unchecks every item in all seven checked combos. btnEdit calls it before applying a rule so
    ''' that checks from a previously edited rule do not carry over.
    ''' </summary>
    Private Sub clear_checked_comboboxes()

        For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbMachine.Properties.Items
            it.CheckState = CheckState.Unchecked
        Next

        For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbDepartment.Properties.Items
            it.CheckState = CheckState.Unchecked
        Next

        For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbCategory.Properties.Items
            it.CheckState = CheckState.Unchecked
        Next

        For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbZone.Properties.Items
            it.CheckState = CheckState.Unchecked
        Next

        For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbCalendar.Properties.Items
            it.CheckState = CheckState.Unchecked
        Next

        For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbWeekday.Properties.Items
            it.CheckState = CheckState.Unchecked
        Next

        For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbWhen_stop_reason.Properties.Items
            it.CheckState = CheckState.Unchecked
        Next
    End Sub

    ''' <summary>
    ''' Only the first selected row is used. The confirmation is asked before checking that a row
    ''' exists, so a user with no selection still confirms and then gets the no-selection message.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Dim row_select As DataRow = If(gvAuto_stopreasons.GetSelectedRows().Length > 0, Me.gvAuto_stopreasons.GetDataRow(gvAuto_stopreasons.GetSelectedRows(0)), Nothing)
        Try

            If MsgBox(tlFensavo.Tl(4563), MsgBoxStyle.YesNo, StrApp) = MsgBoxResult.No Then
                Exit Sub
            End If

            If Not row_select Is Nothing Then

                ' A null record_no becomes -1, which skips the service call. The link is reset
                ' because a deleted rule cannot be updated afterwards, though selected_record_no
                ' keeps the deleted number.
                selected_record_no = IIf(IsDBNull(row_select("record_no")), -1, row_select("record_no"))
                selected_multi_select_link = -1

                If selected_record_no <> -1 Then
                    Dim deleted As Boolean

                    'Try to delete
                    deleted = objwsAdmin.fensavo_delete_automatic_stopreasons(StrCompany_id, StrCompany_key, selected_record_no)
                    If Not deleted Then
                        MsgBox(tlFensavo.Tl(4553), MsgBoxStyle.Exclamation, StrApp)
                    End If

                End If
            Else
                MsgBox(tlFensavo.Tl(4552), MsgBoxStyle.Information, StrApp)
            End If

            ' Runs whether or not a row was selected and whether or not the delete succeeded, so
            ' the editor is emptied and the grid refreshed in every confirmed case.
            clear_form()

            load_grid_data()
        Catch ex As Exception
            logg("Errors occurred in ucAdmin_auto_stopreasons, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the selected rule into the editor and records its record_no and link for a later
    ''' Update, with no service call. Conditions come from the dictMultiConditions cache built by
    ''' the last grid load. Rules without a cached set fall back to the row's single column values.
    ''' </summary>
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Dim row_select As DataRow = If(gvAuto_stopreasons.GetSelectedRows().Length > 0, Me.gvAuto_stopreasons.GetDataRow(gvAuto_stopreasons.GetSelectedRows(0)), Nothing)

        Dim ds As DataSet

        Try
            If Not row_select Is Nothing Then
                ' find_item_by_value returns the list's own TextToValue so the combo shows the
                ' proper label. A null code becomes "", and an unknown code is assigned as the raw
                ' key.
                cmbSet_stopreason.SelectedItem = find_item_by_value(cmbSet_stopreason.Properties.Items, IIf(IsDBNull(row_select("set_stop_reason")), "", row_select("set_stop_reason")))
                ' A null time is handed to the editor as "".
                teVerify_from_time.Time = IIf(IsDBNull(row_select("verify_from_time")), "", row_select("verify_from_time"))
                teVerify_to_time.Time = IIf(IsDBNull(row_select("verify_to_time")), "", row_select("verify_to_time"))

                cmbApply_rule.SelectedItem = find_item_by_value(cmbApply_rule.Properties.Items, IIf(IsDBNull(row_select("rule_applied")), "", row_select("rule_applied")))

                ' Read without a DBNull check, unlike the neighbouring fields.
                selected_record_no = row_select("record_no")
                selected_multi_select_link = IIf(IsDBNull(row_select("multi_select_condition_link")), -1, row_select("multi_select_condition_link"))

                clear_checked_comboboxes()

                ' When the link is not cached, for example -1 for a null link, ds is never
                ' assigned and the legacy branch below runs.
                If dictMultiConditions.ContainsKey(selected_multi_select_link) Then ds = dictMultiConditions.Item(selected_multi_select_link)

                If ds_is_valid(ds) Then

                    ' Each condition row checks the items whose value equals value_1 in the combo
                    ' chosen by its tag. Several rows with one tag check several items, and tags
                    ' not listed are ignored.
                    For Each dr As DataRow In ds.Tables(0).Rows
                        Dim tag As String = IIf(IsDBNull(dr("tag")), "", dr("tag"))
                        Dim value_1 As String = IIf(IsDBNull(dr("value_1")), "", dr("value_1"))

                        Select Case tag
                            Case "machine_id"
                                For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbMachine.Properties.Items
                                    ' Every item added by this control wraps a TextToValue, so the
                                    ' TryCast finds one here.
                                    If TryCast(it.Value, TextToValue).value = value_1 Then
                                        it.CheckState = CheckState.Checked
                                    End If
                                Next

                            Case "department"
                                For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbDepartment.Properties.Items
                                    If TryCast(it.Value, TextToValue).value = value_1 Then
                                        it.CheckState = CheckState.Checked
                                    End If
                                Next

                            Case "category"
                                For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbCategory.Properties.Items
                                    If TryCast(it.Value, TextToValue).value = value_1 Then
                                        it.CheckState = CheckState.Checked
                                    End If
                                Next

                            Case "zone"
                                For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbZone.Properties.Items
                                    If TryCast(it.Value, TextToValue).value = value_1 Then
                                        it.CheckState = CheckState.Checked
                                    End If
                                Next

                            Case "calendar"
                                For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbCalendar.Properties.Items
                                    If TryCast(it.Value, TextToValue).value = value_1 Then
                                        it.CheckState = CheckState.Checked
                                    End If
                                Next

                            Case "weekday"
                                For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbWeekday.Properties.Items
                                    If TryCast(it.Value, TextToValue).value = value_1 Then
                                        it.CheckState = CheckState.Checked
                                    End If
                                Next

                            Case "when_stop_reason"
                                For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbWhen_stop_reason.Properties.Items
                                    If TryCast(it.Value, TextToValue).value = value_1 Then
                                        it.CheckState = CheckState.Checked
                                    End If
                                Next


                        End Select
                    Next

                Else
                    'old
                    For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbMachine.Properties.Items
                        ' Handles rules saved without a condition set, where each column holds one
                        ' value. For rows that have a link, the grid columns were overwritten with
                        ' joined lists such as "12, 15", so those rows must be restored from the
                        ' cache and not from these columns.
                        If TryCast(it.Value, TextToValue).value = IIf(IsDBNull(row_select("machine_id")), "", row_select("machine_id")) Then
                            it.CheckState = CheckState.Checked
                        End If
                    Next

                    For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbDepartment.Properties.Items
                        If TryCast(it.Value, TextToValue).value = IIf(IsDBNull(row_select("department")), "", row_select("department")) Then
                            it.CheckState = CheckState.Checked
                        End If
                    Next

                    For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbCategory.Properties.Items
                        If TryCast(it.Value, TextToValue).value = IIf(IsDBNull(row_select("category")), "", row_select("category")) Then
                            it.CheckState = CheckState.Checked
                        End If
                    Next

                    For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbZone.Properties.Items
                        If TryCast(it.Value, TextToValue).value = IIf(IsDBNull(row_select("zones")), "", row_select("zones")) Then
                            it.CheckState = CheckState.Checked
                        End If
                    Next

                    For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbCalendar.Properties.Items
                        If TryCast(it.Value, TextToValue).value = IIf(IsDBNull(row_select("calendar")), "", row_select("calendar")) Then
                            it.CheckState = CheckState.Checked
                        End If
                    Next

                    For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbWeekday.Properties.Items
                        If TryCast(it.Value, TextToValue).value = IIf(IsDBNull(row_select("day_of_week")), "", row_select("day_of_week")) Then
                            it.CheckState = CheckState.Checked
                        End If
                    Next

                    For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbWhen_stop_reason.Properties.Items
                        If TryCast(it.Value, TextToValue).value = IIf(IsDBNull(row_select("when_stop_reason")), "", row_select("when_stop_reason")) Then
                            it.CheckState = CheckState.Checked
                        End If
                    Next

                End If
            Else
                ' Shown when no grid row is selected. The editor is left unchanged.
                MsgBox(tlFensavo.Tl(4554), MsgBoxStyle.Information, StrApp)
            End If

        Catch ex As Exception
            logg("Errors occurred in ucAdmin_auto_stopreasons, btnEdit_Click, message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Returns the TextToValue item whose value equals key, or key itself when no item matches.
    ''' </summary>
    Private Function find_item_by_value(items As System.Collections.IEnumerable, key As Object) As Object
        ' Items that are not TextToValue are skipped. The first match by value wins.
        For Each item As Object In items
            Dim ttv As TextToValue = TryCast(item, TextToValue)
            If ttv IsNot Nothing AndAlso ttv.value = key Then Return ttv
        Next
        ' Returning the key instead of Nothing means callers assign a raw value to SelectedItem
        ' when the code is not in the list.
        Return key
    End Function

    ''' <summary>
    ''' Builds a new rule from the editor and asks the service to create it. On failure the editor
    ''' keeps its contents so the user can retry. On success it is cleared and the grid reloaded,
    ''' which also refreshes the condition cache.
    ''' </summary>
    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        Dim set_stop_reason As String = ""
        Dim apply_rule As String = ""
        Dim verify_from_time As String = ""
        Dim verify_to_time As String = ""
        Dim ds_condition As DataSet
        Try
            If Not verify_data() Then
                Exit Sub
            End If

            Try
                ' If nothing is selected, or SelectedItem holds a raw key from find_item_by_value,
                ' the TryCast gives Nothing. The .value access then throws, and the handler sends
                ' "".
                set_stop_reason = TryCast(cmbSet_stopreason.SelectedItem, TextToValue).value
            Catch ex As Exception
                set_stop_reason = ""
            End Try
            Try
                apply_rule = TryCast(cmbApply_rule.SelectedItem, TextToValue).value
            Catch ex As Exception
                apply_rule = ""
            End Try

            ' The editors' Text strings are sent, not their Time values, so the service receives
            ' the text as the editors display it.
            verify_from_time = teVerify_from_time.Text
            verify_to_time = teVerify_to_time.Text

            ' One row per checked item across the seven checked combos, with the tag naming its
            ' combo.
            ds_condition = getMulti_conditions()


            Dim created As Boolean = objwsAdmin.fensavo_create_auto_stopreasons_16_1_97(StrCompany_id, StrCompany_key, set_stop_reason, verify_from_time, verify_to_time, apply_rule, ds_condition)

            If Not created Then
                MsgBox(tlFensavo.Tl(4553), MsgBoxStyle.Exclamation, StrApp)
            Else
                clear_form()
                load_grid_data()
            End If

        Catch ex As Exception
            logg("Errors occurred in ucAdmin_auto_stopreasons, btnCreate_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Checks in a fixed order and shows only the first problem: machine, set stop reason, when
    ''' stop reason, the two times, apply rule, and then department, category, zone, weekday and
    ''' calendar together. A checked catch-all item counts as a selection. Any exception is logged
    ''' and returns False, which blocks the create or update.
    ''' </summary>
    Private Function verify_data() As Boolean
        Try
            Dim machine_selected As Boolean = False
            Dim when_stop_reason_selected As Boolean = False
            Dim department_selected As Boolean = False
            Dim category_selected As Boolean = False
            Dim zone_selected As Boolean = False
            Dim weekday_selected As Boolean = False
            Dim calendar_selected As Boolean = False

            ' Each scan stops at the first checked item, because only the presence of a check
            ' matters here.
            For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbMachine.Properties.Items
                If it.CheckState = CheckState.Checked Then
                    machine_selected = True
                    Exit For
                End If
            Next

            For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbWhen_stop_reason.Properties.Items
                If it.CheckState = CheckState.Checked Then
                    when_stop_reason_selected = True
                    Exit For
                End If
            Next

            For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbDepartment.Properties.Items
                If it.CheckState = CheckState.Checked Then
                    department_selected = True
                    Exit For
                End If
            Next


            For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbCategory.Properties.Items
                If it.CheckState = CheckState.Checked Then
                    category_selected = True
                    Exit For
                End If
            Next

            For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbZone.Properties.Items
                If it.CheckState = CheckState.Checked Then
                    zone_selected = True
                    Exit For
                End If
            Next

            For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbWeekday.Properties.Items
                If it.CheckState = CheckState.Checked Then
                    weekday_selected = True
                    Exit For
                End If
            Next

            For Each it As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbCalendar.Properties.Items
                If it.CheckState = CheckState.Checked Then
                    calendar_selected = True
                    Exit For
                End If
            Next

            If Not machine_selected Then
                MsgBox(tlFensavo.Tl(4555), MsgBoxStyle.Exclamation, StrApp)
                Return False
            End If

            ' The single-choice stop reason is tested through its display text, so an empty text
            ' means nothing was chosen.
            If Trim(cmbSet_stopreason.Text) = "" Then
                MsgBox(tlFensavo.Tl(4556), MsgBoxStyle.Exclamation, StrApp)
                Return False
            End If

            If Not when_stop_reason_selected Then
                MsgBox("""" & tlFensavo.Tl(4548) & """" & tlFensavo.Tl(1350), MsgBoxStyle.Exclamation, StrApp)
                Return False
            End If

            If Trim(teVerify_from_time.Text = "") Then
                MsgBox("""" & tlFensavo.Tl(4549) & """ " & tlFensavo.Tl(1350), MsgBoxStyle.Exclamation, StrApp)
                Return False
            End If

            If Trim(teVerify_to_time.Text = "") Then
                MsgBox("""" & tlFensavo.Tl(4550) & """ " & tlFensavo.Tl(1350), MsgBoxStyle.Exclamation, StrApp)
                Return False
            End If

            If Trim(cmbApply_rule.Text = "") Then
                MsgBox("""" & tlFensavo.Tl(4551) & """ " & tlFensavo.Tl(1350), MsgBoxStyle.Exclamation, StrApp)
                Return False
            End If

            ' All five checked combos need at least one checked item, and one shared message
            ' covers any of them missing.
            If Not (weekday_selected And calendar_selected And zone_selected And category_selected And department_selected) Then
                MsgBox(tlFensavo.Tl(3013), MsgBoxStyle.Exclamation, StrApp)
                Return False
            End If
            Return True
        Catch ex As Exception
            logg("Errors occurred in ucAdmin_auto_stopreasons, verify_data, message : " & ex.Message)
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Fills the single-choice list of stop codes to set, labelled "code:description". It has no
    ''' catch-all entry, so a rule always names one concrete code.
    ''' </summary>
    Private Sub load_set_stopreasons()

        Dim stop_reason_list_ds As New DataSet

        Try

            stop_reason_list_ds = objwsAdmin.dratenex_get_all_stop_reason_list_3_0_N(StrCompany_id, StrCompany_key)
            cmbSet_stopreason.Properties.Items.Clear()

            If ds_is_valid(stop_reason_list_ds) Then
                For Each row As DataRow In stop_reason_list_ds.Tables(0).Rows
                    cmbSet_stopreason.Properties.Items.Add(New TextToValue(row("stop_code"), row("stop_code") & ":" & row("stop_description")))
                Next
            End If

        Catch ex As Exception
            logg("Errors occurred in ucAdmin_auto_stopreasons, load_set_stop_reasons, message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The when-stop-reason list begins with two fixed entries: "0" as the catch-all and "-" with
    ''' its own translated label. These are followed by the service's codes as "code:description".
    ''' The chosen values are stored as when_stop_reason conditions.
    ''' </summary>
    Private Sub load_when_stopreasons()
        Dim stop_reason_list_ds As New DataSet

        Try
            stop_reason_list_ds = objwsAdmin.fensavo_admin_auto_stopreasons_get_when_stopreasons(StrCompany_id, StrCompany_key)
            ccbWhen_stop_reason.Properties.Items.Clear()

            ccbWhen_stop_reason.Properties.Items.Add(New TextToValue("0", "<" & tlFensavo.Tl(570) & ">"))
            ccbWhen_stop_reason.Properties.Items.Add(New TextToValue("-", "<" & tlFensavo.Tl(580) & ">"))

            If ds_is_valid(stop_reason_list_ds) Then
                For Each row As DataRow In stop_reason_list_ds.Tables(0).Rows
                    ccbWhen_stop_reason.Properties.Items.Add(New TextToValue(row("stop_code"), row("stop_code") & ":" & row("stop_description")))
                Next
            End If

        Catch ex As Exception
            logg("Errors occurred in ucAdmin_auto_stopreasons, load_when_stopreasons, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The apply-rule combo offers only "None" and preselects it. clear_form later removes that
    ''' selection, so it must be picked again after a create, update or delete.
    ''' </summary>
    Private Sub load_apply_rule()

        Dim dsTmp As New DataSet

        Try

            cmbApply_rule.Properties.Items.Clear()
            cmbApply_rule.Properties.Items.Add(New TextToValue("None", ttTranslate.translate("none")))

            cmbApply_rule.SelectedIndex = 0

        Catch ex As Exception
            logg("Errors occurred in ucAdmin_auto_stopreasons, load_apply_rule, message : " & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Same steps as btnCreate_Click, but it also sends selected_record_no and
    ''' selected_multi_select_link. Without a prior Edit both are -1 when sent. On success both are
    ''' reset so that a second Update cannot target the same rule by accident.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Dim set_stop_reason As String = ""
        Dim apply_rule As String = ""
        Dim verify_from_time As String = ""
        Dim verify_to_time As String = ""
        Dim ds_condition As DataSet

        Try
            If Not verify_data() Then
                Exit Sub
            End If

            Try
                set_stop_reason = TryCast(cmbSet_stopreason.SelectedItem, TextToValue).value
            Catch ex As Exception
                set_stop_reason = ""
            End Try
            Try
                apply_rule = TryCast(cmbApply_rule.SelectedItem, TextToValue).value
            Catch ex As Exception
                apply_rule = ""
            End Try

            verify_from_time = teVerify_from_time.Text
            verify_to_time = teVerify_to_time.Text

            ' The condition table is rebuilt from the current checks, so what is sent for the
            ' rule's conditions is exactly what is checked now.
            ds_condition = getMulti_conditions()

            Dim updated As Boolean = objwsAdmin.fensavo_update_auto_stopreasons_16_1_97(StrCompany_id, StrCompany_key, set_stop_reason, verify_from_time, verify_to_time, apply_rule, selected_record_no, selected_multi_select_link, ds_condition)

            If Not updated Then
                MsgBox(tlFensavo.Tl(4490), MsgBoxStyle.Exclamation, StrApp)
            Else
                selected_record_no = -1
                selected_multi_select_link = -1
                clear_form()
                load_grid_data()
            End If

        Catch ex As Exception
            logg("Errors occurred in ucAdmin_auto_stopreasons, btnCreate_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Every row is an "equals" test with inclusive True, value_2 DBNull and company_id set, and
    ''' value_1 holds the checked item's value. The tag strings must match those read by
    ''' load_multiselections_to_grid and btnEdit_Click. For example, machines 12 and 15 plus weekday
    ''' "monday-friday" give three rows, with tags machine_id, machine_id and weekday.
    ''' </summary>
    Private Function getMulti_conditions() As DataSet
        'Build dataset according to the condition schema
        Dim ds As New DataSet
        Try
            Dim dt As DataTable
            Dim dr As DataRow

            Dim textToValue As TextToValue

            'create a simple datatable
            dt = New DataTable
            dt.Columns.Add("company_id", GetType(String))
            dt.Columns.Add("type", GetType(String))
            dt.Columns.Add("value_1", GetType(String))  ' A on left side
            dt.Columns.Add("value_2", GetType(String))  ' A on right side
            dt.Columns.Add("inclusive", GetType(Boolean))
            dt.Columns.Add("tag", GetType(String))

            'machine_id
            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbMachine.Properties.Items
                If item.CheckState = CheckState.Checked Then
                    ' item.Value is converted implicitly to TextToValue, which holds for every
                    ' item this control adds.
                    textToValue = item.Value
                    dr = dt.NewRow
                    dr("company_id") = StrCompany_id
                    dr("type") = "equals"
                    dr("value_1") = textToValue.value
                    dr("value_2") = DBNull.Value
                    dr("inclusive") = True
                    dr("tag") = "machine_id"
                    dt.Rows.Add(dr)
                End If
            Next

            'category
            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbCategory.Properties.Items
                If item.CheckState = CheckState.Checked Then
                    textToValue = item.Value
                    dr = dt.NewRow
                    dr("company_id") = StrCompany_id
                    dr("type") = "equals"
                    dr("value_1") = textToValue.value
                    dr("value_2") = DBNull.Value
                    dr("inclusive") = True
                    dr("tag") = "category"
                    dt.Rows.Add(dr)
                End If
            Next

            'department
            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbDepartment.Properties.Items
                If item.CheckState = CheckState.Checked Then
                    textToValue = item.Value
                    dr = dt.NewRow
                    dr("company_id") = StrCompany_id
                    dr("type") = "equals"
                    dr("value_1") = textToValue.value
                    dr("value_2") = DBNull.Value
                    dr("inclusive") = True
                    dr("tag") = "department"
                    dt.Rows.Add(dr)
                End If
            Next

            'zone
            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbZone.Properties.Items
                If item.CheckState = CheckState.Checked Then
                    textToValue = item.Value
                    dr = dt.NewRow
                    dr("company_id") = StrCompany_id
                    dr("type") = "equals"
                    dr("value_1") = textToValue.value
                    dr("value_2") = DBNull.Value
                    dr("inclusive") = True
                    dr("tag") = "zone"
                    dt.Rows.Add(dr)
                End If
            Next

            'calendar
            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbCalendar.Properties.Items
                If item.CheckState = CheckState.Checked Then
                    textToValue = item.Value
                    dr = dt.NewRow
                    dr("company_id") = StrCompany_id
                    dr("type") = "equals"
                    dr("value_1") = textToValue.value
                    dr("value_2") = DBNull.Value
                    dr("inclusive") = True
                    dr("tag") = "calendar"
                    dt.Rows.Add(dr)
                End If
            Next

            'WhenStop
            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbWhen_stop_reason.Properties.Items
                If item.CheckState = CheckState.Checked Then
                    textToValue = item.Value
                    dr = dt.NewRow
                    dr("company_id") = StrCompany_id
                    dr("type") = "equals"
                    dr("value_1") = textToValue.value
                    dr("value_2") = DBNull.Value
                    dr("inclusive") = True
                    dr("tag") = "when_stop_reason"
                    dt.Rows.Add(dr)
                End If
            Next

            'weekday
            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbWeekday.Properties.Items
                If item.CheckState = CheckState.Checked Then
                    textToValue = item.Value
                    dr = dt.NewRow
                    dr("company_id") = StrCompany_id
                    dr("type") = "equals"
                    dr("value_1") = textToValue.value
                    dr("value_2") = DBNull.Value
                    dr("inclusive") = True
                    dr("tag") = "weekday"
                    dt.Rows.Add(dr)
                End If
            Next


            ' The table is added last, so after an exception the returned DataSet has no table at
            ' all, not a partial one.
            ds.Tables.Add(dt)

        Catch ex As Exception
            logg("Exception in ucAdmin_auto_stopreasons - getMulti_conditions, message: " & ex.Message)
        End Try

        Return ds
    End Function


    ''' <summary>
    ''' Changes only the text shown in the grid; the bound values stay as loaded. Calls with
    ''' ListSourceRowIndex equal to Integer.MinValue are left alone in the time and rule_applied
    ''' branches. Any exception is swallowed, so the default text is shown.
    ''' </summary>
    Private Sub gvAuto_stopreasons_CustomColumnDisplayText(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles gvAuto_stopreasons.CustomColumnDisplayText
        Try
            If e.Column.FieldName = "verify_from_time" Or e.Column.FieldName = "verify_to_time" Then
                If e.ListSourceRowIndex <> Integer.MinValue Then
                    ' A value of exactly 1900-01-01 00:00:00 is shown as "00:00:00". Anything else
                    ' shows only its time of day, so 1900-01-01 07:30:00 appears as "07:30:00".
                    If Format(e.Value, "yyyy-MM-dd HH:mm:ss") = "1900-01-01 00:00:00" Then
                        e.DisplayText = "00:00:00"
                    Else
                        e.DisplayText = Format(CDate(e.Value), "HH:mm:ss")
                    End If
                End If
            End If

            ' A machine_id of "0" shows translated catch-all text, and blank descriptions,
            ' including those blanked for multi-select rows, show placeholder text.
            If e.Column.FieldName = "machine_id" And e.Value = "0" Then e.DisplayText = tlFensavo.Tl(570)
            If e.Column.FieldName = "object_description" And Trim(e.Value) = "" Then e.DisplayText = tlFensavo.Tl(396)
            If e.Column.FieldName = "when_stopreason_description" And Trim(e.Value) = "" Then e.DisplayText = tlFensavo.Tl(3478)

            If e.Column.FieldName = "rule_applied" Then
                If e.ListSourceRowIndex <> Integer.MinValue Then
                    ' rule_applied is shown through ttTranslate, so a stored "None" appears in its
                    ' translated form.
                    e.DisplayText = ttTranslate.translate(e.Value)
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' DoWork runs on a pool thread and only stores the result; the UI is touched only in
    ''' RunWorkerCompleted. Department, zone and category use the same call and differ only in the
    ''' third argument (1, 2, 3). An exception here goes to e.Error, which the completed handlers do
    ''' not read, so they build the list from whatever the dataset field then holds.
    ''' </summary>
    Private Sub bgwDepartment(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_department.DoWork
        dsListDep = objws.fensavo_get_dep_list(StrCompany_id, StrCompany_key, 1)
    End Sub

    Private Sub bgwZone(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_Zone.DoWork
        dsListZone = objws.fensavo_get_dep_list(StrCompany_id, StrCompany_key, 2)
    End Sub

    Private Sub bgwCategory(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_category.DoWork
        dsListCat = objws.fensavo_get_dep_list(StrCompany_id, StrCompany_key, 3)
    End Sub

    Private Sub bgwCalendar(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_calendar.DoWork
        dsCalendar = objwsAdmin.fensavo_get_calendars(StrCompany_id, StrCompany_key)
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after bgwCalendar finishes. It rebuilds the list from a "0" catch-all
    ''' entry followed by "calendar_id:calendar_description" items, skipping rows where both the
    ''' first column and the description are empty.
    ''' </summary>
    Private Sub bgwload_calendar_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_calendar.RunWorkerCompleted
        Dim calendar_id As Integer
        Dim calendar_description As String

        Try
            ccbCalendar.Properties.Items.Clear()
            ccbCalendar.Properties.Items.Add(New TextToValue("0", "<" & tlFensavo.Tl(570) & ">"))

            If ds_is_valid(dsCalendar) Then
                For Each dr As DataRow In dsCalendar.Tables(0).Rows
                    calendar_id = dr(0)
                    calendar_description = dr("calendar_description")
                    If Not (String.IsNullOrEmpty(calendar_id) And String.IsNullOrEmpty(calendar_description)) Then
                        ccbCalendar.Properties.Items.Add(New TextToValue(dr("calendar_id"), dr("calendar_id") & ":" & dr("calendar_description")))
                    End If
                Next
            End If

        Catch ex As Exception
            logg("Errors occurred in ucAdmin_auto_stopreasons, load_calendar, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the other completed handlers: clear, add the "0" catch-all, then one item
    ''' per row whose code or description is not empty. For example, code A1 with description
    ''' Assembly gives the value "A1" and the label "A1:Assembly".
    ''' </summary>
    Private Sub bgwLoad_category_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_category.RunWorkerCompleted
        Dim category_code As String
        Dim category_description As String
        Try
            ccbCategory.Properties.Items.Clear()
            ccbCategory.Properties.Items.Add(New TextToValue("0", "<" & tlFensavo.Tl(570) & ">"))

            If ds_is_valid(dsListCat) Then
                For Each dr As DataRow In dsListCat.Tables(0).Rows
                    category_code = dr("code")
                    category_description = dr("description")
                    If Not (String.IsNullOrEmpty(category_code) And String.IsNullOrEmpty(category_description)) Then
                        ccbCategory.Properties.Items.Add(New TextToValue(dr("code"), dr("code") & ":" & dr("description")))
                    End If
                Next
            End If

        Catch ex As Exception
            logg("Errors occurred in ucAdmin_auto_stopreasons, load_category, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the zone checked combo from dsListZone with the same code and description pattern and
    ''' the same emptiness filter as the category list.
    ''' </summary>
    Private Sub bgwLoad_zone_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_Zone.RunWorkerCompleted
        Dim zone_code As String
        Dim zone_description As String

        Try
            ccbZone.Properties.Items.Clear()
            ccbZone.Properties.Items.Add(New TextToValue("0", "<" & tlFensavo.Tl(570) & ">"))

            If ds_is_valid(dsListZone) Then
                For Each dr As DataRow In dsListZone.Tables(0).Rows
                    zone_code = dr("code")
                    zone_description = dr("description")
                    If Not (String.IsNullOrEmpty(zone_code) And String.IsNullOrEmpty(zone_description)) Then
                        ccbZone.Properties.Items.Add(New TextToValue(dr("code"), dr("code") & ":" & dr("description")))
                    End If

                Next
            End If

        Catch ex As Exception
            logg("Errors occurred in ucAdmin_auto_stopreasons, load_zone, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the department checked combo from dsListDep in the same way, with "0" as the catch-all
    ''' value that a rule can store for department.
    ''' </summary>
    Private Sub bgwLoad_department_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_department.RunWorkerCompleted
        Dim department_code As String
        Dim department_description As String

        Try
            ccbDepartment.Properties.Items.Clear()
            ccbDepartment.Properties.Items.Add(New TextToValue("0", "<" & tlFensavo.Tl(570) & ">")) 'Alla

            If ds_is_valid(dsListDep) Then

                For Each dr As DataRow In dsListDep.Tables(0).Rows
                    department_code = dr("code")
                    department_description = dr("description")
                    If Not (String.IsNullOrEmpty(department_code) And String.IsNullOrEmpty(department_description)) Then
                        ccbDepartment.Properties.Items.Add(New TextToValue(dr("code"), dr("code") & ":" & dr("description")))
                    End If
                Next

            End If

        Catch ex As Exception
            logg("Errors occurred in ucAdmin_auto_stopreasons, load_department, message : " & ex.Message)
        End Try
    End Sub

End Class
