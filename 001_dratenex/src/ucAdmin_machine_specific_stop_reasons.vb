''' <summary>
''' Lets an administrator pick a machine in a combo box and move stop reasons between a grid of
''' reasons available for it and a grid of reasons already selected for it. The machine list comes
''' from the shared data manager: load_cmb registers the combo and requests machine data, and
''' DataManagerDataLoaded fills the combo when that data arrives. Choosing a machine stores its id
''' and starts a background worker that fetches both data sets from the web services.
''' RunWorkerCompleted then binds them to the two grids, restores their layouts and captions, and
''' replays at most one queued reload. Each add or remove button calls the admin web service,
''' creates an update event for the machine and reloads both grids.
''' </summary>
Public Class ucAdmin_machine_specific_stop_reasons


    ''' <summary>
    ''' WithEvents lets DataManagerDataLoaded receive this manager's dataLoaded event; the handler
    ''' checks the data type itself because the event carries a clsData of any type.
    ''' </summary>
    Private WithEvents DataManager As clsDataManager = usFensavo.dataManager
    ''' <summary>
    ''' Data containers keyed by control name; load_cmb adds the machine combo here, and
    ''' DataManagerDataLoaded walks this dictionary to decide which containers to refill.
    ''' </summary>
    Private dictDataManagerObjects As New Dictionary(Of String, clsDataObjectContainer)

    ''' <summary>
    ''' Machine id of the current combo item, or "" when the none entry is chosen; it is the
    ''' worker's argument and the machine passed to every add and delete call.
    ''' </summary>
    Private strMachine_id_from_cmb As String
    ''' <summary>
    ''' Set when a load is requested while the worker is busy; several requests during one load
    ''' collapse into a single reload.
    ''' </summary>
    Private blnReload_pending As Boolean

    ''' <summary>
    ''' Written by DoWork and read in RunWorkerCompleted; both are Nothing after a failed fetch.
    ''' </summary>
    Dim ds_available_stop_reasons As DataSet
    Dim ds_selected_stop_reasons As DataSet
    ''' <summary>
    ''' Focused row handle and top visible row of the available grid, saved before rebinding and
    ''' restored after; they are held as strings and turned back into integers with CInt. selRow2
    ''' and topRow2 do the same for the selected grid.
    ''' </summary>
    Dim selRow As String
    Dim topRow As String
    Dim selRow2 As String
    Dim topRow2 As String
    ''' <summary>
    ''' Supplies captions for grid columns other than stop_code and stop_description in
    ''' restore_xml_settings.
    ''' </summary>
    Private ttTranslate As New Translate_Tables

    Private WithEvents lhMachine_specific_stop_reasons_available As Layout_Handler
    Private WithEvents lhMachine_specific_stop_reasons_selected As Layout_Handler

    Public Sub New()

        ' Detta anrop krävs av designern.
        InitializeComponent()

        ' Lägg till initialiseringar i InitializeComponent().
        translate()

        ' Only registers the combo and requests machine data; the combo items are added later in
        ' DataManagerDataLoaded.
        load_cmb()
        '----------------------------------
        ' Vi behöver alltid ladda in översättningar. Annars inget stöd för att visa kolumnnmnamn i aktuell sprak.
        ttTranslate.load_translation()
        ' The two layout handlers are set up alike and differ only in the grid they wrap and their
        ' function_name.
        Me.lhMachine_specific_stop_reasons_available = New Layout_Handler(gcAvailable_specific_stop_reasons)
        With Me.lhMachine_specific_stop_reasons_available
            .Owner = usFensavo.Username
            .function_name = "MachineSpecificStopReasonAvailabe"
            .custom_overview_menu_name = "table"
            .Layout_user_level_requirement = 9
        End With

        Me.lhMachine_specific_stop_reasons_selected = New Layout_Handler(gcSelected_specific_stop_reasons)
        With Me.lhMachine_specific_stop_reasons_selected
            .Owner = usFensavo.Username
            .function_name = "MachineSpecificStopReasonSelected"
            .custom_overview_menu_name = "table"
            .Layout_user_level_requirement = 9
        End With
    End Sub

    Private Sub translate()
        ' Each label gets translated text looked up by numeric id from tlFensavo.
        lblMachine_specific_stop_reasons.Text = tlFensavo.Tl(2173)
        lblMachine_id.Text = tlFensavo.Tl(179)
        gcpAvailable_machine_stop_reasons.Text = tlFensavo.Tl(5772)
        gcpSelected_machine_stop_reasons.Text = tlFensavo.Tl(5773)
    End Sub

    Private Sub load_cmb()
        'user_specific stop reasons
        If Me.dictDataManagerObjects.ContainsKey(Me.cmbUser_specific_stop_reasons_machine_id.Name) = False Then
            ' The container binds the combo to machine data, so LoadComboBox knows which data type
            ' fills it.
            Dim cb As New clsDataObjectContainer(Me.cmbUser_specific_stop_reasons_machine_id.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Machine)
            cb.setContainer(Me.cmbUser_specific_stop_reasons_machine_id)
            ' With AddNone, LoadComboBox puts an entry whose value is "" first, so index 0, the
            ' default selection, means no machine.
            cb.AddNone = True
            cb.NoneValue = ""
            Me.dictDataManagerObjects.Add(Me.cmbUser_specific_stop_reasons_machine_id.Name, cb)
        End If

        ' loadData is requested on every call, even when the container was already registered.
        Me.DataManager.loadData(clsData.enmDataType.Machine)
    End Sub

    ''' <summary>
    ''' A container is refilled only when its data type matches the loaded data and its timestamp
    ''' differs from the data's last update, so a container already filled from that update is
    ''' skipped; only combo box containers are handled, and any exception is logged.
    ''' </summary>
    Private Sub DataManagerDataLoaded(data As clsData) Handles DataManager.dataLoaded
        Try
            For Each item As KeyValuePair(Of String, clsDataObjectContainer) In Me.dictDataManagerObjects
                If item.Value.DataTimeStamp <> data.tmsLastUpdate Then
                    If item.Value.dataType = data.getDataType Then
                        ' The brackets let the keyword CType serve as a variable name.
                        Dim [CType] As clsDataObjectContainer.enmContainerType
                        [CType] = item.Value.getContainerType
                        If [CType] = clsDataObjectContainer.enmContainerType.ComboBox Then
                            Me.LoadComboBox(data, item.Value)
                        End If
                    End If
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmAdmin - DataManagerDataLoaded, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills either a DevExpress ComboBoxEdit or a WinForms ComboBox with TextToValue items whose
    ''' value is the code column and whose text is code and description. For example, code M1 with
    ''' description Press gives value "M1" and text "M1 - Press". Only the WinForms ComboBox branch
    ''' adds the none and all entries.
    ''' </summary>
    Private Sub LoadComboBox(data As clsData, ContainerObject As clsDataObjectContainer)
        Try
            Dim dataSet As DataSet, dataTable As DataTable
            dataSet = data.getData
            If Not (dataSet Is Nothing) AndAlso dataSet.Tables.Count > 0 Then
                ' The table is looked up by data.dataTableName, not by position.
                dataTable = dataSet.Tables(data.dataTableName)
                Dim item As Object
                item = ContainerObject.getContainer()
                If TypeOf item Is DevExpress.XtraEditors.ComboBoxEdit Then
                    Dim cmb As DevExpress.XtraEditors.ComboBoxEdit
                    cmb = item
                    cmb.Properties.Items.Clear()
                    For Each row As DataRow In dataTable.Rows
                        cmb.Properties.Items.Add(New TextToValue(CType(row(data.codeName), String), CType(row(data.codeName) & " - " & row(data.descriptionName), String)))
                    Next
                    If Not ContainerObject.skipSelection Then
                        cmb.SelectedIndex = 0
                    End If
                ElseIf TypeOf item Is ComboBox Then
                    Dim cmb As ComboBox
                    cmb = item
                    cmb.Items.Clear()
                    If ContainerObject.AddNone Then
                        cmb.Items.Add(New TextToValue(ContainerObject.NoneValue, "<" & tlFensavo.Tl(580) & ">"))
                    End If
                    If ContainerObject.AddAll Then
                        cmb.Items.Add(New TextToValue(ContainerObject.AllValue, "<" & tlFensavo.Tl(570) & ">"))
                    End If
                    For Each row As DataRow In dataTable.Rows
                        cmb.Items.Add(New TextToValue(CType(row(data.codeName), String), CType(row(data.codeName) & " - " & row(data.descriptionName), String)))
                    Next
                    If Not ContainerObject.skipSelection Then
                        ' Setting SelectedIndex raises the combo's SelectedIndexChanged, so for
                        ' the machine combo this starts the first stop-reason load, with the none
                        ' entry selected.
                        cmb.SelectedIndex = 0
                    End If
                End If
                ' Records which update filled this container; DataManagerDataLoaded compares
                ' against it to skip a repeat fill.
                ContainerObject.DataTimeStamp = data.tmsLastUpdate
            End If
        Catch ex As Exception
            logg("Exception in frmAdmin - LoadComboboxes, message: " & ex.Message)
        End Try
    End Sub

    Private Sub load_machine_specific_stop_reasons()
        ' A request made while a load is already running is queued and run when that load ends.
        If Me.bgwLoad_machine_specific_stop_reasons.IsBusy <> True Then
            ' The machine id is handed over as the worker argument, so DoWork uses the value taken
            ' at this moment even if the field changes during the load.
            Me.bgwLoad_machine_specific_stop_reasons.RunWorkerAsync(Me.strMachine_id_from_cmb)
        Else
            Me.blnReload_pending = True
        End If
    End Sub

    Private Sub bgwLoad_machine_specific_stopreasons_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_machine_specific_stop_reasons.DoWork
        Try
            ' This runs off the UI thread. Results go into fields that RunWorkerCompleted reads.
            ' On an exception both fields are cleared.
            Dim strMachine_id As String = CStr(e.Argument)
            ' If the first call throws, the second is skipped and both data sets end up Nothing.
            ds_available_stop_reasons = objwsAdmin.fensavo_admin_get_available_stopreasons(StrCompany_id, StrCompany_key, strMachine_id)

            ds_selected_stop_reasons = objws.fensavo_get_machine_stop_reason_list_selected_items(StrCompany_id, StrCompany_key, strMachine_id)
        Catch ex As Exception
            logg("Exception in ucAdmin_machine_specific_stop_reasons - bgwLoad_machine_specific_stopreasons_DoWork, message: " & ex.Message)
            ds_available_stop_reasons = Nothing
            ds_selected_stop_reasons = Nothing
        End Try
    End Sub

    Private Sub bgwLoad_machine_specific_stopreasons_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_machine_specific_stop_reasons.RunWorkerCompleted
        Try
            ' BackgroundWorker raises this event back on the UI thread, so the grids and buttons
            ' can be touched here.
            load_available_stop_reasons()
            load_selected_stop_reasons()
        Catch ex As Exception
            logg("Exception in ucAdmin_machine_specific_stop_reasons - bgwLoad_machine_specific_stopreasons_RunWorkerCompleted, message: " & ex.Message)
        End Try
        ' This check sits outside the Try, so a queued reload still runs when binding throws.
        If Me.blnReload_pending Then
            Me.blnReload_pending = False
            load_machine_specific_stop_reasons()
        End If
    End Sub
    ''' <summary>
    ''' Saves the grid's focus and scroll position, disables all four buttons while the grid is
    ''' rebound to table 0 of the fetched data, reapplies the stored layout, restores focus and
    ''' scroll, then enables the buttons again.
    ''' </summary>
    Private Sub load_available_stop_reasons()

        Try
            selRow = gvAvailable_specific_stop_reasons.FocusedRowHandle
            topRow = gvAvailable_specific_stop_reasons.TopRowIndex

            btnAdd_all.Enabled = False
            btnAdd.Enabled = False
            btnRemove.Enabled = False
            btnRemove_all.Enabled = False

            If Not (gcAvailable_specific_stop_reasons Is Nothing) Then
                ' If the last load failed, the data set is Nothing and the grid is emptied.
                gcAvailable_specific_stop_reasons.DataSource = If(ds_available_stop_reasons Is Nothing, Nothing, ds_available_stop_reasons.Tables(0))
                Call restore_xml_settings(gcAvailable_specific_stop_reasons, lhMachine_specific_stop_reasons_available)
            Else
                gcAvailable_specific_stop_reasons = Nothing
            End If

            ' Focus is cleared first, and then the saved row handle and top row are applied again.
            ' For example, focus on row 5 with row 3 at the top before the reload is put back to
            ' those same rows on the new data.
            gvAvailable_specific_stop_reasons.FocusInvalidRow()
            gvAvailable_specific_stop_reasons.FocusedRowHandle = CInt(selRow)
            gvAvailable_specific_stop_reasons.TopRowIndex = CInt(topRow)

            btnAdd_all.Enabled = True
            btnAdd.Enabled = True
            btnRemove.Enabled = True
            btnRemove_all.Enabled = True

        Catch ex As Exception
            logg("Exception in ucAdmin_machine_specific_stop_reasons - load_available_stop_reasons, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Same steps as load_available_stop_reasons, applied to the selected grid with its own saved
    ''' positions and layout handler.
    ''' </summary>
    Private Sub load_selected_stop_reasons()

        Try
            selRow2 = gvSelected_specific_stop_reasons.FocusedRowHandle
            topRow2 = gvSelected_specific_stop_reasons.TopRowIndex

            btnAdd_all.Enabled = False
            btnAdd.Enabled = False
            btnRemove.Enabled = False
            btnRemove_all.Enabled = False

            If Not (gcSelected_specific_stop_reasons Is Nothing) Then
                gcSelected_specific_stop_reasons.DataSource = If(ds_selected_stop_reasons Is Nothing, Nothing, ds_selected_stop_reasons.Tables(0))
                Call restore_xml_settings(gcSelected_specific_stop_reasons, lhMachine_specific_stop_reasons_selected)
            Else
                gcSelected_specific_stop_reasons = Nothing
            End If

            ' Here the top row is restored before the focused row, and focus is not cleared first.
            gvSelected_specific_stop_reasons.TopRowIndex = CInt(topRow2)
            gvSelected_specific_stop_reasons.FocusedRowHandle = CInt(selRow2)

            btnAdd_all.Enabled = True
            btnAdd.Enabled = True
            btnRemove.Enabled = True
            btnRemove_all.Enabled = True

        Catch ex As Exception
            logg("Exception in ucAdmin_machine_specific_stop_reasons - load_selected_stop_reasons, message: " & ex.Message)
        End Try

    End Sub

    Private Sub cmbMachine_specific_stop_reasons_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbUser_specific_stop_reasons_machine_id.SelectedIndexChanged
        Try
            ' The item's value is the machine code, or "" for the none entry; if no item is
            ' selected, the cast yields Nothing, and the exception from reading its value is
            ' logged.
            Me.strMachine_id_from_cmb = CType(cmbUser_specific_stop_reasons_machine_id.SelectedItem, TextToValue).value
            load_machine_specific_stop_reasons()
        Catch ex As Exception
            logg("Exception in ucAdmin_machine_specific_stop_reasons - cmbMachine_coupling_input_groups_SelectedIndexChanged, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the stop code of each selected row from the machine with one web call per row, then
    ''' creates a single update event and reloads. Nothing happens when no row is selected.
    ''' </summary>
    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        Try
            If gvSelected_specific_stop_reasons.SelectedRowsCount > 0 Then
                For Each rowHandle In gvSelected_specific_stop_reasons.GetSelectedRows
                    Dim stop_code As String = gvSelected_specific_stop_reasons.GetRowCellValue(rowHandle, "stop_code")
                    objwsAdmin.fensavo_delete_machine_stop_reason(StrCompany_id, StrCompany_key, stop_code, strMachine_id_from_cmb)
                Next
                ' A failed event is only logged, and the reload still runs.
                If Not (objwsAdmin.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "", "N", -1, Me.strMachine_id_from_cmb, "UpdateMachineStopReasons ")) Then
                    logg("fensavo_add_machine_stop_reason : Failed creating event [UpdateMachineStopReasons] for update of machine_stop_reasons.")
                End If
                load_machine_specific_stop_reasons()
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_machine_specific_stop_reasons - btnRemove_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds every row of the available grid, using i directly as the row handle, with the buttons
    ''' disabled during the loop. The reload is requested before the update event is created. On an
    ''' exception the buttons are enabled again and a reload is requested.
    ''' </summary>
    Private Sub btnAdd_all_Click(sender As Object, e As EventArgs) Handles btnAdd_all.Click
        Try
            If gvAvailable_specific_stop_reasons.RowCount > 0 Then
                btnAdd_all.Enabled = False
                btnAdd.Enabled = False
                btnRemove.Enabled = False
                btnRemove_all.Enabled = False
                For i = 0 To gvAvailable_specific_stop_reasons.RowCount - 1
                    Dim stop_code As String = gvAvailable_specific_stop_reasons.GetRowCellValue(i, "stop_code")
                    objwsAdmin.fensavo_add_machine_stop_reason(StrCompany_id, StrCompany_key, strMachine_id_from_cmb, stop_code)
                Next
                btnAdd_all.Enabled = True
                btnAdd.Enabled = True
                btnRemove.Enabled = True
                btnRemove_all.Enabled = True
                load_machine_specific_stop_reasons()

                If Not (objwsAdmin.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "", "N", -1, Me.strMachine_id_from_cmb, "UpdateMachineStopReasons ")) Then
                    logg("fensavo_add_machine_stop_reason : Failed creating event [UpdateMachineStopReasons] for update of machine_stop_reasons.")
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_machine_specific_stop_reasons - btnRemove_Click, message: " & ex.Message)
            btnAdd_all.Enabled = True
            btnAdd.Enabled = True
            btnRemove.Enabled = True
            btnRemove_all.Enabled = True
            load_machine_specific_stop_reasons()
        End Try
    End Sub

    Private Sub btnRemove_all_Click(sender As Object, e As EventArgs) Handles btnRemove_all.Click
        Try
            ' One call removes all stop reasons for the machine, with no check of the grid's row
            ' count.
            objwsAdmin.fensavo_delete_all_machine_stop_reasons(StrCompany_id, StrCompany_key, Me.strMachine_id_from_cmb)
            If Not (objwsAdmin.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "", "N", -1, Me.strMachine_id_from_cmb, "UpdateMachineStopReasons ")) Then
                logg("fensavo_add_machine_stop_reason : Failed creating event [UpdateMachineStopReasons] for update of machine_stop_reasons.")
            End If
            load_machine_specific_stop_reasons()
        Catch ex As Exception
            logg("Exception in ucAdmin_machine_specific_stop_reasons - btnRemove_all_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds the stop code of each selected available row to the machine, then creates one update
    ''' event and reloads; it does nothing when no row is selected.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try
            If gvAvailable_specific_stop_reasons.SelectedRowsCount > 0 Then
                For Each rowHandle In gvAvailable_specific_stop_reasons.GetSelectedRows
                    Dim stop_code As String = gvAvailable_specific_stop_reasons.GetRowCellValue(rowHandle, "stop_code")
                    objwsAdmin.fensavo_add_machine_stop_reason(StrCompany_id, StrCompany_key, strMachine_id_from_cmb, stop_code)
                Next

                If Not (objwsAdmin.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "", "N", -1, Me.strMachine_id_from_cmb, "UpdateMachineStopReasons ")) Then
                    logg("fensavo_add_machine_stop_reason : Failed creating event [UpdateMachineStopReasons] for update of machine_stop_reasons.")
                End If
                load_machine_specific_stop_reasons()
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_machine_specific_stop_reasons - btnAdd_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the handler's settings, then applies the overview XML file to the grid's main view if
    ''' that file exists. Otherwise it builds a default layout in which only stop_code and
    ''' stop_description are visible. Captions are set afterwards in both cases, so they are always
    ''' in the current language whichever layout was applied.
    ''' </summary>
    Private Sub restore_xml_settings(ByRef gcTable As DevExpress.XtraGrid.GridControl, ByRef lhLayout_handler As Layout_Handler)
        Try
            If Not gcTable Is Nothing AndAlso Not lhLayout_handler Is Nothing Then
                lhLayout_handler.load_settings()
            End If

            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                ' restore default layout.
                Dim gvGridTable As DevExpress.XtraGrid.Views.Grid.GridView
                gvGridTable = gcTable.ViewCollection(0)

                For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvGridTable.Columns
                    If column.FieldName = "stop_code" Or column.FieldName = "stop_description" Then
                        column.Visible = True
                    Else
                        column.Visible = False
                    End If
                Next

                gvGridTable.BestFitColumns()
                ' Turning off auto width after best fit keeps the fitted widths instead of
                ' stretching the columns to fill the grid.
                gvGridTable.OptionsView.ColumnAutoWidth = False
            End If

            Dim gridView As DevExpress.XtraGrid.Views.Grid.GridView
            ' The first view in the collection is treated as the grid's GridView for both the
            ' default layout and the captions.
            gridView = gcTable.ViewCollection(0)

            For Each column As DevExpress.XtraGrid.Columns.GridColumn In gridView.Columns
                If column.FieldName = "stop_code" Or column.FieldName = "stop_description" Then
                    If column.FieldName = "stop_code" Then
                        ' stop_code and stop_description take fixed translated captions; every
                        ' other column goes through the column-name table.
                        column.Caption = tlFensavo.Tl(2690)
                    Else
                        column.Caption = tlFensavo.Tl(19)
                    End If
                Else
                    column.Caption = ttTranslate.translate(column.FieldName)
                End If
            Next

        Catch ex As Exception
            logg("Errors occurred in ucStop_reason - load_xml_settings message : " & ex.Message)
        End Try
    End Sub
End Class
