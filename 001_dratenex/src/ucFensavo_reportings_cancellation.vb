' A user control that loads cancellation records from the backend on a background worker, shows
' them in a grid, and lets the user send the selected cancellation. LoadData stores the filters,
' and LoadCancellations saves the scroll and focus position and starts the worker. DoWork builds
' the request and stores the reply in rdCancellations. RunWorkerCompleted reads that reply on the
' UI thread, binds the table, applies captions and layout, and restores the saved position. The
' send button checks the row's card for untransferred scrap and transactions, asks the user when
' needed, updates the record's status and reloads.
Imports DevExpress.XtraGrid.Views.Grid

Public Class ucFensavo_reportings_cancellation

    ''' <summary>
    ''' Saved with topRow by LoadCancellations before each load, and written back to the grid in
    ''' RunWorkerCompleted's Finally, so a reload keeps the user's scroll position and selected row.
    ''' </summary>
    Private focusedRowHandle As Integer
    Private topRow As Integer
    Private ttTranslation As Translate_Tables = New Translate_Tables()
    Private lhLayout_handler As Layout_Handler
    ''' <summary>
    ''' Written by DoWork on the worker thread and read by RunWorkerCompleted on the UI thread;
    ''' starts as an empty instance, so the completion check has an object to test.
    ''' </summary>
    Private rdCancellations As FensavoReturnData = New FensavoReturnData()
    Private fromDate As Date
    Private toDate As Date
    ''' <summary>
    ''' Only the first entry is sent, and only when department is empty.
    ''' </summary>
    Private machines As List(Of String)
    Private department As String = ""

    Public Delegate Sub DataChangedEventHandler(ByRef Sender As Object)
    ''' <summary>
    ''' Raised through NotifyDataChanged, with this control passed as the sender.
    ''' </summary>
    Public Event DataChanged As DataChangedEventHandler

    ''' <summary>
    ''' Captions are set before the translation table loads. The layout handler is bound to the grid
    ''' and keyed by the logged-in user's name and a fixed function name, so that load_settings can
    ''' later find the saved layout.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Call translate_form()
        Call ttTranslation.load_translation()


        Me.lhLayout_handler = New Layout_Handler(gcCancellations)

        Me.lhLayout_handler.Owner = modLogin.usFensavo.Username
        Me.lhLayout_handler.function_name = "fensavo_reporting_cancellations"
        Me.lhLayout_handler.custom_overview_menu_name = "table"
    End Sub


    Private Sub NotifyDataChanged()
        RaiseEvent DataChanged(Me)
    End Sub

    ''' <summary>
    ''' Reloads with the filters from the last LoadData call. Before any such call, the dates hold
    ''' Date's default value and machines is Nothing, so only the date range is sent.
    ''' </summary>
    Public Sub LoadData()
        Call LoadCancellations()
    End Sub

    ''' <summary>
    ''' If a load is already running, LoadCancellations returns without starting another, so these
    ''' values are used only by a later load.
    ''' </summary>
    Public Sub LoadData(fromDate As Date, toDate As Date, machines As List(Of String), department As String)
        Me.fromDate = fromDate
        Me.toDate = toDate
        Me.machines = machines
        Me.department = department
        Call LoadCancellations()
    End Sub

    Private Sub translate_form()
        btnSend_transaction.Text = tlFensavo.Tl(6305)
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and reads the filter fields set by LoadData. A non-empty
    ''' department replaces the machine filter. For example, department "" and machines {"M1","M2"}
    ''' sends machine_id "M1". An empty department with no machines sends only the date range.
    ''' </summary>
    Private Sub bgwLoad_transactions_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_cancellations.DoWork
        Try

            Dim sd As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_erp_cancellations)
            sd.AddValue("trans_time_from", fromDate)
            sd.AddValue("trans_time_to", toDate)
            If String.IsNullOrEmpty(department) Then
                If machines IsNot Nothing AndAlso machines.Count > 0 Then
                    sd.AddValue("machine_id", machines(0))
                End If
            Else
                sd.AddValue("department", department)
            End If

            ' If an exception is thrown before this assignment, rdCancellations keeps the previous
            ' result, and RunWorkerCompleted treats the load as failed.
            rdCancellations = sd.Execute()


        Catch ex As Exception
            logg("Exception in ucFensavo_reportings_cancellation, message - bgwLoad_transactions_DoWork: " & ex.Message)
            ' Setting Cancel makes the completed event report Cancelled, so RunWorkerCompleted
            ' shows the failure message instead of reading rdCancellations.
            e.Cancel = True
        End Try
    End Sub

    Private Sub bgwLoad_transactions_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_cancellations.RunWorkerCompleted
        Try

            If Not e.Cancelled AndAlso rdCancellations.ValidReturnData Then
                ' Only the first table of the last added result is shown.
                Dim dtTable As DataTable = rdCancellations.GetLastAddedData.Tables(0)

                Call AdjustTableBeforeDisplay(dtTable)
                Me.gcCancellations.DataSource = dtTable


                Call apply_translation()

                ' The order matters. Saved settings load first, then the overview XML file if it
                ' exists, otherwise the fixed default columns. MandatoryLayoutSettings runs last,
                ' so a restored layout cannot change which column is editable.
                If Me.gcCancellations IsNot Nothing AndAlso Me.lhLayout_handler IsNot Nothing Then Call Me.lhLayout_handler.load_settings()
                If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                    Me.gcCancellations.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
                Else
                    Call apply_standard_layout()
                End If
                Call MandatoryLayoutSettings()
            Else
                MsgBox("Failed to load data. Try again.")
            End If

        Catch ex As Exception
            logg("Exception in ucFensavo_reportings_cancellation - bgwLoad_transactions_RunWorkerCompleted, message: " & ex.Message)
        Finally
            ' Runs on success, failure and exception alike, so the loading panel is always hidden
            ' and the position saved by LoadCancellations is restored.
            gvCancellations.HideLoadingPanel()
            gvCancellations.TopRowIndex = topRow
            gvCancellations.FocusedRowHandle = focusedRowHandle
        End Try
    End Sub

    ''' <summary>
    ''' Each column caption is looked up in the translation table by the column's field name.
    ''' </summary>
    Private Sub apply_translation()
        Try
            For Each dgcColumn As DevExpress.XtraGrid.Columns.GridColumn In Me.gvCancellations.Columns
                ' An exception on one column is caught outside the loop, so the remaining columns
                ' keep their old captions.
                dgcColumn.Caption = ttTranslation.translate(dgcColumn.FieldName)
            Next
        Catch ex As Exception
            logg("Exception in ucFensavo_reportings_cancellation - apply_translation, message: " & ex.Message)
        End Try
    End Sub

    Private Sub LoadCancellations()
        ' A request made while a load is running is dropped, not queued.
        If bgwLoad_cancellations.IsBusy Then Exit Sub
        gvCancellations.ShowLoadingPanel()
        ' The position is captured before the worker starts, because binding the new table resets
        ' it.
        topRow = gvCancellations.TopRowIndex()
        focusedRowHandle = gvCancellations.FocusedRowHandle

        bgwLoad_cancellations.RunWorkerAsync()
    End Sub

    Private Sub apply_standard_layout()
        Try
            For Each dgcColumn As DevExpress.XtraGrid.Columns.GridColumn In Me.gvCancellations.Columns
                ' Every column is hidden first. Only the listed field names are then shown, so
                ' columns not named here stay hidden.
                dgcColumn.Visible = False

                If dgcColumn.FieldName = "machine_id" Then
                    dgcColumn.Visible = True
                ElseIf dgcColumn.FieldName = "trans_date" Then
                    dgcColumn.Visible = True
                ElseIf dgcColumn.FieldName = "work_order_no" Then
                    dgcColumn.Visible = True
                ElseIf dgcColumn.FieldName = "status" Then
                    dgcColumn.Visible = True
                ElseIf dgcColumn.FieldName = "card_no" Then
                    dgcColumn.Visible = True
                ElseIf dgcColumn.FieldName = "op_number" Then
                    dgcColumn.Visible = True
                ElseIf dgcColumn.FieldName = "good_qty" Then
                    dgcColumn.Visible = True
                    dgcColumn.Visible = True
                ElseIf dgcColumn.FieldName = "planned_qty" Then
                    dgcColumn.Visible = True
                End If

            Next
        Catch ex As Exception
            logg("Exception in ucFensavo_reportings_cancellation - apply_standard_layout, message: " & ex.Message)

        End Try
    End Sub

    Private Sub btnSend_transaction_Click(sender As Object, e As EventArgs) Handles btnSend_transaction.Click
        Try
            If gvCancellations.SelectedRowsCount > 0 Then


                ' Only the first selected row is sent, even when several rows are selected.
                Dim row As DataRow = gvCancellations.GetDataRow(gvCancellations.GetSelectedRows()(0))

                If row IsNot Nothing Then

                    ' Null fields fall back to "" for card_no, -1 for record_no and "D" for
                    ' status. Each fallback fails the check below, so the row is not sent. A
                    ' record_no of 0 or a status of "D" also stops the send.
                    Dim card_no As String = CStr(IIf(IsDBNull(row("card_no")), "", row("card_no")))
                    Dim record_no As Integer = CInt(IIf(IsDBNull(row("record_no")), -1, row("record_no")))
                    Dim status As String = CStr(IIf(IsDBNull(row("status")), "D", row("status")))

                    If Not String.IsNullOrEmpty(card_no) AndAlso record_no > 0 AndAlso status <> "D" Then

                        ' test for scrap transactions
                        Dim sdData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_erp_scrap_transactions)
                        sdData.AddValue("card_no", card_no)
                        ' These lookups run synchronously on the UI thread, so the form waits on
                        ' each backend call.
                        Dim rdScrap As FensavoReturnData = sdData.Execute()
                        ' A failed scrap lookup is logged, and the user is asked before sending. If
                        ' no data set comes back, scrapSum stays 0 and counts as nothing pending.
                        Dim bolCheck_failed As Boolean = False
                        If rdScrap.call_code <> 0 Then
                            logg("ucFensavo_reportings_cancellation - btnSend_transaction_Click, failed to download scraps")
                            bolCheck_failed = True
                        End If

                        ' test for real transactions
                        Dim sd As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_erp_transactions)
                        sd.AddValue("card_no", card_no)
                        Dim rdTrans As FensavoReturnData = sd.Execute()
                        ' A failed transaction lookup is logged, and the user is asked before
                        ' sending. If no data set comes back, transSpoilSum stays 0 and counts as
                        ' nothing pending.
                        If rdTrans.call_code <> 0 Then
                            logg("ucFensavo_reportings_cancellation - btnSend_transaction_Click, failed to download transactions")
                            bolCheck_failed = True
                        End If

                        Dim ds As DataSet = rdScrap.GetReturnValue
                        Dim ds1 As DataSet = rdTrans.GetReturnValue


                        Dim scrapSum As Integer = 0
                        Dim transactionSum As Integer = 0
                        ' A scrap row counts as pending when its status exactly matches one of
                        ' these codes; the match is case-sensitive.
                        Dim arrScrapStatus() As String = {"wait", "N", "R1", "R2", "R3"}
                        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0 Then
                            ' count pending cancel scraps
                            For Each row2 As DataRow In ds.Tables(0).Rows
                                ' A null status cannot be assigned to a String. The outer Catch
                                ' then logs the exception, and the click ends without sending.
                                Dim statusScrap As String = row2("status")

                                For Each item As String In arrScrapStatus
                                    If statusScrap = item Then
                                        scrapSum += 1
                                        Exit For
                                    End If
                                Next
                            Next
                        End If

                        ' The transaction check reads the "transfer" column and uses "no" where
                        ' the scrap check uses "N".
                        Dim arrTransStatus() As String = {"wait", "no", "R1", "R2", "R3"}
                        Dim transSpoilSum As Integer = 0
                        If ds1 IsNot Nothing AndAlso ds1.Tables.Count > 0 AndAlso ds1.Tables(0).Rows.Count > 0 Then

                            ' count pending cancel transactions
                            For Each row2 As DataRow In ds1.Tables(0).Rows
                                Dim statusTrans As String = row2("transfer")

                                For Each item As String In arrTransStatus
                                    If statusTrans = item Then
                                        transSpoilSum += 1
                                        Exit For
                                    End If
                                Next

                            Next
                        End If

                        Dim sendCancel As Boolean = False

                        ' The user is asked only when something is still pending or could not be
                        ' checked. With both counts at 0, the cancellation is sent without a prompt.
                        If bolCheck_failed Then
                            If MsgBox("Failed to check untransfered data on selected order. " + vbNewLine + "Do you still want to transfer cancellation? ",
                                      MsgBoxStyle.YesNo, tlFensavo.Tl(6573)) = MsgBoxResult.Yes Then
                                sendCancel = True
                            End If
                        ElseIf scrapSum = 0 And transSpoilSum = 0 Then
                            sendCancel = True
                        Else
                            ' continue question
                            If MsgBox("There are untransfered data on selected order " + vbNewLine +
                                       CStr(transSpoilSum) + " untransfered transactions " + vbNewLine +
                                       CStr(scrapSum) + " untransfered scrap transactions " + vbNewLine + "Do you still want to transfer cancellation? ",
                                      MsgBoxStyle.YesNo, tlFensavo.Tl(6573)) = MsgBoxResult.Yes Then
                                sendCancel = True
                            End If
                        End If

                        If sendCancel Then

                            ' The status update is keyed only by record_no. On success the grid
                            ' reloads and keeps the saved scroll position and focused row.
                            Dim sdUpdateStatus As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_erp_cancellation_status)
                            sdUpdateStatus.AddValue("record_no", record_no)
                            Dim rdUpdateStatus As FensavoReturnData = sdUpdateStatus.Execute()
                            If rdUpdateStatus.call_code <> 0 Then
                                logg("ucFensavo_reportings_cancellation - btnSend_transaction_Click, Failed to update row, call code: " & rdUpdateStatus.call_code & ", message: " & rdUpdateStatus.call_message)
                                MsgBox("Something went wrong, failed to update row status. ")
                            Else
                                Call LoadCancellations()
                            End If


                        End If
                    End If
                End If

            End If
        Catch ex As Exception
            logg("Exception in ucFensavo_reportings_cancellation - btnSend_transaction_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub AdjustTableBeforeDisplay(ByRef table As DataTable)
    End Sub

    ''' <summary>
    ''' The comparison is not case-sensitive because the code is lowercased first; for example, "R2"
    ''' gives "Retry 2". Any other non-empty code maps to "Pending transfer", and null or empty
    ''' gives "".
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
    ''' Only the "new_value" column stays editable. Because this runs after the layout is restored,
    ''' a saved layout cannot override that. All groups are expanded, and the horizontal scrollbar
    ''' is always shown.
    ''' </summary>
    Private Sub MandatoryLayoutSettings()
        For Each dgcColumn As DevExpress.XtraGrid.Columns.GridColumn In gvCancellations.Columns

            If dgcColumn.FieldName = "new_value" Then
                dgcColumn.OptionsColumn.AllowEdit = True
            Else
                dgcColumn.OptionsColumn.AllowEdit = False
            End If

        Next

        gvCancellations.ExpandAllGroups()
        gvCancellations.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
    End Sub
End Class
