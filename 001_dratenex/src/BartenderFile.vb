''' <summary>
''' A list of strings that also carries a Label and a Printer name.
''' </summary>
Public Class BartenderFile
    Inherits List(Of String)

    Public Label As String
    Public Printer As String
End Class
