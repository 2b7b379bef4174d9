''' <summary>
''' The chooser shown when neither a keyword nor a start file names a start mode. Each button's Tag
''' is the StrApp value that start_chosen_app matches.
''' </summary>
Public Class frmStart
    ''' <summary>
    ''' Stores the choice in both start files, so the next start opens it directly, then closes;
    ''' modStart starts the chosen mode after ShowDialog returns. If the files can't be written,
    ''' the mode still starts this time.
    ''' </summary>
    Private Sub btnStart_mode_Click(sender As Object, e As EventArgs) Handles _
        btnClient.Click, btnEtouch.Click, btnQuick_touch.Click, btnDashboard.Click, _
        btnKPI.Click, btnEx.Click, btnAttention.Click, btnInternal_activities.Click, _
        btnMaterial_weighing.Click, btnAssembly_instructor.Click, btnSF90_printout.Click, btnLandavia.Click, _
        btnScheduler.Click, btnOpc_connector.Click, btnServer_watch.Click, btnTiles.Click
        Try
            StrApp = CStr(CType(sender, Control).Tag)
            save_start_ini(StrApp)
        Catch ex As Exception
            logg("Exception in frmStart - btnStart_mode_Click, message: " & ex.Message)
        End Try
        Close()
    End Sub
End Class
