''' <summary>
''' A user control that lists scrap transactions fetched from the server for a date range, an
''' optional machine and an optional department. From the list the user can set selected rows to
''' status N or to deleted, compress the range, or create material outtakes. Loading and compression
''' each run on their own BackgroundWorker, and both read the filter fields set by LoadData.
''' load_transactions and compress_transactions return at once while either worker is busy, so the
''' two never overlap. Before a load the grid's scroll and focus are saved, and they are restored
''' when the load completes.
''' </summary>
Public Class ucFensavo_scrap_transaction
    ''' <summary>
    ''' focusedRowHandle and topRow are captured in load_transactions just before a reload and put
    ''' back in the load completion handler, so the user keeps their place in the grid.
    ''' </summary>
    Private focusedRowHandle As Integer
    Private topRow As Integer
    Private ttTranslation As New Translate_Tables
    Private lhLayout_handler As Layout_Handler
    ''' <summary>
    ''' Written on the load worker thread and read on the UI thread in the completion handler. On an
    ''' exception it is replaced with a fresh instance, so a result from an earlier load is never
    ''' shown again.
    ''' </summary>
    Private rdTransactions As New FensavoReturnData
    Private rdCompress As New FensavoReturnData
    ''' <summary>
    ''' The filter fields are set only by the parameterised LoadData. Until that is called, the
    ''' dates keep their DateTime default and machines stays Nothing.
    ''' </summary>
    Private fromDate As DateTime
    Private toDate As DateTime
    Private machines As List(Of String)
    Private department As String
    ''' <summary>
    ''' Raised after a send, a delete or a successful compress so the host can refresh. Material
    ''' outtake does not raise it.
    ''' </summary>
    Public Event DataChanged(ByRef Sender As Object)

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Button captions come from tlFensavo. Column captions come from ttTranslation once data
        ' arrives.
        translate_form()
        ttTranslation.load_translation()
        ' The layout handler is bound to this grid and keyed by user and function name, so saved
        ' layouts belong to each user on this screen.
        lhLayout_handler = New Layout_Handler(gcTransactions)
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "fensavo_scrap_transactions"
        lhLayout_handler.custom_overview_menu_name = "table"

    End Sub

    Private Sub NotifyDataChanged()
        RaiseEvent DataChanged(Me)
    End Sub

    ''' <summary>
    ''' Reloads with whatever filters were stored last.
    ''' </summary>
    Public Sub LoadData()
        load_transactions()
    End Sub

    ''' <summary>
    ''' The filters are stored even if load_transactions then returns early because a worker is
    ''' busy, so the next load uses them.
    ''' </summary>
    Public Sub LoadData(ByVal fromDate As DateTime, ByVal toDate As DateTime, ByVal machines As List(Of String), department As String)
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

    Private Sub bgwLoad_transactions_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_transactions.DoWork
        Try
            ' The request is built inside DoWork, which runs on a worker thread, so it reads only
            ' fields and touches no controls.
            Dim bjTransactions = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_erp_scrap_transactions)
            bjTransactions.AddValue("trans_time_from", fromDate)
            bjTransactions.AddValue("trans_time_to", toDate)

            ' Only the first machine is sent. For example, a list of "M1" and "M2" filters on "M1"
            ' alone, and an empty or Nothing list sends no machine filter.
            If machines IsNot Nothing AndAlso machines.Count > 0 Then
                bjTransactions.AddValue("machine_id", machines.Item(0))
            End If
            ' The department filter is left out when it is Nothing or "".
            If Not String.IsNullOrEmpty(department) Then
                bjTransactions.AddValue("department", department)
            End If

            rdTransactions = bjTransactions.Execute()
        Catch ex As Exception
            logg("Exception in ucFensavo_transaction, message - bgwLoad_transactions_DoWork: " + ex.Message)
            rdTransactions = New FensavoReturnData
        End Try
    End Sub

    Private Sub bgwLoad_transactions_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_transactions.RunWorkerCompleted
        Try
            If rdTransactions.ValidReturnData Then
                ' The grid binds to the first table of the most recently added result data.
                gcTransactions.DataSource = rdTransactions.GetLastAddedData().Tables(0)

                ' Column captions come from ttTranslation, which maps each column's field name.
                apply_translation()

                If gcTransactions IsNot Nothing Then
                    If lhLayout_handler IsNot Nothing Then
                        lhLayout_handler.load_settings()
                    End If
                End If

                ' If the overview XML file exists, it is restored after load_settings and is
                ' applied on top of it. Otherwise the fixed standard column set is used.
                If (My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename)) Then
                    gcTransactions.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
                Else
                    apply_standard_layout()
                End If


                gvTransactions.ExpandAllGroups()
            Else
                ' When the result is invalid, the grid keeps its previous data source.
                MsgBox("Failed to load data. Try again.")
            End If

        Catch ex As Exception
            logg("Exception in bgwLoad_transactions_RunWorkerCompleted, message: " + ex.Message)
        Finally
            ' This cleanup runs after success, failure or an exception. It hides the panel,
            ' re-enables compress and restores the scroll and focus captured before the load.
            gvTransactions.HideLoadingPanel()
            btnCompress_transactions.Enabled = True
            gvTransactions.TopRowIndex = topRow
            gvTransactions.FocusedRowHandle = focusedRowHandle
        End Try
    End Sub

    Private Sub apply_translation()
        Try
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvTransactions.Columns
                col.Caption = ttTranslation.translate(col.FieldName)
            Next

        Catch ex As Exception
            logg("Exception in ucFensavo_transaction - apply_translation, message: " + ex.Message)
        End Try
    End Sub

    Private Sub apply_standard_layout()
        Try
            ' Every column is hidden first, and then only the eight listed fields are shown. A
            ' listed field that is not in the returned table simply does not appear.
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvTransactions.Columns
                col.Visible = False
                If col.FieldName = "machine_id" Then
                    col.Visible = True
                ElseIf col.FieldName = "trans_time" Then
                    col.Visible = True
                ElseIf col.FieldName = "card_no" Then
                    col.Visible = True
                ElseIf col.FieldName = "scrap_qty" Then
                    col.Visible = True
                ElseIf col.FieldName = "good_qty" Then
                    col.Visible = True
                ElseIf col.FieldName = "status" Then
                    col.Visible = True
                ElseIf col.FieldName = "scrap_reason" Then
                    col.Visible = True
                ElseIf col.FieldName = "work_order_no" Then
                    col.Visible = True
                End If
            Next
        Catch ex As Exception
            logg("Exception in ucFensavo_transaction - apply_standard_layout, message: " + ex.Message)
        End Try
    End Sub

    Private Sub btnLoad_transactions_Click(sender As Object, e As EventArgs)
        load_transactions()
    End Sub

    Private Sub load_transactions()
        ' The shared guard keeps the load and compress workers from running together. A call made
        ' while one is busy is dropped without a message.
        If bgwLoad_transactions.IsBusy Or bgwCompress_transactions.IsBusy Then
            Exit Sub
        End If
        gvTransactions.ShowLoadingPanel()
        btnCompress_transactions.Enabled = False
        ' The grid position is captured here, before the worker starts and the data source is
        ' replaced.
        topRow = gvTransactions.TopRowIndex
        focusedRowHandle = gvTransactions.FocusedRowHandle
        bgwLoad_transactions.RunWorkerAsync()

    End Sub

    Private Sub btnSend_transaction_Click(sender As Object, e As EventArgs) Handles btnSend_transaction.Click
        Try
            ' With no rows selected, nothing is sent and nothing is reloaded.
            If gvTransactions.SelectedRowsCount > 0 Then
                Dim failCount = 0
                Dim selectedrows As Integer() = gvTransactions.GetSelectedRows 'Selected rows index
                ' Rows are updated one request at a time. An invalid result or an exception counts
                ' as a failure, and the loop goes on to the next row. For example, 5 selected rows
                ' with 2 failures show "Failed to update 2 of...".
                For Each row As Integer In selectedrows
                    Try
                        Dim rdRet = SendRowHandle(row)
                        If Not rdRet.ValidReturnData Then
                            failCount += 1
                        End If
                    Catch ex As Exception
                        logg("Exception in ucFensavo_scrap_transaction - btnSend_transaction_Click, message: " + ex.Message)
                        failCount += 1
                    End Try
                Next
                ' The grid is reloaded and DataChanged is raised even if every row failed.
                load_transactions()
                NotifyDataChanged()
                If failCount > 0 Then
                    MsgBox("Failed to update " & failCount & " of the selected transaction to status N")
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucFensavo_scrap_transaction - btnSend_transaction_Click, message: " + ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            If gvTransactions.SelectedRowsCount > 0 Then
                Dim failCount = 0
                Dim selectedrows As Integer() = gvTransactions.GetSelectedRows 'Selected rows index
                ' Same per-row loop as send. Each record is marked "del" through the update call
                ' and is not removed, even though the message names status D.
                For Each row As Integer In selectedrows
                    Try
                        Dim rdRet = DeleteRowHandle(row)
                        If Not rdRet.ValidReturnData Then
                            failCount += 1
                        End If
                    Catch ex As Exception
                        logg("Exception in ucFensavo_scrap_transaction - btnDelete_Click, message: " + ex.Message)
                        failCount += 1
                    End Try
                Next
                load_transactions()
                NotifyDataChanged()
                If failCount > 0 Then
                    MsgBox("Failed to update " & failCount & " of the selected transaction to status D")
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucFensavo_scrap_transaction - btnSend_transaction_Click, message: " + ex.Message)
        End Try
    End Sub

    Private Sub btnCompress_transactions_Click(sender As Object, e As EventArgs) Handles btnCompress_transactions.Click
        Try
            ' Errors from starting the worker are logged here and are not shown to the user.
            compress_transactions()
        Catch ex As Exception
            logg("Exception in ucFensavo_scrap_transaction - btnCompress_transactions_Click, message: " + ex.Message)
        End Try
    End Sub

    Private Sub compress_transactions()
        If bgwLoad_transactions.IsBusy Or bgwCompress_transactions.IsBusy Then
            Exit Sub
        End If
        gvTransactions.ShowLoadingPanel()
        btnCompress_transactions.Enabled = False
        bgwCompress_transactions.RunWorkerAsync()
    End Sub

    Private Sub bgwCompress_transactions_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwCompress_transactions.DoWork
        Try
            Dim bjTransactions = New FensavoJsonSendData(FensavoJsonFunctions.Functions.compress_erp_scrap_transactions)
            ' Compression uses the keys from_datetime and to_datetime and sends no department,
            ' unlike the load request.
            bjTransactions.AddValue("from_datetime", fromDate)
            bjTransactions.AddValue("to_datetime", toDate)
            If machines IsNot Nothing AndAlso machines.Count > 0 Then
                bjTransactions.AddValue("machine_id", machines.Item(0))
            End If
            ' This timeout applies only to the compression request.
            bjTransactions.Timeout = 500000
            rdCompress = bjTransactions.Execute()
        Catch ex As Exception
            logg("Exception in ucFensavo_scrap_transaction - bgwCompress_transactions_DoWork, message: " + ex.Message)
            rdCompress = New FensavoReturnData
        End Try
    End Sub

    Private Sub bgwCompress_transactions_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwCompress_transactions.RunWorkerCompleted
        Try
            If rdCompress.ValidReturnData Then
                ' BackgroundWorker clears IsBusy before raising RunWorkerCompleted, so this reload
                ' passes the guard in load_transactions.
                load_transactions()
                NotifyDataChanged()
            End If

        Catch ex As Exception
            logg("Exception in ucFensavo_scrap_transaction - bgwCompress_transactions_RunWorkerCompleted, message: " + ex.Message)
        Finally
            ' If the reload above has started, the panel and the compress button are left for the
            ' load completion handler to restore. If compression failed, they are restored here.
            If Not bgwLoad_transactions.IsBusy Then
                gvTransactions.HideLoadingPanel()
                btnCompress_transactions.Enabled = True
            End If
        End Try
    End Sub

    Private Function SendRowHandle(ByVal selectedRowHandle As Integer) As FensavoReturnData
        ' CInt throws when record_no is DBNull or Nothing, and the caller's Try counts that as a
        ' failure.
        Dim record_no = gvTransactions.GetRowCellValue(selectedRowHandle, "record_no")
        Dim bjTransaction = New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_erp_scrap_transaction)
        bjTransaction.AddValue("record_no", CInt(record_no))
        bjTransaction.AddValue("status", "N")
        Dim rdRes = bjTransaction.Execute
        Return rdRes
    End Function


    Private Function DeleteRowHandle(ByVal selectedRowHandle As Integer) As FensavoReturnData
        Dim record_no = gvTransactions.GetRowCellValue(selectedRowHandle, "record_no")
        Dim bjTransaction = New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_erp_scrap_transaction)
        bjTransaction.AddValue("record_no", CInt(record_no))
        bjTransaction.AddValue("status", "del")
        ' The erp_response field records the user name and the local time as yyyy-MM-dd HH:mm:ss,
        ' so a deleted row shows who removed it and when.
        bjTransaction.AddValue("erp_response", "Deleted by " & usFensavo.Username & " " & Now.ToString("yyyy-MM-dd HH:mm:ss"))
        Dim rdRes = bjTransaction.Execute
        Return rdRes
    End Function

    Private Sub btnCreate_material_outtake_Click(sender As Object, e As EventArgs) Handles btnCreate_material_outtake.Click
        Try
            If gvTransactions.SelectedRowsCount > 0 Then
                Dim failCount = 0
                Dim selectedrows As Integer() = gvTransactions.GetSelectedRows 'Selected rows index
                ' A row counts as a failure when CreateMaterialForRowHandle returns False. This
                ' covers zero quantity, a non-"ok" reply or an exception. DataChanged is not
                ' raised afterwards.
                For Each row As Integer In selectedrows
                    If Not CreateMaterialForRowHandle(row) Then
                        failCount += 1
                    End If
                Next
                load_transactions()
                If failCount > 0 Then
                    MsgBox("Failed to update " & failCount & " of the selected transaction to status D")
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucFensavo_transaction - btnCreate_material_outtake_Click, message: " + ex.Message)
        End Try
    End Sub

    Private Function CreateMaterialForRowHandle(ByVal selectedRowHandle As Integer) As Boolean
        Try
            Dim work_order_no As String = gvTransactions.GetRowCellValue(selectedRowHandle, "work_order_no")
            Dim op_number As Int32 = gvTransactions.GetRowCellValue(selectedRowHandle, "op_number")
            Dim opCardNo As String = gvTransactions.GetRowCellValue(selectedRowHandle, "card_no")
            ' A DBNull good_qty is treated as 0.
            Dim qty As Double = IIf(IsDBNull(gvTransactions.GetRowCellValue(selectedRowHandle, "good_qty")), 0, gvTransactions.GetRowCellValue(selectedRowHandle, "good_qty"))
            Dim machine_id As String = gvTransactions.GetRowCellValue(selectedRowHandle, "machine_id")
            Dim record_no As Int32 = gvTransactions.GetRowCellValue(selectedRowHandle, "record_no")

            ' A row with zero quantity is skipped without calling the service and is counted as a
            ' failure.
            If qty = 0 Then
                Return False
            End If
            ' Success requires the service reply to equal "ok" with case ignored, so "OK" also
            ' passes.
            Return objws.fensavo_perform_material_outtake_by_card_no_16_1_118(StrCompany_id, StrCompany_key, work_order_no, op_number, opCardNo, qty, machine_id, "fensavo_scrap_transaction", record_no).ToLower = "ok"
        Catch ex As Exception
            logg("Exception in ucFensavo_trasnaction - CreateMaterailForRowHandle, message: " + ex.Message)
        End Try
        ' Reached only after an exception has been logged, and reports the row as failed.
        Return False
    End Function
End Class
