' Shows transaction records for a date range and a machine or department in a DevExpress grid, and
' lets the user compress them, set a new transfer status on selected rows, or book material
' outtake for them. Loading and compressing run on two BackgroundWorkers. These read the filter
' fields set by LoadData and store their replies in rdTransactions and rdCompress, which the
' matching RunWorkerCompleted handlers then read on the UI thread. Both start routines refuse to
' run while either worker is busy. Row actions run one request per selected row, then trigger a
' single reload, and send, delete and compress also raise DataChanged.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json

Public Class ucFensavo_transaction

    ''' <summary>
    ''' Grid scroll position and focused row are captured by load_transactions before a reload and
    ''' put back in the load completion handler's Finally block, so the view keeps its place after
    ''' refreshing.
    ''' </summary>
    Dim focusedRowHandle As Integer
    Dim topRow As Integer
    Dim ttTranslation As New Translate_Tables
    Dim lhLayout_handler As Layout_Handler
    ''' <summary>
    ''' Reply of the last load request; it is written on the worker thread in DoWork and read only
    ''' in RunWorkerCompleted, after the request has ended.
    ''' </summary>
    Dim rdTransactions As New FensavoReturnData
    Dim rdCompress As New FensavoReturnData

    Public Event DataChanged(ByRef Sender As Object)

    ''' <summary>
    ''' Order matters: the layout handler is bound to gcTransactions and given the current user
    ''' here, but its saved settings are applied only later, after each load has set a data source.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        translate_form()
        ttTranslation.load_translation()
        lhLayout_handler = New Layout_Handler(gcTransactions)
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "fensavo_transactions"
        lhLayout_handler.custom_overview_menu_name = "table"
    End Sub

    Private Sub NotifyDataChanged()
        RaiseEvent DataChanged(Me)
    End Sub

    Public Sub LoadData()
        load_transactions()
    End Sub

    ''' <summary>
    ''' Filter fields shared by both workers. The parameterless LoadData reloads with whatever
    ''' values the last overloaded call left, or with the type defaults (Nothing machines and
    ''' department) if it was never called.
    ''' </summary>
    Dim fromDate As Date
    Dim toDate As Date
    Dim machines As List(Of String)
    Dim department As String
    Public Sub LoadData(fromDate As Date, toDate As Date, machines As List(Of String), department As String)
        Me.fromDate = fromDate
        Me.toDate = toDate
        Me.machines = machines
        Me.department = department
        load_transactions()
    End Sub

    Private Sub translate_form()
        btnDelete.Text = tlFensavo.Tl(1981)
        btnSend_transaction.Text = tlFensavo.Tl(6305)
        btnCompress_transactions.Text = tlFensavo.Tl(6306)
    End Sub

    ''' <summary>
    ''' Runs off the UI thread, so it only builds the request and stores the reply; all grid work
    ''' waits for RunWorkerCompleted.
    ''' </summary>
    Private Sub bgwLoad_transactions_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_transactions.DoWork
        Try
            Dim data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_erp_transactions)
            data.AddValue("trans_time_from", fromDate)
            data.AddValue("trans_time_to", toDate)
            ' A non-empty department wins over machines. Only the first entry of machines is sent,
            ' and with neither set only the time range filters the request.
            If String.IsNullOrEmpty(department) Then
                If machines IsNot Nothing AndAlso machines.Count > 0 Then
                    data.AddValue("machine_id", machines(0))
                End If
            Else
                data.AddValue("department", department)
            End If
            ' If Execute throws, rdTransactions is replaced by an empty result, so
            ' RunWorkerCompleted reports the failed load.
            rdTransactions = data.Execute
        Catch ex As Exception
            rdTransactions = New FensavoReturnData
            logg("Exception in ucFensavo_transaction, message - bgwLoad_transactions_DoWork: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoad_transactions_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_transactions.RunWorkerCompleted
        Try
            If rdTransactions.ValidReturnData Then
                ' Only the first table of the last added result set is bound; captions are
                ' translated from each column's FieldName before any layout is applied.
                gcTransactions.DataSource = rdTransactions.GetLastAddedData.Tables(0)
                apply_translation()
                If gcTransactions IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                    lhLayout_handler.load_settings()
                End If
                ' A layout XML file, when present, is restored after load_settings and overrides
                ' what it applied; otherwise the fixed standard layout is used.
                If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                    gcTransactions.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
                Else
                    apply_standard_layout()
                End If
                gvTransactions.ExpandAllGroups()
            Else
                MsgBox("Failed to load data. Try again.")
            End If
        Catch ex As Exception
            logg("Exception in bgwLoad_transactions_RunWorkerCompleted, message: " & ex.Message)
        Finally
            gvTransactions.HideLoadingPanel()
            btnCompress_transactions.Enabled = True
            gvTransactions.TopRowIndex = topRow
            gvTransactions.FocusedRowHandle = focusedRowHandle
        End Try
    End Sub

    Private Sub apply_translation()
        Try
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvTransactions.Columns
                column.Caption = ttTranslation.translate(column.FieldName)
            Next
        Catch ex As Exception
            logg("Exception in ucFensavo_transaction - apply_translation, message: " & ex.Message)
        End Try
    End Sub

    Private Sub apply_standard_layout()
        Try
            ' Every column is hidden first and only the seven listed fields are shown again, so
            ' any other field in the result stays hidden in the standard layout.
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvTransactions.Columns
                column.Visible = False
                If column.FieldName = "machine_id" Then
                    column.Visible = True
                ElseIf column.FieldName = "trans_time" Then
                    column.Visible = True
                ElseIf column.FieldName = "card_no" Then
                    column.Visible = True
                ElseIf column.FieldName = "cycles" Then
                    column.Visible = True
                ElseIf column.FieldName = "run_time" Then
                    column.Visible = True
                ElseIf column.FieldName = "stop_time" Then
                    column.Visible = True
                ElseIf column.FieldName = "transfer" Then
                    column.Visible = True
                End If
            Next
        Catch ex As Exception
            logg("Exception in ucFensavo_transaction - apply_standard_layout, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnLoad_transactions_Click(sender As Object, e As EventArgs)
        load_transactions()
    End Sub

    Private Sub load_transactions()
        ' Does nothing while either worker is busy, so a reload requested at that moment is
        ' dropped rather than queued.
        If bgwLoad_transactions.IsBusy Or bgwCompress_transactions.IsBusy Then
        Else
            gvTransactions.ShowLoadingPanel()
            btnCompress_transactions.Enabled = False
            topRow = gvTransactions.TopRowIndex
            focusedRowHandle = gvTransactions.FocusedRowHandle
            bgwLoad_transactions.RunWorkerAsync()
        End If
    End Sub

    Private Sub btnCompress_transactions_Click(sender As Object, e As EventArgs) Handles btnCompress_transactions.Click
        Try
            compress_transactions()
        Catch ex As Exception
            logg("Exception in ucFensavo_transaction - btnCompress_transactions_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub compress_transactions()
        ' Same guard as load_transactions. Unlike it, the scroll position is not captured here;
        ' the reload started after a successful compress captures it instead.
        If bgwLoad_transactions.IsBusy Or bgwCompress_transactions.IsBusy Then
        Else
            gvTransactions.ShowLoadingPanel()
            btnCompress_transactions.Enabled = False
            bgwCompress_transactions.RunWorkerAsync()
        End If
    End Sub

    Private Sub bgwCompress_transactions_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwCompress_transactions.DoWork
        Try
            Dim data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.compress_erp_transactions)
            data.AddValue("from_datetime", fromDate)
            data.AddValue("to_datetime", toDate)
            ' Unlike the load request, department is never sent here; the time range plus the
            ' first machine, if any, define what is compressed.
            If machines IsNot Nothing AndAlso machines.Count > 0 Then
                data.AddValue("machine_id", machines(0))
            End If
            ' This is the only request here that sets Timeout; every other call keeps the default
            ' of FensavoJsonSendData.
            data.Timeout = 500000
            rdCompress = data.Execute
        Catch ex As Exception
            rdCompress = New FensavoReturnData
            logg("Exception in ucFensavo_transaction - bgwCompress_transactions_DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwCompress_transactions_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwCompress_transactions.RunWorkerCompleted
        Try
            ' A successful compress starts a fresh load and notifies listeners; a failed one only
            ' shows a message and leaves the grid as it is.
            If rdCompress.ValidReturnData Then
                load_transactions()
                NotifyDataChanged()
            Else
                MsgBox("Failed to compress data. Try again.")
            End If
        Catch ex As Exception
            logg("Exception in ucFensavo_transaction - bgwCompress_transactions_RunWorkerCompleted, message: " & ex.Message)
        Finally
            ' If the reload started above is running, the panel and button are left for its
            ' completion handler to reset; otherwise they are reset here.
            If Not bgwLoad_transactions.IsBusy Then
                gvTransactions.HideLoadingPanel()
                btnCompress_transactions.Enabled = True
            End If
        End Try
    End Sub

    Private Sub btnSend_transaction_Click(sender As Object, e As EventArgs) Handles btnSend_transaction.Click
        Try
            ' Each selected row is sent as its own request on the UI thread. A failed reply or an
            ' exception counts as one error and does not stop the remaining rows; with five rows
            ' selected and two rejected, the message reports 2 after the grid reloads.
            If gvTransactions.SelectedRowsCount > 0 Then
                Dim errors As Integer = 0
                Dim selectedRows() As Integer = gvTransactions.GetSelectedRows
                For Each sRow As Integer In selectedRows
                    Try
                        Dim rd As FensavoReturnData = SendRowHandle(sRow)
                        If Not rd.ValidReturnData Then
                            errors += 1
                        End If
                    Catch ex As Exception
                        logg("Exception in ucFensavo_transaction - btnSend_transaction_Click, message: " & ex.Message)
                        errors += 1
                    End Try
                Next
                load_transactions()
                NotifyDataChanged()
                If errors > 0 Then
                    MsgBox("Failed to update " & errors & " of the selected transaction to status N")
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucFensavo_transaction - btnSend_transaction_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Function SendRowHandle(selectedRowHandle As Integer) As FensavoReturnData
        ' The row is identified to the server only by its record_no. CInt throws on a DBNull
        ' value, and the caller counts that as an error.
        Dim record_no As Integer = CInt(gvTransactions.GetRowCellValue(selectedRowHandle, "record_no"))
        Dim data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_erp_transaction)
        data.AddValue("record_no", record_no)
        ' Sets the row's transfer value to "no", the state the caller's error message calls status
        ' N.
        data.AddValue("transfer", "no")
        Return data.Execute
    End Function

    Private Function DeleteRowHandle(selectedRowHandle As Integer) As FensavoReturnData
        Dim record_no As Integer = CInt(gvTransactions.GetRowCellValue(selectedRowHandle, "record_no"))
        Dim data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_erp_transaction)
        data.AddValue("record_no", record_no)
        ' Marks the row as "del" instead of removing it, and stores who did it and when in
        ' erp_response, with the local time formatted as year-month-day and 24-hour
        ' hours:minutes:seconds.
        data.AddValue("transfer", "del")
        data.AddValue("erp_response", "Deleted by " & usFensavo.Username & " " & Now.ToString("yyyy-MM-dd HH:mm:ss"))
        Return data.Execute
    End Function


    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            If gvTransactions.SelectedRowsCount > 0 Then
                Dim errors As Integer = 0
                Dim selectedRows() As Integer = gvTransactions.GetSelectedRows
                For Each sRow As Integer In selectedRows
                    Try
                        Dim rd As FensavoReturnData = DeleteRowHandle(sRow)
                        If Not rd.ValidReturnData Then
                            errors += 1
                        End If
                    Catch ex As Exception
                        logg("Exception in ucFensavo_transaction - btnDelete_Click, message: " & ex.Message)
                        errors += 1
                    End Try
                Next
                load_transactions()
                NotifyDataChanged()
                If errors > 0 Then
                    MsgBox("Failed to update " & errors & " of the selected transaction to status D")
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucFensavo_transaction - btnSend_transaction_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCreate_material_outtake_Click(sender As Object, e As EventArgs) Handles btnCreate_material_outtake.Click
        Try
            If gvTransactions.SelectedRowsCount > 0 Then
                Dim errors As Integer = 0
                Dim selectedRows() As Integer = gvTransactions.GetSelectedRows
                For Each sRow As Integer In selectedRows
                    ' Failures are counted from the Boolean result, because
                    ' CreateMaterialForRowHandle catches its own exceptions. No DataChanged event
                    ' follows this action.
                    If Not CreateMaterialForRowHandle(sRow) Then
                        errors += 1
                    End If
                Next
                load_transactions()
                If errors > 0 Then
                    MsgBox("Failed to update " & errors & " of the selected transaction to status D")
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucFensavo_transaction - btnCreate_material_outtake_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Function CreateMaterialForRowHandle(selectedRowHandle As Integer) As Boolean
        Try
            Dim work_order_no As String = CStr(gvTransactions.GetRowCellValue(selectedRowHandle, "work_order_no"))
            Dim op_num As Integer = CInt(gvTransactions.GetRowCellValue(selectedRowHandle, "op_number"))
            Dim card_no As String = CStr(gvTransactions.GetRowCellValue(selectedRowHandle, "card_no"))
            ' Missing cycles default to 0 and missing insatser to 1, so a row with no cycles
            ' always yields a zero quantity.
            Dim cycles As Double = CDbl(IIf(IsDBNull(gvTransactions.GetRowCellValue(selectedRowHandle, "cycles")), 0, gvTransactions.GetRowCellValue(selectedRowHandle, "cycles")))
            Dim insatser As Double = CDbl(IIf(IsDBNull(gvTransactions.GetRowCellValue(selectedRowHandle, "insatser")), 1, gvTransactions.GetRowCellValue(selectedRowHandle, "insatser")))
            Dim machine_id As String = CStr(gvTransactions.GetRowCellValue(selectedRowHandle, "machine_id"))
            Dim record_no As Integer = CInt(gvTransactions.GetRowCellValue(selectedRowHandle, "record_no"))
            ' A zero quantity skips the service call and counts as a failure. For example, cycles
            ' 40 and insatser 3 send a quantity of 120, while cycles 40 with insatser DBNull send
            ' 40.
            If insatser * cycles = 0 Then Return False
            ' Succeeds only when the service returns "ok" in any letter case; any other text, or
            ' an exception from a conversion or from the call, ends in False.
            Return (objws.fensavo_perform_material_outtake_by_card_no_16_1_118(StrCompany_id, StrCompany_key, work_order_no, CStr(op_num), card_no, cycles * insatser, machine_id, "fensavo_transaction", record_no)).ToLower = "ok"
        Catch ex As Exception
            logg("Exception in ucFensavo_trasnaction - CreateMaterailForRowHandle, message: " & ex.Message)
        End Try
        Return False
    End Function

End Class
