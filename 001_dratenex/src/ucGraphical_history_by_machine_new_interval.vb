''' <summary>
''' Lets the user pick a From/To time range, rejects ranges that are reversed or span more than two
''' calendar days with a timed message, and otherwise closes the hosting form. Callers read
''' pdtFrom_time and pdtTo_time after the form closes.
''' </summary>
Public Class ucGraphical_history_by_machine_new_interval
    Public pdtFrom_time As Date
    Public pdtTo_time As Date
    Public Sub New(Optional ByVal dtFrom_time As Date = Nothing, Optional ByVal dtTo_time As Date = Nothing)
        InitializeComponent()
        pdtFrom_time = dtFrom_time
        pdtTo_time = dtTo_time
        ' A missing time (the Date default) starts the picker at the current time, while the
        ' public field keeps the default.
        dtFrom.Time = IIf(dtFrom_time <> Nothing, dtFrom_time, Now)
        dtTo.Time = IIf(dtTo_time <> Nothing, dtTo_time, Now)

        translate_form()
    End Sub

    Private Sub translate_form()
        Try
            ' Any translation failure is swallowed, so the designer texts stay.
            lblHeader.Text = tlFensavo.Tl(5470)
            btnCancel.Text = tlFensavo.Tl(484)
            btnAccept_new_interval.Text = tlFensavo.Tl(1514)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAccept_new_interval_Click(sender As Object, e As EventArgs) Handles btnAccept_new_interval.Click
        Try
            If dtFrom.Time > dtTo.Time Then
                show_three_second_message(tlFensavo.Tl(5467), Me.ParentForm, Nothing, 3)
                Exit Sub
            End If

            ' DateDiff by Day counts midnights crossed, not 24-hour spans: day 1 23:00 to day 4
            ' 01:00 gives 3 and is rejected, while day 1 00:00 to day 3 23:59 gives 2 and passes.
            If DateDiff(DateInterval.Day, dtFrom.Time, dtTo.Time) > 2 Then
                show_three_second_message(tlFensavo.Tl(5468), Me.ParentForm, Nothing, 3)
                Exit Sub
            End If

            If Not IsDate(dtFrom.Time) Or Not IsDate(dtTo.Time) Then
                show_three_second_message(tlFensavo.Tl(5468), Me.ParentForm, Nothing, 3)
                Exit Sub
            End If

            close_main_form()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.ParentForm.Close()
    End Sub

    ''' <summary>
    ''' Accept copies the editor times here before closing. Cancel closes without them, so callers
    ''' get back the times they gave.
    ''' </summary>
    Private Sub close_main_form()
        pdtFrom_time = dtFrom.Time
        pdtTo_time = dtTo.Time
        Me.ParentForm.Close()
    End Sub
End Class
