''' <summary>
''' Administers performance deviation codes through the `objwsAdmin` web service, showing them in a
''' grid and editing them through a set of text boxes and combo boxes. `load_codes` fills the grid,
''' `load_groups` fills the group combo box and `load_colors` fills the colour combo box. Edit
''' copies the single selected grid row into the fields and stores its number in `record_no`. Update
''' sends that number back, while Save new sends record 0 with the create flag set, and Delete
''' removes the selected row. After any successful change the grid is reloaded, so the grid and the
''' service stay in step.
''' </summary>
Public Class ucAdmin_performance_deviation_codes

    ''' <summary>
    ''' Number of the record loaded by Edit, or -1 when none is loaded; Update does nothing while it
    ''' is -1, and a successful update, `clear_form` and Edit on a row with a null number all reset
    ''' it.
    ''' </summary>
    Private record_no As Integer = -1
    ''' <summary>
    ''' Bound to `gcCodes` in the constructor, and read by `restore_xml_settings` to load the saved
    ''' grid settings for this function name and owner.
    ''' </summary>
    Private lhLayout_handler As Layout_Handler
    ''' <summary>
    ''' Filled once in the constructor; `load_codes` uses it to turn each grid column's field name
    ''' into a caption.
    ''' </summary>
    Private ttTranslate_table As New Translate_Tables

    ''' <summary>
    ''' Order matters here: the translation table and layout handler must exist before `load_codes`,
    ''' because `load_codes` translates column captions and calls `restore_xml_settings`, which uses
    ''' the handler.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        ttTranslate_table.load_translation()
        translate_form()
        lhLayout_handler = New Layout_Handler(gcCodes)
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "admin_performance_deviation_codes_table"
        lhLayout_handler.custom_overview_menu_name = "table"
        load_codes()
        load_groups()
        load_colors()
        ' The test coder button is shown only when the company id equals "1001"; otherwise it
        ' keeps its designer visibility.
        If StrCompany_id = "1001" Then btnTest_coder.Visible = True
    End Sub

    Private Sub translate_form()
        btnDelete.Text = tlFensavo.Tl(281)
        btnSave_new.Text = tlFensavo.Tl(515)
        btnEdit.Text = tlFensavo.Tl(506)
        btnUpdate.Text = tlFensavo.Tl(169)
        btnClose.Text = tlFensavo.Tl(484)
        lblHeader.Text = tlFensavo.Tl(4957)
        lblCode.Text = tlFensavo.Tl(4959)
        lblCode_description.Text = tlFensavo.Tl(19)
        lblNotes.Text = tlFensavo.Tl(638)
        lblGroup_id.Text = tlFensavo.Tl(199)
        lblCode_order.Text = tlFensavo.Tl(264)
        lblActive.Text = tlFensavo.Tl(786)
        lblColor.Text = tlFensavo.Tl(832)
        lblHelptext.Text = tlFensavo.Tl(4827)
        lblSMS.Text = tlFensavo.Tl(99)
        lblSMS_message_text.Text = tlFensavo.Tl(4964)
        lblEmail.Text = tlFensavo.Tl(4938)
        lblEmail_message.Text = tlFensavo.Tl(4965)
        lblExternal_command.Text = tlFensavo.Tl(2896)
        lblOPC_action_record_link.Text = tlFensavo.Tl(4962)
    End Sub
    ''' <summary>
    ''' Resets only the input fields; `record_no`, the Update button and the grid are left as they
    ''' are.
    ''' </summary>
    Private Sub clear_fields()
        txtCode.Text = ""
        txtCode_description.Text = ""
        txtNotes.Text = ""
        cbxGroup_id.Text = ""
        txtCode_order.Text = ""
        chkActive.CheckState = CheckState.Unchecked
        cbxColor.Text = ""
        txtHelptext.Text = ""

        txtEmail.Text = ""
        txtSMS.Text = ""
        txtSMS_message_text.Text = ""
        txtEmail_message.Text = ""
        txtExternal_command.Text = ""
        txtOPC_action_record_link.Text = ""
    End Sub
    ''' <summary>
    ''' Unlike `clear_fields`, this also forgets the loaded record, disables Update and detaches the
    ''' grid's data, so callers reload the grid afterwards as Delete does.
    ''' </summary>
    Public Sub clear_form()
        Call clear_fields()
        record_no = -1
        btnUpdate.Enabled = False
        gcCodes.DataSource = Nothing
    End Sub
    ''' <summary>
    ''' Only a valid dataset replaces the grid source; if the service returns an invalid result, the
    ''' grid keeps its previous data, and exceptions are only logged.
    ''' </summary>
    Public Sub load_codes()

        Try

            Dim ds As DataSet
            ds = objwsAdmin.fensavo_get_performance_deviation_codes(StrCompany_id, StrCompany_key)

            If ds_is_valid(ds) Then
                gcCodes.DataSource = ds.Tables(0)
                ' Captions are set after the layout is restored, so translated captions replace
                ' any captions stored in a saved layout.
                Call restore_xml_settings()
                For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvCodes.Columns
                    col.Caption = ttTranslate_table.translate(col.FieldName)
                Next
            End If

        Catch ex As Exception

            logg("Exception in ucAdmin_performance_deviation_codes - load_grid, Message: " & ex.Message)
        End Try

    End Sub

    Public Sub load_groups()
        Try
            Dim ds As Data.DataSet

            ds = objwsAdmin.fensavo_get_performance_deviation_groups(StrCompany_id, StrCompany_key)

            ' The list is emptied before the validity check, so an invalid result leaves the combo
            ' box with no entries.
            cbxGroup_id.Properties.Items.Clear()

            If ds_is_valid(ds) Then

                For Each dr As Data.DataRow In ds.Tables(0).Rows
                    Dim valcode As String = dr("code").ToString()
                    Dim valdescription As String = dr("description").ToString()
                    ' A row is skipped only when both code and description are empty; a row with
                    ' just one of them is still added, for example code "7" with an empty
                    ' description shows as "7:".
                    If String.IsNullOrEmpty(valcode) And String.IsNullOrEmpty(valdescription) Then
                    Else

                        ' Each entry shows "code:description", and create and update later split
                        ' the text at ":" to recover the group id from the first part.
                        cbxGroup_id.Properties.Items.Add(New TextToValue(valcode, valcode & ":" & valdescription))
                    End If
                Next

                ' The first group becomes the default choice, so a new code gets a group even when
                ' the user never opens the list.
                cbxGroup_id.SelectedIndex = 0

            End If

        Catch ex As Exception
            logg("Exception in ucAdmin_performance_deviation_codes - load_groups, Message: " & ex.Message)

        End Try

    End Sub
    Public Sub load_colors()
        Try
            ' Fills `cbxColor` with the colour entries; `get_KPI_color` and `choose_color` later
            ' read and set it.
            load_KPI_color(cbxColor, False, False, False)

        Catch ex As Exception
            logg("Exception in ucAdmin_performance_deviation_codes - load_groups, Message: " & ex.Message)

        End Try

    End Sub
    ''' <summary>
    ''' Applies the layout handler's saved settings first, then, if the user's overview XML file
    ''' exists, restores the grid layout from that file on top of them.
    ''' </summary>
    Private Sub restore_xml_settings()
        Try

            If gcCodes IsNot Nothing Then
                If lhLayout_handler IsNot Nothing Then lhLayout_handler.load_settings()
            End If

            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcCodes.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                ' Without a saved layout file, automatic column widths are turned off so columns
                ' keep their own widths.
                gvCodes.OptionsView.ColumnAutoWidth = False
            End If

            ' Runs after any restore, so this column stays hidden whatever the saved layout says;
            ' any exception in this method is swallowed silently.
            gvCodes.Columns("view_order_statistics").Visible = False

        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnSave_new_Click(sender As Object, e As EventArgs) Handles btnSave_new.Click

        Try
            ' Only the "OK" result counts; any other return from validation leads to the fixed
            ' message in the Else branch instead of the returned text.
            If validate_save_update() = "OK" Then

                Dim group_id As Integer = 0
                Dim code_order As Integer = 0
                Dim color_code As String = ""

                If IsNumeric(txtCode_order.Text) Then code_order = txtCode_order.Text Else code_order = Nothing
                ' The group id is the part of the combo box text before the first ":"; for
                ' "12:Packing" it is 12, and for empty or non-numeric text it is -1.
                group_id = IIf(string_is_integer(divide(cbxGroup_id.Text, ":")(0)), divide(cbxGroup_id.Text, ":")(0), -1)

                color_code = get_KPI_color(cbxColor)
                ' Both create and update turn an empty colour, or the translated automatic entry,
                ' into the literal "Automatic".
                If color_code = "" Or color_code = tlFensavo.Tl(1167) Then color_code = "Automatic"
                ' Record number 0 together with the final True asks the service to create a code.
                ' The OPC link is sent as its text when numeric and as "0" otherwise, and the
                ' reply is compared with "OK" case-insensitively.
                If UCase(objwsAdmin.fensavo_create_update_performance_deviation_code(StrCompany_id, StrCompany_key,
                                                                                      0, Trim(txtCode.Text), Trim(txtCode_description.Text), Trim(txtNotes.Text), group_id, code_order,
                                                                                      IIf(chkActive.Checked, True, False), color_code,
                                                                                      Trim(txtHelptext.Text),
                                                                                      Trim(txtSMS.Text),
                                                                                      Trim(txtSMS_message_text.Text),
                                                                                      Trim(txtEmail.Text),
                                                                                      Trim(txtEmail_message.Text),
                                                                                      Trim(txtExternal_command.Text),
                                                                                      CStr(IIf(IsNumeric(txtOPC_action_record_link.Text), txtOPC_action_record_link.Text, 0)), True
                                                                                      )) <> "OK" Then
                    MsgBox(tlFensavo.Tl(4966), MsgBoxStyle.Exclamation, tlFensavo.Tl(4958))
                Else
                    ' On success the fields are cleared and the grid is reloaded to show the new
                    ' code; `record_no` is not touched here.
                    Call clear_fields()
                    Call load_codes()
                End If
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.Exclamation, tlFensavo.Tl(4947))
            End If

        Catch ex As Exception

            logg("Exception in ucAdmin_performance_deviation_codes - btnSave_new_Click, Message: " & ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Returns "OK" when the code field holds something other than blanks; otherwise it returns a
    ''' translated error text.
    ''' </summary>
    Private Function validate_save_update() As String
        Try
            If String.IsNullOrEmpty(Trim(txtCode.Text)) Then
                Return tlFensavo.Tl(4963)
            End If
        Catch ex As Exception
            logg("Errors occurred in ucAdmin_performance_deviation_codes, validate_save_update, message : " & ex.Message)

        End Try

        Return "OK"

    End Function

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        ' Update is meaningful only after Edit has loaded a record with a real number.
        If record_no = -1 Then
            Exit Sub
        End If
        Dim ret As String = ""

        Dim group_id As Integer = -1
        Dim code_order As Integer = 0
        Dim color_code As String = ""
        Dim st As String = ""

        Try
            ret = verify_save()
            If UCase(ret) = "OK" Then

                color_code = get_KPI_color(cbxColor)
                If color_code = "" Or color_code = tlFensavo.Tl(1167) Then color_code = "Automatic"
                st = divide(cbxGroup_id.Text, ":")(0)
                ' Same split as in create: "12:Packing" gives 12, and text without a leading
                ' integer gives -1.
                group_id = If(string_is_integer(st), CInt(st), -1)

                ' A non-integer order such as "abc" becomes 0, while "5" becomes 5.
                code_order = If(string_is_integer(txtCode_order.Text), CInt(txtCode_order.Text), 0)

                ' Same call as create, but with the loaded `record_no` and a final False so the
                ' existing record is changed rather than a new one created.
                If UCase(objwsAdmin.fensavo_create_update_performance_deviation_code(StrCompany_id, StrCompany_key, record_no,
                                                                                      Trim(txtCode.Text), Trim(txtCode_description.Text), Trim(txtNotes.Text), group_id, code_order,
                                                                                      IIf(chkActive.Checked, True, False), color_code,
                                                                                      Trim(txtHelptext.Text),
                                                                                            Trim(txtSMS.Text),
                                                                                            Trim(txtSMS_message_text.Text),
                                                                                            Trim(txtEmail.Text),
                                                                                            Trim(txtEmail_message.Text),
                                                                                            Trim(txtExternal_command.Text),
                                                                                            CStr(IIf(IsNumeric(txtOPC_action_record_link.Text), txtOPC_action_record_link.Text, 0)), False
                                                                                      )) <> "OK" Then

                    MsgBox(tlFensavo.Tl(4958), MsgBoxStyle.Exclamation, tlFensavo.Tl(4959))
                Else
                    clear_fields()
                    ' Forgetting the record and disabling Update stops a second click from sending
                    ' the same update again with cleared fields.
                    record_no = -1
                    btnUpdate.Enabled = False
                    Call load_codes()
                End If

            Else
                ' Shows the validation text returned by `verify_save`, such as the missing-code
                ' message.
                MsgBox(ret, MsgBoxStyle.Exclamation, tlFensavo.Tl(4957))
            End If

        Catch ex As Exception

            logg("Exception in ucAdmin_performance_deviation_codes - btnUpdate_Click, Message: " & ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Rejects a code that is empty or only whitespace and returns "OK" otherwise; update shows
    ''' whatever text it returns.
    ''' </summary>
    Private Function verify_save() As String
        Try
            If String.IsNullOrWhiteSpace(txtCode.Text) Then Return tlFensavo.Tl(4963)

        Catch ex As Exception

        End Try
        Return "OK"
    End Function


    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click

        ' Editing needs exactly one selected row; zero or several rows lead to the message in the
        ' Else branch.
        If gvCodes.SelectedRowsCount = 1 Then

            Dim selectedHandle As Integer = gvCodes.GetSelectedRows()(0)
            ' A null record number becomes -1, which leaves Update disabled, so such a row can be
            ' viewed but not updated.
            record_no = IIf(IsDBNull(gvCodes.GetRowCellValue(selectedHandle, "record_no")), -1, gvCodes.GetRowCellValue(selectedHandle, "record_no"))

            If record_no <> -1 Then
                btnUpdate.Enabled = True
            Else
                btnUpdate.Enabled = False
            End If

            ' Each null cell falls back to a default, mostly an empty string, so the text boxes
            ' never receive DBNull.
            Dim code As String = IIf(IsDBNull(gvCodes.GetRowCellValue(selectedHandle, "performance_deviation_code")), "", gvCodes.GetRowCellValue(selectedHandle, "performance_deviation_code"))
            Dim code_description As String = IIf(IsDBNull(gvCodes.GetRowCellValue(selectedHandle, "description")), "", gvCodes.GetRowCellValue(selectedHandle, "description"))
            Dim notes As String = IIf(IsDBNull(gvCodes.GetRowCellValue(selectedHandle, "notes")), "", gvCodes.GetRowCellValue(selectedHandle, "notes"))
            Dim group_id As String = IIf(IsDBNull(gvCodes.GetRowCellValue(selectedHandle, "group_id")), "", gvCodes.GetRowCellValue(selectedHandle, "group_id"))
            Dim code_order As String = IIf(IsDBNull(gvCodes.GetRowCellValue(selectedHandle, "code_order")), "0", gvCodes.GetRowCellValue(selectedHandle, "code_order"))
            ' Active is true only when the cell compares equal to "1"; a null cell or any other
            ' value leaves the box unchecked.
            Dim active As Boolean = IIf(IsDBNull(gvCodes.GetRowCellValue(selectedHandle, "active")), False, IIf(gvCodes.GetRowCellValue(selectedHandle, "active") = "1", True, False))
            ' A null colour becomes "0" before `choose_color` picks the matching combo box entry.
            Dim color As String = IIf(IsDBNull(gvCodes.GetRowCellValue(selectedHandle, "performance_deviation_color")), "0", gvCodes.GetRowCellValue(selectedHandle, "performance_deviation_color"))
            Dim help_text As String = IIf(IsDBNull(gvCodes.GetRowCellValue(selectedHandle, "performance_deviation_help_text")), "", gvCodes.GetRowCellValue(selectedHandle, "performance_deviation_help_text"))
            Dim sms As String = IIf(IsDBNull(gvCodes.GetRowCellValue(selectedHandle, "sms")), "", gvCodes.GetRowCellValue(selectedHandle, "sms"))
            Dim sms_message As String = IIf(IsDBNull(gvCodes.GetRowCellValue(selectedHandle, "sms_message")), "", gvCodes.GetRowCellValue(selectedHandle, "sms_message"))
            Dim email As String = IIf(IsDBNull(gvCodes.GetRowCellValue(selectedHandle, "email")), "", gvCodes.GetRowCellValue(selectedHandle, "email"))
            Dim email_message As String = IIf(IsDBNull(gvCodes.GetRowCellValue(selectedHandle, "email_message")), "", gvCodes.GetRowCellValue(selectedHandle, "email_message"))
            Dim external_command As String = IIf(IsDBNull(gvCodes.GetRowCellValue(selectedHandle, "external_command")), "", gvCodes.GetRowCellValue(selectedHandle, "external_command"))
            Dim opc_action_record_link As String = IIf(IsDBNull(gvCodes.GetRowCellValue(selectedHandle, "opc_action_record_link")), "", gvCodes.GetRowCellValue(selectedHandle, "opc_action_record_link"))

            txtCode.Text = code
            txtCode_description.Text = code_description
            txtNotes.Text = notes
            ' Selects the group entry by its id, using the same ":" separator that `load_groups`
            ' used to build the entry texts.
            choose_value_in_dx_combobox_dual_data(cbxGroup_id, group_id, ":")
            txtCode_order.Text = code_order

            chkActive.CheckState = IIf(active, CheckState.Checked, CheckState.Unchecked)
            choose_color(cbxColor, color)

            txtHelptext.Text = help_text

            txtSMS.Text = sms
            txtSMS_message_text.Text = sms_message
            txtEmail.Text = email
            txtEmail_message.Text = email_message
            txtExternal_command.Text = external_command
            txtOPC_action_record_link.Text = opc_action_record_link
            txtHelptext.Text = help_text
        Else
            MsgBox(tlFensavo.Tl(4927), MsgBoxStyle.Exclamation, tlFensavo.Tl(3497))
        End If

    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            ' With no row or several rows selected, Delete does nothing and shows no message.
            If gvCodes.SelectedRowsCount = 1 Then
                If MsgBox(tlFensavo.Tl(2380) & " " & tlFensavo.Tl(2963) & "?", MsgBoxStyle.YesNo, tlFensavo.Tl(1981)) = MsgBoxResult.Yes Then

                    Dim selectedHandle As Integer = gvCodes.GetSelectedRows()(0)
                    ' The record number is read straight from the cell; a null value fails the
                    ' conversion and ends in the catch, which logs it.
                    Dim i As Integer = gvCodes.GetRowCellValue(selectedHandle, "record_no")

                    If UCase(objwsAdmin.fensavo_delete_performance_deviation_code(StrCompany_id, StrCompany_key, i)) <> "OK" Then
                        MsgBox(tlFensavo.Tl(4957), MsgBoxStyle.Exclamation, tlFensavo.Tl(4947))
                    Else
                        ' `clear_form` also resets `record_no` and disables Update, so a deleted
                        ' record can no longer be updated.
                        Call clear_form()
                        Call load_codes()
                    End If
                End If
            Else
                ' The select row isn't valid
            End If

        Catch ex As Exception
            logg("Exception in ucAdmin_performance_deviation_codes - btnDelete_Click, Message: " & ex.Message)

        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Only hides the control; its fields, loaded record and grid data stay in place.
        Visible = False
        Exit Sub
    End Sub

    ''' <summary>
    ''' Opens the reason coder in performance mode on its own form, for checking how the codes
    ''' behave while coding.
    ''' </summary>
    Private Sub btnTest_coder_Click(sender As Object, e As EventArgs) Handles btnTest_coder.Click

        Try
            Dim frm As New frmEmpty_user_control_form
            frm.Text = tlFensavo.Tl(5020)
            ' The coder is built with fixed arguments, and it is added to the form before
            ' `initialize` runs and before it is docked to fill the form.
            Dim ucReasonCoder As New ucReason_coder("100", ucReason_coder.ModeEnum.Performance, ucReason_coder.ShowReasonEnum.Uncoded, True, 999)
            frm.Controls.Add(ucReasonCoder)
            ucReasonCoder.initialize()
            ucReasonCoder.Dock = DockStyle.Fill
            ' The form is shown modeless with this control as owner, so the admin screen stays
            ' usable while it is open.
            frm.Show(Me)
        Catch ex As Exception
            logg("Exception in ucAdmin_performance_deviation_codes - btnTest_coder_Click, Message: " & ex.Message)
        End Try
    End Sub
End Class
