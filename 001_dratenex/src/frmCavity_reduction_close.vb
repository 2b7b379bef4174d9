''' <summary>
''' Records the closing of a tool's cavity insert and then restarts the machine's work order.
''' Callers set the tool, insert, location, production order and machine before showing the form. On
''' load the form applies the eTouch layout when that caller started it, and reads the state of
''' special function 209 for the machine. Saving requires the sample confirmation and a reason, then
''' sends a close action to the server. Only when the server accepts does it update the insert
''' fields and request the order restart, so callers can read bolNew_cavity and strOld_insert_id
''' after the form closes.
''' </summary>
Public Class frmCavity_reduction_close
    '------------------------------------------------------------------------------------------------------------------
    'properties
    '------------------------------------------------------------------------------------------------------------------
    Private strMachine_id As String
    Public intLocation As Integer
    Public strTool_id As String
    ''' <summary>
    ''' Holds the insert that was closed. It is set only after the server accepts the close.
    ''' </summary>
    Public strOld_insert_id As String
    Public strInsert_id As String
    ''' <summary>
    ''' Reset to False on every load and set True only after the server accepts the close, so a
    ''' caller can tell whether the close went through.
    ''' </summary>
    Public bolNew_cavity As Boolean = False
    Public intP_order As Integer
    Public intOld_status As Integer
    Public intNew_status As Integer
    Public strApp_starting_me As String = ""
    ''' <summary>
    ''' Scale applied to fonts and control positions in the eTouch layout; 1.5 moves a control at
    ''' (20, 40) to (30, 60).
    ''' </summary>
    Public dblEtouch_size_multiplier As Double = 1.5
    Public bolSF209_active As Boolean = False
    Public ordDetail_order As Order
    Public card_no As String
    Public work_order_no As String
    Public Property machine_id() As String
        Get
            Return strMachine_id
        End Get
        Set(ByVal value As String)
            strMachine_id = value
        End Set
    End Property
    Public Property Detail_order() As Order
        Get
            Return ordDetail_order
        End Get
        Set(ByVal value As Order)
            ordDetail_order = value
        End Set
    End Property
    Public Property sf209_active() As Boolean
        Get
            Return bolSF209_active
        End Get
        Set(ByVal value As Boolean)
            bolSF209_active = value
        End Set
    End Property
    '------------------------------------------------------------------------------------------------------------------
    'translate_form
    '------------------------------------------------------------------------------------------------------------------
    Private Sub translate_form()
        Try
            Me.Text = tlFensavo.Tl(792) & " " & tlFensavo.Tl(646)

            Me.lblEmployee.Text = tlFensavo.Tl(763) & " " & "*"
            Me.lblReason.Text = tlFensavo.Tl(631) & " " & "*"
            Me.lblSample.Text = tlFensavo.Tl(794) & " " & "*"
            Me.btnSave.Text = tlFensavo.Tl(707)
            Me.btnCancel.Text = tlFensavo.Tl(484)
        Catch ex As Exception
            logg("error translate_form(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    'btnCancel_Click
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    'btnSave_Click
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            Dim Employee As String = txtEmployee.Text
            Dim Reason As String = txtReason.Text

            Dim sample As Boolean
            If Me.cbxSample.Checked = True Then
                sample = True
            Else
                sample = False
            End If

            ' An unchecked sample box still counts as confirmed if the user answers Yes to the
            ' prompt. Answering No ends the save silently and leaves the form open.
            If Not sample Then
                If MsgBox(tlFensavo.Tl(935), MsgBoxStyle.YesNo, tlFensavo.Tl(646)) = MsgBoxResult.Yes Then
                    sample = True
                Else
                    sample = False
                End If
            End If

            If sample Then
                ' The reason must be non-empty; an empty reason shows the warning further down and
                ' sends nothing. The employee text is sent as typed.
                If Not Reason = "" Then

                    If BolProxy Then
                        objws = webservicelocal_proxy()
                    End If

                    ' Replaces any machine id the caller set through machine_id, so restart_order
                    ' and the fallbacks below use the client's chosen machine.
                    strMachine_id = frmClient.usClient.Chosen_machine_id

                    Dim call_function = New FensavoJsonSendData(FensavoJsonFunctions.Functions.tool_inserts)
                    Dim json_data = New FensavoReturnData

                    ' For a close action, the current insert is sent as old_insert_id and "0" as
                    ' the new insert; both fields take these values once the server accepted it,
                    ' so a refused or unsent save leaves the insert for the next try.
                    call_function.AddValue("tool_id", strTool_id)
                    call_function.AddValue("old_insert_id", strInsert_id)
                    call_function.AddValue("action", "close")
                    call_function.AddValue("insert_id", "0")
                    call_function.AddValue("insert_location", intLocation)
                    call_function.AddValue("reason", Reason)
                    call_function.AddValue("p_order", intP_order)
                    call_function.AddValue("who", Employee)

                    json_data = call_function.Execute()

                    ' A nonzero call_code means the server refused. If the reply carries a
                    ' translation key, that translated text is shown; otherwise a general error
                    ' text is shown. Either way the save stops before any local state changes.
                    If json_data.call_code Then
                        If json_data.call_message_translation Then
                            MsgBox(tlFensavo.Tl(json_data.call_message_translation), MsgBoxStyle.Critical, StrApp)
                            Exit Sub
                        Else
                            MsgBox(tlFensavo.Tl(6990), MsgBoxStyle.Critical, StrApp)
                            Exit Sub
                        End If
                    End If

                    bolNew_cavity = True
                    strOld_insert_id = strInsert_id
                    strInsert_id = "0"

                    If IsNothing(Detail_order) Then
                        Detail_order = New Order
                    End If

                    ' IIf evaluates both branches but keeps an existing order number; only a 0 is
                    ' replaced. For example, P_order 0 with intP_order 4711 gives 4711.
                    Detail_order.P_order = IIf(Detail_order.P_order = 0, intP_order, Detail_order.P_order)

                    If IsNothing(usFensavo) Then
                        usFensavo = New User
                    End If

                    ' Empty user fields are filled with the machine id, so a user created just
                    ' above gets both values from it.
                    usFensavo.Chosen_machine_id = IIf(usFensavo.Chosen_machine_id = "", machine_id, usFensavo.Chosen_machine_id)
                    usFensavo.Username = IIf(usFensavo.Username = "", machine_id, usFensavo.Username)

                    ' restart_order has no handler of its own. An exception there is logged by
                    ' this method's Catch and skips Me.Close, leaving the form open. A refused
                    ' restart only shows a message, so the form still closes.
                    restart_order()
                    Me.Close()
                Else
                    MsgBox(tlFensavo.Tl(535), MsgBoxStyle.Exclamation, tlFensavo.Tl(388))
                End If
            End If
        Catch ex As Exception
            logg("error btnSave_Click(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    'restart_order
    '------------------------------------------------------------------------------------------------------------------
    Private Sub restart_order()

        ' Prepares the restart request below.
        convert_date(Now)

        Dim call_function = New FensavoJsonSendData(FensavoJsonFunctions.Functions.restart_work_order_with_new_data)
        Dim json_data = New FensavoReturnData

        ' Asks the server to restart the work order identified by the order's card number on this
        ' machine, tagged as a cavity reduction change.
        call_function.AddValue("feature", "cavity_reduction")
        call_function.AddValue("card_no", Me.Detail_order.Card_no)
        call_function.AddValue("machine_id", machine_id)

        json_data = call_function.Execute

        ' A nonzero call_code is reported to the user and logged with the server message. The
        ' "[X]" placeholder in the translated text becomes a line break.
        If json_data.call_code Then
            MsgBox(tlFensavo.Tl(6130).Replace("[X]", vbCrLf), MsgBoxStyle.Exclamation, tlFensavo.Tl(6129))
            logg("frmCavity_reduction_close - restart_order, " & "failed to restart order, return message: " & json_data.call_message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Exit Sub
        End If

        ' Confirms the successful restart to the user.
        MsgBox(tlFensavo.Tl(796), MsgBoxStyle.Information, tlFensavo.Tl(388))

    End Sub
    '------------------------------------------------------------------------------------------------------------------
    'frmCavity_reduction_close_Load
    '------------------------------------------------------------------------------------------------------------------
    Private Sub frmCavity_reduction_close_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Layout runs before translation. Both must finish before the user can press Save, which
        ' is why bolNew_cavity is cleared here.
        initialize_form()
        translate_form()

        bolNew_cavity = False

    End Sub
    '------------------------------------------------------------------------------------------------------------------
    'initialize_form
    '------------------------------------------------------------------------------------------------------------------
    Private Sub initialize_form()

        Try
            ' Only the eTouch caller gets the enlarged touch layout with keyboard buttons; every
            ' other caller hides those buttons.
            If strApp_starting_me = "eTouch" Then
                Me.Size = New Size(716, 394)
                cbxSample.Size = New Size(50, 50)

                ' Only lblHead and lblEmployee are scaled from their own size. The other labels
                ' and text boxes reuse lblEmployee's scaled font, so they all end up the same
                ' size.
                lblHead.Font = New Font(lblHead.Font.FontFamily, lblHead.Font.Size * dblEtouch_size_multiplier)
                lblEmployee.Font = New Font(lblEmployee.Font.FontFamily, lblEmployee.Font.Size * dblEtouch_size_multiplier)
                txtEmployee.Font = lblEmployee.Font
                lblReason.Font = lblEmployee.Font
                txtReason.Font = lblEmployee.Font
                lblSample.Font = lblEmployee.Font

                ' Positions are scaled from the designer coordinates, so this must run only once
                ' per form instance or controls would drift further each time.
                lblEmployee.Location = New Point(lblEmployee.Location.X * dblEtouch_size_multiplier, lblEmployee.Location.Y * dblEtouch_size_multiplier)
                lblReason.Location = New Point(lblReason.Location.X * dblEtouch_size_multiplier, lblReason.Location.Y * dblEtouch_size_multiplier)
                lblSample.Location = New Point(lblSample.Location.X * dblEtouch_size_multiplier, lblSample.Location.Y * dblEtouch_size_multiplier)

                txtEmployee.Location = New Point(txtEmployee.Location.X * dblEtouch_size_multiplier, txtEmployee.Location.Y * dblEtouch_size_multiplier)
                txtReason.Location = New Point(txtReason.Location.X * dblEtouch_size_multiplier, txtReason.Location.Y * dblEtouch_size_multiplier)
                cbxSample.Location = New Point(cbxSample.Location.X * dblEtouch_size_multiplier, cbxSample.Location.Y * dblEtouch_size_multiplier)

                ' Each keyboard button is placed 10 pixels right of its text box. This uses the
                ' box positions already scaled above, so the order of these steps matters.
                btnClose_cavity_employee.Location = New Point(txtEmployee.Location.X + txtEmployee.Size.Width + 10, txtEmployee.Location.Y)
                btnClose_cavity_reason.Location = New Point(txtReason.Location.X + txtReason.Size.Width + 10, txtReason.Location.Y)

                ' Label heights are matched to the enlarged text boxes so each label lines up with
                ' its box.
                lblEmployee.Size = New System.Drawing.Size(lblEmployee.Size.Width, txtEmployee.Size.Height)
                lblReason.Size = New System.Drawing.Size(lblReason.Size.Width, txtReason.Size.Height)


                btnClose_cavity_reason.Visible = True
                btnClose_cavity_employee.Visible = True

            Else
                btnClose_cavity_reason.Visible = False
                btnClose_cavity_employee.Visible = False
            End If

            ' In VB an unset (Nothing) id compares equal to "", so the query is skipped until the
            ' caller assigns machine_id. Any error here is swallowed, leaving bolSF209_active at
            ' its earlier value.
            If strMachine_id <> "" Then
                bolSF209_active = objws.fensavo_get_special_function_state(StrCompany_id, StrCompany_key, machine_id, 209)
            End If

        Catch ex As Exception
        End Try

    End Sub
    '------------------------------------------------------------------------------------------------------------------
    'btnClose_cavity_reason_Click
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btnClose_cavity_reason_Click(sender As Object, e As EventArgs) Handles btnClose_cavity_reason.Click
        Dim strReturn_value As String = ""
        Dim bolRepeat As Boolean = False

        Try
            ' Reopens the on-screen keyboard after each empty result, with a hint in between,
            ' until a reason is entered. Only non-empty text reaches txtReason.
            While Not bolRepeat
                Dim frmKeyboard As New frmKeyboard
                ' strReturn_value is passed in and read back after the call to get the typed text.
                frmKeyboard.show_input_form(strReturn_value, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 50, "Fensavo - eTouch", tlFensavo.Tl(1618), 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)

                If strReturn_value <> "" Then
                    txtReason.Text = strReturn_value
                    bolRepeat = True
                Else
                    MsgBox(tlFensavo.Tl(631) & " " & tlFensavo.Tl(1350), MsgBoxStyle.Information, "Fensavo - eTouch")
                End If

            End While

        Catch ex As Exception
            logg("Errors occurred in btnClose_cavity_reason_Click, " & "message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
    '------------------------------------------------------------------------------------------------------------------
    'btnClose_cavity_employee_Click
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btnClose_cavity_employee_Click(sender As Object, e As EventArgs) Handles btnClose_cavity_employee.Click
        Dim strReturn_value As String = ""
        Dim bolRepeat As Boolean = False

        Try
            ' Same loop as the reason button: the keyboard reopens until a non-empty employee
            ' value is typed.
            While Not bolRepeat
                Dim frmKeyboard As New frmKeyboard
                ' Differs from the reason keyboard in its length argument and in passing the
                ' special-function 209 state read at load into the keyboard.
                frmKeyboard.show_input_form(strReturn_value, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 10, "Fensavo - eTouch", tlFensavo.Tl(1495), 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, sf209_active, 0, "", False)

                If strReturn_value <> "" Then
                    txtEmployee.Text = strReturn_value
                    bolRepeat = True
                Else
                    MsgBox(tlFensavo.Tl(730), MsgBoxStyle.Information, "Fensavo - eTouch")
                End If

            End While

        Catch ex As Exception
            logg("Errors occurred in btnClose_cavity_employee_Click, " & "message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

End Class
