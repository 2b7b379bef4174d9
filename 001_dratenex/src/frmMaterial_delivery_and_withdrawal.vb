''' <summary>
''' Records a quantity, unit, warehouse location, batch number and, for scrap, a reason against one
''' or more material DataRows from the caller, then writes one row per DataRow into
''' object_material_reporting through the objws web service. The caller must set direction,
''' add_datarows and the order properties before the form loads, because Load reads them to choose
''' the titles, prefill the fields and fetch scrap reasons. Clicking a field opens frmKeyboard for
''' input. Save validates, sends one INSERT per row and raises
''' saved_material_delivery_and_withdrawal with "OK" or the failed material numbers. Rows that
''' failed remain readable through get_error_rows.
''' </summary>
Public Class frmMaterial_delivery_and_withdrawal
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Filled by save_record with each DataRow whose insert did not return "OK". It is replaced
    ''' with a new list at every save, so it holds only the failures of the latest attempt.
    ''' </summary>
    Private drError_rows As ArrayList
    Private strDirection, strWork_order_no, strOp_number As String
    ''' <summary>
    ''' DataRows supplied through add_datarows. Each one becomes one INSERT in save_record, and
    ''' init_form reads the first one to prefill the unit and, for a single row, the location and
    ''' batch.
    ''' </summary>
    Private arlData_rows As New ArrayList
    ''' <summary>
    ''' Carries "OK" when every insert succeeds. Otherwise it carries the failed material numbers,
    ''' each followed by ";", for example "M1;M2;".
    ''' </summary>
    Friend Event saved_material_delivery_and_withdrawal(ByVal strData As String)
    ''' <summary>
    ''' Filled by get_stop_reason for SCRAP. Its table 0 supplies the grid values and table 1 the
    ''' headers in scrapreason_Click.
    ''' </summary>
    Private dsScrapreasons As New DataSet
    Private strManufactOrderLineNo As String
    Private strComponentLineNo As String = ""
    Private strLocation As String = ""

    ''' <summary>
    ''' Set from the single row's location column in init_form. save_record reads
    ''' txtWarehouse_location instead, so the value that gets saved is whatever the user left in the
    ''' text box.
    ''' </summary>
    Property wharehouse_location() As String
        Get
            Return strLocation
        End Get
        Set(ByVal value As String)
            strLocation = value
        End Set
    End Property
    ''' <summary>
    ''' Filled from a single row in init_form. save_record reads componentLineNo from each row
    ''' itself and does not use this value.
    ''' </summary>
    Property componentLineNo() As String
        Get
            Return strComponentLineNo
        End Get
        Set(ByVal value As String)
            strComponentLineNo = value
        End Set
    End Property

    Property get_error_rows() As ArrayList
        Get
            Return drError_rows
        End Get
        Set(ByVal value As ArrayList)
            drError_rows = value
        End Set
    End Property
    ''' <summary>
    ''' Replaces the whole list rather than appending. It must be set before the form loads, because
    ''' init_form reads arlData_rows(0).
    ''' </summary>
    WriteOnly Property add_datarows() As ArrayList

        Set(ByVal value As ArrayList)
            arlData_rows = value
        End Set
    End Property
    ReadOnly Property row_count() As Integer
        Get
            Return arlData_rows.Count
        End Get

    End Property

    Private drIn_data_row() As DataRow
    Property In_data_row() As DataRow()
        Get
            Return drIn_data_row
        End Get
        Set(ByVal value As DataRow())
            drIn_data_row = value
        End Set
    End Property

    ''' <summary>
    ''' Expected to be "OUT", "IN" or "SCRAP". translate_form, verify_entered_values and save_record
    ''' compare it exactly, while init_form applies UCase and Trim before comparing.
    ''' </summary>
    Property direction() As String
        Get
            Return strDirection
        End Get
        Set(ByVal value As String)
            strDirection = value
        End Set
    End Property
    Property op_number() As String
        Get
            Return strOp_number
        End Get
        Set(ByVal value As String)
            strOp_number = value
        End Set
    End Property
    Property work_order_no() As String
        Get
            Return strWork_order_no
        End Get
        Set(ByVal value As String)
            strWork_order_no = value
        End Set
    End Property
    Property manufactOrderLineNo() As String
        Get
            Return strManufactOrderLineNo
        End Get
        Set(ByVal value As String)
            strManufactOrderLineNo = value
        End Set
    End Property
    ''' <summary>
    ''' translate_form runs before init_form. Both depend on direction and the data rows having been
    ''' set before the form is shown.
    ''' </summary>
    Private Sub frmMaterial_delivery_and_withdrawal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try


            Call translate_form()
            Call init_form()


        Catch ex As Exception
            logg("Errors occurred in frmMaterial_delivery_and_withdrawal_Load, message : " + ex.Message)
        End Try
    End Sub
    Private Sub init_form()
        Try

            ' Location and batch are prefilled only when exactly one row is reported. With several
            ' rows the fields start blank, and one value then applies to every row.
            If arlData_rows.Count = 1 Then
                If arlData_rows(0).Table.Columns.Contains("location") Then txtWarehouse_location.Text = IIf(IsDBNull(arlData_rows(0)("location")), "", arlData_rows(0)("location"))
                If arlData_rows(0).Table.Columns.Contains("batch_no") Then txtBatch_no.Text = IIf(IsDBNull(arlData_rows(0)("batch_no")), "", arlData_rows(0)("batch_no"))
                If arlData_rows(0).Table.Columns.Contains("ComponentLineNo") Then componentLineNo = IIf(IsDBNull(arlData_rows(0)("ComponentLineNo")), "", arlData_rows(0)("ComponentLineNo"))
                If arlData_rows(0).Table.Columns.Contains("location") Then wharehouse_location = IIf(IsDBNull(arlData_rows(0)("location")), "", arlData_rows(0)("location"))
            Else
                txtWarehouse_location.Text = ""
                txtBatch_no.Text = ""
            End If
            ' With an empty list, arlData_rows(0) throws. The Catch logs the error, and the
            ' company and scrap setup below is skipped.
            If arlData_rows(0).table.columns.contains("material_unit") Then txtUnit.Text = arlData_rows(0)("material_unit")
            ' For this company id the location and batch boxes are locked, so the prefilled
            ' values, or "-" when they are blank, are what get saved.
            If StrCompany_id = "5011" Then
                txtWarehouse_location.Enabled = False
                txtBatch_no.Enabled = False
            End If

            ' Only SCRAP loads the reason list and shows the reason field. verify_entered_values
            ' requires that field before saving.
            If UCase(Trim(direction)) = "SCRAP" Then
                Call get_stop_reason()
                lblScrap_reason.Visible = True
                txtScrap_reason.Visible = True
            End If


        Catch ex As Exception
            logg("Errors occurred in frmMaterial_delivery_and_withdrawal, message : " + ex.Message)
        End Try
    End Sub
    Private Sub translate_form()
        Try
            lblMaterial_qty.Text = tlFensavo.Tl(4054)
            lblUnit.Text = tlFensavo.Tl(2893)
            lblWarehouse_location.Text = tlFensavo.Tl(3370)
            lblBatch_no.Text = tlFensavo.Tl(3367)
            btnCancel.Text = tlFensavo.Tl(484)
            btnSave.Text = tlFensavo.Tl(43)
            lblScrap_reason.Text = tlFensavo.Tl(861)

            ' The group caption and window title follow direction. Any other value leaves the
            ' designer text in place.
            If direction = "OUT" Then
                gcMaterial_delivery_material.Text = tlFensavo.Tl(4055)
                Me.Text = tlFensavo.Tl(4055)
            ElseIf direction = "IN" Then
                gcMaterial_delivery_material.Text = tlFensavo.Tl(4056)
                Me.Text = tlFensavo.Tl(4056)
            ElseIf direction = "SCRAP" Then
                gcMaterial_delivery_material.Text = tlFensavo.Tl(4074)
                Me.Text = tlFensavo.Tl(4074)
            End If

        Catch ex As Exception
            logg("Errors occurred in frmMaterial_delivery_and_withdrawal, translate_form, message : " + ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            ' The form is disposed right after it closes, so the caller cannot reuse this
            ' instance.
            Me.Close()
            Me.Dispose()
        Catch ex As Exception
            logg("Errors occurred in frmMaterial_delivery_and_withdrawal, btnCancel_Click, message : " + ex.Message)
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            If verify_entered_values() = False Then Exit Sub
            Call save_record(direction)
        Catch ex As Exception
            logg("Errors occurred in frmMaterial_delivery_and_withdrawal, btnSave_Click, message : " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns False after showing a message for the first failed check. If an exception is logged,
    ''' control falls through to Return True.
    ''' </summary>
    Private Function verify_entered_values() As Boolean
        Try
            If IsNumeric(txtMaterial_qty.Text) = False Then
                MsgBox(tlFensavo.Tl(4059), MsgBoxStyle.Exclamation, StrApp)
                Return False
            End If
            ' Every direction requires a value of zero or more. The sign is applied later in
            ' save_record, where OUT and SCRAP are negated.
            If CType(txtMaterial_qty.Text, Double) < 0 Then
                MsgBox(tlFensavo.Tl(1244) + " " + tlFensavo.Tl(4076), MsgBoxStyle.Critical, StrApp)
                Return False
            End If
            If IsNumeric(txtMaterial_qty.Text) And direction <> "SCRAP" Then
                If CType(txtMaterial_qty.Text, Double) < 0 Then
                    MsgBox(tlFensavo.Tl(3901), MsgBoxStyle.Critical, StrApp)
                    txtMaterial_qty.Text = ""
                    Return False
                End If
            End If

            ' A scrap save needs a chosen reason. The text must be non-empty after trimming.
            If UCase(direction) = "SCRAP" Then
                If Trim(txtScrap_reason.Text) = "" Then
                    MsgBox(tlFensavo.Tl(3382), MsgBoxStyle.Critical, StrApp)
                    Return False
                End If

            End If
        Catch ex As Exception
            logg("Errors occurred in frmMaterial_delivery_and_withdrawal, verify_entered_values, message : " + ex.Message)
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Doubles single quotes so that a value can sit inside a quoted SQL literal. For example,
    ''' O'Brien becomes O''Brien.
    ''' </summary>
    Private Function sql_text(ByVal strValue As String) As String
        Return Replace(strValue, "'", "''")
    End Function

    ''' <summary>
    ''' The strDirection parameter is not read. Every branch below uses the direction property
    ''' instead.
    ''' </summary>
    Private Sub save_record(ByVal strDirection As String)
        Dim sSQL, strResult As String
        Dim strCard_no As String
        Dim strCount_add As String
        Dim strunit, strWarehouse_location As String
        Dim dblMaterial_qty As String
        Dim strBatch_no As String
        Dim drRow As DataRow
        Dim strPlannedMaterial_no As String
        Dim strErrorList As String
        drError_rows = New ArrayList
        Dim lSuccess_saved As Boolean = True
        Dim strProgress As String = ""
        Dim strComponentLineNo As String
        Dim strRow_manufactOrderLineNo As String
        Try
            ' Each DataRow gets its own INSERT and its own web-service call. The quantity, unit,
            ' location, batch and reason come from the form and are shared by all rows.
            For Each drRow In arlData_rows
                ' strProgress marks how far the loop got. The Catch logs it with the last SQL so a
                ' failure can be traced to its step.
                strProgress = "1"
                ' The report number comes from card_no, or else from mat_rapp_nr. A DBNull value
                ' becomes "-".
                If drRow.Table.Columns.Contains("card_no") Then
                    strProgress = "2"
                    strCard_no = IIf(IsDBNull(drRow("card_no")), "-", drRow("card_no"))
                    strProgress = "3"
                Else
                    strProgress = "4"
                    If drRow.Table.Columns.Contains("mat_rapp_nr") Then
                        strProgress = "5"
                        strCard_no = IIf(IsDBNull(drRow("mat_rapp_nr")), "-", drRow("mat_rapp_nr"))
                        strProgress = "6"
                    Else
                        strProgress = "7"
                        strCard_no = ""
                        strProgress = "8"
                        ' With neither column present, a Swedish message says the row has no
                        ' report number. The whole save then stops, without an event and without
                        ' closing the form, even if earlier rows were already inserted.
                        Dim strMessage As String = "Raden innehåller inte rapportnummer, rapportering kan ej genomföras."
                        show_three_second_message(strMessage, ParentForm)
                        Exit Sub
                    End If
                End If
                strProgress = "9"
                ' OUT and SCRAP store a negative quantity and IN a positive one. For example,
                ' "2.5" with OUT gives -2.5. The comma-to-dot replace keeps the text a valid SQL
                ' number when ToString formats the decimal with a comma. IIf evaluates both
                ' branches, so StringToDouble is called twice.
                dblMaterial_qty = IIf((direction = "OUT" Or direction = "SCRAP"), -1 * StringToDouble(txtMaterial_qty.Text), StringToDouble(txtMaterial_qty.Text)).ToString.Replace(",", ".")
                strProgress = "10"
                ' Blank unit and location fields are stored as "-" rather than as empty strings.
                strunit = IIf(Trim(txtUnit.Text) <> "", Trim(txtUnit.Text), "-")
                strProgress = "11"
                strWarehouse_location = IIf(Trim(txtWarehouse_location.Text) = "", "-", Trim(txtWarehouse_location.Text))
                strProgress = "12"
                If drRow.Table.Columns.Contains("componentLineNo") Then
                    strProgress = "13"
                    strComponentLineNo = IIf(IsDBNull(drRow("componentLineNo")), "-", drRow("componentLineNo"))
                    strProgress = "14"
                Else
                    strProgress = "15"
                    strComponentLineNo = ""
                    strProgress = "16"
                End If
                strProgress = "17"
                If drRow.Table.Columns.Contains("manufactOrderLineNo") Then
                    strProgress = "18"
                    strRow_manufactOrderLineNo = IIf(IsDBNull(drRow("manufactOrderLineNo")), "-", drRow("manufactOrderLineNo"))
                    strProgress = "19"
                Else
                    strProgress = "20"
                    strRow_manufactOrderLineNo = ""
                    strProgress = "21"
                End If
                strProgress = "22"
                ' The batch is stored trimmed, and stays an empty string when blank. Unlike unit
                ' and location, it is not replaced with "-".
                strBatch_no = Trim(txtBatch_no.Text)
                strProgress = "23"
                If drRow.Table.Columns.Contains("material_no") Then
                    strProgress = "24"
                    strPlannedMaterial_no = IIf(IsDBNull(drRow("material_no")), "-", drRow("material_no"))
                    strProgress = "25"
                Else
                    strProgress = "26"
                    strPlannedMaterial_no = "-"
                    strProgress = "27"
                End If
                strProgress = "28"
                ' cancel_rem_qty is always inserted as 0, and status as 'N'.
                strCount_add = "0"

                strProgress = "29"
                ' The column list order must match the SELECT values built below, ending with
                ' scrap_reason, manufactOrderLineNo and componentLineNo.
                sSQL = "insert into object_material_reporting (company_id, card_no, material_qty, unit, trans_time, warehouse_location, batch_no, machine_id, erp_reporting_resource, part_no, op_number, work_order_no, cancel_rem_qty, status, scrap_reason, manufactOrderLineNo, componentLineNo )"
                strProgress = "30"
                ' Text values are wrapped in quotes after passing through sql_text. The quantity
                ' and strCount_add are inserted without quotes, as numbers.
                sSQL = sSQL + " select '" + sql_text(StrCompany_id) + "', '" + sql_text(strCard_no) + "', " + dblMaterial_qty + ", '" + sql_text(strunit) + "', getdate(), '" + sql_text(strWarehouse_location) + "', '" + sql_text(strBatch_no) + "', '" + sql_text(strMachine_id) + "', '" + sql_text(strErp_reporting_resource) + "', '" + sql_text(strPlannedMaterial_no) + "', '" + sql_text(strOp_number) + "', '" + sql_text(strWork_order_no) + "', " + strCount_add + ", 'N', "
                strProgress = "31"
                If direction = "SCRAP" Then
                    strProgress = "32"
                    ' Only element 0 of divide on ":" is stored. That is the first grid column
                    ' that scrapreason_Click put before the colon.
                    sSQL = sSQL & "'" + sql_text(divide(txtScrap_reason.Text, ":")(0).ToString) + "'"
                    strProgress = "33"
                Else
                    strProgress = "34"
                    sSQL = sSQL & "NULL"
                End If
                strProgress = "35"
                sSQL = sSQL & ", '" & sql_text(strRow_manufactOrderLineNo) & "', '" & sql_text(strComponentLineNo) & "'"
                strProgress = "36"
                ' The SQL is executed remotely with the company id, key and machine id. Any reply
                ' other than "OK", compared case-insensitively, counts as a failure for this row,
                ' and the loop still continues with the remaining rows.
                strResult = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, strMachine_id, sSQL)
                strProgress = "37"
                If UCase(strResult) <> "OK" Then
                    strProgress = "38"
                    drError_rows.Add(drRow)
                    strProgress = "39"
                    lSuccess_saved = False
                    strProgress = "40"
                End If
            Next
            strProgress = "41"
            ' This also requires the last reply to be "OK". When there were no rows, strResult is
            ' never set, so the failure branch runs with an empty error list.
            If lSuccess_saved = True And UCase(strResult) = "OK" Then
                strProgress = "42"
                RaiseEvent saved_material_delivery_and_withdrawal("OK")
                strProgress = "43"
                Dim fSuccess As New frmThree_second_message
                strProgress = "44"
                ' The confirmation text depends on whether one row or several were saved.
                fSuccess.message = IIf(arlData_rows.Count = 1, tlFensavo.Tl(819), tlFensavo.Tl(4484))
                fSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
                fSuccess.text_align = "middlecenter"
                fSuccess.Size = New Point(285, 100)
                fSuccess.parent_control = Me
                strProgress = "45"
                fSuccess.Show()
            Else
                strProgress = "46"
                ' The message lists one material number per line, using "-" for a row without a
                ' material_no column.
                strErrorList = tlFensavo.Tl(4487) + " : " + vbCrLf
                Dim strMaterial_nos_with_error As String = ""
                strProgress = "47"
                For Each drError_row As DataRow In drError_rows
                    strProgress = "48"
                    strErrorList &= If(drError_row.Table.Columns.Contains("material_no"), drError_row("material_no").ToString, "-") + vbCrLf
                    strMaterial_nos_with_error = strMaterial_nos_with_error + If(drError_row.Table.Columns.Contains("material_no"), drError_row("material_no").ToString, "-") + ";"
                Next
                strProgress = "49"
                ' Listeners receive the failed material numbers instead of "OK". The rows
                ' themselves remain in get_error_rows.
                RaiseEvent saved_material_delivery_and_withdrawal(strMaterial_nos_with_error)
                strProgress = "50"
                MsgBox(strErrorList, MsgBoxStyle.Critical, StrApp)
            End If
            strProgress = "51"
            ' The form closes after both full success and partial failure. It stays open only if
            ' an exception reaches the Catch.
            Me.Close()
            Me.Dispose()

        Catch ex As Exception
            ' The log includes the last SQL built and the progress marker to help locate the
            ' failing row and step.
            logg("Errors occurred in frmMaterial_delivery_and_withdrawal, save_record, message : " + ex.Message + vbCrLf + "SQL : " + sSQL + vbCrLf + "Progress : [" + strProgress + "]")
            Dim fError As New frmThree_second_message

            fError.message = tlFensavo.Tl(5067) + ". " + tlFensavo.Tl(2381) + "."
            fError.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
            fError.text_align = "middlecenter"
            fError.Size = New Point(285, 100)
            fError.parent_control = Me
            fError.Show()
        End Try
    End Sub

    Private Sub txtMaterial_qty_Click(sender As Object, e As EventArgs) Handles txtMaterial_qty.Click
        Try
            Dim strResult_string As String = ""
            Dim fDecimal As New frmKeyboard
            ' Opens the numeric-only keypad. Its result comes back in strResult_string.
            fDecimal.show_input_form(strResult_string, "tabpInput_numeric_only", tlFensavo, Nothing, Nothing, 200, StrApp, tlFensavo.Tl(4060), 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, True, False, False, 0, "", False)
            ' A numeric result is stored with its comma turned into a dot. A non-numeric,
            ' non-empty result clears the box, and an empty result leaves it unchanged.
            If IsNumeric(strResult_string) Then
                If IsNumeric(strResult_string) Then txtMaterial_qty.Text = strResult_string.Replace(",", ".")
            ElseIf strResult_string <> "" Then
                txtMaterial_qty.Text = ""
            End If
        Catch ex As Exception
            logg("Errors occurred in txtMaterial_qty_Click, message : " + ex.Message)
        End Try
    End Sub


    Private Sub txtMaterial_qty_EditValueChanged(sender As Object, e As EventArgs) Handles txtMaterial_qty.EditValueChanged

    End Sub

    Private Sub txtUnit_EditValueChanged(sender As Object, e As EventArgs) Handles txtUnit.EditValueChanged

    End Sub


    ''' <summary>
    ''' Starts the result as "" and passes it to show_input_form preset with strPreset_string.
    ''' Callers treat "" as cancelled and keep the old text.
    ''' </summary>
    Private Function get_user_input_text(strHeader As String, Optional ByVal strPreset_string As String = "") As String
        get_user_input_text = ""
        Dim fKeyboard As New frmKeyboard
        Try

            fKeyboard.show_input_form(get_user_input_text, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 200, strHeader, strHeader, 0, 0, Nothing, "", Nothing, Nothing, strPreset_string, False, False, Nothing, Nothing, False, False, False, 0, "", False)

        Catch ex As Exception
            logg("Errors occurred in frmMaterial_delivery_and_withdrawal, get_user_input_text, message : " + ex.Message)
        End Try
    End Function
    Private Sub txtWarehouse_location_Click(sender As Object, e As EventArgs) Handles txtWarehouse_location.Click
        Try
            ' The current location is passed in trimmed as the preset, so the user edits the
            ' existing value.
            Dim strResult_string As String = get_user_input_text(tlFensavo.Tl(4062), Trim(txtWarehouse_location.Text))
            If strResult_string <> "" Then txtWarehouse_location.Text = strResult_string
        Catch ex As Exception
            logg("Errors occurred in frmMaterial_delivery_and_withdrawal, txtWarehouse_location_Click, message : " + ex.Message)
        End Try
    End Sub

    Private Sub txtBatch_no_Click(sender As Object, e As EventArgs) Handles txtBatch_no.Click
        Try
            Dim strResult_string As String = get_user_input_text(tlFensavo.Tl(4063), txtBatch_no.Text)
            If strResult_string <> "" Then txtBatch_no.Text = strResult_string
        Catch ex As Exception
            logg("Errors occurred in frmMaterial_delivery_and_withdrawal, txtBatch_no_Click, message : " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Lists the loaded scrap reasons in a grid, showing code, description and scrap_text_flag. The
    ''' selection is written back as element 0 and element 1 of divide, joined by ":".
    ''' </summary>
    Private Sub scrapreason_Click(sender As Object, e As EventArgs) Handles txtScrap_reason.Click
        Dim strResult_string As String
        Try

            Dim fkeyboard As New frmKeyboard
            ' This is declared locally, so it hides the field with the same name, and the rows
            ' being reported are left untouched here.
            Dim arlData_rows As New ArrayList
            Dim arlHeader As New ArrayList
            Dim arlValues As New ArrayList
            Dim arlHeader_row As New ArrayList
            Dim arlData_row As New ArrayList
            arlValues = dataset_to_arraylist(dsScrapreasons, 0)
            arlHeader = dataset_to_arraylist(dsScrapreasons, 1)
            arlHeader_row.Add("code")
            arlHeader_row.Add("description")
            arlHeader_row.Add("scrap_text_flag")
            arlData_row.Add("code")
            arlData_row.Add("description")
            fkeyboard.show_input_form(strResult_string, "tabpInput_choose_by_grid", tlFensavo, arlValues, arlHeader, 0, "Fensavo eTouch", tlFensavo.Tl(4072), 0, 0, dsScrapreasons, "", arlHeader_row, arlData_row, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)
            If Not Trim(strResult_string) = "" Then
                ' Element 0 is the part that save_record stores, while the full "x:y" text stays
                ' visible in the field.
                txtScrap_reason.Text = divide(strResult_string, ":")(0) + ":" + divide(strResult_string, ":")(1)
            End If
        Catch ex As Exception
            logg("Errors occurred in scrapreason_Click, message : " + ex.Message)
        End Try
    End Sub
    Private Sub get_stop_reason()
        Dim dsResult As New DataSet
        Try
            ' A machine category other than "All" limits the list to that category. "All" fetches
            ' every scrap reason for the company.
            If strMachine_scrap_reason_category <> "All" Then
                dsScrapreasons = objws.fensavo_get_object_scrap_reason_per_category(StrCompany_id, StrCompany_key, strMachine_scrap_reason_category)
            Else
                dsScrapreasons = objws.fensavo_get_object_scrap_reason_2_2(StrCompany_id, StrCompany_key)
            End If


        Catch ex As Exception
            logg("Errors occurred in frmMaterial_delivery_and_withdrawal, get_stop_reason, message : " + ex.Message)

        End Try
    End Sub

    Private Sub txtScrapreason_group_EditValueChanged(sender As Object, e As EventArgs)

    End Sub


End Class
