' Shows work resources in a grid and keeps it in step with the shared data manager. On load the
' control translates its labels, registers the grid in a container dictionary keyed by the grid's
' name, and asks the data manager for WorkResource data. When the manager raises dataLoaded, each
' registered container of the matching data type and an older timestamp is rebound through
' LoadGridControl. There, the table is bound, the saved layout is restored, the column captions
' are translated and one column is pinned left. The buttons route to save_unit, and every handler
' logs exceptions instead of raising them.
Imports DevExpress.XtraGrid.Scrolling
Imports DevExpress.XtraGrid.Views.Base

Public Class ucAdmin_human_worker_resources

    ' EVENTS:

    ' VARIABLES:

    Private intRecord_no As Integer = -1

    ' REFERENCES:

    Private WithEvents DataManager As clsDataManager = usFensavo.dataManager

    ' OBJECTS
    Private dictDataManagerObjects As New Dictionary(Of String, clsDataObjectContainer)

    Private lhLayout_handler As Layout_Handler
    Private ttTranslate As Translate_Tables


    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ttTranslate = New dratenex.Translate_Tables
        ttTranslate.load_translation()

        ' Must follow InitializeComponent, because gcUnits only exists after the designer code
        ' runs.
        lhLayout_handler = New Layout_Handler(gcUnits)
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "admin_units"
        lhLayout_handler.custom_overview_menu_name = "table"
    End Sub

    Private Sub translate()
        Try
            lblHeader.Text = tlFensavo.Tl(6248)
            lblUnit_code.Text = tlFensavo.Tl(5001)
            lblUnit_description.Text = tlFensavo.Tl(19)
            btnUpdate.Text = tlFensavo.Tl(169)
            btnEdit.Text = tlFensavo.Tl(506)
            btnDelete.Text = tlFensavo.Tl(281)
            btnCreate.Text = tlFensavo.Tl(515)
        Catch ex As Exception
            logg("Exception occured in ucAdmin_unit_types - translate, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Dim intNumber_of_selected_Rows As Integer

        Try
            intNumber_of_selected_Rows = gvUnits.SelectedRowsCount
        Catch ex As Exception
            logg("Exception occured in ucAdmin_unit_types - btnEdit_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Dim intSelected_Row As Integer

        Try
            intSelected_Row = gvUnits.SelectedRowsCount
        Catch ex As Exception
            logg("Exception occured in ucAdmin_unit_types - btnDelete_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            ' save changed unit
            If intRecord_no > 0 Then
                save_unit()
            End If
        Catch ex As Exception
            logg("Exception occured in ucAdmin_unit_types - btnUpdate_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        Try
            ' add new unit
            save_unit(True)

        Catch ex As Exception
            logg("Exception occured in ucAdmin_unit_types - btnCreate_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub save_unit(Optional new_row As Boolean = False)

    End Sub

    Private Sub ucAdmin_unit_types_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Translate 
        translate()

        ' The container records the data type, which DataManagerDataLoaded uses to match incoming
        ' data to this grid.
        Dim new_grid_containerobject = New clsDataObjectContainer(gcUnits.Name, clsDataObjectContainer.enmContainerType.GridControl, clsData.enmDataType.WorkResource)
        new_grid_containerobject.setContainer(gcUnits)
        dictDataManagerObjects.Add(gcUnits.Name,
                                   new_grid_containerobject)
        ' The result arrives asynchronously through the dataLoaded event, not as a return value.
        DataManager.loadData(clsData.enmDataType.WorkResource)
    End Sub

    Private Sub ucAdmin_human_worker_resources_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        ' Assigning Nothing to a WithEvents field detaches its handlers, so the shared manager
        ' stops calling into this disposed control.
        DataManager = Nothing
    End Sub

    Private Sub DataManagerDataLoaded(data As clsData) Handles DataManager.dataLoaded

        Try
            For Each ContainerObject In Me.dictDataManagerObjects
                ' If the container's timestamp already equals the data's last update, the data is
                ' not rebound. Containers of other data types are ignored.
                If ContainerObject.Value.DataTimeStamp <> data.tmsLastUpdate AndAlso
                        ContainerObject.Value.dataType = data.getDataType Then
                    Select Case ContainerObject.Value.getContainerType()
                        Case clsDataObjectContainer.enmContainerType.GridControl
                            LoadGridControl(data, ContainerObject.Value)
                    End Select
                End If
            Next
        Catch ex As Exception
            logg("Exception in ucAdmin_unit_types - DataManagerDataLoaded, message: " & ex.Message)
        End Try

    End Sub

    Private Sub LoadGridControl(data As clsData, ContainerObject As clsDataObjectContainer)
        Dim dte As DataSet = Nothing
        Dim DT As DataTable = Nothing
        Dim GV As DevExpress.XtraGrid.Views.Grid.GridView = Nothing
        Dim GC As DevExpress.XtraGrid.GridControl = Nothing
        Dim GridColumn As DevExpress.XtraGrid.Columns.GridColumn
        Dim Column As DevExpress.XtraGrid.Columns.GridColumn

        Try
            dte = data.getData()
            If Not IsNothing(dte) AndAlso dte.Tables.Count > 0 Then
                ' DataSet returns Nothing for an unknown table name, which would leave the grid
                ' with no data source.
                DT = dte.Tables((data.dataTableName))
                If TypeOf ContainerObject.getContainer Is DevExpress.XtraGrid.GridControl Then
                    Dim gcContainer As DevExpress.XtraGrid.GridControl
                    gcContainer = ContainerObject.getContainer
                    GV = gcContainer.Views(0)
                    gcContainer.DataSource = DT


                    ' The layout is restored after binding, so that saved settings apply to the
                    ' columns the new source creates.
                    restore_xml_settings(gcUnits, lhLayout_handler, "admin_machines")

                    For Each GridColumn In GV.Columns
                        GridColumn.Caption = ttTranslate.translate(GridColumn.FieldName)
                        ' This overrides the generic table translation for this one field.
                        If GridColumn.FieldName = "order_time" Then
                            GridColumn.Caption = tlFensavo.Tl(464)
                        End If
                    Next

                    ' The stamp is set only after binding and captions succeed. If an exception
                    ' occurs before this, the stamp stays old and the next event retries.
                    ContainerObject.DataTimeStamp = data.tmsLastUpdate

                    ' Must run after the caption loop, because the match is on the translated
                    ' caption and not on the field name.
                    For Each Column In gvUnits.Columns
                        If Column.Caption = tlFensavo.Tl(179) Then
                            Column.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_unit_types - LoadGridControl, message: " & ex.Message)
        End Try
    End Sub


End Class
