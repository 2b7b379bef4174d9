' Lets the user edit, test and save the SMTP settings used to send mail. On Shown, load_settings
' reads a single-line settings file and splits it on the separator given to the constructor, "%"
' by default. btnSave_Click writes that file back in the same field order, but only after isValid
' passes. The new settings take effect only after the application restarts. btnTest_Click sends a
' message with the values currently on screen, whether or not they have been saved.
Imports System.Net.Mail
Imports DevExpress.XtraEditors

Public Class frmMail_server
    ''' <summary>
    ''' Path of the settings file; it is both read and overwritten by this form.
    ''' </summary>
    Private strSettings_file As String
    ''' <summary>
    ''' Separator between fields in the settings file. Field values must not contain it, or every
    ''' later field shifts on load.
    ''' </summary>
    Private strSplit_constant As String
    Public Sub New(ByVal strSettings_file As String, Optional ByVal strSplit_constant As String = "%")
        InitializeComponent()
        Me.strSettings_file = strSettings_file
        Me.strSplit_constant = strSplit_constant
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills every field with built-in values. Nothing is written until Save is pressed.
    ''' </summary>
    Private Sub btnDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDefault.Click
        txtServer.Text = "smtp.fsdata.se"
        txtPort.Text = "26"
        txtLogin.Text = "noreply@mailer.example"
        txtPassword.Text = "YOUR_SMTP_PASSWORD"
        teSender.Text = "noreply@mailer.example"
        cbxUse_tls.Checked = False
    End Sub

    ''' <summary>
    ''' Reports only the first problem it finds, then returns False. Login and password may be left
    ''' empty. Port text such as "abc" makes CInt throw, which the Catch reports as an invalid port;
    ''' "65536" fails the upper bound.
    ''' </summary>
    Private Function isValid() As Boolean

        If String.IsNullOrEmpty(txtServer.Text) Then
            MsgBox("Please enter a mail server.")
            isValid = False
            Exit Function
        ElseIf String.IsNullOrEmpty(txtPort.Text) Then
            MsgBox("Please enter a port")
            isValid = False
            Exit Function
        End If

        Try
            If CInt(txtPort.Text) <= 0 Then
                MsgBox("Please enter a valid port (1-65535)")
                isValid = False
                Exit Function
            ElseIf CInt(txtPort.Text) > 65535 Then
                MsgBox("Please enter a valid port (1-65535)")
                isValid = False
                Exit Function
            End If
        Catch ex As Exception
            MsgBox("Please enter a valid port (1-65535)")
            isValid = False
            Exit Function
        End Try

        If String.IsNullOrEmpty(teSender.Text) Then
            MsgBox("Please enter a sender address.")
            isValid = False
            Exit Function
        End If


        isValid = True
    End Function

    ''' <summary>
    ''' Does not call isValid, so a non-numeric port or malformed address throws inside the Try. The
    ''' error is logged and shown instead of the success message.
    ''' </summary>
    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click
        Try
            Dim strAddress As String = InputBox("Enter address to receive a test mail.", "Test server")
            Dim strUser As String = txtLogin.Text
            Dim strSender As String = teSender.Text
            ' An empty answer or a cancelled InputBox returns an empty string, so no mail is sent.
            If Not String.IsNullOrEmpty(strAddress) Then
                Dim oMessage As New System.Net.Mail.MailMessage
                oMessage.From = New System.Net.Mail.MailAddress(strSender)

                oMessage.To.Add(New System.Net.Mail.MailAddress(strAddress))
                oMessage.Subject = "Test mail from fensavo scheduler"
                oMessage.IsBodyHtml = False
                oMessage.Body = "Sent " & Now().ToString("yyyy-MM-dd HH:mm:ss")
                SendEmail(strUser, txtPassword.Text, txtServer.Text, CInt(txtPort.Text), cbxUse_tls.Checked, oMessage)
                MsgBox("Email sent to " & strAddress & ".", MsgBoxStyle.Information, "Message sent")
            End If
        Catch ex As Exception
            logg("Exception in frmMail_server - btnTest_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox("An error occurred while sending message. See logg for more info.", MsgBoxStyle.Exclamation, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Load only positions the form over its owner; fields are filled later, in Shown.
    ''' </summary>
    Private Sub frmMail_server_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CenterForm(Me, Me.Owner)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If isValid() Then
                If My.Computer.FileSystem.FileExists(strSettings_file) Then
                    My.Computer.FileSystem.DeleteFile(strSettings_file)
                End If
                ' Six fields, in the order load_settings reads them: server, port, login,
                ' password, sender, TLS flag as "True" or "False".
                Dim strContent As String = txtServer.Text & strSplit_constant & txtPort.Text & strSplit_constant & txtLogin.Text & strSplit_constant & txtPassword.Text & strSplit_constant & teSender.Text & strSplit_constant & cbxUse_tls.Checked.ToString
                My.Computer.FileSystem.WriteAllText(strSettings_file, strContent, False)

                Dim iAns As Integer = MessageBox.Show("You need to restart the application to use the new settings. " & vbCrLf & "Do you want to restart now?", "Restart", MessageBoxButtons.YesNoCancel)
                If iAns = DialogResult.No Then
                    Me.Close()
                ElseIf iAns = DialogResult.Yes Then
                    Application.Restart()
                End If
                Me.Close()
            End If
        Catch ex As Exception
            logg("Exception in frmMail_server - btnSave_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox("An error occurred while saving settings. See logg for more info.", MsgBoxStyle.Exclamation, "Error")
        End Try
    End Sub

    Private Sub frmMail_server_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        load_settings()
    End Sub

    Private Sub load_settings()
        Try
            If My.Computer.FileSystem.FileExists(strSettings_file) Then
                Dim strContent As String = My.Computer.FileSystem.ReadAllText(strSettings_file)
                If Not String.IsNullOrEmpty(strContent) Then
                    ' With the default separator, "host%26%user%pw%from%True" yields six parts. A
                    ' file with fewer than four parts throws at the first missing index. The outer
                    ' Catch logs this, and fields already assigned keep their new values.
                    Dim strParts() As String = strContent.Split(strSplit_constant)
                    txtServer.Text = strParts(0)
                    txtPort.Text = strParts(1)
                    txtLogin.Text = strParts(2)
                    txtPassword.Text = strParts(3)
                    Try
                        ' A file with no sender field falls back to the login as the sender
                        ' address.
                        teSender.Text = strParts(4)
                    Catch ex As Exception
                        teSender.Text = txtLogin.Text
                    End Try
                    Try
                        ' Boolean.Parse accepts "True"/"False" in any case. A missing or
                        ' unreadable flag leaves TLS off.
                        cbxUse_tls.Checked = Boolean.Parse(strParts(5))
                    Catch ex As Exception
                        cbxUse_tls.Checked = False
                    End Try

                End If
            End If
        Catch ex As Exception
            logg("Exception in frmMail_server - load_settings, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
