''' <summary>
''' User control that lists failed pallet-flag ERP transfers in a grid and lets the user retry,
''' remove or cancel the selected ones. The list is fetched from the web service on a
''' BackgroundWorker. While it loads, the refresh, remove and retry buttons and the grid are
''' disabled, and they are re-enabled when the worker completes. Each action button sends one
''' web-service call per selected row, keyed by its record_no, and then reloads the list. The column
''' layout comes from the user's saved layout or, if none loads, from a built-in set of visible
''' columns.
''' </summary>
Public Class ucErp_reporting_pallet_flag
    ''' <summary>
    ''' Filled on the worker thread in DoWork and read on the UI thread in RunWorkerCompleted, which
    ''' runs only after DoWork has finished.
    ''' </summary>
    Dim dsPallet_flags As DataSet
    Dim ttTranslate_table As New Translate_Tables
    Dim lhLayout_handler As Layout_Handler

    Public Sub New()
        InitializeComponent()
        ' The translation table is loaded here, once, because column captions are later looked up
        ' in it by field name after each load.
        ttTranslate_table.load_translation()

        ' The owner and function name set below identify the saved layout, so they must be set
        ' before load_settings_to_grid runs after a load.
        Me.lhLayout_handler = New Layout_Handler(Me.gcPallet_flags)
        Me.lhLayout_handler.Owner = usFensavo.Username
        Me.lhLayout_handler.function_name = "erp_reporting_pallet_flag_table"
        Me.lhLayout_handler.custom_overview_menu_name = "table"

        Call translate_form()
    End Sub

    Private Sub translate_form()
        ' If any lookup fails, the rest are skipped silently and those buttons keep their designer
        ' text.
        Try
            Me.btnRetry.Text = tlFensavo.Tl(3263)
            Me.btnCancel_pallet_flag.Text = tlFensavo.Tl(484)
            Me.btnRemove.Text = tlFensavo.Tl(281)
            Me.btnRefresh.Text = tlFensavo.Tl(169)
        Catch ex As Exception
        End Try
    End Sub

    Public Sub load_pallet_flags()
        Try
            ' RunWorkerAsync throws if the worker is already running, so a reload requested during
            ' a load is ignored rather than queued.
            If Not Me.bgwGet_pallet_flags.IsBusy Then
                ' These stay disabled until the Finally block in RunWorkerCompleted turns them
                ' back on.
                Me.btnRefresh.Enabled = False
                Me.btnRemove.Enabled = False
                Me.btnRetry.Enabled = False
                Me.gcPallet_flags.Enabled = False
                Me.bgwGet_pallet_flags.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in ucErp_reporting_pallet_flag - load_pallet_flags, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub bgwGet_pallet_flags_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwGet_pallet_flags.DoWork
        Try
            ' If this call throws, the exception is logged and passed on to RunWorkerCompleted
            ' through e.Error.
            Me.dsPallet_flags = objws.fensavo_get_failed_pallet_flag_erp_transfer(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in ucErp_reporting_pallet_flag - bgwGet_pallet_flags_DoWork, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Throw
        End Try
    End Sub

    Private Sub bgwGet_pallet_flags_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwGet_pallet_flags.RunWorkerCompleted
        Try
            ' On a failed fetch the grid is emptied rather than left showing the previous data;
            ' Exit Sub still runs the Finally block below.
            If e.Error IsNot Nothing Then
                Me.gcPallet_flags.DataSource = Nothing
                MsgBox("Failed to load pallet flags.", vbOKOnly + vbExclamation, "Refresh")
                Exit Sub
            End If

            ' Only the first table of the returned DataSet is shown.
            Me.gcPallet_flags.DataSource = Me.dsPallet_flags.Tables(0)

            ' When no saved layout is applied, this default is used: for example, columns named
            ' "note" or "record_no" are shown, and any other field is hidden.
            If Not Me.lhLayout_handler.load_settings_to_grid(False) Then
                'sets columns visibility
                For Each gcCol As DevExpress.XtraGrid.Columns.GridColumn In Me.gvPallet_flags.Columns
                    If gcCol.FieldName = "date" Then
                        gcCol.Visible = True
                        gcCol.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                        ' "G" is the general date/time pattern of the current culture: short date
                        ' plus long time.
                        gcCol.DisplayFormat.FormatString = "G"
                    ElseIf gcCol.FieldName = "work_order_no" Then
                        gcCol.Visible = True
                    ElseIf gcCol.FieldName = "erp_status" Then
                        gcCol.Visible = True
                    ElseIf gcCol.FieldName = "good_qty" Then
                        gcCol.Visible = True
                    ElseIf gcCol.FieldName = "employee" Then
                        gcCol.Visible = True
                    ElseIf gcCol.FieldName = "machine_id" Then
                        gcCol.Visible = True
                    ElseIf gcCol.FieldName = "record_no" Then
                        gcCol.Visible = True
                    ElseIf gcCol.FieldName = "note" Then
                        gcCol.Visible = True
                    Else
                        gcCol.Visible = False
                    End If
                    gcCol.Caption = ttTranslate_table.translate(gcCol.FieldName)
                Next

            End If

            'traslates colums
            For Each gcCol As DevExpress.XtraGrid.Columns.GridColumn In Me.gvPallet_flags.Columns
                ' Captions are translated on both paths, so a restored layout also gets translated
                ' captions.
                gcCol.Caption = ttTranslate_table.translate(gcCol.FieldName)
            Next

        Catch ex As Exception
            logg("Exception in ucErp_reporting_pallet_flag - bgwGet_pallet_flags_RunWorkerCompleted, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            Me.btnRefresh.Enabled = True
            Me.btnRemove.Enabled = True
            Me.btnRetry.Enabled = True
            Me.gcPallet_flags.Enabled = True
        End Try
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Call load_pallet_flags()
    End Sub

    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        Try
            'removes the pallet flags (able to remove multiple ones at once)
            If Me.gvPallet_flags.SelectedRowsCount > 0 Then
                ' These are grid row handles, so record_no is read through the view and follows
                ' its current sort and filter order.
                Dim aryIndexes() As Integer = Me.gvPallet_flags.GetSelectedRows()
                Dim blnResult As Boolean = True
                For i As Integer = 0 To aryIndexes.Length - 1
                    ' Using And rather than AndAlso means every selected row is still sent after a
                    ' failure. For example, with three rows where the second fails, True And False
                    ' gives False, the third call still runs, and one message is shown.
                    blnResult = blnResult And objws.fensavo_remove_pallet_flag_erp_transfer(StrCompany_id, StrCompany_key, CInt(Me.gvPallet_flags.GetRowCellValue(aryIndexes(i), "record_no")), usFensavo.Username)
                Next
                If Not blnResult Then
                    MsgBox("Failed to flag one or more pallet flag for removal.", vbOKOnly + vbExclamation, "Remove")
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucErp_reporting_pallet_flag - btnRemove_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' The list is reloaded even when nothing was selected or a call threw, so the grid
            ' reflects the server state after partial success.
            Call load_pallet_flags()
        End Try
    End Sub

    Private Sub btnRetry_Click(sender As Object, e As EventArgs) Handles btnRetry.Click
        Try
            'retry the pallet flags (able to retry multiple ones at once)
            If Me.gvPallet_flags.SelectedRowsCount > 0 Then
                Dim aryIndexes() As Integer = Me.gvPallet_flags.GetSelectedRows()
                Dim blnResult As Boolean = True
                For i As Integer = 0 To aryIndexes.Length - 1
                    ' Unlike remove, retry sends no username, only the company credentials and
                    ' record_no.
                    blnResult = blnResult And objws.fensavo_retry_pallet_flag_erp_transfer(StrCompany_id, StrCompany_key, CInt(Me.gvPallet_flags.GetRowCellValue(aryIndexes(i), "record_no")))
                Next
                If Not blnResult Then
                    MsgBox("Failed to flag one or more pallet flag for retry.", vbOKOnly + vbExclamation, "Retry")
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucErp_reporting_pallet_flag - btnRetry_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            Call load_pallet_flags()
        End Try
    End Sub

    Private Sub btnCancel_pallet_flag_Click(sender As Object, e As EventArgs) Handles btnCancel_pallet_flag.Click
        Try
            'cancels the pallet flags (able to cancel multiple ones at once)
            If Me.gvPallet_flags.SelectedRowsCount > 0 Then
                Dim aryIndexes() As Integer = Me.gvPallet_flags.GetSelectedRows()
                Dim blnResult As Boolean = True
                For i As Integer = 0 To aryIndexes.Length - 1
                    ' The service result is converted with CBool before it is combined, so every
                    ' row counts toward the single failure message as in remove and retry.
                    blnResult = blnResult And CBool(objws.fensavo_cancel_pallet_flag_erp_reportings_status_21_3_0(StrCompany_id, StrCompany_key, CInt(Me.gvPallet_flags.GetRowCellValue(aryIndexes(i), "record_no"))))
                Next
                If Not blnResult Then
                    MsgBox("Failed to flag one or more pallet flag for cancellation.", vbOKOnly + vbExclamation, "Cancel")
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucErp_reporting_pallet_flag - btnCancel_pallet_flag_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            Call load_pallet_flags()
        End Try
    End Sub

End Class
