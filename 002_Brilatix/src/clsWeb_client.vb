Imports System.Net

' Downloads a file asynchronously (System.Net.WebClient does the work) and keeps the progress
' that Form1's timer reads: file_size, received_file_size and percent_complete.
' percent_complete reaches 100 only when the file is written completely.
Public Class clsWeb_client
    Inherits WebClient

    Public Property file_size As Long
    Public Property received_file_size As Long
    Public Property percent_complete As Integer

    Private Sub clsWeb_client_DownloadProgressChanged(sender As Object, e As DownloadProgressChangedEventArgs) Handles Me.DownloadProgressChanged
        file_size = e.TotalBytesToReceive
        received_file_size = e.BytesReceived
        percent_complete = Math.Min(e.ProgressPercentage, 99)
    End Sub

    Private Sub clsWeb_client_DownloadFileCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs) Handles Me.DownloadFileCompleted
        If e.Error Is Nothing AndAlso Not e.Cancelled Then
            percent_complete = 100
        End If
    End Sub
End Class
