Imports System.IO
Imports System.Net

' What Form1.ExtractFileFromZip hands to its asynchronous reads (GotData): the streams, the read buffer
' and the response to close.
Public Class State
    Public InputStream As Stream
    Public OutputStream As Stream
    Public Response As WebResponse
    Public DontCloseInputStream As Boolean
    Public Data(4095) As Byte
End Class
