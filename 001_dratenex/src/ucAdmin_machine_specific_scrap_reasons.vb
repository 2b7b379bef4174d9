''' <summary>
''' A user control for choosing a machine and moving scrap reasons between an "available" grid and a
''' "selected" grid for that machine. The machine combo is filled through the shared data manager:
''' load_cmb registers the combo and requests Machine data, and the dataLoaded handler fills it.
''' Choosing a machine stores its id in strMachine_id_from_cmb and starts the background worker,
''' which fetches both lists from the admin web service; the completed handler then binds them to
''' the grids on the UI thread. The add and remove buttons call the service once per code and then
''' request the same reload, and add-all and remove-all also post an UpdateScrapReasons event for
''' the machine.
''' </summary>
Public Class ucAdmin_machine_specific_scrap_reasons
    ''' <summary>
    ''' Declared WithEvents so that DataManagerDataLoaded receives the manager's dataLoaded event
    ''' once the constructor assigns it.
    ''' </summary>
    Private WithEvents DataManager As clsDataManager
    ''' <summary>
    ''' Keyed by control name; each entry pairs a control with the data type it shows and the
    ''' timestamp of its last fill, and DataManagerDataLoaded walks every entry.
    ''' </summary>
    Dim dictDataManagerObjects As Dictionary(Of String, clsDataObjectContainer)
    Private WithEvents lhMachine_specific_scrap_reasons_layout_handler As Layout_Handler

    ''' <summary>
    ''' The value of the chosen combo item. It is read by the worker thread and by every button
    ''' handler, so it decides which machine each service call affects.
    ''' </summary>
    Dim strMachine_id_from_cmb As String
    ''' <summary>
    ''' Written by DoWork and read by the completed handler; set to Nothing when a fetch fails.
    ''' </summary>
    Dim ds_available_scrap_reasons As DataSet
    Dim ds_selected_scrap_reasons As DataSet
    ''' <summary>
    ''' Set when a reload is asked for while the worker is busy; cleared and acted on in
    ''' RunWorkerCompleted.
    ''' </summary>
    Dim blnReload_pending As Boolean

    ''' <summary>
    ''' The focused row and top row of the available grid, saved before rebinding and restored
    ''' afterwards so the view keeps its place.
    ''' </summary>
    Dim selRow As String
    Dim topRow As String
    ''' <summary>
    ''' The same saved position for the selected grid.
    ''' </summary>
    Dim selRow2 As String
    Dim topRow2 As String

    Public Sub New()

        ' Assigning the shared manager to the WithEvents field is what hooks up its dataLoaded
        ' handler.
        Me.DataManager = usFensavo.dataManager


        dictDataManagerObjects = New Dictionary(Of String, clsDataObjectContainer)

        InitializeComponent()
        translate()
        ' load_cmb uses the combo created by InitializeComponent and the manager set above, so it
        ' must come after both.
        load_cmb()

    End Sub

    ''' <summary>
    ''' Sets the label and panel captions from the translation table by numeric text id.
    ''' </summary>
    Private Sub translate()
        lblMachine_specific_scrap_reasons.Text = tlFensavo.Tl(5453)
        lblMachine_id.Text = tlFensavo.Tl(179)
        gcpAvailable_machine_scrap_reasons.Text = tlFensavo.Tl(5454)
        gcpSelected_machine_scrap_reasons.Text = tlFensavo.Tl(5455)
    End Sub

    ''' <summary>
    ''' The ContainsKey guard stops a second call from adding the same key, which Dictionary.Add
    ''' would reject with an exception. The combo is filled later, by the dataLoaded handler, not
    ''' here.
    ''' </summary>
    Private Sub load_cmb()

        If Not dictDataManagerObjects.ContainsKey(cmbMachine_specific_scrap_reasons_machine_id.Name) Then
            Dim AttachObject As New clsDataObjectContainer(cmbMachine_specific_scrap_reasons_machine_id.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Machine)
            AttachObject.setContainer(cmbMachine_specific_scrap_reasons_machine_id)
            ' With AddNone set, LoadComboBox puts a "<...>" none item before the machines, but
            ' only for a WinForms ComboBox.
            AttachObject.AddNone = True
            AttachObject.NoneValue = ""

            dictDataManagerObjects.Add(cmbMachine_specific_scrap_reasons_machine_id.Name, AttachObject)
        End If
        Me.DataManager.loadData(clsData.enmDataType.Machine)
    End Sub

    ''' <summary>
    ''' Fills each registered container whose data type matches the loaded data and whose stored
    ''' timestamp differs from it. Exceptions are logged and not rethrown.
    ''' </summary>
    Private Sub DataManagerDataLoaded(data As clsData) Handles DataManager.dataLoaded

        Try
            For Each ContainerObject As KeyValuePair(Of String, clsDataObjectContainer) In dictDataManagerObjects

                ' Items are cleared before each fill. The timestamp check stops a repeated
                ' dataLoaded for the same data from filling the combo twice.
                If ContainerObject.Value.DataTimeStamp <> data.tmsLastUpdate Then
                    ' A single dictionary can hold containers of several data types; only those of
                    ' the loaded type are filled.
                    If ContainerObject.Value.dataType = data.getDataType Then

                        ' Only ComboBox containers are filled; other container types are skipped.
                        Select Case ContainerObject.Value.getContainerType
                            Case clsDataObjectContainer.enmContainerType.ComboBox
                                LoadComboBox(data, ContainerObject.Value)
                        End Select

                    End If

                End If
            Next
        Catch ex As Exception
            logg("Exception in frmAdmin - DataManagerDataLoaded, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Each item is a TextToValue whose value is the code and whose text is "code - description",
    ''' so a row with code M1 and description Press shows "M1 - Press" and carries the value M1. A
    ''' missing dataset or one with no tables returns before the timestamp is stored, so a later
    ''' event with the same timestamp fills the combo again.
    ''' </summary>
    Private Sub LoadComboBox(data As clsData, ContainerObject As clsDataObjectContainer)
        ' Find the Combobox to load with data types and load it.
        Try
            Dim ds As DataSet = data.getData
            If ds Is Nothing Then Exit Sub
            If ds.Tables.Count <= 0 Then Exit Sub
            Dim Dt_temp As DataTable = ds.Tables(data.dataTableName)

            Dim object_type As Object = ContainerObject.getContainer
            ' The DevExpress branch adds no none or all items, even when AddNone or AddAll is set.
            If TypeOf (object_type) Is DevExpress.XtraEditors.ComboBoxEdit Then
                Dim cmbxContainer As DevExpress.XtraEditors.ComboBoxEdit = DirectCast(object_type, DevExpress.XtraEditors.ComboBoxEdit)
                cmbxContainer.Properties.Items.Clear()
                For Each my_row As DataRow In Dt_temp.Rows
                    cmbxContainer.Properties.Items.Add(New TextToValue(CStr(my_row(data.codeName)), CStr(my_row(data.codeName) & " - " & my_row(data.descriptionName))))
                Next
                ' Clear resets the selection, so setting index 0 counts as a change and raises
                ' SelectedIndexChanged, which starts a load for the first item.
                If Not ContainerObject.skipSelection Then cmbxContainer.SelectedIndex = 0

            ElseIf TypeOf (object_type) Is System.Windows.Forms.ComboBox Then
                Dim cmbxContainer As System.Windows.Forms.ComboBox = DirectCast(object_type, System.Windows.Forms.ComboBox)
                cmbxContainer.Items.Clear()
                If ContainerObject.AddNone Then
                    cmbxContainer.Items.Add(New TextToValue(ContainerObject.NoneValue, "<" & tlFensavo.Tl(580) & ">"))
                End If
                If ContainerObject.AddAll Then
                    cmbxContainer.Items.Add(New TextToValue(ContainerObject.AllValue, "<" & tlFensavo.Tl(570) & ">"))
                End If

                For Each my_row As DataRow In Dt_temp.Rows
                    cmbxContainer.Items.Add(New TextToValue(CStr(my_row(data.codeName)), CStr(my_row(data.codeName) & " - " & my_row(data.descriptionName))))
                Next
                If Not ContainerObject.skipSelection Then cmbxContainer.SelectedIndex = 0

            End If
            ' The timestamp is stored only after a fill completes, so a fill that throws is
            ' retried on the next event.
            ContainerObject.DataTimeStamp = data.tmsLastUpdate
        Catch ex As Exception
            logg("Exception in frmAdmin - LoadComboboxes, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Every reload goes through here: the machine combo and all four buttons call it, and it never
    ''' runs the worker twice at once.
    ''' </summary>
    Private Sub load_machine_specific_scrap_reasons()

        ' RunWorkerAsync cannot start while the worker is busy, so a reload requested during a
        ' running load is queued and started when that load completes.
        If Not bgwLoad_machine_specific_scrap_reasons.IsBusy Then
            bgwLoad_machine_specific_scrap_reasons.RunWorkerAsync()
        Else
            ' Any number of requests made during one run collapse into this single flag, so at
            ' most one extra run follows.
            blnReload_pending = True
        End If

    End Sub

    ''' <summary>
    ''' This runs on a worker thread and only fills the two datasets. The grids are bound later, on
    ''' the UI thread, in RunWorkerCompleted. A service error is logged here and both datasets are
    ''' cleared, so the completed handler does not rebind the previous datasets.
    ''' </summary>
    Private Sub bgwLoad_machine_specific_stopreasons_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_machine_specific_scrap_reasons.DoWork
        Try
            ' If the first call throws, the second is not made, and the catch clears both
            ' datasets.
            ds_available_scrap_reasons = objwsAdmin.fensavo_get_available_machine_scrap_reasons(StrCompany_id, StrCompany_key, strMachine_id_from_cmb)
            ds_selected_scrap_reasons = objwsAdmin.fensavo_get_selected_machine_scrap_reasons(StrCompany_id, StrCompany_key, strMachine_id_from_cmb)
        Catch ex As Exception
            ds_available_scrap_reasons = Nothing
            ds_selected_scrap_reasons = Nothing
            logg("Exception in ucAdmin_machine_specific_scrap_reasons - bgwLoad_machine_specific_stopreasons_DoWork, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' When a reload was queued, these results are dropped without being bound, and a fresh run
    ''' starts with the current machine id.
    ''' </summary>
    Private Sub bgwLoad_machine_specific_stopreasons_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_machine_specific_scrap_reasons.RunWorkerCompleted

        Try
            If blnReload_pending Then
                blnReload_pending = False
                ' By the time this completed event is raised the worker no longer reports busy, so
                ' RunWorkerAsync can be called again from here.
                bgwLoad_machine_specific_scrap_reasons.RunWorkerAsync()
                Exit Sub
            End If
            ' If either list failed, both grids are cleared. The buttons stay disabled until a
            ' later successful load re-enables them in the load methods.
            If ds_available_scrap_reasons Is Nothing OrElse ds_selected_scrap_reasons Is Nothing Then
                gcAvailable_specific_scrap_reasons.DataSource = Nothing
                gcSelected_specific_scrap_reasons.DataSource = Nothing
                btnAdd_all.Enabled = False
                btnAdd.Enabled = False
                btnRemove.Enabled = False
                btnRemove_all.Enabled = False
                Exit Sub
            End If
            load_available_scrap_reasons()
            load_selected_scrap_reasons()
        Catch ex As Exception
            logg("Exception in ucAdmin_machine_specific_scrap_reasons - bgwLoad_machine_specific_stopreasons_RunWorkerCompleted, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Binds the first table of the available dataset, shows only the code and description columns
    ''' with translated captions, and restores the saved position. The buttons are disabled while
    ''' this runs and re-enabled only on success, so an exception leaves them disabled.
    ''' </summary>
    Private Sub load_available_scrap_reasons()
        Try

            selRow = gvAvailable_specific_scrap_reasons.FocusedRowHandle
            topRow = gvAvailable_specific_scrap_reasons.TopRowIndex


            btnAdd_all.Enabled = False
            btnAdd.Enabled = False
            btnRemove.Enabled = False
            btnRemove_all.Enabled = False


            If Not gcAvailable_specific_scrap_reasons Is Nothing Then
                gcAvailable_specific_scrap_reasons.DataSource = ds_available_scrap_reasons.Tables(0)
            Else
                gcAvailable_specific_scrap_reasons = Nothing
            End If

            ' Any column other than code and description that the service returns stays hidden.
            For Each Tmpcol As DevExpress.XtraGrid.Columns.GridColumn In gvAvailable_specific_scrap_reasons.Columns
                If Tmpcol.FieldName = "code" Or Tmpcol.FieldName = "description" Then
                    Tmpcol.Visible = True
                    If Tmpcol.FieldName = "code" Then
                        Tmpcol.Caption = tlFensavo.Tl(2690)
                    Else
                        Tmpcol.Caption = tlFensavo.Tl(19)
                    End If
                Else
                    Tmpcol.Visible = False
                End If
            Next

            gvAvailable_specific_scrap_reasons.FocusedRowHandle = selRow
            gvAvailable_specific_scrap_reasons.TopRowIndex = topRow

            btnAdd_all.Enabled = True
            btnAdd.Enabled = True
            btnRemove.Enabled = True
            btnRemove_all.Enabled = True
        Catch ex As Exception
            logg("Exception in ucAdmin_machine_specific_scrap_reasons - load_available_scrap_reasons, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Does for the selected grid what load_available_scrap_reasons does for the available grid,
    ''' with its own saved position.
    ''' </summary>
    Private Sub load_selected_scrap_reasons()
        Try
            selRow2 = gvSelected_specific_scrap_reasons.FocusedRowHandle
            topRow2 = gvSelected_specific_scrap_reasons.TopRowIndex

            btnAdd_all.Enabled = False
            btnAdd.Enabled = False
            btnRemove.Enabled = False
            btnRemove_all.Enabled = False

            If Not gcSelected_specific_scrap_reasons Is Nothing Then
                gcSelected_specific_scrap_reasons.DataSource = ds_selected_scrap_reasons.Tables(0)
            Else
                gcSelected_specific_scrap_reasons = Nothing
            End If

            For Each Tmpcol As DevExpress.XtraGrid.Columns.GridColumn In gvSelected_specific_scrap_reasons.Columns
                If Tmpcol.FieldName = "code" Or Tmpcol.FieldName = "description" Then
                    Tmpcol.Visible = True
                    If Tmpcol.FieldName = "code" Then
                        Tmpcol.Caption = tlFensavo.Tl(2690)
                    Else
                        Tmpcol.Caption = tlFensavo.Tl(19)
                    End If
                Else
                    Tmpcol.Visible = False
                End If
            Next
            gvSelected_specific_scrap_reasons.FocusedRowHandle = selRow2
            gvSelected_specific_scrap_reasons.TopRowIndex = topRow2

            btnAdd_all.Enabled = True
            btnAdd.Enabled = True
            btnRemove.Enabled = True
            btnRemove_all.Enabled = True
        Catch ex As Exception
            logg("Exception in ucAdmin_machine_specific_scrap_reasons - load_selected_scrap_reasons, message: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' When no item is selected, DirectCast of Nothing yields Nothing and reading value throws.
    ''' That exception is caught and logged, and no load starts.
    ''' </summary>
    Private Sub cmbMachine_specific_scrap_reasons_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbMachine_specific_scrap_reasons_machine_id.SelectedIndexChanged
        Try
            strMachine_id_from_cmb = DirectCast(cmbMachine_specific_scrap_reasons_machine_id.SelectedItem, TextToValue).value
            load_machine_specific_scrap_reasons()
        Catch ex As Exception
            logg("Exception in ucAdmin_machine_specific_scrap_reasons - cmbMachine_coupling_input_groups_SelectedIndexChanged, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Makes one synchronous service call per selected row, then one reload. If a call throws, the
    ''' codes added before it stay added, the error is logged and no reload is made.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try
            If gvAvailable_specific_scrap_reasons.SelectedRowsCount > 0 Then
                Dim selRows() As Integer = gvAvailable_specific_scrap_reasons.GetSelectedRows
                For Each row_index As Integer In selRows
                    Dim code As String = gvAvailable_specific_scrap_reasons.GetRowCellValue(row_index, "code")
                    objwsAdmin.fensavo_add_machine_scrap_reason(StrCompany_id, StrCompany_key, strMachine_id_from_cmb, code)
                Next
                load_machine_specific_scrap_reasons()
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_machine_specific_scrap_reasons - btnAdd_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        Try
            If gvSelected_specific_scrap_reasons.SelectedRowsCount > 0 Then
                Dim selRows() As Integer = gvSelected_specific_scrap_reasons.GetSelectedRows
                For Each row_index As Integer In selRows
                    Dim code As String = gvSelected_specific_scrap_reasons.GetRowCellValue(row_index, "code")
                    ' The delete call takes the code before the machine id, the reverse of the add
                    ' call's argument order.
                    objwsAdmin.fensavo_delete_machine_scrap_reason(StrCompany_id, StrCompany_key, code, strMachine_id_from_cmb)
                Next
                load_machine_specific_scrap_reasons()
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_machine_specific_scrap_reasons - btnRemove_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds every row of the available grid by row index 0 to RowCount minus 1, with the buttons
    ''' disabled during the loop. In the catch block the buttons are re-enabled and a reload is
    ''' requested, so the grids show any codes that were added before the failure.
    ''' </summary>
    Private Sub btnAdd_all_Click(sender As Object, e As EventArgs) Handles btnAdd_all.Click
        Try
            If gvAvailable_specific_scrap_reasons.RowCount > 0 Then
                btnAdd_all.Enabled = False
                btnAdd.Enabled = False
                btnRemove.Enabled = False
                btnRemove_all.Enabled = False
                For i = 0 To gvAvailable_specific_scrap_reasons.RowCount - 1
                    Dim code As String = gvAvailable_specific_scrap_reasons.GetRowCellValue(i, "code")
                    objwsAdmin.fensavo_add_machine_scrap_reason(StrCompany_id, StrCompany_key, strMachine_id_from_cmb, code)
                Next
                btnAdd_all.Enabled = True
                btnAdd.Enabled = True
                btnRemove.Enabled = True
                btnRemove_all.Enabled = True
                load_machine_specific_scrap_reasons()
                ' The reload only starts the worker, so this event can be posted before the grids
                ' refresh. A failed event is only logged.
                If Not objwsAdmin.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "", "N", -1, strMachine_id_from_cmb, "UpdateScrapReasons ") Then logg("fensavo_add_machine_stop_reason : Failed creating event [UpdateScrapReasons] for update of machine_scrap_reasons.")

            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_machine_specific_scrap_reasons - btnRemove_Click, message: " & ex.Message)
            btnAdd_all.Enabled = True
            btnAdd.Enabled = True
            btnRemove.Enabled = True
            btnRemove_all.Enabled = True
            load_machine_specific_scrap_reasons()
        End Try
    End Sub

    ''' <summary>
    ''' Unlike add-all, there is no row count check: one service call removes every scrap reason for
    ''' the machine, then the reload is requested and the event is posted.
    ''' </summary>
    Private Sub btnRemove_all_Click(sender As Object, e As EventArgs) Handles btnRemove_all.Click
        Try
            objwsAdmin.fensavo_delete_all_machine_scrap_reasons(StrCompany_id, StrCompany_key, strMachine_id_from_cmb)
            load_machine_specific_scrap_reasons()
            If Not objwsAdmin.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "", "N", -1, strMachine_id_from_cmb, "UpdateScrapReasons ") Then logg("fensavo_add_machine_stop_reason : Failed creating event [UpdateScrapReasons] for update of machine_scrap_reasons.")

        Catch ex As Exception
            logg("Exception in ucAdmin_machine_specific_scrap_reasons - btnRemove_all_Click, message: " & ex.Message)
        End Try
    End Sub

End Class
