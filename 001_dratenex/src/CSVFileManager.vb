''' <summary>
''' Polls a folder for the most recently written file that matches a name pattern, and returns that
''' file's final line only when the file has grown or a different file has become the newest. The
''' line count and file name from the last call are kept, so each call to ReadNextFileLine is
''' compared with the one before it. After a call, callers read LastProcessedLine and
''' LastProcessedFile to find out what was returned.
''' </summary>
Public Class CSVFileManager
    Private LastCount As Integer = 0
    Public ReadOnly Property LastProcessedLine As Integer
        Get
            Return LastCount
        End Get
    End Property

    Private LastFile As String = ""
    Public ReadOnly Property LastProcessedFile As String
        Get
            Return LastFile
        End Get
    End Property
    Public WorkingFolder As String
    Private MinLineCount As Integer = 1
    Public FileNameFormat As String
    Public Separator As String = ";"
    Public Separator2 As String = "$"
    Public Sub New(ByVal workingFolder As String, ByVal fileNameFormat As String)
        Me.WorkingFolder = workingFolder
        Me.FileNameFormat = fileNameFormat
        ' Starting at -1 lets the first file that has enough lines count as new.
        LastCount = -1
        LastFile = ""
        ' Creating the folder up front means GetFiles has a folder to search even before any file
        ' arrives.
        My.Computer.FileSystem.CreateDirectory(workingFolder)
    End Sub

    Public Function ReadNextFileLine() As String
        Dim file As System.IO.FileInfo = GetNewestFile(WorkingFolder, FileNameFormat)
        If file Is Nothing Then Return ""
        Dim lines As IEnumerable(Of String) = System.IO.File.ReadAllLines(file.FullName)
        If lines Is Nothing Then Return ""
        ' If the same file now has fewer lines than before, the count is reset so that its current
        ' last line is returned again.
        If LastFile = file.Name And lines.Count < LastCount Then LastCount = -1
        If Not lines Is Nothing Then
            ' Example: with MinLineCount 1, a file with one line returns nothing. A file already
            ' seen at 5 lines returns nothing until it reaches 6, unless another file has become
            ' the newest.
            If lines.Count > MinLineCount And (lines.Count > LastCount Or LastFile <> file.Name) Then
                LastFile = file.Name
                LastCount = lines.Count
                ' Only the final line is returned, so lines added between calls, other than the
                ' last one, are never returned.
                Return lines.Last
            End If
        End If
        Return ""
    End Function

    ''' <summary>
    ''' If two files share the newest write time, the first one listed is kept.
    ''' </summary>
    Private Function GetNewestFile(folderPath As String, Optional searchPattern As String = "*.csv") As System.IO.FileInfo
        Dim newestFile As System.IO.FileInfo = Nothing

        ' Create a DirectoryInfo object for the folder
        Dim folderInfo As New System.IO.DirectoryInfo(folderPath)

        ' Get all files in the folder
        Dim files As System.IO.FileInfo() = folderInfo.GetFiles(searchPattern)

        ' Iterate through each file
        For Each file As System.IO.FileInfo In files
            ' If newestFile is null or the current file is newer, set it as the newest file
            If newestFile Is Nothing OrElse file.LastWriteTime > newestFile.LastWriteTime Then
                newestFile = file
            End If
        Next

        ' Return the newest file or null if no files were found
        Return newestFile
    End Function

    Public Overrides Function toString() As String
        Return "WorkingFolder: " & WorkingFolder & ", FileNameFormat: " & FileNameFormat
    End Function
End Class
