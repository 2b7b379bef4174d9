' Builds HTTP requests against a device's web server to list its files, fetch one file and delete
' one file, each addressed by IP address and a cgi-bin endpoint. All three methods set up the
' request the same way (4 redirects, 4 KB header limit, 5 second timeout, default credentials) and
' hand it to readResponse, returning its text. Only the listing is post-processed, into one name
' per line.
Imports System.IO
Imports System.Net

Public Class CADASRemoteFileManager
    ''' <summary>
    ''' Folder segment inserted after the IP address in every request path.
    ''' </summary>
    Private Shared webFolder As String = "cgi-bin"

    Public Shared Function getAvailableFileNames(ByVal ipAddress As String) As String()
        Dim response As String = ""
        Dim httpRequest As HttpWebRequest = WebRequest.Create("http://" & ipAddress & "/" & webFolder & "/files")
        httpRequest.MaximumAutomaticRedirections = 4
        ' This limit is measured in kilobytes, so a response with more than 4 KB of headers fails.
        httpRequest.MaximumResponseHeadersLength = 4
        httpRequest.ContentType = "text/plain"
        httpRequest.Timeout = 5000
        httpRequest.Credentials = CredentialCache.DefaultCredentials
        response = readResponse(httpRequest)
        If response Is Nothing Then
            Return Nothing
        Else
            ' Trimming first removes a trailing line feed, so it yields no empty last name;
            ' carriage returns inside the text stay attached to the names.
            Return response.Trim.Split(Chr(10))
        End If
    End Function

    Public Shared Function getFile(ByVal ipAddress As String, ByVal fileName As String) As String
        'Expects the response to be in JSON format as a string
        Dim response As String = ""
        ' The file name is appended unencoded as the whole query string.
        Dim httpRequest As HttpWebRequest = WebRequest.Create("http://" & ipAddress & "/" & webFolder & "/file?" & fileName)
        httpRequest.MaximumAutomaticRedirections = 4
        httpRequest.MaximumResponseHeadersLength = 4
        httpRequest.ContentType = "text/plain"
        httpRequest.Timeout = 5000
        httpRequest.Credentials = CredentialCache.DefaultCredentials
        response = readResponse(httpRequest)
        Return response
    End Function
    Public Shared Function deleteFile(ByVal ipAddress As String, ByVal fileName As String) As String
        'Expects the response to be in JSON format as a string
        Dim response As String = ""
        ' Same request shape as getFile; only the endpoint name differs.
        Dim httpRequest As HttpWebRequest = WebRequest.Create("http://" & ipAddress & "/" & webFolder & "/delete?" & fileName)
        httpRequest.MaximumAutomaticRedirections = 4
        httpRequest.MaximumResponseHeadersLength = 4
        httpRequest.ContentType = "text/plain"
        httpRequest.Timeout = 5000
        httpRequest.Credentials = CredentialCache.DefaultCredentials
        response = readResponse(httpRequest)
        Return response
    End Function
End Class
