''' <summary>
''' Prints pallet flags for one machine and card, or for a batch of rows, and records each flag
''' through the web service object objws. A caller sets the machine, card, order, part and
''' optionally the batch rows before showing the form. Load fetches the machine's configured printer
''' and Shown preselects it in cbxSF90_printer_choice. Each print button reads the printer from that
''' combo, then either hands off to perform_batch_print_pallet_flag when batch rows were given, or
''' builds a PRINT_PALLET_FLAG2 command, gets a record number, writes the flag file through
''' frmetouch and advances the running pallet flag counter. The blasting button instead reprints the
''' card's last record.
''' </summary>
Public Class frmSF90

    Private strPallet_flag_printer As String
    Private strMachine_id As String
    Private strCard_no As String
    Private strP_order As String
    Private strPart_no As String
    Private strPart_description As String
    ''' <summary>
    ''' Pallet flag number for single prints. If the caller never sets this property it stays 0, not
    ''' -1, so the print handlers use it directly. They only fall back to frmetouch's selected
    ''' number when it holds -1.
    ''' </summary>
    Private intSF90_pallet_flag As Integer
    Private strSuggested_printer As String = ""
    ''' <summary>
    ''' Load sets this to True just before testing it, so Load always looks up the machine's
    ''' printer.
    ''' </summary>
    Private bolGet_suggested_printer As Boolean = False
    Private strWO As String = ""
    ''' <summary>
    ''' Each element is read as a DataRow with the columns card_no, part_no, part_description,
    ''' work_order_no and p_order, by perform_batch_print_pallet_flag and enable_batch_buttons.
    ''' </summary>
    Private batch_rows_to_print As ArrayList
    ''' <summary>
    ''' Once True, all three print buttons route to perform_batch_print_pallet_flag. No code in this
    ''' class sets it back to False.
    ''' </summary>
    Private bolBatch_print As Boolean = False
    ' BROWSE
    Dim clOrg_color As System.Drawing.Color
    Private _sf308_active As Boolean = False

#Region "PROPERTIES"
    ''' <summary>
    ''' Setting the rows also switches the form into batch mode and recomputes which print buttons
    ''' are enabled. The caller should therefore set it after the form's controls exist.
    ''' </summary>
    Public Property batch_print_rows() As ArrayList
        Get
            Return batch_rows_to_print
        End Get
        Set(ByVal row_value As ArrayList)
            batch_rows_to_print = row_value
            ' Reads back through the getter, which returns the value just stored. Assigning
            ' Nothing leaves batch mode as it was.
            If Not IsNothing(batch_print_rows) Then
                bolBatch_print = True
            End If
            enable_batch_buttons()
            Return
        End Set
    End Property

    ''' <summary>
    ''' Any value other than -1 is used as-is by the order and UP handlers. Those handlers then
    ''' reset frmetouch's stored number to -1.
    ''' </summary>
    Public Property pallet_flag_no() As Integer
        Get
            Return intSF90_pallet_flag
        End Get
        Set(otn As Integer)
            intSF90_pallet_flag = otn
        End Set
    End Property

    Public Property pallet_flag_printer() As String
        Get
            Return strPallet_flag_printer
        End Get
        Set(value As String)
            strPallet_flag_printer = value
        End Set
    End Property

    Public Property machine_id() As String
        Get
            Return strMachine_id
        End Get
        Set(value As String)
            strMachine_id = value
        End Set
    End Property

    Public Property card_no() As String
        Get
            Return strCard_no
        End Get
        Set(value As String)
            strCard_no = value
        End Set
    End Property

    Public Property p_order() As String
        Get
            Return strP_order
        End Get
        Set(value As String)
            strP_order = value
        End Set
    End Property

    Public Property part_no() As String
        Get
            Return strPart_no
        End Get
        Set(value As String)
            strPart_no = value
        End Set
    End Property

    Public Property part_description() As String
        Get
            Return strPart_description
        End Get
        Set(value As String)
            strPart_description = value
        End Set
    End Property

    ''' <summary>
    ''' Besides storing the value, the setter toggles the print buttons. For example, "P123"
    ''' disables the order button and enables the UP button, while "W5" only enables the order
    ''' button. perform_batch_print_pallet_flag assigns this for every row, so the buttons change as
    ''' rows are processed.
    ''' </summary>
    Public Property work_order_no() As String
        Get
            Return strWO
        End Get
        Set(value As String)
            strWO = value

            ' Trim turns Nothing into an empty string, so both Nothing and blank values leave the
            ' buttons untouched and never reach Substring(0, 1).
            If Not Trim(strWO) = "" Then
                If UCase(strWO.Substring(0, 1)) = "P" Then
                    btnOrder_function.Enabled = False
                    btnSF90_UP_flag.Enabled = True
                Else
                    btnOrder_function.Enabled = True
                End If
            End If

        End Set
    End Property


    Public Property sf308_active() As Boolean
        Get
            Return _sf308_active
        End Get
        Set(value As Boolean)
            _sf308_active = value
        End Set
    End Property

#End Region

#Region "METHODS"

    ''' <summary>
    ''' Runs init_form, loads and fills the printer list, then reads the machine's
    ''' pallet_flag_printer2 parameter into strPallet_flag_printer. Shown uses that value to
    ''' preselect the combo.
    ''' </summary>
    Private Sub frmSF90_Load(sender As Object, e As EventArgs) Handles Me.Load

        Try

            init_form()

            load_printer_list(modShared.StrCompany_id, modShared.StrCompany_key)
            bolGet_suggested_printer = True
            fill_printer_list(0, Nothing, cbxSF90_printer_choice, Nothing)

            cbxSF90_printer_choice.Enabled = True

            If bolGet_suggested_printer Then

                btnSF90_UP_flag.BackColor = Color.Yellow
                ' INTRODUCE SUGGESTED PRINTER --- LOOKS INTO PROPERTY - TABLE ... 
                Dim ds_get_printer As New DataSet
                ' Fetches the touch parameters for strMachine_id. Only the first row's
                ' pallet_flag_printer2 column is used.
                ds_get_printer = objws.fensavo_get_object_touch_parameters(modShared.StrCompany_id, modShared.StrCompany_key, strMachine_id)
                If ds_is_valid(ds_get_printer) Then
                    ' A DBNull value is treated like an empty one, so a missing printer setting
                    ' shows the message and closes the form.
                    If IIf(IsDBNull(ds_get_printer.Tables(0).Rows(0).Item("pallet_flag_printer2")), "", ds_get_printer.Tables(0).Rows(0).Item("pallet_flag_printer2")) = "" Then
                        Dim frmMessage As New frmThree_second_message
                        frmMessage.message = "Skrivarval ej angivet för maskin [" & strMachine_id & "], " & vbNewLine & "vänligen tilldela detta och försök igen."
                        frmMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
                        frmMessage.text_align = "middlecenter"
                        frmMessage.StartPosition = FormStartPosition.CenterScreen
                        frmMessage.delay = 4000
                        frmMessage.Size = New Point(300, 150)
                        frmMessage.Show()
                        Me.Close()
                    End If

                    ' Stores the configured printer so select_chosen_printer can select it once
                    ' the form is shown.
                    strPallet_flag_printer = ds_get_printer.Tables(0).Rows(0).Item("pallet_flag_printer2")
                Else
                    ' Reached when ds_is_valid rejects the dataset, that is, when the parameters
                    ' could not be fetched at all.
                    Dim frmMessage As New frmThree_second_message
                    frmMessage.message = "Skrivarval kunde ej hämtas, " & vbNewLine & "vänligen försök igen."
                    frmMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
                    frmMessage.text_align = "middlecenter"
                    frmMessage.Size = New Point(285, 100)
                    frmMessage.Show()
                    Me.Close()
                End If
            Else
                btnSF90_UP_flag.Enabled = False

            End If


        Catch ex As Exception
            ' Exceptions are only logged and the form stays open.
            logg("Errors occurred in frmSF90, frmSF90_Load, message : " & ex.Message)
        End Try

        Return

    End Sub


    ''' <summary>
    ''' Called from Shown, after Load has filled the combo and set strPallet_flag_printer. ByRef
    ''' lets the same routine target any combo passed in.
    ''' </summary>
    Private Sub select_chosen_printer(ByRef cbxPrinter_choice As ComboBox)

        Try
            cbxPrinter_choice.Enabled = True
            select_value_in_combobox(cbxPrinter_choice, strPallet_flag_printer)
        Catch ex As Exception
            logg("Errors occurred in frmSF90, select_chosen_printer, message : " & ex.Message)
        End Try

        Return

    End Sub


    Private Sub init_form()
        Me.Text = "Utskrift pallflagga"
        btnRe_print_pallet_flag.Visible = True
        Return
    End Sub

    ''' <summary>
    ''' Closes the form without printing.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Dispose()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Single-card standard print. A printer must be selected in the combo; otherwise a message is
    ''' shown and nothing else happens.
    ''' </summary>
    Private Sub btnOrder_function_Click(sender As Object, e As EventArgs) Handles btnOrder_function.Click

        Dim strFensavo_command As String = ""
        Dim iRecord_no As Integer = -1
        Dim iUsed_pallet_flag_no As Integer

        ' Unlike the UP and blasting handlers, this handler refuses to run without a combo
        ' selection rather than keeping the printer from Load.
        If Not cbxSF90_printer_choice.SelectedItem Is Nothing Then
            strPallet_flag_printer = cbxSF90_printer_choice.SelectedItem.ToString
        Else
            modShared.show_three_second_message(modShared.tlFensavo.Tl(5322), Me.Parent)
            Return
        End If

        Try

            ' In batch mode the run type defaults to STANDARD, and the return skips the
            ' three-second close below.
            If bolBatch_print Then
                perform_batch_print_pallet_flag()
                Return
            End If


            ' Kept disabled while the record and file are produced. The Finally re-enables it even
            ' after an exception.
            btnOrder_function.Enabled = False
            ' EXECUTE 'PRINT_PALLET_FLAG'
            frmetouch.read_ini_from_machine_file()

            ' An explicit number is consumed. frmetouch's stored number is set to -1 and its
            ' machine ini file saved right after the ini was re-read above.
            If Not intSF90_pallet_flag = -1 Then
                iUsed_pallet_flag_no = intSF90_pallet_flag
                frmetouch.set_pallet_flag_no(-1)
                frmetouch.save_ini_to_machine_file()
            Else
                ' Falls back to the number selected in frmetouch, where -1 means none is selected.
                ' That case warns and closes before any record is made.
                iUsed_pallet_flag_no = frmetouch.get_selected_pallet_flag_no()
                If iUsed_pallet_flag_no = -1 Then
                    MsgBox(modShared.tlFensavo.Tl(2882), vbOKOnly + vbExclamation, "Fensavo - eTouch")
                    Me.Close()
                    Return
                End If
            End If


            'PRINT_PALLET_FLAG;1;123456;007;001;0;0;0;V07878;20206061;WT00000;4511390001;VALVHUS125GROV ART;012;36;A;SV;10111

            strFensavo_command = "PRINT_PALLET_FLAG2;" & strMachine_id & ";" & strCard_no & ";" & strPallet_flag_printer & ";0;0;0;" & iUsed_pallet_flag_no.ToString & ";" & strP_order & ";" & strPart_no & ";" & strPart_description & ";" & modShared.StrCompany_id & ";*" & "0/0" & "*;" & ";"

            'PRINT_PALLET_FLAG option 3, extra parameter : station_name
            strFensavo_command += ";0;"

            ' For machine M1, card C7, printer PR, flag 3, order O9, part X, description D and
            ' company K, the command above reads
            ' PRINT_PALLET_FLAG2;M1;C7;PR;0;0;0;3;O9;X;D;K;*0/0*;;;0;. The web service returns the
            ' new record number, or -1.
            iRecord_no = modShared.objws.sf90_create_pallet_flag_record_16_1_59(StrCompany_id, StrCompany_key, strFensavo_command, False)

            If Not iRecord_no = -1 Then
                ' The file result only changes the button's text and colour. The counter below is
                ' advanced to the used number plus one whenever the record exists, even if the
                ' file failed. For example, flag 3 stores 4.
                If frmetouch.create_SF90_pallet_flag_file(iRecord_no, strPallet_flag_printer) Then
                    btnOrder_function.Text = "Pallflagga skapad"
                    btnOrder_function.BackColor = Color.Green
                Else
                    btnOrder_function.Text = "Kunde inte skapa pallflagga!"
                    btnOrder_function.BackColor = Color.Red
                End If

                ' Increment pallet flag no..
                If modShared.objws.fensavo_set_running_wo_pallet_flag_no(modShared.StrCompany_id, modShared.StrCompany_key, strMachine_id, strCard_no, iUsed_pallet_flag_no + 1) Then
                    modShared.logg("Succeeded updating palletflagcounter to " & iUsed_pallet_flag_no + 1 & " for card_no : " & strCard_no & ", at machine_id = " & strMachine_id)
                Else
                    modShared.logg("Failed updating palletflagcounter to " & iUsed_pallet_flag_no + 1 & " for card_no : " & strCard_no & ", at machine_id = " & strMachine_id)
                End If

            Else
                ' With no record number, neither a file is written nor the counter advanced.
                modShared.logg("Failed creating SF90_pallet_flag, since record_no was not retrieved from webservice [sf90_create_pallet_flag_record].")
                btnOrder_function.Text = "Misslyckades skapa pallflagga"
                btnOrder_function.BackColor = Color.Red
            End If


        Catch ex As Exception
            logg("Errors occurred in frmSF90, btnOrder_function, message : " & ex.Message)
        Finally
            ' Re-enables the button even though the form closes right after.
            btnOrder_function.Enabled = True
        End Try

        ' Close this form..
        Application.DoEvents()
        ' DoEvents lets the coloured button repaint before Sleep blocks the UI thread for three
        ' seconds. Every path that reaches here closes the form, including after a caught
        ' exception; the earlier returns do not.
        System.Threading.Thread.Sleep(3000)
        Me.Close()
        Return

    End Sub

    ''' <summary>
    ''' Reprints the last pallet flag record for the card selected in frmetouch, passing True as the
    ''' third argument of create_SF90_pallet_flag_file.
    ''' </summary>
    Private Sub btnSF90_test_blasting_Click(sender As Object, e As EventArgs) Handles btnSF90_test_blasting.Click

        ' This local hides the strCard_no field, so the card_no property is ignored here.
        Dim strCard_no As String = ""
        Dim iRecord_no As Integer = -1

        ' Without a combo selection, the printer read in Load is kept.
        If Not cbxSF90_printer_choice.SelectedItem Is Nothing Then
            strPallet_flag_printer = cbxSF90_printer_choice.SelectedItem.ToString
        End If

        btnSF90_test_blasting.Enabled = False
        Try

            ' SF308 - BATCHRUN 5 -> max 5 CARDS ... 
            If bolBatch_print Then
                ' The button is re-enabled here as well as in Finally, since the return leaves the
                ' Try early.
                perform_batch_print_pallet_flag("BLASTING")
                btnSF90_test_blasting.Enabled = True
                Return
            End If

            strCard_no = frmetouch.get_selected_card_no()


            ' "-1" and an empty string both mean no card is selected in frmetouch.
            If strCard_no = "-1" Or strCard_no = "" Then
                MsgBox(modShared.tlFensavo.Tl(2882), vbOKOnly + vbExclamation, "Fensavo - eTouch")
                Me.Close()
                Return
            End If

            ' Asks for the last record number stored for this card. -1 means none exists, and
            ' printing is cancelled.
            iRecord_no = modShared.objws.fensavo_SF90_get_last_record_no_by_card_no_20_0_4(modShared.StrCompany_id, modShared.StrCompany_key, strCard_no, True)

            logg("btnSF90_test_blasting : iRecord_no FOUND [" & iRecord_no.ToString & "]")

            If iRecord_no = -1 Then
                MsgBox("Tidigare pallflagga kunde inte hittas, utskrift avbryts.", vbExclamation + vbOKOnly, "Fensavo - eTouch")
                Me.Close()
                Return
            End If

            ' The Refresh calls force the colours to paint before Sleep blocks the thread. On
            ' failure the form stays open so the user can retry.
            If frmetouch.create_SF90_pallet_flag_file(iRecord_no, strPallet_flag_printer, True) Then
                btnOrder_function.Text = "Pallflagga skapad"
                btnOrder_function.BackColor = Color.Green
                btnSF90_test_blasting.BackColor = Color.Green
                btnOrder_function.Refresh()
                btnSF90_test_blasting.Refresh()
                System.Threading.Thread.Sleep(3000)
                Me.Close()

            Else
                btnOrder_function.Text = "Kunde inte skapa pallflagga!"
                btnOrder_function.BackColor = Color.Red
                btnSF90_test_blasting.BackColor = Color.Red
                btnOrder_function.Refresh()
                btnSF90_test_blasting.Refresh()
                ' Go here if failure...
            End If
            Return

        Catch ex As Exception
            logg("Errors occurred in btnSF90_test_blasting_Click, message : " & ex.Message)
        Finally
            btnSF90_test_blasting.Enabled = True
        End Try


    End Sub


    ''' <summary>
    ''' Same flow as the order button, but the printer selection is optional and the flag file is
    ''' created with True as its fourth argument, the same call the batch UP branch makes.
    ''' </summary>
    Private Sub btnSF90_UP_flag_Click(sender As Object, e As EventArgs) Handles btnSF90_UP_flag.Click

        Dim strFensavo_command As String = ""
        Dim iRecord_no As Integer = -1

        If Not cbxSF90_printer_choice.SelectedItem Is Nothing Then
            strPallet_flag_printer = cbxSF90_printer_choice.SelectedItem.ToString
        End If

        Try

            ' Disabled for the whole run; Finally or the batch early return re-enables it.
            btnSF90_UP_flag.Enabled = False

            ' SF308 - BATCHRUN 5 -> max 5 cards...
            If bolBatch_print Then
                perform_batch_print_pallet_flag("UP")
                btnSF90_UP_flag.Enabled = True
                Return
            End If


            ' EXECUTE 'PRINT_PALLET_FLAG'

            frmetouch.read_ini_from_machine_file()

            Dim iUsed_pallet_flag_no As Integer

            ' As in the order handler, an explicit number is consumed and frmetouch's stored
            ' number reset to -1. Otherwise frmetouch's selected number is used, and -1 there
            ' aborts.
            If Not intSF90_pallet_flag = -1 Then
                iUsed_pallet_flag_no = intSF90_pallet_flag
                frmetouch.set_pallet_flag_no(-1)
                frmetouch.save_ini_to_machine_file()
            Else
                iUsed_pallet_flag_no = frmetouch.get_selected_pallet_flag_no()
                If iUsed_pallet_flag_no = -1 Then
                    MsgBox(modShared.tlFensavo.Tl(2882), vbOKOnly + vbExclamation, "Fensavo - eTouch")
                    Me.Close()
                    Return
                End If
            End If


            'PRINT_PALLET_FLAG;1;123456;007;001;0;0;0;V07878;20206061;WT00000;4511390001;VALVHUS125GROV ART;012;36;A;SV;10111

            strFensavo_command = "PRINT_PALLET_FLAG2;" & strMachine_id & ";" & strCard_no & ";" & strPallet_flag_printer & ";0;0;0;" & iUsed_pallet_flag_no.ToString & ";" & strP_order & ";" & strPart_no & ";" & strPart_description & ";" & modShared.StrCompany_id & ";*" & "0/0" & "*;" & ";"

            'PRINT_PALLET_FLAG option 3, extra parameter : station_name
            strFensavo_command += ";0;"

            ' Builds the same command format as the order button. The UP variant differs only in
            ' the file-creation call below.
            iRecord_no = modShared.objws.sf90_create_pallet_flag_record_16_1_59(StrCompany_id, StrCompany_key, strFensavo_command, False)

            If Not iRecord_no = -1 Then
                ' The counter update below runs whenever the record was created, regardless of
                ' this result.
                If frmetouch.create_SF90_pallet_flag_file(iRecord_no, strPallet_flag_printer, False, True) Then
                    btnOrder_function.Text = "UP Pallflagga skapad"
                    btnOrder_function.BackColor = Color.Green
                    btnSF90_UP_flag.BackColor = Color.Green
                Else
                    btnOrder_function.Text = "Kunde inte skapa UP pallflagga!"
                    btnOrder_function.BackColor = Color.Red
                End If

                ' Increment pallet flag no..
                If modShared.objws.fensavo_set_running_wo_pallet_flag_no(modShared.StrCompany_id, modShared.StrCompany_key, strMachine_id, strCard_no, iUsed_pallet_flag_no + 1) Then
                    modShared.logg("Succeeded updating palletflagcounter to " & iUsed_pallet_flag_no + 1 & " for card_no : " & strCard_no & ", at machine_id = " & strMachine_id)
                Else
                    modShared.logg("Failed updating palletflagcounter to " & iUsed_pallet_flag_no + 1 & " for card_no : " & strCard_no & ", at machine_id = " & strMachine_id)
                End If
            Else
                modShared.logg("Failed creating SF90_pallet_flag, since record_no was not retrieved from webservice [sf90_create_pallet_flag_record].")
                btnOrder_function.Text = "Misslyckades skapa pallflagga"
                btnOrder_function.BackColor = Color.Red
            End If

        Catch ex As Exception
            ' The log text names btnOrder_function, so errors from this handler appear under that
            ' name.
            logg("Errors occurred in frmSF90, btnOrder_function, message : " & ex.Message)
        Finally
            btnSF90_UP_flag.Enabled = True
        End Try

        ' Close this form..
        Application.DoEvents()
        System.Threading.Thread.Sleep(3000)
        Me.Close()
        Return

    End Sub




#End Region

    ''' <summary>
    ''' Preselection happens here rather than in Load so that the combo has already been filled.
    ''' </summary>
    Private Sub frmSF90_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try

            select_chosen_printer(cbxSF90_printer_choice)

        Catch ex As Exception
            logg("Exception occurred in frmSF90_Shown, message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Prints one run for all batch rows, repeating the whole pass while the user keeps choosing
    ''' retry. The run type is STANDARD, UP or BLASTING, compared case-insensitively; any other
    ''' value prints nothing. Each row overwrites the card, part, description and work-order fields,
    ''' so after the run they hold the last row's values.
    ''' </summary>
    Private Sub perform_batch_print_pallet_flag(Optional ByVal strRun_type As String = "STANDARD")

        Dim strFensavo_command As String
        Dim iUsed_pallet_flag_no As Integer = -1
        Dim bolError_detected As Boolean = False
        Dim bolRetry_batch As Boolean = True
        Dim bolSF90_performed As Boolean = False
        Dim bolPallet_flag_performed As Boolean = False
        Dim iPallet_flag_s As Integer = 0
        Dim iPallet_flag_record_no As Integer
        Dim iP_order As Integer

        ' This batch shall handle multiple records in batch run function...
        Try
            While bolRetry_batch

                For Each row As DataRow In batch_rows_to_print

                    ' These assignments replace the single-print values set by the caller.
                    strCard_no = modShared.get_safe_string(row("card_no"))
                    strPart_no = modShared.get_safe_string(row("part_no"))
                    strPart_description = modShared.get_safe_string(row("part_description"))
                    ' Assigning through the property also runs its button toggling for this row's
                    ' work order.
                    work_order_no = modShared.get_safe_string(row("work_order_no").ToString)
                    ' A DBNull or non-numeric p_order raises here, which ends the whole batch in
                    ' the outer Catch.
                    iP_order = CType(row("p_order"), Integer)


                    'PRINT_PALLET_FLAG;1;123456;007;001;0;0;0;V07878;20206061;WT00000;4511390001;VALVHUS125GROV ART;012;36;A;SV;10111

                    ' Increment only 1 time, then add nothing more...

                    If iUsed_pallet_flag_no = -1 Then
                        ' The number is requested once, using the first row's card and order. It
                        ' is then reused for every later row and every retry pass.
                        iUsed_pallet_flag_no = modShared.objws.fensavo_increment_wo_pallet_flag_no_batch(modShared.StrCompany_id, modShared.StrCompany_key, machine_id, strCard_no, -1, work_order_no, True, iP_order)
                        modShared.logg("perform_batch_print_pallet_flag : Assigned a pallet_flag_no [" & iUsed_pallet_flag_no.ToString & "].")
                    Else
                        modShared.logg("perform_batch_print_pallet_flag : Previous attempt assigned a pallet_flag_no, not incrementing it again.")
                    End If

                    Try
                        ' Logging errors are swallowed so they cannot stop the batch.
                        logg("frmSF90 : iUsed_pallet_flag_no : " & iUsed_pallet_flag_no.ToString & ", for card_no [" & strCard_no.ToString & "], strP_order [" & iP_order.ToString & "]")
                    Catch exp1 As Exception

                    End Try


                    ' Looks up the card's last record until one is found (any value above -1).
                    ' Every row then writes a flag file with that same record number.
                    If UCase(strRun_type) = "BLASTING" Then
                        If Not bolSF90_performed Then
                            ' When the record number is 0 or above, later rows and retries skip
                            ' the lookup and reuse it.
                            iPallet_flag_s = modShared.objws.fensavo_SF90_get_last_record_no_by_card_no(modShared.StrCompany_id, modShared.StrCompany_key, strCard_no)
                        End If

                        If iPallet_flag_s > -1 Then
                            bolSF90_performed = True  ' Avoids retrieving the SF90 PALLET flag once it shall be printed a second time.
                        End If


                        If Not frmetouch.create_SF90_pallet_flag_file(iPallet_flag_s, strPallet_flag_printer, True) Then
                            ' Go here if pallet flag creationr not succeeded..
                            bolError_detected = True
                        Else
                            ' Go here if pallet flag creation succeeded.

                            ' Only rerform this once...
                            bolPallet_flag_performed = True
                        End If
                    End If

                    If UCase(strRun_type) = "STANDARD" Then


                        ' Uses the row's work order where the single print uses strP_order. Later
                        ' rows build and log this string but do not send it once a record exists.
                        strFensavo_command = "PRINT_PALLET_FLAG2;" & strMachine_id & ";" & strCard_no & ";" & strPallet_flag_printer & ";0;0;0;" & iUsed_pallet_flag_no.ToString & ";" & Me.work_order_no & ";" & strPart_no & ";" & strPart_description & ";" & modShared.StrCompany_id & ";*" & "0/0" & "*;" & ";"
                        'PRINT_PALLET_FLAG option 3, extra parameter : station_name
                        strFensavo_command += ";0;"

                        logg("frmSF90 : pallet_flag_command_string : " & vbNewLine & strFensavo_command)


                        If Not bolSF90_performed Then
                            ' Only the first successful call creates a record. A result above 0
                            ' counts as success, so 0 is treated like a failure and retried on the
                            ' next row.
                            iPallet_flag_record_no = modShared.objws.sf90_create_pallet_flag_record_16_1_59(modShared.StrCompany_id, modShared.StrCompany_key, strFensavo_command, False)
                        End If

                        If iPallet_flag_record_no > 0 Then
                            bolSF90_performed = True
                        End If

                        logg("frmSF90 : Pallet_flag record_no [" & iPallet_flag_record_no.ToString & "]")

                        ' Avoids re-performing these steps ...
                        If Not bolPallet_flag_performed Then
                            ' BatchPrint pallet flag..
                            If Not frmetouch.create_SF90_pallet_flag_file(iPallet_flag_record_no, strPallet_flag_printer, False) Then
                                ' Go here if pallet flag creationr not succeeded..
                                bolError_detected = True
                            Else
                                ' Go here if pallet flag creation succeeded.

                                ' Only rerform this once...
                                bolPallet_flag_performed = True
                            End If
                        End If


                    End If

                    ' Unlike STANDARD, which writes one file for the whole batch, UP writes a file
                    ' for every row, all with the same record number.
                    If UCase(strRun_type) = "UP" Then
                        strFensavo_command = "PRINT_PALLET_FLAG2;" & strMachine_id & ";" & strCard_no & ";" & strPallet_flag_printer & ";0;0;0;" & iUsed_pallet_flag_no.ToString & ";" & Me.work_order_no & ";" & strPart_no & ";" & strPart_description & ";" & modShared.StrCompany_id & ";*" & "0/0" & "*;" & ";"

                        'PRINT_PALLET_FLAG option 3, extra parameter : station_name
                        strFensavo_command += ";0;"


                        If Not bolSF90_performed Then
                            iPallet_flag_record_no = modShared.objws.sf90_create_pallet_flag_record_16_1_59(modShared.StrCompany_id, modShared.StrCompany_key, strFensavo_command, False)
                        End If

                        If iPallet_flag_record_no > 0 Then
                            bolSF90_performed = True
                        End If

                        If Not frmetouch.create_SF90_pallet_flag_file(iPallet_flag_record_no, strPallet_flag_printer, False, True) Then
                            ' Go here if pallet flag creation was not succeeded..
                            bolError_detected = True
                        Else
                            ' Go here if pallet flag creation succeeded..
                            bolPallet_flag_performed = True
                        End If


                    End If

                    ' Once a record and a file both exist, any error set by the current row is
                    ' cleared and no further pass is requested. For example, in UP a failed file
                    ' on row 2 after success on row 1 does not trigger the retry prompt.
                    If bolSF90_performed Then
                        If bolPallet_flag_performed Then
                            ' So we shall not retry if previous retries already performed these parts...
                            bolError_detected = False
                            bolRetry_batch = False
                        End If
                    End If


                Next

                ' Success shows a message and closes the form. On error the user is asked whether
                ' to retry; answering No ends the loop, and Yes repeats the pass with the same
                ' flag number.
                If Not bolError_detected Then

                    btnOrder_function.BackColor = Color.Green
                    btnOrder_function.Refresh()
                    modShared.show_three_second_message(modShared.tlFensavo.Tl(5319), Me.ParentForm)
                    bolRetry_batch = False
                    Me.Dispose()
                    Me.Close()
                Else

                    btnOrder_function.BackColor = Color.Red
                    btnOrder_function.Refresh()
                    If MsgBox(modShared.tlFensavo.Tl(5318), vbYesNo, StrApp) = MsgBoxResult.No Then
                        bolRetry_batch = False
                    End If

                End If

            End While

        Catch ex As Exception
            modShared.logg("Errors occurred in in frmSF90, perform_batch_print_pallet_flag, message : " & ex.Message)
            ' The flag is local, so this only marks the failure; the caller sees no result.
            bolError_detected = True
        End Try


    End Sub

    ''' <summary>
    ''' If every row's work order starts with P or p, only the UP button is offered. Otherwise the
    ''' order button is enabled as well. An empty batch counts as all-P.
    ''' </summary>
    Private Sub enable_batch_buttons()
        Dim bolSend_pallet_flags_only As Boolean = True
        ' DISABLE many buttons from display....
        Try
            ' Only allow UP flags if multiple are present...
            For Each row As DataRow In batch_rows_to_print
                ' A DBNull or empty work order raises here. The Catch then stops the loop, and
                ' only the rows checked so far decide the result.
                If UCase(row("work_order_no").Substring(0, 1)) <> "P" Then
                    bolSend_pallet_flags_only = False
                End If

            Next
        Catch ex As Exception
            logg("Errors occurred in enable_batch_buttons, message : " & ex.Message)
        End Try

        If bolSend_pallet_flags_only Then
            btnOrder_function.Enabled = False
            btnSF90_UP_flag.Enabled = True
        Else
            btnOrder_function.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Opens the pallet flag history as a modal dialog for this machine, passing the current
    ''' printer. The dialog is disposed in Finally whether or not it raised.
    ''' </summary>
    Private Sub btnRe_print_pallet_flag_Click(sender As Object, e As EventArgs) Handles btnRe_print_pallet_flag.Click

        Dim frmFried As New frmPallet_flag_history(strMachine_id, False)

        Try


            frmFried.sf308_active = False
            frmFried.SF90_active = True
            frmFried.Size = New Size(800, 600)
            frmFried.pallet_flag_printer = strPallet_flag_printer

            frmFried.StartPosition = FormStartPosition.CenterScreen
            frmFried.ShowDialog()


        Catch ex As Exception
            logg("Errors occurred in btnRe_print_pallet_flag_Click, message : " & ex.Message)
        Finally
            frmFried.Dispose()
        End Try

    End Sub

    Private Sub btnSF90_test_blasting_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles btnSF90_test_blasting.PreviewKeyDown


    End Sub

    ''' <summary>
    ''' Each MouseDown/MouseUp pair darkens the pressed button and restores its colour on release,
    ''' using the shared clOrg_color.
    ''' </summary>
    Private Sub btnSF90_test_blasting_MouseDown(sender As Object, e As MouseEventArgs) Handles btnSF90_test_blasting.MouseDown

        clOrg_color = btnSF90_test_blasting.BackColor
        btnSF90_test_blasting.BackColor = Color.DarkGray
    End Sub

    Private Sub btnSF90_test_blasting_MouseUp(sender As Object, e As MouseEventArgs) Handles btnSF90_test_blasting.MouseUp

        btnSF90_test_blasting.BackColor = clOrg_color
    End Sub

    Private Sub btnSF90_UP_flag_MouseDown(sender As Object, e As MouseEventArgs) Handles btnSF90_UP_flag.MouseDown
        clOrg_color = btnSF90_UP_flag.BackColor
        btnSF90_UP_flag.BackColor = Color.DarkGray
    End Sub

    Private Sub btnSF90_UP_flag_MouseUp(sender As Object, e As MouseEventArgs) Handles btnSF90_UP_flag.MouseUp
        btnSF90_UP_flag.BackColor = clOrg_color
    End Sub

    Private Sub btnRe_print_pallet_flag_MouseDown(sender As Object, e As MouseEventArgs) Handles btnRe_print_pallet_flag.MouseDown
        clOrg_color = btnRe_print_pallet_flag.BackColor
        btnRe_print_pallet_flag.BackColor = Color.DarkGray

    End Sub

    Private Sub btnRe_print_pallet_flag_MouseUp(sender As Object, e As MouseEventArgs) Handles btnRe_print_pallet_flag.MouseUp
        btnRe_print_pallet_flag.BackColor = clOrg_color
    End Sub

    ''' <summary>
    ''' The close button turns red while pressed instead of dark grey.
    ''' </summary>
    Private Sub Button1_MouseDown(sender As Object, e As MouseEventArgs) Handles Button1.MouseDown
        clOrg_color = Button1.BackColor
        Button1.BackColor = Color.Red
    End Sub

    Private Sub Button1_MouseUp(sender As Object, e As MouseEventArgs) Handles Button1.MouseUp
        Button1.BackColor = clOrg_color
    End Sub

    Private Sub btnOrder_function_MouseDown(sender As Object, e As MouseEventArgs) Handles btnOrder_function.MouseDown
        clOrg_color = btnOrder_function.BackColor
        btnOrder_function.BackColor = Color.DarkGray
    End Sub

    Private Sub btnOrder_function_MouseUp(sender As Object, e As MouseEventArgs) Handles btnOrder_function.MouseUp
        btnOrder_function.BackColor = clOrg_color
    End Sub

End Class
