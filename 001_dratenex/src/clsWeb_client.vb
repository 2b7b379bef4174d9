' Extends WebClient so that the latest download progress can be read through properties, and adds
' a URL check. Each progress event overwrites the total size, the bytes received and the
' percentage. CheckURL makes one request and reports whether the response came from the address
' asked for.
Imports System.ComponentModel

Public Class clsWeb_client
    Inherits System.Net.WebClient

    Public ReadOnly Property percent_complete As Integer
        Get
            Return intPercent_complete
        End Get
    End Property

    Public ReadOnly Property file_size As Long
        Get
            Return intFile_size
        End Get
    End Property

    Public ReadOnly Property received_file_size As Long
        Get
            Return intReceived_file_size
        End Get
    End Property

    Private intPercent_complete As Integer

    Private intFile_size As Long

    Private intReceived_file_size As Long


    ''' <summary>
    ''' The base call runs first, so DownloadProgressChanged handlers still see the previous event's
    ''' values in these properties.
    ''' </summary>
    Protected Overrides Sub OnDownloadProgressChanged(ByVal e As System.Net.DownloadProgressChangedEventArgs)
        MyBase.OnDownloadProgressChanged(e)
        intFile_size = e.TotalBytesToReceive
        intReceived_file_size = e.BytesReceived
        intPercent_complete = e.ProgressPercentage
    End Sub

    Protected Overrides Sub OnDownloadDataCompleted(e As System.Net.DownloadDataCompletedEventArgs)
        MyBase.OnDownloadDataCompleted(e)
    End Sub

    Protected Overrides Sub OnDownloadFileCompleted(ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

        MyBase.OnDownloadFileCompleted(e)
        Try
            IsNothing(e.Error)
        Catch ex As Exception
        End Try

    End Sub

    Public Function CheckURL(ByVal HostAddress As String) As Boolean
        ' checks the URL validity

        CheckURL = False
        ' The Uri is built outside the Try, so a malformed address throws to the caller instead of
        ' being logged.
        Dim objRequest As System.Net.WebRequest = System.Net.WebRequest.Create(New Uri(HostAddress))

        Try

            Dim objResponse As System.Net.WebResponse = objRequest.GetResponse

            ' The final address must be the one asked for, compared as Uris, so that normalisation
            ' such as an added trailing slash or a lower-cased host still matches. A redirect gives
            ' False.
            If objResponse.ResponseUri.Equals(objRequest.RequestUri) Then
                CheckURL = True
            End If

            objResponse.Close()
            objRequest = Nothing

        Catch ex As Exception
            objRequest = Nothing
            ' Network failures and HTTP error status codes both end here, leaving the result
            ' False.
            logg("Errors occurred in function CheckURL, message : " & ex.ToString & vbCrLf & "Webadress : " & HostAddress)
        End Try

        Return CheckURL

    End Function

End Class
