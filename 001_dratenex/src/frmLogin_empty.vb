''' <summary>
''' The login dialog of the client and KPI start modes: it only hosts ucLogin, which does the login
''' itself. modStart shows it again until StrLogin_result is "OK" or bolClose is set.
''' </summary>
Public Class frmLogin_empty
    ''' <summary>
    ''' Set when the dialog ends without a login (Cancel, the close box, or disposal), so modStart
    ''' stops showing it. ShowDialog clears it again when the result is "retry".
    ''' </summary>
    Public bolClose As Boolean = False

    ''' <summary>
    ''' A refused login ("retry") clears bolClose after the dialog has closed, so every login loop of
    ''' modStart shows it again (under Mono, FormClosing runs as soon as OK sets the DialogResult,
    ''' before the login's result is known).
    ''' </summary>
    Public Overloads Function ShowDialog() As DialogResult
        ShowDialog = MyBase.ShowDialog()
        If StrLogin_result = "retry" Then bolClose = False
    End Function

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
