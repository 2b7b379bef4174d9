Imports dratenex.frmetouch
Imports DevExpress.XtraBars.Docking2010

Partial Public Class ucStopReason

    ''' <summary>
    ''' The history tab's button bar: the same tags as the uncoded stops bar, acting on the
    ''' historical stops (EditSelectedStopReason reads the history grid while bolHistory is set).
    ''' </summary>
    Private Sub wubpHistoryButtonPanel_ButtonClick(sender As Object, e As ButtonEventArgs) Handles wubpHistoryButtonPanel.ButtonClick
        Try
            Select Case UCase(e.Button.Properties.Tag)
                Case "EDIT" : EditSelectedStopReason()
                Case "EDITTEXT" : EditSelectedStopText()
                Case "ARROWUP"
                    With gvHistory
                        .FocusedRowHandle = .GetViewInfo.RowsInfo(0).RowHandle - 1
                    End With
                Case "ARROWDOWN"
                    With gvHistory
                        .FocusedRowHandle = .GetViewInfo.RowsInfo(0).RowHandle + (.GetViewInfo.RowsInfo.Count - 1)
                    End With
                Case "HISTORY" : ShowHistoricalStops()
                    SelectHistoricalStop()
            End Select
        Catch ex As Exception
            logg("Errors occurred in ucStopReason - wubpHistoryButtonPanel_ButtonClick, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The history tab's close bar: close, maximize, and the three intervals, which reload the
    ''' historical stops (bgwLoadHistoricalStops reads enmHistoryStopsInterval).
    ''' </summary>
    Private Sub wubpHistoryCancelButtonPanel_ButtonClick(sender As Object, e As ButtonEventArgs) Handles wubpHistoryCancelButtonPanel.ButtonClick
        Try
            Select Case UCase(e.Button.Properties.Tag)
                Case "CLOSE"
                    ParentForm.Close()
                Case "MAXIMIZE"
                    MaximizeWindow()
                Case "24H"
                    enmHistoryStopsInterval = stop_reason_history_alternative_interval.twentyfour_hours
                    ShowHistoricalStops()
                Case "SHIFT"
                    enmHistoryStopsInterval = stop_reason_history_alternative_interval.shift
                    ShowHistoricalStops()
                Case "SHIFTMINUS1"
                    enmHistoryStopsInterval = stop_reason_history_alternative_interval.shift_minus_one
                    ShowHistoricalStops()
            End Select
        Catch ex As Exception
            logg("Errors occurred in ucStopReason - wubpHistoryCancelButtonPanel_ButtonClick, message : " & ex.Message)
        End Try
    End Sub

End Class
