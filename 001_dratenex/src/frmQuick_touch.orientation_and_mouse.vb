' Turns mouse or touch drags on the form and its stop-today group box into left or right page
' button clicks, and tracks whether the primary screen is landscape. Each MouseDown handler stores
' the screen cursor position in a shared field, and the matching MouseUp handler compares it with
' the release position, clicks the button for that direction, then clears both stored points. A
' helper formats a second count as zero-padded hours, minutes and optional seconds.
Partial Public Class frmQuick_touch
    Inherits System.Windows.Forms.Form

#Region " SmartPortalMainFunctions "
#Region " Declarations "

#End Region



    ''' <summary>
    ''' Splits the seconds into hours, minutes and seconds; for example, 3725 gives 1 hour, leaving
    ''' 125, then 2 minutes and 125 Mod 60 = 5 seconds, so the result is "01:02:05", or "01:02" in
    ''' HH:MM form.
    ''' </summary>
    Private Function time_format_stop_reason(ByVal intSeconds As Integer, Optional ByVal bolHH_MM_format As Boolean = False) As String

        'HH:MM:SS

        Dim strHours As String
        Dim strMinutes As String
        Dim strSeconds As String

        'HOUR HANDLING CODE
        strHours = Math.Floor(intSeconds / 3600)
        ' Removes the whole hours so the minute and second parts are taken only from the rest.
        intSeconds = intSeconds - (strHours * 3600)

        'MINUTE HANDLING CODE
        strMinutes = Math.Floor(intSeconds / 60)

        'SECOND HANDLING CODE
        strSeconds = intSeconds Mod 60

        'DIGIT HANDLING CODE

        If Len(strHours) = 1 Then
            ' Padding applies only to single-digit parts, so a count of 100 hours or more stays
            ' three digits wide.
            strHours = "0" & strHours
        End If

        If Len(strMinutes) = 1 Then
            strMinutes = "0" & strMinutes
        End If

        If Len(strSeconds) = 1 Then
            strSeconds = "0" & strSeconds
        End If

        If bolHH_MM_format = False Then
            Return strHours & ":" & strMinutes & ":" & strSeconds
        Else
            Return strHours & ":" & strMinutes
        End If

    End Function
    Private Sub pbQuick_touch_refresh_in_progress_Click(sender As Object, e As EventArgs) Handles pbQuick_touch_refresh_in_progress.Click

    End Sub

#Region " Screen orientation changed "

    ''' <summary>
    ''' A square screen counts as landscape, because only a height strictly greater than the width
    ''' sets portrait.
    ''' </summary>
    Private Sub orientation_changed(sender As Object, e As EventArgs)
        Dim Monitor As Rectangle
        Monitor = Screen.GetBounds(Screen.PrimaryScreen.Bounds)

        Try
            If Monitor.Height > Monitor.Width Then
                bolScreen_is_landscape = False
            Else
                bolScreen_is_landscape = True
            End If

            redraw_controls_after_orientation_change(bolScreen_is_landscape)

        Catch ex As Exception
            modShared.logg("Errors occurred in ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub redraw_controls_after_orientation_change(ByVal bolLandscape As Boolean)

        Try

        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region " gpbOrder_stop_today "


    Private Sub gpbOrder_stop_today_Click(sender As Object, e As EventArgs) Handles gpbOrder_stop_today.Click

    End Sub

    Private Sub gpbOrder_stop_today_Enter(sender As Object, e As EventArgs) Handles gpbOrder_stop_today.Enter

    End Sub

    Private Sub gpbOrder_stop_today_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles gpbOrder_stop_today.MouseDown
        ptMouse_down_left_right = MousePosition
    End Sub

    Private Sub gpbOrder_stop_today_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles gpbOrder_stop_today.MouseUp
        ptMouse_up_left_right = MousePosition
        ' The refresh runs before the direction check, so the appended length text goes after the
        ' label text that the refresh has just set.
        refresh_info()
        Try
            If IsNothing(ptMouse_down_left_right) = False And IsNothing(ptMouse_up_left_right) = False Then
                ' The test is strict, so a release at the same X as the press counts as left.
                If ptMouse_down_left_right.X < ptMouse_up_left_right.X Then
                    ' For company id 1001 only, the label also shows the direction and how far the
                    ' drag went in pixels.
                    If strCompany_id = "1001" Then lblInformation_last_refresh.Text = lblInformation_last_refresh.Text +
                       vbCrLf + "(Right, lenght : " + (ptMouse_up_left_right.X - ptMouse_down_left_right.X).ToString + " pixels)"
                    btnQuick_touch_right.PerformClick()
                Else
                    If strCompany_id = "1001" Then lblInformation_last_refresh.Text = lblInformation_last_refresh.Text +
                       vbCrLf + "(Left, lenght : " + (ptMouse_down_left_right.X - ptMouse_up_left_right.X).ToString + " pixels)"
                    btnQuick_touch_left.PerformClick()
                End If
            End If
        Catch ex As Exception
            modShared.logg("Errors occurred in gpbOrder_stop_today_MouseUp, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' Clears both stored points so the next gesture starts from new positions.
        ptMouse_up_left_right = Nothing
        ptMouse_down_left_right = Nothing

    End Sub
#End Region

#Region " frmQuick_touch "

    Private Sub frmQuick_touch_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        ptMouse_down_left_right = MousePosition
    End Sub

    Private Sub frmQuick_touch_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        ptMouse_up_left_right = MousePosition
        Try
            If IsNothing(ptMouse_down_left_right) = False And IsNothing(ptMouse_up_left_right) = False Then
                ' Drags of 100 pixels or less are ignored; for example, a press at X 300 and a
                ' release at X 450 moves 150 pixels and clicks right.
                If Math.Abs(ptMouse_up_left_right.X - ptMouse_down_left_right.X) > 100 Then
                    If ptMouse_down_left_right.X < ptMouse_up_left_right.X Then
                        btnQuick_touch_right.PerformClick()
                    Else
                        btnQuick_touch_left.PerformClick()
                    End If
                End If
            End If
        Catch ex As Exception
            modShared.logg("Errors occurred in frmQuick_touch_MouseUp, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ptMouse_up_left_right = Nothing
        ptMouse_down_left_right = Nothing
    End Sub


#End Region

#End Region

End Class
