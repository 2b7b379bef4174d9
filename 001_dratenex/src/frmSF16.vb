''' <summary>
''' Lets the operator set production variant 1 or 2 for the machine chosen in eTouch, through the
''' web service function fensavo_set_production_variant. A shared button handler checks eTouch,
''' calls the service, and on an "OK" reply reports the variant and closes the form. Failures are
''' logged and shown, and the form stays open. When BolProxy is true, the shared objws is replaced
''' by webservicelocal_proxy() before each call.
''' </summary>
Public Class frmSF16
    Private Sub btnSF_cancel_Click(sender As Object, e As EventArgs) Handles btnSF_cancel.Click
        Me.Close()
    End Sub

    Private Sub btnSF_choose_alt2_Click(sender As Object, e As EventArgs) Handles btnSF_choose_alt2.Click
        ' Both this handler and btnSF_choose_alt1_Click handle btnSF_choose_alt2.Click. This one
        ' sends variant 2 without the eTouch checks and reports errors only to the log.
        Dim strMachine_no As String = frmetouch.get_current_machine_eTouch()

        Try


            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If

            If UCase(objws.fensavo_set_production_variant(StrCompany_id, StrCompany_key, strMachine_no, 2)) <> "OK" Then
                Throw New System.Exception("Error occurred in ws-function fensavo_set_production_variant, called from btnSF_choose_alt2_Click. Check ws-log for further details.")
            End If

        Catch ex As Exception
            logg("Errors occurred in btnSF_choose_alt2_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub btnSF_choose_alt1_Click(sender As Object, e As EventArgs) Handles btnSF_choose_alt1.Click, btnSF_choose_alt2.Click
        Dim strResult As String
        Dim strMachine_no As String = frmetouch.get_current_machine_eTouch()
        ' This value is used only for the empty check and in the success message.
        Dim strMachine_name As String = frmetouch.get_current_running_order_eTouch()
        Dim strVariant_choosen As String

        If Trim(strMachine_no) = "" Then
            MsgBox("Ingen maskin vald i eTouch, val av produktionsvariant avbryts.", MsgBoxStyle.Exclamation, "Fensavo - eTouch")
            Exit Sub
        End If

        If Trim(strMachine_name) = "" Then
            MsgBox("Ingen körs just nu i eTouch på vald maskin, val av produktionsvariant avbryts.", MsgBoxStyle.Exclamation, "Fensavo - eTouch")
            Exit Sub
        End If

        Try

            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If


            ' The variant follows the sender's Name, so one handler serves both buttons; a click
            ' on btnSF_choose_alt2 sends 2 and reports "2".
            If sender.name = "btnSF_choose_alt1" Then
                strResult = objws.fensavo_set_production_variant(StrCompany_id, StrCompany_key, strMachine_no, 1)
                strVariant_choosen = "1"
            ElseIf sender.name = "btnSF_choose_alt2" Then
                strResult = objws.fensavo_set_production_variant(StrCompany_id, StrCompany_key, strMachine_no, 2)
                strVariant_choosen = "2"
            End If

            ' The comparison ignores case, so "ok" counts as success; any other reply is logged and
            ' shown as an error, and the form stays open.
            If UCase(strResult) <> "OK" Then
                Throw New System.Exception("Error occurred in ws-function fensavo_set_production_variant, called from btnSF_choose_alt1_Click. Check ws-log for further details.")
            End If

        Catch ex As Exception
            logg("Errors occurred in btnSF_choose_alt1_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox("Produktionsvariant kunde inte sättas, se logg för ytterligare information.", MsgBoxStyle.Critical, "Fensavo - eTouch")
            Exit Sub
        End Try

        ' Reached only after an "OK" reply, because the Catch exits first. The message is
        ' Tl(4955), the variant digit, Tl(4956) and the eTouch order value, joined by spaces;
        ' Dispose then closes the form.
        MsgBox(tlFensavo.Tl(4955) + " " + strVariant_choosen + " " + tlFensavo.Tl(4956) + " " + strMachine_name + ".", vbInformation, "Fensavo - eTouch")
        Me.Dispose()
    End Sub

    Private Sub frmSFxx_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        translate_form()
    End Sub


    ''' <summary>
    ''' Exceptions are swallowed, so the form still loads with the controls' existing texts.
    ''' </summary>
    Private Sub translate_form()
        Try
            lblSF9_head.Text = tlFensavo.Tl(4955)
            btnSF_choose_alt1.Text = tlFensavo.Tl(172)
            btnSF_choose_alt2.Text = tlFensavo.Tl(172)
            btnSF_cancel.Text = tlFensavo.Tl(484)
        Catch ex As Exception

        End Try
    End Sub


End Class
