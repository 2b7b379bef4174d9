''' <summary>
''' Turns each new line from a CSVFileManager into ValueParsed events: one per field, then one that
''' carries the line count. Each call to Parse asks the manager for a line, and an empty answer
''' raises no events. Every value is tagged with its field index, the parse time, the source file
''' name and this reader's ID, so handlers can tell readers and columns apart.
''' </summary>
Public Class CSVReader
    Private fileManager As CSVFileManager
    Public Event ValueParsed(ByRef sender As Object, ByVal value As CSVValue)
    Private _readerId As Integer = -1
    Public ReadOnly Property ReaderID As Integer
        Get
            Return _readerId
        End Get
    End Property

    Public ReadOnly Property WorkingFolder As String
        Get
            If fileManager IsNot Nothing Then
                Return fileManager.WorkingFolder
            Else
                Return ""
            End If
        End Get
    End Property

    Public ReadOnly Property FileNameFormat As String
        Get
            If fileManager IsNot Nothing Then
                Return fileManager.FileNameFormat
            Else
                Return ""
            End If
        End Get
    End Property
    Public Sub New(ByVal [file] As CSVFileManager, ByVal _readerId As Integer)
        Me.fileManager = [file]
        Me._readerId = _readerId
        ' The check runs after the assignment, so a null manager throws before the reader can be
        ' used.
        If file Is Nothing Then Throw New Exception("CSVFileManager cannot be null")
    End Sub

    Public Sub Parse()
        Dim line As String = fileManager.ReadNextFileLine()
        If String.IsNullOrEmpty(line) Then Return
        ' Only the first character of Separator is used to split the line.
        Dim lineParts As String() = line.Split(CChar(fileManager.Separator))
        Dim cnt As Integer = 0
        For Each part As String In lineParts
            Dim modifiedpart As String = part
            ' Text after the first Separator2 in a field is dropped, so the line "12$ok;7" gives
            ' "12" at index 0 and "7" at index 1.
            If part.Contains(fileManager.Separator2) Then
                Dim parts As String() = part.Split(CChar(fileManager.Separator2))
                If parts.Length > 0 Then
                    modifiedpart = parts(0)
                End If

            End If
            Dim value = New CSVValue(modifiedpart, cnt, Now(), fileManager.LastProcessedFile, ReaderID)
            cnt += 1
            RaiseEvent ValueParsed(Me, value)
        Next
        ' Index -1 keeps this value apart from the field values, which are numbered from 0.
        Dim linevalue = New CSVValue(CStr(fileManager.LastProcessedLine), -1, Now(), fileManager.LastProcessedFile, ReaderID) 'last value will represent the processedLine. 
        RaiseEvent ValueParsed(Me, linevalue)
    End Sub


    Public Overrides Function ToString() As String
        Return "ReaderID: " & _readerId & ", FileManager: " & fileManager.ToString
    End Function
End Class
