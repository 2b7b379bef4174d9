''' <summary>
''' Base for write operations, where each Execute reports its outcome through Success and
''' ReturnValue.
''' </summary>
Public MustInherit Class Webservice_Write
    Public Shared ReadOnly NoTTL As Integer = -1
    Public Success As Boolean
    Public TTL As Integer
    Public ReturnValue As Object
    Public ReturnValueOnSuccess As Object

    Public MustOverride Sub Execute()


End Class
