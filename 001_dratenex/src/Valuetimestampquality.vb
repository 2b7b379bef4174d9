''' <summary>
''' Holds one reading as a value with its timestamp and a 16-bit quality code. The quality defaults
''' to GOOD_QUALITY (192) when none is given.
''' </summary>
Public Class ValueTimestampQuality
    Public Value As Object
    Public Timestamp As DateTime
    Public Quality As Short

    Public Const INVALID_QUALITY As Int16 = -32768
    Public Const GOOD_QUALITY As Int16 = 192
    ''' <summary>
    ''' Codes 201 to 209 differ from GOOD_QUALITY and from INVALID_QUALITY, which is the smallest
    ''' Int16 value.
    ''' </summary>
    Public Const CSV_SCRAP_PIECE As Int16 = 201
    Public Const FAILED_TO_READ_WITTRA_DATA As Int16 = 202
    Public Const FAILED_TO_READ_JSON_DATA As Int16 = 203
    Public Const FAILED_TO_READ_SQL_DATA As Int16 = 203
    Public Const FAILED_TO_READ_HTTP_DATA As Int16 = 204
    Public Const CPK_INVALID_CALCULATION As Int16 = 205
    Public Const CPK_NO_LIMITS_SET As Int16 = 206
    Public Const CPK_NO_QUEUE_SET As Int16 = 207
    Public Const UNINITIALIZED As Int16 = 208
    Public Const FAILED_TO_EVALUTE_EXPRESSION As Int16 = 209


    Public Sub New(Value As Object, Timestamp As DateTime, Optional Quality As Int16 = GOOD_QUALITY)
        Me.Value = Value
        Me.Timestamp = Timestamp
        Me.Quality = Quality
    End Sub

End Class
