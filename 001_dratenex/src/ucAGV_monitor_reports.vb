''' <summary>
''' Shows AGV monitor reportings fetched from a web service and lets the user retry a selected one.
''' LoadReportings disables the controls, saves the grid's scroll and focus position, and starts a
''' background worker. DoWork fills dsReportings off the UI thread. The completed handler then binds
''' the first table, restores the position, translates the column captions and re-enables the
''' controls. Retry sends the selected row's Id to the service and then reloads.
''' </summary>
Public Class ucAGV_monitor_reports
    Dim dsReportings As DataSet
    ''' <summary>
    ''' Saved before each reload and written back after binding, so the scroll position and focused
    ''' row survive a refresh.
    ''' </summary>
    Dim topRowIndex As Integer
    Dim focusedRowHandle As Integer
    ''' <summary>
    ''' Loaded once in the constructor; its translate method supplies the column captions after
    ''' every load.
    ''' </summary>
    Dim ttTranslate_tables As New Translate_Tables
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ttTranslate_tables.load_translation()
        translate_form()
    End Sub
    Private Sub translate_form()
        Try
            btnRefresh.Text = tlFensavo.Tl(169)
            btnRetry.Text = tlFensavo.Tl(3263)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub LoadReportings()
        Try
            ' A request made while a load is running is ignored, because RunWorkerAsync throws on
            ' a busy worker.
            If Not bgwLoad_reportings.IsBusy Then
                btnRefresh.Enabled = False
                gcMain.Enabled = False
                btnRetry.Enabled = False

                topRowIndex = gvMain.TopRowIndex
                focusedRowHandle = gvMain.FocusedRowHandle

                bgwLoad_reportings.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in ucAGV_monitor_reports - LoadReportings, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub bgwLoad_reportings_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_reportings.DoWork
        Try
            ' If this call fails, dsReportings keeps its previous DataSet, or Nothing on the first
            ' load, in which case the binding fails and is logged.
            dsReportings = objws.fensavo_get_agv_monitor_reportings(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in ucAGV_monitor_reports - bgwLoad_reportings_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub bgwLoad_reportings_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_reportings.RunWorkerCompleted
        Try
            gcMain.DataSource = dsReportings.Tables(0)

            gvMain.TopRowIndex = topRowIndex
            gvMain.FocusedRowHandle = focusedRowHandle
            For Each ccol As DevExpress.XtraGrid.Columns.GridColumn In gvMain.Columns
                ccol.Caption = ttTranslate_tables.translate(ccol.FieldName)
            Next
        Catch ex As Exception
            logg("Exception in ucAGV_monitor_repots - bgwLoad_reportings_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' Runs even when binding fails, so the view is never left locked.
            btnRefresh.Enabled = True
            gcMain.Enabled = True
            btnRetry.Enabled = True
        End Try

    End Sub
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        LoadReportings()
    End Sub

    Private Sub btnRetry_Click(sender As Object, e As EventArgs) Handles btnRetry.Click
        Try
            If gvMain.SelectedRowsCount > 0 Then
                ' A DBNull Id becomes -1, which the check below skips. Only the first selected row
                ' is used.
                Dim intId As Integer = CInt(IIf(IsDBNull(gvMain.GetRowCellValue(gvMain.GetSelectedRows()(0), "Id")), -1, gvMain.GetRowCellValue(gvMain.GetSelectedRows()(0), "Id")))
                If intId > 0 Then
                    objws.fensavo_retry_agv_monitor_reporting(StrCompany_id, StrCompany_key, intId)
                    ' The grid reloads only if the retry call returns without throwing.
                    LoadReportings()
                End If
            Else
                MsgBox("Select a reporting to retry.", MsgBoxStyle.Information, "Retry")
            End If
        Catch ex As Exception
            logg("Exception in ucAGV_monitor_reports - btnRetry_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
