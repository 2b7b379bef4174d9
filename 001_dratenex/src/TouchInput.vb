''' <summary>
''' Shows a modal touch-mode form holding a date picker and returns the chosen date, or Nothing when
''' the picker was not confirmed.
''' </summary>
Public Class TouchInput
    Enum DatePrecision
        Day
        Hour
        Second
    End Enum

    Public Shared Function PromptDate(Optional start_time As Date = #12:00:00 AM#, Optional precision As DatePrecision = DatePrecision.Second) As Date
        Dim form = New frmEmpty_user_control_form
        Dim date_selection = New ucTouch_date_selection(start_time, precision)

        ' The minimum, maximum and current sizes all equal the picker's maximum plus 5 wide and 30
        ' high, so the window cannot be resized.
        form.MaximumSize = New Size(date_selection.MaximumSize.Width + 5, date_selection.MaximumSize.Height + 30)
        form.MinimumSize = New Size(date_selection.MaximumSize.Width + 5, date_selection.MaximumSize.Height + 30)
        form.Size = New Size(date_selection.MaximumSize.Width + 5, date_selection.MaximumSize.Height + 30)
        form.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.True
        form.Text = "Fensavo"

        date_selection.Dock = DockStyle.Fill
        form.Controls.Add(date_selection)
        date_selection.Visible = True
        Try
            form.ShowDialog()
            If date_selection.Ok Then
                Return date_selection.Value
            Else
                ' Nothing becomes the Date default, DateTime.MinValue, which callers must test for
                ' to detect a cancel.
                Return Nothing
            End If
        Finally
            ' The form is disposed on both return paths.
            form.Dispose()
        End Try
    End Function
End Class
