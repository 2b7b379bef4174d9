''' <summary>
''' Shows ERP transactions from a JSON service in a DevExpress grid and lets the user delete,
''' resend, edit, compress or create material outtakes for them. LoadData stores a date range,
''' machine list and department, and load_transactions then starts bgwLoad_transactions: its DoWork
''' fills rdTransactions off the UI thread, and its RunWorkerCompleted adds display columns, binds
''' the grid and applies a layout. Both background workers share the loading panel and the compress
''' button, and each start checks both IsBusy flags, so at most one of them runs at a time. Row
''' actions run on the UI thread, one row handle at a time, and pick one of two server update
''' functions from the row's "source" column. Each action then reloads the grid and raises
''' DataChanged.
''' </summary>
Public Class ucFensavo_transaction_overview

    ''' <summary>
    ''' Raised through NotifyDataChanged after each action that writes to the server, including
    ''' compress, so a host can refresh views that depend on these rows.
    ''' </summary>
    Public Event DataChanged(ByRef Sender As Object)

    ''' <summary>
    ''' load_transactions saves these just before a reload, and the load worker's RunWorkerCompleted
    ''' restores them in its Finally, so the grid keeps its scroll position and focused row after
    ''' the data is rebound.
    ''' </summary>
    Dim focusedRowHandle, topRow As Integer

    Dim ttTranslation As New Translate_Tables
    Dim lhLayout_handler As Layout_Handler
    ''' <summary>
    ''' rdTransactions is written on the load worker's thread and read on the UI thread in
    ''' RunWorkerCompleted. The two compress results come from two separate server calls, and both
    ''' must be valid for a compress to count as successful.
    ''' </summary>
    Dim rdTransactions, rdCompress_transactions, rdCompress_scrap_transactions As New FensavoReturnData

    ''' <summary>
    ''' This filter is set only by the LoadData overload with parameters. The parameterless LoadData
    ''' and every reload after an action reuse the last values. Until a filter is given, both dates
    ''' hold the Date default and machines is Nothing.
    ''' </summary>
    Dim fromDate, toDate As Date
    Dim machines As List(Of String)
    Dim department As String = ""

    ''' <summary>
    ''' Button captions come from tlFensavo, and column captions come from ttTranslation, whose
    ''' table is loaded here before apply_translation can use it. The layout handler is bound to the
    ''' grid control and keyed by the current user and a fixed function name, so saved settings are
    ''' kept per user for this overview.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        translate_form()
        ttTranslation.load_translation()
        lhLayout_handler = New Layout_Handler(gcTransactions)
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "fensavo_transactions_overview"
        lhLayout_handler.custom_overview_menu_name = "table"
    End Sub

    ''' <summary>
    ''' Reloads using whatever filter was stored last.
    ''' </summary>
    Public Sub LoadData()
        load_transactions()
    End Sub

    ''' <summary>
    ''' The filter is stored before the load is attempted. If a worker is busy, load_transactions
    ''' ignores the request, but the new filter stays stored and is used by the next reload.
    ''' </summary>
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
        btnSendAll.Text = tlFensavo.Tl(6627)
        btnMaterialAll.Text = tlFensavo.Tl(6628)
        btnCreate_material_outtake.Text = tlFensavo.Tl(6629)
        btnUpdate.Text = tlFensavo.Tl(169)
    End Sub


    ' LOAD TRANSACTIONS
    Private Sub bgwLoad_transactions_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_transactions.DoWork
        Try
            ' Runs on the worker thread and only reads the filter fields. A non-empty department
            ' takes precedence, and then no machine is sent. Otherwise only the first machine is
            ' sent, so machines {"M1","M2"} filters on "M1" alone, and an empty or missing list
            ' sends no machine filter.
            Dim json_Send As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_erp_transactions_overview)

            json_Send.AddValue("trans_time_from", fromDate)
            json_Send.AddValue("trans_time_to", toDate)
            If String.IsNullOrEmpty(department) Then
                If machines IsNot Nothing AndAlso machines.Count > 0 Then
                    json_Send.AddValue("machine_id", machines(0))
                End If
            Else
                json_Send.AddValue("department", department)
            End If

            ' If Execute throws, rdTransactions is cleared, and RunWorkerCompleted reports the
            ' failure.
            rdTransactions = json_Send.Execute

        Catch ex As Exception
            rdTransactions = Nothing
            logg("Exception in ucFensavo_transaction_overview, message - bgwLoad_transactions_DoWork: " & ex.Message, )
        End Try
    End Sub

    ''' <summary>
    ''' new_value is the only column the user may edit, and display_text is computed here from
    ''' erp_status. Both are added only when the server table lacks them, which keeps a second pass
    ''' from failing on a duplicate column. If erp_status is absent, the row loop throws, and the
    ''' exception reaches the caller's Try.
    ''' </summary>
    Private Sub AdjustTableBeforeDisplay(ByRef table As DataTable) 'Call right before setting DataSource!
        If table IsNot Nothing Then
            If Not table.Columns.Contains("new_value") Then
                table.Columns.Add(New DataColumn("new_value", GetType(Double)))
            End If

            If Not table.Columns.Contains("display_text") Then
                table.Columns.Add(New DataColumn("display_text", GetType(String)))
            End If

            For Each row As DataRow In table.Rows
                ' A DBNull status becomes an empty string, which GetDisplayText maps to an empty
                ' text.
                Dim status As String = IIf(IsDBNull(row.Item("erp_status")), "", row.Item("erp_status"))
                row.Item("display_text") = GetDisplayText(status)
            Next
        End If
    End Sub

    ''' <summary>
    ''' The match ignores case. For example, "R2" is lowered to "r2" and returns "Retry 2". Any
    ''' non-empty status not listed here, such as "n" or "no", falls through to "Pending transfer".
    ''' </summary>
    Private Function GetDisplayText(erp_status As String) As String
        Dim status_text As String = ""
        If String.IsNullOrEmpty(erp_status) Then
            Return status_text
        End If

        erp_status = erp_status.ToLower

        If erp_status = "z" Or erp_status = "wait" Then
            Return "Waiting for approval"
        End If

        If erp_status = "del" Then
            Return "Removed"
        End If

        If erp_status = "r1" Then
            Return "Retry 1"
        End If

        If erp_status = "r2" Then
            Return "Retry 2"
        End If

        If erp_status = "r3" Then
            Return "Retry 3"
        End If

        If erp_status = "f" Or erp_status = "failed" Then
            Return "Failed"
        End If

        Return "Pending transfer"
    End Function


    ''' <summary>
    ''' Data is bound only when the result is valid. The order matters: bind, caption the columns,
    ''' let the layout handler load its settings, restore the saved XML layout or fall back to the
    ''' standard one, and apply MandatoryLayoutSettings last so that no saved layout can change
    ''' which column is editable.
    ''' </summary>
    Private Sub bgwLoad_transactions_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_transactions.RunWorkerCompleted
        Try

            If rdTransactions IsNot Nothing AndAlso rdTransactions.ValidReturnData() Then
                Dim tblData As DataTable = rdTransactions.GetLastAddedData.Tables(0)

                AdjustTableBeforeDisplay(tblData)

                gcTransactions.DataSource = tblData
                apply_translation()

                If gcTransactions IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                    lhLayout_handler.load_settings()
                End If

                ' A saved layout file replaces the standard column selection completely, so
                ' apply_standard_layout runs only when no such file exists.
                If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                    gcTransactions.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
                Else
                    apply_standard_layout()
                End If
                MandatoryLayoutSettings()
            Else
                MsgBox("Failed to load data. Try again.")
            End If
        Catch ex As Exception
            logg("ucFensavo_transaction_overview - Exception in bgwLoad_transactions_RunWorkerCompleted, message: " & ex.Message, )
        Finally
            ' The Finally block runs on success, on failure and on exception. It hides the panel
            ' and re-enables the compress button that load_transactions disabled, and it restores
            ' the scroll and focus positions captured before the load.
            gvTransactions.HideLoadingPanel()
            btnCompress_transactions.Enabled = True

            gvTransactions.TopRowIndex = topRow
            gvTransactions.FocusedRowHandle = focusedRowHandle

        End Try
    End Sub

    ''' <summary>
    ''' Whatever layout was restored, new_value stays the only editable column. Groups are expanded
    ''' so that grouped rows are visible and selectable for the row actions.
    ''' </summary>
    Private Sub MandatoryLayoutSettings() 'Settings that must always be made to the layout when the overview is used in this app. 
        For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvTransactions.Columns
            If col.FieldName = "new_value" Then
                col.OptionsColumn.AllowEdit = True
            Else
                col.OptionsColumn.AllowEdit = False
            End If
        Next
        gvTransactions.ExpandAllGroups()
        gvTransactions.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
    End Sub

    ''' <summary>
    ''' Each column caption is looked up by its field name. An exception stops the loop, so the
    ''' columns after the failing one keep their previous captions.
    ''' </summary>
    Private Sub apply_translation()
        Try
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvTransactions.Columns
                col.Caption = ttTranslation.translate(col.FieldName)
            Next
        Catch ex As Exception
            logg("Exception in ucFensavo_transaction_overview - apply_translation, message: " & ex.Message, )
        End Try
    End Sub

    ''' <summary>
    ''' Every column is first hidden and made read-only, and then six are shown by field name.
    ''' new_value is the only one of these made editable. Columns not named here, such as
    ''' display_text, stay hidden.
    ''' </summary>
    Private Sub apply_standard_layout()
        Try
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvTransactions.Columns
                col.Visible = False
                col.OptionsColumn.AllowEdit = False
                If col.FieldName = "machine_id" Then
                    col.Visible = True
                ElseIf col.FieldName = "trans_time" Then
                    col.Visible = True
                ElseIf col.FieldName = "work_order_no" Then
                    col.Visible = True
                ElseIf col.FieldName = "display_value" Then
                    col.Visible = True
                ElseIf col.FieldName = "display_unit" Then
                    col.Visible = True
                ElseIf col.FieldName = "new_value" Then
                    col.Visible = True
                    col.OptionsColumn.AllowEdit = True
                End If
            Next
        Catch ex As Exception
            logg("Exception in ucFensavo_transaction_overview - apply_standard_layout, message: " & ex.Message, )
        End Try
    End Sub

    Private Sub btnLoad_transactions_Click(sender As Object, e As EventArgs)
        load_transactions()
    End Sub

    ''' <summary>
    ''' The request is ignored when either worker is running, because both workers share the loading
    ''' panel and the compress button. Scroll and focus positions are captured before the worker
    ''' starts, for the restore in RunWorkerCompleted.
    ''' </summary>
    Private Sub load_transactions()
        If Not (bgwLoad_transactions.IsBusy Or bgwCompress_transactions.IsBusy) Then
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
            logg("Exception in ucFensavo_transaction_overview - btnCompress_transactions_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shares the busy guard with load_transactions. No positions are saved here, because the
    ''' reload that follows a compress saves them itself.
    ''' </summary>
    Private Sub compress_transactions()
        If Not (bgwLoad_transactions.IsBusy Or bgwCompress_transactions.IsBusy) Then
            gvTransactions.ShowLoadingPanel()
            btnCompress_transactions.Enabled = False

            bgwCompress_transactions.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Both results are cleared first, so a call that throws leaves Nothing behind and the
    ''' completion handler reports a failure. The two calls run in sequence: if the first one
    ''' throws, the scrap compress is never attempted. Unlike loading, only the first machine is
    ''' sent, and the department is ignored.
    ''' </summary>
    Private Sub bgwCompress_transactions_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwCompress_transactions.DoWork
        Try
            rdCompress_transactions = Nothing
            rdCompress_scrap_transactions = Nothing
            Dim json_Send As New FensavoJsonSendData(FensavoJsonFunctions.Functions.compress_erp_transactions)
            json_Send.AddValue("from_datetime", fromDate)
            json_Send.AddValue("to_datetime", toDate)
            If machines IsNot Nothing AndAlso machines.Count > 0 Then
                json_Send.AddValue("machine_id", machines(0))
            End If
            json_Send.Timeout = 500000

            rdCompress_transactions = json_Send.Execute

            'Compress scrap overview
            json_Send = New FensavoJsonSendData(FensavoJsonFunctions.Functions.compress_erp_scrap_transactions)
            json_Send.AddValue("from_datetime", fromDate)
            json_Send.AddValue("to_datetime", toDate)
            If machines IsNot Nothing AndAlso machines.Count > 0 Then
                json_Send.AddValue("machine_id", machines(0))
            End If
            json_Send.Timeout = 500000

            rdCompress_scrap_transactions = json_Send.Execute

        Catch ex As Exception
            logg("Exception in ucFensavo_transaction_overview - bgwCompress_transactions_DoWork, message: " & ex.Message, )
        End Try
    End Sub

    ''' <summary>
    ''' BackgroundWorker clears IsBusy before raising RunWorkerCompleted, so load_transactions can
    ''' start its reload here.
    ''' </summary>
    Private Sub bgwCompress_transactions_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwCompress_transactions.RunWorkerCompleted
        Try
            load_transactions()
            NotifyDataChanged()
            ' The grid is reloaded and DataChanged is raised before this check, so both happen
            ' even when one of the compress calls failed.
            If rdCompress_transactions Is Nothing OrElse Not rdCompress_transactions.ValidReturnData() OrElse rdCompress_scrap_transactions Is Nothing OrElse Not rdCompress_scrap_transactions.ValidReturnData() Then
                MsgBox("Failed to compress transactions.")
            End If
        Catch ex As Exception
            logg("Exception in ucFensavo_transaction_overview - bgwCompress_transactions_RunWorkerCompleted, message: " & ex.Message, )
        Finally
            ' When the reload has started, the panel and the button are left as they are, because
            ' the load worker's completion handler restores them.
            If Not bgwLoad_transactions.IsBusy Then
                gvTransactions.HideLoadingPanel()
                btnCompress_transactions.Enabled = True
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Each selected handle goes through SendRowHandle. Failures are counted, and two of them are
    ''' also counted by reason, matched by call_code 6 together with the exact message text that
    ''' IsValidToTransfer creates. The grid is reloaded only once, after the whole loop.
    ''' </summary>
    Private Sub btnSend_transaction_Click(sender As Object, e As EventArgs) Handles btnSend_transaction.Click
        Try
            If gvTransactions.SelectedRowsCount > 0 Then

                Dim failedUpdateCounter As Integer = 0
                Dim invalidToTransferCounter As Integer = 0
                Dim invalidBecauseofNoMaterialCreated As Integer = 0

                For Each rowHandle As Integer In gvTransactions.GetSelectedRows()

                    Dim result As FensavoReturnData = SendRowHandle(rowHandle)

                    If result Is Nothing OrElse Not result.ValidReturnData Then
                        failedUpdateCounter += 1
                        If result IsNot Nothing AndAlso result.call_code = 6 AndAlso result.call_message = "Current transfer status is not valid" Then
                            invalidToTransferCounter += 1
                        End If

                        If result IsNot Nothing AndAlso result.call_code = 6 AndAlso result.call_message = "Material is not created" Then
                            invalidBecauseofNoMaterialCreated += 1
                        End If

                    End If
                Next

                load_transactions()
                NotifyDataChanged()

                If failedUpdateCounter > 0 Then
                    ' For example, 3 failures of which 2 had the wrong status give a two-line
                    ' message, a count of 3 and then a count of 2. The material line is left out
                    ' when that count is 0.
                    Dim sMsg As String = "Failed to update " & failedUpdateCounter & " of the selected transaction to status N " & vbNewLine

                    If invalidToTransferCounter <> 0 Then
                        sMsg &= invalidToTransferCounter & " has the wrong transfer status " & vbNewLine
                    End If

                    If invalidBecauseofNoMaterialCreated <> 0 Then
                        sMsg &= invalidBecauseofNoMaterialCreated & " has not created material " & vbNewLine
                    End If

                    MsgBox(sMsg)
                End If

            End If
        Catch ex As Exception
            logg("Exception in ucFensavo_transaction - btnSend_transaction_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Group rows and rows with record_no 0 return a code-0 result without calling the server.
    ''' Other rows must first pass the local checks in IsValidToTransfer, and only then is the
    ''' update for their source sent. An unrecognised source returns Nothing, which every caller
    ''' counts as a failure.
    ''' </summary>
    Private Function SendRowHandle(selectedRowHandle As Integer) As FensavoReturnData
        If gvTransactions.IsGroupRow(selectedRowHandle) Then
            Return New FensavoReturnData(0, "")
        End If

        Dim record_no As Integer = gvTransactions.GetRowCellValue(selectedRowHandle, "record_no")
        If record_no = 0 Then
            Return New FensavoReturnData(0, "")
        End If

        Dim source As String = gvTransactions.GetRowCellValue(selectedRowHandle, "source")

        Dim result As FensavoReturnData = IsValidToTransfer(selectedRowHandle)

        ' A nonzero code is the code-6 result from IsValidToTransfer, returned unchanged so that
        ' callers can sort it by its message.
        If result.call_code <> 0 Then
            Return result
        End If

        ' The two sources are marked for sending by different fields: transfer "no" for
        ' fensavo_transactions and status "N" for scrap transactions.
        If source = "fensavo_transactions" Then
            Dim json_Send As New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_erp_transaction)

            json_Send.AddValue("record_no", record_no)
            json_Send.AddValue("transfer", "no")
            Return json_Send.Execute

        ElseIf source = "fensavo_scrap_transactions" Then
            Dim json_Send As New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_erp_scrap_transaction)

            json_Send.AddValue("record_no", record_no)
            json_Send.AddValue("status", "N")
            Return json_Send.Execute

        End If

        Return Nothing
    End Function


    ''' <summary>
    ''' The status check runs first, so a row that fails both checks is counted only under the
    ''' wrong-status reason.
    ''' </summary>
    Private Function IsValidToTransfer(rowHandle As Integer) As FensavoReturnData

        Dim currentTransferStatusValid As Boolean = IsCurrentTransferStatusValid(rowHandle)

        If Not currentTransferStatusValid Then
            Return New FensavoReturnData(6, "Current transfer status is not valid")
        End If

        Dim materialIsCreated As Boolean = IsMaterialCreated(rowHandle)

        If Not materialIsCreated Then
            Return New FensavoReturnData(6, "Material is not created")
        End If

        Return New FensavoReturnData(0, "ok")
    End Function

    ''' <summary>
    ''' A row passes if its material_created flag is set or if it has no quantity at all. For
    ''' example, erp_qty 5 with material_created False fails, while erp_qty 0 with erp_scrap_qty 0
    ''' passes whatever the flag says. A DBNull flag counts as False, and a DBNull quantity counts
    ''' as 0.
    ''' </summary>
    Private Function IsMaterialCreated(rowHandle As Integer) As Boolean
        Dim result As Boolean = False

        Dim dr As DataRow = gvTransactions.GetDataRow(rowHandle)

        Dim materialCreated As Boolean = IIf(IsDBNull(dr.Item("material_created")), False, dr.Item("material_created"))

        Dim erp_scrap_qty As Double = IIf(IsDBNull(dr.Item("erp_scrap_qty")), 0, dr.Item("erp_scrap_qty"))
        Dim erp_qty As Double = IIf(IsDBNull(dr.Item("erp_qty")), 0, dr.Item("erp_qty"))

        If materialCreated Or (erp_scrap_qty = 0 AndAlso erp_qty = 0) Then
            Return True
        End If

        logg("ucFensavo_transaction - IsMaterialCreated, Material is not created, aborting.")
        Return result
    End Function

    ''' <summary>
    ''' Compared without case, the statuses "f", "n" and "no" make this return False. Every other
    ''' status passes, including an empty or DBNull one.
    ''' </summary>
    Private Function IsCurrentTransferStatusValid(rowHandle As Integer) As Boolean

        Dim result As Boolean = False

        Dim status As String = IIf(IsDBNull(gvTransactions.GetDataRow(rowHandle).Item("erp_status")), "", gvTransactions.GetDataRow(rowHandle).Item("erp_status"))

        If status.ToLower <> "f" AndAlso status.ToLower <> "n" AndAlso status.ToLower <> "no" Then
            Return True
        End If

        logg("ucFensavo_transaction - IsCurrentTransferStatusValid, current status [" & status & "] is not f or zzz, aborting send.")

        Return result
    End Function

#Region "Delete row handle"
    ''' <summary>
    ''' The row is only marked as deleted: transfer or status is set to "del", and a note with the
    ''' user name and a timestamp is written to erp_response. Unlike sending, no local checks run
    ''' first. Group rows return code 0, and an unrecognised source returns Nothing.
    ''' </summary>
    Private Function DeleteRowHandle(selectedRowHandle As Integer) As FensavoReturnData
        If gvTransactions.IsGroupRow(selectedRowHandle) Then
            Return New FensavoReturnData(0, "")
        End If

        Dim record_no As Integer = gvTransactions.GetRowCellValue(selectedRowHandle, "record_no")
        Dim source As String = gvTransactions.GetRowCellValue(selectedRowHandle, "source")

        If source = "fensavo_transactions" Then
            Dim json_Send As New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_erp_transaction)

            json_Send.AddValue("record_no", record_no)
            json_Send.AddValue("transfer", "del")
            json_Send.AddValue("erp_response", "Deleted by " & usFensavo.Username & " " & Now.ToString("yyyy-MM-dd HH:mm:ss"))
            Return json_Send.Execute

        ElseIf source = "fensavo_scrap_transactions" Then
            Dim json_Send As New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_erp_scrap_transaction)

            json_Send.AddValue("record_no", record_no)
            json_Send.AddValue("status", "del")
            json_Send.AddValue("erp_response", "Deleted by " & usFensavo.Username & " " & Now.ToString("yyyy-MM-dd HH:mm:ss"))
            Return json_Send.Execute

        End If

        Return Nothing
    End Function
#End Region

    Private Sub NotifyDataChanged()

        RaiseEvent DataChanged(Me)

    End Sub

    ''' <summary>
    ''' Follows the same pattern as sending: one server update per selected handle, then one reload
    ''' and one DataChanged after the loop.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            If gvTransactions.SelectedRowsCount > 0 Then

                Dim failedUpdateCounter As Integer = 0

                For Each rowHandle As Integer In gvTransactions.GetSelectedRows()

                    Dim result As FensavoReturnData = DeleteRowHandle(rowHandle)

                    If result Is Nothing OrElse Not result.ValidReturnData Then failedUpdateCounter += 1

                Next

                load_transactions()
                NotifyDataChanged()

                If failedUpdateCounter > 0 Then
                    MsgBox("Failed to update " & failedUpdateCounter & " of the selected transaction to status D")
                End If

            End If
        Catch ex As Exception
            logg("Exception in ucFensavo_transaction - btnSend_transaction_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only a False return from CreateMaterialForRowHandle counts as an error. Rows it skips return
    ''' True, so they are not reported.
    ''' </summary>
    Private Sub btnCreate_material_outtake_Click(sender As Object, e As EventArgs) Handles btnCreate_material_outtake.Click
        Try
            If gvTransactions.SelectedRowsCount > 0 Then
                'User want to create material for the selected rows in the grid.

                Dim error_counter As Integer = 0

                For Each rowHandle As Integer In gvTransactions.GetSelectedRows()

                    Dim createMaterial As Boolean = CreateMaterialForRowHandle(rowHandle)

                    If Not createMaterial Then error_counter += 1

                Next

                load_transactions()
                NotifyDataChanged()

                If error_counter > 0 Then
                    MsgBox("Failed to create materials for " & error_counter & " of the selected transactions", MsgBoxStyle.Exclamation, "Create material")
                End If

            End If
        Catch ex As Exception
            logg("Exception in ucFensavo_transaction - btnCreate_material_outtake_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True for group rows, for rows with no quantity and for rows already marked
    ''' material_created, because none of these needs an outtake. Returns False when the outtake
    ''' call does not answer "ok" or when an exception is thrown.
    ''' </summary>
    Private Function CreateMaterialForRowHandle(selectedRowHandle As Integer) As Boolean
        Try
            If gvTransactions.IsGroupRow(selectedRowHandle) Then Return True

            Dim work_order_no As String = gvTransactions.GetRowCellValue(selectedRowHandle, "work_order_no")
            Dim op_number As Integer = gvTransactions.GetRowCellValue(selectedRowHandle, "op_number")
            Dim emp_no As String = gvTransactions.GetRowCellValue(selectedRowHandle, "card_no")

            ' erp_qty is used when it is nonzero. Otherwise the scrap quantity is used, so erp_qty
            ' DBNull with erp_scrap_qty 2 gives qty 2.
            Dim qty As Double = IIf(IsDBNull(gvTransactions.GetRowCellValue(selectedRowHandle, "erp_qty")), 0, gvTransactions.GetRowCellValue(selectedRowHandle, "erp_qty"))
            If qty = 0 Then
                qty = IIf(IsDBNull(gvTransactions.GetRowCellValue(selectedRowHandle, "erp_scrap_qty")), 0, gvTransactions.GetRowCellValue(selectedRowHandle, "erp_scrap_qty"))
            End If

            Dim machine_id As String = gvTransactions.GetRowCellValue(selectedRowHandle, "machine_id")
            Dim record_no As Integer = gvTransactions.GetRowCellValue(selectedRowHandle, "record_no")

            Dim apex_material_created As Boolean = IIf(IsDBNull(gvTransactions.GetRowCellValue(selectedRowHandle, "material_created")), False, gvTransactions.GetRowCellValue(selectedRowHandle, "material_created"))
            Dim table_name As String = IIf(IsDBNull(gvTransactions.GetRowCellValue(selectedRowHandle, "source")), "", gvTransactions.GetRowCellValue(selectedRowHandle, "source"))
            ' When trans_time is DBNull, the current time is sent, formatted as yyyy-MM-dd
            ' HH:mm:ss.
            Dim transaction_time As String = IIf(IsDBNull(gvTransactions.GetRowCellValue(selectedRowHandle, "trans_time")), Now.ToString("yyyy-MM-dd HH:mm:ss"), gvTransactions.GetRowCellValue(selectedRowHandle, "trans_time"))

            If qty = 0 Then Return True
            If apex_material_created Then Return True

            ' The outtake answer is compared without case. Once it is "ok", the server row is
            ' flagged material_created, and the method returns True whatever that flag update
            ' returns.
            If objws.fensavo_perform_material_outtake_by_card_no_21_8_1(StrCompany_id, StrCompany_key, work_order_no, op_number, emp_no, qty, machine_id, table_name, record_no, transaction_time).ToLower = "ok" Then

                Dim json_Send As FensavoJsonSendData = Nothing

                If table_name = "fensavo_transactions" Then
                    json_Send = New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_erp_transaction)

                ElseIf table_name = "fensavo_scrap_transactions" Then
                    json_Send = New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_erp_scrap_transaction)

                End If

                If json_Send IsNot Nothing Then
                    json_Send.AddValue("record_no", record_no)
                    json_Send.AddValue("material_created", True)
                    Dim result As FensavoReturnData = json_Send.Execute

                End If

                Return True
            End If
        Catch ex As Exception
            logg("Exception in ucFensavo_trasnaction - CreateMaterailForRowHandle, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Walks every row of the bound table, not just the visible or selected rows. A row is sent
    ''' only when new_value is set and differs from display_value. The server field to change is
    ''' named by display_source, and the table to update is picked by source.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            Dim dt As DataTable = gcTransactions.DataSource
            If dt Is Nothing Then Exit Sub
            Dim failedUpdateCounter As Integer = 0

            For Each dr As DataRow In dt.Rows
                If IsDBNull(dr.Item("new_value")) Then Continue For

                Dim new_value, original_value As Double
                Dim record_no As Integer
                Dim source, display_source As String

                new_value = dr.Item("new_value")
                ' A missing display_value becomes Double.MinValue, so any entered value counts as
                ' a change.
                original_value = IIf(IsDBNull(dr.Item("display_value")), Double.MinValue, dr.Item("display_value"))
                ' A missing record_no is sent as -1.
                record_no = IIf(IsDBNull(dr.Item("record_no")), -1, dr.Item("record_no"))
                source = IIf(IsDBNull(dr.Item("source")), "", dr.Item("source"))
                display_source = IIf(IsDBNull(dr.Item("display_source")), "", dr.Item("display_source"))

                If new_value = original_value Then Continue For

                ' run_time and stop_time are entered in hours and sent in seconds, so 1.5 becomes
                ' 5400.
                If display_source = "run_time" Or display_source = "stop_time" Then new_value = 3600 * new_value

                Dim json_Send As FensavoJsonSendData = Nothing

                If source = "fensavo_transactions" Then
                    json_Send = New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_erp_transaction)

                ElseIf source = "fensavo_scrap_transactions" Then
                    json_Send = New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_erp_scrap_transaction)

                End If

                If json_Send IsNot Nothing Then
                    json_Send.AddValue("record_no", record_no)
                    json_Send.AddValue("field", display_source)
                    json_Send.AddValue("new_value", new_value)
                    If display_source = "run_time" Or display_source = "stop_time" Then
                        ' new_value already holds seconds here, so it is divided back to hours,
                        ' and the note reads in the same unit as the original value.
                        json_Send.AddValue("change_note", "Changed " & display_source & " from " & original_value & " to " & new_value / 3600 & " by " & usFensavo.Username & " " & Now.ToString("yyyy-MM-dd HH:mm:ss"))
                    Else
                        json_Send.AddValue("change_note", "Changed " & display_source & " from " & original_value & " to " & new_value & " by " & usFensavo.Username & " " & Now.ToString("yyyy-MM-dd HH:mm:ss"))
                    End If
                    Dim result As FensavoReturnData = json_Send.Execute
                    If result Is Nothing OrElse Not result.ValidReturnData Then failedUpdateCounter += 1

                End If

            Next

            load_transactions()
            NotifyDataChanged()

            If failedUpdateCounter > 0 Then
                MsgBox("Failed to update " & failedUpdateCounter & " of the changed values")
            End If

        Catch ex As Exception
            logg("Exception in ucFensavo_transaction - btnUpdate_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends every row handle from 0 to RowCount-1 instead of only the selection, and counts
    ''' failures in the same way as btnSend_transaction_Click. The work runs on the UI thread, so
    ''' Update repaints the progress bar after each step. The borderless progress form is disposed
    ''' in Finally, even after an exception.
    ''' </summary>
    Private Sub btnSendAll_Click(sender As Object, e As EventArgs) Handles btnSendAll.Click
        Dim frm As New System.Windows.Forms.Form
        Try
            Dim failedUpdateCounter = 0
            Dim invalidToTransferCounter = 0
            Dim invalidBecauseofNoMaterialCreated As Integer = 0

            Dim pbc_1 As New DevExpress.XtraEditors.ProgressBarControl
            pbc_1.Properties.Minimum = 0
            pbc_1.Properties.Maximum = gvTransactions.RowCount
            pbc_1.Properties.Step = 1
            pbc_1.Properties.PercentView = False
            pbc_1.Dock = System.Windows.Forms.DockStyle.Fill
            frm.Size = New Point(200, 25)
            frm.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            frm.Controls.Add(pbc_1)
            frm.Show(Me)
            CenterForm(frm, ParentForm)

            For row_handle = 0 To gvTransactions.RowCount - 1
                pbc_1.PerformStep()
                pbc_1.Update()

                Dim result As FensavoReturnData = SendRowHandle(row_handle)

                If result Is Nothing OrElse Not result.ValidReturnData Then
                    failedUpdateCounter += 1
                    If result IsNot Nothing AndAlso result.call_code = 6 AndAlso result.call_message = "Current transfer status is not valid" Then
                        invalidToTransferCounter += 1
                    End If
                    If result IsNot Nothing AndAlso result.call_code = 6 AndAlso result.call_message = "Material is not created" Then
                        invalidBecauseofNoMaterialCreated += 1
                    End If
                End If

            Next
            frm.Hide()

            load_transactions()
            NotifyDataChanged()

            If failedUpdateCounter > 0 Then
                Dim sMsg As String = "Failed to update " & failedUpdateCounter & " of the selected transaction to status N " & vbNewLine

                If invalidToTransferCounter <> 0 Then
                    sMsg &= invalidToTransferCounter & " has the wrong transfer status " & vbNewLine
                End If

                If invalidBecauseofNoMaterialCreated <> 0 Then
                    sMsg &= invalidBecauseofNoMaterialCreated & " has not created material " & vbNewLine
                End If

                MsgBox(sMsg)
            End If

        Catch ex As Exception
            logg("Exception in ucFensavo_transaction - btnSendAll_Click, message: " & ex.Message)
        Finally
            frm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Creates material for every row handle from 0 to RowCount-1, with the same progress form as
    ''' btnSendAll_Click. Failures are counted as in btnCreate_material_outtake_Click, and the grid
    ''' is reloaded once at the end.
    ''' </summary>
    Private Sub btnMaterialAll_Click(sender As Object, e As EventArgs) Handles btnMaterialAll.Click
        Dim frm As New System.Windows.Forms.Form
        Try
            Dim error_counter As Integer = 0

            Dim pbc_1 As New DevExpress.XtraEditors.ProgressBarControl
            pbc_1.Properties.Minimum = 0
            pbc_1.Properties.Maximum = gvTransactions.RowCount
            pbc_1.Properties.Step = 1
            pbc_1.Properties.PercentView = False
            pbc_1.Dock = System.Windows.Forms.DockStyle.Fill
            frm.Size = New Point(200, 25)
            frm.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            frm.Controls.Add(pbc_1)
            frm.Show(Me)
            CenterForm(frm, ParentForm)

            For row_handle = 0 To gvTransactions.RowCount - 1
                pbc_1.PerformStep()
                pbc_1.Update()

                Dim createMaterial As Boolean = CreateMaterialForRowHandle(row_handle)

                If Not createMaterial Then error_counter += 1

            Next
            frm.Hide()

            load_transactions()
            NotifyDataChanged()

            If error_counter > 0 Then
                MsgBox("Failed to create materials for " & error_counter & " of the selected transactions", MsgBoxStyle.Exclamation, "Create material")
            End If

        Catch ex As Exception
            logg("Exception in ucFensavo_transaction - btnMaterialAll_Click, message: " & ex.Message)
        Finally
            frm.Dispose()
        End Try
    End Sub


End Class
