''' <summary>
''' Lets a host form react to this control's up, down, exit and details buttons, each click raising
''' its own parameterless event, while the control does no navigation itself.
''' </summary>
Public Class ucInternal_activities_no_input
    Event ExitPressed()
    Event UpPressed()
    Event DownPressed()
    Event DetailedInformationPressed()


    Private Sub btnUp_Click(sender As Object, e As EventArgs) Handles btnUp.Click
        RaiseEvent UpPressed()
    End Sub

    Private Sub btnDown_Click(sender As Object, e As EventArgs) Handles btnDown.Click
        RaiseEvent DownPressed()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        RaiseEvent ExitPressed()
    End Sub

    ''' <summary>
    ''' Captions are set at load, so they are in place before the control is first shown.
    ''' </summary>
    Private Sub ucInternal_activities_yes_no_pad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        translate_form()
    End Sub

    ''' <summary>
    ''' Only the exit and details captions come from tlFensavo.Tl; the up and down buttons keep
    ''' their designer text.
    ''' </summary>
    Private Sub translate_form()
        btnExit.Text = tlFensavo.Tl(428)
        btnDisplay_details.Text = tlFensavo.Tl(4163)
    End Sub

    Private Sub btnDisplay_details_Click(sender As Object, e As EventArgs) Handles btnDisplay_details.Click
        RaiseEvent DetailedInformationPressed()
    End Sub
End Class
