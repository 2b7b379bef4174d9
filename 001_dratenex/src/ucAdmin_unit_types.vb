' Lets an administrator list, create, edit and delete unit records shown in the gcUnits grid. Edit
' copies the selected grid row into the input controls and remembers its record_no. Create and
' Update both go through save_unit, which calls the objwsAdmin service and then asks the shared
' data manager to reload Units. Rows reach the grid when the manager raises dataLoaded: Load
' registers gcUnits in dictDataManagerObjects, and DataManagerDataLoaded rebinds each registered
' grid whose timestamp is out of date.
Imports DevExpress.XtraGrid.Columns
Public Class ucAdmin_unit_types

    ''' <summary>
    ''' -1 means no record has been loaded for editing. btnEdit_Click sets it, and save_unit
    ''' resets it to -1 after a save, so Update needs another Edit first.
    ''' </summary>
    Private intRecord_no As Integer = -1
    ''' <summary>
    ''' WithEvents wires DataManagerDataLoaded to this shared manager's dataLoaded event, so this
    ''' control is notified of every load the manager raises.
    ''' </summary>
    Private WithEvents DataManager As clsDataManager = usFensavo.dataManager
    ''' <summary>
    ''' Keyed by control name. Load adds the gcUnits entry, and DataManagerDataLoaded walks the
    ''' entries to find the grids to refresh.
    ''' </summary>
    Private dictDataManagerObjects As New Dictionary(Of String, clsDataObjectContainer)

    Private lhLayout_handler As Layout_Handler
    Private ttTranslate As Translate_Tables

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The table is loaded here, before Load runs, so ttTranslate.translate can set column
        ' captions in LoadGridControl.
        ttTranslate = New Translate_Tables
        ttTranslate.load_translation()
        lhLayout_handler = New Layout_Handler(gcUnits)
        With lhLayout_handler
            .Owner = usFensavo.Username
            ' This name matches the key passed to restore_xml_settings in LoadGridControl.
            .function_name = "admin_units"
            .custom_overview_menu_name = "table"
        End With
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Runs first in Load. If any lookup throws, the labels after it keep their designer text and
    ''' the exception is only logged.
    ''' </summary>
    Private Sub translate()
        Try
            Me.lblHeader.Text = tlFensavo.Tl(6248) 'Enheter
            Me.lblResourceID.Text = tlFensavo.Tl(5001)
            Me.lblResource_description.Text = tlFensavo.Tl(19)
            Me.lblIs_integer.Text = tlFensavo.Tl(3613)

            Me.btnUpdate.Text = tlFensavo.Tl(169)
            Me.btnEdit.Text = tlFensavo.Tl(506)
            Me.btnDelete.Text = tlFensavo.Tl(281)
            Me.btnCreate.Text = tlFensavo.Tl(515)
        Catch ex As Exception

            logg("Exception occured in ucAdmin_unit_types - translate, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only the first selected row is read. Null columns become -1, an empty string or False, so a
    ''' row without record_no leaves Update disabled.
    ''' </summary>
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            If gvUnits.SelectedRowsCount > 0 Then
                Dim DataRowView As DataRow = gvUnits.GetDataRow(gvUnits.GetSelectedRows(0))

                intRecord_no = IIf(IsDBNull(DataRowView.Item("record_no")), -1, DataRowView.Item("record_no"))
                txtUnit_code.Text = IIf(IsDBNull(DataRowView.Item("unit_code")), "", DataRowView.Item("unit_code"))
                txtUnit_description.Text = IIf(IsDBNull(DataRowView.Item("unit_description")), "", DataRowView.Item("unit_description"))
                ceIs_integer.Checked = IIf(IsDBNull(DataRowView.Item("is_integer")), False, DataRowView.Item("is_integer"))

            End If
        Catch ex As Exception

            logg("Exception occured in ucAdmin_unit_types - btnEdit_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads record_no straight from the selected row, so it needs no prior Edit and ignores
    ''' intRecord_no. A null or non-positive number sends nothing to the service.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            If gvUnits.SelectedRowsCount > 0 Then
                Dim DataRowView As DataRow = gvUnits.GetDataRow(gvUnits.GetSelectedRows(0))
                Dim intUnit_Record_no As Integer = IIf(IsDBNull(DataRowView.Item("record_no")), -1, DataRowView.Item("record_no"))

                If intUnit_Record_no > 0 Then
                    objwsAdmin.fensavo_delete_units(StrCompany_id, StrCompany_key, intUnit_Record_no)
                    ' Reloads Units in the same way save_unit does after a change.
                    DataManager.loadData(clsData.enmDataType.Units, True)
                End If
            End If
        Catch ex As Exception

            logg("Exception occured in ucAdmin_unit_types - btnDelete_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            ' Guards against an update without a loaded record. Both -1 (never edited, or already
            ' saved) and 0 are rejected.
            If intRecord_no > 0 Then
                save_unit(False)
            End If
        Catch ex As Exception

            logg("Exception occured in ucAdmin_unit_types - btnUpdate_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        Try
            save_unit(True)
        Catch ex As Exception

            logg("Exception occured in ucAdmin_unit_types - btnCreate_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Example: with code "kg" and new_row True, the create call is sent, the inputs clear,
    ''' intRecord_no returns to -1 and Units are reloaded. With an empty code nothing happens and
    ''' the inputs stay as they are.
    ''' </summary>
    Private Sub save_unit(ByVal new_row As Boolean)
        Try
            Dim strUnit_code As String = txtUnit_code.Text
            Dim strUnit_description As String = txtUnit_description.Text
            Dim blnIs_integer As Boolean = ceIs_integer.Checked

            ' Only an empty string is rejected. A code of spaces still goes to the service.
            If strUnit_code <> "" Then
                If new_row = True Then
                    objwsAdmin.fensavo_create_units_21_10_0(StrCompany_id, StrCompany_key, strUnit_code, strUnit_description, blnIs_integer)
                Else
                    objwsAdmin.fensavo_update_units_21_10_0(StrCompany_id, StrCompany_key, intRecord_no, strUnit_code, strUnit_description, blnIs_integer)
                End If

                ' The inputs are cleared only after the service call returns. If it throws, the
                ' catch skips this block, so the user's input stays for another try.
                txtUnit_code.Text = ""
                txtUnit_description.Text = ""
                ceIs_integer.Checked = False
                intRecord_no = -1

                DataManager.loadData(clsData.enmDataType.Units, True)
            End If
        Catch ex As Exception

            logg("Exception occured in ucAdmin_unit_types - save_unit, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Registers the grid container before requesting data, so the first dataLoaded event finds
    ''' gcUnits in the dictionary.
    ''' </summary>
    Private Sub ucAdmin_unit_types_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        translate()
        Dim dictContainer As clsDataObjectContainer = New clsDataObjectContainer(gcUnits.Name, clsDataObjectContainer.enmContainerType.GridControl, clsData.enmDataType.Units)
        dictContainer.setContainer(gcUnits)
        dictDataManagerObjects.Add(gcUnits.Name, dictContainer)

        DataManager.loadData(clsData.enmDataType.Units)
    End Sub

    Private Sub ucAdmin_unit_types_Disposed(sender As Object, e As EventArgs) Handles MyBase.Disposed
        ' Setting the WithEvents field to Nothing detaches the dataLoaded handler from the shared manager.
        DataManager = Nothing
    End Sub


    ''' <summary>
    ''' A container is rebound only when its stored stamp differs from data.tmsLastUpdate and its
    ''' data type matches. Repeated events for the same load therefore leave the grid untouched.
    ''' Grid controls are the only container type handled.
    ''' </summary>
    Private Sub DataManagerDataLoaded(ByVal data As clsData) Handles DataManager.dataLoaded
        Try
            'Check if UI need to be updated with data loaded
            For Each kvp As KeyValuePair(Of String, clsDataObjectContainer) In dictDataManagerObjects
                If kvp.Value.DataTimeStamp <> data.tmsLastUpdate Then
                    If kvp.Value.dataType = data.getDataType() Then
                        'time stamps not teh same - update
                        Select Case kvp.Value.getContainerType
                            Case clsDataObjectContainer.enmContainerType.GridControl
                                LoadGridControl(data, kvp.Value)
                        End Select
                    End If
                End If
            Next
        Catch ex As Exception

            logg("Exception in ucAdmin_unit_types - DataManagerDataLoaded, message: " & ex.Message)
        End Try
    End Sub

    Private Sub LoadGridControl(ByVal data As clsData, ByVal ContainerObject As clsDataObjectContainer)
        Try
            Dim dsData As DataSet = data.getData()
            ' A missing dataset or one with no tables leaves the grid and its stamp unchanged.
            If Not dsData Is Nothing Then
                If dsData.Tables.Count > 0 Then
                    Dim dtData As DataTable = dsData.Tables.Item(data.dataTableName)

                    If TypeOf (ContainerObject.getContainer) Is DevExpress.XtraGrid.GridControl Then
                        Dim gCtrl As DevExpress.XtraGrid.GridControl = CType(ContainerObject.getContainer, DevExpress.XtraGrid.GridControl)
                        ' Captions are set on the control's first view only.
                        Dim gView As DevExpress.XtraGrid.Views.Grid.GridView = gCtrl.Views(0)
                        gCtrl.DataSource = dtData

                        ' The saved layout is restored after binding and before captions are set,
                        ' so the translated captions replace whatever captions the layout held.
                        restore_xml_settings(gcUnits, lhLayout_handler, "admin_units")
                        For Each col As GridColumn In gView.Columns
                            col.Caption = ttTranslate.translate(col.FieldName)
                            ' order_time takes its caption from tlFensavo instead of the translate
                            ' table.
                            If col.FieldName = "order_time" Then
                                col.Caption = tlFensavo.Tl(464)
                            End If
                        Next
                        ' The stamp is recorded only after a successful bind. If an earlier step
                        ' throws, a later event with the same data retries the bind.
                        ContainerObject.DataTimeStamp = data.tmsLastUpdate


                        'LOCK COLUMN ACTION
                        For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvUnits.Columns
                            If col.Caption = tlFensavo.Tl(179) Then
                                col.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
                            End If
                        Next
                    End If
                End If
            End If
        Catch ex As Exception

            logg("Exception in ucAdmin_unit_types - LoadGridControl, message: " & ex.Message)
        End Try
    End Sub

End Class
