' Loads import records from a web service call on a background worker and shows them in a grid,
' where the user can retry or cancel the selected rows. Starting a load disables the buttons and
' grid. When the worker completes, LoadDataToGrid rebinds and re-enables them. The retry_records
' property filters the cached DataSet to statuses N, F and M unless the show-all box is ticked, so
' toggling that box rebinds from the cache without a new call. Retry and cancel both end with a
' reload, whatever their calls returned.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns

Public Class ucERP_transfer_retry
    Private dsRetry_records As DataSet
    ''' <summary>
    ''' With show-all on, the getter returns the cache itself. Otherwise it returns a new DataSet
    ''' holding only table 0 rows with status N, F or M. For example, rows with statuses N, T and F
    ''' give back the N and F rows. If building the copy throws, it logs and returns the unfiltered
    ''' cache.
    ''' </summary>
    Private Property retry_records As DataSet
        Get
            If bolShow_all Then Return dsRetry_records
            Try
                ' ToTable copies the matching rows into a new table, so the cache keeps every row
                ' and turning show-all on later can return it whole.
                Dim tmpDv As DataView = New DataView(dsRetry_records.Tables(0))
                tmpDv.RowFilter = "file_status in ('N', 'F', 'M')"
                Dim tmpDs As DataSet = New DataSet()
                tmpDs.Tables.Add(tmpDv.ToTable())
                Return tmpDs
            Catch ex As Exception
                logg("exception occured in ucERP_transfer_retry - retry_records, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
            Return dsRetry_records
        End Get
        Set(value As DataSet)
            dsRetry_records = value
        End Set
    End Property

    Private ttTranslate_table As New Translate_Tables
    Private lhLayout_handler As Layout_Handler
    Private WithEvents bgwLoad_records As New System.ComponentModel.BackgroundWorker()
    ''' <summary>
    ''' Translations are loaded here, before any grid load asks for column captions. The layout
    ''' handler is tied to the grid and keyed by owner and function name for its saved layouts.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ttTranslate_table.load_translation()
        lhLayout_handler = New Layout_Handler(gcRetry_grid)
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "erp_reporting_retry_table"
        lhLayout_handler.custom_overview_menu_name = "table"
        translate_form()
    End Sub

    Private Sub translate_form()
        Try
            btnRefresh.Text = tlFensavo.Tl(3725)
            btnChange_status.Text = tlFensavo.Tl(3263)
            btnCancel.Text = tlFensavo.Tl(6634)
            ceShowAll.Text = tlFensavo.Tl(414)
        Catch ex As Exception
        End Try
    End Sub


    Public Sub load_records()
        Try
            ' RunWorkerAsync throws if the worker is still running, so a second load request
            ' during a load is dropped.
            If bgwLoad_records.IsBusy Then Exit Sub
            bgwLoad_records.RunWorkerAsync()
            btnChange_status.Enabled = False
            btnRefresh.Enabled = False
            gcRetry_grid.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This runs on the worker thread, so it only sets the cache and never touches controls.
    ''' </summary>
    Private Sub bgwLoad_records_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_records.DoWork
        Try
            ' If the call throws, the cached records are cleared so the grid shows no older list.
            retry_records = objws.fensavo_get_object_import_json_files(StrCompany_id, StrCompany_key, "", "", "", "")
        Catch ex As Exception
            retry_records = Nothing
            logg("exception occured in ucERP_transfer_retry - bgwLoad_records_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub bgwLoad_records_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_records.RunWorkerCompleted
        ' RunWorkerCompleted is raised back on the UI thread, so rebinding the grid here is
        ' allowed.
        LoadDataToGrid()
    End Sub

    Private Sub LoadDataToGrid()
        Try
            ' The raw cache field is tested rather than the filtered property, so a failed load
            ' clears the grid.
            If dsRetry_records Is Nothing Then
                gcRetry_grid.DataSource = Nothing
                Exit Sub
            End If
            gcRetry_grid.DataSource = retry_records.Tables(0)
            ' When no saved layout is applied, only five known columns are shown, and trans_time
            ' uses the general date/time format "G".
            If Not lhLayout_handler.load_settings_to_grid(False) Then
                For Each column As GridColumn In gvGridview1.Columns
                    If column.FieldName = "trans_time" Then
                        column.Visible = True
                        column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                        column.DisplayFormat.FormatString = "G"
                    ElseIf column.FieldName = "file_type" Then
                        column.Visible = True
                    ElseIf column.FieldName = "file_content" Then
                        column.Visible = True
                    ElseIf column.FieldName = "file_data" Then
                        column.Visible = True
                    ElseIf column.FieldName = "file_status" Then
                        column.Visible = True
                    Else
                        column.Visible = False
                    End If
                Next
            End If
            ' Captions are translated by field name on every bind, including when a saved layout
            ' was applied.
            For Each column As GridColumn In gvGridview1.Columns
                column.Caption = ttTranslate_table.translate(column.FieldName)
            Next
        Catch ex As Exception
            logg("Exception in ucErp_reporting_material - bgwLoad_material_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            btnRefresh.Enabled = True
            btnChange_status.Enabled = True
            gcRetry_grid.Enabled = True
        End Try
    End Sub

    Private Sub btnChange_status_Click(sender As Object, e As EventArgs) Handles btnChange_status.Click
        Try
            ' Rows whose status is n (in any case) are skipped. Because And is used rather than
            ' AndAlso, every remaining row is still sent after a failure. One message is shown if
            ' any call returned False.
            If gvGridview1.SelectedRowsCount > 0 Then
                Dim selection() As Integer = gvGridview1.GetSelectedRows()
                Dim tmpBol As Boolean = True
                For i As Integer = 0 To selection.Length - 1
                    If gvGridview1.GetRowCellValue(selection(i), "file_status").ToString.ToLower <> "n" Then tmpBol = tmpBol And objws.fensavo_retry_imported_json_file_transfer(StrCompany_id, StrCompany_key, CInt(gvGridview1.GetRowCellValue(selection(i), "record_no")))
                Next
                If Not tmpBol Then
                    MsgBox(tlFensavo.Tl(6583), MsgBoxStyle.Exclamation, "Retry")
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucERP_transfer_retry - btnChange_status_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            load_records()
        End Try
    End Sub


    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        load_records()
    End Sub


    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            If gvGridview1.SelectedRowsCount > 0 Then
                Dim selection() As Integer = gvGridview1.GetSelectedRows()
                Dim tmpBol As Boolean = True
                For i As Integer = 0 To selection.Length - 1
                    ' Cancel skips rows whose status is t and collects the results the same way
                    ' retry does.
                    If gvGridview1.GetRowCellValue(selection(i), "file_status").ToString.ToLower <> "t" Then tmpBol = tmpBol And objws.fensavo_cancel_imported_json_file_transfer(StrCompany_id, StrCompany_key, CInt(gvGridview1.GetRowCellValue(selection(i), "record_no")))
                Next
                If Not tmpBol Then
                    MsgBox(tlFensavo.Tl(6583), MsgBoxStyle.Exclamation, "Retry")
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucERP_transfer_retry - btnChange_status_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            load_records()
        End Try
    End Sub

    ''' <summary>
    ''' The flag starts False, so the first load shows only the filtered statuses.
    ''' </summary>
    Private bolShow_all As Boolean = False
    Private Sub ceShowAll_CheckedChanged(sender As Object, e As EventArgs) Handles ceShowAll.CheckedChanged
        ' Only rebinds from the cached records and does not call the service.
        bolShow_all = ceShowAll.Checked
        LoadDataToGrid()
    End Sub
End Class
