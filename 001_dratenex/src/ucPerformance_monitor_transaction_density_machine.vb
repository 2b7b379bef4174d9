''' <summary>
''' Shows transaction density data in a grid and reloads it every 30 seconds while the timer runs,
''' or on demand. Every load goes through the background worker. Its DoWork runs load_data off the
''' UI thread and stores the result in dsData. RunWorkerCompleted then binds the first table to the
''' grid and reapplies the saved layout. dsData is the only state passed between the worker thread
''' and the UI thread.
''' </summary>
Public Class ucPerformance_monitor_transaction_density_machine
    Private WithEvents tmrAuto_refresh As New Timer

    Private lhLayout_handler As Layout_Handler
    ''' <summary>
    ''' Written by load_data on the worker thread and read by the completion handler; set to Nothing
    ''' when the call returns an error.
    ''' </summary>
    Private dsData As New DataSet

    Private tlTranslate As New Translate_Tables
    Public Property bolControl_in_focus As Boolean = False
    Private this_function_name As String = "ucPerformance_monitor_transaction_density_machine"
    Public Sub New()
        InitializeComponent()

        lhLayout_handler = New Layout_Handler(gcTransaction_density)
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "pm_transaction_density"
        lhLayout_handler.custom_overview_menu_name = "pm_transaction_density"
        translate_form()
        ' 30000 ms, so an automatic reload every 30 seconds.
        tmrAuto_refresh.Interval = 30000
        tmrAuto_refresh.Enabled = True

        ' Must come before the first load starts, because load_data translates column names with
        ' these tables.
        tlTranslate.load_translation()
        ' Starts the first load at once instead of waiting 30 seconds for the first tick.
        tmrAuto_refresh_Tick(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Lets other code force a reload through the same busy check the timer uses; any exception is
    ''' swallowed.
    ''' </summary>
    Public Sub load_data_externally()
        Try
            tmrAuto_refresh_Tick(Nothing, Nothing)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub load_data()
        Try
            Dim brdResult As FensavoReturnData
            Dim bsdSend_data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.transaction_density)
            brdResult = bsdSend_data.Execute()
            If brdResult.call_code = FensavoReturnData.Errors.NoError Then
                dsData = brdResult.GetReturnValue
            Else
                ' Clearing dsData on an error code makes the grid empty instead of keeping the
                ' previous data.
                dsData = Nothing
            End If
            ' Only the first table is renamed, because it is the only one bound to the grid.
            If dsData IsNot Nothing AndAlso Not IsNothing(dsData.Tables) AndAlso dsData.Tables.Count > 0 Then
                'Put titles in native language 
                For Each dtCol As DataColumn In dsData.Tables(0).Columns
                    dtCol.ColumnName = tlTranslate.translate(dtCol.ColumnName)
                Next
            End If
        Catch ex As Exception
            logg("Exception in " & this_function_name & ".load_data, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub translate_form()
        Try
            btnRefresh.Text = tlFensavo.Tl(169) ' Refresh
            chkAuto_update.Text = tlFensavo.Tl(6841) ' Auto update
        Catch ex As Exception
            logg("Exception in " & this_function_name & ".translate_form, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub chkAuto_update_CheckedChanged(sender As Object, e As EventArgs) Handles chkAuto_update.CheckedChanged
        ' Only starts or stops the timer; the refresh button still works when this is unchecked.
        tmrAuto_refresh.Enabled = chkAuto_update.Checked
    End Sub

    Private Sub ucPerformance_monitor_transaction_density_machine_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        ' Stopping the timer keeps Tick from firing after the control is gone.
        tmrAuto_refresh.Stop()
        tmrAuto_refresh.Dispose()
    End Sub

    Private Sub bgwLoad_data_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_data.DoWork
        load_data()
    End Sub

    Private Sub bgwLoad_data_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_data.RunWorkerCompleted
        ' Runs on the UI thread once DoWork ends, so touching controls is allowed here; suspending
        ' layout batches the rebind.
        Me.SuspendLayout()
        Try
            lblInfo.Text = tlFensavo.Tl(2162) & " : " & Format(Now, "yyyy-MM-dd HH:mm:ss") 'last updated
            If dsData IsNot Nothing AndAlso dsData.Tables.Count > 0 Then
                gcTransaction_density.DataSource = dsData.Tables(0)
            Else
                gcTransaction_density.DataSource = Nothing
            End If
            ' Reapplied after every rebind so the saved layout covers the newly bound columns.
            lhLayout_handler.load_settings_to_grid(False)
        Catch ex As Exception
            logg("Exception in " & this_function_name & ".bgwLoad_data_RunWorkerCompleted, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' In Finally so the button comes back even if binding throws.
            btnRefresh.Enabled = True
            Me.ResumeLayout()
        End Try
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Try
            ' If the worker is already busy, no new load starts here, and the running load's
            ' completion handler re-enables the button.
            btnRefresh.Enabled = False
            If Not bgwLoad_data.IsBusy Then
                bgwLoad_data.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in " & this_function_name & ".btnRefresh_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub tmrAuto_refresh_Tick(sender As Object, e As EventArgs) Handles tmrAuto_refresh.Tick
        Try
            If Not bgwLoad_data.IsBusy Then
                bgwLoad_data.RunWorkerAsync()
            Else
                ' While a load is still running, the tick starts no second one and only shows a
                ' status text.
                lblInfo.Text = tlFensavo.Tl(6842)
            End If
        Catch ex As Exception
            logg("Exception in " & this_function_name & ".tmrAuto_refresh_Tick, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
