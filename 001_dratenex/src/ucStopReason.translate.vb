' Sets the translated captions and the visibility of every button panel on the stop reason
' control, and handles clicks on the uncoded-stops close panel. TranslateForm goes through each
' panel's buttons and matches each button's Tag without regard to case. Any tag it does not list
' is hidden, so a new button needs its own case or it will vanish. The click handler reads the
' clicked button's tag. For the interval tags it sets enmUncodedStopsInterval first and then calls
' startDownloadUncodedStops, so the download uses the new interval. Both methods log exceptions
' and do not rethrow them.
Imports System.Windows.Forms
Imports dratenex.frmetouch
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraEditors.ButtonPanel
Imports WindowsUIButton = DevExpress.XtraBars.Docking2010.WindowsUIButton

Partial Public Class ucStopReason
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements IFont

    ''' <summary>
    ''' Translates the title first, then works through the panels in a fixed order. One Try wraps
    ''' the whole body, so an exception on any button stops all later panels from being translated,
    ''' and they keep their earlier captions and visibility.
    ''' </summary>
    Private Sub TranslateForm()
        Try
            translateTitle()

            For Each objButton As WindowsUIButton In wubpUncodedStopsButtonPanel.Buttons
                ' UCase makes the match case-insensitive, so a designer tag of "edit" or "Edit"
                ' still falls into the "EDIT" case.
                Select Case UCase(objButton.Tag)
                    Case "EDIT"
                        objButton.Caption = tlFensavo.Tl(506)
                        objButton.Visible = True

                    Case "EDITTEXT"
                        ' The edit-text button is hidden and gets no caption.
                        objButton.Visible = False

                    Case "ARROWUP"
                        ' The arrow buttons get captions even though they are hidden here, so they
                        ' already carry translated text if something makes them visible later.
                        objButton.Caption = tlFensavo.Tl(4133)
                        objButton.Visible = False

                    Case "ARROWDOWN"
                        objButton.Caption = tlFensavo.Tl(4134)
                        objButton.Visible = False

                    Case "HISTORY"
                        ' Only hides the button for users other than "qauser". For "qauser" the
                        ' visibility is left as it was, so the button shows only if it was already
                        ' visible. The caption is set in both cases.
                        If usFensavo.Username <> "qauser" Then
                            objButton.Visible = False
                        End If

                        objButton.Caption = tlFensavo.Tl(612)

                    ' Every tag not listed above is hidden, including buttons with an empty or
                    ' missing tag.
                    Case Else
                        objButton.Visible = False
                End Select
            Next

            ' Stop group panel, where "SELECT" is the only button this method makes visible for
            ' every user.
            For Each objButton As WindowsUIButton In wubpStopGroupButtonPanel.Buttons
                Select Case UCase(objButton.Tag)
                    Case "SELECT"
                        objButton.Caption = tlFensavo.Tl(172)
                        objButton.Visible = True

                    Case "HISTORY"
                        If usFensavo.Username <> "qauser" Then
                            objButton.Visible = False
                        End If

                        objButton.Caption = tlFensavo.Tl(612)

                    Case "HELPTEXT"
                        objButton.Visible = False

                    Case "ARROWUP"
                        objButton.Caption = tlFensavo.Tl(4133)
                        objButton.Visible = False

                    Case "ARROWDOWN"
                        objButton.Caption = tlFensavo.Tl(4134)
                        objButton.Visible = False

                    Case Else
                        objButton.Visible = False
                End Select
            Next

            ' Stop reason panel, where "SAVE" is the only button this method makes visible for
            ' every user. History, help text and the arrows follow the same rules as on the other
            ' panels.
            For Each objButton As WindowsUIButton In wubpStopReasonButtonPanel.Buttons
                Select Case UCase(objButton.Tag)
                    Case "SAVE"
                        objButton.Caption = tlFensavo.Tl(43)
                        objButton.Visible = True

                    Case "HISTORY"
                        If usFensavo.Username <> "qauser" Then
                            objButton.Visible = False
                        End If

                        objButton.Caption = tlFensavo.Tl(612)

                    Case "HELPTEXT"
                        objButton.Visible = False

                    Case "ARROWUP"
                        objButton.Caption = tlFensavo.Tl(4133)
                        objButton.Visible = False

                    Case "ARROWDOWN"
                        objButton.Caption = tlFensavo.Tl(4134)
                        objButton.Visible = False

                    Case Else
                        objButton.Visible = False
                End Select
            Next

            ' Close panel for uncoded stops. Its tags match the cases in
            ' WindowsUIButtonPanel1_Click, so a tag added here also needs a case there before the
            ' button does anything.
            For Each objButton As WindowsUIButton In wubpUncodedStopsButtonPanelClose.Buttons
                Select Case UCase(objButton.Tag)
                    Case "MAXIMIZE"
                        objButton.Caption = tlFensavo.Tl(1673)
                        objButton.Visible = True

                    Case "CLOSE"
                        objButton.Caption = tlFensavo.Tl(792)
                        objButton.Visible = True

                    Case "24H"
                        objButton.Caption = tlFensavo.Tl(448)
                        objButton.Visible = True

                    Case "SHIFT"
                        objButton.Caption = tlFensavo.Tl(245)
                        objButton.Visible = True

                    Case "SHIFTMINUS1"
                        objButton.Caption = tlFensavo.Tl(5794)
                        objButton.Visible = True

                    Case Else
                        objButton.Visible = False
                End Select
            Next

            ' Exit panel for the stop reason view, which shows only cancel and maximize.
            For Each objButton As WindowsUIButton In wubpStopReasonExitButtonPanel.Buttons
                Select Case UCase(objButton.Tag)
                    Case "CANCEL"
                        objButton.Caption = tlFensavo.Tl(484)
                        objButton.Visible = True

                    Case "MAXIMIZE"
                        objButton.Caption = tlFensavo.Tl(1673)
                        objButton.Visible = True

                    Case Else
                        objButton.Visible = False
                End Select
            Next

            ' Cancel panel for the stop group view, which shows the same two buttons as the stop
            ' reason exit panel.
            For Each objButton As WindowsUIButton In wubpStopGroupCancelButtonPanel.Buttons
                Select Case UCase(objButton.Tag)
                    Case "MAXIMIZE"
                        objButton.Caption = tlFensavo.Tl(1673)
                        objButton.Visible = True

                    Case "CANCEL"
                        objButton.Caption = tlFensavo.Tl(484)
                        objButton.Visible = True

                    Case Else
                        objButton.Visible = False
                End Select
            Next

            ' Uses the same tags and rules as the uncoded-stops button panel, so a change to one
            ' panel usually belongs in both.
            For Each objButton As WindowsUIButton In wubpHistoryButtonPanel.Buttons
                Select Case UCase(objButton.Tag)
                    Case "EDIT"
                        objButton.Caption = tlFensavo.Tl(506)
                        objButton.Visible = True

                    Case "EDITTEXT"
                        objButton.Visible = False

                    Case "ARROWUP"
                        objButton.Caption = tlFensavo.Tl(4133)
                        objButton.Visible = False

                    Case "ARROWDOWN"
                        objButton.Caption = tlFensavo.Tl(4134)
                        objButton.Visible = False

                    Case "HISTORY"
                        If usFensavo.Username <> "qauser" Then
                            objButton.Visible = False
                        End If

                        objButton.Caption = tlFensavo.Tl(612)

                    Case Else
                        objButton.Visible = False
                End Select
            Next

            ' Uses the same tags as the uncoded-stops close panel. The click handler shown below,
            ' however, is wired only to wubpUncodedStopsButtonPanelClose.
            For Each objButton As WindowsUIButton In wubpHistoryCancelButtonPanel.Buttons
                Select Case UCase(objButton.Tag)
                    Case "MAXIMIZE"
                        objButton.Caption = tlFensavo.Tl(1673)
                        objButton.Visible = True

                    Case "CLOSE"
                        objButton.Caption = tlFensavo.Tl(792)
                        objButton.Visible = True

                    Case "24H"
                        objButton.Caption = tlFensavo.Tl(448)
                        objButton.Visible = True

                    Case "SHIFT"
                        objButton.Caption = tlFensavo.Tl(245)
                        objButton.Visible = True

                    Case "SHIFTMINUS1"
                        objButton.Caption = tlFensavo.Tl(5794)
                        objButton.Visible = True

                    Case Else
                        objButton.Visible = False
                End Select
            Next
        Catch ex As Exception
            ' Only the message is logged, and the control stays usable with whichever captions
            ' were set before the failure.
            logg("exception in ucStopReaosn - TranslateForm, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Dispatches on the clicked button's tag. The three interval cases differ only in the value
    ''' they store before the same download call.
    ''' </summary>
    Private Sub WindowsUIButtonPanel1_Click(sender As Object, e As ButtonEventArgs) Handles wubpUncodedStopsButtonPanelClose.ButtonClick
        Try
            ' TryCast gives Nothing when the tag is not a String. Such a click matches no case and
            ' does nothing.
            Dim strTag As String = UCase(TryCast(CType(e.Button, IBaseButton).Properties.Tag, String))

            Select Case strTag
                Case "CLOSE"
                    ' Closes the form that hosts this control, not just the control itself.
                    ParentForm.Close()

                Case "MAXIMIZE"
                    MaximizeWindow()

                Case "24H"
                    ' The interval must be assigned before startDownloadUncodedStops runs so the
                    ' download picks it up. For example, clicking "SHIFT" stores shift and then
                    ' starts a download for that interval.
                    enmUncodedStopsInterval = stop_reason_history_alternative_interval.twentyfour_hours
                    startDownloadUncodedStops()

                Case "SHIFT"
                    enmUncodedStopsInterval = stop_reason_history_alternative_interval.shift
                    startDownloadUncodedStops()

                Case "SHIFTMINUS1"
                    enmUncodedStopsInterval = stop_reason_history_alternative_interval.shift_minus_one
                    startDownloadUncodedStops()
            End Select
        Catch ex As Exception
            logg("exception in ucStopReaosn - WindowsUIButtonPanel1_Click, message: " & ex.Message)
        End Try
    End Sub

End Class
