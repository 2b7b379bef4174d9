''' <summary>
''' The database load tab of the performance monitor: the SQL load the service reports, in a grid,
''' loaded again on Refresh. Layout, refresh and display are those of ucPerformance_monitor_index;
''' only the service call differs.
''' </summary>
Public Class ucPerformance_monitor_database
    Inherits ucPerformance_monitor_index

    Sub New()

        Me.Name = "ucPerformance_monitor_database"

    End Sub

    ''' <summary>
    ''' Runs on the worker thread, so it must not touch controls. A failed call leaves dsData as
    ''' Nothing, which makes the completed handler clear the grid.
    ''' </summary>
    Protected Overrides Sub bgwWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)

        Try

            ' Get data
            dsData = objws.fensavo_performance_monitor_get_sql_load(StrCompany_id, StrCompany_key)

        Catch ex As Exception

            ' Log trace
            logg("Exception in ucPerformance_monitor_database - bgwWorker_DoWork, message: " & ex.Message)

            ' Caught error - no data object store
            dsData = Nothing

        End Try

    End Sub

End Class
