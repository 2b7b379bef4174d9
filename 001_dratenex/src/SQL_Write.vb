''' <summary>
''' Holds one pending write: its query text, connection string, a TTL and a priority. When they are
''' not given, TTL defaults to 1 and priority to Low.
''' </summary>
Public Class SQL_Write
    Public Query As String
    Public TTL As Integer
    Public Prio As Priority
    Public ConnectionString As String

    Public Sub New(Query As String, ConnectionString As String, Optional TTL As Integer = 1, Optional prio As Priority = Priority.Low)
        Me.Query = Query
        Me.TTL = TTL
        Me.Prio = prio
        Me.ConnectionString = ConnectionString
    End Sub

    Enum Priority
        High = 1
        Low = 2
    End Enum
End Class
