''' <summary>
''' Records which device IP address and remote file name to fetch and the local download folder;
''' ToString joins all three into one labelled line.
''' </summary>
Public Class Device
    Public RemoteFileName As String
    Public IPAddress As String
    Public DownloadFolder As String

    Public Overrides Function ToString() As String
        Return "RemoteFileName: " & RemoteFileName & ", IPAddress: " & IPAddress & ", DownloadFolder: " & DownloadFolder
    End Function
End Class
