''' <summary>
''' The login dialog of the client and KPI start modes: it only hosts ucLogin, which does the login
''' itself. modStart shows it again until StrLogin_result is "OK" or bolClose is set.
''' </summary>
Public Class frmLogin_empty
    ''' <summary>
    ''' Set when the dialog ends without a login (Cancel, the close box, or disposal), so modStart
    ''' stops showing it. modStart clears it again when the result is "retry".
    ''' </summary>
    Public bolClose As Boolean = False

    ''' <summary>
    ''' login has already set StrLogin_result to "OK" and filled usFensavo and the StrCompany
    ''' globals, so the dialog only closes.
    ''' </summary>
    Private Sub ucLogin_LoginOk(dsUser As DataSet) Handles ucLogin.LoginOk
        Close()
    End Sub

    ''' <summary>
    ''' ucLogin's Cancel raises this before it sets StrLogin_result to "close_app"; that happens
    ''' before ShowDialog returns, since the dialog ends only after this handler. Disposing the
    ''' form raises it again, when there is nothing left to close.
    ''' </summary>
    Private Sub ucLogin_CloseCalled() Handles ucLogin.CloseCalled
        bolClose = True
        If Not IsDisposed AndAlso Not Disposing Then Close()
    End Sub

    Private Sub frmLogin_empty_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If StrLogin_result <> "OK" Then bolClose = True
    End Sub
End Class
