Imports System.ComponentModel

Public Class ucPerformance_monitor_index


#Region "Variables"

    ' DataSet
    Protected dsData As DataSet

    ' Translations
    Private ttTranslate As New Translate_Tables

    ' Layout handlers
    Private lhLayout_handler As Layout_Handler

#End Region

#Region "Basic"

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ttTranslate.load_translation()

        ' Translate support
        translate_form()

        ' Layout init
        lhLayout_handler = New Layout_Handler(gcGrid)
        lhLayout_handler.Show_Layout = False

    End Sub

    Private Sub translate_form()

        lblTimestamp_label.Text = tlFensavo.Tl(27)

        btnRefresh.Text = tlFensavo.Tl(1980)

    End Sub

#End Region

#Region "Background worker"

    ''' <summary>
    ''' Runs on the worker thread, so it must not touch controls. A failed call leaves dsData as
    ''' Nothing, which makes the completed handler clear the grid.
    ''' </summary>
    Protected Overridable Sub bgwWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwWorker.DoWork

        Try

            ' Get data
            dsData = objws.fensavo_performance_monitor_get_sql_unused_indexes(StrCompany_id, StrCompany_key)

        Catch ex As Exception

            ' Log trace
            logg("Exception in ucPerformance_monitor_index - bgwWorker_DoWork, message: " & ex.Message)

            ' Caught error - no data object store
            dsData = Nothing

        End Try

    End Sub

    ''' <summary>
    ''' Does nothing while a load is running, so repeated refresh requests never start a second
    ''' load.
    ''' </summary>
    Private Sub LoadIndexUsage()

        Try

            ' Check if worker is busy
            If bgwWorker.IsBusy <> True Then

                btnRefresh.Enabled = False

                ' Start the asynchronous operation to load data.
                bgwWorker.RunWorkerAsync()

            End If

        Catch ex As Exception

            ' Log trace
            logg("Exception in ucPerformance_monitor_index - LoadIndexUsage, message: " & ex.Message)

        End Try

    End Sub

    Private Sub btnRefresh_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRefresh.Click

        LoadIndexUsage()

    End Sub

    ''' <summary>
    ''' Runs on the UI thread once DoWork ends, whether the load succeeded or failed.
    ''' </summary>
    Private Sub bgwWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwWorker.RunWorkerCompleted

        Try

            ' Get focuesed row handle to preserve
            Dim intFocusedRowHandle_old As Integer = gvGrid.FocusedRowHandle
            Dim intTopRowIndex_old As Integer = gvGrid.TopRowIndex

            ' Check data status in dataset
            If ds_is_valid(dsData) = True Then

                ' Add data to grid
                gcGrid.DataSource = dsData.Tables(0)

            Else

                ' No data to show
                gcGrid.DataSource = Nothing

            End If

            ' Set focuesed row handle same as before reload
            gvGrid.FocusedRowHandle = intFocusedRowHandle_old
            ' Restores the view by position, not by row identity, so after the data changes the
            ' same handle may point at a different index.
            gvGrid.TopRowIndex = intTopRowIndex_old

            ' Set even when loading failed, so it records the last attempt rather than the age of
            ' the data shown.
            lblTimestamp.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")

        Catch ex As Exception

            ' Log trace
            logg("Exception in ucPerformance_monitor_index - LoadIndexUsage, message: " & ex.Message)

        Finally

            ' In Finally so the button comes back even if binding throws.
            btnRefresh.Enabled = True

        End Try

    End Sub

#End Region

End Class
