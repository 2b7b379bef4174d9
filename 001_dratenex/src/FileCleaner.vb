' Deletes outdated files from folders under the working directory on a background thread. Clean
' starts the worker. Its DoWork handler first removes the named help file from each help language
' folder. It then removes every DLL matching Devexpress*.dll in the application and language
' folders whose product version is older than 20.2. A failed single delete is logged and skipped,
' while any other exception ends the run and is logged once.
Imports System.IO
Public Class FileCleaner

    Friend WithEvents bgwDelete As New System.ComponentModel.BackgroundWorker

    Private strMessage As String = ""
    Private intCurrent_major_version As Integer = 20
    Private intCurrent_minor_version As Integer = 2
    ''' <summary>
    ''' These paths are fixed when the object is created, so a later change of the working directory
    ''' does not change which folders are scanned.
    ''' </summary>
    Private lstDevexpress_folders() As String = {Directory.GetCurrentDirectory(), Directory.GetCurrentDirectory() + Path.DirectorySeparatorChar + "de", Directory.GetCurrentDirectory() + Path.DirectorySeparatorChar + "es", Directory.GetCurrentDirectory() + Path.DirectorySeparatorChar + "ja", Directory.GetCurrentDirectory() + Path.DirectorySeparatorChar + "ru", Directory.GetCurrentDirectory() + Path.DirectorySeparatorChar + "sv"}
    Private lstDocumentation_folders() As String = {Directory.GetCurrentDirectory() + Path.DirectorySeparatorChar + "help" + Path.DirectorySeparatorChar + "SWE", Directory.GetCurrentDirectory() + Path.DirectorySeparatorChar + "help" + Path.DirectorySeparatorChar + "ENG", Directory.GetCurrentDirectory() + Path.DirectorySeparatorChar + "help" + Path.DirectorySeparatorChar + "GER"}


    Public ReadOnly Property Message As String
        Get
            Return strMessage
        End Get
    End Property

    Public Sub Clean()
        ' RunWorkerAsync throws if the worker is still running, so a call made during a run is
        ' ignored instead. The method returns at once without waiting for the deletes.
        If Not bgwDelete.IsBusy Then bgwDelete.RunWorkerAsync()
    End Sub


    ''' <summary>
    ''' Runs on a thread-pool thread. Folders that do not exist are skipped rather than treated as
    ''' errors.
    ''' </summary>
    Private Sub bgwDelete_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwDelete.DoWork
        Try
            'delete help files
            For Each dir As String In Me.lstDocumentation_folders
                If My.Computer.FileSystem.DirectoryExists(dir) Then
                    'check for help files
                    For Each fi As String In Directory.GetFiles(dir, "fensavo_help.chm")
                        Try
                            My.Computer.FileSystem.DeleteFile(fi)
                            logg("Deleting file " + fi + ".", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        Catch ex As Exception
                            logg("Unable to delete file.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        End Try
                    Next
                End If
            Next
            For Each dir As String In Me.lstDevexpress_folders
                If My.Computer.FileSystem.DirectoryExists(dir) Then
                    For Each fi As String In Directory.GetFiles(dir, "Devexpress*.dll")
                        'delete file if old version is found
                        If (FileVersionInfo.GetVersionInfo(fi).ProductMajorPart < Me.intCurrent_major_version) Or (FileVersionInfo.GetVersionInfo(fi).ProductMajorPart = Me.intCurrent_major_version And FileVersionInfo.GetVersionInfo(fi).ProductMinorPart < Me.intCurrent_minor_version) Then
                            'old version. delete!
                            Try
                                My.Computer.FileSystem.DeleteFile(fi)
                                logg(fi + " is old version. Deleting file.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                            Catch ex As Exception
                                logg("Unable to delete file.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                            End Try

                        End If

                    Next
                End If
            Next

        Catch ex As Exception
            logg("Exception in FileCleaner - bgwDelete_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

End Class
