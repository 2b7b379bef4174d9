Imports System.Net

' Downloads a file asynchronously (System.Net.WebClient does the work) and keeps the progress
' that Form1's timer reads: file_size, received_file_size and percent_complete.
' percent_complete reaches 100 when the download ends, also on an error (which is logged), so
' Form1 goes on and starts the client already in the folder.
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
        If e.Error IsNot Nothing Then
            Form1.logg("Errors occurred in the download, message : " & e.Error.Message)
        End If
        If Not e.Cancelled Then
            percent_complete = 100
        End If
    End Sub
End Class
