''' <summary>
''' Mirrors a set of server-held files into a SynchronizedFiles folder under the working directory.
''' The constructor starts a Windows Forms timer and a BackgroundWorker, and on each tick the timer
''' restarts the worker unless it is still busy. Each pass compares a name-to-hash map of the local
''' files with a name-to-record-and-hash map from the server. It deletes local files that are absent
''' on the server or whose hash differs, downloads missing or changed files by record number, and
''' then raises FilesSynchronized. syncAllImages chooses which server file set is mirrored, and
''' RecordNoToFileName exposes the record-number-to-path map built during each pass.
''' </summary>
Public Class clsSyncFilesToApplication

    ''' <summary>
    ''' The path is fixed from the working directory when the instance is created and ends with a
    ''' separator, so file names are appended directly and IsInsideFileLocation can compare
    ''' prefixes.
    ''' </summary>
    Private fileLocation As String = System.IO.Directory.GetCurrentDirectory() & System.IO.Path.DirectorySeparatorChar & "SynchronizedFiles" & System.IO.Path.DirectorySeparatorChar
    Friend WithEvents tmrSyncDBFiles As System.Windows.Forms.Timer
    Friend WithEvents bgwSyncDBFiles As System.ComponentModel.BackgroundWorker
    Private bolSyncAllImages As Boolean = False

    ''' <summary>
    ''' Holds full local paths. It is cleared only when syncAllImages is true, so in the other mode
    ''' entries from earlier passes remain.
    ''' </summary>
    Private dictRecordNoToFileName As New Dictionary(Of Integer, String)

    Public Event FilesSynchronized()

#Region "properties"
    Public Property syncAllImages As Boolean
        Get
            Return bolSyncAllImages
        End Get
        Set(ByVal value As Boolean)
            bolSyncAllImages = value
        End Set
    End Property
    'record_no to filename
    Public ReadOnly Property RecordNoToFileName As Dictionary(Of Integer, String)
        Get
            Return dictRecordNoToFileName
        End Get
    End Property
#End Region

    Public Sub New()
        Try
            'Create timer
            tmrSyncDBFiles = New System.Windows.Forms.Timer
            ' The first tick comes after 10000 ms. The first worker pass raises the interval to
            ' 600000, so later passes run every ten minutes.
            tmrSyncDBFiles.Interval = 10000
            tmrSyncDBFiles.Start()

            'Create background worker
            bgwSyncDBFiles = New System.ComponentModel.BackgroundWorker
            bgwSyncDBFiles.RunWorkerAsync()

            If Not System.IO.Directory.Exists(fileLocation) Then
                System.IO.Directory.CreateDirectory(fileLocation)
            End If
        Catch ex As Exception
            logg("Exception in clsSyncFilesToApplication - New, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    Private Sub tmrSyncDBFilesTick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrSyncDBFiles.Tick
        Try
            ' Skipping the tick while a pass runs avoids RunWorkerAsync throwing on a busy worker,
            ' and the next tick tries again.
            If bgwSyncDBFiles.IsBusy Then
                Exit Sub
            End If
            bgwSyncDBFiles.RunWorkerAsync()
        Catch ex As Exception
            logg("Exception in clsSyncFilesToApplication - tmrSync_db_files_Tick, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub bgwSyncDBFilesDoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwSyncDBFiles.DoWork
        Try
            tmrSyncDBFiles.Interval = 600000
            Dim dictHash As Dictionary(Of String, String) = createHashDictionary()
            Dim dictSyncedHash As Dictionary(Of String, TextToID) = createSynchedHaseDictionary()
            Dim listFilesThatHasToBeDownloaded As New List(Of Integer)
            ' Example: a.png with the same hash on both sides is dropped from dictHash and kept.
            ' b.png with different hashes stays in dictHash and is queued. d.png, found only on
            ' the server, is queued. c.png, found only locally, stays in dictHash. The next loop
            ' deletes b.png and c.png, and then b.png and d.png are downloaded.
            For Each kvp As KeyValuePair(Of String, TextToID) In dictSyncedHash
                If dictHash.ContainsKey(kvp.Key) Then
                    If dictHash(kvp.Key) = kvp.Value.text Then
                        dictHash.Remove(kvp.Key)
                    Else
                        listFilesThatHasToBeDownloaded.Add(kvp.Value.ID)
                    End If
                Else
                    listFilesThatHasToBeDownloaded.Add(kvp.Value.ID)
                End If
            Next
            'dictHash contain all the files that does not exist in the data
            'dictHash should also include all the files that has been changed
            For Each kvp As KeyValuePair(Of String, String) In dictHash
                Try
                    ' A failed delete is logged and does not stop the pass. A changed file that
                    ' could not be deleted is still overwritten when it is downloaded.
                    System.IO.File.Delete(fileLocation & kvp.Key)
                Catch ex As Exception
                    logg("failed to remove the file " & kvp.Key & " in clsSyncFilesToApplication bgwSyncDBFilesDoWork", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End Try
            Next
            'listFilesThatHasToBeDownloaded contains all the files that has to be downloaded
            If listFilesThatHasToBeDownloaded.Count > 0 Then
                ' Only the queued record numbers are fetched, so unchanged files are not
                ' transferred again.
                Dim data_result As System.Data.DataSet = objws.fensavo_get_files_by_list_of_record_no(StrCompany_id, StrCompany_key, listFilesThatHasToBeDownloaded.ToArray())
                If Not data_result Is Nothing AndAlso data_result.Tables.Count > 0 Then
                    For Each m As System.Data.DataRow In data_result.Tables("ListOfFiles").Rows
                        Try
                            ' The name is normalised the same way as in
                            ' createSynchedHaseDictionary: "/" and "." become "_" and then the
                            ' extension is appended. For example, "docs/plan.v2" with extension
                            ' pdf becomes "docs_plan_v2.pdf", which matches the server-side key on
                            ' the next pass.
                            Dim strName As String = m("name").ToString().Replace("/", "_")
                            If strName.EndsWith("." & m("file_extension")) Then
                                strName.Remove(strName.Length - ("." & m("file_extension")).ToString().Length)
                            End If
                            strName = strName.Replace(".", "_")
                            strName &= "." & m("file_extension")
                            If Not System.IO.Directory.Exists(fileLocation) Then
                                System.IO.Directory.CreateDirectory(fileLocation)
                            End If
                            ' A name that would resolve outside the folder is logged and skipped
                            ' instead of written.
                            If Not IsInsideFileLocation(fileLocation & strName) Then
                                logg("clsSyncFilesToApplication - bgwSyncDBFilesDoWork, the file name: " & strName & " does not resolve to a path inside " & fileLocation, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                Continue For
                            End If
                            System.IO.File.WriteAllBytes(fileLocation & strName, m("data"))
                        Catch ex As Exception
                            logg("Exception in clsSyncFilesToApplication - bgwSyncDBFilesDoWork, failed to download image, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        End Try
                    Next
                End If
            End If
        Catch ex As Exception
            logg("Exception in clsSyncFilesToApplication - bgwSyncDBFilesDoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' This is raised after every pass, even a failed one, on the worker's background thread
        ' rather than the UI thread, so handlers that touch controls need to marshal to the UI
        ' thread.
        RaiseEvent FilesSynchronized()
    End Sub

    Private Function createSynchedHaseDictionary() As Dictionary(Of String, TextToID)
        Dim dict As New Dictionary(Of String, TextToID)
        Try
            'Create dictionary
            Dim data_file_hash As System.Data.DataSet
            ' When syncAllImages is set, the image hash list is used and the record map starts
            ' afresh. Otherwise the synced-files list is used.
            If bolSyncAllImages Then
                dictRecordNoToFileName.Clear()
                data_file_hash = objws.fensavo_get_file_hash_for_images(StrCompany_id, StrCompany_key)
            Else
                data_file_hash = objws.fensavo_get_file_hash_for_synched_files(StrCompany_id, StrCompany_key, True)
            End If
            If Not data_file_hash Is Nothing AndAlso data_file_hash.Tables.Count > 0 Then
                For Each m As System.Data.DataRow In data_file_hash.Tables("synced_files_hash").Rows
                    Dim strFilename As String = m("name").ToString().Replace("/", "_").Replace(".", "_")
                    If Not strFilename.EndsWith("." & m("file_extension")) Then
                        strFilename &= "." & m("file_extension")
                    End If
                    ' When two server names normalise to the same file name, only the first is
                    ' tracked. Later ones are logged and never downloaded.
                    If Not dict.ContainsKey(strFilename) Then
                        dict.Add(strFilename, New TextToID(CInt(m("record_no")), CStr(m("hash"))))
                        Dim RecordNoKey As Integer = CInt(m("record_no"))
                        If dictRecordNoToFileName.ContainsKey(RecordNoKey) Then
                            dictRecordNoToFileName(RecordNoKey) = fileLocation & strFilename
                        Else
                            dictRecordNoToFileName.Add(RecordNoKey, fileLocation & strFilename)
                        End If
                    Else
                        logg("clsSyncFilesToApplication - createSynchedHaseDictionary, a file with the name: " & strFilename & " has already been added, can not add two files with the same name ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Exception in clsSyncFilesToApplication - createSynchedHaseDictionary, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' The rethrow aborts the whole pass in DoWork before any deletion. Without it, an
            ' empty server map would mark every local file for deletion.
            Throw
        End Try
        Return dict
    End Function

    Private Function createHashDictionary() As Dictionary(Of String, String)
        Dim dict As New Dictionary(Of String, String)
        Try
            'Create dictionary
            Dim di As New System.IO.DirectoryInfo(fileLocation)
            Dim strLocal_hash As String
            ' Files are keyed by name only. If reading or hashing one fails, the remaining files
            ' are skipped and the partial map is returned. Unlisted files are then not deleted,
            ' but they may be downloaded again.
            For Each a As System.IO.FileInfo In di.GetFiles()
                If Not dict.ContainsKey(a.Name) Then
                    strLocal_hash = ByteArrayToString(CalculateHash(My.Computer.FileSystem.ReadAllBytes(fileLocation & a.Name)))
                    dict.Add(a.Name, strLocal_hash)
                End If
            Next

        Catch ex As Exception
            logg("Exception in clsSyncFilesToApplication - createHashDictionary, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return dict
    End Function


    Private Function IsInsideFileLocation(ByVal strPath As String) As Boolean
        Dim strBase As String = System.IO.Path.GetFullPath(fileLocation)
        Dim strFull As String = System.IO.Path.GetFullPath(strPath)
        ' Because the base ends with a separator, a sibling folder such as SynchronizedFilesOld
        ' fails the prefix test, and the length check rejects the folder itself. Case is ignored.
        Return strFull.Length > strBase.Length AndAlso strFull.StartsWith(strBase, StringComparison.OrdinalIgnoreCase)
    End Function

    Public Sub stopSynchronizeing()
        ' Only the timer stops, and a pass that is already running still finishes.
        tmrSyncDBFiles.Stop()
    End Sub

    Public Sub Dispose()
        tmrSyncDBFiles.Dispose()
        bgwSyncDBFiles.Dispose()
    End Sub
End Class
