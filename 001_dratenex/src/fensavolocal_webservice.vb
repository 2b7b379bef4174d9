''' <summary>
''' Web service client that turns off keep-alive for each request.
''' </summary>
Public Class fensavolocal_webservice
    Inherits Service1

    ''' <summary>
    ''' Keep-alive is off, so each web service call opens and closes its own connection. If the base
    ''' request is not an HttpWebRequest, the CType throws InvalidCastException.
    ''' </summary>
    Protected Overrides Function GetWebRequest(ByVal uri As Uri) As Net.WebRequest
        Dim w As System.Net.HttpWebRequest
        w = CType(MyBase.GetWebRequest(uri), System.Net.HttpWebRequest)
        w.KeepAlive = False
        Return w
    End Function

End Class
