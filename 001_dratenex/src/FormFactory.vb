Imports System.Windows.Forms

Public Class FormFactory

    ''' <summary>
    ''' Returns Nothing when Creator is Nothing or when any step throws. The exception is only
    ''' logged, so callers must check for Nothing.
    ''' </summary>
    Public Shared Function Create(Creator As IFensavoUserControlCreator) As Form
        If Creator Is Nothing Then Return Nothing
        Try ' try ensure we never return with an unhandled exception

            Dim form As New frmFactory_form()
            Dim FensavoUserControl As IFensavoUserControl = Creator.CreateUserControl
            form.AddFensavoUserControl(FensavoUserControl)

            Return form
        Catch ex As Exception
            modShared.logg("Exception in FormFactory.Create, message: " & ex.Message)
            Return Nothing ' Do not ever throw an Exception, simply return Nothing
        End Try
    End Function


End Class
