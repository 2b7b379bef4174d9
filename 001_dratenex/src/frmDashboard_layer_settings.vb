' Edits the settings of five dashboard layers, each with an on/off switch, a time value, a
' save-image switch and a stored SQL query chosen from a lookup, plus one folder for saved images.
' The constructor only stores the incoming settings. Load binds each query lookup to a data
' container and asks the data manager for SQL queries, and DataManagerDataLoaded fills the lookups
' and, on the first fill, copies the stored settings into the controls. Save checks the input and
' raises update_dashboard with the new values rather than storing them itself.
Imports System.IO
Public Class frmDashboard_layer_settings
    ''' <summary>
    ''' Raised by btnSave_Click with the values read from the controls, so the form that listens
    ''' applies them.
    ''' </summary>
    Public Event update_dashboard(sender As Object, e As DashboardLayerSettingUpdateEventArgs)
    ''' <summary>
    ''' Declared WithEvents so that DataManagerDataLoaded handles its dataLoaded event; the
    ''' reference is taken from usFensavo.dataManager when the form is created.
    ''' </summary>
    Friend WithEvents dataManager As clsDataManager = usFensavo.dataManager
    ''' <summary>
    ''' Keyed by the Name of each lookup control. DataManagerDataLoaded walks these entries to find
    ''' the lookups that a loaded data set belongs to.
    ''' </summary>
    Dim dictDataManagerObjects As Dictionary(Of String, clsDataObjectContainer) = New Dictionary(Of String, clsDataObjectContainer)
    ''' <summary>
    ''' The five incoming settings are kept here and not applied in the constructor, because a
    ''' lookup can only show a stored query once its data source has rows.
    ''' </summary>
    Dim layerSettings1 As DashboardLayerSettings
    Dim layerSettings2 As DashboardLayerSettings
    Dim layerSettings3 As DashboardLayerSettings
    Dim layerSettings4 As DashboardLayerSettings
    Dim layersettings5 As DashboardLayerSettings
    ''' <summary>
    ''' Set once by DataManagerDataLoaded after the stored settings are copied into the controls.
    ''' After that, further data loads leave the user's edits alone.
    ''' </summary>
    Dim valuesLoaded As Boolean = False

    Sub New(address As String,
            layerSettings1 As DashboardLayerSettings,
            layerSettings2 As DashboardLayerSettings,
            layerSettings3 As DashboardLayerSettings,
            layerSettings4 As DashboardLayerSettings,
            layerSettings5 As DashboardLayerSettings)
        InitializeComponent()
        ' Only stores the settings; loadValuesIntoContainers puts them on screen later.
        Me.layerSettings1 = layerSettings1
        Me.layerSettings2 = layerSettings2
        Me.layerSettings3 = layerSettings3
        Me.layerSettings4 = layerSettings4
        Me.layersettings5 = layerSettings5

        ' Prefills the image folder; Load also uses this text as the start path of the folder
        ' browser.
        txtAddress.Text = address
    End Sub
    Private Sub frmDashboard_layer_settings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        translate_form()
        Try
            ' The ContainsKey check keeps Dictionary.Add from throwing on a duplicate key if Load
            ' runs again. The same steps repeat for all five lookups.
            If Not dictDataManagerObjects.ContainsKey(sleLayer1_sql.Name) Then
                Dim containerObject As New clsDataObjectContainer(sleLayer1_sql.Name, clsDataObjectContainer.enmContainerType.SearchLookUpEdit, clsData.enmDataType.SqlQueries)
                containerObject.setContainer(sleLayer1_sql)
                ' AddNone makes LoadSearchLookUpEdit insert an extra row with code -1. That row is
                ' what a lookup shows before a stored query is set, and it is also what Save reads
                ' when the user picks no query.
                containerObject.AddNone = True
                containerObject.NoneValue = -1

                dictDataManagerObjects.Add(sleLayer1_sql.Name, containerObject)
            End If
            If Not dictDataManagerObjects.ContainsKey(sleLayer2_sql.Name) Then
                Dim containerObject As New clsDataObjectContainer(sleLayer2_sql.Name, clsDataObjectContainer.enmContainerType.SearchLookUpEdit, clsData.enmDataType.SqlQueries)
                containerObject.setContainer(sleLayer2_sql)
                containerObject.AddNone = True
                containerObject.NoneValue = -1

                dictDataManagerObjects.Add(sleLayer2_sql.Name, containerObject)
            End If
            If Not dictDataManagerObjects.ContainsKey(sleLayer3_sql.Name) Then
                Dim containerObject As New clsDataObjectContainer(sleLayer3_sql.Name, clsDataObjectContainer.enmContainerType.SearchLookUpEdit, clsData.enmDataType.SqlQueries)
                containerObject.setContainer(sleLayer3_sql)
                containerObject.AddNone = True
                containerObject.NoneValue = -1

                dictDataManagerObjects.Add(sleLayer3_sql.Name, containerObject)
            End If
            If Not dictDataManagerObjects.ContainsKey(sleLayer4_sql.Name) Then
                Dim containerObject As New clsDataObjectContainer(sleLayer4_sql.Name, clsDataObjectContainer.enmContainerType.SearchLookUpEdit, clsData.enmDataType.SqlQueries)
                containerObject.setContainer(sleLayer4_sql)
                containerObject.AddNone = True
                containerObject.NoneValue = -1

                dictDataManagerObjects.Add(sleLayer4_sql.Name, containerObject)
            End If
            If Not dictDataManagerObjects.ContainsKey(sleLayer5_sql.Name) Then
                Dim containerObject As New clsDataObjectContainer(sleLayer5_sql.Name, clsDataObjectContainer.enmContainerType.SearchLookUpEdit, clsData.enmDataType.SqlQueries)
                containerObject.setContainer(sleLayer5_sql)
                containerObject.AddNone = True
                containerObject.NoneValue = -1

                dictDataManagerObjects.Add(sleLayer5_sql.Name, containerObject)
            End If

            ' Requests the SQL query data. The result comes back through the dataLoaded event,
            ' handled by DataManagerDataLoaded.
            dataManager.loadData(clsData.enmDataType.SqlQueries)
        Catch ex As Exception
            logg("Exception in frmDashboard_layer_settings - frmDashboard_layer_settings_Load, message: " & ex.Message)
        End Try
        ' Kept in its own Try with an empty Catch, so a path the browser rejects leaves the
        ' default path and does not affect the data loading above.
        Try
            ofbBrowser.SelectedPath = txtAddress.Text
        Catch
        End Try
    End Sub
    Private Sub translate_form()
        Me.Text = tlFensavo.Tl(4081)
        ' Each layer label takes the same translated text with its number added, for example the
        ' text for 4080 followed by " 3" on the third layer.
        lblLayer1.Text = tlFensavo.Tl(4080) & " " & 1
        lblLayer2.Text = tlFensavo.Tl(4080) & " " & 2
        lblLayer3.Text = tlFensavo.Tl(4080) & " " & 3
        lblLayer4.Text = tlFensavo.Tl(4080) & " " & 4
        lblLayer5.Text = tlFensavo.Tl(4080) & " " & 5
        lblLayer_time1.Text = tlFensavo.Tl(27)
        lblLayer_time2.Text = tlFensavo.Tl(27)
        lblLayer_time3.Text = tlFensavo.Tl(27)
        lblLayer_time4.Text = tlFensavo.Tl(27)
        lblLayer_time5.Text = tlFensavo.Tl(27)
        lblSave_image_1.Text = tlFensavo.Tl(4442)
        lblSave_image_2.Text = tlFensavo.Tl(4442)
        lblSave_image_3.Text = tlFensavo.Tl(4442)
        lblSave_image_4.Text = tlFensavo.Tl(4442)
        lblSave_image_5.Text = tlFensavo.Tl(4442)
        lblAddress.Text = tlFensavo.Tl(4443)
        btnBrowse_file.Text = tlFensavo.Tl(415)
        btnSave.Text = tlFensavo.Tl(43)
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            ' Save is refused when all five layers are unchecked.
            If Not ceLayer1.Checked And
                Not ceLayer2.Checked And
                Not ceLayer3.Checked And
                Not ceLayer4.Checked And
                Not ceLayer5.Checked Then
                MsgBox("Atleast one layer has to be selected", vbOKOnly + vbExclamation, "Layer")
                Exit Sub
            End If
            ' A folder is only required when at least one layer saves images. With no save-image
            ' box checked, an empty or missing path still passes this check.
            If (Not System.IO.Directory.Exists(txtAddress.Text)) And (ceSave_image_1.Checked Or ceSave_image_2.Checked Or ceSave_image_3.Checked Or ceSave_image_4.Checked Or ceSave_image_5.Checked) Then
                MsgBox("A valid location has to be selected to save the images", vbOKOnly + vbExclamation, "Layer")
                Exit Sub
            End If

            Dim newSettings As New DashboardLayerSettingUpdateEventArgs
            newSettings.layerSetting1.layerActive = ceLayer1.Checked
            newSettings.layerSetting1.timer = speLayer_time1.Value
            newSettings.layerSetting1.saveImage = ceSave_image_1.Checked
            ' EditValue is the code of the chosen lookup row. It is -1 when the None row is
            ' selected.
            newSettings.layerSetting1.sqlQuery = sleLayer1_sql.EditValue

            newSettings.layerSetting2.layerActive = ceLayer2.Checked
            newSettings.layerSetting2.timer = speLayer_time2.Value
            newSettings.layerSetting2.saveImage = ceSave_image_2.Checked
            newSettings.layerSetting2.sqlQuery = sleLayer2_sql.EditValue

            newSettings.layerSetting3.layerActive = ceLayer3.Checked
            newSettings.layerSetting3.timer = speLayer_time3.Value
            newSettings.layerSetting3.saveImage = ceSave_image_3.Checked
            newSettings.layerSetting3.sqlQuery = sleLayer3_sql.EditValue

            newSettings.layerSetting4.layerActive = ceLayer4.Checked
            newSettings.layerSetting4.timer = speLayer_time4.Value
            newSettings.layerSetting4.saveImage = ceSave_image_4.Checked
            newSettings.layerSetting4.sqlQuery = sleLayer4_sql.EditValue

            newSettings.layerSetting5.layerActive = ceLayer5.Checked
            newSettings.layerSetting5.timer = speLayer_time5.Value
            newSettings.layerSetting5.saveImage = ceSave_image_5.Checked
            newSettings.layerSetting5.sqlQuery = sleLayer5_sql.EditValue

            newSettings.imageLocation = txtAddress.Text

            ' The form stays open after raising the event, so the user can change values and save
            ' again.
            RaiseEvent update_dashboard(Me, newSettings)
        Catch ex As Exception
            logg("Exception in frmDashboard_layer_settings - DataManagerDataLoaded, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each layer's time editor is enabled only while that layer is checked. This handler also runs
    ''' when loadValuesIntoContainers changes Checked from code, so the editors follow the stored
    ''' state.
    ''' </summary>
    Private Sub ceLayer1_CheckedChanged(sender As Object, e As EventArgs) Handles ceLayer1.CheckedChanged
        If ceLayer1.Checked Then
            speLayer_time1.Enabled = True
        Else
            speLayer_time1.Enabled = False
        End If
    End Sub

    Private Sub ceLayer2_CheckedChanged(sender As Object, e As EventArgs) Handles ceLayer2.CheckedChanged
        If ceLayer2.Checked Then
            speLayer_time2.Enabled = True
        Else
            speLayer_time2.Enabled = False
        End If
    End Sub

    Private Sub ceLayer3_CheckedChanged(sender As Object, e As EventArgs) Handles ceLayer3.CheckedChanged
        If ceLayer3.Checked Then
            speLayer_time3.Enabled = True
        Else
            speLayer_time3.Enabled = False
        End If
    End Sub

    Private Sub ceLayer4_CheckedChanged(sender As Object, e As EventArgs) Handles ceLayer4.CheckedChanged
        If ceLayer4.Checked Then
            speLayer_time4.Enabled = True
        Else
            speLayer_time4.Enabled = False
        End If
    End Sub

    Private Sub ceLayer5_CheckedChanged(sender As Object, e As EventArgs) Handles ceLayer5.CheckedChanged
        If ceLayer5.Checked Then
            speLayer_time5.Enabled = True
        Else
            speLayer_time5.Enabled = False
        End If
    End Sub

    Private Sub btnBrowse_file_Click(sender As Object, e As EventArgs) Handles btnBrowse_file.Click
        ' The chosen path is copied to txtAddress only when the dialog returns OK; a cancel keeps
        ' the old text.
        If ofbBrowser.ShowDialog() = DialogResult.OK Then
            txtAddress.Text = ofbBrowser.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Handles every dataLoaded event of the data manager, for any data type.
    ''' </summary>
    Private Sub DataManagerDataLoaded(data As clsData) Handles dataManager.dataLoaded
        Try
            Dim containerLoaded As Boolean = False
            For Each dataObject As KeyValuePair(Of String, clsDataObjectContainer) In dictDataManagerObjects
                ' A container whose DataTimeStamp already equals the data's tmsLastUpdate is
                ' skipped. Only containers of the same data type are filled, and only the
                ' SearchLookUpEdit case is handled, so other container types are ignored.
                If dataObject.Value.DataTimeStamp <> data.tmsLastUpdate Then
                    If dataObject.Value.dataType = data.getDataType Then
                        Select Case dataObject.Value.getContainerType
                            Case clsDataObjectContainer.enmContainerType.SearchLookUpEdit
                                LoadSearchLookUpEdit(data, dataObject.Value)
                                containerLoaded = True
                        End Select
                    End If
                End If
            Next
            ' The settings passed to the constructor are put into the controls once, after the
            ' first load that fills a lookup, so later loads keep the user's changes.
            If containerLoaded AndAlso Not valuesLoaded Then
                loadValuesIntoContainers()
                valuesLoaded = True
            End If
        Catch ex As Exception
            logg("Exception in frmDashboard_layer_settings - DataManagerDataLoaded, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Binds one lookup control to a copy of the loaded data and rebuilds its popup columns. It is
    ''' called again on each later load.
    ''' </summary>
    Private Sub LoadSearchLookUpEdit(data As clsData, containerObject As clsDataObjectContainer)
        Try
            Dim _sleSearchLookUpEdit As DevExpress.XtraEditors.SearchLookUpEdit = containerObject.getContainer
            ' Copy keeps the extra All and None rows out of the data set owned by clsData.
            Dim dtData As DataSet = data.getData.Copy
            ' Both extra rows are inserted at index 0. If AddAll and AddNone are both set, None is
            ' inserted last and so ends up above All.
            If containerObject.AddAll Then
                Dim additionalRow As DataRow = dtData.Tables(0).NewRow
                additionalRow(data.codeName) = containerObject.AllValue
                additionalRow(data.descriptionName) = "<" & tlFensavo.Tl(570) & ">"
                dtData.Tables(data.dataTableName).Rows.InsertAt(additionalRow, 0)
            End If
            If containerObject.AddNone Then
                Dim additionalRow As DataRow = dtData.Tables(0).NewRow
                additionalRow(data.codeName) = containerObject.NoneValue
                additionalRow(data.descriptionName) = "<" & tlFensavo.Tl(580) & ">"
                dtData.Tables(data.dataTableName).Rows.InsertAt(additionalRow, 0)
            End If

            ' The data source is cleared before it is replaced, so the control drops its old
            ' binding before the new view is set.
            _sleSearchLookUpEdit.Properties.DataSource = Nothing

            ' Turning off automatic columns means the popup shows only the three columns added
            ' below, whatever other fields the table has.
            _sleSearchLookUpEdit.Properties.PopupView.OptionsBehavior.AutoPopulateColumns = False

            _sleSearchLookUpEdit.Properties.DataSource = New DataView(dtData.Tables(data.dataTableName))
            _sleSearchLookUpEdit.Properties.DisplayMember = data.descriptionName
            _sleSearchLookUpEdit.Properties.ValueMember = data.codeName


            ' Clearing first keeps repeated loads from adding the same three columns again.
            _sleSearchLookUpEdit.Properties.PopupView.Columns.Clear()
            Dim colCode As DevExpress.XtraGrid.Columns.GridColumn = _sleSearchLookUpEdit.Properties.PopupView.Columns.AddField(data.codeName)
            colCode.VisibleIndex = 0
            colCode.Caption = tlFensavo.Tl(177)
            Dim colDescription As DevExpress.XtraGrid.Columns.GridColumn = _sleSearchLookUpEdit.Properties.PopupView.Columns.AddField(data.descriptionName)
            colDescription.VisibleIndex = 1
            colDescription.Caption = tlFensavo.Tl(19)
            ' The field name "sql_query" is fixed here, so the loaded table must have a column of
            ' that name for it to show any content.
            Dim colSql As DevExpress.XtraGrid.Columns.GridColumn = _sleSearchLookUpEdit.Properties.PopupView.Columns.AddField("sql_query")
            colSql.VisibleIndex = 2
            colSql.Caption = tlFensavo.Tl(2485)

            ' -1 is the NoneValue given in Load, so each lookup starts on the None row until
            ' loadValuesIntoContainers applies the stored query. Later reloads keep the chosen query.
            If Not valuesLoaded Then _sleSearchLookUpEdit.EditValue = -1

        Catch ex As Exception
            logg("Exception in frmDashboard_layer_settings - LoadSearchLookUpEdit, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the four values of each of the five stored settings into that layer's controls. The
    ''' stored sqlQuery becomes the lookup's EditValue and selects the row with that code.
    ''' </summary>
    Private Sub loadValuesIntoContainers()

        ceLayer1.Checked = layerSettings1.layerActive
        speLayer_time1.Value = layerSettings1.timer
        ceSave_image_1.Checked = layerSettings1.saveImage
        sleLayer1_sql.EditValue = layerSettings1.sqlQuery

        ceLayer2.Checked = layerSettings2.layerActive
        speLayer_time2.Value = layerSettings2.timer
        ceSave_image_2.Checked = layerSettings2.saveImage
        sleLayer2_sql.EditValue = layerSettings2.sqlQuery

        ceLayer3.Checked = layerSettings3.layerActive
        speLayer_time3.Value = layerSettings3.timer
        ceSave_image_3.Checked = layerSettings3.saveImage
        sleLayer3_sql.EditValue = layerSettings3.sqlQuery

        ceLayer4.Checked = layerSettings4.layerActive
        speLayer_time4.Value = layerSettings4.timer
        ceSave_image_4.Checked = layerSettings4.saveImage
        sleLayer4_sql.EditValue = layerSettings4.sqlQuery

        ceLayer5.Checked = layersettings5.layerActive
        speLayer_time5.Value = layersettings5.timer
        ceSave_image_5.Checked = layersettings5.saveImage
        sleLayer5_sql.EditValue = layersettings5.sqlQuery
    End Sub
    ''' <summary>
    ''' Assigning Nothing to a WithEvents field removes the Handles binding, so
    ''' DataManagerDataLoaded no longer runs for a closed form when the shared data manager raises
    ''' dataLoaded.
    ''' </summary>
    Private Sub frmDashboard_layer_settings_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Me.dataManager = Nothing
    End Sub

End Class
