''' <summary>
''' A dialog that records a watch entry for a tool insert. The caller sets the public tool, insert,
''' location, production order and layout fields before showing it, then reads bolNew_cavity after
''' it closes to learn whether a record was saved. On load the captions are translated, and when the
''' caller is eTouch the fonts and positions are scaled and the on-screen keyboard buttons are
''' shown. Save needs an employee, a reason and the sample box ticked; it sends the data through
''' objws and closes only when the call answers "OK".
''' </summary>
Public Class frmCavity_reduction_watch
    Dim strMachine_id As String
    Public intLocation As Integer

    Public strTool_id As String
    Public strInsert_id As String
    ''' <summary>
    ''' Reset to False on every load and set True only after a successful save, so the caller can
    ''' test it once the form has closed.
    ''' </summary>
    Public bolNew_cavity As Boolean = False
    Public intP_order As Integer
    Public intOld_status As Integer
    Public intNew_status As Integer
    ''' <summary>
    ''' Scales font sizes and control coordinates on the eTouch path; for example, 1.5 moves a label
    ''' at (20, 40) to (30, 60).
    ''' </summary>
    Public dblEtouch_size_multiplier As Double
    ''' <summary>
    ''' Only the exact value "eTouch" triggers the scaled layout, and the empty default keeps the
    ''' designer layout.
    ''' </summary>
    Public strApp_starting_me As String = ""

    Private Sub translate_form()
        Try
            Text = tlFensavo.Tl(821) & " " & tlFensavo.Tl(646)
            ' The asterisk marks the fields that save requires.
            lblEmployee.Text = tlFensavo.Tl(763) & " *"
            lblReason.Text = tlFensavo.Tl(631) & " *"
            lblSample.Text = tlFensavo.Tl(794) & " *"
            btnSave.Text = tlFensavo.Tl(707)
            btnCancel.Text = tlFensavo.Tl(484)
        Catch ex As Exception
            ' An exception here skips the captions after the failing one, so those keep their
            ' designer text.
            logg("error translate_form(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim err_msg As String = "OK"

        Try

            Dim StrEmployee As String = txtEmployee.Text
            Dim StrReason As String = txtReason.Text
            Dim bolSample As Boolean
            If cbxSample.Checked Then bolSample = True Else bolSample = False

            ' An empty employee shows the employee message and nothing is sent, while text made
            ' only of spaces counts as filled in.
            If StrEmployee <> "" Then

                ' The sample box and a non-empty reason are checked here, after the employee,
                ' before the record is sent.
                If bolSample And StrReason <> "" Then
                    ' In proxy mode objws is replaced just before the call.
                    If BolProxy Then objws = webservicelocal_proxy()

                    strMachine_id = frmClient.usClient.Chosen_machine_id

                    err_msg = objws.fensavo_update_tool_inserts_watch(StrCompany_id, StrCompany_key, strTool_id, strInsert_id,
                                                                       intLocation, StrReason, intP_order, StrEmployee)

                    ' Any answer other than "OK" goes to error_number, and the form stays open so
                    ' the user can retry.
                    If err_msg <> "OK" Then
                        error_number(err_msg)
                    Else
                        bolNew_cavity = True
                        Close()
                    End If

                Else

                    ' A missing sample tick and an empty reason share this one message.
                    MsgBox(tlFensavo.Tl(535), MsgBoxStyle.Exclamation, tlFensavo.Tl(388))

                End If

            Else

                MsgBox(tlFensavo.Tl(730), MsgBoxStyle.Exclamation, tlFensavo.Tl(388))
            End If

        Catch ex As Exception
            ' Exceptions are only logged, so the form stays open and the user sees no message.
            logg("error btnSave_Click(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub frmCavity_reduction_close_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        translate_form()
        initialize_form()

        ' Runs after initialize_form, so the flag starts False each time the form loads.
        bolNew_cavity = False
    End Sub

    Private Sub initialize_form()
        Size = New Size(716, 394)
        'moving everything of etouch
        If strApp_starting_me = "eTouch" Then
            ' The header font is enlarged, but its position is not scaled.
            lblHead.Font = New Font(lblHead.Font.FontFamily, lblHead.Font.Size * dblEtouch_size_multiplier)
            lblEmployee.Font = New Font(lblEmployee.Font.FontFamily, lblEmployee.Font.Size * dblEtouch_size_multiplier)
            ' The other controls reuse the scaled employee font object.
            txtEmployee.Font = lblEmployee.Font
            lblReason.Font = lblEmployee.Font
            txtReason.Font = lblEmployee.Font
            lblSample.Font = lblEmployee.Font

            lblEmployee.Location = New Point(lblEmployee.Location.X * dblEtouch_size_multiplier, lblEmployee.Location.Y * dblEtouch_size_multiplier)
            lblReason.Location = New Point(lblReason.Location.X * dblEtouch_size_multiplier, lblReason.Location.Y * dblEtouch_size_multiplier)
            lblSample.Location = New Point(lblSample.Location.X * dblEtouch_size_multiplier, lblSample.Location.Y * dblEtouch_size_multiplier)

            txtEmployee.Location = New Point(txtEmployee.Location.X * dblEtouch_size_multiplier, txtEmployee.Location.Y * dblEtouch_size_multiplier)
            txtReason.Location = New Point(txtReason.Location.X * dblEtouch_size_multiplier, txtReason.Location.Y * dblEtouch_size_multiplier)
            cbxSample.Location = New Point(cbxSample.Location.X * dblEtouch_size_multiplier, cbxSample.Location.Y * dblEtouch_size_multiplier)

            ' Must run after the text boxes have moved, because each button sits 10 pixels to the
            ' right of its box; a box at x 150 and width 200 puts its button at x 360.
            btnWatch_cavity_reason.Location = New Point(txtReason.Location.X + txtReason.Size.Width + 10, txtReason.Location.Y)
            btnWatch_cavity_employee.Location = New Point(txtEmployee.Location.X + txtEmployee.Size.Width + 10, txtEmployee.Location.Y)

            ' The label heights are matched to their text boxes so the rows line up after scaling.
            lblEmployee.Size = New Size(lblEmployee.Size.Width, txtEmployee.Size.Height)
            lblReason.Size = New Size(lblReason.Size.Width, txtReason.Size.Height)

            ' These buttons are made visible only on the eTouch path.
            btnWatch_cavity_employee.Visible = True
            btnWatch_cavity_reason.Visible = True
        End If
    End Sub

    Private Sub btnWatch_cavity_reason_Click(sender As Object, e As EventArgs) Handles btnWatch_cavity_reason.Click
        Dim strReason As String = ""
        Dim bolYes_no As Boolean = False

        Try
            ' Repeats until the keyboard yields non-empty text; the only ways out are entering
            ' text or an exception.
            While Not bolYes_no

                Dim o_frmKeyboard As New frmKeyboard
                ' The loop relies on show_input_form writing the entered text back into strReason.
                o_frmKeyboard.show_input_form(strReason, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 10, "Fensavo - eTouch", tlFensavo.Tl(1618),
                                              0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)

                If strReason <> "" Then
                    txtReason.Text = strReason
                    bolYes_no = True
                Else
                    ' Empty input shows this message, and then the keyboard opens again.
                    MsgBox(tlFensavo.Tl(631) & " " & tlFensavo.Tl(1350), MsgBoxStyle.Information, "Fensavo - eTouch")

                End If
            End While

        Catch ex As Exception
            logg("Errors occurred in btnClose_cavity_reason_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnWatch_cavity_employee_Click(sender As Object, e As EventArgs) Handles btnWatch_cavity_employee.Click
        Dim strEmployee As String = ""
        Dim bolYes_no As Boolean = False

        Try
            ' This loop works the same way as the reason loop, but fills the employee field.
            While Not bolYes_no
                Dim o_frmKeyboard As New frmKeyboard

                o_frmKeyboard.show_input_form(strEmployee, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 10, "Fensavo - eTouch", tlFensavo.Tl(1495),
                                              0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)

                If strEmployee <> "" Then
                    txtEmployee.Text = strEmployee
                    bolYes_no = True
                Else
                    MsgBox(tlFensavo.Tl(730), MsgBoxStyle.Information, "Fensavo - eTouch")

                End If
            End While

        Catch ex As Exception
            logg("Errors occurred in btnClose_cavity_employee_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
