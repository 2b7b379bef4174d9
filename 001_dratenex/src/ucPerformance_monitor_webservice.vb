' Shows performance points fetched from a web service in a grid, along with the start and stop
' times from the same result. A BackgroundWorker fetches the DataSet off the UI thread and stores
' it in dsData; the completion handler then rebinds the grid, restores the scroll position,
' translates column captions and fills the time labels. Reload, the refresh timer and Clear buffer
' all act on that same grid, and the Automatic button switches the timer on and off.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Public Class ucPerformance_monitor_webservice
    Dim dsData As DataSet
    Dim ttTranslate As New Translate_Tables
    Dim lhLayout_handler As Layout_Handler

    Sub New()
        InitializeComponent()
        ' Translations must be loaded before translate_form runs, because the button and label
        ' texts come from them.
        ttTranslate.load_translation()
        translate_form()
        lhLayout_handler = New Layout_Handler(gcGrid)
        lhLayout_handler.Show_Layout = False
    End Sub

    Private Sub LoadData()
        Try
            ' Reload clicks and timer ticks can overlap, and RunWorkerAsync throws while the
            ' worker is busy, so a request made during a load is ignored.
            If Not bgwLoad_data.IsBusy Then
                bgwLoad_data.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in ucPerformance_monitor_webservice - LoadData, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoad_data_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_data.DoWork
        Try
            ' If this fails, dsData keeps its previous value, and the completion handler rebinds
            ' that.
            dsData = objws.fensavo_get_performance_monitor()
        Catch ex As Exception
            logg("Exception in ucPerformance_monitor_webservice - bgwLoad_data_DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoad_data_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_data.RunWorkerCompleted
        Try
            ' Assigning DataSource resets the focused and top rows, so they are saved here and
            ' restored after rebinding.
            Dim FocusedRowHandle As Integer = gvView.FocusedRowHandle
            Dim TopRowIndex As Integer = gvView.TopRowIndex

            gcGrid.DataSource = dsData.Tables("performance_points")

            gvView.FocusedRowHandle = FocusedRowHandle
            gvView.TopRowIndex = TopRowIndex

            translate_table()


            ' An empty main_settings table throws here, and the Catch below logs it.
            lblFrom.Text = dsData.Tables("main_settings").Rows(0)("start_time")
            lblTo.Text = dsData.Tables("main_settings").Rows(0)("stop_time")

        Catch ex As Exception
            logg("Exception in ucPerformance_monitor_webservice - bgwLoad_data_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

    Sub translate_table()
        Try
            For Each c As GridColumn In gvView.Columns
                c.Caption = ttTranslate.translate(c.FieldName)
            Next
        Catch ex As Exception
            logg("Exception in ucPerformance_monitor_webservice - translate_table, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnReload_Click(sender As Object, e As EventArgs) Handles btnReload.Click
        LoadData()
    End Sub

    Private Sub btnClear_buffer_Click(sender As Object, e As EventArgs) Handles btnClear_buffer.Click
        Try
            objws.fensavo_clear_performance_monitor()
            ' The grid is emptied only after the server call succeeds, so a failed call leaves the
            ' old rows visible.
            gcGrid.DataSource = Nothing
        Catch ex As Exception
            logg("Exception in btnClear_buffer_click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAutomatic_Click(sender As Object, e As EventArgs) Handles btnAutomatic.Click

        tmrRefresh.Enabled = Not tmrRefresh.Enabled

        ' The button text switches between two translated strings depending on the timer state.
        btnAutomatic.Text = IIf(tmrRefresh.Enabled, tlFensavo.Tl(5999), tlFensavo.Tl(611)).ToString

    End Sub

    Private Sub tmrRefresh_Tick(sender As Object, e As EventArgs) Handles tmrRefresh.Tick
        LoadData()
        ' The first tick uses the designer's interval, and every later tick fires at 10000 ms.
        tmrRefresh.Interval = 10000
    End Sub

    Private Sub translate_form()
        btnAutomatic.Text = tlFensavo.Tl(611)
        btnClear_buffer.Text = tlFensavo.Tl(836)
        btnReload.Text = tlFensavo.Tl(1980)
        lblFrom_label.Text = tlFensavo.Tl(1015)
        lblTo_label.Text = tlFensavo.Tl(1072)
    End Sub
End Class
