' A user control that fetches material reporting transactions for a date range, filtered by a
' department or else by the first listed machine, and shows them in a DevExpress grid with
' translated captions and either a saved or a default column layout. Loading and compressing run
' on two background workers that guard each other, so only one of them runs at a time. While one
' runs, the loading panel is shown and the compress button is disabled, and a completion handler
' undoes both. Retry, remove, send-all and quantity-update actions call the server row by row,
' then reload the grid and raise DataChanged so listeners re-read their data. The LoadData
' overload with arguments stores the filter, and the parameterless one reuses the last stored
' filter.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Public Class ucFensavo_reportings_material
    ''' <summary>
    ''' Captured in load_transactions before a reload and restored in the load completion handler,
    ''' so the scroll position and focused row survive a refresh.
    ''' </summary>
    Private focusedRowHandle As Integer
    Private topRow As Integer

    Private ttTranslation As New Translate_Tables
    Private lhLayout_handler As Layout_Handler

    ''' <summary>
    ''' Assigned on the worker thread in DoWork and read on the UI thread in the matching
    ''' RunWorkerCompleted, which only runs after DoWork has finished.
    ''' </summary>
    Private rdTransactions As New FensavoReturnData
    Private rdCompress As New FensavoReturnData

    ''' <summary>
    ''' Filter state read by both DoWork handlers; until LoadData is called with arguments, the
    ''' dates hold the Date default and machines is Nothing.
    ''' </summary>
    Private fromDate As Date
    Private toDate As Date
    Private machines As List(Of String)
    Private department As String = ""

    ''' <summary>
    ''' Allows the reporting window to notify sub-forms like 'change log viewer' when the
    ''' change log table needs to be re-read
    ''' </summary>
    Public Event DataChanged(ByRef Sender As Object)

    ''' <summary>
    ''' The layout handler is bound to the grid control and keyed by the current user and a function
    ''' name, so saved grid settings are kept per user for this view.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Button texts come from tlFensavo. Column captions come from ttTranslation, which is
        ' loaded next and used only after data arrives.
        translate_form()
        ttTranslation.load_translation()

        lhLayout_handler = New Layout_Handler(gcTransactions)
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "fensavo_material_transactions"
        lhLayout_handler.custom_overview_menu_name = "table"
    End Sub

    Private Sub NotifyDataChanged()
        RaiseEvent DataChanged(Me)
    End Sub

    ''' <summary>
    ''' Reloads with whatever filter was stored last.
    ''' </summary>
    Public Sub LoadData()
        load_transactions()
    End Sub

    Public Sub LoadData(ByVal fromDate As Date, ByVal toDate As Date, ByVal machines As List(Of String), ByVal department As String)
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
        btnUpdate.Text = tlFensavo.Tl(169)
    End Sub

    ''' <summary>
    ''' Department takes precedence over machines, and only the first machine is ever sent; e.g.
    ''' machines {"M1","M2"} with department "" sends machine_id "M1", while department "Paint"
    ''' sends no machine_id at all.
    ''' </summary>
    Private Sub bgwLoad_transactions_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_transactions.DoWork
        Try
            Dim objsd As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_material_reportings)
            objsd.AddValue("trans_time_from", fromDate)
            objsd.AddValue("trans_time_to", toDate)
            If String.IsNullOrEmpty(department) Then
                If machines IsNot Nothing AndAlso machines.Count > 0 Then
                    objsd.AddValue("machine_id", machines(0))
                End If
            Else
                objsd.AddValue("department", department)
            End If
            ' If an exception is thrown, it is passed on to RunWorkerCompleted through e.Error.
            rdTransactions = objsd.Execute()
        Catch ex As Exception
            logg("Exception in ucFensavo_reportings_material, message - bgwLoad_transactions_DoWork: " & ex.Message)
            Throw
        End Try
    End Sub

    Private Sub bgwLoad_transactions_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_transactions.RunWorkerCompleted
        Try
            ' AndAlso keeps a failed worker from reaching ValidReturnData, so on error the
            ' previous grid contents stay and only the message is shown.
            If e.Error Is Nothing AndAlso rdTransactions.ValidReturnData() Then

                'from database to datatable to gridcontrol
                Dim table As DataTable = rdTransactions.GetLastAddedData().Tables(0)
                ' Must run before binding, so that the added new_value and display_text columns
                ' exist as grid columns when translation, layout and editing rules are applied.
                AdjustTableBeforeDisplay(table)
                gcTransactions.DataSource = table

                ' Order matters: captions first, then handler settings, then the saved XML or the
                ' standard layout, and MandatoryLayoutSettings last, so that a restored layout
                ' cannot override which column is editable.
                apply_translation()

                If gcTransactions IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                    lhLayout_handler.load_settings()
                End If

                ' A saved overview layout file, if present, replaces the standard eight-column
                ' layout.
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
            logg("Exception in bgwLoad_transactions_RunWorkerCompleted, message: " & ex.Message)
        Finally
            ' Runs on success and on failure, so a failed load still clears the loading panel,
            ' re-enables compress and returns to the remembered row.
            gvTransactions.HideLoadingPanel()
            btnCompress_transactions.Enabled = True
            gvTransactions.TopRowIndex = topRow
            gvTransactions.FocusedRowHandle = focusedRowHandle
        End Try
    End Sub

    ''' <summary>
    ''' Each caption is looked up by the column's field name; an exception stops the remaining
    ''' columns but is only logged.
    ''' </summary>
    Private Sub apply_translation()
        Try
            For Each gc As GridColumn In gvTransactions.Columns
                gc.Caption = ttTranslation.translate(gc.FieldName)
            Next

        Catch ex As Exception
            logg("Exception in ucFensavo_reportings_material - apply_translation, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Hides every column, then shows only the eight listed field names; a listed name that is not
    ''' in the data is simply not found.
    ''' </summary>
    Private Sub apply_standard_layout()
        Try
            For Each gc As GridColumn In gvTransactions.Columns
                gc.Visible = False
                If gc.FieldName = "machine_id" Then gc.Visible = True
                If gc.FieldName = "trans_time" Then gc.Visible = True
                If gc.FieldName = "work_order_no" Then gc.Visible = True
                If gc.FieldName = "material_qty" Then gc.Visible = True
                If gc.FieldName = "part_no" Then gc.Visible = True
                If gc.FieldName = "unit" Then gc.Visible = True
                If gc.FieldName = "new_value" Then gc.Visible = True
                If gc.FieldName = "display_text" Then gc.Visible = True
            Next

        Catch ex As Exception
            logg("Exception in ucFensavo_reportings_material - apply_standard_layout, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnLoad_transactions_Click(sender As Object, e As EventArgs)
        load_transactions()
    End Sub

    ''' <summary>
    ''' Or evaluates both flags; if either worker is busy the call is silently dropped, which is how
    ''' loads and compresses are kept from overlapping.
    ''' </summary>
    Private Sub load_transactions()
        If bgwLoad_transactions.IsBusy Or bgwCompress_transactions.IsBusy Then Exit Sub
        gvTransactions.ShowLoadingPanel()
        btnCompress_transactions.Enabled = False
        topRow = gvTransactions.TopRowIndex
        focusedRowHandle = gvTransactions.FocusedRowHandle
        bgwLoad_transactions.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Each selected non-group row's record_no is sent to the retry call, and nothing happens when
    ''' no row is selected.
    ''' </summary>
    Private Sub btnSend_transaction_Click(sender As Object, e As EventArgs) Handles btnSend_transaction.Click
        Try
            If gvTransactions.SelectedRowsCount > 0 Then
                Dim selectedRowHandles() As Integer = gvTransactions.GetSelectedRows()
                Dim totSuccess As Boolean = True
                For i = 0 To selectedRowHandles.Length - 1
                    If Not gvTransactions.IsGroupRow(selectedRowHandles(i)) Then
                        ' And (not AndAlso) means every selected row is still attempted after a
                        ' failure, while totSuccess stays False once any call fails. CInt on a
                        ' DBNull record_no throws, and the outer catch then skips the reload.
                        totSuccess = totSuccess And objws.fensavo_retry_material_erp_transfer(StrCompany_id, StrCompany_key, CInt(gvTransactions.GetRowCellValue(selectedRowHandles(i), "record_no")))
                    End If
                Next

                If Not totSuccess Then MsgBox("Failed to flag one or more material for retry.", MsgBoxStyle.Exclamation, "Retry")
                ' The reload and notification run even on partial failure, so the grid shows the
                ' server state afterwards.
                load_transactions()
                NotifyDataChanged()
            End If

        Catch ex As Exception
            logg("Exception in ucFensavo_reportings_material - btnSend_transaction_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as retry, but calls the removal service and passes the current username.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            If gvTransactions.SelectedRowsCount > 0 Then
                Dim selectedRowHandles() As Integer = gvTransactions.GetSelectedRows()
                Dim totSuccess As Boolean = True
                For i = 0 To selectedRowHandles.Length - 1
                    If Not gvTransactions.IsGroupRow(selectedRowHandles(i)) Then
                        totSuccess = totSuccess And objws.fensavo_remove_material_erp_transfer(StrCompany_id, StrCompany_key, CInt(gvTransactions.GetRowCellValue(selectedRowHandles(i), "record_no")), usFensavo.Username)
                    End If
                Next

                If Not totSuccess Then MsgBox("Failed to flag one or more material for removal.", MsgBoxStyle.Exclamation, "Remove")
                load_transactions()
                NotifyDataChanged()
            End If

        Catch ex As Exception
            logg("Exception in ucFensavo_reportings_material - btnDelete_Click, message: " & ex.Message)
        End Try
    End Sub


    Private Sub btnCompress_transactions_Click(sender As Object, e As EventArgs) Handles btnCompress_transactions.Click
        Try
            compress_transactions()

        Catch ex As Exception
            logg("Exception in ucFensavo_reportings_material - btnCompress_transactions_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' No position is saved here because the compress completion handler calls load_transactions,
    ''' which saves it.
    ''' </summary>
    Private Sub compress_transactions()
        If bgwLoad_transactions.IsBusy Or bgwCompress_transactions.IsBusy Then Exit Sub
        gvTransactions.ShowLoadingPanel()
        btnCompress_transactions.Enabled = False
        bgwCompress_transactions.RunWorkerAsync()
    End Sub

    Private Sub bgwCompress_transactions_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwCompress_transactions.DoWork
        Try
            Dim objsd As New FensavoJsonSendData(FensavoJsonFunctions.Functions.compress_material_reportings)
            objsd.AddValue("from_datetime", fromDate)
            objsd.AddValue("to_datetime", toDate)
            ' Unlike loading, compress ignores department and sends at most the first machine.
            If machines IsNot Nothing AndAlso machines.Count > 0 Then objsd.AddValue("machine_id", machines(0))
            objsd.Timeout = 500000
            rdCompress = objsd.Execute
        Catch ex As Exception
            logg("Exception in ucFensavo_reportings_material - bgwCompress_transactions_DoWork, message: " & ex.Message)
            Throw
        End Try
    End Sub


    ''' <summary>
    ''' A failure is reported, but the reload still runs. By the time this handler runs, the
    ''' compress worker is no longer busy, so load_transactions can start.
    ''' </summary>
    Private Sub bgwCompress_transactions_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwCompress_transactions.RunWorkerCompleted
        Try
            If e.Error IsNot Nothing OrElse Not rdCompress.ValidReturnData() Then
                MsgBox("Failed to compress data.", MsgBoxStyle.Exclamation, "Compress")
            End If
            load_transactions()
            NotifyDataChanged()

        Catch ex As Exception
            logg("Exception in ucFensavo_reportings_material - bgwCompress_transactions_RunWorkerCompleted, message: " & ex.Message)
        Finally
            ' If the reload started, its own completion handler will hide the panel and re-enable
            ' the button; otherwise they are restored here.
            If Not bgwLoad_transactions.IsBusy Then
                gvTransactions.HideLoadingPanel()
                btnCompress_transactions.Enabled = True
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Builds an update request with status "N" for the row's record_no and runs it synchronously,
    ''' returning the server result to the caller.
    ''' </summary>
    Private Function SendRowHandle(selectedRowHandle As Integer) As FensavoReturnData
        Dim record_no As Integer = CInt(gvTransactions.GetRowCellValue(selectedRowHandle, "record_no"))

        Dim objsd As New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_erp_scrap_transaction)
        objsd.AddValue("record_no", record_no)
        objsd.AddValue("status", "N")
        Return objsd.Execute
    End Function

    ''' <summary>
    ''' Like SendRowHandle but with status "del" and an erp_response note holding the username and a
    ''' 24-hour yyyy-MM-dd HH:mm:ss timestamp.
    ''' </summary>
    Private Function DeleteRowHandle(selectedRowHandle As Integer) As FensavoReturnData
        Dim record_no As Integer = CInt(gvTransactions.GetRowCellValue(selectedRowHandle, "record_no"))

        Dim objsd As New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_erp_scrap_transaction)
        objsd.AddValue("record_no", record_no)
        objsd.AddValue("status", "del")
        objsd.AddValue("erp_response", "Deleted by " + usFensavo.Username + " " + Now.ToString("yyyy-MM-dd HH:mm:ss"))
        Return objsd.Execute
    End Function

    ''' <summary>
    ''' Adds the columns only when missing, so new_value starts as DBNull in every row; btnUpdate
    ''' relies on that to tell edited rows apart. A table without a status column throws here, which
    ''' the load completion handler catches and logs.
    ''' </summary>
    Private Sub AdjustTableBeforeDisplay(ByRef table As DataTable)
        If table Is Nothing Then Exit Sub

        If Not table.Columns.Contains("new_value") Then
            table.Columns.Add(New DataColumn("new_value", GetType(Double)))
        End If

        If Not table.Columns.Contains("display_text") Then
            table.Columns.Add(New DataColumn("display_text", GetType(String)))
        End If

        For Each row As DataRow In table.Rows
            ' A DBNull status becomes "", which GetDisplayText maps to an empty display text.
            Dim erp_status As String = IIf(IsDBNull(row("status")), "", row("status"))
            row("display_text") = GetDisplayText(erp_status)
        Next
    End Sub

    ''' <summary>
    ''' Matching is case-insensitive and any other non-empty code falls through to "Pending
    ''' transfer"; e.g. "R2" becomes "r2" and gives "Retry 2", and "N" gives "Pending transfer".
    ''' </summary>
    Private Function GetDisplayText(erp_status As String) As String
        If String.IsNullOrEmpty(erp_status) Then Return ""
        erp_status = erp_status.ToLower

        If erp_status = "z" Or erp_status = "wait" Then
            Return "Waiting for approval"
        ElseIf erp_status = "mt" Or erp_status = "m" Then
            Return "Removed"
        ElseIf erp_status = "r1" Then
            Return "Retry 1"
        ElseIf erp_status = "r2" Then
            Return "Retry 2"
        ElseIf erp_status = "r3" Then
            Return "Retry 3"
        ElseIf erp_status = "f" Then
            Return "Failed"
        Else
            Return "Pending transfer"
        End If
    End Function


    ''' <summary>
    ''' new_value is the only editable column; all groups are expanded and the horizontal scrollbar
    ''' is always shown.
    ''' </summary>
    Private Sub MandatoryLayoutSettings()
        For Each gc As GridColumn In gvTransactions.Columns
            If gc.FieldName = "new_value" Then
                gc.OptionsColumn.AllowEdit = True
            Else
                gc.OptionsColumn.AllowEdit = False
            End If
        Next
        gvTransactions.ExpandAllGroups()
        gvTransactions.HorzScrollVisibility = ScrollVisibility.Always
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            ' Walks every row of the bound table, not only the rows the grid currently shows.
            Dim table As DataTable = gcTransactions.DataSource
            If table Is Nothing Then Exit Sub

            Dim totSuccess As Boolean = True
            For Each row As DataRow In table.Rows
                ' Rows the user never edited keep DBNull here and are skipped.
                If Not IsDBNull(row("new_value")) Then
                    Dim new_qty As Double = row("new_value")
                    ' A DBNull material_qty becomes Double.MinValue so any entered value counts as
                    ' a change, and a DBNull record_no is sent as -1. For example, qty 5 with new
                    ' value 5 is skipped, while new value 4.5 sends the note "Changed from 5 to
                    ' 4.5 by ...".
                    Dim material_qty As Double = IIf(IsDBNull(row("material_qty")), Double.MinValue, row("material_qty"))
                    Dim record_no As Integer = IIf(IsDBNull(row("record_no")), -1, row("record_no"))
                    If new_qty <> material_qty Then
                        Dim objsd As New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_material_reporting)
                        If objsd IsNot Nothing Then
                            objsd.AddValue("record_no", record_no)
                            objsd.AddValue("new_value", new_qty)
                            objsd.AddValue("change_note", "Changed from " & material_qty & " to " & new_qty & " by " & usFensavo.Username & " " & Now.ToString("yyyy-MM-dd HH:mm:ss"))
                            Dim brd As FensavoReturnData = objsd.Execute
                            totSuccess = totSuccess And brd.ValidReturnData()
                        End If
                    End If
                End If
            Next
            If Not totSuccess Then
                MsgBox("Unable to update quantity one or more material.", MsgBoxStyle.Exclamation, "Update quantity.")
            End If

            ' The reload binds a fresh table whose new_value column starts empty again, so all
            ' pending edits are discarded.
            load_transactions()
            NotifyDataChanged()

        Catch ex As Exception
            logg("Exception in ucFensavo_reportings_material - btnUpdate_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs synchronously on the UI thread. progress.Update forces a repaint, because window
    ''' messages are not processed during the loop.
    ''' </summary>
    Private Sub btnSendAll_Click(sender As Object, e As EventArgs) Handles btnSendAll.Click
        Dim formProgress As New Form
        Try
            Dim totSuccess As Boolean = True
            Dim failCounter As Integer = 0
            Dim progress As New DevExpress.XtraEditors.ProgressBarControl
            progress.Properties.Minimum = 0
            ' One step per index from 0 to RowCount - 1, so the bar fills exactly as the loop
            ' ends; skipped group rows still advance it.
            progress.Properties.Maximum = gvTransactions.RowCount
            progress.Properties.Step = 1
            progress.Properties.PercentView = False
            progress.Dock = DockStyle.Fill
            formProgress.Size = New Point(200, 25)
            formProgress.FormBorderStyle = FormBorderStyle.None
            formProgress.Controls.Add(progress)
            formProgress.Show(Me)
            CenterForm(formProgress, ParentForm)

            For i As Integer = 0 To gvTransactions.RowCount - 1
                progress.PerformStep()
                progress.Update()

                If Not gvTransactions.IsGroupRow(i) Then
                    Dim record_no As Integer = gvTransactions.GetRowCellValue(i, "record_no")
                    Dim success As Boolean = False
                    ' A record_no of zero or less makes no call and counts as success, so it never
                    ' adds to failCounter.
                    If record_no > 0 Then
                        success = objws.fensavo_retry_material_erp_transfer(StrCompany_id, StrCompany_key, record_no)
                    Else
                        success = True
                    End If
                    totSuccess = totSuccess And success
                    If Not success Then
                        failCounter += 1
                    End If
                End If
            Next
            ' The form is hidden before the message box and disposed in Finally, so an exception
            ' mid-loop also removes it.
            formProgress.Hide()

            If Not totSuccess Then MsgBox("Failed to flag " & failCounter & " materials for send.", MsgBoxStyle.Exclamation, "Retry")
            load_transactions()
            NotifyDataChanged()

        Catch ex As Exception
            logg("Exception in ucFensavo_reportings_material - btnSendAll_Click, message: " & ex.Message)
        Finally
            If formProgress IsNot Nothing Then formProgress.Dispose()
        End Try
    End Sub
End Class
