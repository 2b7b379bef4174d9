' Moves files between a local main folder and the database, mostly through the objws web service.
' The Folder setter adds a trailing separator and creates the directory, and the constructor goes
' through that setter, so the folder exists once an instance is built. Saving reads bytes from
' disk with load_generic_file_from_disk, hashes them and sends them to one of two service calls
' chosen by bolIs_generic. Loading returns the "data" column fetched by record number or by path.
' The database methods set objws.Timeout to 60000 and restore the previous value in Finally, and
' failures are logged instead of thrown.
Imports System.IO
Imports System.Web.Services.Protocols

Public Class File_Manager

    Private strMain_folder As String
    Public Property Folder As String
        Get
            Return strMain_folder
        End Get
        Set(value As String)
            strMain_folder = value
            ' The trailing separator lets other methods build paths by plain concatenation, e.g.
            ' "C:\docs" becomes "C:\docs\" and a file "a.pdf" joins to "C:\docs\a.pdf". Setting
            ' Nothing throws here, and the constructor does not catch it.
            If Not strMain_folder.EndsWith(System.IO.Path.DirectorySeparatorChar) Then strMain_folder &= System.IO.Path.DirectorySeparatorChar
            Directory.CreateDirectory(strMain_folder)
        End Set
    End Property

    Public Sub New(strMain_folder As String)
        Folder = strMain_folder
    End Sub

    ''' <summary>
    ''' Non-generic saves return the record_no from the service's dataset. Generic saves return 0
    ''' when the service replies "OK" and -1 otherwise. -1 also covers a Nothing file, an empty
    ''' name, an oversized file, an invalid dataset and any exception. intFile_ID, intCategory and
    ''' the sync flag reach only the generic call.
    ''' </summary>
    Public Function save_file_to_database(strFile_name As String, file As Byte(), file_path As String, Optional intFile_ID As Int32 = -1, Optional bolIs_generic As Boolean = False, Optional intCategory As Int32 = -1, Optional sync_file_to_application As Boolean = False) As Int32
        Dim oldTimeOut As Integer = objws.Timeout
        Try
            If Not file Is Nothing And Not String.IsNullOrEmpty(strFile_name) Then
                ' The limit is 100 * 1024 * 1024 = 104857600 bytes; a file of exactly that size is
                ' accepted.
                If file.Length <= 100 * 1024 * 1024 Then
                    objws.Timeout = 60000
                    ' The content hash is sent with the name and bytes; the text form comes from
                    ' ByteArrayToString.
                    Dim hashed_name As String = ByteArrayToString(CalculateHash(file))
                    logg("File_Manager - save_file_to_database. Hash: " & hashed_name & ", filename: " & strFile_name)
                    Dim ds As DataSet
                    If Not bolIs_generic Then
                        ' Only the file name part is sent here, e.g. "C:\in\a.pdf" becomes
                        ' "a.pdf". The generic call passes strFile_name unchanged.
                        ds = objws.fensavo_save_assembly_pdf_3_0_S(StrCompany_id, StrCompany_key, IO.Path.GetFileName(strFile_name), hashed_name, file, file_path)
                    Else
                        Return IIf(objws.fensavo_save_generic_file_to_db_16_1_108(StrCompany_id, StrCompany_key, strFile_name, hashed_name, file, file_path, intCategory, intFile_ID, sync_file_to_application) = "OK", 0, -1)
                    End If
                    If ds_is_valid(ds) Then Return ds.Tables(0).Rows(0)("record_no")
                Else
                    ' An oversized file shows a message box built from translated texts and the
                    ' 100 MB limit, then falls through to return -1.
                    MsgBox(strFile_name & " " & tlFensavo.Tl(2414) & ". " & tlFensavo.Tl(2415) & " 100 MB.")
                End If

            End If

        Catch ex As Exception
            logg("Exception in File_Manager - save_file_to_database(strFile_name, file), message: " & ex.Message)
        Finally
            objws.Timeout = oldTimeOut
        End Try
        Return -1
    End Function

    ''' <summary>
    ''' strFile_name is a full path that is read from disk. Because VB treats "" = Nothing as True,
    ''' an empty strFile_path also falls back to the main folder as the stored path.
    ''' </summary>
    Public Function save_file_to_database(strFile_name As String, Optional strFile_path As String = Nothing) As Int32
        Try
            If My.Computer.FileSystem.FileExists(strFile_name) Then
                Dim file As Byte() = load_generic_file_from_disk(strFile_name)
                Return save_file_to_database(strFile_name, file, IIf(strFile_path = Nothing, strMain_folder, strFile_path))
            End If
        Catch ex As Exception
            logg("Exception in File_Manager - save_file_to_database(strFileName), message: " & ex.Message)
        End Try
        Return -1
    End Function

    ''' <summary>
    ''' Fetches by record number through a JSON get_assembly request rather than a direct objws
    ''' call, though the timeout is still raised and restored.
    ''' </summary>
    Public Function load_file_from_database(record_no As Integer) As Byte()
        Dim oldTimeOut As Integer = objws.Timeout
        Try
            objws.Timeout = 60000

            Dim sendData As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_assembly)
            Dim retData As FensavoReturnData = New FensavoReturnData
            Dim ds As DataSet = New DataSet
            sendData.AddValue("record_no", record_no)
            ds = sendData.Execute().GetReturnValue()

            If ds_is_valid(ds) Then Return ds.Tables(0).Rows(0)("data")
        Catch ex As Exception
            logg("Exception in File_Manager - load_file_from_database, message: " & ex.Message)
        Finally
            objws.Timeout = oldTimeOut
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Looks the file up by its stored path and returns the first row's "data" column, or Nothing
    ''' when the dataset is invalid.
    ''' </summary>
    Public Function load_file_path_from_database(strPath As String) As Byte()
        Dim oldTimeOut As Integer = objws.Timeout
        Try
            objws.Timeout = 60000
            Dim ds As DataSet = objws.fensavo_get_file_from_db(StrCompany_id, StrCompany_key, strPath)
            If ds_is_valid(ds) Then Return ds.Tables(0).Rows(0)("data")
        Catch ex As Exception
            logg("Exception in File_Manager - load_file_path_from_database, message: " & ex.Message)
        Finally
            objws.Timeout = oldTimeOut
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' An empty strFile_path uses Folder. An existing file is deleted before writing. The result is
    ''' whether the file exists afterwards. An empty name returns False without writing, but the
    ''' folder is still created.
    ''' </summary>
    Public Function save_file_to_disk(strFile_name As String, data As Byte(), Optional strFile_path As String = Nothing) As Boolean
        Try
            Dim newFolder As String = IIf(String.IsNullOrEmpty(strFile_path), Folder, strFile_path)
            If Not String.IsNullOrEmpty(newFolder) Then
                If Not newFolder.EndsWith(System.IO.Path.DirectorySeparatorChar) Then
                    newFolder &= System.IO.Path.DirectorySeparatorChar
                End If
                Directory.CreateDirectory(newFolder)
                If Not String.IsNullOrEmpty(strFile_name) Then
                    If My.Computer.FileSystem.FileExists(newFolder & strFile_name) Then
                        My.Computer.FileSystem.DeleteFile(newFolder & strFile_name)
                    End If
                    My.Computer.FileSystem.WriteAllBytes(newFolder & strFile_name, data, False)

                    Return My.Computer.FileSystem.FileExists(newFolder & strFile_name)
                End If
            End If
        Catch ex As Exception
            logg("Exception in File_Manager - save_file_to_disk, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Resolves the folder the same way as save_file_to_disk but does not create it. An empty
    ''' strFile_name checks the folder path itself as a file.
    ''' </summary>
    Public Function file_exists(strFile_name As String, Optional strFile_path As String = "")
        Try
            Dim newFolder As String = IIf(String.IsNullOrEmpty(strFile_path), Folder, strFile_path)
            If Not newFolder.EndsWith(System.IO.Path.DirectorySeparatorChar) Then newFolder &= System.IO.Path.DirectorySeparatorChar
            newFolder &= strFile_name
            Return My.Computer.FileSystem.FileExists(newFolder)
        Catch ex As Exception
            logg("Exception in File_Manager - file_exists, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Creates the resolved folder as a side effect and returns Nothing when the file is missing.
    ''' </summary>
    Public Function load_file_from_disk(strFile_name As String, Optional strFile_path As String = Nothing) As Byte()
        Try
            Dim newFolder As String = IIf(String.IsNullOrEmpty(strFile_path), Folder, strFile_path)
            If Not String.IsNullOrEmpty(newFolder) Then
                If Not newFolder.EndsWith(System.IO.Path.DirectorySeparatorChar) Then
                    newFolder &= System.IO.Path.DirectorySeparatorChar
                End If
                Directory.CreateDirectory(newFolder)

                If My.Computer.FileSystem.FileExists(newFolder & strFile_name) Then
                    Return My.Computer.FileSystem.ReadAllBytes(newFolder & strFile_name)
                End If
            End If
        Catch ex As Exception
            logg("Exception in File_Manager - load_file_from_disk, message: " & ex.Message)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Unlike load_file_from_disk, takes a full path and does no folder resolution or creation.
    ''' </summary>
    Public Function load_generic_file_from_disk(strFull_file_name As String) As Byte()
        Try
            If My.Computer.FileSystem.FileExists(strFull_file_name) Then
                Return My.Computer.FileSystem.ReadAllBytes(strFull_file_name)
            Else
                Return Nothing
            End If
        Catch ex As Exception
            logg("Exception in File_Manager - load_file_from_disk, message: " & ex.Message)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' fileType is an extension without the dot: "pdf" gives "*.pdf", and an empty value gives
    ''' "*.*". Matching files in Folder and all subfolders are deleted permanently, bypassing the
    ''' recycle bin; directories are left in place.
    ''' </summary>
    Public Sub clear_files(Optional fileType As String = "")
        Try

            ' Creating the folder first keeps GetFiles from throwing on a missing directory.
            System.IO.Directory.CreateDirectory(Folder)
            If Not String.IsNullOrEmpty(Folder) Then
                For Each f As String In My.Computer.FileSystem.GetFiles(Folder, FileIO.SearchOption.SearchAllSubDirectories, {IIf(fileType = "", "*.*", "*." & fileType).ToString})
                    My.Computer.FileSystem.DeleteFile(f, Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
                Next

            End If

        Catch ex As Exception
            logg("Exception in File_Manager - clear_files, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' strFile_path is the full path that is read, and it is also sent as the stored path;
    ''' strFile_name is the name saved. A missing or Nothing path returns -1.
    ''' </summary>
    Public Function save_generic_file_to_database(strFile_name As String, File_ID As Integer, sync_file_to_applications As Boolean, Optional strFile_path As String = Nothing, Optional intCategory As Int32 = -1) As Int32
        Try
            If My.Computer.FileSystem.FileExists(strFile_path) Then
                Dim file As Byte() = load_generic_file_from_disk(strFile_path)
                Return save_file_to_database(strFile_name, file, strFile_path, File_ID, True, intCategory, sync_file_to_applications)
            End If
        Catch ex As Exception
            logg("Exception in File_Manager - save_generic_file_to_database(strFileName), message: " & ex.Message)
        End Try
        Return -1
    End Function

End Class
