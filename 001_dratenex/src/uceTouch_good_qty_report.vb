' A touch-screen control for entering a quantity on an on-screen keypad and reporting it through
' objws. The constructor stores the card context, reads feature flags with objws, and wires the
' private save and cancel events to save_record and cancel_button_click. A SAVE click on
' wubpButtonPanel raises the save event. save_record then runs verify_data, which can start and
' stop an order on the server, create a cancellation and prompt the user. It then converts and
' scales the quantity, passes it to send_good_qty_WS, and closes the parent form on success.
' Dragging gcTitle moves the parent form, using the drag flag and the two mouse offsets.
Imports DevExpress.XtraBars.Docking2010
Public Class uceTouch_good_qty_report
    ''' <summary>
    ''' Raised from wubpButtonPanel_ButtonClick for the HISTORICAL tag. RaiseEvent is synchronous,
    ''' so subscribers finish before the parent form is closed and disposed.
    ''' </summary>
    Public Event evtHistorical_button_clicked()
#Region "not needed code"


    ''' <summary>
    ''' True from a left mouse-down on gcTitle until mouse-up. gcTitle_MouseMove moves the parent
    ''' form only while it is set.
    ''' </summary>
    Private drag As Boolean = False

    ''' <summary>
    ''' Offset of the cursor from the parent form's corner, taken at mouse-down, so the grabbed
    ''' point stays under the cursor. Example: cursor X 500 with form Left 300 gives 200; moving the
    ''' cursor to 650 sets Left to 450.
    ''' </summary>
    Private mouse_x_pos As Integer
    Private mouse_y_pos As Integer

    ''' <summary>
    ''' Private events let button clicks reach handlers attached in the parameterized constructor;
    ''' with no handler attached, RaiseEvent does nothing.
    ''' </summary>
    Private Event evtCancel_button_clicked()


    ''' <summary>
    ''' Compares the Tag exactly with lowercase "maximize" and "close", unlike MaximizeWindow, which
    ''' upper-cases the tag. A non-string Tag becomes Nothing through TryCast and matches neither
    ''' branch.
    ''' </summary>
    Private Sub WindowsUIButtonPanel1_Click(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles bpButton_panel_close.ButtonClick
        Try
            Dim s As String = TryCast(e.Button.Properties.Tag, String)
            If s = "maximize" Then
                MaximizeWindow()
            ElseIf s = "close" Then
                ' Only closes the form here; the cancel path also disposes it.
                ParentForm.Close()

            End If

        Catch ex As Exception
            logg("exception in ucVersions - WindowsUIButtonPanel1_Click, message: " & ex.Message)
        End Try

    End Sub


#End Region
#Region "form properties"

    ''' <summary>
    ''' Context values set once by the parameterized constructor and read by the flag lookup,
    ''' captions, validation and web-service calls; the designer constructor leaves them Nothing.
    ''' </summary>
    Private Property company_key As String

    Private Property company_id As String

    Private Property machine_id As String
    Private Property card_no As String
    Private Property wo As String
    Private Property op As String
    ''' <summary>
    ''' Row of the card being reported. verify_data requires a card_no column, and
    ''' create_wo_record_if_needed reads several more columns from it.
    ''' </summary>
    Private Property drReported_row As DataRow

#End Region

    Private Event evtSave_button_clicked()

    ''' <summary>
    ''' Order matters: InitializeComponent must create the controls before the captions are set, and
    ''' the flags must be read before any save. The handlers are attached last, so clicks during
    ''' construction reach nothing. The row argument's reference is kept in drReported_row.
    ''' </summary>
    Public Sub New(ByVal pStrCompany_id As String, ByVal pStrCompany_key As String, ByVal pstrMachine_id As String, ByVal pstrLast_card_no_selected As String, ByVal pstrLast_wo_selected As String, ByVal pstrLast_op_selected As String, ByRef pdrReported_row As DataRow, ByVal time_diff As Integer, ByVal pMax_manual_qty As Integer, ByVal pbolLast_op_selected As Boolean, ByVal pbolUse_sf116_alternative_unit_recalc_factor As Boolean, ByVal pdblAlternate_unit_recalc_factor As Double, ByVal pManufact_order_line_no As Integer, ByVal pP_order As Integer)

        ' This call is required by the designer.
        InitializeComponent()
        setup_right_side_menu_buttons()
        ' Add any initialization after the InitializeComponent() call.
        company_id = pStrCompany_id
        company_key = pStrCompany_key
        machine_id = pstrMachine_id

        card_no = pstrLast_card_no_selected
        wo = pstrLast_wo_selected
        op = pstrLast_op_selected

        drReported_row = pdrReported_row
        iMax_manual_qty = pMax_manual_qty
        bolLast_op_selected = pbolLast_op_selected
        bolUse_sf116_alternative_unit_recalc_factor = pbolUse_sf116_alternative_unit_recalc_factor
        dblAlternate_unit_recalc_factor = pdblAlternate_unit_recalc_factor
        Manufact_order_line_no = pManufact_order_line_no
        p_order = pP_order

        ' Flags are read once, for this machine, so later saves use the state at construction
        ' time.
        check_active_SF()
        translate_form()
        ' After this, a SAVE or CANCEL tag click reaches save_record or cancel_button_click
        ' through RaiseEvent.
        AddHandler Me.evtSave_button_clicked, AddressOf save_record
        AddHandler Me.evtCancel_button_clicked, AddressOf cancel_button_click

    End Sub

    ''' <summary>
    ''' Closing and then disposing the parent form also disposes this control, because it is a child
    ''' of that form.
    ''' </summary>
    Private Sub cancel_button_click()
        'close form
        Try
            ParentForm.Close()
            ParentForm.Dispose()

        Catch ex As Exception
            logg("Errors occurred in uceTouch_good_qty_report, message: " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Captions are set by button index, so changing the panels' button order changes which caption
    ''' goes where. The first exception, such as an index past the end, silently skips every later
    ''' caption.
    ''' </summary>
    Private Sub translate_form()

        Try
            gcTitle.Text = tlFensavo.Tl(2715)
            ' Builds the prompt from two Tl entries, the wo and op values and two more entries. A
            ' Nothing wo or op throws here and leaves the panel captions unset.
            lblEnter_reporting_qty.Text = tlFensavo.Tl(6121) & vbNewLine & tlFensavo.Tl(634) & " " & wo.ToString & ", " & tlFensavo.Tl(1666) & " " & op.ToString

            wubpButtonPanel.Buttons(0).Properties.Caption = tlFensavo.Tl(43)
            wubpButtonPanel.Buttons(2).Properties.Caption = tlFensavo.Tl(484)
            wubpButtonPanel.Buttons(4).Properties.Caption = tlFensavo.Tl(3489)

            bpButton_panel_close.Buttons(0).Properties.Caption = tlFensavo.Tl(1673)
            bpButton_panel_close.Buttons(1).Properties.Caption = tlFensavo.Tl(792)

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Sends only after verify_data passes. Note that verify_data can already have changed server
    ''' data (order start and stop, end_time update, cancellation) before any later check rejects
    ''' the entry.
    ''' </summary>
    Private Sub save_record()
        Dim strWarehouse_location As String = ""
        Dim bolResult As Boolean = False
        Try
            'check fields
            If verify_data() = False Then
                ' Nothing is sent and the form stays open, so the user can correct the entry.
                show_three_second_message(tlFensavo.Tl(6122), ParentForm)
                Exit Sub

            End If


            ' The location prompt appears only with SF240 on and when the last op is not selected;
            ' otherwise an empty location is passed on.
            If bolSF240_active Then
                If bolLast_op_selected = False Then
                    strWarehouse_location = get_SF240_warehouselocation(StrCompany_id, strMachine_id)
                End If

            End If

            Dim sent_qty As Double

            ' Periods become commas, and the implicit String-to-Double conversion then uses the
            ' current culture. For example, "12.5" becomes "12,5", which is 12.5 where the comma
            ' is the decimal separator.
            sent_qty = txtQuantity_to_report.Text.Replace(".", ",")
            ' With the SF116 factor the quantity is divided by dblAlternate_unit_recalc_factor;
            ' entering 10 with a factor of 2.5 sends 4. verify_data rejects a zero factor for this
            ' path.
            If bolUse_sf116_alternative_unit_recalc_factor Then
                bolResult = send_good_qty_WS(scrap_card, sent_qty / dblAlternate_unit_recalc_factor, Format(Now, "yyyy-MM-dd HH:mm:ss"), "")
            Else
                ' Without SF116, the SF123 flag alone decides whether the same division applies
                ' before the card-based send.
                If bolSF123_active Then
                    sent_qty = sent_qty / dblAlternate_unit_recalc_factor
                End If
                bolResult = send_good_qty_WS(CStr(drReported_row.Item("card_no")), sent_qty, Format(Now, "yyyy-MM-dd HH:mm:ss"), "", machine_id, False, wo, op, Manufact_order_line_no, strWarehouse_location)

            End If
            ' On success the form closes and is disposed. On failure a message box appears and the
            ' form stays open for a retry.
            If bolResult = True Then
                show_three_second_message(tlFensavo.Tl(6128), ParentForm)
                ParentForm.Close()
                ParentForm.Dispose()
            Else
                MsgBox(tlFensavo.Tl(6127).Replace("[x]", vbNewLine), MsgBoxStyle.Exclamation, tlFensavo.Tl(6129))

            End If


        Catch ex As Exception
            logg("Errors occurred In uceTouch_good_qty_report, message : " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Shows ucSF240 in a modal host form and returns its return_value. The Return expression is
    ''' evaluated before Finally disposes the control and form, so the value is read while the
    ''' control still exists. An exception falls through to the empty-string return.
    ''' </summary>
    Private Function get_SF240_warehouselocation(ByVal company_id As String, ByVal machine_id As String) As String
        Dim frm As New frmEmpty_user_control_form
        Dim uc As New ucSF240(strMachine_id)
        Try
            frm.Text = tlFensavo.Tl(2581)
            frm.Size = New Point(500, 400)
            ' Equal minimum and maximum sizes fix the dialog at 500 by 400.
            frm.MaximumSize = frm.Size
            frm.MinimumSize = frm.Size
            CenterForm(frm)
            ' After centering, the top coordinate is halved, which lifts the dialog. A centered Y
            ' of 300 becomes 150.
            frm.Location = New Size(frm.Location.X, frm.Location.Y / 2)
            frm.Controls.Add(uc)

            uc.keyboardLanguage = strLanguage
            frm.BringToFront()
            frm.ShowDialog(Me)

            Return uc.return_value

        Catch ex As Exception
        Finally
            uc.Dispose()
            frm.Dispose()
        End Try
        Return ""
    End Function

#Region "Service_WS"


    ''' <summary>
    ''' Temporarily sets objws.Timeout to 40000 and restores the saved value in Finally. It returns
    ''' True only when strMsg equals "OK" ignoring case. An exception shows a message box, is
    ''' logged, and returns False.
    ''' </summary>
    Public Function send_good_qty_WS(ByVal card_no As String, ByVal good_qty As Double, ByVal trans_time As String, ByVal good_note As String, Optional ByVal strReporting_machine_id As String = "", Optional ByVal bolAssign_porder As Boolean = False, Optional ByVal ManufactOrderNo As String = "", Optional ByVal ManufactRowNo As String = "", Optional ByVal ManufactOrderLineNo As String = "", Optional ByVal strWarehouse_location As String = "") As Boolean
        Dim bolReturn_value As Boolean
        Dim strEmployee_id As String
        Dim strMsg As String
        Dim intmsDelay As Integer = objws.Timeout
        Try
            objws.Timeout = 40000

            ' The reporting machine is always this control's machine_id, whatever the caller
            ' passed.
            strReporting_machine_id = machine_id


            ' With SF56 on and a nonzero p_order, the result comes from the p_order-specific objws
            ' call.
            If bolSF56_active AndAlso p_order <> 0 Then
                strMsg = objws.fensavo_receive_good_qty_by_p_order(StrCompany_id, StrCompany_key, strReporting_machine_id, trans_time, card_no, good_qty, strEmployee_id, good_note, p_order)


            Else
                strMsg = ""
                ' Otherwise a receive_good_qty request is built from named values and executed.
                ' strMsg keeps the empty value assigned just above.
                Dim receive_good_qty_send_data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.receive_good_qty)
                Dim receive_good_qty_return_forecast As New FensavoReturnData
                receive_good_qty_send_data.AddValue("machine_id", machine_id)
                receive_good_qty_send_data.AddValue("card_no", CStr(Integer.MinValue))
                receive_good_qty_send_data.AddValue("trans_time", trans_time)
                receive_good_qty_send_data.AddValue("assign_p_order", False)
                receive_good_qty_send_data.AddValue("manufactorderno", "")
                receive_good_qty_send_data.AddValue("manufactrow", "")
                receive_good_qty_send_data.AddValue("manufactorder_line_no", "")
                receive_good_qty_send_data.AddValue("warehouse_location", "")
                receive_good_qty_send_data.AddValue("employee", strEmployee_id)
                receive_good_qty_send_data.AddValue("good_qty", good_qty)


                receive_good_qty_send_data.Execute()

            End If

            If UCase(strMsg) <> "OK" Then
                bolReturn_value = False
            Else
                bolReturn_value = True
            End If
        Catch ex As Exception
            MsgBox("Ett fel uppstod när data skulle sparas.." & ex.Message)

            logg("Error sending good qty " & ex.Message)
        Finally
            ' Restoring in Finally means that later objws calls, including calls after an
            ' exception, use the original timeout.
            objws.Timeout = intmsDelay
        End Try

        Return bolReturn_value
    End Function

#End Region

    ''' <summary>
    ''' Compares the start quantity, plus what is already produced, with the new entry, using the
    ''' first row returned for the card. Example: a start quantity of 100, 95 produced and 10
    ''' entered gives 105 &gt; 100, which prompts. No clears the field and returns False; Yes
    ''' continues. An invalid dataset shows a message but still returns True, and an exception is
    ''' logged and returns True.
    ''' </summary>
    Private Function check_SF113_previous_reportings() As Boolean
        Try
            Dim ds As New DataSet
            Dim dblQty_to_op_when_starting As Double = 0
            Dim dblProduced_op_qty As Double = 0
            Dim dblQty_to_be_reported As Double = 0

            ds = objws.fensavo_get_SF113_data_fensavo(StrCompany_id, StrCompany_key, drReported_row.Item("card_no"))

            If ds_is_valid(ds) = True Then
                'fore_too_antal_av = qty_to operation, when order is started
                dblQty_to_op_when_starting = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("fore_too_antal_av")), 0, ds.Tables(0).Rows(0).Item("fore_too_antal_av"))

                'produced_op_qty
                dblProduced_op_qty = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("produced_op_qty")), 0, ds.Tables(0).Rows(0).Item("produced_op_qty"))

                'quantity_to_be_reporting = current reporting
                dblQty_to_be_reported = IIf(IsNumeric(txtQuantity_to_report.Text) = True, CDbl((txtQuantity_to_report.Text).replace(".", ",")), 0)


                ' With nothing produced yet, no warning is shown, however large the entry.
                If dblProduced_op_qty > 0 Then


                    ' A DBNull start quantity maps to 0. The extra IsDBNull test keeps that 0 from
                    ' always triggering the prompt.
                    If dblQty_to_op_when_starting < dblProduced_op_qty + dblQty_to_be_reported And Not IsDBNull(ds.Tables(0).Rows(0).Item("fore_too_antal_av")) Then
                        If MsgBox(tlFensavo.Tl(2640) & " (" & CStr(Math.Round(dblProduced_op_qty + dblQty_to_be_reported, 2)) & ") " & tlFensavo.Tl(2641) & " (" & CStr(Math.Round(dblQty_to_op_when_starting, 2)) & ") " & vbNewLine & tlFensavo.Tl(2642), MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Fensavo - eTouch") = MsgBoxResult.No Then

                            txtQuantity_to_report.Focus()
                            txtQuantity_to_report.Text = ""
                            Return False
                        End If

                    End If

                End If

            Else
                MsgBox(tlFensavo.Tl(1767) & " " & drReported_row.Item("card_no") & tlFensavo.Tl(3138), MsgBoxStyle.Exclamation, "Fensavo - eTouch")

            End If


        Catch ex As Exception
            logg("Errors occurred in check_SF113_previous_reportings, message : " & ex.Message)

        End Try
        Return True
    End Function

    ''' <summary>
    ''' Reads eight flags one call at a time. If a call throws, flags already read keep their values
    ''' and the rest stay False; the control and its Parent are disposed after a message.
    ''' </summary>
    Private Sub check_active_SF()
        Try
            bolSF56_active = objws.fensavo_get_sf_state(company_id, company_key, machine_id, 56)
            bolSF99_active = objws.fensavo_get_sf_state(company_id, company_key, machine_id, 99)
            bolSF113_active = objws.fensavo_get_sf_state(company_id, company_key, machine_id, 113)
            bolSF123_active = objws.fensavo_get_sf_state(company_id, company_key, machine_id, 123)
            bolSF192_active = objws.fensavo_get_sf_state(company_id, company_key, machine_id, 192)
            bolSF214_active = objws.fensavo_get_sf_state(company_id, company_key, machine_id, 214)
            bolSF240_active = objws.fensavo_get_sf_state(company_id, company_key, machine_id, 240)
            bolSF245_active = objws.fensavo_get_sf_state(company_id, company_key, machine_id, 245)

        Catch ex As Exception
            show_three_second_message(tlFensavo.Tl(6119), Parent)
            Me.Dispose()
            Parent.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Default False, so a feature stays off unless check_active_SF reads it as on.
    ''' </summary>
    Private bolSF56_active As Boolean = False
    Private bolSF99_active As Boolean = False

    Private bolSF113_active As Boolean = False
    Private bolSF123_active As Boolean = False
    Private bolSF192_active As Boolean = False
    Private bolSF214_active As Boolean = False
    Private bolSF240_active As Boolean = False
    Private bolSF245_active As Boolean = False

    ''' <summary>
    ''' Copied from the constructor. bolLast_op_selected skips the SF240 prompt, the factor scales
    ''' the quantity, and a nonzero p_order selects the p_order send route.
    ''' </summary>
    Private iMax_manual_qty As Integer = 0
    Private bolLast_op_selected As Boolean = False
    Private bolUse_sf116_alternative_unit_recalc_factor As Boolean
    Private dblAlternate_unit_recalc_factor As Double
    Private Manufact_order_line_no As Integer
    Private p_order As Integer

    ''' <summary>
    ''' Designer constructor. No context, handlers or flags are set, so SAVE and CANCEL clicks raise
    ''' events that nobody handles.
    ''' </summary>
    Public Sub New()

        'This call is required by the designer
        InitializeComponent()

        'Add initialization code after the call to InitializeComponent
        setup_right_side_menu_buttons()
    End Sub

    Private Sub setup_right_side_menu_buttons()

    End Sub

    Private Sub wubpButtonPanel_ButtonChecked(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles wubpButtonPanel.ButtonChecked
        Try
            UCase(e.Button.Properties.Tag)


        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' The Tag is upper-cased, so "save" and "Save" both match; unrecognised tags do nothing.
    ''' </summary>
    Private Sub wubpButtonPanel_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles wubpButtonPanel.ButtonClick
        'can do a specific event depending on which button is pressed
        Try

            Select Case UCase(e.Button.Properties.Tag)
                Case "SAVE"
                    RaiseEvent evtSave_button_clicked()

                Case "CANCEL"
                    RaiseEvent evtCancel_button_clicked()

                Case "HISTORICAL"
                    RaiseEvent evtHistorical_button_clicked()

                    ' The form is closed and disposed only after the HISTORICAL subscribers have
                    ' returned.
                    ParentForm.Close()
                    ParentForm.Dispose()

            End Select


        Catch ex As Exception
            logg("Errors occurred in wubpButtonPanel_ButtonClick, message : " & ex.Message)
        End Try


    End Sub


    Private Sub wubpButtonPanel_ButtonUnchecked(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles wubpButtonPanel.ButtonUnchecked
        Try
            UCase(e.Button.Properties.Tag)

        Catch ex As Exception

        End Try

    End Sub
#Region "form move code"
    ''' <summary>
    ''' A left press starts a drag and records the offsets. A right press toggles between normal and
    ''' maximized without changing the close panel's maximize caption, which MaximizeWindow does
    ''' update.
    ''' </summary>
    Private Sub gcTitle_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcTitle.MouseDown
        Try

            If e.Button = Windows.Forms.MouseButtons.Left Then

                drag = True ' Sets dragging to true
                mouse_x_pos = Cursor.Position.X - ParentForm.Left
                mouse_y_pos = Cursor.Position.Y - ParentForm.Top
            ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
                drag = False
                If ParentForm.WindowState <> FormWindowState.Normal Then
                    ParentForm.WindowState = FormWindowState.Normal
                Else
                    ParentForm.WindowState = FormWindowState.Maximized
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub gcTitle_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcTitle.MouseMove
        Try

            If drag = True Then
                ' New position = cursor minus the stored offset, which keeps the grab point fixed.
                ParentForm.Top = Cursor.Position.Y - mouse_y_pos
                ParentForm.Left = Cursor.Position.X - mouse_x_pos
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Ends the drag, so later mouse moves leave the form in place.
    ''' </summary>
    Private Sub gcTitle_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcTitle.MouseUp
        drag = False
    End Sub

    ''' <summary>
    ''' Toggles the parent form's state and swaps the caption of the close-panel button whose Tag
    ''' upper-cases to MAXIMIZE. The caption for the normal state matches the one translate_form
    ''' sets at start.
    ''' </summary>
    Private Sub MaximizeWindow()

        If ParentForm.WindowState <> FormWindowState.Normal Then
            ParentForm.WindowState = FormWindowState.Normal
            For Each ldrItem As WindowsUIButton In bpButton_panel_close.Buttons
                If UCase((CType(ldrItem, DevExpress.XtraEditors.ButtonPanel.BaseButton)).Tag) = "MAXIMIZE" Then
                    CType(ldrItem, DevExpress.XtraEditors.ButtonPanel.BaseButton).Caption = tlFensavo.Tl(1673)
                End If

            Next
        Else
            ParentForm.WindowState = FormWindowState.Maximized

            For Each ldrItem As WindowsUIButton In bpButton_panel_close.Buttons
                If UCase((CType(ldrItem, DevExpress.XtraEditors.ButtonPanel.BaseButton)).Tag) = "MAXIMIZE" Then
                    CType(ldrItem, DevExpress.XtraEditors.ButtonPanel.BaseButton).Caption = tlFensavo.Tl(1092)
                End If

            Next

        End If

    End Sub
#End Region

    ''' <summary>
    ''' Appends the pressed key's Text through late binding. Nothing is checked here; whether the
    ''' typed text is a valid number is tested only at save time.
    ''' </summary>
    Private Sub Key_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click, btn1.Click, btn2.Click, btn3.Click, btn4.Click, btn5.Click, btn6.Click, btn7.Click, btn8.Click, btn9.Click, btnDot.Click, btnMinus.Click
        Try
            Me.txtQuantity_to_report.Text = Me.txtQuantity_to_report.Text & sender.text
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Removes the last character, and does nothing when the field is empty.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        'clear one step left
        Try
            If Len(txtQuantity_to_report.Text) > 0 Then
                txtQuantity_to_report.Text = txtQuantity_to_report.Text.Substring(0, Len(txtQuantity_to_report.Text) - 1)
            End If


        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs checks in order, and the first failure returns False. When SF113 is active its result
    ''' is returned at once, so later checks run only when it is off. An exception anywhere falls
    ''' through to Return True.
    ''' </summary>
    Private Function verify_data() As Boolean
        Try
            ' card_no holds the selected card from the constructor and must pass IsNumeric.
            If Not IsNumeric(card_no) Then
                show_three_second_message(tlFensavo.Tl(6117), Parent)
                Return False
            End If

            ' wo and op must both contain at least one non-whitespace character.
            If String.IsNullOrEmpty(wo) OrElse _
                String.IsNullOrEmpty(op) OrElse _
                String.IsNullOrWhiteSpace(wo) OrElse _
                String.IsNullOrWhiteSpace(op) Then

                show_three_second_message(tlFensavo.Tl(6118), Parent)

                Return False

            End If

            'check that required columns exists
            If drReported_row.Table.Columns.Contains("card_no") = False Then
                show_three_second_message(tlFensavo.Tl(6124), ParentForm)
                Return False
            End If

            If bolSF99_active = True Then
                'needed columns
                If drReported_row.Table.Columns.Contains("planned_op_qty") = False Then
                    show_three_second_message("[SF99] " & tlFensavo.Tl(6125), ParentForm)
                    Return False
                End If
            End If

            If bolSF192_active = True Then
                ' The server decides whether this quantity is allowed for the card, based on the
                ' StringToDouble value of the text.
                If objws.fensavo_verify_SF192_qty_reporting(StrCompany_id, StrCompany_key, strMachine_id, drReported_row.Item("card_no"), StringToDouble(txtQuantity_to_report.Text)) = False Then
                    show_three_second_message(tlFensavo.Tl(4432) & vbNewLine & tlFensavo.Tl(4433), ParentForm)
                    Return False

                End If

            End If

            ' This step can start and stop an order and rewrite end_time on the server before the
            ' quantity checks below run.
            If create_wo_record_if_needed(strMachine_id) <> "OK" Then
                'this error message should never be shown
                logg("Failed starting/stopping order when reporting good_qty, SF214 trigger this ...")
                show_three_second_message(tlFensavo.Tl(5364), ParentForm)
                Return False
            End If

            'kolla att manuellt inmatad kvantitet inte är för stor
            If intMax_manual_qty <> 0 Then
                If intMax_manual_qty < Math.Abs(StringToDouble(txtQuantity_to_report.Text)) Then
                    MsgBox(tlFensavo.Tl(5972).Replace("[x]", intMax_manual_qty.ToString), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                    Return False
                End If
            End If



            ' If the server reports the card as fully reported, answering Yes creates a
            ' cancellation with reason 1. Either way validation continues, and the quantity is
            ' still sent.
            If bolSF99_active = True Then
                'check cancel order if already completed

                If objws.fensavo_is_fully_reported_card_no(StrCompany_id, StrCompany_key, drReported_row.Item("card_no"), StringToDouble(txtQuantity_to_report.Text), drReported_row.Item("planned_op_qty")) Then

                    If MsgBox(tlFensavo.Tl(2917), MsgBoxStyle.YesNo, tlFensavo.Tl(2918)) = MsgBoxResult.Yes Then

                        Dim code_stop As cancellation_reasons = 1

                        Dim i_create_cancel As Integer = objws.fensavo_create_order_cancellation_16_1_29(StrCompany_id, StrCompany_key, drReported_row.Item("card_no"), drReported_row.Item("planned_op_qty"), 0, strMachine_id, strErp_reporting_resource, code_stop)
                        ' A nonzero result is logged as a created cancellation, and zero as a
                        ' failure; neither changes the return value.
                        If i_create_cancel <> 0 Then
                            logg("uceTouch_good_qty_report, save_record : Cancellation created successfully, strSF99_selected_card : " & drReported_row.Item("card_no") & ", strMachine_id : " & strMachine_id & ", strErp_reporting_resource : " & strErp_reporting_resource)
                        Else
                            logg("uceTouch_good_qty_report, save_record : FAILED creating cancellation, strSF99_selected_card : " & drReported_row.Item("card_no") & ", strMachine_id : " & strMachine_id & ", strErp_reporting_resource : " & strErp_reporting_resource)

                        End If

                    End If

                End If

            End If


            If bolSF113_active = True Then
                Return check_SF113_previous_reportings()
            End If


            If bolUse_sf116_alternative_unit_recalc_factor = True Then
                If dblAlternate_unit_recalc_factor = 0 Then
                    show_three_second_message(tlFensavo.Tl(6129), ParentForm)
                    Return False
                End If

            End If

        Catch ex As Exception

        End Try
        Return True
    End Function

    ''' <summary>
    ''' When no order record exists for the card on the machine, starts an order and stops it at
    ''' once. In every non-Nothing case it then moves end_time on the last ended record. It returns
    ''' "OK" unless the row is Nothing or an exception occurs; a failed start shows a message but
    ''' still returns "OK".
    ''' </summary>
    Public Function create_wo_record_if_needed(ByVal strReporting_machine_id As String) As String
        Dim bolResult As String = "OK"
        Dim returnMessage As String

        Try
            Dim strSql As String
            Dim wo_start_user As String
            Dim wo_stop_user As String
            Dim dr As DataRow


            dr = drReported_row

            If Not IsNothing(dr) Then
                'if no order is running, start it on selected machine

                If Not objws.fensavo_check_wo_existing_card(StrCompany_id, StrCompany_key, dr("card_no"), strReporting_machine_id) Then

                    'start order

                    wo_start_user = StrCompany_id & ";"
                    ' The start string is positional, semicolon-delimited fields, so the order and
                    ' the literal 0 and 1 fields must match what the start call reads.
                    wo_start_user &= StrCompany_key & ";"
                    wo_start_user &= strReporting_machine_id & ";"
                    wo_start_user &= ";"
                    wo_start_user &= dr("card_no") & ";"
                    wo_start_user &= dr("work_order_no") & ";"
                    wo_start_user &= dr("part_no") & ";"
                    wo_start_user &= dr("part_description") & ";"
                    ' The decimal period in planned_op_qty becomes a comma in the start string.
                    wo_start_user &= dr("planned_op_qty").ToString.Replace(".", ",") & ";"
                    wo_start_user &= dr("plan_cycle_time") & ";"
                    wo_start_user &= "1;"
                    wo_start_user &= dr("planned_setup_time") & ";"
                    wo_start_user &= dr("capacity_factor") & ";"
                    wo_start_user &= dr("op_number") & ";"
                    wo_start_user &= "0;"
                    wo_start_user &= dr("revision") & ";"
                    wo_start_user &= "0;"
                    wo_start_user &= "1;"
                    wo_start_user &= "0;"
                    wo_start_user &= ";"
                    wo_start_user &= ";"

                    Dim wo_start_msg As String = objws.fensavo_start_work_order_21_4_0(StrCompany_id, StrCompany_key, wo_start_user, strReporting_machine_id, "eTouch", False, "", False, False, True)

                    returnMessage = handle_ws_start_order_result(returnMessage, ParentForm)

                    ' Whether the stop is sent depends on wo_start_msg matching "OK" exactly,
                    ' case-sensitive.
                    If wo_start_msg = "OK" Then

                        'stop order

                        wo_stop_user = StrCompany_id & ";"
                        wo_stop_user &= StrCompany_key & ";"
                        wo_stop_user &= strReporting_machine_id & ";"
                        ' The stop time is the current local time, in the same yyyy-MM-dd HH:mm:ss
                        ' layout used elsewhere.
                        wo_stop_user &= Format(Now(), "yyyy-MM-dd HH:mm:ss") & ";"
                        wo_stop_user &= dr("card_no") & ";"
                        wo_stop_user &= dr("work_order_no") & ";"
                        wo_stop_user &= "1;"
                        wo_stop_user &= dr("part_no") & ";"
                        wo_stop_user &= dr("part_description") & ";"
                        wo_stop_user &= dr("planned_op_qty") & ";"
                        wo_stop_user &= dr("plan_cycle_time") & ";"

                        Dim wo_stop_msg As String = objws.fensavo_stop_work_order_16_1_123(StrCompany_id, StrCompany_key, wo_stop_user, strReporting_machine_id, "eTouch", "", False)

                        ' A failed stop is only logged, and the function still returns "OK".
                        If UCase(wo_stop_msg) <> "OK" Then
                            logg("create_wo_if_needed : Could not stop order " & dr("work_order_no") & ", card_no : " & dr("card_no"))
                        End If

                    Else
                        MsgBox(tlFensavo.Tl(6130).Replace("[X]", vbNewLine), MsgBoxStyle.Exclamation, tlFensavo.Tl(6129))

                    End If

                End If

                'where-clausul är = maskin och pågående kort
                strSql = "update object_work_order set end_time = '" & Format(DateAdd(DateInterval.Second, 10, Now), "yyyy-MM-dd HH:mm:ss") & "' where company_id = '" & sql_escape(StrCompany_id) & "' "
                strSql &= " and machine_id = '" & sql_escape(strReporting_machine_id) & "' and card_no = '" & sql_escape(dr("card_no")) & "' "
                'if end_time is not null avoid to update ended ops
                strSql &= " and isnull(end_time, '2999-01-01') < '" & Format(DateAdd(DateInterval.Second, 10, Now), "yyyy-MM-dd HH:mm:ss") & "' "
                'Only work on last started p_order
                strSql &= " and p_order = (select max(p_order) from object_work_order where card_no = '" & sql_escape(dr("card_no")) & "' and end_time is not null and machine_id = '" & sql_escape(strReporting_machine_id) & "' and company_id = '" & sql_escape(StrCompany_id) & "' )"

                ' The statement runs through objws with the global strMachine_id. Any result other
                ' than "OK" is only logged.
                Dim objtool_ws As String = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, strMachine_id, strSql)

                If objtool_ws <> "OK" Then
                    logg("create_wo_record_if_needed : Failed updating end_time of card_no : " & dr("card_no") & " for machine_id : " & strMachine_id & " using this SQL : " & vbNewLine & strSql & vbNewLine)

                End If


            Else
                MsgBox(tlFensavo.Tl(2570), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                bolResult = "Error"
            End If

        Catch ex As Exception
            logg("Errors occurred in get_wo_start_msg, message : " & ex.Message)
            bolResult = "Error"
        End Try

        Return bolResult

    End Function

    ''' <summary>
    ''' Concatenating with "" turns Nothing into an empty string. Doubling each quote keeps values
    ''' inside their SQL literal, so it's becomes it''s.
    ''' </summary>
    Private Function sql_escape(ByVal value As Object) As String
        Dim strValue As String = "" & value
        Return strValue.Replace("'", "''")
    End Function

End Class
