''' <summary>
''' Lets an administrator pick a stop reason in a combo box and move machines between two grids:
''' machines available for that stop reason and machines already assigned to it. The combo box is
''' registered in dictDataManagerObjects and filled when the shared data manager raises dataLoaded.
''' Choosing an item stores its value in strStop_reason_from_cmb and calls load_grids. load_grids
''' starts a BackgroundWorker that fetches both machine lists from the admin web service into two
''' DataSet fields, and RunWorkerCompleted binds them to the grids on the UI thread. The add and
''' remove buttons call the web service for the current stop reason, raise update events and then
''' call load_grids again.
''' </summary>
Public Class ucAdmin_machines_having_stop_reasons
    ''' <summary>
    ''' Taken from the login module rather than created here. WithEvents lets DataManagerDataLoaded
    ''' handle its dataLoaded event, and that handler checks the data type of each load.
    ''' </summary>
    Private WithEvents DataManager As clsDataManager = modLogin.usFensavo.dataManager
    ''' <summary>
    ''' Keyed by control name. load_cmb checks the key, so the container is registered only once
    ''' even if load_cmb runs again.
    ''' </summary>
    Dim dictDataManagerObjects As New System.Collections.Generic.Dictionary(Of String, clsDataObjectContainer)
    Private WithEvents lhMachine_specific_stop_reasons_layout_handler As Layout_Handler
    ''' <summary>
    ''' Holds the value of the selected combo item, not its display text. Every grid fetch and every
    ''' add or remove call uses it. When the none entry is picked, it holds that entry's NoneValue.
    ''' </summary>
    Dim strStop_reason_from_cmb As String
    ''' <summary>
    ''' Written in DoWork on the worker thread and read in RunWorkerCompleted on the UI thread. It
    ''' is Nothing after a failed fetch, which empties the grid.
    ''' </summary>
    Dim ds_available_machines As DataSet
    Dim ds_selected_machines As DataSet
    ''' <summary>
    ''' Several load_grids calls made during one run collapse into this single flag, so they cause
    ''' at most one extra reload.
    ''' </summary>
    Dim blnReload_pending As Boolean
    ''' <summary>
    ''' These hold the focused row handle and top visible row of each grid across a rebind. The
    ''' fields ending in 2 belong to the selected grid.
    ''' </summary>
    Dim selRow As String
    Dim topRow As String
    Dim selRow2 As String
    Dim topRow2 As String


    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        translate_uc()
        ' Registers the combo box and requests stop reasons. The items arrive later in
        ' DataManagerDataLoaded. Selecting index 0 there raises SelectedIndexChanged, which starts
        ' the first grid load unless skipSelection is set.
        load_cmb()
    End Sub

    Private Sub translate_uc()
        lblMachine_having_stop_reasons.Text = tlFensavo.Tl(2321)
        lblStop_reason.Text = tlFensavo.Tl(423)
        gcpAvailable_machine_stop_reasons.Text = tlFensavo.Tl(2323)
        gcpSelected_machine_stop_reasons.Text = tlFensavo.Tl(2324)
    End Sub

    Private Sub load_cmb()
        Try
            If Not dictDataManagerObjects.ContainsKey(cmbMachine_specific_stop_reasons.Name) Then
                ' The container records the control, its kind and the data type it wants, so the
                ' dataLoaded handler can route stop reason data to it.
                Dim ContainerObject As clsDataObjectContainer = New clsDataObjectContainer(cmbMachine_specific_stop_reasons.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.StopReason)
                ContainerObject.setContainer(cmbMachine_specific_stop_reasons)
                ' With AddNone set, LoadComboBox puts a translated none entry in angle brackets
                ' ahead of the stop reasons, so SelectedIndex 0 picks that entry.
                ContainerObject.AddNone = True
                ContainerObject.NoneValue = ""
                dictDataManagerObjects.Add(cmbMachine_specific_stop_reasons.Name, ContainerObject)
            End If

            ' Runs on every load_cmb call, even when the container already exists. The result
            ' arrives through the dataLoaded event, not as a return value.
            DataManager.loadData(clsData.enmDataType.StopReason)

        Catch ex As Exception
            logg("Exception in ucAdmin_machines_having_stop_reasons - load_cmb, message: " & ex.Message)
        End Try
    End Sub

    Private Sub DataManagerDataLoaded(ByVal data As clsData) Handles DataManager.dataLoaded
        Try
            For Each kvp As KeyValuePair(Of String, clsDataObjectContainer) In dictDataManagerObjects
                ' Containers already stamped with this load are skipped, so a repeated event does
                ' not refill them. LoadComboBox clears the items before each fill.
                If (kvp.Value.DataTimeStamp <> data.tmsLastUpdate) Then
                    ' Matching the data type keeps a load of any other type from overwriting this
                    ' stop reason list.
                    If (kvp.Value.dataType = data.getDataType()) Then
                        ' Only ComboBox containers are filled here. Any other container type is
                        ' passed over and its stamp is left unchanged.
                        Select Case kvp.Value.getContainerType()
                            Case clsDataObjectContainer.enmContainerType.ComboBox
                                LoadComboBox(data, kvp.Value)
                        End Select
                    End If
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmAdmin - DataManagerDataLoaded, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills either a DevExpress ComboBoxEdit or a WinForms ComboBox with TextToValue items. The
    ''' value is the code column and the text is code and description joined by a dash, so code 12
    ''' with description Jam shows as "12 - Jam".
    ''' </summary>
    Private Sub LoadComboBox(ByVal data As clsData, ByVal ContainerObject As clsDataObjectContainer)
        Try
            Dim ds As DataSet = data.getData

            ' A null DataSet, or one with no tables, leaves both the items and the stamp
            ' unchanged, so any later load of this type fills the combo.
            If Not ds Is Nothing AndAlso ds.Tables.Count > 0 Then
                ' The table is looked up by name, so it must be named data.dataTableName; being
                ' the first table is not enough.
                Dim dt As DataTable = ds.Tables(data.dataTableName)

                Dim newContainer = ContainerObject.getContainer()

                ' This ComboBoxEdit branch adds no none or all entries, even when AddNone or
                ' AddAll is set.
                If TypeOf (newContainer) Is DevExpress.XtraEditors.ComboBoxEdit Then
                    Dim cmb_new As DevExpress.XtraEditors.ComboBoxEdit = newContainer
                    cmb_new.Properties.Items.Clear()

                    For Each row As DataRow In dt.Rows
                        cmb_new.Properties.Items.Add(New TextToValue(CType(row(data.codeName), String), row(data.codeName) & " - " & row(data.descriptionName)))
                    Next

                    If Not ContainerObject.skipSelection Then
                        cmb_new.SelectedIndex = 0
                    End If

                ElseIf TypeOf (newContainer) Is ComboBox Then
                    Dim cmb_new As ComboBox = newContainer
                    cmb_new.Items.Clear()

                    ' When both flags are set, none comes before all, so index 0 is none, index 1
                    ' is all, and the codes follow.
                    If ContainerObject.AddNone Then cmb_new.Items.Add(New TextToValue(ContainerObject.NoneValue, "<" & tlFensavo.Tl(580) & ">"))
                    If ContainerObject.AddAll Then cmb_new.Items.Add(New TextToValue(ContainerObject.AllValue, "<" & tlFensavo.Tl(570) & ">"))

                    For Each Row As DataRow In dt.Rows
                        cmb_new.Items.Add(New TextToValue(Row(data.codeName), Row(data.codeName) & " - " & Row(data.descriptionName)))
                    Next

                    If Not ContainerObject.skipSelection Then
                        cmb_new.SelectedIndex = 0
                    End If

                End If

                ' The stamp is set only after a fill with no exception. An exception above keeps
                ' the old stamp, so a later event with the same data retries.
                ContainerObject.DataTimeStamp = data.tmsLastUpdate
            End If
        Catch ex As Exception
            logg("Exception in frmAdmin - LoadComboboxes, message: " & ex.Message)
        End Try
    End Sub

    Private Sub load_grids()
        Try
            ' A request made while the worker is busy is remembered and run once the worker
            ' completes.
            If bgwMachines_having_stop_reasons.IsBusy <> True Then
                ' RunWorkerAsync throws if the worker is already running, which is why IsBusy is
                ' checked first.
                bgwMachines_having_stop_reasons.RunWorkerAsync()
            Else
                blnReload_pending = True
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_machines_having_stop_reasons - load_grids, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwMachines_having_scrap_reasons_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwMachines_having_stop_reasons.DoWork
        Try
            ' This runs on the worker thread and must not touch controls. Results pass through
            ' fields to RunWorkerCompleted. If a call throws, both fields are cleared and the
            ' grids are emptied.
            ds_available_machines = objwsAdmin.fensavo_get_available_machines_having_stop_reason_20_0_19(StrCompany_id, StrCompany_key, strStop_reason_from_cmb)
            ds_selected_machines = objwsAdmin.fensavo_get_selected_machines_having_stop_reason(StrCompany_id, StrCompany_key, strStop_reason_from_cmb)

        Catch ex As Exception
            ds_available_machines = Nothing
            ds_selected_machines = Nothing
            logg("Exception in ucAdmin_machines_having_stop_reasons - bgwMachines_having_stop_reasons_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after DoWork, so binding happens here. Binding comes before the
    ''' pending check, so the current results are shown until the rerun replaces them.
    ''' </summary>
    Private Sub bgwMachines_having_scrap_reasons_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwMachines_having_stop_reasons.RunWorkerCompleted
        load_available_machines()
        load_selected_machines()
        If blnReload_pending Then
            blnReload_pending = False
            load_grids()
        End If
    End Sub

    Private Sub cmbMachine_specific_stop_reasons_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbMachine_specific_stop_reasons.SelectedIndexChanged
        Try
            ' The selected item is cast to TextToValue, and its value becomes the stop reason. If
            ' this throws, the error is logged, the field keeps its old value and no reload
            ' starts.
            strStop_reason_from_cmb = CType(cmbMachine_specific_stop_reasons.SelectedItem, TextToValue).value
            load_grids()

        Catch ex As Exception
            logg("Exception in ucAdmin_machines_having_stop_reasons - cmbMachine_specific_stop_reasons_SelectedIndexChanged, message: " & ex.Message)
        End Try
    End Sub

    Private Sub load_available_machines()
        Try
            ' Focus and scroll position are saved before the DataSource is replaced and restored
            ' after it.
            selRow = gvAvailable_machines_stop_reasons.FocusedRowHandle
            topRow = gvAvailable_machines_stop_reasons.TopRowIndex

            ' If anything between here and the re-enable steps throws, the four buttons stay
            ' disabled until a later load re-enables them.
            btnAdd_all.Enabled = False
            btnAdd.Enabled = False
            btnRemove.Enabled = False
            btnRemove_all.Enabled = False

            If ds_available_machines IsNot Nothing Then
                ' Only the first table of the returned DataSet is shown.
                gcAvailable_machines_stop_reasons.DataSource = ds_available_machines.Tables(0)
            Else
                gcAvailable_machines_stop_reasons.DataSource = Nothing
            End If

            gvAvailable_machines_stop_reasons.FocusedRowHandle = selRow
            gvAvailable_machines_stop_reasons.TopRowIndex = topRow

            btnAdd_all.Enabled = True
            btnAdd.Enabled = True
            btnRemove.Enabled = True
            btnRemove_all.Enabled = True
            ' Runs after every bind, whatever columns the service returns. Only object_no and
            ' object_description stay visible, with translated captions, and every other column is
            ' hidden.
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvAvailable_machines_stop_reasons.Columns
                If column.FieldName = "object_no" Or column.FieldName = "object_description" Then
                    column.Visible = True
                    If column.FieldName = "object_no" Then
                        column.Caption = tlFensavo.Tl(179) 'NR
                    Else
                        column.Caption = tlFensavo.Tl(19) 'DESCRIPTION
                    End If
                Else
                    column.Visible = False
                End If
            Next

        Catch ex As Exception
            logg("Exception in ucAdmin_machines_having_stop_reasons - load_available_machines, message: " & ex.Message)
        End Try
    End Sub

    Private Sub load_selected_machines()
        Try
            ' Same steps as load_available_machines, applied to the selected grid and using
            ' selRow2 and topRow2.
            selRow2 = gvSelected_machines_stop_reasons.FocusedRowHandle
            topRow2 = gvSelected_machines_stop_reasons.TopRowIndex

            btnAdd_all.Enabled = False
            btnAdd.Enabled = False
            btnRemove.Enabled = False
            btnRemove_all.Enabled = False

            If ds_selected_machines IsNot Nothing Then
                gcSelected_machines_stop_reasons.DataSource = ds_selected_machines.Tables(0)
            Else
                gcSelected_machines_stop_reasons.DataSource = Nothing
            End If

            gvSelected_machines_stop_reasons.FocusedRowHandle = selRow2
            gvSelected_machines_stop_reasons.TopRowIndex = topRow2

            btnAdd_all.Enabled = True
            btnAdd.Enabled = True
            btnRemove.Enabled = True
            btnRemove_all.Enabled = True
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvSelected_machines_stop_reasons.Columns
                If column.FieldName = "object_no" Or column.FieldName = "object_description" Then
                    column.Visible = True
                    If column.FieldName = "object_no" Then
                        column.Caption = tlFensavo.Tl(179) 'NR
                    Else
                        column.Caption = tlFensavo.Tl(19) 'DESCRIPTION
                    End If
                Else
                    column.Visible = False
                End If
            Next

        Catch ex As Exception
            logg("Exception in ucAdmin_machines_having_stop_reasons - load_selected_machines, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try
            Dim strMachine_no As String = ""

            If gvAvailable_machines_stop_reasons.SelectedRowsCount > 0 Then
                ' Machines are added one web-service call per selected row, and each gets its own
                ' update event. A failed event is only logged. An exception stops the loop, keeps
                ' the machines already added and skips load_grids.
                For Each Row In gvAvailable_machines_stop_reasons.GetSelectedRows
                    strMachine_no = gvAvailable_machines_stop_reasons.GetRowCellValue(Row, "object_no")

                    objwsAdmin.fensavo_add_machines_having_stop_reason(StrCompany_id, StrCompany_key, strMachine_no, strStop_reason_from_cmb)
                    If Not objwsAdmin.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now(), "", "N", -1, strMachine_no, "UpdateMachineStopReasons ") Then
                        logg("fensavo_add_machine_stop_reason : Failed creating event [UpdateMachineStopReasons] for update of machine_stop_reasons.")
                    End If
                Next
                ' The reload runs once after all rows, not once per row.
                load_grids()
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_machines_having_stop_reasons - btnAdd_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        Try
            If gvSelected_machines_stop_reasons.SelectedRowsCount > 0 Then
                Dim strMachine_no As String = ""
                For Each Row In gvSelected_machines_stop_reasons.GetSelectedRows
                    strMachine_no = gvSelected_machines_stop_reasons.GetRowCellValue(Row, "object_no")
                    ' The arguments here are stop reason then machine, which is the reverse of the
                    ' add calls, where the machine comes before the stop reason.
                    objwsAdmin.fensavo_delete_machines_having_stop_reason(StrCompany_id, StrCompany_key, strStop_reason_from_cmb, strMachine_no)
                    ' Each removed machine gets its own update event.
                    If Not objwsAdmin.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now(), "", "N", -1, strMachine_no, "UpdateMachineStopReasons ") Then
                        logg("fensavo_add_machine_stop_reason : Failed creating event [UpdateMachineStopReasons] for update of machine_stop_reasons.")
                    End If
                Next
                load_grids()
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_machines_having_stop_reasons - btnRemove_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAdd_all_Click(sender As Object, e As EventArgs) Handles btnAdd_all.Click
        Try
            ' Works on every row the available grid counts, whether or not it is selected.
            If gvAvailable_machines_stop_reasons.RowCount > 0 Then
                Dim strMachine_no As String = ""

                ' The loop runs on the UI thread with the buttons disabled. The catch re-enables
                ' them and reloads, so a failure partway through still refreshes both grids.
                btnAdd_all.Enabled = False
                btnAdd.Enabled = False
                btnRemove.Enabled = False
                btnRemove_all.Enabled = False
                ' Each pass makes one add call and one event call per machine, so the time taken
                ' grows with the number of rows.
                For row = 0 To gvAvailable_machines_stop_reasons.RowCount - 1
                    strMachine_no = gvAvailable_machines_stop_reasons.GetRowCellValue(row, "object_no")
                    objwsAdmin.fensavo_add_machines_having_stop_reason(StrCompany_id, StrCompany_key, strMachine_no, strStop_reason_from_cmb)
                    If Not objwsAdmin.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now(), "", "N", -1, strMachine_no, "UpdateMachineStopReasons ") Then
                        logg("fensavo_add_machine_stop_reason : Failed creating event [UpdateMachineStopReasons] for update of machine_stop_reasons.")
                    End If
                Next
                btnAdd_all.Enabled = True
                btnAdd.Enabled = True
                btnRemove.Enabled = True
                btnRemove_all.Enabled = True
                load_grids()
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_machine_specific_stop_reasons - btnRemove_Click, message: " & ex.Message)
            btnAdd_all.Enabled = True
            btnAdd.Enabled = True
            btnRemove.Enabled = True
            btnRemove_all.Enabled = True
            load_grids()
        End Try
    End Sub

    Private Sub btnRemove_all_Click(sender As Object, e As EventArgs) Handles btnRemove_all.Click
        Try
            ' One call removes every machine for the stop reason, and only one event follows, with
            ' no machine number, instead of one event per machine.
            objwsAdmin.fensavo_delete_all_machines_having_stop_reason(StrCompany_id, StrCompany_key, strStop_reason_from_cmb)
            ' load_grids only starts the worker, so the event below is created while the reload
            ' may still be running.
            load_grids()
            If Not objwsAdmin.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now(), "", "N", -1, "", "UpdateMachineStopReasons ") Then
                logg("fensavo_add_machine_stop_reason : Failed creating event [UpdateMachineStopReasons] for update of machine_stop_reasons.")
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_machine_specific_stop_reasons - btnRemove_all_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub lblMachine_having_stop_reasons_Click(sender As Object, e As EventArgs) Handles lblMachine_having_stop_reasons.Click

    End Sub
End Class
