' Subclasses the Service1 proxy so every web request it creates has HTTP keep-alive turned off.
Imports System.Net

Public Class fensavo_messages
    Inherits dratenex.fensavo_message.Service1
    Protected Overrides Function GetWebRequest(uri As Uri) As WebRequest
        Dim request As HttpWebRequest = CType(MyBase.GetWebRequest(uri), HttpWebRequest)
        request.KeepAlive = False
        Return request
    End Function
End Class
