' A user control that serves as the work-order step of a stepper: it lists the running orders of
' the chosen machine in a grid and turns the focused row into an Order value.
' StepperItemValuesChanged records the machine and any preselected work order or card number, and
' raises ReloadData when the machine changes. DownloadData fills dsWorkOrders from the web
' service, and DataDownloaded then binds it, applies the layout and captions, and reapplies the
' preselection. Focusing a grid row rebuilds workOrder, which GetValue, ValidateValue and
' ValueToString read.
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Base

Public Class ucFensavoStepperWorkOrder
    Implements IFensavoStepperItem
    ''' <summary>
    ''' Used for preselection only when selectedCardNo is empty.
    ''' </summary>
    Private selectedWorkOrder As String = ""
    ''' <summary>
    ''' Takes priority over selectedWorkOrder in SelectWorkOrder, because a card number identifies a
    ''' single operation row.
    ''' </summary>
    Private selectedCardNo As String = ""
    Private dsWorkOrders As DataSet
    Private strMachineID As String = ""
    Public Event ReloadData() Implements IFensavoStepperItem.ReloadData
    Dim lhLayoutHandler As Layout_Handler
    Dim ttTranslateTable As Translate_Tables

    ''' <summary>
    ''' SelectWorkOrder sets this to True once a preselected value matches a row.
    ''' </summary>
    Private bolAllowSkipStep As Boolean = False
    Public Property allowSkipStep As Boolean Implements IFensavoStepperItem.allowSkipStep
        Get
            Return bolAllowSkipStep
        End Get
        Set(value As Boolean)
            bolAllowSkipStep = value
        End Set
    End Property

    ''' <summary>
    ''' Rebuilt from the focused row in gvWorkOrder_FocusedRowChanged; set to Nothing when the grid
    ''' has no rows.
    ''' </summary>
    Dim workOrder As Order

    Public Sub New()

        ' Dit roept de Designer aan en is vereist voor het initialiseren van componenten.
        InitializeComponent()
        ttTranslateTable = New Translate_Tables
        ttTranslateTable.load_translation()

        ' The layout handler is bound to gcWorkOrder and keyed by the user and this function name,
        ' so each user keeps their own saved grid settings.
        lhLayoutHandler = New Layout_handler(gcWorkOrder)
        lhLayoutHandler.Owner = usFensavo.Username
        lhLayoutHandler.function_name = "fensavo_stepper_work_order"
        lhLayoutHandler.custom_overview_menu_name = "table"
        ' Voeg eventuele initialisaties toe na de aanroep van InitializeComponent().
    End Sub

    ''' <summary>
    ''' If the grid is not loaded yet, no row gets focused here, but the stored value is applied
    ''' again later by DataDownloaded.
    ''' </summary>
    Public Sub SetValue(value As Object) Implements IFensavoStepperItem.SetValue
        Try
            selectedWorkOrder = value
            SelectWorkOrder()
        Catch ex As Exception
            logg("Exception occured in ucFensavoStepperWorkOrder - SetValue, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The scan is linear and stops at the first row whose value matches. Moving the focus fires
    ''' FocusedRowChanged, which rebuilds workOrder from that row.
    ''' </summary>
    Private Sub SelectWorkOrder()
        Try
            If selectedCardNo <> "" Then
                If Not dsWorkOrders Is Nothing Then
                    For intX As Integer = 0 To gvWorkOrder.RowCount - 1
                        If gvWorkOrder.GetDataRow(intX)("card_no").ToString() = selectedCardNo Then
                            gvWorkOrder.FocusedRowHandle = intX
                            allowSkipStep = True
                            Exit For
                        End If
                    Next
                End If
            ElseIf selectedWorkOrder <> "" Then
                If Not dsWorkOrders Is Nothing Then
                    For intX As Integer = 0 To gvWorkOrder.RowCount - 1
                        If gvWorkOrder.GetDataRow(intX)("work_order_no").ToString() = selectedWorkOrder Then
                            gvWorkOrder.FocusedRowHandle = intX
                            allowSkipStep = True
                            Exit For
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            logg("Exception occured in ucFensavoStepperWorkOrder - SetValue, message: " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns an empty String rather than Nothing when no order is focused, so callers must check
    ''' the type.
    ''' </summary>
    Public Function GetValue() As Object Implements IFensavoStepperItem.GetValue
        'Return the selected value
        If Not workOrder Is Nothing Then
            Return workOrder
        Else
            Return ""
        End If
    End Function
    ''' <summary>
    ''' An order counts as valid only if its row carried a card number; a DBNull card_no became ""
    ''' and therefore fails.
    ''' </summary>
    Public Function ValidateValue() As Boolean Implements IFensavoStepperItem.ValidateValue
        'Return True if value is valid, false if not
        If Not workOrder Is Nothing Then
            Return workOrder.Card_no <> ""
        Else
            Return False
        End If
    End Function
    Public Function ValueToString() As String Implements IFensavoStepperItem.ValueToString
        If Not workOrder Is Nothing Then
            Return workOrder.Work_order_no
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Without a machine ID no query runs, and dsWorkOrders keeps whatever it held before.
    ''' </summary>
    Public Sub DownloadData() Implements IFensavoStepperItem.DownloadData
        Try
            If strMachineID <> "" Then
                dsWorkOrders = objws.fensavo_get_running_orders_machine_ds_20_0_27(StrCompany_id, StrCompany_key, strMachineID, False)
            End If
        Catch ex As Exception
            logg("Exception occured in ucFensavoStepperWorkOrder - DownloadData, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only the first table of the downloaded DataSet is shown.
    ''' </summary>
    Public Sub DataDownloaded() Implements IFensavoStepperItem.DataDownloaded
        Try
            If Not dsWorkOrders Is Nothing Then
                If dsWorkOrders.Tables.Count > 0 Then

                    gcWorkOrder.DataSource = dsWorkOrders.Tables(0)
                    If gcWorkOrder Is Nothing = False AndAlso lhLayoutHandler Is Nothing = False Then
                        lhLayoutHandler.load_settings()
                    End If
                    ' A saved overview XML file overrides the default layout. Without one, every
                    ' column is hidden except work_order_no, and widths are fitted to content
                    ' instead of the grid width.
                    If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) = True Then
                        gcWorkOrder.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
                    Else
                        For Each DtCol As DevExpress.XtraGrid.Columns.GridColumn In gvWorkOrder.Columns
                            DtCol.Visible = False
                        Next
                        gvWorkOrder.Columns("work_order_no").Visible = True
                        gvWorkOrder.BestFitColumns()
                        gvWorkOrder.OptionsView.ColumnAutoWidth = False
                    End If

                    ' Captions are translated from field names after the layout is applied.
                    ' order_time then has its translation replaced with text 464.
                    For Each dtcCol As DevExpress.XtraGrid.Columns.GridColumn In gvWorkOrder.Columns
                        dtcCol.Caption = ttTranslateTable.translate(dtcCol.FieldName)
                        If dtcCol.FieldName = "order_time" Then
                            dtcCol.Caption = tlFensavo.Tl(464)
                        End If
                    Next

                    ' Reapplies the preselection against the fresh rows, since the focus was lost
                    ' when the data source was replaced.
                    SelectWorkOrder()
                End If
            End If
        Catch ex As Exception
            logg("Exception occured in ucFensavoStepperWorkOrder - DataDownloaded, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' If a key is absent, the matching field keeps its previous value.
    ''' </summary>
    Public Sub StepperItemValuesChanged(dictValues As Dictionary(Of String, Object)) Implements IFensavoStepperItem.StepperItemValuesChanged
        Dim strNewMachineID As String
        Try
            If dictValues.ContainsKey("Machine") Then
                strNewMachineID = dictValues.Item("Machine")
            End If
            ' A change of machine makes the host reload the data, which ends in DownloadData and
            ' DataDownloaded for the new machine.
            If strNewMachineID <> strMachineID Then
                strMachineID = strNewMachineID
                RaiseEvent ReloadData()
            End If
            If dictValues.ContainsKey("WorkOrder") Then
                selectedWorkOrder = dictValues.Item("WorkOrder")
            End If
            If dictValues.ContainsKey("CardNo") Then
                selectedCardNo = dictValues.Item("CardNo")
            End If
        Catch ex As Exception
            logg("Exception occured in ucFensavoStepperWorkOrder - StepperValuesChanged, message: " + ex.Message)
        End Try
    End Sub



    ''' <summary>
    ''' Runs only when exactly one row is selected, so with several selected rows workOrder keeps
    ''' its earlier value.
    ''' </summary>
    Private Sub gvWorkOrder_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvWorkOrder.FocusedRowChanged
        Try
            If gvWorkOrder.RowCount > 0 Then
                If gvWorkOrder.SelectedRowsCount = 1 Then
                    Dim drRow As DataRow
                    drRow = gvWorkOrder.GetDataRow(gvWorkOrder.GetSelectedRows()(0))
                    Dim oOrder As New Order
                    ' IIf evaluates both branches, but drRow.Item on an existing column is
                    ' harmless. DBNull text fields become "" and numeric fields become 0.
                    oOrder.Card_no = IIf(IsDBNull(drRow.Item("card_no")) = True, "", drRow.Item("card_no"))
                    oOrder.Work_order_no = IIf(IsDBNull(drRow.Item("work_order_no")) = True, "", drRow.Item("work_order_no"))
                    oOrder.Op_number = IIf(IsDBNull(drRow.Item("op_number")) = True, 0, drRow.Item("op_number"))
                    oOrder.Manufact_order_line_no = IIf(IsDBNull(drRow.Item("ManufactOrderLineNo")) = True, "", drRow.Item("ManufactOrderLineNo"))
                    oOrder.P_order = IIf(IsDBNull(drRow.Item("p_order")) = True, 0, drRow.Item("p_order"))
                    ' next_machine_id and last_op are read only if the service returned those
                    ' columns, and last_op defaults to False when its column is absent.
                    If drRow.Table.Columns.Contains("next_machine_id") = True Then
                        oOrder.Next_machine_id = IIf(IsDBNull(drRow.Item("next_machine_id")) = True, "", drRow.Item("next_machine_id"))
                    End If
                    If drRow.Table.Columns.Contains("last_op") = True Then
                        oOrder.last_op = IIf(IsDBNull(drRow.Item("last_op")) = True, False, drRow.Item("last_op"))
                    Else
                        oOrder.last_op = False
                    End If
                    workOrder = oOrder
                End If
            Else
                workOrder = Nothing
            End If
        Catch ex As Exception
            logg("Exception occured in ucFensavoStepperWorkOrder - gvWorkOrder_SelectionChanged, message: " + ex.Message)
        End Try
    End Sub

End Class
