''' <summary>
''' Shared helpers for files on the local disk.
''' </summary>
Public Class CADASLocalFileManager
    ''' <summary>
    ''' Returns Nothing, not an empty list, for an empty or missing directory. phrase is a
    ''' case-sensitive substring match on the full path, so it can also match folder names. Sorting
    ''' is by LastWriteTime.
    ''' </summary>
    Public Shared Function getFiles(ByVal directory As String, Optional ByVal phrase As String = "", Optional oldestFirst As Boolean = False) As List(Of String)
        If String.IsNullOrEmpty(directory) Then Return Nothing
        If Not My.Computer.FileSystem.DirectoryExists(directory) Then Return Nothing
        Dim files As New List(Of String)
        For Each sFile In My.Computer.FileSystem.GetFiles(directory)
            If phrase.Equals("") = True Or sFile.Contains(phrase) Then files.Add(sFile)
        Next
        If oldestFirst Then
            files.Sort(New FileDateOldestFirstComparer()) ' files sorted with oldest files first
        Else
            files.Sort(New FileDateNewestFirstComparer())  ' files sorted with NEWEST files first
        End If
        Return files
    End Function
    ''' <summary>
    ''' An existing file is left untouched and still returns True. True therefore means the file
    ''' exists, not that text was written. Only an exception gives False.
    ''' </summary>
    Public Shared Function saveFile(ByVal text As String, ByVal directory As String, ByVal fileName As String) As Boolean
        Try
            IO.Directory.CreateDirectory(directory)
            If IO.File.Exists(directory & IO.Path.DirectorySeparatorChar & fileName) Then
                Return True
            Else
                IO.File.WriteAllText(directory & IO.Path.DirectorySeparatorChar & fileName, text)
            End If

        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' With keepFileName, toLocation is a folder; without it, toLocation is the full target path. A
    ''' missing source gives False, and other IO errors propagate.
    ''' </summary>
    Public Shared Function moveFile(ByVal fromLocation As String, ByVal toLocation As String, Optional ByVal keepFileName As Boolean = True) As Boolean
        If Not IO.File.Exists(fromLocation) Then Return False
        If keepFileName Then toLocation = toLocation & IO.Path.DirectorySeparatorChar & IO.Path.GetFileName(fromLocation)
        ' File.Move throws when the target exists, so any existing target is deleted first.
        If IO.File.Exists(toLocation) Then IO.File.Delete(toLocation)
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(toLocation))
        IO.File.Move(fromLocation, toLocation)
        Return IO.File.Exists(toLocation)
    End Function
    ''' <summary>
    ''' Reads the number after the last '-' as time since 1970-01-01, with no time-zone conversion.
    ''' Example: "x-60" is below the threshold, becomes 60000 ms and gives "1970-01-01
    ''' 00:01:00.000". A trailing extension makes parsing fail, and any failure returns "".
    ''' </summary>
    Public Shared Function getTimeStamp(ByVal fileName As String) As String
        Try
            If Not String.IsNullOrEmpty(fileName) Then
                Dim index As Integer = fileName.LastIndexOf("-") + 1
                If index > 0 Then
                    Dim timeLong As String = fileName.Substring(index)
                    If timeLong.Contains(",") Then timeLong = timeLong.Replace(",", ".")
                    Dim resultLong As Double = Double.Parse(timeLong, Globalization.CultureInfo.InvariantCulture)
                    If resultLong < 139028954565 Then resultLong = resultLong * 1000 'smaller values are timestamps in seconds and are converted to ms
                    Dim dt As DateTime = (New DateTime(1970, 1, 1)).AddMilliseconds(resultLong)
                    Return dt.ToString("yyyy-MM-dd HH:mm:ss.fff")
                End If
            End If
            Return ""
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Creating the folder first means a missing folder yields no files instead of an exception.
    ''' Only the top level is scanned. Age comes from CreationTime, so a file copied in recently
    ''' counts as new.
    ''' </summary>
    Public Shared Sub removeOldFiles(filePath As String, timestamp As DateTime)
        ' remove files in specific folder older than a specific date
        My.Computer.FileSystem.CreateDirectory(filePath)
        For Each foundFile As IO.FileInfo In New IO.DirectoryInfo(filePath).GetFiles()
            ' filter out files older than "timestamp"
            If foundFile.CreationTime < timestamp Then
                foundFile.Delete()
            End If
        Next
    End Sub
    ''' <summary>
    ''' A missing file gives "", the same result as an empty file.
    ''' </summary>
    Public Shared Function readFile(ByVal filePath As String) As String
        Dim fileContent As String = ""
        If IO.File.Exists(filePath) Then
            fileContent = My.Computer.FileSystem.ReadAllText(filePath)
        End If
        Return fileContent
    End Function

    ''' <summary>
    ''' FileMode.Open throws if the file does not exist.
    ''' </summary>
    Public Shared Function readFileStream(ByVal filePath As String) As String
        ' reads file even if it is locked by another process, as long as the file is allowed locked for read access by fensavo
        Dim result As String
        Dim fileStream = New System.IO.FileStream(filePath, System.IO.FileMode.Open,
                                                    System.IO.FileAccess.Read,
                                                    System.IO.FileShare.ReadWrite) ' To be able to open a locked file (where another process has locked the file for write mode, but gives fensavo read access, so that it can read the file using this function.
        Dim reader As New System.IO.StreamReader(fileStream)
        result = reader.ReadToEnd()
        reader.Close()
        fileStream.Close()
        Return result
    End Function

    ''' <summary>
    ''' Ascending LastWriteTime. File info is read on every comparison.
    ''' </summary>
    Private Class FileDateOldestFirstComparer
        Implements IComparer(Of String)

        Public Function Compare(ByVal x As String, ByVal y As String) As Integer Implements IComparer(Of String).Compare
            Dim fileA = My.Computer.FileSystem.GetFileInfo(x)
            Dim fileB = My.Computer.FileSystem.GetFileInfo(y)
            ' oldest files first ... therefore negative as default
            Return DateTime.Compare(fileA.LastWriteTime, fileB.LastWriteTime)
        End Function


    End Class
    Private Class FileDateNewestFirstComparer
        Implements IComparer(Of String)

        Public Function Compare(ByVal x As String, ByVal y As String) As Integer Implements IComparer(Of String).Compare
            Dim fileA = My.Computer.FileSystem.GetFileInfo(x)
            Dim fileB = My.Computer.FileSystem.GetFileInfo(y)
            ' newest files first ... therefore negative as default
            Return DateTime.Compare(fileB.LastWriteTime, fileA.LastWriteTime)
        End Function

    End Class
End Class
