''' <summary>
''' Displays the latest scan passed in by the caller and raises ReturnToMainScreen when Home is
''' clicked.
''' </summary>
Public Class ucLandavia_receive
    Public Event ReturnToMainScreen()

    Private Sub btnHome_Click(sender As Object, e As EventArgs) Handles btnHome.Click
        RaiseEvent ReturnToMainScreen()
    End Sub

    Public Sub ScanOccurred(ByVal strValue As String)
        ' Each scan replaces the previous value shown.
        lblScan.Text = strValue
    End Sub
End Class
