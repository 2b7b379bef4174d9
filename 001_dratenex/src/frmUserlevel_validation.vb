Imports DevExpress.XtraEditors

Public Class frmUserlevel_validation : Inherits XtraForm
    ''' <summary>
    ''' This initializer runs before the constructor body, so user_level is still Nothing here; the
    ''' real level is set on the control in the constructor.
    ''' </summary>
    Private WithEvents objUser_validation As New ucUserlevelValidation(user_level)

    Public strUser_level_to_verify As String                                          ''welke user moet geverifierd worden
    Public strRes As String
    ''' <summary>
    ''' Stays Nothing when the window is closed without an OK or CANCELLED result from the control.
    ''' </summary>
    Public Property res As String
        Set(value As String)
            strRes = value
        End Set
        Get
            Return strRes
        End Get
    End Property
    Public Property user_level As String
        Set(value As String)
            strUser_level_to_verify = value
        End Set
        Get
            Return strUser_level_to_verify
        End Get
    End Property
    Public Sub New(ByVal strUserLevel As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.user_level = strUserLevel

        objUser_validation.userlevel = strUserLevel                                    ''de userlevel waarmee valideerd mag worden instellen

    End Sub
    Private Sub frmUserlevel_validation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.Text = tlFensavo.Tl(3661)
            objUser_validation.Parent = Me
            objUser_validation.Location = New Point(0, 0)
            objUser_validation.Visible = True

        Catch ex As Exception
            logg("Errors occurred in frmUserlevel_validation_Load, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' is evengelukt dat er in ucUserlevelValidation een userlevel ingegeven is...
    ''' kijken of validatie goed is of abort
    ''' </summary>
    Private Sub verified() Handles objUser_validation.user_validation_done
        Try

            ' UCase makes the match case-insensitive; any other result leaves the form open.
            Select Case UCase(objUser_validation.res)
                Case "OK"                                                            ''goed, OK
                    strRes = "ok"
                    Me.Close()
                ' The form stays open so the user can try again.
                Case "FAILED"                                                        ''mislukt
                    MsgBox(tlFensavo.Tl(3660), MsgBoxStyle.Exclamation, "Fensavo")
                Case "CANCELLED"
                    strRes = "cancelled"
                    Me.Close()
            End Select
        Catch ex As Exception
            logg("Errors occurred in frmUserLevel_validation, verified, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
