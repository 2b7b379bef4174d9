Imports dratenex.clsData

''' <summary>
''' Admin screen for general company settings. The grid is only filled through DataManager's
''' dataLoaded event. The create, update and delete buttons call the admin service and then call
''' loadData again rather than changing grid rows themselves.
''' </summary>
Public Class ucAdmin_general_company_settings

    ' selected record numbers
    Dim intSelected_record_no As Integer

    ' used variables
    Dim strSelected_field_name As String
    ''' <summary>
    ''' The strSelected_ fields are only written and read in btnEdit_Click; Update takes its values
    ''' from the textboxes.
    ''' </summary>
    Dim strSelected_value As String
    Dim strSelected_table_name As String
    Dim strSelected_description As String

    ''' <summary>
    ''' Only used for the grid column captions in LoadGridControl; the labels and buttons use
    ''' tlFensavo.
    ''' </summary>
    Dim ttTranslate As Translate_Tables = New Translate_Tables ' translation object for the grid columns

    ' datamanager
    Private WithEvents DataManager As clsDataManager = usFensavo.dataManager
    ''' <summary>
    ''' Keyed by control name, so each grid has at most one container.
    ''' </summary>
    Private dictDataManagerObjects As Dictionary(Of String, clsDataObjectContainer) = New Dictionary(Of String, clsDataObjectContainer)

    Private WithEvents lhGeneral_company_settings_layout_handler As Layout_Handler

    ' Public Sub New----------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' This user control is used by the administrator.
    ''' </summary>
    Public Sub New()
        ' this call is required by the Windows Form Designer.
        InitializeComponent()

        ' load the data
        DataManager.loadData(enmDataType.GeneralCompanySettings, True)

        ' translate
        translate_general_company_settings()

        ' first execute data manager objects
        Dim con As clsDataObjectContainer
        ' The grid must be registered here before the second loadData below. DataManagerDataLoaded
        ' only fills containers in this dictionary, so a dataLoaded event that arrives while it is
        ' empty fills nothing.
        If Not dictDataManagerObjects.ContainsKey(gcGeneral_company_settings.Name) Then
            con = New clsDataObjectContainer(gcGeneral_company_settings.Name, clsDataObjectContainer.enmContainerType.GridControl, enmDataType.GeneralCompanySettings)
            con.setContainer(gcGeneral_company_settings)
            dictDataManagerObjects.Add(gcGeneral_company_settings.Name, con)
        End If

        ' load the data
        DataManager.loadData(enmDataType.GeneralCompanySettings)

        ' layoutmanager
        Me.lhGeneral_company_settings_layout_handler = New Layout_Handler(gcGeneral_company_settings)
        With Me.lhGeneral_company_settings_layout_handler
            .Owner = usFensavo.Username
            .function_name = "admin_general_company_settings"
            .custom_overview_menu_name = "table"
        End With

        ' findpanel
        Me.gvGeneral_company_settings.ShowFindPanel()

    End Sub

    ' Public Sub translate_general_company_settings---------------------------------------------------------------------
    ''' <summary>
    ''' this sub translates all controls
    ''' </summary>
    Public Sub translate_general_company_settings()
        ' A failing lookup leaves that label and every later one with its previous text, and the
        ' empty Catch shows nothing.
        Try
            Me.lblHeader_general_company_settings.Text = tlFensavo.Tl(5327)    ' General company settings
            Me.lblField_name.Text = tlFensavo.Tl(5328)   ' Field name
            ' Joins two translated texts, the second lowercased, with no space added between them.
            Me.lblTable_name.Text = tlFensavo.Tl(1802) & tlFensavo.Tl(2273).ToLower  ' Table name
            Me.lblValue.Text = tlFensavo.Tl(921) ' Value
            Me.lblDescription.Text = tlFensavo.Tl(19) ' Description
            Me.btnDelete.Text = tlFensavo.Tl(281) ' Delete
            Me.btnEdit.Text = tlFensavo.Tl(506) ' Edit
            Me.btnUpdate.Text = tlFensavo.Tl(169) ' Update
            Me.btnCreate.Text = tlFensavo.Tl(515) ' Create
        Catch ex As Exception
        End Try
    End Sub

    ' Private Sub ucAdmin_stop_statistic_Load---------------------------------------------------------------------------
    Private Sub ucAdmin_stop_statistic_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' re-load translation
        ttTranslate.load_translation()
        translate_general_company_settings()
    End Sub

    ' Public Sub empty_general_company_settings-------------------------------------------------------------------------
    ''' <summary>
    ''' this sub empties all the textboxes in the panel
    ''' </summary>
    Public Sub empty_general_company_settings()
        Me.txtField_name.Text = ""
        Me.txtTable_name.Text = ""
        Me.txtValue.Text = ""
        Me.txtDescription.Text = ""
    End Sub

    ' Private Sub btnEdit_Click-----------------------------------------------------------------------------------------
    ''' <summary>
    ''' Button 
    ''' Click: btnEdit
    '''     This event will set al the necessary data to textboxes en global vars for updating general_company_settings
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            ' find out if a row is selected in the grid control
            Dim drSelectedRow As DataRow
            ' With nothing selected, GetSelectedRows returns an empty array and index 0 throws.
            ' The Catch only logs it, so the textboxes keep whatever they held.
            drSelectedRow = gvGeneral_company_settings.GetDataRow(gvGeneral_company_settings.GetSelectedRows(0))
            If Not drSelectedRow Is Nothing Then

                ' get the selected general_company_settings data
                intSelected_record_no = drSelectedRow("record_no")  ' record_no hidden
                strSelected_field_name = drSelectedRow("fieldname")  ' fieldname
                strSelected_value = drSelectedRow("value")  ' value
                strSelected_table_name = drSelectedRow("tableName")  ' table_name
                ' Description is the only field this screen lets stay empty, so it alone is
                ' checked for DBNull; the other three are required on create and update.
                If (IsDBNull(drSelectedRow("description"))) Then
                    strSelected_description = "" ' strSelected_description
                Else
                    strSelected_description = drSelectedRow("description") ' strSelected_description
                End If

                ' put the editable variables in the textboxes
                txtField_name.Text = strSelected_field_name
                txtValue.Text = strSelected_value
                txtTable_name.Text = strSelected_table_name
                txtDescription.Text = strSelected_description
            End If
            ' Catch any exceptions
        Catch ex As Exception
            ' log the exception this sub throws
            modShared.logg("Exception in ucAdmin_general_company_settings - btnEdit_Click, message: " + ex.Message)
        End Try
    End Sub

    ' Private Sub btnDelete_Click---------------------------------------------------------------------------------------
    ''' <summary>
    ''' Button
    ''' Click: btnDelete
    '''     This sub will delete general_company_settings
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            ' check wich row is selected
            Dim drSelectedRow As DataRow
            ' Delete takes the focused row while Edit takes the first selected row.
            drSelectedRow = gvGeneral_company_settings.GetFocusedDataRow()
            If Not drSelectedRow Is Nothing Then

                ' the record to delete; the one Edit chose for Update stays as it is
                Dim intDelete_record_no As Integer = drSelectedRow("record_no")  '  record_no hidden
                Dim blnDeleteMenuItem As Boolean = False

                ' show messagebox to ask if the user is sure
                Dim mlg As MsgBoxResult = MsgBox(tlFensavo.Tl(4563), MsgBoxStyle.YesNo, StrApp) ' 4563	Weet u zeker dat dit item wilt verwijderen?
                If mlg = MsgBoxResult.Yes Then
                    ' removing
                    blnDeleteMenuItem = objwsAdmin.fensavo_delete_general_company_settings_22_6_0(StrCompany_id, StrCompany_key, intDelete_record_no, StrApp, "std", usFensavo.Username)

                    ' reload the grid
                    Call DataManager.loadData(clsData.enmDataType.GeneralCompanySettings, True)


                    ' The textboxes are emptied even when the service reports that the delete
                    ' failed.
                    empty_general_company_settings()

                    If blnDeleteMenuItem = False Then
                        MsgBox(tlFensavo.Tl(5203), MsgBoxStyle.Exclamation, StrApp) ' 5203	Kon dit item niet verwijderen
                    End If

                End If
            End If
            ' Catch any exceptions
        Catch ex As Exception
            ' log the exception this sub throws
            modShared.logg("Exception in ucAdmin_general_company_settings - btnDelete_Click, message: " + ex.Message)
        End Try
    End Sub

    ' Private Sub btnCreate_Click---------------------------------------------------------------------------------------
    ''' <summary>
    ''' Button
    ''' Click: btnCreate
    ''' Sub that creates a general_company_settings 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        Try
            ' variables for insert statement
            Dim strField_name As String = ""
            Dim strValue As String = ""
            Dim strTable_name As String = ""
            Dim strDescription As String = ""

            ' Values are saved trimmed, so whitespace-only input counts as empty.
            strField_name = txtField_name.Text.Trim
            strValue = txtValue.Text.Trim
            strTable_name = txtTable_name.Text.Trim
            strDescription = txtDescription.Text.Trim

            ' checks before inserting
            If strField_name = "" Or strValue = "" Or strTable_name = "" Then
                ' Field name, value and table name must be non-blank after trimming; description
                ' may be empty.
                MsgBox(tlFensavo.Tl(5330), MsgBoxStyle.Exclamation, StrApp) ' 5330	Tabel, vieldnaam en waarde is verplicht!
            Else
                ' save the item in the db
                Dim blnInsertItem As Boolean = False
                blnInsertItem = objwsAdmin.fensavo_save_general_company_settings_22_6_0(StrCompany_id, StrCompany_key, strField_name, strValue, strTable_name, strDescription, StrApp, "std", usFensavo.Username)

                ' empty the textboxes
                If blnInsertItem = True Then
                    ' reload the grid
                    DataManager.loadData(clsData.enmDataType.GeneralCompanySettings, True)

                    empty_general_company_settings()
                Else
                    ' On failure the textboxes keep their input so it can be corrected and saved
                    ' again.
                    MsgBox(tlFensavo.Tl(4494), MsgBoxStyle.Exclamation, StrApp) ' 4494	Kon de rij niet wegschrijven
                End If
            End If
            ' Catch any exceptions
        Catch ex As Exception
            ' log the exception this sub throws
            modShared.logg("Exception in ucAdmin_general_company_settings - btnCreate_Click, message: " + ex.Message)
        End Try
    End Sub

    ' Private Sub btnUpdate_Click---------------------------------------------------------------------------------------
    ''' <summary>
    ''' Button
    ''' Click: btnUpdate
    '''     This sub will update a general_company_settings
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            ' dim variables for update statement
            Dim strField_name As String = ""
            Dim strValue As String = ""
            Dim strTable_name As String = ""
            Dim strDescription As String = ""

            strField_name = Me.txtField_name.Text.Trim
            strValue = Me.txtValue.Text.Trim
            strTable_name = Me.txtTable_name.Text.Trim
            strDescription = Me.txtDescription.Text.Trim

            ' checks before updating
            If strField_name = "" Or strValue = "" Or strTable_name = "" Then
                MsgBox(tlFensavo.Tl(5330), MsgBoxStyle.Exclamation, StrApp) ' 5330	Tabel, vieldnaam en waarde is verplicht!
            Else
                ' update the item in the db
                Dim blnInsertItem As Boolean = False
                ' intSelected_record_no holds the row from the last Edit click, not the row
                ' focused now; before any click it is 0.
                blnInsertItem = objwsAdmin.fensavo_update_general_company_settings_22_6_0(StrCompany_id, StrCompany_key, strField_name, strValue, strTable_name, strDescription, intSelected_record_no, StrApp, "std", usFensavo.Username)

                ' empty the textboxes
                If blnInsertItem = True Then
                    ' reload the grid
                    DataManager.loadData(clsData.enmDataType.GeneralCompanySettings, True)
                    empty_general_company_settings()
                Else
                    MsgBox(tlFensavo.Tl(4494), MsgBoxStyle.Exclamation, StrApp) ' 4494	Kon de rij niet wegschrijven
                End If
            End If
            ' Catch any exceptions
        Catch ex As Exception
            ' log the exception this sub throws
            modShared.logg("Exception in ucAdmin_general_company_settings - btnUpdate_Click, message: " + ex.Message)
        End Try
    End Sub

    ' Private Sub DataManagerDataLoaded---------------------------------------------------------------------------------
    Private Sub DataManagerDataLoaded(data As clsData) Handles DataManager.dataLoaded
        Try
            ' loop all containers
            For Each kvp As KeyValuePair(Of String, clsDataObjectContainer) In dictDataManagerObjects

                ' check if the container has already the last update
                If kvp.Value.DataTimeStamp <> data.tmsLastUpdate Then
                    If kvp.Value.dataType = data.getDataType() Then
                        LoadGridControl(data, kvp.Value)
                    End If
                End If
            Next
            ' Catch any exceptions
        Catch ex As Exception
            ' log the exception this sub throws
            modShared.logg("Exception in ucAdmin_general_company_settings - DataManagerDataLoaded, message: " + ex.Message)
        End Try
    End Sub

    ' Private Sub LoadGridControl---------------------------------------------------------------------------------------
    Private Sub LoadGridControl(data As clsData, ContainerObject As clsDataObjectContainer)
        Try
            ' find out which row is selected.
            Dim intSelectedRowHandle As Integer = gvGeneral_company_settings.FocusedRowHandle
            ' Read before the DataSource is replaced below and put back at the end.
            Dim intTopRowIndex As Integer = gvGeneral_company_settings.TopRowIndex

            ' get the dataset
            Dim dsData As DataSet = data.getData()
            If Not dsData Is Nothing Then
                If dsData.Tables.Count > 0 Then

                    ' captures the data table
                    Dim dtData As DataTable = dsData.Tables.Item(data.dataTableName)

                    ' check what container it is and load the data
                    If TypeOf ContainerObject.getContainer() Is DevExpress.XtraGrid.GridControl Then
                        ' we've got a gridcontrol
                        Dim gridcontrol As DevExpress.XtraGrid.GridControl = ContainerObject.getContainer()
                        Dim gridview As DevExpress.XtraGrid.Views.Grid.GridView = gridcontrol.Views.Item(0)

                        ' connect the datatable to the datasource
                        gridcontrol.DataSource = dtData

                        ' check if it's the general company settings grid
                        If ContainerObject.name = gcGeneral_company_settings.Name Then
                            ' restore the layout
                            modShared.restore_xml_settings(gcGeneral_company_settings, Me.lhGeneral_company_settings_layout_handler, "general_company_settings")
                        End If

                        ' change the timestamp of the container so this first load is only executed once
                        ContainerObject.DataTimeStamp = data.tmsLastUpdate

                    End If
                End If
            End If

            ' this is instead of the Rest class
            If Not dsData Is Nothing AndAlso dsData.Tables.Count > 0 Then

                ' connect the datatable to the datasource
                Me.gcGeneral_company_settings.DataSource = dsData.Tables.Item(0)

                ' better fit for the columns
                Dim gridview As DevExpress.XtraGrid.Views.Grid.GridView
                ' This rebinds the grid to the first table of the set whenever any table exists,
                ' even if the container check above did not match. The hiding and captions below
                ' apply to the columns of that binding.
                gridview = Me.gcGeneral_company_settings.ViewCollection.Item(0)

                ' loop through the columns
                Dim column As DevExpress.XtraGrid.Columns.GridColumn

                For Each column In gridview.Columns
                    ' Hiding only affects display; record_no stays in the DataRow, where Edit and
                    ' Delete read it.
                    If column.FieldName = "record_no" Then
                        column.Visible = False
                    End If
                    If column.FieldName = "companyId" Then
                        column.Visible = False
                    End If
                    ' translate every column
                    column.Caption = Me.ttTranslate.translate(column.FieldName)
                Next


                ' general_company_settings 
                Me.gvGeneral_company_settings.BestFitColumns()
                ' Best fit runs first; with auto width off the columns keep those widths and the
                ' grid scrolls sideways instead of squeezing them into its width.
                Me.gvGeneral_company_settings.OptionsView.ColumnAutoWidth = False
            Else
                ' A missing or empty data set leaves the grid without rows.
                Me.gcGeneral_company_settings.DataSource = Nothing
            End If

            ' set focus back
            Me.gvGeneral_company_settings.TopRowIndex = intTopRowIndex
            ' Focus is restored by row handle, which is a position. After a delete or insert it
            ' can land on a neighbouring row.
            Me.gvGeneral_company_settings.FocusedRowHandle = intSelectedRowHandle

            ' Catch any exceptions
        Catch ex As Exception
            ' log the exception this sub throws
            modShared.logg("Exception in ucAdmin_general_company_settings - LoadGridControl, message: " + ex.Message)
        End Try
    End Sub

End Class
