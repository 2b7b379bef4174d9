''' <summary>
''' Holds one broker's connection settings (address, port, credentials) with the subject, regex,
''' requested data type and latest value for a record number. ToString gives address:port, and
''' ToStringWithSubject appends the subject; address "broker", port 1883 and subject "a/b" give
''' "broker:1883:a/b".
''' </summary>
Public Class MqTTBroker

    Public RecordNo As Integer
    Public Address As String
    Public Port As Integer
    Public Username As String
    Public Password As String
    Public Subject As String
    Public Regex As String
    Public value As String
    Public requestedDataType As String

    Sub New(recordNo As Integer, address As String, port As Integer, username As String, password As String, subject As String, regex As String, requestedDataType As String)
        Me.RecordNo = recordNo
        Me.Address = address
        Me.Port = port
        Me.Username = username
        Me.Password = password
        Me.Subject = subject
        Me.Regex = regex
        Me.requestedDataType = requestedDataType
    End Sub

    Public Overrides Function ToString() As String
        Return Address & ":" & Port.ToString
    End Function

    Public Function ToStringWithSubject() As String
        Return Address & ":" & Port.ToString & ":" & Subject
    End Function

End Class
