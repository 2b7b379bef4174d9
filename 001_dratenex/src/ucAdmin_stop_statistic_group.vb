' Shows stop statistic groups in a grid and lets the user create, edit, update and delete them
' through objwsAdmin calls. The constructor registers the grid as a container in
' dictDataManagerObjects and asks the shared DataManager for StopStatisticGroup data. Each
' dataLoaded event runs DataManagerDataLoaded, which sends matching data to LoadGridControl or
' LoadComboBox. Edit copies a grid row into the text boxes and remembers its record_no, and Update
' sends that number back. After a successful save, or any confirmed delete, the data is loaded
' again and empty_stop_statistic_group clears the inputs and the remembered row.
Imports DevExpress.XtraEditors.XtraMessageBox
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraLayout
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Drawing
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.Utils

Public Class ucAdmin_stop_statistic_group

    ''' <summary>
    ''' Holds -1 while no row has been picked. Edit sets it and empty_stop_statistic_group resets
    ''' it, and Update refuses to run while it is -1.
    ''' </summary>
    Dim intSelected_record_no As Integer = -1
    ''' <summary>
    ''' Set together with strSelected_description from the row picked by Edit, and reset to "" by
    ''' empty_stop_statistic_group.
    ''' </summary>
    Dim strSelected_code As String = ""
    Dim strSelected_description As String = ""
    ''' <summary>
    ''' Loaded on Load, then used in LoadGridControl to turn each column's field name into its
    ''' caption.
    ''' </summary>
    Dim ttTranslate As New Translate_Tables
    ''' <summary>
    ''' Declared WithEvents so that DataManagerDataLoaded receives the manager's dataLoaded event.
    ''' </summary>
    Private WithEvents DataManager As clsDataManager = usFensavo.dataManager
    ''' <summary>
    ''' Keyed by control name. Each entry holds the control to fill, its data type and the timestamp
    ''' of its last fill.
    ''' </summary>
    Dim dictDataManagerObjects As New Dictionary(Of String, clsDataObjectContainer)
    ''' <summary>
    ''' Created in the constructor and handed to restore_xml_settings whenever the grid is refilled.
    ''' </summary>
    Private WithEvents lhStatistic_group_layout_handler As Layout_Handler

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Runs before the grid is registered below, so a dataLoaded raised by this call finds no
        ' container to fill.
        DataManager.loadData(clsData.enmDataType.StopStatisticGroup, True)
        Call Translate_stop_statistic()


        ' The key check keeps Dictionary.Add from throwing on a duplicate name.
        If Not dictDataManagerObjects.ContainsKey(gcStop_statistic_group.Name) Then
            Dim dataContainerObject As New clsDataObjectContainer(gcStop_statistic_group.Name, clsDataObjectContainer.enmContainerType.GridControl, clsData.enmDataType.StopStatisticGroup)
            dataContainerObject.setContainer(gcStop_statistic_group)
            dictDataManagerObjects.Add(gcStop_statistic_group.Name, dataContainerObject)
        End If

        ' Called again now that the grid is registered, this time without the True argument, so
        ' DataManagerDataLoaded can fill the grid.
        DataManager.loadData(clsData.enmDataType.StopStatisticGroup)

        lhStatistic_group_layout_handler = New Layout_Handler(gcStop_statistic_group)
        lhStatistic_group_layout_handler.Owner = usFensavo.Username
        lhStatistic_group_layout_handler.function_name = "admin_stop_statistic_group"
        lhStatistic_group_layout_handler.custom_overview_menu_name = "table"

    End Sub

    ''' <summary>
    ''' Sets captions from tlFensavo by numeric id. An exception on any line silently skips the
    ''' remaining assignments. It runs in the constructor and again on Load.
    ''' </summary>
    Sub Translate_stop_statistic()
        Try
            lblHeader_stop_statistic_group.Text = tlFensavo.Tl(5281)
            lblCode.Text = tlFensavo.Tl(2690)
            lblDescription.Text = tlFensavo.Tl(2890)
            btnDelete.Text = tlFensavo.Tl(5206)  ' Delete
            btnEdit.Text = tlFensavo.Tl(506)  'edit
            btnUpdate.Text = tlFensavo.Tl(169)  ' update
            btnCreate.Text = tlFensavo.Tl(4895) ' create
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Loads the column translation table, which LoadGridControl uses for captions, and then
    ''' reapplies the control captions.
    ''' </summary>
    Private Sub ucAdmin_stop_statistic_Load(sender As Object, e As EventArgs) Handles Me.Load
        ttTranslate.load_translation()
        Call Translate_stop_statistic()

    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            Dim result As New Boolean
            Dim strMessage As String = ""
            ' Delete works on the focused row, whereas Edit reads the first selected row.
            Dim row As DataRow = gvStop_statistic_group.GetFocusedDataRow

            If row IsNot Nothing Then
                ' A record_no that cannot be converted to Integer throws, and the exception is
                ' only logged.
                Dim intDelete_record_no As Integer = row("record_no")

                Dim MsgBoxResult As MsgBoxResult = MsgBox(tlFensavo.Tl(4563), MsgBoxStyle.YesNo, StrApp) 		  ' Är du säker?'
                If MsgBoxResult = MsgBoxResult.Yes Then
                    ' The reload and the clearing run even when the delete fails. Any pending edit
                    ' is therefore dropped before the failure message appears.
                    result = objwsAdmin.fensavo_delete_statistic_group(StrCompany_id, StrCompany_key, intDelete_record_no)
                    Call DataManager.loadData(clsData.enmDataType.StopStatisticGroup, True)
                    Call empty_stop_statistic_group()

                    If Not result Then
                        MsgBox(tlFensavo.Tl(5203), MsgBoxStyle.Exclamation, StrApp)		  ' Kunde inte radera. 
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_stop_statistic_group - btnDelete_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the inputs and the remembered row. Afterwards Update is blocked until Edit is used
    ''' again.
    ''' </summary>
    Sub empty_stop_statistic_group()
        txtCode.Text = ""
        txtDescription.Text = ""
        intSelected_record_no = -1

        strSelected_code = ""
        strSelected_description = ""

    End Sub

    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        Try
            Dim strCode As String = ""
            Dim strDescription As String = ""
            Dim result As Boolean

            ' Only the code is trimmed, so a code of spaces only counts as empty and is rejected.
            ' The description is sent as typed.
            strCode = txtCode.Text.Trim
            strDescription = txtDescription.Text


            If strCode <> "" Then

                ' Create ignores intSelected_record_no, so a row loaded by Edit is left unchanged
                ' and a new record is saved instead.
                result = objwsAdmin.fensavo_save_statistic_group(StrCompany_id, StrCompany_key,
                                                            strCode, strDescription)

                If result Then
                    DataManager.loadData(clsData.enmDataType.StopStatisticGroup, True)
                    Call empty_stop_statistic_group()
                Else
                    MsgBox(tlFensavo.Tl(4494), MsgBoxStyle.Exclamation, StrApp)		  ' Kunde inte spara
                End If

            Else
                MsgBox(tlFensavo.Tl(5283), MsgBoxStyle.Exclamation, StrApp)		  ' Kod måste anges
            End If

        Catch ex As Exception
            logg("Exception in ucAdmin_stop_statistic_group - btnCreate_Click, message: " & ex.Message)
        End Try

    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            Dim strCode As String = ""
            Dim strDescription As String = ""
            Dim result As Boolean

            strCode = txtCode.Text.Trim
            strDescription = txtDescription.Text

            ' Update needs a prior Edit. Without one, a message is shown and nothing is sent.
            If intSelected_record_no = -1 Then
                MsgBox(tlFensavo.Tl(4927), MsgBoxStyle.Exclamation, StrApp)
                Exit Sub
            End If

            If strCode <> "" Then

                ' intSelected_record_no holds the row picked by Edit, or -1 after
                ' empty_stop_statistic_group has run.
                result = objwsAdmin.fensavo_update_statistic_group(StrCompany_id, StrCompany_key, strCode, strDescription, intSelected_record_no)

                If result Then
                    DataManager.loadData(clsData.enmDataType.StopStatisticGroup, True)
                    Call empty_stop_statistic_group()
                Else
                    MsgBox(tlFensavo.Tl(4494), MsgBoxStyle.Exclamation, StrApp)		  ' Kunde inte spara
                End If

            Else
                MsgBox(tlFensavo.Tl(5283), MsgBoxStyle.Exclamation, StrApp)		  ' Kod måste anges
            End If

        Catch ex As Exception
            logg("Exception in ucAdmin_stop_statistic_group - btnUpdate_Click, message: " & ex.Message)
        End Try

    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            ' GetSelectedRows returns an empty array when nothing is selected. Indexing it with 0
            ' then throws, and the catch only logs the exception.
            Dim row As DataRow = gvStop_statistic_group.GetDataRow(gvStop_statistic_group.GetSelectedRows(0))
            If row IsNot Nothing Then
                intSelected_record_no = row("record_no")
                ' A DBNull in code or description fails the conversion to String, and the
                ' exception is only logged.
                strSelected_code = row("code")
                strSelected_description = row("description")

                txtCode.Text = strSelected_code
                txtDescription.Text = strSelected_description

            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_stop_statistic_group - btnEdit_Click, message: " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Runs for every dataLoaded event, whatever its type. A container is refilled only when its
    ''' data type matches and its stored timestamp differs. Example: the grid container, filled at
    ''' time T, skips data stamped T and skips other data types.
    ''' </summary>
    Private Sub DataManagerDataLoaded(data As clsData) Handles DataManager.dataLoaded
        Try
            For Each container As KeyValuePair(Of String, clsDataObjectContainer) In dictDataManagerObjects
                If container.Value.DataTimeStamp <> data.tmsLastUpdate AndAlso
                    container.Value.dataType = data.getDataType Then

                    Select Case container.Value.getContainerType
                        Case clsDataObjectContainer.enmContainerType.ComboBox
                            Me.LoadComboBox(data, container.Value)
                        Case clsDataObjectContainer.enmContainerType.GridControl
                            Me.LoadGridControl(data, container.Value)
                        ' Any other container type is left untouched.
                        Case Else

                    End Select
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmAdmin - DataManagerDataLoaded, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds the optional None and All entries first, then one item per row whose value is the code
    ''' and whose text is "code - description". Example: code A1 with description Stop shows as "A1
    ''' - Stop". Unless skipSelection is set, index 0 is selected, which is the None entry when
    ''' AddNone is on.
    ''' </summary>
    Private Sub LoadComboBox(data As clsData, ContainerObject As clsDataObjectContainer)
        Try
            Dim dsData As DataSet = data.getData
            If dsData IsNot Nothing AndAlso dsData.Tables.Count > 0 Then
                Dim dataTable As DataTable = dsData.Tables(data.dataTableName)
                Dim frmContainer As Object = ContainerObject.getContainer
                If TypeOf frmContainer Is ComboBoxEdit Then
                    Dim CmB As DevExpress.XtraEditors.ComboBoxEdit = DirectCast(frmContainer, DevExpress.XtraEditors.ComboBoxEdit)
                    If ContainerObject.AddNone Then
                        CmB.Properties.Items.Add(New TextToValue(ContainerObject.NoneValue, "<" & tlFensavo.Tl(580) & ">")) ' <Ingen>
                    End If
                    If ContainerObject.AddAll Then
                        CmB.Properties.Items.Add(New TextToValue(ContainerObject.AllValue, "<" & tlFensavo.Tl(570) & ">")) ' <Alla>
                    End If
                    For Each row As DataRow In dataTable.Rows
                        CmB.Properties.Items.Add(New TextToValue(row(data.codeName), row(data.codeName) & " - " & row(data.descriptionName)))
                    Next
                    If Not ContainerObject.skipSelection Then
                        CmB.SelectedIndex = 0
                    End If
                ElseIf TypeOf frmContainer Is ComboBox Then
                    Dim CmB As ComboBox = DirectCast(frmContainer, ComboBox)
                    If ContainerObject.AddNone Then
                        CmB.Items.Add(New TextToValue(ContainerObject.NoneValue, "<" & tlFensavo.Tl(580) & ">")) ' <Ingen>
                    End If
                    If ContainerObject.AddAll Then
                        CmB.Items.Add(New TextToValue(ContainerObject.AllValue, "<" & tlFensavo.Tl(570) & ">")) ' <Alla>
                    End If
                    For Each row As DataRow In dataTable.Rows
                        CmB.Items.Add(New TextToValue(row(data.codeName), row(data.codeName) & " - " & row(data.descriptionName)))
                    Next
                    If Not ContainerObject.skipSelection Then
                        CmB.SelectedIndex = 0
                    End If
                End If
                ' The timestamp is stored only when the data set has tables, so an empty result
                ' can be filled again later.
                ContainerObject.DataTimeStamp = data.tmsLastUpdate
            End If
        Catch ex As Exception
            logg("Exception in frmAdmin - LoadComboboxes, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Works in two passes. The first binds the container's named table, restores the saved layout
    ''' and records the timestamp. The second rebinds this grid to the first table and sets the
    ''' columns.
    ''' </summary>
    Private Sub LoadGridControl(data As clsData, ContainerObject As clsDataObjectContainer)

        Try
            Dim dsData As DataSet = data.getData
            If dsData IsNot Nothing AndAlso dsData.Tables.Count > 0 Then
                Dim dataTable As DataTable = dsData.Tables(data.dataTableName)
                If TypeOf ContainerObject.getContainer Is GridControl Then
                    Dim grid As GridControl = DirectCast(ContainerObject.getContainer, GridControl)
                    Dim view As GridView = DirectCast(grid.Views(0), GridView)
                    grid.DataSource = dataTable


                    ' Only this control's grid gets its saved layout restored.
                    If ContainerObject.name = gcStop_statistic_group.Name Then

                        restore_xml_settings(gcStop_statistic_group, lhStatistic_group_layout_handler,
                                               "stop_statistic_group")

                    End If
                    ContainerObject.DataTimeStamp = data.tmsLastUpdate
                End If
            End If


            ' Runs whatever container was passed, so gcStop_statistic_group always ends up bound
            ' to Tables(0), even if the first pass bound a table found by name.
            If dsData IsNot Nothing AndAlso dsData.Tables.Count > 0 Then

                gcStop_statistic_group.DataSource = dsData.Tables(0)
                Dim view As GridView = DirectCast(gcStop_statistic_group.ViewCollection(0), GridView)

                For Each column As GridColumn In view.Columns
                    ' record_no and companyId stay hidden but remain in the data, so Edit and
                    ' Delete can still read record_no from the row.
                    If column.FieldName = "record_no" Then column.Visible = False
                    If column.FieldName = "companyId" Then column.Visible = False
                    column.Caption = ttTranslate.translate(column.FieldName)
                Next
                ' ColumnAutoWidth is turned off first, so the best fitted widths are kept
                ' instead of stretching the columns to the grid width.
                gvStop_statistic_group.OptionsView.ColumnAutoWidth = False
                gvStop_statistic_group.BestFitColumns()

            Else
                ' With no data the grid is unbound and shows no rows.
                gcStop_statistic_group.DataSource = Nothing
            End If

        Catch ex As Exception
            logg("Exception in ucAdmin_stop_statistic_group - LoadGridControl, message: " & ex.Message)
        End Try
    End Sub
End Class
