''' <summary>
''' Asks for a user name and password and checks them against the eTouch user settings returned by
''' the web service. The required level is set in the constructor. After OK or Cancel, res holds
''' "OK", "Failed" or "cancelled", and user_validation_done is raised. A listener should read res
''' once that event fires.
''' </summary>
Public Class ucUserlevelValidation
    Private strUser As String
    Private strPwd As String
    Private strUser_level As String
    Private strRes As String

    Public Event user_validation_done()

    Public Property user() As String
        Get
            Return strUser
        End Get
        Set(ByVal value As String)
            strUser = value
        End Set
    End Property

    Public Property password() As String
        Get
            Return strPwd
        End Get
        Set(ByVal value As String)
            strPwd = value
        End Set
    End Property

    Public Property userlevel() As String
        Get
            Return strUser_level
        End Get
        Set(ByVal value As String)
            strUser_level = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the outcome of the last attempt and stays unset until OK or Cancel is pressed.
    ''' </summary>
    Public Property res() As String
        Get
            Return strRes
        End Get
        Set(ByVal value As String)
            strRes = value
        End Set
    End Property


    ''' <summary>
    ''' The required level must be given here, before any check runs. Labels are translated only
    ''' after the designer controls exist.
    ''' </summary>
    Public Sub New(ByVal strUserlevel As String)
        InitializeComponent() 'init form components 
        userlevel = strUserlevel 'set userlevel 
        translate_form() 'translate form 
    End Sub

    Private Sub translate_form()
        Try
            lblUser.Text = modShared.tlFensavo.Tl(3612)
            lblPwd.Text = modShared.tlFensavo.Tl(7)
            btnOk.Text = modShared.tlFensavo.Tl(3640)
            btnCancel.Text = modShared.tlFensavo.Tl(484)
        Catch ex As Exception
            logg("Errors occurred in ucUserLevelValidation, translate_form, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub validate_user()
        Dim ds_user_validate As New DataSet

        Try
            ' Both inputs are trimmed, and the stored password is trimmed too when compared, so
            ' leading or trailing spaces never count.
            strUser = Trim(txtUser.Text)
            strPwd = Trim(txtPassword.Text)
            ' The lookup uses the user name only; the password is compared locally against the
            ' first returned row.
            ds_user_validate = objws.fensavo_get_etouch_user_settings(StrCompany_id, StrCompany_key, strUser)

            If ds_is_valid(ds_user_validate) Then
                If Trim(ds_user_validate.Tables(0).Rows(0).Item("pass_word")) = Trim(strPwd) Then
                    ' A null usertype counts as "0". The stored level must be at least the
                    ' required one, so usertype 3 against a required "2" gives OK.
                    If IIf(IsDBNull(ds_user_validate.Tables(0).Rows(0).Item("usertype")), "0", ds_user_validate.Tables(0).Rows(0).Item("usertype")) >= Trim(strUser_level) Then
                        strRes = "OK"
                    Else
                        strRes = "Failed"
                    End If
                Else
                    strRes = "Failed"
                End If
            Else
                ' A missing user, a wrong password and a level that is too low all give the same
                ' Failed result, so callers cannot tell them apart.
                strRes = "Failed"
            End If

        Catch ex As Exception
            ' A lookup or comparison error also counts as Failed, and the event below still fires.
            strRes = "Failed"
            logg("Errors occurred in ucUserLevelValidation, validate_user, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' Raised on every path through this method, including errors.
        RaiseEvent user_validation_done()


    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try
            validate_user()

        Catch ex As Exception
            logg("Errors occurred in ucUserLevelValidation, btnOk_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            ' The lower-case cancelled value lets the listener tell a cancel from a failed check.
            strRes = "cancelled"
            RaiseEvent user_validation_done()
        Catch ex As Exception
            logg("Errors occurred in ucUserLevelValidation, btnCancel_click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
End Class
