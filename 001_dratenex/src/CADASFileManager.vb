''' <summary>
''' Picks up every file in the working folder, parses each of its lines against the fixed-width
''' layout built by AddField, and re-raises every field of an accepted line as FieldParsed tagged
''' with this manager's ID, so listeners can tell sources apart. A file whose lines all pass goes to
''' ProcessedFolder. If any line misses a mandatory field, the file goes to FailedFolder, but fields
''' from its good lines have already been raised. AddField must be called before ReadNextFileLine,
''' because with no fields every line passes. RemoveOldFiles hands the processed folder to the
''' cleanup helper with a cutoff 24 hours back.
''' </summary>
Public Class CADASFileManager
    Public WorkingFolder As String
    Public ProcessedFolder As String
    Public FailedFolder As String
    Public ID As Integer

    Dim WithEvents fileRow As New CADASFileRow

    Public Event FieldParsed(id As Integer, startPosition As Integer, length As Integer, value As Object)

    Public Sub New(workingFolder As String, processedFolder As String, ID As Integer, failedFolder As String)
        Me.WorkingFolder = workingFolder
        Me.ID = ID
        Me.ProcessedFolder = processedFolder
        Me.FailedFolder = failedFolder
        My.Computer.FileSystem.CreateDirectory(workingFolder)
    End Sub

    Public Sub AddField(startPosition As Integer, length As Integer, type As Type, mandatory As Boolean)
        fileRow.AddField(startPosition, length, type, mandatory)
    End Sub

    Public Sub OnFieldParsed(startPosition As Integer, length As Integer, value As Object) Handles fileRow.FieldParsed
        RaiseEvent FieldParsed(ID, startPosition, length, value)
    End Sub

    Public Sub ReadNextFileLine()
        Dim lstFiles = CADASLocalFileManager.getFiles(WorkingFolder, "", True)
        For Each filePath In lstFiles
            logg("CADASFileManager - Found file: " & filePath)

            If Not lstFiles Is Nothing AndAlso lstFiles.Count > 0 Then
                Try
                    Dim success = True
                    Dim content = System.IO.File.ReadAllLines(filePath)

                    logg("CADASFileManager - Rows: " & content.Length)

                    If Not content Is Nothing AndAlso Not fileRow Is Nothing Then
                        For Each ROW In content
                            If Not fileRow.Parse(ROW) Then
                                success = False
                            End If
                        Next
                    End If

                    If success Then
                        CADASLocalFileManager.moveFile(filePath, ProcessedFolder, True)
                    Else
                        CADASLocalFileManager.moveFile(filePath, FailedFolder, True)
                    End If
                Catch ex As Exception
                    logg("Exception in CADASFileManager - ReadNextFileLine, message: " & ex.Message)

                End Try
            End If

        Next
    End Sub

    Public Sub RemoveOldFiles()
        CADASLocalFileManager.removeOldFiles(ProcessedFolder, Now().AddHours(-24))


    End Sub

    Public Overrides Function ToString() As String

        Return "WorkingFolder: " & WorkingFolder & ", ID: " & ID
    End Function
End Class
