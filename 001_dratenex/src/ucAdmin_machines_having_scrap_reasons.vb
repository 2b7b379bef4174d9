''' <summary>
''' Lets an administrator choose a scrap reason in a combo box and assign machines to it by moving
''' them between an "available" grid and a "selected" grid. The constructor registers the combo with
''' the shared data manager and requests scrap reasons. The dataLoaded handler fills the combo, and
''' selecting index 0 raises SelectedIndexChanged, which stores the reason code and starts the
''' background worker. The worker fetches both machine lists from the admin web service, and its
''' completion binds the two grids. The add and remove buttons call the web service for the current
''' reason code and then go through the same reload path, so the grids always come from a fresh
''' fetch.
''' </summary>
Public Class ucAdmin_machines_having_scrap_reasons

    ''' <summary>
    ''' WithEvents hooks DataManagerDataLoaded when this is assigned. The manager comes from
    ''' usFensavo, so it raises dataLoaded for data requested elsewhere too.
    ''' </summary>
    Private WithEvents DataManager As clsDataManager
    ''' <summary>
    ''' Keyed by control name. Each container records its control, data type and the timestamp of
    ''' the data it was last filled with.
    ''' </summary>
    Private dictDataManagerObjects As Dictionary(Of String, clsDataObjectContainer)
    Private WithEvents lhMachine_specific_scrap_reasons_layout_handler As Layout_Handler


    ''' <summary>
    ''' Code value of the chosen combo item. The worker thread and all four button handlers read it,
    ''' so it must be set before load_grids runs.
    ''' </summary>
    Private strScrap_reason_from_cmb As String
    ''' <summary>
    ''' A single flag rather than a counter, so several requests made during one run lead to just
    ''' one extra reload.
    ''' </summary>
    Private blnReload_pending As Boolean

    ''' <summary>
    ''' Written on the worker thread in DoWork and read on the UI thread in RunWorkerCompleted.
    ''' Nothing means the grid is bound empty.
    ''' </summary>
    Private ds_available_machines As DataSet
    Private ds_selected_machines As DataSet

    ''' <summary>
    ''' Saved focus and scroll position of the available grid, restored after rebinding. It is
    ''' stored as String and converted back implicitly.
    ''' </summary>
    Private selRow As String
    Private topRow As String

    ''' <summary>
    ''' Same as selRow and topRow, but for the selected-machines grid.
    ''' </summary>
    Private selRow2 As String
    Private topRow2 As String

    Public Sub New()
        ' Set before InitializeComponent and load_cmb because load_cmb uses both this and the
        ' dictionary.
        DataManager = usFensavo.dataManager
        dictDataManagerObjects = New Dictionary(Of String, clsDataObjectContainer)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        translate_uc()
        ' Starts the chain that ends with both grids loaded: request data, fill the combo, select
        ' index 0, then load the grids.
        load_cmb()
    End Sub

    Private Sub translate_uc()
        lblMachine_having_scrap_reasons.Text = tlFensavo.Tl(5463)
        lblScrap_reason.Text = tlFensavo.Tl(5464)

        gcpAvailable_machine_scrap_reasons.Text = tlFensavo.Tl(2323)
        gcpSelected_machine_scrap_reasons.Text = tlFensavo.Tl(2324)

    End Sub

    Private Sub load_cmb()
        Try
            ' Guards Dictionary.Add, which throws on a duplicate key, so calling load_cmb again
            ' reuses the existing container.
            If dictDataManagerObjects.ContainsKey(cmbMachine_specific_scrap_reasons.Name) = False Then
                Dim containerObj = New clsDataObjectContainer(cmbMachine_specific_scrap_reasons.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.ScrapReason)
                containerObj.setContainer(cmbMachine_specific_scrap_reasons)
                ' On the plain ComboBox branch of LoadComboBox, this puts a none entry at index 0,
                ' ahead of the data rows.
                containerObj.AddNone = True
                containerObj.NoneValue = ""


                dictDataManagerObjects.Add(cmbMachine_specific_scrap_reasons.Name, containerObj)
            End If
            ' Only a request; the combo is filled later, when dataLoaded arrives for the
            ' ScrapReason type.
            DataManager.loadData(clsData.enmDataType.ScrapReason)

        Catch ex As Exception
            logg("Exception in ucAdmin_machines_having_scrap_reasons - load_cmb, message: " & ex.Message)
        End Try
    End Sub

    Private Sub DataManagerDataLoaded(data As clsData) Handles DataManager.dataLoaded
        Try
            For Each obj In dictDataManagerObjects

                ' Skips a container already filled from this same data timestamp, so a repeated
                ' dataLoaded does not refill it. LoadComboBox clears the items before each fill.
                If CDate(obj.Value.DataTimeStamp) = CDate(data.tmsLastUpdate) Then
                    Continue For
                End If

                ' The shared manager announces every data type, so containers only take data of
                ' their own type.
                If obj.Value.dataType <> data.getDataType Then
                    Continue For
                End If

                Select Case obj.Value.getContainerType
                    Case clsDataObjectContainer.enmContainerType.ComboBox
                        LoadComboBox(data, obj.Value)
                End Select
            Next

        Catch ex As Exception
            logg("Exception in frmAdmin - DataManagerDataLoaded, message: " & ex.Message)
        End Try
    End Sub

    Private Sub LoadComboBox(data As clsData, ContainerObject As clsDataObjectContainer)
        Try

            ' If there is no DataSet or it has no tables, nothing is filled and the timestamp
            ' stays unchanged, so a later dataLoaded can still fill the container.
            Dim ds As DataSet = data.getData()
            Dim dTable As DataTable
            If ds IsNot Nothing Then
                If ds.Tables.Count > 0 Then


                    ' Picked by name. If the table is missing, dTable is Nothing, the row loop
                    ' throws, the error is logged, and the timestamp is not recorded.
                    dTable = ds.Tables.Item(data.dataTableName)

                    Dim an_object = ContainerObject.getContainer
                    If TypeOf an_object Is DevExpress.XtraEditors.ComboBoxEdit Then
                        Dim cMB As DevExpress.XtraEditors.ComboBoxEdit = an_object
                        cMB.Properties.Items.Clear()

                        For Each row As DataRow In dTable.Rows
                            ' The value is the code and the display text is "code - description".
                            ' For example, code "S1" with description "Bent" shows as "S1 - Bent",
                            ' while "S1" is what the handlers send to the web service.
                            cMB.Properties.Items.Add(New TextToValue(CStr(row.Item(data.codeName)), CStr(row.Item(data.codeName) & " - " & row.Item(data.descriptionName))))
                        Next

                        If ContainerObject.skipSelection = False Then
                            ' Setting the index raises SelectedIndexChanged, which is what
                            ' triggers the first grid load.
                            cMB.SelectedIndex = 0
                        End If

                    ElseIf TypeOf an_object Is ComboBox Then
                        Dim cMB As ComboBox = an_object
                        cMB.Items.Clear()

                        If ContainerObject.AddNone Then
                            ' Order is the none entry, then the all entry, then the rows. With
                            ' AddNone set, index 0 selects the none entry.
                            cMB.Items.Add(New TextToValue(ContainerObject.NoneValue, "<" & tlFensavo.Tl(580) & ">"))
                        End If
                        If ContainerObject.AddAll Then
                            cMB.Items.Add(New TextToValue(ContainerObject.AllValue, "<" & tlFensavo.Tl(570) & ">"))
                        End If
                        For Each row As DataRow In dTable.Rows
                            cMB.Items.Add(New TextToValue(CStr(row.Item(data.codeName)), CStr(row.Item(data.codeName) & " - " & row.Item(data.descriptionName))))
                        Next

                        If ContainerObject.skipSelection = False Then
                            cMB.SelectedIndex = 0
                        End If
                    End If

                    ' Recorded only after a fill that did not throw, which is what the timestamp
                    ' check in DataManagerDataLoaded relies on.
                    ContainerObject.DataTimeStamp = data.tmsLastUpdate

                End If
            End If
        Catch ex As Exception
            logg("Exception in frmAdmin - LoadComboboxes, message: " & ex.Message)
        End Try
    End Sub

    Private Sub load_grids()
        Try
            ' A reload asked for while one is running is queued and started when that one completes.
            If bgwMachines_having_scrap_reasons.IsBusy = False Then
                bgwMachines_having_scrap_reasons.RunWorkerAsync()
            Else
                blnReload_pending = True
            End If

        Catch ex As Exception
            logg("Exception in ucAdmin_machines_having_scrap_reasons - load_grids, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwMachines_having_scrap_reasons_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwMachines_having_scrap_reasons.DoWork
        Try
            ' Runs on the worker thread. If either call throws, both fields are cleared and the
            ' grids are bound empty.
            ds_available_machines = objwsAdmin.fensavo_get_available_machines_having_scrap_reason(StrCompany_id, StrCompany_key, strScrap_reason_from_cmb)
            ds_selected_machines = objwsAdmin.fensavo_get_selected_machines_having_scrap_reason(StrCompany_id, StrCompany_key, strScrap_reason_from_cmb)

        Catch ex As Exception
            logg("Exception in ucAdmin_machines_having_scrap_reasons - bgwMachines_having_scrap_reasons_DoWork, message: " & ex.Message)
            ds_available_machines = Nothing
            ds_selected_machines = Nothing
        End Try
    End Sub

    Private Sub bgwMachines_having_scrap_reasons_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwMachines_having_scrap_reasons.RunWorkerCompleted
        ' RunWorkerCompleted is raised on the UI thread, so the grids can be rebound here.
        load_available_machines()
        load_selected_machines()
        If blnReload_pending Then
            ' Cleared before calling load_grids. The worker is no longer busy, so the queued
            ' reload starts at once instead of being queued again.
            blnReload_pending = False
            load_grids()
        End If
    End Sub

    Private Sub cmbMachine_specific_scrap_reasons_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbMachine_specific_scrap_reasons.SelectedIndexChanged
        Try
            ' If no item is selected, for example while Items.Clear empties the list, CType yields
            ' Nothing. Reading .value then throws, and the error is only logged, with no reload.
            Me.strScrap_reason_from_cmb = CType(cmbMachine_specific_scrap_reasons.SelectedItem, TextToValue).value
            load_grids()
        Catch ex As Exception
            logg("Exception in ucAdmin_machines_having_scrap_reasons - cmbMachine_specific_scrap_reasons_SelectedIndexChanged, message: " & ex.Message)
        End Try
    End Sub

    Private Sub load_available_machines()
        Try
            ' Captured before the data source changes and restored afterwards, so the view stays
            ' near the same place. After rows shift, the same handle may point at a different
            ' machine.
            selRow = gvAvailable_machines.FocusedRowHandle
            topRow = gvAvailable_machines.TopRowIndex

            ' Disabled while rebinding and re-enabled below. If binding throws, the catch leaves
            ' them disabled until the next successful load.
            btnAdd_all.Enabled = False
            btnAdd.Enabled = False
            btnRemove.Enabled = False
            btnRemove_all.Enabled = False

            If ds_available_machines IsNot Nothing Then
                gcAvailable_machines.DataSource = ds_available_machines.Tables(0)
            Else
                gcAvailable_machines.DataSource = Nothing
            End If

            gvAvailable_machines.FocusedRowHandle = selRow
            gvAvailable_machines.TopRowIndex = topRow

            btnAdd_all.Enabled = True
            btnAdd.Enabled = True
            btnRemove.Enabled = True
            btnRemove_all.Enabled = True

            ' Runs after every bind because a new data source can bring new columns. Only
            ' object_no and object_description stay visible, with translated captions; every other
            ' returned column is hidden.
            For Each gridcolumn As DevExpress.XtraGrid.Columns.GridColumn In gvAvailable_machines.Columns
                If gridcolumn.FieldName = "object_no" Or gridcolumn.FieldName = "object_description" Then
                    gridcolumn.Visible = True
                    If gridcolumn.FieldName = "object_no" Then
                        gridcolumn.Caption = tlFensavo.Tl(179)

                    Else
                        gridcolumn.Caption = tlFensavo.Tl(19)

                    End If
                Else

                    gridcolumn.Visible = False
                End If
            Next

        Catch ex As Exception
            logg("Exception in ucAdmin_machines_having_scrap_reasons - load_available_machines, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors load_available_machines for the right-hand grid, keeping its own saved position.
    ''' Because it runs second, its button re-enable is the final state.
    ''' </summary>
    Private Sub load_selected_machines()
        Try
            selRow2 = gvSelected_machines.FocusedRowHandle
            topRow2 = gvSelected_machines.TopRowIndex

            btnAdd_all.Enabled = False
            btnAdd.Enabled = False
            btnRemove.Enabled = False
            btnRemove_all.Enabled = False

            If ds_selected_machines IsNot Nothing Then
                gcSelected_machines.DataSource = ds_selected_machines.Tables(0)
            Else
                gcSelected_machines.DataSource = Nothing
            End If

            gvSelected_machines.FocusedRowHandle = selRow2
            gvSelected_machines.TopRowIndex = topRow2

            btnAdd_all.Enabled = True
            btnAdd.Enabled = True
            btnRemove.Enabled = True
            btnRemove_all.Enabled = True

            For Each gridcolumn As DevExpress.XtraGrid.Columns.GridColumn In gvSelected_machines.Columns
                If gridcolumn.FieldName = "object_no" Or gridcolumn.FieldName = "object_description" Then
                    gridcolumn.Visible = True
                    If gridcolumn.FieldName = "object_no" Then
                        gridcolumn.Caption = tlFensavo.Tl(179)

                    Else
                        gridcolumn.Caption = tlFensavo.Tl(19)

                    End If
                Else

                    gridcolumn.Visible = False
                End If
            Next
        Catch ex As Exception
            logg("Exception in ucAdmin_machines_having_scrap_reasons - load_selected_machines, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try

            ' Supports multi-select. Each selected machine gets its own add call and event call,
            ' both made synchronously on the UI thread.
            If gvAvailable_machines.SelectedRowsCount > 0 Then
                Dim selectedRows() As Integer = gvAvailable_machines.GetSelectedRows()


                For Each selectedRow As Integer In selectedRows
                    Dim str_object_no As String = gvAvailable_machines.GetRowCellValue(selectedRow, "object_no")

                    ' The add call's result is not checked. A failed event call below is only
                    ' logged, and the machine stays added.
                    objwsAdmin.fensavo_add_machines_having_scrap_reason(StrCompany_id, StrCompany_key, str_object_no, strScrap_reason_from_cmb)

                    Dim bln_event_has_been_successfully_created = objwsAdmin.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now(), "", "N", -1, str_object_no, "UpdateMachineScrapReasons")
                    If bln_event_has_been_successfully_created = False Then 'ERROR
                        logg("ucAdmin_machines_having_scrap_reasons : Failed creating [UpdateMachineScrapReasons] event for machine [" & str_object_no & "]")
                    End If

                Next

                ' Reloads once after the loop. If an exception ends the loop early, this is
                ' skipped, and machines added before the failure only appear at the next reload.
                load_grids()
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_machines_having_scrap_reasons - btnAdd_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        Try
            If gvSelected_machines.SelectedRowsCount > 0 Then
                Dim selectedRows() As Integer = gvSelected_machines.GetSelectedRows()

                For Each selectedRow As Integer In selectedRows
                    Dim str_object_no As String = gvSelected_machines.GetRowCellValue(selectedRow, "object_no")

                    ' Note the argument order: the reason code comes before the machine number
                    ' here, the reverse of the add call.
                    objwsAdmin.fensavo_delete_machines_having_scrap_reason(StrCompany_id, StrCompany_key, strScrap_reason_from_cmb, str_object_no)

                    Dim bln_event_has_been_successfully_created = objwsAdmin.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now(), "", "N", -1, str_object_no, "UpdateMachineScrapReasons")
                    If bln_event_has_been_successfully_created = False Then 'ERROR
                        logg("ucAdmin_machines_having_scrap_reasons : Failed creating [UpdateMachineScrapReasons] event for machine [" & str_object_no & "]")
                    End If
                Next

                load_grids()
            End If


        Catch ex As Exception
            logg("Exception in ucAdmin_machines_having_scrap_reasons - btnRemove_Click, message: " & ex.Message)
        End Try


    End Sub

    Private Sub btnAdd_all_Click(sender As Object, e As EventArgs) Handles btnAdd_all.Click
        Try
            ' Loops over row handles 0 to RowCount - 1, so it covers every row in the view, not
            ' only the selected ones.
            If gvAvailable_machines.RowCount > 0 Then
                btnAdd_all.Enabled = False
                btnAdd.Enabled = False
                btnRemove.Enabled = False
                btnRemove_all.Enabled = False

                For rowHandle As Integer = 0 To gvAvailable_machines.RowCount - 1

                    Dim str_object_no As String = gvAvailable_machines.GetRowCellValue(rowHandle, "object_no")
                    objwsAdmin.fensavo_add_machines_having_scrap_reason(StrCompany_id, StrCompany_key, str_object_no, strScrap_reason_from_cmb)
                Next

                btnAdd_all.Enabled = True
                btnAdd.Enabled = True
                btnRemove.Enabled = True
                btnRemove_all.Enabled = True

                load_grids()
            End If
        Catch ex As Exception
            ' On failure, the buttons are re-enabled and the grids reloaded, so the view shows
            ' whatever machines were added before the exception.
            logg("Exception in ucAdmin_machine_specific_scrap_reasons - btnAdd_all_Click, message: " & ex.Message)
            btnAdd_all.Enabled = True
            btnAdd.Enabled = True
            btnRemove.Enabled = True
            btnRemove_all.Enabled = True
            load_grids()
        End Try
    End Sub

    Private Sub btnRemove_all_Click(sender As Object, e As EventArgs) Handles btnRemove_all.Click
        Try
            ' One call removes every machine for the current reason code, whatever the grids show,
            ' and it runs even when the selected grid is empty.
            objwsAdmin.fensavo_delete_all_machines_having_scrap_reason(StrCompany_id, StrCompany_key, strScrap_reason_from_cmb)
            load_grids()
        Catch ex As Exception
            logg("Exception in ucAdmin_machine_specific_scrap_reasons - btnRemove_all_Click, message: " & ex.Message)
        End Try
    End Sub
End Class
