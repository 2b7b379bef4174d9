''' <summary>
''' Maintains scheduled targets by listing existing target schedules in gcTargets and letting the
''' user create, edit, update and delete them through objwsAdmin. On Load, each data-driven editor
''' is registered as a clsDataObjectContainer in dictDataManagerObjects and the shared
''' clsDataManager is asked to load that editor's data type. The dataLoaded handler then routes each
''' arriving clsData to LoadComboBox, LoadGridControl or LoadSearchLookUpEdit by container type.
''' Each loader stamps its container with the data's timestamp, so later events carrying the same
''' timestamp are skipped. Edit copies the selected grid row into the input editors and keeps its
''' record number in intSelectedRecordNo, which Update requires; Create sends -1 instead. After a
''' save or delete, a reload of the target schedule data is requested.
''' </summary>
Public Class ucAdmin_scheduled_targets
    ''' <summary>
    ''' Shared data source for every editor on this control; its dataLoaded event is the only path
    ''' by which loaded data reaches the editors.
    ''' </summary>
    Friend WithEvents dmDatamanager As clsDataManager
    ''' <summary>
    ''' One container per data-bound control, keyed by the control's Name. The key is what the
    ''' ContainsKey guards in Load check, and DataManagerDataLoaded walks these values to find which
    ''' controls a data type feeds.
    ''' </summary>
    Private dictDataManagerObjects As New Dictionary(Of String, clsDataObjectContainer)

    ''' <summary>
    ''' Used only to turn grid column field names into captions in LoadGridControl; the constructor
    ''' loads it before any data can arrive.
    ''' </summary>
    Private ttTranslate_table As Translate_Tables

    ''' <summary>
    ''' Saves and restores the column layout of gcTargets for the current user; LoadGridControl
    ''' applies default column settings only when no saved layout is loaded.
    ''' </summary>
    Private WithEvents lhLayout_handler As Layout_Handler

    ''' <summary>
    ''' Record number of the schedule loaded by Edit, or -1 when none is loaded. SaveTargetSchedule
    ''' refuses an update while it is -1, and Delete and ClearSelection reset it to -1.
    ''' </summary>
    Private intSelectedRecordNo As Integer = -1

    ''' <summary>
    ''' The order of steps matters: the translation table is loaded before any grid captions are
    ''' set, and the layout handler is configured with owner and function name before
    ''' LoadGridControl asks it for saved settings.
    ''' </summary>
    Public Sub New(ByVal dmDataManager As clsDataManager)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Me.dmDatamanager = dmDataManager

        Me.ttTranslate_table = New Translate_Tables

        ttTranslate_table.load_translation()

        ' The handler is bound to gcTargets. The Owner and the two name properties set below
        ' identify which saved layout belongs to this screen and user.
        Me.lhLayout_handler = New Layout_Handler(Me.gcTargets)

        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "admin_target_schedules"
        lhLayout_handler.custom_overview_menu_name = "admin_target_schedules"

        ' Besides setting captions, this fills the four fixed option lists, so they already hold
        ' items when the user first sees the control.
        TranslateForm()

    End Sub

    ''' <summary>
    ''' Sets every label and button caption from tlFensavo.Tl, then fills the fixed option combos.
    ''' Those combos have no data-manager container, so they are filled here rather than in Load.
    ''' </summary>
    Private Sub TranslateForm()
        lblSchedule.Text = tlFensavo.Tl(4882)
        lblTarget_start_time.Text = tlFensavo.Tl(2547)
        lblMinutes_forward.Text = tlFensavo.Tl(6975)
        lblTarget_type.Text = tlFensavo.Tl(6980)
        lblProduction_type.Text = tlFensavo.Tl(2543)
        lblTarget_group.Text = tlFensavo.Tl(6976)
        lblMachines.Text = tlFensavo.Tl(1)
        lblDepartment.Text = tlFensavo.Tl(2)
        lblCategory.Text = tlFensavo.Tl(332)
        lblZone.Text = tlFensavo.Tl(331)
        lblTargetDataType.Text = tlFensavo.Tl(7032)
        lblTargetQuantity.Text = tlFensavo.Tl(7033)
        btnDelete.Text = tlFensavo.Tl(281)
        btnEdit.Text = tlFensavo.Tl(506)
        btnUpdate.Text = tlFensavo.Tl(169)
        btnCreate.Text = tlFensavo.Tl(515)
        LoadTargetTypes()
        LoadTargetGroups()
        LoadProductionTypes()
        LoadTargetDataTypes()
    End Sub

    ''' <summary>
    ''' The values here are the strings sent as target_type. "fixed_value" is also compared
    ''' literally in cmbTargetType_SelectedIndexChanged, SaveTargetSchedule and btnEdit_Click, so
    ''' renaming it would break the quantity handling.
    ''' </summary>
    Private Sub LoadTargetTypes()

        Me.cmbTargetType.Properties.Items.Clear()

        cmbTargetType.Properties.Items.Add(New TextToValue("planned_orders", tlFensavo.Tl(2568)))
        cmbTargetType.Properties.Items.Add(New TextToValue("planned_time_without_setup_time", tlFensavo.Tl(6977)))
        cmbTargetType.Properties.Items.Add(New TextToValue("fixed_value", tlFensavo.Tl(7030)))

        ' Starts on the first option, "planned_orders", so target_type is not empty on a first
        ' save unless ClearSelection has reset it.
        cmbTargetType.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' The values "shift", "daily" and "week" are sent unchanged as production_type, and
    ''' btnEdit_Click matches stored rows against them with FindItemByValue.
    ''' </summary>
    Private Sub LoadProductionTypes()

        Me.cmbProductionType.Properties.Items.Clear()
        cmbProductionType.Properties.Items.Add(New TextToValue("shift", tlFensavo.Tl(197)))
        cmbProductionType.Properties.Items.Add(New TextToValue("daily", tlFensavo.Tl(1039)))
        cmbProductionType.Properties.Items.Add(New TextToValue("week", tlFensavo.Tl(129)))
        cmbProductionType.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' The four values must match the Case labels in cmbTargetGroup_SelectedIndexChanged and
    ''' SaveTargetSchedule and the literals passed to FindItemByValue in btnEdit_Click; an item
    ''' whose value matches none of them makes SaveTargetSchedule show message 7029.
    ''' </summary>
    Private Sub LoadTargetGroups()

        Me.cmbTargetGroup.Properties.Items.Clear()

        cmbTargetGroup.Properties.Items.Add(New TextToValue("machine", tlFensavo.Tl(1)))
        cmbTargetGroup.Properties.Items.Add(New TextToValue("department", tlFensavo.Tl(2)))
        cmbTargetGroup.Properties.Items.Add(New TextToValue("category", tlFensavo.Tl(332)))
        cmbTargetGroup.Properties.Items.Add(New TextToValue("zone", tlFensavo.Tl(331)))
        ' Selecting index 0 makes "machine" the default group, so only the machine lookup starts
        ' as the group the save will read.
        cmbTargetGroup.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' The values "quantity" and "time" become target_data_type in SaveTargetSchedule;
    ''' btnEdit_Click falls back to "quantity" when a row has no stored value.
    ''' </summary>
    Private Sub LoadTargetDataTypes()
        Me.cmbTargetDataType.Properties.Items.Clear()

        cmbTargetDataType.Properties.Items.Add(New TextToValue("quantity", tlFensavo.Tl(574)))
        cmbTargetDataType.Properties.Items.Add(New TextToValue("time", tlFensavo.Tl(27)))
        cmbTargetDataType.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Repeats one pattern for six controls: register a container for the control, then request its
    ''' data type. Registering before the request means the container is already in the dictionary
    ''' when the matching dataLoaded event is handled.
    ''' </summary>
    Private Sub ucAdmin_scheduled_targets_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' The guard keeps a second Load from calling Dictionary.Add with an existing key, which
        ' would throw.
        If Not dictDataManagerObjects.ContainsKey(slueMachine.Name) Then
            Dim ContainerObject = New clsDataObjectContainer(Me.slueMachine.Name, clsDataObjectContainer.enmContainerType.SearchLookUpEdit, clsData.enmDataType.Machine)
            ContainerObject.setContainer(Me.slueMachine)
            ' skipSelection is True for every container on this control, so after filling, the
            ' combo boxes are left with no item selected instead of jumping to index 0.
            ContainerObject.skipSelection = True
            dictDataManagerObjects.Add(slueMachine.Name, ContainerObject)
        End If

        ' Each request passes False, whereas the saves and deletes pass True when they reload
        ' target schedules.
        dmDatamanager.loadData(New clsDataDescriptor(clsData.enmDataType.Machine, False))

        If Not dictDataManagerObjects.ContainsKey(slueSchedules.Name) Then
            Dim ContainerObject = New clsDataObjectContainer(Me.slueSchedules.Name, clsDataObjectContainer.enmContainerType.SearchLookUpEdit, clsData.enmDataType.InternalActivityTimeSchedules)
            ContainerObject.setContainer(Me.slueSchedules)
            ContainerObject.skipSelection = True
            dictDataManagerObjects.Add(slueSchedules.Name, ContainerObject)
        End If

        dmDatamanager.loadData(New clsDataDescriptor(clsData.enmDataType.InternalActivityTimeSchedules, False))

        If Not dictDataManagerObjects.ContainsKey(cmbDepartment.Name) Then
            Dim ContainerObject = New clsDataObjectContainer(Me.cmbDepartment.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Department)
            ContainerObject.setContainer(Me.cmbDepartment)
            ContainerObject.skipSelection = True
            dictDataManagerObjects.Add(cmbDepartment.Name, ContainerObject)
        End If

        dmDatamanager.loadData(New clsDataDescriptor(clsData.enmDataType.Department, False))

        If Not dictDataManagerObjects.ContainsKey(cmbCategory.Name) Then
            Dim ContainerObject = New clsDataObjectContainer(Me.cmbCategory.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Category)
            ContainerObject.setContainer(Me.cmbCategory)
            ContainerObject.skipSelection = True
            dictDataManagerObjects.Add(cmbCategory.Name, ContainerObject)
        End If

        dmDatamanager.loadData(New clsDataDescriptor(clsData.enmDataType.Category, False))

        If Not dictDataManagerObjects.ContainsKey(cmbZone.Name) Then
            Dim ContainerObject = New clsDataObjectContainer(Me.cmbZone.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Zone)
            ContainerObject.setContainer(Me.cmbZone)
            ContainerObject.skipSelection = True
            dictDataManagerObjects.Add(cmbZone.Name, ContainerObject)
        End If

        dmDatamanager.loadData(New clsDataDescriptor(clsData.enmDataType.Zone, False))

        If Not dictDataManagerObjects.ContainsKey(gcTargets.Name) Then
            ' The grid container uses data type TargetSchedule; this is the data that saves and
            ' deletes reload, and it reaches the grid through this container.
            Dim ContainerObject = New clsDataObjectContainer(Me.gcTargets.Name, clsDataObjectContainer.enmContainerType.GridControl, clsData.enmDataType.TargetSchedule)
            ContainerObject.setContainer(Me.gcTargets)
            ContainerObject.skipSelection = True
            dictDataManagerObjects.Add(gcTargets.Name, ContainerObject)
        End If

        dmDatamanager.loadData(New clsDataDescriptor(clsData.enmDataType.TargetSchedule, False))

    End Sub

    ''' <summary>
    ''' One data type can feed several containers, so every container is checked. For example, if
    ''' Department data arrives stamped T2 and cmbDepartment's container still holds T1, the combo
    ''' is refilled and stamped T2. A second event still stamped T2 changes nothing, and containers
    ''' of other types are untouched.
    ''' </summary>
    Private Sub DataManagerDataLoaded(data As clsData) Handles dmDatamanager.dataLoaded

        Try

            For Each item In dictDataManagerObjects

                ' Both conditions are needed: the type match picks the right control, and the
                ' timestamp inequality prevents rebuilding a control from data it already shows.
                If item.Value.DataTimeStamp <> data.tmsLastUpdate AndAlso item.Value.dataType = data.getDataType Then
                    Select Case item.Value.getContainerType
                        Case clsDataObjectContainer.enmContainerType.ComboBox
                            LoadComboBox(data, item.Value)
                        Case clsDataObjectContainer.enmContainerType.GridControl
                            LoadGridControl(data, item.Value)
                        Case clsDataObjectContainer.enmContainerType.SearchLookUpEdit
                            LoadSearchLookUpEdit(data, item.Value)
                    End Select
                End If

            Next

        Catch ex As Exception
            ' Errors are logged, left as a breadcrumb and reported to Bugsnag, then swallowed so
            ' the control stays usable; every handler in this class follows the same pattern.
            logg("Exception in ucAdmin_scheduled_targets - DataManagerDataLoaded, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred ucAdmin_scheduled_targets - DataManagerDataLoaded", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Fills either a DevExpress ComboBoxEdit or a WinForms ComboBox with the same item order:
    ''' optional None entry, optional All entry, then one item per data row. Data is read through
    ''' the clsData name properties, so the same method serves departments, categories and zones.
    ''' </summary>
    Private Sub LoadComboBox(data As clsData, ByVal ContainerObject As clsDataObjectContainer)

        Try

            Dim dsData = data.getData

            ' With no DataSet or no tables, nothing is filled and the timestamp is not stamped, so
            ' a later event with the same timestamp can still fill the control.
            If Not dsData Is Nothing AndAlso dsData.Tables.Count > 0 Then

                ' The table is copied because filtering below replaces dtData; the shared
                ' DataSet's table is not modified by this control.
                Dim dtData = dsData.Tables(data.dataTableName).Copy

                ' An empty Filter means all rows are used; otherwise DataView.ToTable keeps only
                ' rows matching the row-filter expression.
                If ContainerObject.Filter <> "" Then
                    Dim dv = New DataView(dtData)
                    dv.RowFilter = ContainerObject.Filter
                    dtData = dv.ToTable
                End If

                Dim returnedContainerObject = ContainerObject.getContainer

                If TypeOf returnedContainerObject Is DevExpress.XtraEditors.ComboBoxEdit Then

                    Dim objCombobox As DevExpress.XtraEditors.ComboBoxEdit = DirectCast(returnedContainerObject, DevExpress.XtraEditors.ComboBoxEdit)

                    objCombobox.Properties.Items.Clear()

                    If ContainerObject.AddNone Then
                        objCombobox.Properties.Items.Add(New TextToValue(ContainerObject.NoneValue, ContainerObject.NoneDescription))
                    End If

                    If ContainerObject.AddAll Then
                        objCombobox.Properties.Items.Add(New TextToValue(ContainerObject.AllValue, ContainerObject.AllDescription))
                    End If

                    For Each row As DataRow In dtData.Rows
                        ' Each item's value is the code column and its text is code and
                        ' description joined. For example, a row with code "D10" and description
                        ' "Assembly" shows "D10 - Assembly" with value "D10", and that value is
                        ' what SaveTargetSchedule sends and what FindItemByValue matches in
                        ' btnEdit_Click.
                        objCombobox.Properties.Items.Add(New TextToValue(row(data.codeName), row.Item(data.codeName) & " - " & row.Item(data.descriptionName)))
                    Next

                    If Not ContainerObject.skipSelection Then
                        objCombobox.SelectedIndex = 0
                    End If

                ElseIf TypeOf returnedContainerObject Is System.Windows.Forms.ComboBox Then

                    Dim objCombobox As System.Windows.Forms.ComboBox = DirectCast(returnedContainerObject, System.Windows.Forms.ComboBox)

                    objCombobox.Items.Clear()

                    If ContainerObject.AddNone Then
                        objCombobox.Items.Add(New TextToValue(ContainerObject.NoneValue, ContainerObject.NoneDescription))
                    End If

                    If ContainerObject.AddAll Then
                        objCombobox.Items.Add(New TextToValue(ContainerObject.AllValue, ContainerObject.AllDescription))
                    End If

                    For Each row As DataRow In dtData.Rows
                        objCombobox.Items.Add(New TextToValue(row(data.codeName), row.Item(data.codeName) & " - " & row.Item(data.descriptionName)))
                    Next

                    If Not ContainerObject.skipSelection Then
                        objCombobox.SelectedIndex = 0
                    End If

                End If

                ' The stamp is set even when the control is neither combo type, so an unsupported
                ' control is not retried for the same data.
                ContainerObject.DataTimeStamp = data.tmsLastUpdate

            End If

        Catch ex As Exception
            logg("Exception in ucAdmin_scheduled_targets - LoadComboboxes, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred ucAdmin_scheduled_targets - LoadComboboxes", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the table directly, without copying, to the grid's first view. Default visibility and
    ''' formats are applied only when the layout handler has no saved layout to restore, but
    ''' captions are always re-translated.
    ''' </summary>
    Private Sub LoadGridControl(ByVal data As clsData, ByVal ContainerObject As clsDataObjectContainer)

        Try

            Dim dsData = data.getData

            If Not dsData Is Nothing AndAlso dsData.Tables.Count > 0 Then

                Dim dtData = dsData.Tables(data.dataTableName)

                If TypeOf ContainerObject.getContainer Is DevExpress.XtraGrid.GridControl Then
                    Dim GridControlObject As DevExpress.XtraGrid.GridControl = DirectCast(ContainerObject.getContainer, DevExpress.XtraGrid.GridControl)
                    ' Assumes the grid's first view is a GridView; any other view type makes
                    ' DirectCast throw, which the Catch below reports.
                    Dim GridViewObject As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(GridControlObject.Views.Item(0), DevExpress.XtraGrid.Views.Grid.GridView)
                    GridControlObject.DataSource = dtData

                    ' A saved layout takes precedence. The defaults below run only when
                    ' load_settings_to_grid returns False, so a user's hidden or reordered columns
                    ' survive reloads.
                    If Not lhLayout_handler.load_settings_to_grid(False) Then
                        For Each Col As DevExpress.XtraGrid.Columns.GridColumn In GridViewObject.Columns
                            Col.Visible = True

                            ' record_no is hidden but stays in the bound row, where
                            ' btnDelete_Click and btnEdit_Click read it.
                            If Col.FieldName = "record_no" Then Col.Visible = False

                            ' target_start_time shows only the time of day, while next_run and
                            ' last_run show full date and time.
                            If Col.FieldName = "target_start_time" Then
                                Col.DisplayFormat.FormatType = Global.DevExpress.Utils.FormatType.DateTime
                                Col.DisplayFormat.FormatString = "HH:mm:ss"
                            End If

                            If Col.FieldName = "next_run" Then
                                Col.DisplayFormat.FormatType = Global.DevExpress.Utils.FormatType.DateTime
                                Col.DisplayFormat.FormatString = "yyyy-MM-dd HH:mm:ss"
                            End If

                            If Col.FieldName = "last_run" Then
                                Col.DisplayFormat.FormatType = Global.DevExpress.Utils.FormatType.DateTime
                                Col.DisplayFormat.FormatString = "yyyy-MM-dd HH:mm:ss"
                            End If
                        Next
                        ' Columns are first fitted to their content, and auto width is then
                        ' switched off so those fitted widths are kept instead of being squeezed
                        ' to the grid's width.
                        GridViewObject.BestFitColumns()
                        GridViewObject.OptionsView.ColumnAutoWidth = False
                    End If

                    ' Runs whether or not a saved layout was applied, so captions follow the
                    ' current translation table rather than whatever the saved layout stored.
                    For Each col As DevExpress.XtraGrid.Columns.GridColumn In GridViewObject.Columns
                        col.Caption = ttTranslate_table.translate(col.FieldName)
                    Next

                    ' Only stamped when the container really is a GridControl; otherwise nothing
                    ' was bound and the next event is tried again.
                    ContainerObject.DataTimeStamp = data.tmsLastUpdate

                End If

            End If

        Catch ex As Exception
            logg("Exception in ucAdmin_scheduled_targets - LoadGridControl, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred ucAdmin_scheduled_targets - LoadGridControl", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Binds the table to a SearchLookUpEdit and builds its popup columns by hand for the two data
    ''' types used here: schedules and machines. Any other type only gets the data source.
    ''' </summary>
    Private Sub LoadSearchLookUpEdit(ByVal data As clsData, ByVal ContainerObject As clsDataObjectContainer)

        Try

            Dim dsData = data.getData

            If Not dsData Is Nothing AndAlso dsData.Tables.Count > 0 Then

                Dim dtData = dsData.Tables(data.dataTableName)

                If TypeOf ContainerObject.getContainer Is DevExpress.XtraEditors.SearchLookUpEdit Then
                    Dim SearchLookUpEditControl As DevExpress.XtraEditors.SearchLookUpEdit = DirectCast(ContainerObject.getContainer, DevExpress.XtraEditors.SearchLookUpEdit)
                    ' Turning off auto-population means the popup shows only the columns added
                    ' below, not every column of the table.
                    SearchLookUpEditControl.Properties.PopupView.OptionsBehavior.AutoPopulateColumns = False
                    SearchLookUpEditControl.Properties.DataSource = dtData

                    Select Case data.getDataType

                        Case clsData.enmDataType.InternalActivityTimeSchedules
                            SearchLookUpEditControl.Properties.DisplayMember = "description"
                            ' The edit value is the schedule's record_no. SaveTargetSchedule
                            ' parses it into schedule_record_no, and btnEdit_Click sets it from
                            ' the row's schedule_record_link.
                            SearchLookUpEditControl.Properties.ValueMember = "record_no"
                            SearchLookUpEditControl.Properties.PopupView.Columns.Clear()

                            Dim col_description = SearchLookUpEditControl.Properties.PopupView.Columns.AddField("description")

                            col_description.VisibleIndex = 0
                            col_description.Caption = tlFensavo.Tl(19)

                            ' The caption reuses the text set on lblProduction_type.
                            Dim col_time_type = SearchLookUpEditControl.Properties.PopupView.Columns.AddField("time_type")

                            col_time_type.VisibleIndex = 1
                            col_time_type.Caption = tlFensavo.Tl(2543)

                            Dim col_time_start = SearchLookUpEditControl.Properties.PopupView.Columns.AddField("time_start")

                            col_time_start.VisibleIndex = 2
                            col_time_start.Caption = tlFensavo.Tl(51) + " 1"

                            ' The extra start-time columns 2 to 12 are added with captions but
                            ' kept hidden; only description, time_type and time_start are shown by
                            ' default.
                            Dim col_time_start_2 = SearchLookUpEditControl.Properties.PopupView.Columns.AddField("time_start_2")

                            col_time_start_2.VisibleIndex = 2
                            col_time_start_2.Caption = tlFensavo.Tl(51) + " 2"
                            col_time_start_2.Visible = False

                            Dim col_time_start_3 = SearchLookUpEditControl.Properties.PopupView.Columns.AddField("time_start_3")

                            col_time_start_3.VisibleIndex = 3
                            col_time_start_3.Caption = tlFensavo.Tl(51) + " 3"
                            col_time_start_3.Visible = False

                            Dim col_time_start_4 = SearchLookUpEditControl.Properties.PopupView.Columns.AddField("time_start_4")

                            col_time_start_4.VisibleIndex = 4
                            col_time_start_4.Caption = tlFensavo.Tl(51) + " 4"
                            col_time_start_4.Visible = False

                            Dim col_time_start_5 = SearchLookUpEditControl.Properties.PopupView.Columns.AddField("time_start_5")

                            col_time_start_5.VisibleIndex = 5
                            col_time_start_5.Caption = tlFensavo.Tl(51) + " 5"
                            col_time_start_5.Visible = False

                            Dim col_time_start_6 = SearchLookUpEditControl.Properties.PopupView.Columns.AddField("time_start_6")

                            col_time_start_6.VisibleIndex = 6
                            col_time_start_6.Caption = tlFensavo.Tl(51) + " 6"
                            col_time_start_6.Visible = False

                            Dim col_time_start_7 = SearchLookUpEditControl.Properties.PopupView.Columns.AddField("time_start_7")

                            col_time_start_7.VisibleIndex = 7
                            col_time_start_7.Caption = tlFensavo.Tl(51) + " 7"
                            col_time_start_7.Visible = False

                            Dim col_time_start_8 = SearchLookUpEditControl.Properties.PopupView.Columns.AddField("time_start_8")

                            col_time_start_8.VisibleIndex = 8
                            col_time_start_8.Caption = tlFensavo.Tl(51) + " 8"
                            col_time_start_8.Visible = False

                            Dim col_time_start_9 = SearchLookUpEditControl.Properties.PopupView.Columns.AddField("time_start_9")

                            col_time_start_9.VisibleIndex = 9
                            col_time_start_9.Caption = tlFensavo.Tl(51) + " 9"
                            col_time_start_9.Visible = False

                            Dim col_time_start_10 = SearchLookUpEditControl.Properties.PopupView.Columns.AddField("time_start_10")

                            col_time_start_10.VisibleIndex = 10
                            col_time_start_10.Caption = tlFensavo.Tl(51) + " 10"
                            col_time_start_10.Visible = False

                            Dim col_time_start_11 = SearchLookUpEditControl.Properties.PopupView.Columns.AddField("time_start_11")

                            col_time_start_11.VisibleIndex = 11
                            col_time_start_11.Caption = tlFensavo.Tl(51) + " 11"
                            col_time_start_11.Visible = False

                            Dim col_time_start_12 = SearchLookUpEditControl.Properties.PopupView.Columns.AddField("time_start_12")

                            col_time_start_12.VisibleIndex = 12
                            col_time_start_12.Caption = tlFensavo.Tl(51) + " 12"
                            col_time_start_12.Visible = False

                        Case clsData.enmDataType.Machine
                            SearchLookUpEditControl.Properties.DisplayMember = "object_no"
                            ' Both display and value are object_no, so the edit value is the
                            ' machine number string that SaveTargetSchedule sends as machine and
                            ' that btnEdit_Click writes back.
                            SearchLookUpEditControl.Properties.ValueMember = "object_no"
                            SearchLookUpEditControl.Properties.PopupView.Columns.Clear()

                            Dim col_object_no = SearchLookUpEditControl.Properties.PopupView.Columns.AddField("object_no")
                            col_object_no.VisibleIndex = 0

                            col_object_no.Caption = tlFensavo.Tl(1)

                            Dim col_description = SearchLookUpEditControl.Properties.PopupView.Columns.AddField("object_description")

                            col_description.VisibleIndex = 1
                            col_description.Caption = tlFensavo.Tl(19)

                    End Select

                    ' Stamped after the columns are built, so a later event with newer data
                    ' rebuilds the columns as well as the source.
                    ContainerObject.DataTimeStamp = data.tmsLastUpdate

                End If

            End If

        Catch ex As Exception
            logg("Exception in ucAdmin_scheduled_targets - LoadSearchLookUpEdit, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred ucAdmin_scheduled_targets - LoadSearchLookUpEdit", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Enables exactly one of the four target editors for each known group value.
    ''' SaveTargetSchedule reads only the editor that matches the group, and setting this combo in
    ''' btnEdit_Click triggers this handler as well.
    ''' </summary>
    Private Sub cmbTargetGroup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbTargetGroup.SelectedIndexChanged
        Select Case (CType(cmbTargetGroup.SelectedItem, TextToValue)).value

            Case "machine"
                Me.slueMachine.Enabled = True
                Me.cmbDepartment.Enabled = False
                Me.cmbCategory.Enabled = False
                Me.cmbZone.Enabled = False

            Case "department"
                Me.slueMachine.Enabled = False
                Me.cmbDepartment.Enabled = True
                Me.cmbCategory.Enabled = False
                Me.cmbZone.Enabled = False

            Case "category"
                Me.slueMachine.Enabled = False
                Me.cmbDepartment.Enabled = False
                Me.cmbCategory.Enabled = True
                Me.cmbZone.Enabled = False

            Case "zone"
                Me.slueMachine.Enabled = False
                Me.cmbDepartment.Enabled = False
                Me.cmbCategory.Enabled = False
                Me.cmbZone.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' Deletes the focused schedule after a Yes/No confirmation, then requests fresh target
    ''' schedule data and clears the edit selection whether or not the service call succeeded.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click

        Try
            ' Returns Nothing when no row is focused, in which case the click does nothing.
            Dim row = Me.gvTargets.GetFocusedDataRow()

            If Not row Is Nothing Then
                Dim delete_entry As String = False

                ' Taken from the hidden record_no column, which LoadGridControl keeps in the bound
                ' row.
                Dim delete_record_no As Integer = row.Item("record_no")

                Dim result As MsgBoxResult = MsgBox(tlFensavo.Tl(4563), MsgBoxStyle.YesNo, tlFensavo.Tl(1981))

                If result = MsgBoxResult.Yes Then

                    ' The service reports success as a Boolean; a False result is shown to the
                    ' user only after the reload has been requested.
                    Dim result_s As Boolean = objwsAdmin.fensavo_delete_target_schedules(StrCompany_id, StrCompany_key, delete_record_no)

                    dmDatamanager.loadData(clsData.enmDataType.TargetSchedule, True)

                    ' Resetting here stops a following Update from targeting the deleted record,
                    ' because SaveTargetSchedule requires a loaded record number.
                    intSelectedRecordNo = -1

                    If Not result_s Then
                        MsgBox(tlFensavo.Tl(5203), MsgBoxStyle.Exclamation, StrApp)
                    End If

                End If
            End If

        Catch ex As Exception
            logg("Exception in ucAdmin_scheduled_targets - btnDelete_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred ucAdmin_scheduled_targets - btnDelete_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            ' False means update: the record number stored by btnEdit_Click is sent, and the save
            ' is refused if none is stored.
            SaveTargetSchedule(False)
        Catch ex As Exception
            logg("Exception in ucAdmin_scheduled_targets - btnUpdate_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred ucAdmin_scheduled_targets - btnUpdate_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        Try
            ' True means create: the service receives -1 as the record number regardless of any
            ' loaded record.
            SaveTargetSchedule(True)
        Catch ex As Exception
            logg("Exception in ucAdmin_scheduled_targets - btnCreate_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred ucAdmin_scheduled_targets - btnCreate_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Validates in a fixed order: an update needs a loaded record, then the chosen target group
    ''' needs a value, then a fixed-value target needs a non-zero quantity, and finally schedule,
    ''' minutes and the two types must be set. Each failure shows a message and sends nothing.
    ''' </summary>
    Private Sub SaveTargetSchedule(saveNew As Boolean)
        Try

            ' Update without a prior Edit, or after ClearSelection or a delete, stops here with
            ' message 6983.
            If Not saveNew AndAlso intSelectedRecordNo = -1 Then
                MsgBox(tlFensavo.Tl(6983))
                Exit Sub
            End If

            Dim schedule_record_no As Integer = 0
            ' If the schedule lookup is empty or not numeric, TryParse leaves 0, and the check
            ' before the service call then rejects the save.
            Integer.TryParse(Convert.ToString(slueSchedules.EditValue), schedule_record_no)
            Dim target_starttime As String = CDate(teStartTime.EditValue).ToString("yyyy-MM-dd HH:mm:ss")
            Dim minutes_forward As Integer = Convert.ToInt32(seMinutesForward.Value)
            ' An empty string stands for no selection, for example after ClearSelection set
            ' SelectedIndex to -1; the final check rejects it.
            Dim target_type As String = If(cmbTargetType.SelectedItem Is Nothing, "", (CType(cmbTargetType.SelectedItem, TextToValue)).value)
            Dim production_type As String = If(cmbProductionType.SelectedItem Is Nothing, "", (CType(cmbProductionType.SelectedItem, TextToValue)).value)
            Dim machine As String = ""
            Dim department As String = ""
            Dim category As String = ""
            Dim zone As String = ""
            Dim target_quantity As Double = 0
            Dim target_data_type As String

            ' Only the field matching the group is filled, and the other three are sent as empty
            ' strings, so a saved row identifies its group by whichever field is non-empty, as
            ' btnEdit_Click relies on.
            Select Case (CType(cmbTargetGroup.SelectedItem, TextToValue)).value

                Case "machine"
                    ' An empty or Nothing edit value on the machine lookup is caught by
                    ' IsNullOrEmpty below and stops the save with message 7029.
                    machine = slueMachine.EditValue
                    department = ""
                    category = ""
                    zone = ""
                    If String.IsNullOrEmpty(machine) Then
                        MsgBox(tlFensavo.Tl(7029), MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If

                Case "department"
                    machine = ""
                    If cmbDepartment.SelectedItem IsNot Nothing Then
                        department = CType(cmbDepartment.SelectedItem, TextToValue).value
                    Else
                        department = ""
                    End If
                    category = ""
                    zone = ""
                    If String.IsNullOrEmpty(department) Then
                        MsgBox(tlFensavo.Tl(7029), MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If

                Case "category"
                    machine = ""
                    department = ""
                    If cmbCategory.SelectedItem IsNot Nothing Then
                        category = CType(cmbCategory.SelectedItem, TextToValue).value
                    Else
                        category = ""
                    End If
                    zone = ""
                    If String.IsNullOrEmpty(category) Then
                        MsgBox(tlFensavo.Tl(7029), MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If

                Case "zone"
                    machine = ""
                    department = ""
                    category = ""
                    If cmbZone.SelectedItem IsNot Nothing Then
                        zone = CType(cmbZone.SelectedItem, TextToValue).value
                    Else
                        zone = ""
                    End If
                    If String.IsNullOrEmpty(zone) Then
                        MsgBox(tlFensavo.Tl(7029), MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If

                ' A group value outside the four known ones is treated like a missing target and
                ' also stops with message 7029.
                Case Else
                    MsgBox(tlFensavo.Tl(7029), MsgBoxStyle.Exclamation)
                    Exit Sub
            End Select

            ' Only fixed-value targets carry a quantity, and 0 is rejected. For example,
            ' fixed_value with quantity 250 is sent as 250, while planned_orders with any quantity
            ' is sent as 0.
            If target_type = "fixed_value" Then
                target_quantity = seTargetQuantity.Value

                If target_quantity = 0 Then
                    MsgBox(tlFensavo.Tl(7031), MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
            Else
                ' Assigning Nothing to a Double gives 0, so every target type other than
                ' fixed_value sends a quantity of 0.
                target_quantity = Nothing
            End If

            target_data_type = (CType(cmbTargetDataType.SelectedItem, TextToValue)).value

            ' All four must hold. For example, schedule 12, 30 minutes and both types set goes
            ' through; leaving the minutes at 0 or the schedule unparsed to 0 shows message 535
            ' instead.
            If schedule_record_no > 0 AndAlso minutes_forward > 0 AndAlso Not String.IsNullOrEmpty(target_type) AndAlso Not String.IsNullOrEmpty(production_type) Then

                If saveNew Then
                    ' Passing -1 as the record number is what marks this call as a create rather
                    ' than an update.
                    objwsAdmin.fensavo_save_target_schedules(StrCompany_id,
                                                                StrCompany_key,
                                                                -1,
                                                                schedule_record_no,
                                                                target_starttime,
                                                                minutes_forward,
                                                                target_type,
                                                                production_type,
                                                                machine,
                                                                department,
                                                                category,
                                                                zone,
                                                                target_data_type,
                                                                target_quantity)
                Else
                    objwsAdmin.fensavo_save_target_schedules(StrCompany_id,
                                                                StrCompany_key,
                                                                intSelectedRecordNo,
                                                                schedule_record_no,
                                                                target_starttime,
                                                                minutes_forward,
                                                                target_type,
                                                                production_type,
                                                                machine,
                                                                department,
                                                                category,
                                                                zone,
                                                                target_data_type,
                                                                target_quantity)

                End If

                ' Requests the target schedule data again, with True as the second argument. The
                ' grid is refilled when the resulting dataLoaded event carries a new timestamp.
                dmDatamanager.loadData(New clsDataDescriptor(clsData.enmDataType.TargetSchedule, True))

                ' Clearing also resets intSelectedRecordNo, so the next Update needs a fresh Edit.
                ClearSelection()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            logg("Exception in ucAdmin_scheduled_targets - SaveTargetSchedule, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred ucAdmin_scheduled_targets - SaveTargetSchedule", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the first selected grid row into the input editors and records its record number for
    ''' a later Update. If no row is selected, indexing the empty selection array throws and the
    ''' Catch reports it.
    ''' </summary>
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click

        Try

            Dim int_selected_index As Integer = gvTargets.GetSelectedRows()(0)
            Dim row As DataRow = gvTargets.GetDataRow(int_selected_index)

            If Not row Is Nothing Then

                Dim intCategory As String = row.Item("category")
                Dim intDepartment As String = row.Item("department")
                Dim intZone As String = row.Item("zone")
                Dim intMachine As String = row.Item("machine")

                ' From here on, Update writes to this record until ClearSelection or a delete
                ' resets it.
                intSelectedRecordNo = row.Item("record_no")

                Me.slueSchedules.EditValue = row.Item("schedule_record_link")
                Me.teStartTime.EditValue = row.Item("target_start_time")
                Me.seMinutesForward.EditValue = row.Item("minutes_forward")
                ' FindItemByValue returns Nothing when no item matches the stored value, which
                ' leaves the combo without a selection. Setting this combo also runs
                ' cmbTargetType_SelectedIndexChanged, which enables or disables the quantity
                ' editor.
                Me.cmbTargetType.SelectedItem = FindItemByValue(Me.cmbTargetType, row.Item("target_type"))
                Me.cmbProductionType.SelectedItem = FindItemByValue(Me.cmbProductionType, row.Item("production_type"))

                ' The first non-empty field wins, in the order machine, category, department,
                ' zone. For example, a row with an empty machine, category "C1" and department
                ' "D1" is shown as a category target for "C1".
                If Not String.IsNullOrEmpty(intMachine) Then
                    ' Setting the group combo runs cmbTargetGroup_SelectedIndexChanged, so the
                    ' matching editor is enabled before its value is written.
                    Me.cmbTargetGroup.SelectedItem = FindItemByValue(Me.cmbTargetGroup, "machine")
                    Me.slueMachine.EditValue = intMachine
                    Me.cmbDepartment.SelectedIndex = -1
                    Me.cmbCategory.SelectedIndex = -1
                    Me.cmbZone.SelectedIndex = -1
                ElseIf Not String.IsNullOrEmpty(intCategory) Then
                    Me.cmbTargetGroup.SelectedItem = FindItemByValue(Me.cmbTargetGroup, "category")
                    Me.slueMachine.EditValue = ""
                    Me.cmbDepartment.SelectedIndex = -1
                    Me.cmbCategory.SelectedItem = FindItemByValue(Me.cmbCategory, intCategory)
                    Me.cmbZone.SelectedIndex = -1
                ElseIf Not String.IsNullOrEmpty(intDepartment) Then
                    Me.cmbTargetGroup.SelectedItem = FindItemByValue(Me.cmbTargetGroup, "department")
                    Me.slueMachine.EditValue = ""
                    Me.cmbDepartment.SelectedItem = FindItemByValue(Me.cmbDepartment, intDepartment)
                    Me.cmbCategory.SelectedIndex = -1
                    Me.cmbZone.SelectedIndex = -1
                ElseIf Not String.IsNullOrEmpty(intZone) Then
                    Me.cmbTargetGroup.SelectedItem = FindItemByValue(Me.cmbTargetGroup, "zone")
                    Me.slueMachine.EditValue = ""
                    Me.cmbDepartment.SelectedIndex = -1
                    Me.cmbCategory.SelectedIndex = -1
                    Me.cmbZone.SelectedItem = FindItemByValue(Me.cmbZone, intZone)
                End If

                ' The quantity is loaded only for fixed-value targets, with DBNull read as 0; for
                ' other types the editor is zeroed, matching the 0 that SaveTargetSchedule sends
                ' for them.
                If Not cmbTargetType.SelectedItem Is Nothing AndAlso (CType(cmbTargetType.SelectedItem, TextToValue)).value = "fixed_value" Then
                    Me.seTargetQuantity.Value = IIf(IsDBNull(row("target_quantity")), 0, row("target_quantity"))
                Else
                    Me.seTargetQuantity.Value = 0
                End If

                ' A DBNull target_data_type falls back to "quantity", the first option in
                ' LoadTargetDataTypes.
                Me.cmbTargetDataType.SelectedItem = IIf(IsDBNull(row("target_data_type")), "quantity", row("target_data_type"))

            End If

        Catch ex As Exception
            logg("Exception in ucAdmin_scheduled_targets - btnEdit_module_settings_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred ucAdmin_scheduled_targets - btnEdit_module_settings_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Resets the form after a save: the edit record number goes back to -1 and the schedule,
    ''' minutes, types and target editors are emptied. The start time, target group, data type and
    ''' quantity keep their values.
    ''' </summary>
    Private Sub ClearSelection()
        intSelectedRecordNo = -1

        slueSchedules.EditValue = ""
        seMinutesForward.EditValue = 0
        ' Setting index -1 runs cmbTargetType_SelectedIndexChanged with no selected item, which
        ' disables the quantity editor.
        cmbTargetType.SelectedIndex = -1
        cmbProductionType.SelectedIndex = -1
        slueMachine.EditValue = ""
        cmbDepartment.SelectedIndex = -1
        cmbCategory.SelectedIndex = -1
        cmbZone.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' The quantity editor is enabled only while "fixed_value" is selected, the only type for which
    ''' SaveTargetSchedule reads it.
    ''' </summary>
    Private Sub cmbTargetType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbTargetType.SelectedIndexChanged
        If Not cmbTargetType.SelectedItem Is Nothing AndAlso (CType(cmbTargetType.SelectedItem, TextToValue)).value = "fixed_value" Then
            seTargetQuantity.Enabled = True
        Else
            seTargetQuantity.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Returns the TextToValue item of the combo whose value matches, or Nothing.
    ''' </summary>
    Private Function FindItemByValue(ByVal combo As Object, ByVal value As Object) As Object
        ' Both combo types expose their items as an IList. Any other control type leaves this as
        ' Nothing, and the function returns Nothing.
        Dim items As System.Collections.IList = Nothing
        If TypeOf combo Is DevExpress.XtraEditors.ComboBoxEdit Then
            items = DirectCast(combo, DevExpress.XtraEditors.ComboBoxEdit).Properties.Items
        ElseIf TypeOf combo Is System.Windows.Forms.ComboBox Then
            items = DirectCast(combo, System.Windows.Forms.ComboBox).Items
        End If
        If items IsNot Nothing Then
            For Each item As Object In items
                ' Values are compared as strings, so a row value such as the integer 5 matches an
                ' item whose value is "5", and DBNull converts to an empty string. The first
                ' matching item is returned.
                If TypeOf item Is TextToValue AndAlso Convert.ToString(DirectCast(item, TextToValue).value) = Convert.ToString(value) Then
                    Return item
                End If
            Next
        End If
        Return Nothing
    End Function
End Class
