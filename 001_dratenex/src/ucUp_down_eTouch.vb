''' <summary>
''' Turns two picture boxes into an up/down control that raises up_clicked or down_clicked. A click
''' raises its event once. MouseDown sets a pressed flag that the tmrScroll tick checks to raise the
''' event again and again. MouseUp clears that flag and restores the starting interval, so the
''' repeats speed up only within a single hold.
''' </summary>
Public Class ucUp_down_eTouch
    Public Event up_clicked()
    Public Event down_clicked()

    Private bolUp_pressed As Boolean = False
    Private bolDown_pressed As Boolean = False

    ''' <summary>
    ''' Starting repeat period in milliseconds. Each repeating tick takes 40 off while the period is
    ''' above 100, so 700 falls to 100 after 15 ticks and stays there.
    ''' </summary>
    Private intScroll_interval As Integer = 700

    Private Sub pbUp_Click(sender As Object, e As EventArgs) Handles pbUp.Click
        bolUp_pressed = True
        RaiseEvent up_clicked()
    End Sub

    Private Sub pbUp_MouseDown(sender As Object, e As MouseEventArgs) Handles pbUp.MouseDown
        bolUp_pressed = True
    End Sub

    Private Sub pbUp_MouseUp(sender As Object, e As MouseEventArgs) Handles pbUp.MouseUp
        bolUp_pressed = False
        ' Restoring the period here makes the next hold start at the slow rate again.
        tmrScroll.Interval = intScroll_interval
    End Sub

    Private Sub pbDown_Click(sender As Object, e As EventArgs) Handles pbDown.Click
        bolDown_pressed = True
        RaiseEvent down_clicked()
    End Sub

    Private Sub pbDown_MouseDown(sender As Object, e As MouseEventArgs) Handles pbDown.MouseDown
        bolDown_pressed = True
    End Sub

    Private Sub pbDown_MouseUp(sender As Object, e As MouseEventArgs) Handles pbDown.MouseUp
        bolDown_pressed = False
        tmrScroll.Interval = intScroll_interval
    End Sub

    Private Sub tmrScroll_Tick(sender As Object, e As EventArgs) Handles tmrScroll.Tick
        Try
            If bolUp_pressed Then
                ' Clearing the other flag means only one direction fires per tick, and up wins
                ' when both flags are set.
                bolDown_pressed = False
                RaiseEvent up_clicked()
                If tmrScroll.Interval > 100 Then
                    tmrScroll.Interval = tmrScroll.Interval - 40
                End If
            End If

            If bolDown_pressed Then
                bolUp_pressed = False
                RaiseEvent down_clicked()
                If tmrScroll.Interval > 100 Then
                    tmrScroll.Interval = tmrScroll.Interval - 40
                End If
            End If
        Catch ex As Exception
            ' On any failure, both flags and the period go back to their starting values, so the
            ' repeating stops until the next press.
            bolUp_pressed = False
            bolDown_pressed = False
            tmrScroll.Interval = intScroll_interval
            logg("Exception in ucUp_down_eTouch - tmrScroll_Tick, message: " & ex.Message)
        End Try
    End Sub
End Class
