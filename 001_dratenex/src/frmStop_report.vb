''' <summary>
''' Lets an operator pick a stop reason for a machine and reports it through a JSON web call. The
''' caller sets the machine id, the message and heading shown for an empty choice, and whether a
''' no-stop-reason entry is added, before Load fills the combo box. On Save, a reply of OK (case and
''' outer spaces ignored) sets bolNew_stop_reason, leaves the chosen code and description in the
''' public fields and closes the form. Any other reply shows a message and leaves the form open.
''' </summary>
Public Class frmStop_report

#Region "Public_value_sending"
    Public StrStop_report_machine_id As String
    Public StrMess As String
    Public StrHead As String
    Public StrNew_stop_reason As String
    Public StrNew_stop_description As String
    Public bolNew_stop_reason As Boolean = False
    Public bolAdd_no_stopreason As Boolean = False

#End Region 'Public_value_sending

    Private Sub btnReport_stopreason_save_Click(sender As Object, e As EventArgs) Handles btnReport_stopreason_save.Click
        Try
            ' Cleared first so any failed attempt leaves the flag False.
            bolNew_stop_reason = False
            If BolProxy Then
                ' When BolProxy is set, objws is reassigned from the proxy variant before the
                ' call.
                objws = [webservicelocal_proxy]()
            End If
            If cmbReport_stop_reason.SelectedIndex > -1 Then
                ' The selected item is cast to TextToValue; its value is the reason code sent to
                ' the service, while the description is taken separately from the combo box.
                StrNew_stop_reason = CType(cmbReport_stop_reason.SelectedItem, TextToValue).value
                StrNew_stop_description = get_value_in_combobox_end(cmbReport_stop_reason)
                Dim rd As FensavoReturnData
                Dim rst As String
                Dim obj As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.report_stop_reason)
                obj.AddValue("machine_id", StrStop_report_machine_id)
                obj.AddValue("username", frmClient.usClient.Username)
                obj.AddValue("stop_reason", StrNew_stop_reason)

                rd = obj.Execute()

                ' On call_code 0 the message is the result; otherwise the failure is logged and
                ' its message still becomes rst, so both paths reach the same OK check.
                If rd.call_code = 0 Then
                    rst = CType(rd.call_message, String)
                Else
                    logg("frmEtouch - evaluate_input_expression sign_out_employee_at_machine, call_code: " & CType(rd.call_code, String) & ", call_message: " & CType(rd.call_message, String))
                    rst = rd.call_message
                End If

                If Not Trim(UCase(rst)) = "OK" Then
                    ' Only this exact reply text is mapped to translated message 6965; every other
                    ' non-OK text goes to error_number.
                    If rst = "Failed to verify that current stop time is not exceding maximum stop length for the selected stop reason." Then
                        MsgBox(tlFensavo.Tl(6965))
                    Else
                        error_number(rst)
                    End If
                Else
                    bolNew_stop_reason = True
                    Close()
                End If
            Else
                ' No selection: the caller's StrMess and StrHead are shown and the form stays
                ' open.
                MsgBox(StrMess, MsgBoxStyle.Exclamation, StrHead)
                Exit Sub
            End If
        Catch ex As Exception
            ' Exceptions are only logged, with no message shown to the user.
            logg("error btnReport_stopreason_save_Click(), " & ex.Message)
        End Try
    End Sub

    Private Sub btnReport_stopreason_cancel_Click(sender As Object, e As EventArgs) Handles btnReport_stopreason_cancel.Click
        ' Cancel clears the flag so the caller sees that no reason was reported.
        bolNew_stop_reason = False
        Me.Close()

    End Sub

    Private Sub frmStop_report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' A load failure is only logged; an empty list then makes Save show only StrMess.
            fill_stop_reason_combobox(cmbReport_stop_reason, StrStop_report_machine_id, bolAdd_no_stopreason)
        Catch ex As Exception
            logg("error frmStop_report_Load(), " & ex.Message)
        End Try
    End Sub
End Class
