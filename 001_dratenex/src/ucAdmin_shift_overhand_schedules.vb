''' <summary>
''' Admin control for listing, creating, editing and deleting shift handover schedule rows. Each row
''' ties a time schedule to a minutes-back value, a department, a category, a zone and a report
''' setting. On load it registers each combo box and the grid in dictDataManagerObjects, keyed by
''' control name, and asks DataManager to load each data type. The controls are filled when
''' DataManager raises dataLoaded, while report settings arrive separately through a
''' BackgroundWorker. Edit copies the selected grid row into the inputs and remembers its record_no
''' for Update. Create, Update and Delete call the admin web service and then force a reload of the
''' schedule data, which refreshes the grid through the same dataLoaded path.
''' </summary>
Public Class ucAdmin_shift_overhand_schedules

    ''' <summary>
    ''' dataLoaded events from this instance reach DataManagerDataLoaded, which matches them against
    ''' dictDataManagerObjects by data type.
    ''' </summary>
    Private WithEvents DataManager As clsDataManager = usFensavo.dataManager
    ''' <summary>
    ''' Maps a control name to its container descriptor. Keying by name lets load_cmb_and_grid run
    ''' again without registering a control twice. The DataTimeStamp stored on each entry stops a
    ''' control from being refilled for a load it has already shown.
    ''' </summary>
    Private dictDataManagerObjects As New Dictionary(Of String, clsDataObjectContainer)

    ''' <summary>
    ''' Created at the end of load_cmb_and_grid for gcSchedules, and passed to restore_xml_settings
    ''' whenever the schedules grid is bound.
    ''' </summary>
    Private WithEvents lhModule_settings_layout_handler As Layout_Handler

    Private ttTranslate As New Translate_Tables

    ''' <summary>
    ''' Holds the record_no of the row last copied in by Edit, and Update sends it to pick the row
    ''' to change. clear_form does not reset it.
    ''' </summary>
    Private intRecord_no As Integer
    ''' <summary>
    ''' Written on the worker thread in DoWork and read in RunWorkerCompleted on the UI thread. It
    ''' stays as it was if the web call throws.
    ''' </summary>
    Private dsReport_templates As DataSet

    Private Sub ucAdmin_shift_overhand_schedules_Load(sender As Object, e As EventArgs) Handles Me.Load
        load_cmb_and_grid()
    End Sub

    ''' <summary>
    ''' Each block registers a control only once and then requests its data type; the actual filling
    ''' happens in DataManagerDataLoaded, not here. The department, category and zone combos get an
    ''' "all" entry first and no "none" entry.
    ''' </summary>
    Private Sub load_cmb_and_grid()
        If Not Me.dictDataManagerObjects.ContainsKey(Me.cmbSchedule.Name) Then
            Dim datObject As clsDataObjectContainer = New clsDataObjectContainer(Me.cmbSchedule.Name,
             clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.InternalActivityTimeSchedules)
            datObject.setContainer(Me.cmbSchedule)
            dictDataManagerObjects.Add(Me.cmbSchedule.Name, datObject)
        End If
        DataManager.loadData(clsData.enmDataType.InternalActivityTimeSchedules)

        If Not Me.dictDataManagerObjects.ContainsKey(Me.gcSchedules.Name) Then
            Dim datObject As clsDataObjectContainer = New clsDataObjectContainer(Me.gcSchedules.Name,
             clsDataObjectContainer.enmContainerType.GridControl, clsData.enmDataType.ShiftOverhandSchedules)
            datObject.setContainer(Me.gcSchedules)
            dictDataManagerObjects.Add(Me.gcSchedules.Name, datObject)
        End If
        DataManager.loadData(clsData.enmDataType.ShiftOverhandSchedules)

        If Not Me.dictDataManagerObjects.ContainsKey(Me.cmbDepartment.Name) Then
            Dim datObject As clsDataObjectContainer = New clsDataObjectContainer(Me.cmbDepartment.Name,
             clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Department)
            datObject.setContainer(Me.cmbDepartment)
            datObject.AddAll = True
            datObject.AddNone = False
            datObject.AllValue = ""
            dictDataManagerObjects.Add(Me.cmbDepartment.Name, datObject)
        End If
        DataManager.loadData(clsData.enmDataType.Department)

        If Not Me.dictDataManagerObjects.ContainsKey(Me.cmbCategory.Name) Then
            Dim datObject As clsDataObjectContainer = New clsDataObjectContainer(Me.cmbCategory.Name,
             clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Category)
            datObject.setContainer(Me.cmbCategory)
            datObject.AddAll = True
            datObject.AddNone = False
            datObject.AllValue = ""
            dictDataManagerObjects.Add(Me.cmbCategory.Name, datObject)
        End If
        DataManager.loadData(clsData.enmDataType.Category)

        If Not Me.dictDataManagerObjects.ContainsKey(Me.cmbZon.Name) Then
            Dim datObject As clsDataObjectContainer = New clsDataObjectContainer(Me.cmbZon.Name,
             clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Zone)
            datObject.setContainer(Me.cmbZon)
            datObject.AddAll = True
            datObject.AddNone = False
            datObject.AllValue = ""
            dictDataManagerObjects.Add(Me.cmbZon.Name, datObject)
        End If
        DataManager.loadData(clsData.enmDataType.Zone)

        ' Starts the report-setting fetch only when no earlier fetch is still running, because
        ' RunWorkerAsync throws on a busy worker.
        If Not bgwLoad_templates.IsBusy Then bgwLoad_templates.RunWorkerAsync()

        ' cmbReport_setting may still be empty at this point. It receives its first selection
        ' later, in RunWorkerCompleted.
        clear_form()
        translate_form()

        ttTranslate.load_translation()

        lhModule_settings_layout_handler = New Layout_Handler(gcSchedules)
        lhModule_settings_layout_handler.Owner = usFensavo.Username
        lhModule_settings_layout_handler.function_name = "shift_overhand_schedules"
        lhModule_settings_layout_handler.custom_overview_menu_name = "table"
    End Sub

    ''' <summary>
    ''' Resets the inputs to no selection. The report setting falls back to its first item, which is
    ''' the none entry with ID -1 once the worker has filled the list, or to no selection when the
    ''' list is empty. intRecord_no is left unchanged.
    ''' </summary>
    Private Sub clear_form()
        cmbSchedule.SelectedIndex = -1
        seMinutes_back.Value = 0
        cmbDepartment.SelectedIndex = -1
        cmbCategory.SelectedIndex = -1
        cmbZon.SelectedIndex = -1
        If cmbReport_setting.Properties.Items.Count > 0 Then
            cmbReport_setting.SelectedIndex = 0
        Else
            cmbReport_setting.SelectedIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Button and label texts come from numbered translation lookups. The minutes label joins two
    ''' entries, with the second one lower-cased.
    ''' </summary>
    Private Sub translate_form()
        btnCreate.Text = tlFensavo.Tl(515)
        btnDelete.Text = tlFensavo.Tl(281)
        btnEdit.Text = tlFensavo.Tl(506)
        btnUpdate.Text = tlFensavo.Tl(169)

        lblSchedule.Text = tlFensavo.Tl(1037)
        lblMinutes_back.Text = tlFensavo.Tl(5004) & " " & LCase(tlFensavo.Tl(1517))
        lblCategory.Text = tlFensavo.Tl(332)
        lblDepartment.Text = tlFensavo.Tl(2)
        lblZone.Text = tlFensavo.Tl(331)
        lblReport_setting.Text = tlFensavo.Tl(6051)
    End Sub

    ''' <summary>
    ''' A container is refilled only when its data type matches and its stored timestamp differs
    ''' from the data's tmsLastUpdate, so a repeated event for the same load is ignored. For
    ''' example, after a forced reload of ShiftOverhandSchedules with a new timestamp, only the
    ''' gcSchedules entry matches and LoadGridControl runs; the four combo entries are skipped on
    ''' type. Any exception ends the loop and is only logged.
    ''' </summary>
    Private Sub DataManagerDataLoaded(data As clsData) Handles DataManager.dataLoaded
        Try
            For Each datObjectInDictionary As KeyValuePair(Of String, clsDataObjectContainer) In Me.dictDataManagerObjects
                If datObjectInDictionary.Value.DataTimeStamp <> data.tmsLastUpdate AndAlso datObjectInDictionary.Value.dataType = data.getDataType Then
                    Select Case datObjectInDictionary.Value.getContainerType
                        Case clsDataObjectContainer.enmContainerType.ComboBox : LoadComboBox(data, datObjectInDictionary.Value)
                        Case clsDataObjectContainer.enmContainerType.GridControl : LoadGridControl(data, datObjectInDictionary.Value)
                    End Select
                End If
            Next
        Catch ex As Exception
            logg("Exception in ucAdmin_shift_overhand_schedules - DataManagerDataLoaded, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Handles both a DevExpress ComboBoxEdit and a WinForms ComboBox. Items are appended in this
    ''' order: the optional none entry, the optional all entry, then one item per row. Each row item
    ''' carries the code as its value and shows "code - description"; for example, a row with code
    ''' D1 and description Dock becomes "D1 - Dock" with value D1.
    ''' </summary>
    Private Sub LoadComboBox(data As clsData, ContainerObject As clsDataObjectContainer)
        Try
            Dim dataSetData As DataSet = data.getData
            If Not dataSetData Is Nothing AndAlso dataSetData.Tables.Count > 0 Then
                ' If no table has this name, the result is Nothing and the row loop throws. The
                ' Catch logs it, and the timestamp is not stored, so a later event can still fill
                ' the control.
                Dim dataTableData As DataTable = dataSetData.Tables(data.dataTableName)
                Dim objContainer As Object = ContainerObject.getContainer
                If TypeOf objContainer Is DevExpress.XtraEditors.ComboBoxEdit Then
                    Dim cmbContainer As DevExpress.XtraEditors.ComboBoxEdit = objContainer
                    If ContainerObject.AddNone Then cmbContainer.Properties.Items.Add(New TextToValue(ContainerObject.NoneValue, "<" & tlFensavo.Tl(580) & ">"))
                    If ContainerObject.AddAll Then cmbContainer.Properties.Items.Add(New TextToValue(ContainerObject.AllValue, "<" & tlFensavo.Tl(570) & ">"))
                    For Each dataRowData As DataRow In dataTableData.Rows
                        cmbContainer.Properties.Items.Add(New TextToValue(dataRowData.Item(data.codeName), dataRowData.Item(data.codeName) & " - " & dataRowData.Item(data.descriptionName)))
                    Next
                    ' Selects the none entry when AddNone is set, otherwise the all entry when
                    ' AddAll is set, otherwise the first row.
                    If Not ContainerObject.skipSelection Then cmbContainer.SelectedIndex = 0
                ElseIf TypeOf objContainer Is ComboBox Then
                    Dim cmbContainer As ComboBox = objContainer
                    If ContainerObject.AddNone Then cmbContainer.Items.Add(New TextToValue(ContainerObject.NoneValue, "<" & tlFensavo.Tl(580) & ">"))
                    If ContainerObject.AddAll Then cmbContainer.Items.Add(New TextToValue(ContainerObject.AllValue, "<" & tlFensavo.Tl(570) & ">"))
                    For Each dataRowData As DataRow In dataTableData.Rows
                        cmbContainer.Items.Add(New TextToValue(dataRowData.Item(data.codeName), dataRowData.Item(data.codeName) & " - " & dataRowData.Item(data.descriptionName)))
                    Next
                    If Not ContainerObject.skipSelection Then cmbContainer.SelectedIndex = 0
                End If
                ' The timestamp is recorded only after a successful fill, which is what
                ' DataManagerDataLoaded compares against.
                ContainerObject.DataTimeStamp = data.tmsLastUpdate
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_shift_overhand_schedules - LoadComboboxes, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' First binds the container's grid to the table named by dataTableName, restores the saved
    ''' layout for gcSchedules and stores the timestamp. It then binds gcSchedules to the first
    ''' table of the same dataset. When the dataset is missing or has no tables, the grid is
    ''' cleared.
    ''' </summary>
    Private Sub LoadGridControl(data As clsData, ContainerObject As clsDataObjectContainer)
        Try
            Dim dstData As DataSet = data.getData
            If Not dstData Is Nothing AndAlso dstData.Tables.Count > 0 Then
                Dim dtbData As DataTable = dstData.Tables(data.dataTableName)
                If TypeOf ContainerObject.getContainer Is DevExpress.XtraGrid.GridControl Then
                    DirectCast(ContainerObject.getContainer, DevExpress.XtraGrid.GridControl).DataSource = dtbData
                    If ContainerObject.name = gcSchedules.Name Then
                        restore_xml_settings(gcSchedules, lhModule_settings_layout_handler, "object_shift_handover_schedule")
                    End If
                    ContainerObject.DataTimeStamp = data.tmsLastUpdate
                End If
            End If

            If Not dstData Is Nothing AndAlso dstData.Tables.Count > 0 Then
                Me.gcSchedules.DataSource = dstData.Tables(0)
                With DirectCast(Me.gcSchedules.ViewCollection(0), DevExpress.XtraGrid.Views.Grid.GridView)
                    Dim dgcColumn As DevExpress.XtraGrid.Columns.GridColumn
                    For Each dgcColumn In .Columns
                        If dgcColumn.FieldName = "record_no" Then dgcColumn.Visible = False
                        If dgcColumn.FieldName = "company_id" Then dgcColumn.Visible = False
                        ' Every visible column gets its caption from ttTranslate, keyed by field
                        ' name, including the two columns hidden above.
                        dgcColumn.Caption = ttTranslate.translate(dgcColumn.FieldName)
                    Next
                    Me.gvSchedules.BestFitColumns()
                    ' Turning auto width off after best-fitting keeps the fitted widths, instead
                    ' of squeezing all columns into the view's width.
                    Me.gvSchedules.OptionsView.ColumnAutoWidth = False
                End With
            Else
                Me.gcSchedules.DataSource = Nothing
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_shift_overhand_schedules - LoadGridControl, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the first selected row. If nothing is selected, indexing the empty selection throws and
    ''' the Catch only logs it, so the inputs keep their previous values.
    ''' </summary>
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            Dim oDr As DataRow = gvSchedules.GetDataRow(gvSchedules.GetSelectedRows(0))
            If Not oDr Is Nothing Then
                intRecord_no = oDr("record_no")
                cmbSchedule.SelectedItem = oDr.Item("schedule")
                seMinutes_back.Value = oDr.Item("minutes_back")
                cmbDepartment.SelectedItem = oDr.Item("department")
                cmbCategory.SelectedItem = oDr.Item("category")
                cmbZon.SelectedItem = oDr.Item("zone")
                ' A null report_setting becomes -1, the ID carried by the none entry that
                ' RunWorkerCompleted adds.
                cmbReport_setting.SelectedItem = IIf(IsDBNull(oDr.Item("report_setting")), -1, oDr.Item("report_setting"))
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_shift_overhand_schedules - btnEdit_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        Try
            ' With no schedule selected a message is shown and nothing is saved.
            If cmbSchedule.SelectedItem Is Nothing Then
                MsgBox(tlFensavo.Tl(5307), MsgBoxStyle.Exclamation, StrApp)
                Exit Sub
            End If
            ' Values come from the TextToValue and TextToID items. If a combo has no selection,
            ' the cast yields Nothing and reading its member throws; the Catch logs this and
            ' nothing is saved.
            Dim schedule_record_no As Integer = CType(cmbSchedule.SelectedItem, TextToValue).value
            Dim department As String = CType(cmbDepartment.SelectedItem, TextToValue).value
            Dim category As String = CType(cmbCategory.SelectedItem, TextToValue).value
            Dim zone As String = CType(cmbZon.SelectedItem, TextToValue).value
            ' This is -1 when the none entry is chosen.
            Dim report_setting As Integer = CType(cmbReport_setting.SelectedItem, TextToID).ID
            Dim minutes_back As Integer = seMinutes_back.Value

            If Not IsDBNull(schedule_record_no) Then
                ' On success the schedule data is reloaded with the force flag and the form is
                ' cleared. On a False result a message is shown and the inputs are kept so the
                ' user can retry.
                If objwsAdmin.fensavo_save_shift_handover_schedule_20_0_21(StrCompany_id, StrCompany_key, schedule_record_no, minutes_back, department, category, zone, report_setting) Then
                    DataManager.loadData(clsData.enmDataType.ShiftOverhandSchedules, True)
                    clear_form()
                Else
                    MsgBox(tlFensavo.Tl(4494), MsgBoxStyle.Exclamation, StrApp)
                End If
            Else
                MsgBox(tlFensavo.Tl(5307), MsgBoxStyle.Exclamation, StrApp)
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_shift_overhand_schedules - btnCreate_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same inputs and checks as Create, and also sends intRecord_no to identify the row
    ''' being changed.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            If cmbSchedule.SelectedItem Is Nothing Then
                MsgBox(tlFensavo.Tl(5307), MsgBoxStyle.Exclamation, StrApp)
                Exit Sub
            End If
            Dim schedule_record_no As Integer = CType(cmbSchedule.SelectedItem, TextToValue).value
            Dim department As String = CType(cmbDepartment.SelectedItem, TextToValue).value
            Dim category As String = CType(cmbCategory.SelectedItem, TextToValue).value
            Dim zone As String = CType(cmbZon.SelectedItem, TextToValue).value
            Dim report_setting As Integer = CType(cmbReport_setting.SelectedItem, TextToID).ID
            Dim minutes_back As Integer = seMinutes_back.Value

            If Not IsDBNull(schedule_record_no) Then
                ' intRecord_no comes from the last Edit click and holds 0 before it.
                If objwsAdmin.fensavo_update_shift_handover_schedule_20_0_21(StrCompany_id, StrCompany_key, schedule_record_no, minutes_back, department, category, zone, intRecord_no, report_setting) Then
                    DataManager.loadData(clsData.enmDataType.ShiftOverhandSchedules, True)
                    clear_form()
                Else
                    MsgBox(tlFensavo.Tl(4494), MsgBoxStyle.Exclamation, StrApp)
                End If
            Else
                MsgBox(tlFensavo.Tl(5307), MsgBoxStyle.Exclamation, StrApp)
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_shift_overhand_schedules - btnCreate_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Works on the focused row, whereas Edit uses the selection. After confirmation it calls
    ''' delete, reloads the list and clears the form whether or not the call succeeded. The failure
    ''' message appears only after that reload.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            Dim oDr As DataRow = Me.gvSchedules.GetFocusedDataRow
            If Not oDr Is Nothing Then
                Dim strMsg As String = False
                Dim intDelete_record_no As Integer = oDr("record_no")
                Dim bytResp As MsgBoxResult = MsgBox(tlFensavo.Tl(4563), MsgBoxStyle.YesNo, tlFensavo.Tl(1981))
                If bytResp = MsgBoxResult.Yes Then
                    Dim blnOk As Boolean = objwsAdmin.fensavo_delete_shift_handover_schedule(StrCompany_id, StrCompany_key, intDelete_record_no)
                    DataManager.loadData(clsData.enmDataType.ShiftOverhandSchedules, True)
                    clear_form()
                    If Not blnOk Then MsgBox(tlFensavo.Tl(5203), MsgBoxStyle.Exclamation, StrApp)
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_shift_overhand_schedules - btnDelete_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a worker thread, so it touches no controls and only stores the returned dataset. It
    ''' requests the report settings stored under the name shift_handover_excel, with an empty user
    ''' name.
    ''' </summary>
    Private Sub bgwLoad_templates_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_templates.DoWork
        Try
            Dim bjsData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_report_settings)
            Dim rdReturn As New FensavoReturnData
            bjsData.AddValue("report_name", "shift_handover_excel")
            bjsData.AddValue("user_name", "")
            rdReturn = bjsData.Execute
            dsReport_templates = rdReturn.GetReturnValue
        Catch ex As Exception
            logg("Exception in ucAdmin_shift_overhand_schedules - bgwLoad_templates_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread. The list is rebuilt only when data arrived, so after a failed fetch
    ''' the previous items remain. The first item is the none entry with ID -1. Rows with a null or
    ''' non-positive record_no, or a null or empty setting_name, are skipped. For example, rows (5,
    ''' "A") and (null, "B") give the items none and A.
    ''' </summary>
    Private Sub bgwLoad_templates_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_templates.RunWorkerCompleted
        Try
            If Not dsReport_templates Is Nothing AndAlso dsReport_templates.Tables.Count > 0 Then
                cmbReport_setting.Properties.Items.Clear()
                cmbReport_setting.Properties.Items.Add(New TextToID(-1, "<" & tlFensavo.Tl(580) & ">"))
                For Each drRow As DataRow In dsReport_templates.Tables(0).Rows
                    Dim intID As Integer = IIf(IsDBNull(drRow.Item("record_no")), -1, drRow.Item("record_no"))
                    Dim strName As String = IIf(IsDBNull(drRow.Item("setting_name")), "", drRow.Item("setting_name"))
                    If intID > 0 AndAlso strName <> "" Then
                        cmbReport_setting.Properties.Items.Add(New TextToID(intID, strName))
                    End If
                Next
                ' Selects the none entry, which matches what clear_form picks when the list is not
                ' empty.
                cmbReport_setting.SelectedIndex = 0
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_shift_overhand_schedules - bgwLoad_templates_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub
End Class
