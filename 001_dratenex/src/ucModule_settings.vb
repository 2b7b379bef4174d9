' Lists module settings rows in a grid and lets the user create, edit and delete them through the
' objwsAdmin service calls, using a form with a machine combo, a special-function combo and two
' text boxes. The constructor registers the grid and the machine combo in dictDataManagerObjects
' and asks the shared data manager to load each data type. The dataLoaded handler then sends every
' result to LoadComboBox or LoadGridControl, depending on the container type. Edit copies a grid
' row into the form and fields, and Update sends it back. Create, Update and Delete each ask for a
' forced ModuleSettings reload and clear the form, so the grid refreshes through the same
' dataLoaded path.
Imports DevExpress.XtraGrid.Views.Grid

Public Class ucModule_settings
#Region "Variables, Objects and Properties"
    ''' <summary>
    ''' This is set by Edit, and EmptyModuleSettings sets it back to -1.
    ''' Update sends nothing while it holds -1.
    ''' </summary>
    Dim intSelected_record_no As Integer = -1
    ''' <summary>
    ''' Edit fills these from the chosen row; Create and Update overwrite the machine and
    ''' special-function values with the current combo selections just before calling the service.
    ''' </summary>
    Dim strSelected_parameter_name As String = ""
    Dim strSelected_parameter_value As String = ""
    Dim strSelected_machine As String = ""
    Dim intSelected_special_function As Integer = -1
    ''' <summary>
    ''' Loaded once in the constructor; LoadGridControl uses it to turn each column's field name
    ''' into its caption.
    ''' </summary>
    Dim ttTranslate As New Translate_Tables
    ''' <summary>
    ''' This is the shared usFensavo.dataManager, so dataLoaded arrives for loads of every data
    ''' type, whoever starts them. The handler filters by the containers registered in
    ''' dictDataManagerObjects.
    ''' </summary>
    Private WithEvents DataManager As clsDataManager = usFensavo.dataManager
    ''' <summary>
    ''' Keyed by control Name, so each control has at most one container. The ContainsKey checks
    ''' before Add stop a repeated registration from throwing on a duplicate key.
    ''' </summary>
    Dim dictDataManagerObjects As New Dictionary(Of String, clsDataObjectContainer)
    ''' <summary>
    ''' Set up at the end of the constructor; LoadGridControl hands it to restore_xml_settings
    ''' together with the function name "module_settings".
    ''' </summary>
    Private WithEvents lhModule_settings_layout_handler As Layout_Handler
#End Region

    Public Sub New()

        ' Detta anrop krävs av Windows-formulärsdesignern.
        InitializeComponent()

        ' Lägg till initieringskod efter anropet InitializeComponent().
        ttTranslate.load_translation()

        ' Captions are set before any data is requested, so the texts do not depend on when the
        ' loads finish.
        TranslateModuleSettings()

        ' dataManager
        If dictDataManagerObjects.ContainsKey(gcModule_settings.Name) = False Then
            ' The grid is registered before loadData is called, because the dataLoaded handler
            ' only fills containers it finds in the dictionary.
            Dim ContainerObject = New clsDataObjectContainer(gcModule_settings.Name, clsDataObjectContainer.enmContainerType.GridControl, clsData.enmDataType.ModuleSettings)
            ContainerObject.setContainer(gcModule_settings)
            dictDataManagerObjects.Add(gcModule_settings.Name, ContainerObject)
        End If
        DataManager.loadData(clsData.enmDataType.ModuleSettings)

        ' The special-function list is built locally; the machine list comes through the data
        ' manager like the grid.
        LoadCmbSpecialFunction()
        LoadCmbMachines()
        'Layout handler
        lhModule_settings_layout_handler = New Layout_Handler(gcModule_settings)
        lhModule_settings_layout_handler.Owner = usFensavo.Username
        lhModule_settings_layout_handler.function_name = "module_settings"
        lhModule_settings_layout_handler.custom_overview_menu_name = "table"

    End Sub

#Region "Translate"
    ''' <summary>
    ''' Sets every caption from tlFensavo.Tl by text number. An exception is swallowed without
    ''' logging, so any label or button after the failing one keeps its designer text.
    ''' </summary>
    Sub TranslateModuleSettings()
        Try
            lblHeader_module_settings.Text = tlFensavo.Tl(5291)

            lblMachine.Text = tlFensavo.Tl(1)
            lblParameter_name.Text = tlFensavo.Tl(2147)
            lblParameter_value.Text = tlFensavo.Tl(5293)
            lblSpecial_function.Text = tlFensavo.Tl(1641)

            btnDelete.Text = tlFensavo.Tl(5206)
            btnEdit_module_settings.Text = tlFensavo.Tl(506)
            btnUpdate.Text = tlFensavo.Tl(169)
            btnCreate.Text = tlFensavo.Tl(4895)
        Catch ex As Exception

        End Try
    End Sub
#End Region
#Region "LoadComboBoxes"
    ''' <summary>
    ''' Load Special function
    ''' </summary>
    Private Sub LoadCmbSpecialFunction()
        ' The items carry fixed IDs rather than list positions, so the combo index and the ID
        ' differ. For a StrCompany_id outside every group below, only IDs 5, 13 and 14 are added,
        ' so index 0 is ID 5. For 1001 every ID from 1 to 10 plus 13 and 14 is added; 11 and 12
        ' are never offered.
        Try
            cmbSpecial_function.Properties.Items.Clear()
            If StrCompany_id = "1001" Or StrCompany_id = "5007" Then
                cmbSpecial_function.Properties.Items.Add(New TextToID(1, tlFensavo.Tl(4414))) '"Maximalt ett SPC pass per batch"
                cmbSpecial_function.Properties.Items.Add(New TextToID(2, tlFensavo.Tl(4415))) '"Ladda timers"
                cmbSpecial_function.Properties.Items.Add(New TextToID(3, tlFensavo.Tl(4416))) '"Ladda SPC composite"
                cmbSpecial_function.Properties.Items.Add(New TextToID(4, tlFensavo.Tl(4424))) '"Ignorera batch i SPC giltighetskontroll"
            End If
            cmbSpecial_function.Properties.Items.Add(New TextToID(5, tlFensavo.Tl(5144))) 'Visa planerad stopptid separat för linje (ej Average)

            If StrCompany_id = "1001" Or StrCompany_id = "5011" Then
                cmbSpecial_function.Properties.Items.Add(New TextToID(6, tlFensavo.Tl(4092))) '"Beräkna BPM, approvedParts/genomloppstid"
                cmbSpecial_function.Properties.Items.Add(New TextToID(7, tlFensavo.Tl(5143))) 'Beräkna nominell tid för Side processes med Time_function = 3
            End If
            ' Unlike the other checks, this one compares the result of real_or_test(StrCompany_id)
            ' with 5072 rather than StrCompany_id itself.
            If StrCompany_id = "1001" Or real_or_test(StrCompany_id) = "5072" Then
                cmbSpecial_function.Properties.Items.Add(New TextToID(8, tlFensavo.Tl(5142))) 'Beräkna andel ej ekonomisk tillgänlig tid som Planerad stopptid
            End If
            If StrCompany_id = "1001" Or StrCompany_id = "5004" Then
                cmbSpecial_function.Properties.Items.Add(New TextToID(9, tlFensavo.Tl(5141))) 'Behandla planerat stopp 3310 på linjenivå som ekonomisk tillgänglig tid
            End If
            If StrCompany_id = "1001" Or StrCompany_id = "5008" Then
                cmbSpecial_function.Properties.Items.Add(New TextToID(10, tlFensavo.Tl(5140))) 'Behandla planerat stopp utanför arbetstid (3350 på linjenivå) som ekonomisk tillgänglig tid
            End If
            cmbSpecial_function.Properties.Items.Add(New TextToID(13, tlFensavo.Tl(6540))) 'Beräkna värsta tidsperioden per tillgänglig tidskategori
            cmbSpecial_function.Properties.Items.Add(New TextToID(14, tlFensavo.Tl(6592))) 'Uppdatera data till tabellen statistic uppe i Fensavoklienten för Alla

            ' IDs 5, 13 and 14 are added for every company, so the list is never empty here.
            cmbSpecial_function.SelectedIndex = 0
        Catch ex As Exception
            logg("Errors occurred in ucModule_settings - LoadCmbSpecialFunction, message : " & ex.Message)
        End Try
    End Sub
#End Region
#Region "Dialog box functions"
    ''' <summary>
    ''' Load Machines
    ''' </summary>
    Private Sub LoadCmbMachines()
        ' Registers the machine combo as a Machine container. LoadComboBox then puts a "none"
        ' entry whose value is NoneValue first, followed by one entry per machine row.
        Try
            If dictDataManagerObjects.ContainsKey(cmbMachines.Name) = False Then
                Dim ContainerObject = New clsDataObjectContainer(cmbMachines.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Machine)
                ContainerObject.setContainer(cmbMachines)
                ContainerObject.AddNone = True
                ContainerObject.NoneValue = ""
                dictDataManagerObjects.Add(cmbMachines.Name, ContainerObject)
            End If
            DataManager.loadData(clsData.enmDataType.Machine)
        Catch ex As Exception
            logg("Errors occurred in ucModule_settings - LoadCmbMachines, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Clears the form after Create, Update and Delete. Once the machines are loaded, index 0 of
    ''' the machine combo is the "none" entry, because the container has AddNone set.
    ''' </summary>
    Public Sub EmptyModuleSettings()
        intSelected_record_no = -1
        If cmbMachines.Properties.Items.Count > 0 Then
            cmbMachines.SelectedIndex = 0
        Else
            cmbMachines.SelectedIndex = -1
        End If

        If cmbSpecial_function.Properties.Items.Count > 0 Then
            cmbSpecial_function.SelectedIndex = 0
        Else
            cmbSpecial_function.SelectedIndex = -1
        End If

        txtParameter_name.Text = ""
        txtParameter_value.Text = ""
    End Sub
#End Region
#Region "DataManager"
    ''' <summary>
    ''' Fires for every load on the shared manager. A container is refilled only when the data type
    ''' matches and its stored timestamp differs from the load's tmsLastUpdate, so one event may
    ''' refill several containers of that type.
    ''' </summary>
    Private Sub DataManagerDataLoaded(ByVal data As clsData) Handles DataManager.dataLoaded
        Try


            For Each item In dictDataManagerObjects
                ' Only containers not yet filled from this load's timestamp are refilled.
                ' LoadComboBox clears the items before it adds them again.
                If item.Value.DataTimeStamp <> data.tmsLastUpdate Then
                    If item.Value.dataType = data.getDataType Then
                        Select Case item.Value.getContainerType
                            Case clsDataObjectContainer.enmContainerType.ComboBox
                                LoadComboBox(data, item.Value)
                            Case clsDataObjectContainer.enmContainerType.GridControl
                                LoadGridControl(data, item.Value)
                        End Select
                    End If
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmAdmin - DataManagerDataLoaded, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Handles both the DevExpress ComboBoxEdit and the WinForms ComboBox in the same way. Each
    ''' item's value is the row's code column, and its text joins code and description; for example,
    ''' code M1 with description Press shows "M1 - Press" with value M1.
    ''' </summary>
    Private Sub LoadComboBox(ByVal data As clsData, ByVal ContainerObject As clsDataObjectContainer)
        Try
            Dim ds As DataSet = data.getData
            If Not ds Is Nothing Then
                If ds.Tables.Count > 0 Then
                    Dim dt As DataTable = ds.Tables(data.dataTableName)
                    Dim obj = ContainerObject.getContainer
                    If TypeOf obj Is DevExpress.XtraEditors.ComboBoxEdit Then
                        With CType(obj, DevExpress.XtraEditors.ComboBoxEdit)
                            .Properties.Items.Clear()
                            If ContainerObject.AddNone = True Then
                                .Properties.Items.Add(New TextToValue(ContainerObject.NoneValue, "<" & tlFensavo.Tl(580) & ">"))
                            End If
                            If ContainerObject.AddAll = True Then
                                .Properties.Items.Add(New TextToValue(ContainerObject.AllValue, "<" & tlFensavo.Tl(570) & ">"))
                            End If
                            For Each row As DataRow In dt.Rows
                                .Properties.Items.Add(New TextToValue(row(data.codeName), row(data.codeName) & " - " & row(data.descriptionName)))
                            Next
                            ' With skipSelection unset, index 0 is selected; that is the "none" or
                            ' "all" entry whenever one of them was added.
                            If ContainerObject.skipSelection = False Then
                                .SelectedIndex = 0
                            End If
                        End With
                    ElseIf TypeOf obj Is System.Windows.Forms.ComboBox Then
                        With CType(obj, System.Windows.Forms.ComboBox)
                            .Items.Clear()
                            If ContainerObject.AddNone = True Then
                                .Items.Add(New TextToValue(ContainerObject.NoneValue, "<" & tlFensavo.Tl(580) & ">"))
                            End If
                            If ContainerObject.AddAll = True Then
                                .Items.Add(New TextToValue(ContainerObject.AllValue, "<" & tlFensavo.Tl(570) & ">"))
                            End If
                            For Each row As DataRow In dt.Rows
                                .Items.Add(New TextToValue(row(data.codeName), row(data.codeName) & " - " & row(data.descriptionName)))
                            Next
                            If ContainerObject.skipSelection = False Then
                                .SelectedIndex = 0
                            End If
                        End With
                    End If
                    ' The timestamp is stored whenever the dataset had tables, even if the
                    ' container was neither combo type, so the same load will not refill it again.
                    ContainerObject.DataTimeStamp = data.tmsLastUpdate
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmAdmin - LoadComboboxes, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Works in two steps. The first binds the table named by dataTableName to the registered grid
    ''' container and stores the timestamp. The second rebinds gcModule_settings itself to the
    ''' dataset's first table and prepares its columns, so that table ends up as the grid's data
    ''' source.
    ''' </summary>
    Private Sub LoadGridControl(ByVal data As clsData, ByVal ContainerObject As clsDataObjectContainer)
        Try
            Dim ds As DataSet = data.getData
            If Not ds Is Nothing Then
                If ds.Tables.Count > 0 Then
                    Dim dt As DataTable = ds.Tables(data.dataTableName)
                    If TypeOf ContainerObject.getContainer Is DevExpress.XtraGrid.GridControl Then
                        With CType(ContainerObject.getContainer, DevExpress.XtraGrid.GridControl)
                            CType(ContainerObject.getContainer, DevExpress.XtraGrid.GridControl).DataSource = dt
                        End With
                        ContainerObject.DataTimeStamp = data.tmsLastUpdate
                    End If
                End If
            End If
            ' This part runs for any GridControl container passed in, but it always targets
            ' gcModule_settings.
            If Not ds Is Nothing AndAlso ds.Tables.Count > 0 Then
                With gcModule_settings
                    .DataSource = ds.Tables(0)
                    Dim gvView = CType(.ViewCollection(0), DevExpress.XtraGrid.Views.Grid.GridView)
                    For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvView.Columns
                        ' record_no and company_id stay in the bound table, where Edit and Delete
                        ' read record_no, but they are hidden from the user.
                        If col.FieldName = "record_no" Then
                            col.Visible = False
                        End If
                        If col.FieldName = "company_id" Then
                            col.Visible = False
                        End If
                        col.Caption = ttTranslate.translate(col.FieldName)
                    Next

                    ' Columns are best-fitted first. Turning ColumnAutoWidth off then keeps those
                    ' widths instead of stretching them to the view, and the saved layout restored
                    ' afterwards can still override them.
                    gvModule_settings.BestFitColumns()
                    gvModule_settings.OptionsView.ColumnAutoWidth = False

                    If ContainerObject.name = gcModule_settings.Name Then
                        restore_xml_settings(gcModule_settings, lhModule_settings_layout_handler, "module_settings")
                    End If
                End With
            Else
                ' When there is no dataset or it has no tables, the grid is cleared rather than
                ' left showing old rows.
                gcModule_settings.DataSource = Nothing
            End If
        Catch ex As Exception
            logg("Exception in ucModule_settings - LoadGridControl, message: " & ex.Message)
        End Try
    End Sub
#End Region
#Region "Clicks Module_settings"
    ''' <summary>
    ''' Reads the first selected row. If nothing is selected, indexing the empty array throws, and
    ''' the handler only logs it.
    ''' </summary>
    Private Sub btnEdit_module_settings_Click(sender As Object, e As EventArgs) Handles btnEdit_module_settings.Click

        Try
            Dim rowview As DataRow = gvModule_settings.GetDataRow(gvModule_settings.GetSelectedRows(0))
            If rowview IsNot Nothing Then
                intSelected_record_no = rowview("record_no")
                strSelected_parameter_name = rowview("parameter_name")
                strSelected_parameter_value = rowview("parameter_value")
                txtParameter_name.Text = strSelected_parameter_name
                txtParameter_value.Text = strSelected_parameter_value
                strSelected_machine = rowview("machine_id")
                ' The special function is read as an integer ID, the same kind of value the combo
                ' items carry as TextToID.
                intSelected_special_function = rowview("special_function")
                cmbMachines.SelectedItem = strSelected_machine
                cmbSpecial_function.SelectedItem = intSelected_special_function
            End If
        Catch ex As Exception
            logg("Exception in ucModule_settings - btnEdit_module_settings_Click, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Refuses to send anything unless the trimmed name and value are both non-empty and Edit has
    ''' set a record number. A combo with no selection makes the cast below yield Nothing, and
    ''' reading its member throws, which is logged.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            Dim strParameter_name As String = ""
            Dim strParameter_value As String = ""
            strParameter_name = txtParameter_name.Text.Trim()
            strParameter_value = txtParameter_value.Text.Trim()
            strSelected_machine = CType(cmbMachines.SelectedItem, TextToValue).value
            intSelected_special_function = CType(cmbSpecial_function.SelectedItem, TextToID).ID

            If Not (strParameter_name = "" Or strParameter_value = "" Or intSelected_record_no = -1) Then
                If objwsAdmin.fensavo_update_process_value_module_settings(StrCompany_id, StrCompany_key, strSelected_machine, intSelected_special_function, strParameter_name, strParameter_value, intSelected_record_no) Then
                    ' The True argument asks for a forced reload. EmptyModuleSettings then resets
                    ' the record number, so a second Update is refused until Edit is used again.
                    DataManager.loadData(clsData.enmDataType.ModuleSettings, True)
                    EmptyModuleSettings()
                Else
                    MsgBox(tlFensavo.Tl(4494), MsgBoxStyle.Exclamation, StrApp) 'Valda rader kunde ej uppdateras i databasen!
                End If
            Else
                MsgBox(tlFensavo.Tl(5307), MsgBoxStyle.Exclamation, StrApp) 'Vänligen fyll i alla parametrar!
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_stop_statistic_group - btnUpdate_Click, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Creates a new row, so no record number is needed. Only the name is trimmed; the value is
    ''' checked and sent exactly as typed, so a value made only of spaces passes the check.
    ''' </summary>
    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        Try

            strSelected_parameter_name = txtParameter_name.Text.Trim()
            strSelected_parameter_value = txtParameter_value.Text
            strSelected_machine = CType(cmbMachines.SelectedItem, TextToValue).value
            intSelected_special_function = CType(cmbSpecial_function.SelectedItem, TextToID).ID

            If Not (strSelected_parameter_name = "" Or strSelected_parameter_value = "") Then
                If (objwsAdmin.fensavo_save_module_settings(StrCompany_id, StrCompany_key, strSelected_machine, intSelected_special_function, strSelected_parameter_name, strSelected_parameter_value)) Then
                    DataManager.loadData(clsData.enmDataType.ModuleSettings, True)
                    EmptyModuleSettings()
                Else
                    MsgBox(tlFensavo.Tl(4494), MsgBoxStyle.Exclamation, StrApp) 'Valda rader kunde ej uppdateras i databasen
                End If
            Else
                MsgBox(tlFensavo.Tl(5307), MsgBoxStyle.Exclamation, StrApp) 'Vänligen fyll i alla parametrar!
            End If
        Catch ex As Exception
            logg("Exception in ucModule_settings - btnCreate_Click, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the focused row, whereas Edit uses the first selected row. Nothing happens unless the
    ''' user answers Yes to the confirmation.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            Dim rowview As DataRow = gvModule_settings.GetFocusedDataRow()
            Dim answer As MsgBoxResult
            If rowview IsNot Nothing Then
                answer = MsgBox(tlFensavo.Tl(4563), vbYesNo, tlFensavo.Tl(1981)) 'Vill du radera?
                If answer = vbYes Then
                    Dim boolDeleted_from_table As Boolean = objwsAdmin.fensavo_delete_module_settings(StrCompany_id, StrCompany_key, CInt(rowview("record_no")))
                    ' The reload and the form reset happen whether or not the delete succeeded;
                    ' the failure message is shown only after the grid has been refreshed.
                    DataManager.loadData(clsData.enmDataType.ModuleSettings, True)
                    EmptyModuleSettings()
                    If boolDeleted_from_table = False Then
                        MsgBox(tlFensavo.Tl(5203), MsgBoxStyle.Exclamation, StrApp) 'Kunde ej radera!
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucModule_settings - btnDelete_Click, message: " & ex.Message)
        End Try
    End Sub


#End Region


End Class
