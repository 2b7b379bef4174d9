Imports Newtonsoft.Json
Imports System.Text

Public Class GenericJsonDictionary
    Inherits Dictionary(Of String, String)

    Public Function ToJson() As String
        Return JsonConvert.SerializeObject(Me)
    End Function

    ''' <summary>
    ''' Gives one "key: value" line per entry in enumeration order, or an empty string for an empty
    ''' dictionary.
    ''' </summary>
    Public Overrides Function ToString() As String
        Dim sb As New StringBuilder
        For Each kvp In Me
            sb.AppendLine(kvp.Key & ": " & kvp.Value)
        Next
        Return sb.ToString
    End Function

End Class
