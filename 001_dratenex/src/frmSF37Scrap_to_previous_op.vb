''' <summary>
''' Shows a scrap report for the operation before the current one, and lets the operator add or
''' remove scrap against the previous operation's card. The caller sets the company, card, machine,
''' scrap category and translation properties before showing the form. On Load, captions are
''' translated and load_data fills the current and previous operation fields from the web service,
''' then load_grid_data lists the previous card's scrap. The add and delete buttons report through
''' objws and then call load_data again, so the fields, the difference and the grid reflect the new
''' state. OK hands the difference value to frmetouch and closes; Cancel sets close_with_no_question
''' and closes.
''' </summary>
Public Class frmSF37Scrap_to_previous_op
    ' Private declarations
    Private strCurrent_card_no As String = ""
    Private strPrevious_card_no As String = ""
    Private objTranslate As Translate
    Private strCompany_id As String = ""
    Private strCompany_key As String = ""
    Private strMachine_id As String = ""
    Private strPrevious_machine_id As String = ""
    ''' <summary>
    ''' Set to True only by the Cancel button here, so a caller reading close_with_no_question can
    ''' tell a Cancel close from an OK close.
    ''' </summary>
    Private bolClose_with_no_question_asked As Boolean = False
    ''' <summary>
    ''' Passed to the scrap reason lookup, so it decides which codes the reason picker offers.
    ''' </summary>
    Private strScrap_reason_category As String = ""
    ''' <summary>
    ''' Created once on the first grid load and reused, so repeated reloads after add or delete do
    ''' not create a new Font each time.
    ''' </summary>
    Private fntGrid_bold As Font = Nothing
    Public Property scrap_reason_category As String
        Get
            Return strScrap_reason_category
        End Get
        Set(value As String)
            strScrap_reason_category = value
        End Set
    End Property
    Public Property close_with_no_question As Boolean
        Get
            Return bolClose_with_no_question_asked
        End Get
        Set(value As Boolean)
            bolClose_with_no_question_asked = value
        End Set
    End Property
    ''' <summary>
    ''' Besides the caller, load_data overwrites this with the previous card's machine, which the
    ''' add button then reports against.
    ''' </summary>
    Public Property previous_machine_id As String
        Get
            Return strPrevious_machine_id
        End Get
        Set(value As String)
            strPrevious_machine_id = value
        End Set
    End Property
    Public Property machine_id As String
        Get
            Return strMachine_id
        End Get
        Set(value As String)
            strMachine_id = value
        End Set
    End Property
    Public Property company_id As String
        Get
            Return strCompany_id
        End Get
        Set(value As String)
            strCompany_id = value
        End Set
    End Property
    Public Property company_key As String
        Get
            Return strCompany_key
        End Get
        Set(value As String)
            strCompany_key = value
        End Set
    End Property
    ''' <summary>
    ''' A value of "0" or "" makes load_data skip all field loading; only the grid is still
    ''' refreshed.
    ''' </summary>
    Public Property current_card_no As String
        Get
            Return strCurrent_card_no
        End Get
        Set(value As String)
            strCurrent_card_no = value
        End Set
    End Property
    Public Property previous_card_no As String
        Get
            Return strPrevious_card_no
        End Get
        Set(value As String)
            strPrevious_card_no = value
        End Set
    End Property
    Public Property translation As Translate
        Get
            Return objTranslate
        End Get
        Set(value As Translate)
            objTranslate = value
        End Set
    End Property
    Public Sub show_form(bolShow_at_ending_order As Boolean)

    End Sub

    Private Sub frmSF37Scrap_to_previous_op_Load( sender As Object,  e As EventArgs) Handles Me.Load
        ' Captions are set before data is loaded; both steps run only once, on Load.
        translate_form()
        load_data()
    End Sub
    Private Sub translate_form()
        ' Captions are set in order, so an exception stops at the failing caption, leaves the
        ' later ones unchanged and is only logged.
        Try
            gpbScrap_reporting_previous_op.Text = objTranslate.Tl(1516) & " " & LCase(objTranslate.Tl(823)) & " " & LCase(objTranslate.Tl(1269))
            lblSF37Scrap_to_previous_part_no.Text = objTranslate.Tl(107)
            lblSF37Scrap_to_previous_part_description.Text = objTranslate.Tl(394)
            ' The unit words appended here and below are literal text and are not passed through
            ' objTranslate.
            lblSF37Scrap_to_previous_planned_qty.Text = objTranslate.Tl(503) & " rullar"
            lblSF37Scrap_to_previous_operation.Text = objTranslate.Tl(1269)
            lblSF37Scrap_to_previous_prima_qty.Text = objTranslate.Tl(581)
            lblSF37Scrap_to_previous_recalc_qty.Text = objTranslate.Tl(1512)
            lblSF37Scrap_to_previous_previous_op.Text = objTranslate.Tl(1269)
            lblSF37Scrap_to_previous_previous_produced_qty.Text = objTranslate.Tl(581) & " meter"
            lblSF37Scrap_to_previous_previous_scrap_qty.Text = objTranslate.Tl(1287) & " " & LCase(objTranslate.Tl(1513))
            lblSF37Scrap_to_previous_difference.Text = objTranslate.Tl(1410) & " meter"
            lblSF37Scrap_to_previous_previous_scrap_reason.Text = objTranslate.Tl(861)
            lblSF37Scrap_to_previous_previous_meters.Text = objTranslate.Tl(1513)
            btnSF37Scrap_to_previous_add_scrap.Text = objTranslate.Tl(1515)
            btnSF37Scrap_to_previous_delete_scrap.Text = objTranslate.Tl(281)
            btnSF37Scrap_to_previous_ok.Text = objTranslate.Tl(1514)
            btnCancel.Text = objTranslate.Tl(484)
            gpbScrap_reporting.Text = objTranslate.Tl(1374)
            gpbCurrent_operation.Text = objTranslate.Tl(4722) & " " & objTranslate.Tl(1269)
            lblHeader_scrap_reporting_prev_op.Text = objTranslate.Tl(1374) & " " & LCase(objTranslate.Tl(2582))
            lblSF37Scrap_to_previous_scrap_qty.Text = objTranslate.Tl(5076)
            lblSF37Scrap_to_previous_meter_per_roll.Text = objTranslate.Tl(5077)
            Me.Text = objTranslate.Tl(2761)
        Catch ex As Exception
            logg("errors occurred in translate_form [frmSF38Scrap_to_previous_op], message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub load_data()
        ' Both arrays hold eight entries, indexed as the code reads them: 0 part number, 1
        ' description, 2 planned quantity, 3 operation, 4 meters per roll, 5 prima quantity, 6
        ' scrap quantity, 7 machine id.
        Dim str_SF37_order_info() As String = {"", "", "", "", "", "", "", ""}
        Dim str_SF37_order_info_previous_op() As String = {"", "", "", "", "", "", "", ""}
        ' When BolProxy is set, objws is replaced before any call, so every web call in this form
        ' goes through that object.
        If BolProxy Then objws = webservicelocal_proxy()
        Try
            If strCurrent_card_no <> "0" And strCurrent_card_no <> "" Then
                str_SF37_order_info = objws.fensavo_get_SF37_scrap_information(strCompany_id, strCompany_key, strCurrent_card_no)
                txtSF37Scrap_to_previous_part_no.Text = IIf(IsNothing(str_SF37_order_info(0)), "", str_SF37_order_info(0))
                txtSF37Scrap_to_previous_part_description.Text = IIf(IsNothing(str_SF37_order_info(1)), "", str_SF37_order_info(1))
                txtSF37Scrap_to_previous_planned_qty.Text = IIf(IsNothing(str_SF37_order_info(2)), "", str_SF37_order_info(2))
                ' If evaluates only the chosen branch, so CInt runs only on numeric text. This
                ' line replaces the text set on the line above.
                txtSF37Scrap_to_previous_planned_qty.Text = If(IsNumeric(str_SF37_order_info(2)), CStr(CInt(str_SF37_order_info(2))), "")
                txtSF37Scrap_to_previous_operation.Text = IIf(IsNothing(str_SF37_order_info(3)), "", str_SF37_order_info(3))
                txtSF37Scrap_to_previous_meter_per_roll.Text = IIf(IsNothing(str_SF37_order_info(4)), "0", str_SF37_order_info(4))
                txtSF37Scrap_to_previous_prima_qty.Text = IIf(IsNothing(str_SF37_order_info(5)), "", str_SF37_order_info(5))
                ' IIf evaluates both of its arguments, so CInt runs on the value even when it is
                ' not numeric; such a value raises an exception, the catch logs it and the
                ' remaining fields keep their old text.
                txtSF37Scrap_to_previous_prima_qty.Text = IIf(IsNumeric(str_SF37_order_info(5)), CInt(str_SF37_order_info(5)), "")
                txtSF37Scrap_to_previous_scrap_qty.Text = IIf(IsNothing(str_SF37_order_info(6)), "0", CInt(str_SF37_order_info(6)))
                ' The same lookup is run for the previous card; only its operation, produced
                ' quantity, scrap quantity and machine id are used.
                str_SF37_order_info_previous_op = objws.fensavo_get_SF37_scrap_information(strCompany_id, strCompany_key, strPrevious_card_no)
                txtSF37Scrap_to_previous_previous_op.Text = IIf(IsNothing(str_SF37_order_info_previous_op(3)), "", str_SF37_order_info_previous_op(3))
                txtSF37Scrap_to_previous_previous_produced_qty.Text = IIf(IsNothing(str_SF37_order_info_previous_op(5)), "", str_SF37_order_info_previous_op(5))
                txtSF37Scrap_to_previous_previous_produced_qty.Text = IIf(IsNumeric(str_SF37_order_info_previous_op(5)), CInt(str_SF37_order_info_previous_op(5)), "")
                txtSF37Scrap_to_previous_previous_scrap_qty.Text = IIf(IsNothing(str_SF37_order_info_previous_op(6)), "", str_SF37_order_info_previous_op(6))
                txtSF37Scrap_to_previous_previous_scrap_qty.Text = IIf(IsNumeric(str_SF37_order_info_previous_op(6)), CInt(str_SF37_order_info_previous_op(6)), "")
                ' Stored so the add button reports new scrap against the machine of the previous
                ' operation, not the current one.
                previous_machine_id = str_SF37_order_info_previous_op(7)
                ' Recalculated meters are (prima + scrap) times meters per roll, rounded down:
                ' prima 10, scrap 2 and 50 meters per roll give 600.
                txtSF37Scrap_to_previous_recalc_qty.Text = Math.Floor((CDbl(str_SF37_order_info(5)) + CDbl(str_SF37_order_info(6))) * CDbl(str_SF37_order_info(4)))
                If IsNumeric(str_SF37_order_info(5)) And IsNumeric(txtSF37Scrap_to_previous_recalc_qty.Text) Then
                    ' Difference is recalculated meters minus the previous operation's produced
                    ' meters: 600 minus 580 gives 20; CInt rounds the result to a whole number.
                    txtSF37Scrap_to_previous_difference.Text = CInt(((CDbl(str_SF37_order_info(5)) + CDbl(str_SF37_order_info(6))) * CDbl(str_SF37_order_info(4))) - CDbl(str_SF37_order_info_previous_op(5)))
                Else
                    txtSF37Scrap_to_previous_difference.Text = "0"
                End If
            End If
            ' Runs even when the card number was empty or "0", but an exception earlier in the Try
            ' skips it.
            load_grid_data()
        Catch ex As Exception
            logg("Errors occurred in frmSF37Scrap_to_previous_op_Load, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub load_grid_data()
        Dim dst_scrap_list As DataSet = New DataSet
        Dim Font_obj As Font
        Dim integ_counter As Integer = 0

        If fntGrid_bold Is Nothing Then fntGrid_bold = New Font(lblHeader_scrap_reporting_prev_op.Font, FontStyle.Bold)
        Font_obj = fntGrid_bold
        dgvSF37Scrap_to_previous_previous_op.Font = Font_obj
        Try
            ' Rows and columns are both cleared, so every reload rebuilds the grid from the web
            ' service result.
            dgvSF37Scrap_to_previous_previous_op.Rows.Clear()
            dgvSF37Scrap_to_previous_previous_op.Columns.Clear()
            dgvSF37Scrap_to_previous_previous_op.SuspendLayout()
            ' The list is fetched for the previous card, matching the card the add and delete
            ' buttons report against.
            dst_scrap_list = objws.fensavo_get_scrap_list_by_card_no(strCompany_id, strCompany_key, previous_card_no)
            If IsNothing(dst_scrap_list) = False Then
                ' Columns are added only when a dataset came back, in the order code, description,
                ' quantity; the delete button reads cells 0 and 2 by that order.
                dgvSF37Scrap_to_previous_previous_op.Columns.Add("scrap_code", tlFensavo.Tl(1511))
                dgvSF37Scrap_to_previous_previous_op.Columns.Add("description", tlFensavo.Tl(19))
                dgvSF37Scrap_to_previous_previous_op.Columns.Add("qty", tlFensavo.Tl(574))
                If dst_scrap_list.Tables(0).Rows.Count > 0 Then
                    While integ_counter < dst_scrap_list.Tables(0).Rows.Count
                        ' Codes whose summed scrap is zero are not shown, so a code whose
                        ' additions and removals cancel out drops out of the grid.
                        If dst_scrap_list.Tables(0).Rows(integ_counter)("sum_scrap") <> 0 Then
                            dgvSF37Scrap_to_previous_previous_op.Rows.Add()
                            ' Each new row is the last one in the grid, so Rows.Count - 1
                            ' addresses the row just added.
                            dgvSF37Scrap_to_previous_previous_op.Rows(dgvSF37Scrap_to_previous_previous_op.Rows.Count - 1).Cells("scrap_code").Value = dst_scrap_list.Tables(0).Rows(integ_counter)("code")
                            dgvSF37Scrap_to_previous_previous_op.Rows(dgvSF37Scrap_to_previous_previous_op.Rows.Count - 1).Cells("description").Value = dst_scrap_list.Tables(0).Rows(integ_counter)("description")
                            dgvSF37Scrap_to_previous_previous_op.Rows(dgvSF37Scrap_to_previous_previous_op.Rows.Count - 1).Cells("qty").Value = dst_scrap_list.Tables(0).Rows(integ_counter)("sum_scrap")
                        End If
                        integ_counter += 1
                    End While
                Else
                    ' No scrap found
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in load_grid_data, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' Placed after the Try so layout resumes even when loading failed, matching the
        ' SuspendLayout above.
        dgvSF37Scrap_to_previous_previous_op.ResumeLayout()
    End Sub

    Private Sub btnSF37Scrap_to_previous_ok_Click( sender As Object,  e As EventArgs) Handles btnSF37Scrap_to_previous_ok.Click
        Try
            ' An empty difference is read as zero rather than failing the CDbl conversion.
            If txtSF37Scrap_to_previous_difference.Text = "" Then
                txtSF37Scrap_to_previous_difference.Text = "0"
            End If
            ' The difference is handed to frmetouch; a non-numeric text makes CDbl throw, so the
            ' catch logs it and the form stays open.
            frmetouch.SF37Scrap_to_previous_difference = CDbl(txtSF37Scrap_to_previous_difference.Text)
            ' Close runs before Dispose, so closing events still see a live form.
            Me.Close()
            Me.Dispose()
        Catch ex As Exception
            logg("errors occurred in btnSF37Scrap_to_previous_ok_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnSF37Scrap_to_previous_previous_scrap_reason_Click( sender As Object, e As EventArgs) Handles btnSF37Scrap_to_previous_previous_scrap_reason.Click
        Dim input As frmKeyboard = New frmKeyboard()
        Dim dst_scrap_categories As DataSet = New DataSet
        Dim str_selected_value As String = ""
        Dim arl_column_headers As ArrayList = New ArrayList
        Dim arl_column_names As ArrayList = New ArrayList

        Try
            ' The reason list comes from the category set by the caller, showing the code and
            ' description columns.
            dst_scrap_categories = objws.fensavo_get_scrap_reason_by_category(strCompany_id, strCompany_key, strScrap_reason_category)
            arl_column_headers.Add("code")
            arl_column_headers.Add("description")
            arl_column_names.Add("code")
            arl_column_names.Add("description")
            input.show_input_form(str_selected_value, "tabpInput_choose_by_grid", objTranslate, Nothing, Nothing, 200, "Välj kassationskod", "Välj kassationskod att rapportera mot.", 0, 0, dst_scrap_categories, "",
                       arl_column_headers, arl_column_names, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)
            ' Whatever str_selected_value holds after the picker returns becomes the reason text;
            ' if it is empty, the add button rejects it.
            txtSF37Scrap_to_previous_previous_scrap_reason.Text = str_selected_value
        Catch ex As Exception
            logg("errors occurred in btnSF37Scrap_to_previous_previous_scrap_reason_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnSF37Scrap_to_previous_previous_meters_Click( sender As Object,  e As EventArgs) Handles btnSF37Scrap_to_previous_previous_meters.Click
        Dim str_meters As String = ""
        Dim keyboard As New frmKeyboard()
        Try
            ' The allowed range is minus to plus the absolute difference: a difference of 20 or
            ' -20 both give a range of -20 to 20.
            keyboard.show_input_form(str_meters, "tabpInput_numeric_only", objTranslate, Nothing, Nothing, 200, "Fensavo - eTouch", "Ange meter att kassera.", Math.Abs(CDbl(txtSF37Scrap_to_previous_difference.Text)) * -1, Math.Abs(CDbl(txtSF37Scrap_to_previous_difference.Text)), Nothing, "",
                       Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)
            ' Only a period is checked for, so text with a decimal point is rejected and the field
            ' keeps its earlier value.
            If InStr(str_meters, ".") > 0 Then
                MsgBox("Antal att kassera måste vara heltal.",MsgBoxStyle.Information,"Fensavo - eTouch")
                Exit Sub
            End If
            txtSF37Scrap_to_previous_previous_meters.Text = str_meters
        Catch ex As Exception
            logg("Errors occurred in btnSF37Scrap_to_previous_previous_meters_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub btnSF37Scrap_to_previous_add_scrap_Click( sender As Object,  e As EventArgs) Handles btnSF37Scrap_to_previous_add_scrap.Click
        Dim str_scrap_code As String = ""
        Dim str_qty As String = ""

        Try
            ' The checks run in order (reason, then meters present, then numeric), and the first
            ' failure shows a message and stops.
            If Len(Trim(txtSF37Scrap_to_previous_previous_scrap_reason.Text)) = 0 Then
                MsgBox("Kassationsorsak måste anges.",MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                Exit Sub
            End If
            If Len(Trim(txtSF37Scrap_to_previous_previous_meters.Text)) = 0 Then
                MsgBox("Antal att kassera måste anges.", MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                Exit Sub
            End If
            If IsNumeric(txtSF37Scrap_to_previous_previous_meters.Text) = False Then
                MsgBox("Antal att kassera måste vara numeriskt.", MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                Exit Sub
            End If
            ' The scrap code is the text before the first colon: for "12:Bend", InStr returns 3
            ' and Substring(0, 2) gives "12". Without a colon InStr returns 0, Substring gets a
            ' length of -1 and throws, and the catch logs it.
            str_scrap_code = txtSF37Scrap_to_previous_previous_scrap_reason.Text.Substring(0, InStr(txtSF37Scrap_to_previous_previous_scrap_reason.Text, ":") - 1)
            str_qty = CInt(txtSF37Scrap_to_previous_previous_meters.Text)
            ' Scrap is booked on the previous machine and previous card, with this form's machine
            ' id passed last; only an answer equal to "OK", ignoring case, counts as success.
            If UCase(objws.fensavo_receive_scrap_3_0_B(strCompany_id, strCompany_key, previous_machine_id, Date.Now.ToString, previous_card_no, str_scrap_code, CDbl(str_qty), "--- Scrap reported by special_function 37", strMachine_id)) <> "OK" Then
                MsgBox("Misslyckades rapportera kassation.", MsgBoxStyle.Critical, "Fensavo - eTouch")
                Exit Sub
            End If
            ' Reload data
            load_data()
        Catch ex As Exception
            logg("Errors occurred in btnSF37Scrap_to_previous_add_scrap_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub btnSF37Scrap_to_previous_delete_scrap_Click( sender As Object,  e As EventArgs) Handles btnSF37Scrap_to_previous_delete_scrap.Click
        Dim str_scrap_code As String = ""
        Dim str_qty As String = ""

        ' Without a selected row, the operator is told to select one and no call is made.
        If dgvSF37Scrap_to_previous_previous_op.SelectedRows.Count = 0 Then
            MsgBox("Rad måste väljas att ta bort.",MsgBoxStyle.Information, "Fensavo - eTouch")
            Exit Sub
        End If
        Try
            ' The first selected row is the one removed.
            If IsNumeric(dgvSF37Scrap_to_previous_previous_op.SelectedRows(0).Cells(2).Value) = False Then
                MsgBox("Fann inget antal att ta bort.", MsgBoxStyle.Information, "Felaktigt antal att ta bort.")
                Exit Sub
            End If
            ' Cell 0 holds the scrap code and cell 2 the summed quantity, following the column
            ' order set in load_grid_data.
            str_scrap_code = dgvSF37Scrap_to_previous_previous_op.SelectedRows(0).Cells(0).Value
            ' Removal is sent as a negated quantity: a row showing 5 is reported as -5, offsetting
            ' the earlier reports for that code.
            str_qty = CInt(dgvSF37Scrap_to_previous_previous_op.SelectedRows(0).Cells(2).Value) * -1
            ' This report passes machine_id, not previous_machine_id, and uses a different web
            ' method than the add button.
            If objws.fensavo_receive_scrap_2_3_H(strCompany_id, strCompany_key, machine_id, Date.Now.ToString, previous_card_no, str_scrap_code, CDbl(str_qty), "--- Scrap removal reported by special_function 37.", strMachine_id) <> "OK" Then
                ' A failed removal is shown to the operator and logged.
                MsgBox("Misslyckades ta bort kassation.", MsgBoxStyle.Critical, "Fensavo - eTouch")
                ' The thrown exception is caught by this method's own catch, so a failed removal
                ' is logged and the reload is skipped.
                Throw New Exception("Could not report scrap negating previous reporting, webservice reported errors.")
            End If
            load_data()
        Catch ex As Exception
            logg("Errors occurred in btnSF37Scrap_to_previous_delete_scrap_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub lblSF37Scrap_to_previous_previous_scrap_reason_Click( sender As Object,  e As EventArgs) Handles lblSF37Scrap_to_previous_previous_scrap_reason.Click

    End Sub

    Private Sub btnCancel_Click( sender As Object,  e As EventArgs) Handles btnCancel.Click
        ' The flag is set before Close, so anything reading close_with_no_question during closing
        ' sees True; unlike OK, no difference is handed to frmetouch.
        close_with_no_question = True
        Me.Close()
        Me.Dispose()
    End Sub
End Class
