' Handles clicks on the stop-reason control's button panels. Each handler upper-cases the clicked
' button's Tag, dispatches to a routine, and logs any exception instead of raising it. The arrow
' buttons page the uncoded-stops, stop-group and stop-reason grids by moving focus relative to the
' first row on screen. The cancel buttons either step back to an earlier tab or close the parent
' form, depending on stopReasonFunction and bolViewStopGroup. The maximize button toggles the
' parent form's window state and re-captions the maximize button on four panels so they stay in
' step.
Imports DevExpress.XtraBars.Docking2010


Partial Public Class ucStopReason
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements IFont

    ''' <summary>
    ''' Any state other than Normal, including Minimized, goes to Normal, and Normal goes to
    ''' Maximized. ParentForm must be set, or the exception escapes, since this routine has no Try.
    ''' </summary>
    Private Sub MaximizeWindow()

        If Me.ParentForm.WindowState <> FormWindowState.Normal Then
            Me.ParentForm.WindowState = FormWindowState.Normal

            ' Only buttons tagged "MAXIMIZE" are touched; other buttons fall through the Select
            ' Case unchanged. The same caption is written on all four panels so whichever tab is
            ' shown next matches the window state.
            For Each button As WindowsUIButton In wubpUncodedStopsButtonPanelClose.Buttons
                With button
                    ' UCase makes the tag match case-insensitive, so "Maximize" and "maximize"
                    ' both qualify.
                    Select Case UCase(.Tag)
                        Case "MAXIMIZE" : .Caption = tlFensavo.Tl(1673)
                    End Select
                End With
            Next

            For Each button As WindowsUIButton In wubpStopReasonExitButtonPanel.Buttons
                With button
                    Select Case UCase(.Tag)
                        Case "MAXIMIZE" : .Caption = tlFensavo.Tl(1673)
                    End Select
                End With
            Next

            For Each button As WindowsUIButton In wubpStopGroupCancelButtonPanel.Buttons
                With button
                    Select Case UCase(.Tag)
                        Case "MAXIMIZE" : .Caption = tlFensavo.Tl(1673)

                    End Select
                End With
            Next

            For Each button As WindowsUIButton In wubpHistoryCancelButtonPanel.Buttons
                With button
                    Select Case UCase(.Tag)
                        Case "MAXIMIZE" : .Caption = tlFensavo.Tl(1673)

                    End Select
                End With
            Next



        Else
            ' The maximized branch mirrors the restore branch but takes its caption from Tl(1092)
            ' instead of Tl(1673).
            Me.ParentForm.WindowState = FormWindowState.Maximized

            For Each button As WindowsUIButton In wubpUncodedStopsButtonPanelClose.Buttons
                With button
                    Select Case UCase(.Tag)
                        Case "MAXIMIZE" : .Caption = tlFensavo.Tl(1092)

                    End Select

                End With
            Next

            For Each button As WindowsUIButton In wubpStopReasonExitButtonPanel.Buttons
                With button
                    Select Case UCase(.Tag)
                        Case "MAXIMIZE" : .Caption = tlFensavo.Tl(1092)

                    End Select
                End With
            Next

            For Each button As WindowsUIButton In wubpStopGroupCancelButtonPanel.Buttons
                With button
                    Select Case UCase(.Tag)
                        Case "MAXIMIZE" : .Caption = tlFensavo.Tl(1092)

                    End Select
                End With
            Next

            For Each button As WindowsUIButton In wubpHistoryCancelButtonPanel.Buttons
                With button
                    Select Case UCase(.Tag)
                        Case "MAXIMIZE" : .Caption = tlFensavo.Tl(1092)

                    End Select
                End With
            Next

        End If
    End Sub
    ''' <summary>
    ''' For HISTORY, ShowHistoricalStops runs before SelectHistoricalStop, and the other panels keep
    ''' that same order.
    ''' </summary>
    Private Sub wubpUncodedStopsButtonPanel_ButtonClick(sender As Object, e As ButtonEventArgs) Handles wubpUncodedStopsButtonPanel.ButtonClick
        Try
            Select Case UCase(e.Button.Properties.Tag)
                Case "EDIT" : EditSelectedStopReason()
                Case "EDITTEXT" : EditSelectedStopText()
                Case "ARROWUP" : UncodedStopsArrowUp()
                Case "ARROWDOWN" : UncodedStopsArrowDown()
                Case "HISTORY" : ShowHistoricalStops()
                    SelectHistoricalStop()

            End Select
        Catch ex As Exception
            ' The same log text is used by several panel handlers, so an entry alone does not tell
            ' which panel raised it.
            logg("Errors occurred in wubpButtonPanel_Click, message : " & ex.Message)
        End Try
    End Sub

    Private Sub UncodedStopsArrowUp()
        Try
            With gvUncodedStops
                ' Focuses the row just above the first visible row, so the grid scrolls back by
                ' one row. For example, with rows 10 to 19 on screen, focus goes to 10 - 1 = 9. An
                ' empty grid has no RowsInfo(0); the resulting exception is caught and logged.
                .FocusedRowHandle = .GetViewInfo.RowsInfo(0).RowHandle - 1
            End With
        Catch ex As Exception
            logg("Exception in ucStopReason - UncodedStopsArrowUp, message: " & ex.Message)
        End Try


    End Sub

    Private Sub UncodedStopsArrowDown()
        Try
            With gvUncodedStops
                ' Focuses the last visible row, taken as the first visible handle plus the visible
                ' count minus one. For example, with rows 10 to 19 shown (count 10), focus goes to
                ' 10 + (10 - 1) = 19. This assumes visible handles run consecutively from the
                ' first one.
                .FocusedRowHandle = .GetViewInfo.RowsInfo(0).RowHandle + (.GetViewInfo.RowsInfo.Count - 1)
            End With
        Catch ex As Exception
            logg("Exception in ucStopReason - UncodedStopsArrowUp, message: " & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Stop-group panel: SELECT goes through SelectStopGroup, and the arrows page gvStopGroup.
    ''' </summary>
    Private Sub wubpStopGroupButtonPanel_ButtonClick(sender As Object, e As ButtonEventArgs) Handles wubpStopGroupButtonPanel.ButtonClick
        Try
            Select Case UCase(e.Button.Properties.Tag)
                Case "SELECT" : SelectStopGroup()
                Case "HISTORY" : ShowHistoricalStops()

                    SelectHistoricalStop()

                Case "HELPTEXT"
                Case "ARROWUP" : StopGroupArrowUp()
                Case "ARROWDOWN" : StopGroupArrowDown()
            End Select
        Catch ex As Exception
            logg("Errors occurred in wubpButtonPanel_Click, message : " & ex.Message)
        End Try
    End Sub
    Private Sub StopGroupArrowUp()
        Try
            With gvStopGroup
                ' Same paging rule as the uncoded-stops grid, applied to gvStopGroup.
                .FocusedRowHandle = .GetViewInfo.RowsInfo(0).RowHandle - 1
            End With
        Catch ex As Exception
            logg("Exception in ucStopReason - UncodedStopsArrowUp, message: " & ex.Message)
        End Try

    End Sub

    Private Sub StopGroupArrowDown()
        Try
            With gvStopGroup
                ' Same last-visible-row calculation as for the uncoded stops, applied to
                ' gvStopGroup.
                .FocusedRowHandle = .GetViewInfo.RowsInfo(0).RowHandle + (.GetViewInfo.RowsInfo.Count - 1)
            End With
        Catch ex As Exception
            logg("Exception in ucStopReason - UncodedStopsArrowUp, message: " & ex.Message)
        End Try


    End Sub
    ''' <summary>
    ''' Cancel on the stop-group tab. In Code mode it returns to the uncoded-stops tab; in either
    ''' edit mode it closes the hosting form. Any other stopReasonFunction value leaves everything
    ''' as it is.
    ''' </summary>
    Private Sub wubpStopGroupCancelButtonPanel_ButtonClick(sender As Object, e As ButtonEventArgs) Handles wubpStopGroupCancelButtonPanel.ButtonClick
        Try
            Select Case UCase(e.Button.Properties.Tag)
                Case "CANCEL"
                    Select Case stopReasonFunction
                        Case enmStopReasonFunction.Code : tabStopReason.SelectedTabPage = tabpUncodedStops
                            ' Clearing the selection means the user starts from an unselected list
                            ' after backing out.
                            gvUncodedStops.ClearSelection()
                            translateTitle()
                        Case enmStopReasonFunction.EditText, enmStopReasonFunction.EditStopReason
                            Me.ParentForm.Close()

                    End Select

                Case "MAXIMIZE" : MaximizeWindow()

            End Select
        Catch ex As Exception
            logg("Errors occurred in wubpButtonPanel_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' SAVE calls SelectStopReason before CodeStop; CodeStop runs only if SelectStopReason returns
    ''' without throwing, because an exception jumps straight to the log.
    ''' </summary>
    Private Sub wubpStopReasonButtonPanel_ButtonClick(sender As Object, e As ButtonEventArgs) Handles wubpStopReasonButtonPanel.ButtonClick
        Try
            Select Case UCase(e.Button.Properties.Tag)
                Case "SAVE" : SelectStopReason()
                    CodeStop()

                Case "HISTORY" : ShowHistoricalStops()

                    SelectHistoricalStop()

                Case "HELPTEXT"
                Case "ARROWUP" : StopReasonArrowUp()
                Case "ARROWDOWN" : StopReasonArrowDown()
            End Select
        Catch ex As Exception
            logg("Errors occurred in wubpButtonPanel_Click, message : " & ex.Message)
        End Try
    End Sub

    Private Sub StopReasonArrowUp()
        Try
            With gvStopReason
                ' Same one-row-up paging as the other grids, applied to gvStopReason.
                .FocusedRowHandle = .GetViewInfo.RowsInfo(0).RowHandle - 1
            End With
        Catch ex As Exception
            logg("Exception in ucStopReason - UncodedStopsArrowUp, message: " & ex.Message)
        End Try


    End Sub
    Private Sub StopReasonArrowDown()
        Try
            With gvStopReason
                ' Same last-visible-row focus, applied to gvStopReason; for example, rows 0 to 7
                ' shown gives 0 + (8 - 1) = 7.
                .FocusedRowHandle = .GetViewInfo.RowsInfo(0).RowHandle + (.GetViewInfo.RowsInfo.Count - 1)
            End With
        Catch ex As Exception
            logg("Exception in ucStopReason - UncodedStopsArrowUp, message: " & ex.Message)
        End Try


    End Sub
    ''' <summary>
    ''' Cancel on the stop-reason tab goes back one step. With bolViewStopGroup set, it returns to
    ''' the stop-group tab in every mode. Without it, Code mode returns to the uncoded stops and the
    ''' edit modes close the form.
    ''' </summary>
    Private Sub wubpStopReasonExitButtonPanel_ButtonClick(sender As Object, e As ButtonEventArgs) Handles wubpStopReasonExitButtonPanel.ButtonClick
        Try
            Select Case UCase(e.Button.Properties.Tag)
                Case "CANCEL"
                    Select Case stopReasonFunction
                        Case enmStopReasonFunction.Code
                            If bolViewStopGroup Then
                                tabStopReason.SelectedTabPage = tabpStopGroup
                                ' translateTitle follows every tab switch in these handlers, so
                                ' the title is refreshed after the page changes.
                                translateTitle()

                            Else
                                tabStopReason.SelectedTabPage = tabpUncodedStops
                                translateTitle()
                                gvUncodedStops.ClearSelection()
                            End If

                        Case enmStopReasonFunction.EditStopReason, enmStopReasonFunction.EditText
                            If bolViewStopGroup Then
                                tabStopReason.SelectedTabPage = tabpStopGroup
                                translateTitle()
                                gvUncodedStops.ClearSelection()
                            Else
                                ' In edit mode without a stop-group tab there is no earlier page,
                                ' so cancel closes the parent form outright.
                                Me.ParentForm.Close()
                            End If

                    End Select
                ' The exit panel and the stop-group cancel panel both route MAXIMIZE to the same
                ' toggle.
                Case "MAXIMIZE" : MaximizeWindow()

            End Select
        Catch ex As Exception
            logg("Errors occurred in wubpButtonPanel_Click, message : " & ex.Message)
        End Try
    End Sub


End Class
