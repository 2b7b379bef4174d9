' Periodically reloads a device list from a JSON file and, for each device, downloads matching
' remote files into that device's local folder, deleting the remote copies afterwards. DoWork
' drives each cycle. getDevices refreshes the shared lstDevices at most once per interval, then
' DownloadFilesForDevice walks every listed device. Each remote name passes IsInsideFolder before
' it is saved. Errors are logged and swallowed, so a failed cycle does not stop later ones.
Imports Newtonsoft.Json

Public Class CADASFileModule
    Inherits CommunicationModule

    Private lstDevices As New List(Of Device)
    Private deviceSearchIntervalMinutes = 60
    Private lastDeviceSearch As Date
    Private deviceFileName As String = System.IO.Directory.GetCurrentDirectory() & System.IO.Path.DirectorySeparatorChar & "opc_connector" & System.IO.Path.DirectorySeparatorChar & "devices.json"

    Public Sub New()
        MyBase.New(1000)
        moduleName = "HTTPFileModule"
        loggFile = moduleName

        'Forces to read the devices at the start of the code
        lastDeviceSearch = Now.AddMinutes(-deviceSearchIntervalMinutes - 1)
    End Sub

    Protected Overrides Sub DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Try
            getDevices()

            If (lstDevices IsNot Nothing) Then
                For Each dev As Device In lstDevices
                    DownloadFilesForDevice(dev)
                Next
            End If
        Catch ex As Exception
            OnLoggValue("Exception in CADASFileModule - DoWork, message: " + ex.Message)
        End Try
    End Sub

    Private Sub getDevices()
        Dim fileContent As String

        Try
            ' Reloads only after the interval has elapsed. The constructor backdates
            ' lastDeviceSearch by interval plus one minute, so the first call always reloads.
            If Now.AddMinutes(-deviceSearchIntervalMinutes) >= lastDeviceSearch Then

                ' The list is cleared even when the file is missing, which leaves no devices until
                ' the next reload. An exception raised before lastDeviceSearch is updated leaves
                ' the old timestamp, so the next cycle retries at once.
                If lstDevices IsNot Nothing Then lstDevices.Clear()

                If My.Computer.FileSystem.FileExists(deviceFileName) Then
                    fileContent = My.Computer.FileSystem.ReadAllText(deviceFileName)

                    If Not String.IsNullOrEmpty(fileContent) Then
                        ' Deserialization can yield Nothing, which the null check in DoWork
                        ' tolerates.
                        lstDevices = JsonConvert.DeserializeObject(Of List(Of Device))(fileContent)

                        If (lstDevices IsNot Nothing) AndAlso (lstDevices.Count > 0) Then
                            OnLoggValue("Found " + lstDevices.Count.ToString + " devices: ")
                            For Each dev In lstDevices
                                OnLoggValue("Found device: " + dev.ToString)
                            Next
                        End If
                    End If
                Else
                    OnLoggValue("getDevices - file " + deviceFileName + " not found.")
                End If

                lastDeviceSearch = Now
            End If
        Catch ex As Exception
            OnLoggValue("Exception in getDevices, message: " + ex.Message)
        End Try
    End Sub

    Private Sub DownloadFilesForDevice(dev As Device)
        Try
            Dim availableFiles() As String = Nothing
            availableFiles = CADASRemoteFileManager.getAvailableFileNames(dev.IPAddress)

            If (availableFiles IsNot Nothing) Then
                For Each file In availableFiles
                    ' This is a substring match, so every file whose name contains RemoteFileName
                    ' is taken.
                    If file.Contains(dev.RemoteFileName) Then
                        If Not IsInsideFolder(dev.DownloadFolder, file) Then
                            OnLoggValue("Skipping file: " + file + " on device " + dev.IPAddress + ", it does not resolve inside the download folder.")
                            Continue For
                        End If

                        'file has the remote file name, download and save the file
                        OnLoggValue("Found file: " + file + " on device " + dev.IPAddress)

                        ' The remote file is deleted only when saveFile returns True, so a failed
                        ' save leaves it for a later cycle.
                        If CADASLocalFileManager.saveFile(CADASRemoteFileManager.getFile(dev.IPAddress, file), dev.DownloadFolder, file) Then
                            CADASRemoteFileManager.deleteFile(dev.IPAddress, file)
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            OnLoggValue("Exception in DownloadFilesForDevice, message: " + ex.Message)
        End Try
    End Sub

    Private Function IsInsideFolder(folder As String, fileName As String) As Boolean
        Try
            If String.IsNullOrEmpty(fileName) Then Return False
            ' Relative names resolve against the folder. Folder "C:\data" with "..\x.txt" gives
            ' "C:\x.txt", which fails the prefix test. An empty folder falls back to the current
            ' directory.
            Dim baseFull As String = System.IO.Path.GetFullPath(If(String.IsNullOrEmpty(folder), ".", folder))
            Dim targetFull As String = System.IO.Path.GetFullPath(System.IO.Path.Combine(baseFull, fileName))
            ' The appended separator stops "C:\database\f" from matching base "C:\data". Paths
            ' that GetFullPath rejects throw and return False.
            Dim prefix As String = baseFull.TrimEnd(System.IO.Path.DirectorySeparatorChar, System.IO.Path.AltDirectorySeparatorChar) & System.IO.Path.DirectorySeparatorChar
            Return targetFull.StartsWith(prefix, StringComparison.OrdinalIgnoreCase)
        Catch ex As Exception
            Return False
        End Try
    End Function


End Class
