''' <summary>
''' User control whose two buttons only raise DeviationPressed or ExitPressed for the host to
''' handle; on load it sets their captions from tlFensavo.Tl.
''' </summary>
Public Class ucInternal_activities_client_pad


    ''' <summary>
    ''' If no handler is attached, pressing either button does nothing.
    ''' </summary>
    Public Event DeviationPressed()
    Public Event ExitPressed()

    Private Sub btnDeviation_Click(sender As Object, e As EventArgs) Handles btnDeviation.Click
        RaiseEvent DeviationPressed()
    End Sub


    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        RaiseEvent ExitPressed()
    End Sub


    Private Sub translate_form()

        btnDeviation.Text = tlFensavo.Tl(2267)

        btnExit.Text = tlFensavo.Tl(428)

    End Sub

    Private Sub ucInternal_activities_client_pad_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        translate_form()

    End Sub
End Class
