''' <summary>
''' Builds the text of a label command file: callers set the label path, printer, copy count and
''' error flag, add named variables through SetValue, and ToString writes them in a fixed order
''' ending with FILECLOSE.
''' </summary>
Public Class NiceLabelFile
    Private dictSettings As New Dictionary(Of String, String)

    Public Print As String
    Public Label As String
    Public Printer As String
    Public IgnoreError As Boolean = False
    Private Forbidden_characters As String() = {""""}

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Adding an existing setting replaces its value, so the last call for a key wins and each key
    ''' is written once.
    ''' </summary>
    Public Sub SetValue(setting As String, value As String)
        If Not dictSettings.ContainsKey(setting) Then
            dictSettings.Add(setting, value)
        Else
            dictSettings.Item(setting) = value
        End If
    End Sub

    Public Overrides Function ToString() As String
        Dim returnValue As String = ""

        If IgnoreError Then
            returnValue &= "IGNOREERROR ON" & vbNewLine
        End If
        If Not String.IsNullOrEmpty(Label) Then
            returnValue &= "Label """ & Label & """" & vbNewLine
        End If
        If Not String.IsNullOrEmpty(Printer) Then
            returnValue &= "PRINTER """ & Printer & """" & vbNewLine
        End If

        ' Settings are written between the PRINTER and PRINT lines in dictionary enumeration
        ' order. Double quotes are stripped from keys and values so they cannot close the quoted
        ' value early.
        For Each kvp In dictSettings
            returnValue &= "SET " & RemoveIllegalCharacters(kvp.Key) & " = """ & RemoveIllegalCharacters(kvp.Value) & """" & vbNewLine
        Next

        If Not String.IsNullOrEmpty(Print) Then
            ' Print is written unquoted; callers pass the copy count here.
            returnValue &= "PRINT " & Print & vbNewLine
        End If

        returnValue &= "FILECLOSE" & vbNewLine
        Return returnValue
    End Function

    Private Function RemoveIllegalCharacters(Input As String) As String
        Dim returnValue As String = Input

        For Each forbidden_character In Forbidden_characters
            returnValue = Replace(returnValue, forbidden_character, "")
        Next

        Return returnValue
    End Function

End Class
