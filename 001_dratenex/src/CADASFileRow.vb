''' <summary>
''' Describes a fixed-width line as a list of fields added in order and checks lines against it.
''' Parse runs every field on the line; only when every mandatory field converted does it raise
''' FieldParsed for each converted field, in the order added, and return True, otherwise it raises
''' nothing. Each field cuts its slice, strips characters outside printable ASCII 32 to 126, and
''' converts by type: Boolean by Boolean.Parse, Integer by way of Double, Double after swapping "."
''' for ",", and anything else is kept as text. Fields hold the result of the last parsed line only.
''' </summary>
Public Class CADASFileRow
    Private lstFields As New List(Of CadasField)
    Public Event FieldParsed(startPosition As Integer, length As Integer, value As Object)

    Public Function Parse(line As String) As Boolean
        Dim result = True
        For Each item In lstFields
            item.Parse(line)
            ' An optional field that fails does not reject the line; it is just left out of the
            ' events.
            If item.mandatory And Not item.parsed Then
                result = False
            End If
        Next

        If result Then
            For Each item In lstFields
                If item.parsed Then
                    RaiseEvent FieldParsed(item.startPosition, item.length, item.value)
                End If

            Next
        End If
        Return result
    End Function

    Public Sub AddField(startPosition As Integer, length As Integer, type As Type, mandatory As Boolean)
        Dim newField As New CadasField(startPosition, length, type)
        newField.mandatory = mandatory
        lstFields.Add(newField)
    End Sub

    Private Class CadasField
        Public startPosition As Integer
        Public length As Integer
        Public mandatory As Boolean
        Public type As Type
        Public parsed As Boolean
        Public value As Object

        Public Sub New(startPosition As Integer, length As Integer, type As Type)
            Me.startPosition = startPosition
            Me.length = length
            Me.type = type
            Me.parsed = False
            If startPosition < 0 OrElse length < 0 Then
                Throw New Exception("Invalid position. StartPosition and length must be positive.")
            End If
        End Sub

        Public Sub Parse(ByRef line As String)
            parsed = False
            value = Nothing
            If String.IsNullOrEmpty(line) Then
                Exit Sub
            End If
            ' The slice must fit: a field at start 5 with length 3 needs a line of at least 8
            ' characters, else it stays unparsed.
            If line.Length < startPosition + length Then
                Exit Sub
            End If
            ' Positions count on the raw line; control characters are stripped only after slicing.
            Dim str = removeControlSigns(line.Substring(startPosition, length))
            Try
                logg("CADASFileRow - parse " & str & " to " & type.FullName)

                If type Is GetType(Boolean) Then
                    value = ParseBoolean(str)
                ElseIf type Is GetType(Integer) Then
                    value = ParseInteger(str)
                ElseIf type Is GetType(Int32) Then
                    value = ParseInteger(str)
                ElseIf type Is GetType(Double) Then
                    value = ParseDouble(str)
                Else
                    value = str
                End If
                parsed = True
            Catch ex As Exception
                parsed = False
                value = Nothing
            End Try

        End Sub

        Private Function ParseDouble(s As String) As Double
            Return StringToDouble(s.Replace(".", ","))
        End Function

        Private Function ParseInteger(s As String) As Integer
            ' CInt rounds the Double half to even, so 2.5 becomes 2 and 3.7 becomes 4.
            Return CInt(ParseDouble(s))
        End Function

        Private Function ParseBoolean(s As String) As Boolean
            Return Boolean.Parse(s)
        End Function

        Private Function removeControlSigns(text As String) As String
            If String.IsNullOrEmpty(text) Then
                Return text
            End If

            Dim minSign = 32
            Dim maxSign = 126

            ' Walking from the end lets Remove drop a character without shifting indices still to
            ' be checked.
            For i As Integer = text.Length - 1 To 0 Step -1
                If AscW(text(i)) < minSign Or AscW(text(i)) > maxSign Then
                    text = text.Remove(i, 1)
                End If
            Next

            Return text
        End Function
    End Class
End Class
