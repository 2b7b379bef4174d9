''' <summary>
''' Caches files in memory as File_archive entries and serves their bytes by path, name or hash.
''' add_file_to_file_archive appends to the list unless an entry with the same hash and ID is
''' already present. The two add_file_to_file_archive_from_DB overloads fetch one row through the
''' web service, by ID or by path, and pass it to that method. get_file_by_criteria scans the cache
''' and, when a path is not found, loads it from the service and scans again. Errors are logged and
''' turned into return values rather than rethrown.
''' </summary>
Public Class clsFile_archive

    Private fhFile_handler As New File_Manager("")
    Private arlFile_cabinet As New ArrayList

    Public Function add_file_to_file_archive(objFile_info As File_archive) As String

        Dim strResult As String = "OK"

        Dim bolReadyTOAdd As Boolean = True

        Try
            For Each objFile As File_archive In arlFile_cabinet

                ' Both hash and ID must match for an entry to count as a duplicate; the same hash
                ' under another ID is stored again.
                If objFile.strHash = objFile_info.strHash And objFile.intFile_ID = objFile_info.intFile_ID Then
                    bolReadyTOAdd = False
                    Exit For
                End If

            Next
            ' A duplicate is skipped yet still reported as "OK"; only an exception yields
            ' "Failed".
            If bolReadyTOAdd = False Then
                Return strResult
            End If


            arlFile_cabinet.Add(objFile_info)

        Catch ex As Exception
            logg("Errors occurred in add_file_to_file_archive, message : " & ex.Message)
            strResult = "Failed"
        End Try
        Return strResult

    End Function

    Public Function add_file_to_file_archive_from_DB(intFile_ID As Integer) As Boolean

        Dim ds As New DataSet
        Dim bolResult As Boolean = False
        Try
            ' The ID goes to the service as text, in the same parameter that the path overload
            ' fills.
            ds = objws.fensavo_get_file_from_db(StrCompany_id, StrCompany_key, CStr(intFile_ID))
            If ds_is_valid(ds) Then
                Dim objNew_file As New File_archive
                objNew_file.strHash = ds.Tables(0).Rows(0).Item("hash")
                objNew_file.strName = ds.Tables(0).Rows(0).Item("name")
                objNew_file.strFile_ext = ds.Tables(0).Rows(0).Item("file_extension")
                objNew_file.strPath = ds.Tables(0).Rows(0).Item("path")
                objNew_file.objFile = ds.Tables(0).Rows(0).Item("data")
                objNew_file.intFile_ID = ds.Tables(0).Rows(0).Item("file_collection_id")
                add_file_to_file_archive(objNew_file)
            End If

            ' Set whether or not a row came back, so True here means only that no exception was
            ' thrown.
            bolResult = True
        Catch ex As Exception
            logg("Errors occurred in add_file_to_file_archive_from_DB, message : " & ex.Message)
        End Try
        Return bolResult

    End Function
    Public Function add_file_to_file_archive_from_DB(strPath As String) As Boolean

        Dim ds As New DataSet
        Dim bolReturn_value As Boolean = False
        Try
            ds = objws.fensavo_get_file_from_db(StrCompany_id, StrCompany_key, strPath)
            If ds_is_valid(ds) Then
                Dim objFile_info As New File_archive
                objFile_info.strHash = ds.Tables(0).Rows(0).Item("hash")
                objFile_info.strName = ds.Tables(0).Rows(0).Item("name")
                objFile_info.strFile_ext = ds.Tables(0).Rows(0).Item("file_extension")
                objFile_info.strPath = ds.Tables(0).Rows(0).Item("path")
                objFile_info.objFile = ds.Tables(0).Rows(0).Item("data")
                objFile_info.intFile_ID = ds.Tables(0).Rows(0).Item("file_collection_ID")
                add_file_to_file_archive(objFile_info)
                ' Unlike the ID overload, True here requires that the result passed ds_is_valid.
                bolReturn_value = True
            Else
                bolReturn_value = False
            End If
        Catch ex As Exception
            logg("Errors occurred in add_file_to_file_archive_from_DB, message : " & ex.Message)
        End Try
        Return bolReturn_value

    End Function
    Public Function get_file_by_criteria(strCriteria As String, strSearch_phrase As String) As Byte()

        'used to return a file of byte type using a criteria and a search phrase
        Try
            For Each objFile As File_archive In arlFile_cabinet

                ' UCase makes the criterion case-insensitive; the compared values keep their case.
                Select Case UCase(strCriteria)
                    Case "PATH"
                        ' A path search also matches the file ID written as a decimal number, and
                        ' that side is compared untrimmed.
                        If Trim(objFile.strPath) = Trim(strSearch_phrase) Or CStr(objFile.intFile_ID) = strSearch_phrase Then
                            Return objFile.objFile

                        End If
                    Case "NAME"
                        If Trim(objFile.strName) = Trim(strSearch_phrase) Then
                            Return objFile.objFile
                        End If
                    Case "HASH"
                        If Trim(objFile.strHash) = Trim(strSearch_phrase) Then
                            Return objFile.objFile
                        End If
                    ' Any other criterion returns Nothing as soon as the first entry is checked;
                    ' with an empty cache it reaches the final Nothing instead.
                    Case Else
                        Return Nothing
                End Select
            Next

            If UCase(strCriteria) = "PATH" Then
                ' The cache is scanned again because the loader reports only success, not the
                ' entry it added.
                If add_file_to_file_archive_from_DB(strSearch_phrase) Then
                    For Each objFile As File_archive In arlFile_cabinet
                        If Trim(objFile.strPath) = Trim(strSearch_phrase) Or CStr(objFile.intFile_ID) = strSearch_phrase Then
                            Return objFile.objFile
                        End If
                    Next
                    Return Nothing
                Else
                    Return Nothing
                End If
            Else
                Return Nothing
            End If

        Catch ex As Exception
            logg("Errors occurred in clsFile_archive, get_file_by_path, message : " & ex.Message)
        End Try
        Return Nothing

    End Function


End Class
