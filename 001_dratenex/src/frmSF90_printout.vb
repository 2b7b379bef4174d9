' Turns barcode scans into a pallet flag print or reprint request sent to a remote service through
' FensavoJsonSendData. Pressing Enter in txtScan_data raises evtNew_scan_performed.
' new_data_scanned then classifies the text as a pallet id, machine id or pallet type, and
' fetch_GUI_data fills the matching labels. The TextChanged handlers on those labels refresh the
' next package ordinal, switch between print and reprint mode, and reload dsPrinters and dsMedia
' once enough labels are filled. The media and printer combo boxes choose the trigger file and
' output path shown in the info labels, and btnPrint or btnReprint validate the input and send
' everything in one request. A one-second timer keeps pulling focus back to the scan box while
' bolOk_to_shift_focus allows it.
Partial Public Class frmSF90_printout
    Inherits DevExpress.XtraEditors.XtraForm
    Private dsMisc As DataSet = New DataSet
    ''' <summary>
    ''' Pairs a short text with a long text. ToString returns the long text, so a list control shows
    ''' that one.
    ''' </summary>
    Public Class LongTextToShort

        Public short_text As String
        Public long_text As String
        Sub New(short_text As String, long_text As String)
            Me.short_text = short_text
            Me.long_text = long_text
        End Sub
        Public Overrides Function ToString() As String
            Return long_text
        End Function
        ''' <summary>
        ''' Nothing is never equal. Another LongTextToShort is equal only when both of its texts
        ''' match. A String is equal when it matches long_text. Any other object is equal when its
        ''' ToString matches short_text.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean

            If obj Is Nothing Then
                Return False
            ElseIf TypeOf obj Is LongTextToShort Then
                Return ((short_text = CType(obj, LongTextToShort).short_text) And (long_text = CType(obj, LongTextToShort).long_text))
            ElseIf TypeOf obj Is String Then
                Return long_text = obj
            Else
                ' For example, the Integer 5 counts as equal to an instance whose short_text is
                ' "5", because both sides are compared as strings.
                Return obj.ToString().Equals(short_text.ToString())
            End If
        End Function
    End Class
    ''' <summary>
    ''' Holds the text of the most recent Enter in the scan box, copied just before
    ''' evtNew_scan_performed is raised.
    ''' </summary>
    Private strNew_scanned_data As String = ""
    ''' <summary>
    ''' Raised by txtScan_data_KeyDown and handled by new_data_scanned, which is attached at the end
    ''' of the constructor.
    ''' </summary>
    Private Event evtNew_scan_performed(strScan_text As String)
    Private dsMachine As DataSet = New DataSet()
    ''' <summary>
    ''' Set from fetch_machine_data in the constructor. The Shown handler reads it and exits the
    ''' application when it is False.
    ''' </summary>
    Private bolLoad_successful As Boolean = True
    ''' <summary>
    ''' WithEvents lets tmrFocus_Tick handle this timer. The Shown handler starts it with a 1000 ms
    ''' interval.
    ''' </summary>
    Private WithEvents tmrFocus As Timer = New Timer()
    ''' <summary>
    ''' Taken from internal_pallet_qty of the scanned pallet row, with 0 when that value is null.
    ''' verify_input_data and tmrFocus_Tick use it as the upper bound for the quantity, so a bound
    ''' of 0 rejects every positive quantity.
    ''' </summary>
    Private intMax_qty As Integer
    ''' <summary>
    ''' Set to False while the user works in the quantity box or a combo box, so that the timer
    ''' leaves focus where it is. A new scan, a closed dropdown or clear_form set it back to True.
    ''' </summary>
    Private bolOk_to_shift_focus As Boolean = True
    ''' <summary>
    ''' Copy of the most recent pallet type scan. It is emptied together with the form.
    ''' </summary>
    Private last_scanned_pallet_type As String
    ''' <summary>
    ''' Holds one table of printer rows with printer, media, trigger_file, place_file_at and
    ''' excel_mapped_row columns. The loaders replace this table as a whole, and other code reads it
    ''' through Tables(0).
    ''' </summary>
    Private dsPrinters As DataSet = New DataSet()
    Private dsMedia As DataSet = New DataSet()
    ''' <summary>
    ''' True while no pallet type is shown, as set by printout_type_changed. It is sent as the
    ''' reprint flag when printers are loaded, and it decides which labels
    ''' we_can_load_media_and_printers requires.
    ''' </summary>
    Private we_are_doing_reprint As Boolean = True
    Private Event evtPrintout_type_changed()
    Private Event evtLoad_media_and_printers_by_scanned_data()

    ''' <summary>
    ''' read_ini must run before fetch_machine_data and translate_texts, because both use
    ''' StrCompany_id and StrCompany_key. The custom events are attached last, so events raised
    ''' while clear_form runs reach no handler. For that reason the Shown handler raises
    ''' evtPrintout_type_changed once to set the starting mode.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        read_ini()
        clear_form()
        bolLoad_successful = fetch_machine_data()
        ' The language code is set before translate_texts, which translates the form's texts.
        tlFensavo.Lang_code = "SWE"
        tlFensavo.translate_texts(StrCompany_id, StrCompany_key, False)
        AddHandler evtNew_scan_performed, AddressOf new_data_scanned
        AddHandler evtPrintout_type_changed, AddressOf printout_type_changed
        AddHandler evtLoad_media_and_printers_by_scanned_data, AddressOf load_printers_and_media_by_scanned_data
    End Sub

    ''' <summary>
    ''' Adds the first column of every dsMedia row without clearing the list first, so calling it
    ''' twice lists each value twice. A missing table throws, and the exception is swallowed.
    ''' </summary>
    Private Sub load_media_dropdown()
        Try
            For Each row As DataRow In dsMedia.Tables(0).Rows
                cbxMedia.Items.Add(row(0).ToString())

            Next
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' \p{C} is the Unicode "other" category: control, format, surrogate, private-use and
    ''' unassigned characters. For example, "PRN1\r\n" becomes "PRN1".
    ''' </summary>
    Function RemoveUnprintableCharacters(ByVal input As String) As String
        Dim pattern As String = "[\p{C}]"  ' Matches any control character in Unicode
        Dim replacement As String = String.Empty

        Return System.Text.RegularExpressions.Regex.Replace(input, pattern, replacement)
    End Function

    ''' <summary>
    ''' Rebuilds both combo boxes from dsPrinters and adds each cleaned printer and media value only
    ''' once. Both lists show every value regardless of pairing; cbxMedia_SelectedIndexChanged later
    ''' narrows the printers to the chosen media.
    ''' </summary>
    Private Sub load_printer_and_media_selection()
        Try

            cbxPrinter.Items.Clear()
            cbxMedia.Items.Clear()
            For Each row As DataRow In dsPrinters.Tables(0).Rows
                ' A DBNull in the printer or media column cannot convert to the String parameter.
                ' The cast exception is logged, and the remaining rows are not added.
                If Not cbxPrinter.Items.Contains(RemoveUnprintableCharacters(row("printer"))) Then


                    cbxPrinter.Items.Add(RemoveUnprintableCharacters(row("printer")))
                End If
                If Not cbxMedia.Items.Contains(RemoveUnprintableCharacters(row("media"))) Then
                    cbxMedia.Items.Add(RemoveUnprintableCharacters(row("media")))

                End If
            Next

        Catch ex As Exception
            logg("Exception in frmSF90_PrintOut, load_printer_and_media_selection, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Asks the service for the default printer and media that fit the current machine, pallet,
    ''' pallet type, ordinal and reprint flag. Unlike fetch_printer_and_media, it also sends the
    ''' scanned pallet type. When either table is missing, it keeps the existing lists and only
    ''' shows a message.
    ''' </summary>
    Private Sub load_printers_and_media_by_scanned_data()
        Try

            Dim br As FensavoReturnData
            Dim jd As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.sf90_printout_reprint)
            br = New FensavoReturnData()

            Dim ds As DataSet = New DataSet()
            jd.AddValue("action", "get_default_printer_v2")
            jd.AddValue("machine_id", lblSelected_machine_id.Text)
            jd.AddValue("record_no", lblSelected_pallet_no.Text)
            jd.AddValue("scanned_next_package_actual", lblPallet_type.Text)
            jd.AddValue("reprint", we_are_doing_reprint)
            jd.AddValue("next_package_ordinal", lblOrdinal.Text)
            jd.AddValue("debug", True)
            br = jd.Execute()
            ds = br.GetReturnValue()
            ' When both tables arrive, the old tables are dropped and copies are added. dsPrinters
            ' and dsMedia therefore each hold exactly one table, which the Tables(0) reads
            ' elsewhere rely on.
            If ds_is_valid(ds) AndAlso ds.Tables.Contains("tblPrinter") AndAlso ds.Tables.Contains("tblMedia") Then
                dsPrinters.Tables.Clear()
                dsMedia.Tables.Clear()
                dsPrinters.Tables.Add(ds.Tables("tblPrinter").Copy())
                dsMedia.Tables.Add(ds.Tables("tblMedia").Copy())

                ' The lists must be filled first, because set_default_selections can only select
                ' items that already exist in the combo boxes.
                load_printer_and_media_selection()

                set_default_selections()

            Else
                MsgBox("Inga skrivare och/eller mediatyper upplagda för angivna parametrar, utskrift kan ej göras.", vbInformation, "Ooops!")
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub clear_duplicates(ByRef tbl As DataTable)
        Try
            Dim duplicateRows = New List(Of DataRow)()
            ' Loop through each DataRow in the DataTable
            For Each row As DataRow In tbl.Rows

                ' Only rows where printer and trigger_file have values
                If Not IsDBNull(row("printer")) AndAlso Not String.IsNullOrEmpty(row("printer").ToString()) AndAlso Not IsDBNull(row("trigger_file")) AndAlso Not String.IsNullOrEmpty(row("trigger_file").ToString()) Then

                    Dim printer As String = Trim(row("printer").ToString())
                    Dim trigger_file As String = Trim(row("trigger_file").ToString())
                    ' Single quotes are doubled so that a value such as P'1 stays one literal
                    ' inside the filter expression.
                    Dim fc = tbl.Select("printer = '" + printer.Replace("'", "''") + "' AND trigger_file = '" + trigger_file.Replace("'", "''") + "'")

                    For Each rw In fc
                        ' Collect the other matching rows that are not already in the list
                        If Not rw.Equals(row) AndAlso Not duplicateRows.Contains(rw) Then
                            duplicateRows.Add(rw)
                        End If
                    Next
                End If
            Next

            ' Remove the identical copies from the DataTable
            For Each row As DataRow In duplicateRows
                tbl.Rows.Remove(row)
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Requests the full printer and media lists with no filter. The tables are added without
    ''' clearing first, so reads of Tables(0) keep seeing whichever table was added first. If either
    ''' table is missing, the application exits.
    ''' </summary>
    Private Sub load_printers_and_media()
        Try

            Dim br As FensavoReturnData
            Dim jd As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.sf90_printout_reprint)
            br = New FensavoReturnData()

            Dim ds As DataSet = New DataSet()
            jd.AddValue("action", "get_printers_and_media")
            ds = jd.Execute().GetReturnValue()
            If ds_is_valid(ds) AndAlso ds.Tables.Contains("tblPrinter") AndAlso ds.Tables.Contains("tblMedia") Then
                dsPrinters.Tables.Add(ds.Tables("tblPrinter").Copy())

                dsMedia.Tables.Add(ds.Tables("tblMedia").Copy())

            Else
                MsgBox("Inga skrivare och/eller mediatyper upplagda, programmet kan inte användas.", vbInformation, "Ooops!")
                Application.Exit()
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Command words are checked before any lookup. Only ADMIN is trimmed and compared without
    ''' regard to case, so "admin " toggles btnAdmin, while "Clear startfile" is not a command and
    ''' goes on to classification.
    ''' </summary>
    Private Sub new_data_scanned(ByVal strScanned_data As String)
        Try
            bolOk_to_shift_focus = True
            If Trim(UCase(strScanned_data)) = "ADMIN" Then
                btnAdmin.Visible = Not btnAdmin.Visible
                Exit Sub
            End If
            If strScanned_data = "clear startfile" Then
                btnClear_start_file.Visible = True
                txtScan_data.Text = ""
                Exit Sub
            End If
            If strScanned_data = "show debug" Then
                show_debug(True)

                Exit Sub
            End If
            If strScanned_data = "hide debug" Then
                show_debug(False)

                Exit Sub
            End If
            ' A new pallet or machine changes which printers apply. Clearing lblPallet_type and
            ' then setting the saved type again fires lblPallet_type_TextChanged twice, so the
            ' mode switch and the printer reload run again with the new values.
            Dim old_pallet_type As String = lblPallet_type.Text

            ' "ERROR" for blank input, and "" for text the service could not classify, match no
            ' case, so such scans are ignored.
            Select Case get_type_of_data_scanned(strScanned_data)
                Case "PALLET_ID"

                    fetch_GUI_data(strScanned_data, "PALLET_ID")
                    If Not String.IsNullOrEmpty(lblPallet_type.Text) Then
                        lblPallet_type.Text = ""
                        fetch_GUI_data(old_pallet_type, "PALLET_TYPE")
                    End If

                Case "MACHINE_ID"
                    fetch_GUI_data(strScanned_data, "MACHINE_ID")
                    If Not String.IsNullOrEmpty(lblPallet_type.Text) Then
                        lblPallet_type.Text = ""
                        fetch_GUI_data(old_pallet_type, "PALLET_TYPE")
                    End If
                Case "PALLET_TYPE"
                    fetch_GUI_data(strScanned_data, "PALLET_TYPE")

            End Select
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Shows or hides the ordinal and trigger file labels, and empties the scan box so the command
    ''' text does not stay there.
    ''' </summary>
    Private Sub show_debug(ByVal set_value As Boolean)
        lblBtw_file_used.Visible = set_value

        lblOrdinal.Visible = set_value
        lblOrdinal_header.Visible = set_value
        txtScan_data.Text = ""
    End Sub
    ''' <summary>
    ''' Returns True unless setting the controls throws. Locking disables the quantity box and shows
    ''' the reprinting label.
    ''' </summary>
    Private Function lock_unlock_GUI_for_reprinting(ByVal lockGui As Boolean)
        Try


            If lockGui Then
                txtPallet_qty.Enabled = False
                lblReprinting.Visible = True
            Else
                lblReprinting.Visible = False
                txtPallet_qty.Enabled = True
            End If
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function


    ''' <summary>
    ''' Fills the labels for one scanned value according to its type. The second Try block runs
    ''' after every case, even when the first block caught an exception. The only way to skip it is
    ''' the Exit Sub taken when a pallet is not found.
    ''' </summary>
    Private Sub fetch_GUI_data(ByVal strIndata As String, ByVal strType As String)
        Dim dsTmp As DataSet = New DataSet()

        Try
            Dim br As FensavoReturnData
            Dim rows_found As DataRow()
            Dim ds As DataSet
            Select Case strType
                Case "MACHINE_ID"
                    ' Looks the scanned value up in the object_no column of the machine list
                    ' loaded at startup.
                    rows_found = dsMachine.Tables(0).Select("object_no = '" + strIndata.Replace("'", "''") + "'")
                    If rows_found.Length > 0 Then
                        lblSelected_machine_id.Text = rows_found(0)("object_no")
                    Else
                        ' When the machine is not found, the label keeps the previous machine. The
                        ' ordinal and printer lookups below still run with that previous value.
                        MsgBox("Skannad maskin [" + strIndata + "] kunde inte hittas i Fensavo", vbInformation, "Maskin hittades ej.")
                        txtScan_data.Text = ""
                    End If
                    ' The ordinal is refreshed only when a pallet is already selected, and a
                    ' call_code of 0 is treated as success. An empty reply table throws at
                    ' Rows(0); the exception is logged, and fetch_printer_and_media is then
                    ' skipped.
                    If lblSelected_pallet_no.Text <> "" Then
                        Dim jd As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.sf90_printout_reprint)
                        br = New FensavoReturnData()
                        jd.AddValue("action", "find_next_package_actual")
                        jd.AddValue("record_no", lblSelected_pallet_no.Text)
                        jd.AddValue("machine_id", lblSelected_machine_id.Text)
                        jd.AddValue("debug", True)
                        br = jd.Execute()
                        If br.call_code = 0 Then
                            lblOrdinal.Text = br.GetReturnValue().Tables(0).Rows(0)(0)
                        End If
                    End If
                    fetch_printer_and_media(lblSelected_machine_id.Text)
                Case "PALLET_ID"

                    Dim dsSF90_row As DataSet = New DataSet()

                    ' The pallet must have a row from moulding. Without one, the form shows a
                    ' message and stops before the ordinal refresh at the end.
                    dsSF90_row = objws.fensavo_get_sf90_row_from_moulding(StrCompany_id, StrCompany_key, strIndata)
                    If Not ds_is_valid(dsSF90_row) Then
                        show_three_second_message("Pall ID [" + strIndata + "] verkar inte komma från Gjuteriet.", Me.ParentForm, Nothing, 6)
                        txtScan_data.Text = ""
                        Exit Sub
                    Else
                        ' For example, an internal_pallet_qty of 48 puts 48 in the quantity box
                        ' and makes 48 the maximum. The user can lower the quantity but not raise
                        ' it above 48.
                        intMax_qty = IIf(IsDBNull(dsSF90_row.Tables(0).Rows(0)("internal_pallet_qty")), 0, dsSF90_row.Tables(0).Rows(0)("internal_pallet_qty"))
                        txtPallet_qty.Text = intMax_qty
                        ' When this changes the label text, lblSelected_pallet_no_TextChanged runs
                        ' at once. It refreshes the ordinal and may reload printers before the
                        ' code below continues.
                        lblSelected_pallet_no.Text = strIndata
                        If lblPallet_type.Text = "" Then
                            Dim jd As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.sf90_printout_reprint)
                            jd.AddValue("action", "find_next_package_actual_v2")

                            jd.AddValue("record_no", strIndata)
                            ' IIf evaluates both branches, so the pallet row's machine_id is read
                            ' even when a machine is already selected. That value is only used
                            ' when no machine has been scanned.
                            jd.AddValue("machine_id", IIf(String.IsNullOrEmpty(lblSelected_machine_id.Text), dsSF90_row.Tables(0).Rows(0)("machine_id").ToString(), lblSelected_machine_id.Text))
                            jd.AddValue("debug", True)
                            br = New FensavoReturnData()
                            ds = jd.Execute().GetReturnValue()

                            If ds_is_valid(ds) Then

                                lblOrdinal.Text = ds.Tables(0).Rows(0)(0)

                            End If
                        End If

                        ' The machine falls back to the pallet row's machine_id in the same way,
                        ' so a pallet scanned alone still gets printers for its own machine.
                        If Not String.IsNullOrEmpty(lblSelected_pallet_no.Text) Then
                            Dim machine_id = ""
                            If lblSelected_machine_id.Text = "" Then
                                machine_id = dsSF90_row.Tables(0).Rows(0)("machine_id").ToString()
                            Else
                                machine_id = lblSelected_machine_id.Text
                            End If
                            fetch_printer_and_media(machine_id)
                        End If
                    End If

                Case "PALLET_TYPE"
                    ' Setting this label fires lblPallet_type_TextChanged, which switches to print
                    ' mode and may reload printers.
                    lblPallet_type.Text = strIndata
                    last_scanned_pallet_type = strIndata

            End Select
        Catch ex As Exception
            logg("Errors occurred in frmSF90_printout, fetch_GUI_data, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Try
            ' When a pallet type is present, the ordinal is refreshed after every scan type,
            ' because a new pallet or machine can change it.
            If Not String.IsNullOrEmpty(lblPallet_type.Text) Then

                find_next_package_ordinal()

            End If

        Catch ex As Exception
            logg("Exception in frmSF90_printout.fetch_GUI_data, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    ''' <summary>
    ''' jd is declared As Object, so AddValue and execute are bound at run time, and their names are
    ''' matched without regard to case. Unlike the other loader, this one does not send the pallet
    ''' type. It also refreshes the info labels after setting the defaults.
    ''' </summary>
    Private Sub fetch_printer_and_media(ByRef machine_id As String)
        Try
            Dim br As FensavoReturnData
            Dim jd As Object
            jd = New FensavoJsonSendData(FensavoJsonFunctions.Functions.sf90_printout_reprint)
            jd.AddValue("action", "get_default_printer_v2")
            jd.AddValue("record_no", lblSelected_pallet_no.Text)
            jd.AddValue("reprint", we_are_doing_reprint)
            jd.AddValue("next_package_ordinal", lblOrdinal.Text)
            jd.AddValue("machine_id", machine_id)
            jd.AddValue("debug", True)
            br = New FensavoReturnData()
            Dim ds As DataSet = jd.execute().GetReturnValue
            ' When the reply lacks either table, the lists stay as they were and no message is
            ' shown.
            If ds.Tables.Contains("tblMedia") AndAlso ds.Tables.Contains("tblPrinter") Then
                dsPrinters.Tables.Clear()

                dsMedia.Tables.Clear()

                dsPrinters.Tables.Add(ds.Tables("tblPrinter").Copy())
                dsMedia.Tables.Add(ds.Tables("tblMedia").Copy())
                load_printer_and_media_selection()
                set_default_selections()
                update_misc_info()
            End If

        Catch ex As Exception
            logg("Exception in frmSF90_Printout, fetch_printer_and_media, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub clear_misc_info()
        Try
            lblPath_where_file_is_created.Text = ""
            lblBtw_file_used.Text = ""
            lblMapped_excel_row.Text = ""
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Finds the first dsPrinters row whose media and printer both match the current combo texts,
    ''' ignoring characters outside printable ASCII. It copies that row's output path, mapped row
    ''' and trigger file into the labels. Because the labels are cleared first, they stay blank when
    ''' no row matches.
    ''' </summary>
    Private Sub update_misc_info()
        clear_misc_info()
        Try
            If ds_is_valid(dsPrinters) Then
                For Each rw As DataRow In dsPrinters.Tables(0).Rows

                    ' For example, a row with media "A4" followed by a tab still matches the combo
                    ' text "A4". A DBNull media value fails the conversion to String; the
                    ' exception is swallowed, and the labels stay cleared.
                    If CompareStringsIgnoringUnprintable(rw("media"), cbxMedia.Text) Then
                        If CompareStringsIgnoringUnprintable(rw("printer").ToString(), Trim(cbxPrinter.Text)) Then
                            lblPath_where_file_is_created.Text = IIf(IsDBNull(rw("place_file_at")), "", rw("place_file_at"))
                            lblMapped_excel_row.Text = IIf(IsDBNull(rw("excel_mapped_row")), "", rw("excel_mapped_row"))
                            lblBtw_file_used.Text = IIf(IsDBNull(rw("trigger_file")), "", rw("trigger_file"))
                            Exit For
                        End If
                    End If
                Next

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Keeps only characters whose Asc code is between 32 and 126, so control characters and
    ''' letters such as å or ö are dropped. For example, "Lager 1" followed by a carriage return
    ''' equals "Lager 1". This filter is stricter than RemoveUnprintableCharacters. Len of Nothing
    ''' is 0, so two Nothing values compare as equal.
    ''' </summary>
    Public Function CompareStringsIgnoringUnprintable(str1 As String, str2 As String) As Boolean

        ' Remove unprintable or hidden characters from str1
        Dim cleanStr1 As String = ""

        For i As Integer = 1 To Len(str1)

            If Asc(Mid(str1, i, 1)) >= 32 And Asc(Mid(str1, i, 1)) <= 126 Then
                cleanStr1 += Mid(str1, i, 1)
            End If
        Next

        ' Remove unprintable or hidden characters from str2
        Dim cleanStr2 As String = ""
        For i As Integer = 1 To Len(str2)
            If Asc(Mid(str2, i, 1)) >= 32 And Asc(Mid(str2, i, 1)) <= 126 Then
                cleanStr2 += Mid(str2, i, 1)
            End If
        Next

        ' Compare the cleaned strings
        If cleanStr1 = cleanStr2 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Treats the first dsPrinters row as the default. Selecting a media value fires
    ''' cbxMedia_SelectedIndexChanged, which rebuilds the printer list and selects the first printer
    ''' for that media. The check below then switches to row 0's printer if that one differs. An
    ''' empty table throws at Rows(0), and the selections stay unchanged.
    ''' </summary>
    Private Sub set_default_selections()
        Try
            ' The raw value can carry control characters that the cleaned items lack. In that case
            ' nothing is selected here, and the loop below finds the cleaned match.
            cbxMedia.SelectedItem = dsPrinters.Tables(0).Rows(0)("media")
            For Each row As String In cbxMedia.Items

                If RemoveUnprintableCharacters(row) = RemoveUnprintableCharacters(dsPrinters.Tables(0).Rows(0)("media")) Then
                    cbxMedia.SelectedItem = row
                    If RemoveUnprintableCharacters(cbxPrinter.SelectedItem) <> RemoveUnprintableCharacters(dsPrinters.Tables(0).Rows(0)("printer")) Then
                        cbxPrinter.SelectedItem = RemoveUnprintableCharacters(dsPrinters.Tables(0).Rows(0)("printer"))
                    End If
                    Exit For
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Blank input gives "ERROR". Numeric input gives "PALLET_ID" without a service call. Any other
    ''' text is sent to validate_machine: a first cell of "1" means a machine, and a
    ''' call_message_translation of 7320 means a pallet type. Every other outcome, including an
    ''' exception, returns "".
    ''' </summary>
    Private Function get_type_of_data_scanned(ByVal strScanned_data As String) As String
        Try


            If Len(Trim(strScanned_data)) = 0 Then
                Return "ERROR"
            End If
            If IsNumeric(strScanned_data) Then
                Return "PALLET_ID"
            End If
            Dim jd As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.sf90_printout_reprint)
            Dim br As New FensavoReturnData()
            Dim ds As DataSet = New DataSet()
            jd.AddValue("action", "validate_machine")
            jd.AddValue("machine_id", strScanned_data)
            br = jd.Execute()
            ds = br.GetReturnValue()
            If br.call_code = 0 Then
                If ds_is_valid(ds) AndAlso ds.Tables(0).Rows(0)(0) = "1" Then
                    Return "MACHINE_ID"
                ElseIf br.call_message_translation = 7320 Then
                    Return "PALLET_TYPE"

                End If
            Else
                Return ""
            End If
        Catch ex As Exception
            logg("Errors occurred in frmSF90_printout, get_type_of_data_scanned, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return ""

    End Function

    ''' <summary>
    ''' Chooses one of two company id and key pairs by the computer name. These shared values are
    ''' passed to the objws calls and translate_texts. The Shown handler compares against the first
    ''' id to turn on the debug labels.
    ''' </summary>
    Friend Shared Sub read_ini()
        Try
            If System.Environment.MachineName = "DEV-PC-01" Or System.Environment.MachineName = "DEV-PC-02" Then
                StrCompany_id = "<dev_company_id>"
                StrCompany_key = "<dev_company_key>"
            Else
                StrCompany_id = "<company_id>"
                StrCompany_key = "<company_key>"
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Returns True when the machine list call does not throw. On an exception, the GoTo jumps past
    ''' Return True, so the method returns False and dsMachine keeps its empty DataSet.
    ''' </summary>
    Private Function fetch_machine_data() As Boolean
        Try
            dsMachine = objws.fensavo_get_machine_list_15_2_0(StrCompany_id, StrCompany_key, "")
        Catch ex As Exception

            logg("Errors occurred in frmSF90_printout, fetch_machine_data, execution cannot continue, exiting. Message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            GoTo Exit_sub
        End Try
        Return True
Exit_sub:
        Return False
    End Function

    Private Sub txtScan_data_EditValueChanged(sender As Object, e As EventArgs) Handles txtScan_data.EditValueChanged

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Try


            ' Ends the whole application, not just this form.
            Application.Exit()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmSF90_printout_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Try
            If Not bolLoad_successful Then
                MsgBox("Misslyckades ladda maskiner, programmet kan inte startas.", vbCritical, "SF90 utskrifter")
                ' Application.Exit does not leave this handler, so the statements below still run.
                Application.Exit()
            End If
            tmrFocus.Interval = 1000
            tmrFocus.Enabled = True
            ' Sets the starting print or reprint mode. The constructor's clear_form ran before
            ' this handler was attached.
            RaiseEvent evtPrintout_type_changed()
            If StrCompany_id = "<dev_company_id>" Then
                show_debug(True)
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Loads the printer list and opens the keyboard form in grid-choice mode, with name and
    ''' description headers at widths 70 and 30. It returns ret, which is set to an empty string if
    ''' an exception occurs.
    ''' </summary>
    Function get_printer_name() As String
        Dim ret As String = ""
        Dim fKeyboard As New frmKeyboard
        Dim ds_printers As New DataSet
        Dim as_tbl_colnames As New ArrayList
        Dim ht_tbl_colnames As New ArrayList
        Dim dbl_headerwith() As Double = New Double(1) {}
        Try

            ds_printers = objws.fensavo_get_printer(StrCompany_id, StrCompany_key)

            ht_tbl_colnames.Add("printer_name")
            ht_tbl_colnames.Add("printer_description")

            'sets the header width of the columns
            dbl_headerwith(0) = 70
            dbl_headerwith(1) = 30

            as_tbl_colnames.Add("printer_name")
            as_tbl_colnames.Add("printer_no")

            fKeyboard.show_input_form(ret, "tabpInput_choose_by_grid", tlFensavo, Nothing, Nothing, 200, "Fensavo - eTouch", tlFensavo.Tl(172) & " " & LCase(tlFensavo.Tl(406)), 0, 0, ds_printers, "", as_tbl_colnames, ht_tbl_colnames, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)


        Catch ex As Exception
            logg("Errors occurred in get_printer_name, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ret = ""

        End Try
        Return ret
    End Function

    ''' <summary>
    ''' Validates first, then sends print_pallet_flag_v2 with reprint False and all form values. A
    ''' non-zero call_code shows the service message and keeps the form as it is, so the user can
    ''' retry. Only success clears the form.
    ''' </summary>
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Try
            Dim strVerify_message As String = verify_input_data()
            If strVerify_message <> "" Then
                show_three_second_message(strVerify_message, Me.ParentForm, Nothing, 3)
                Exit Sub
            End If
            Dim br As FensavoReturnData
            Dim jd As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.sf90_printout_reprint)
            br = New FensavoReturnData()

            jd.AddValue("action", "print_pallet_flag_v2")
            jd.AddValue("reprint", False)
            jd.AddValue("record_no", lblSelected_pallet_no.Text)
            jd.AddValue("scanned_next_package_actual", lblPallet_type.Text)
            jd.AddValue("next_package_ordinal", lblOrdinal.Text)
            jd.AddValue("machine_id", lblSelected_machine_id.Text)
            jd.AddValue("internal_pallet_qty", txtPallet_qty.Text)
            jd.AddValue("path_to_place_file_at", lblPath_where_file_is_created.Text)
            ' btw_file is set by cbxPrinter_SelectedIndexChanged. ClearForm does not reset it, so
            ' it keeps the last printer's trigger file until another printer is selected.
            jd.AddValue("btw_file", btw_file)
            jd.AddValue("printer", cbxPrinter.Text)
            jd.AddValue("media", cbxMedia.Text)
            jd.AddValue("print_by_parameters", True)
            br = jd.Execute()
            If br.call_code <> 0 Then
                MsgBox("Något gick fel vid skapandet av BarTenderfilen som genererar utskriften." & vbCrLf & "För ytterligare information se loggen." & vbCrLf &
                       "Felmeddelande : " & br.call_message, vbCritical, "Ooops!")
                GoTo Exit_sub
            End If
            Dim ds As New DataSet
            ds = br.GetReturnValue()
            show_three_second_message("Begäran om utskrift skapad", Me.ParentForm, Nothing, 3)
            ClearForm()

        Catch ex As Exception
            logg("Errors occurred in frmSF90_printout, btnPrint_Click, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
Exit_sub:
    End Sub
    ''' <summary>
    ''' Returns the message of the first failed check, or "" when all pass. For example, a quantity
    ''' of "60" with a maximum of 48 returns the "större än 48" message. A numeric text too large
    ''' for CInt throws an overflow, which returns the generic failure message.
    ''' </summary>
    Private Function verify_input_data() As String
        Try


            If lblSelected_machine_id.Text = "" Then
                Return "Maskin måste väljas"
            End If
            If lblSelected_pallet_no.Text = "" Then
                Return "PallID måste väljas"
            End If
            If Not IsNumeric(txtPallet_qty.Text) Then
                Return "Ej numeriskt pallantal"

            End If
            If CInt(txtPallet_qty.Text) <= 0 Then
                Return "Pallantal måste vara större än 0."
            End If
            If CInt(txtPallet_qty.Text) > intMax_qty Then
                Return "Pallantal får inte vara större än " + intMax_qty.ToString() + "."
            End If
        Catch ex As Exception
            Return "Kunde inte verifiera angiven data, utskrift avbröts."
        End Try
        Return ""


    End Function

    ''' <summary>
    ''' Clears the form, sets focus to txtScan_data
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub clear_form()
        ' Emptying the labels fires their TextChanged handlers, so the mode and ordinal logic runs
        ' again on the empty values.
        Try
            lblSelected_machine_id.Text = ""
            lblSelected_pallet_no.Text = ""
            lblPallet_type.Text = ""
            txtScan_data.Text = ""
            txtPallet_qty.Text = ""
            txtScan_data.Focus()
            bolOk_to_shift_focus = True
            lock_unlock_GUI_for_reprinting(False)
            last_scanned_pallet_type = ""
            cbxMedia.Items.Clear()
            cbxPrinter.Items.Clear()
            lblBtw_file_used.Text = ""
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' RaiseEvent runs new_data_scanned synchronously, so the scan box is emptied only after the
    ''' scan has been handled.
    ''' </summary>
    Private Sub txtScan_data_KeyDown(sender As Object, e As KeyEventArgs) Handles txtScan_data.KeyDown
        Try


            If e.KeyCode = Keys.Enter Then
                strNew_scanned_data = txtScan_data.Text
                RaiseEvent evtNew_scan_performed(strNew_scanned_data)
                txtScan_data.Text = ""
            End If
        Catch ex As Exception
            logg("Errors occurred in frmSF90_printout, txtScan_data_KeyDown, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' When machine, pallet and a numeric quantity no larger than intMax_qty are all set and moving
    ''' focus is allowed, focus is left alone. Otherwise focus returns to the scan box, but only
    ''' while moving focus is allowed. For example, a quantity of 60 against a maximum of 48 pulls
    ''' focus back every second.
    ''' </summary>
    Private Sub tmrFocus_Tick(sender As Object, e As EventArgs) Handles tmrFocus.Tick
        Try
            If Len(lblSelected_machine_id.Text) > 0 AndAlso Len(lblSelected_pallet_no.Text) > 0 AndAlso
           IsNumeric(txtPallet_qty.Text) AndAlso CDbl(txtPallet_qty.Text) <= intMax_qty AndAlso bolOk_to_shift_focus Then
                'nothing
            Else
                If Not txtScan_data.Focused Then
                    If bolOk_to_shift_focus Then
                        txtScan_data.Focus()
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Passes Nothing to clear_start_ini. The button becomes visible only after the "clear
    ''' startfile" scan.
    ''' </summary>
    Private Sub btnClear_start_file_Click(sender As Object, e As EventArgs) Handles btnClear_start_file.Click
        clear_start_ini(Nothing)
    End Sub

    Private Sub btnClear_scanned_data_Click(sender As Object, e As EventArgs) Handles btnClear_scanned_data.Click
        ClearForm()

    End Sub

    ''' <summary>
    ''' Goes further than clear_form by also blanking the info labels and the ordinal.
    ''' </summary>
    Private Sub ClearForm()
        Try


            clear_form()
            clear_misc_info()
            lblOrdinal.Text = ""
            lock_unlock_GUI_for_reprinting(False)

        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtPallet_qty_EditValueChanged(sender As Object, e As EventArgs) Handles txtPallet_qty.EditValueChanged

    End Sub

    Private Sub txtPallet_qty_Click(sender As Object, e As EventArgs) Handles txtPallet_qty.Click
        ' Stops the timer from taking focus while the quantity is edited. Selecting the text lets
        ' a new value overwrite it.
        bolOk_to_shift_focus = False
        If Len(txtPallet_qty.Text) > 0 Then
            txtPallet_qty.SelectAll()
        End If
    End Sub

    Private Sub txtPallet_qty_KeyDown(sender As Object, e As KeyEventArgs) Handles txtPallet_qty.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ' Enter in the quantity box goes through the same path as clicking btnPrint.
                btnPrint.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtPallet_qty_GotFocus(sender As Object, e As EventArgs) Handles txtPallet_qty.GotFocus
        bolOk_to_shift_focus = False
    End Sub

    Private Sub lblPallet_qty_Click(sender As Object, e As EventArgs) Handles lblPallet_qty.Click

    End Sub


    Private Sub txtScan_data_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtScan_data.KeyPress

    End Sub
    ''' <summary>
    ''' Rebuilds the printer list with the printers whose cleaned media equals the chosen media, and
    ''' selects the first one. Selecting it fires cbxPrinter_SelectedIndexChanged, which sets
    ''' btw_file. update_misc_info runs after the Try block, so the labels refresh even when an
    ''' exception occurs.
    ''' </summary>
    Private Sub cbxMedia_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxMedia.SelectedIndexChanged
        Try

            ' When a medie has been selected, load printers matching the selected media
            cbxPrinter.Items.Clear()
            Dim printerSet As Boolean = False
            For Each row As DataRow In dsPrinters.Tables(0).Rows
                ' cbxMedia.Text is not cleaned here, because its items were already added in
                ' cleaned form.
                If RemoveUnprintableCharacters(row("media")) = cbxMedia.Text Then
                    If Not cbxPrinter.Items.Contains(RemoveUnprintableCharacters(row("printer"))) Then

                        cbxPrinter.Items.Add(RemoveUnprintableCharacters(row("printer")))
                    End If

                    If Not printerSet Then
                        cbxPrinter.SelectedItem = RemoveUnprintableCharacters(row("printer"))
                        cbxMedia.SelectedItem = RemoveUnprintableCharacters(row("media"))

                        printerSet = True
                    End If
                End If
            Next


        Catch ex As Exception

        End Try
        update_misc_info()
    End Sub

    Private Sub cbxMedia_GotFocus(sender As Object, e As EventArgs) Handles cbxMedia.GotFocus
        ' Keeps the timer from taking focus while a media value is being chosen.
        bolOk_to_shift_focus = False
    End Sub

    Private Sub cbxPrinter_GotFocus(sender As Object, e As EventArgs) Handles cbxPrinter.GotFocus
        bolOk_to_shift_focus = False
    End Sub

    Private Sub cbxMedia_DropDownClosed(sender As Object, e As EventArgs) Handles cbxMedia.DropDownClosed
        ' Closing either dropdown lets the timer move focus back to the scan box.
        bolOk_to_shift_focus = True
    End Sub

    Private Sub cbxPrinter_DropDownClosed(sender As Object, e As EventArgs) Handles cbxPrinter.DropDownClosed
        bolOk_to_shift_focus = True
    End Sub

    ''' <summary>
    ''' A reprint needs only a pallet and an ordinal. A first print also needs a machine and a
    ''' pallet type. A blank in any required label returns False.
    ''' </summary>
    Private Function we_can_load_media_and_printers() As Boolean
        Try

            If we_are_doing_reprint Then
                If lblSelected_pallet_no.Text <> "" AndAlso lblOrdinal.Text <> "" Then
                    Return True

                Else
                    Return False
                End If
            Else
                If lblSelected_pallet_no.Text <> "" AndAlso lblSelected_machine_id.Text <> "" AndAlso lblPallet_type.Text <> "" AndAlso lblOrdinal.Text <> "" Then
                    Return True

                Else
                    Return False
                End If

            End If
        Catch ex As Exception

        End Try
        Return False


    End Function


    ''' <summary>
    ''' An empty pallet type means reprint mode, where only btnReprint is enabled. A filled type
    ''' means print mode, where only btnPrint is enabled.
    ''' </summary>
    Private Sub printout_type_changed()
        Try

            If lblPallet_type.Text = "" Then
                we_are_doing_reprint = True
                btnReprint.Enabled = True
                btnPrint.Enabled = False
            Else
                we_are_doing_reprint = False
                btnReprint.Enabled = False
                btnPrint.Enabled = True
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Asks only when pallet type, pallet and machine are all set. It writes the first cell of the
    ''' reply into lblOrdinal.
    ''' </summary>
    Private Sub find_next_package_ordinal()
        Try
            If lblPallet_type.Text <> "" AndAlso lblSelected_pallet_no.Text <> "" AndAlso lblSelected_machine_id.Text <> "" Then


                Dim jd As New FensavoJsonSendData(FensavoJsonFunctions.Functions.sf90_printout_reprint)
                jd.AddValue("action", "find_next_package_actual_v2")

                jd.AddValue("record_no", lblSelected_pallet_no.Text)
                jd.AddValue("machine_id", lblSelected_machine_id.Text)
                Dim ds As DataSet = jd.Execute().GetReturnValue()
                If ds_is_valid(ds) Then

                    lblOrdinal.Text = ds.Tables(0).Rows(0)(0).ToString()


                End If
            End If
        Catch ex As Exception
            logg("Exception in frmSF90_Printout.find_next_package_ordinal, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub lblPallet_type_Click(sender As Object, e As EventArgs) Handles lblPallet_type.Click
        ' Clearing the type fires lblPallet_type_TextChanged, which switches back to reprint mode.
        lblPallet_type.Text = ""

    End Sub

    Private Sub lblSelected_pallet_no_Click(sender As Object, e As EventArgs) Handles lblSelected_pallet_no.Click

    End Sub

    Private Sub lblSelected_pallet_no_TextChanged(sender As Object, e As EventArgs) Handles lblSelected_pallet_no.TextChanged
        ' The ordinal is refreshed first, because we_can_load_media_and_printers needs lblOrdinal
        ' to be filled.
        Try

            find_next_package_ordinal()

            If we_can_load_media_and_printers() Then
                RaiseEvent evtLoad_media_and_printers_by_scanned_data()


            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lblSelected_machine_id_TextChanged(sender As Object, e As EventArgs) Handles lblSelected_machine_id.TextChanged
        Try
            find_next_package_ordinal()
            If we_can_load_media_and_printers() Then
                RaiseEvent evtLoad_media_and_printers_by_scanned_data()

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lblPallet_type_TextChanged(sender As Object, e As EventArgs) Handles lblPallet_type.TextChanged
        ' The mode is updated first, so that we_are_doing_reprint is current when the load check
        ' reads it.
        RaiseEvent evtPrintout_type_changed()
        If we_can_load_media_and_printers() Then
            RaiseEvent evtLoad_media_and_printers_by_scanned_data()

        End If
    End Sub

    Private Sub lblSelected_machine_id_Click(sender As Object, e As EventArgs) Handles lblSelected_machine_id.Click

    End Sub

    Private Sub lblOrdinal_Click(sender As Object, e As EventArgs) Handles lblOrdinal.Click
        ' Clicking the ordinal label reloads printers and media by hand, provided the required
        ' labels are filled.
        If we_can_load_media_and_printers() Then
            RaiseEvent evtLoad_media_and_printers_by_scanned_data()

        End If
    End Sub

    Private Sub cbxMedia_QueryAccessibilityHelp(sender As Object, e As QueryAccessibilityHelpEventArgs) Handles cbxMedia.QueryAccessibilityHelp

    End Sub

    Private Sub cbxMedia_LostFocus(sender As Object, e As EventArgs) Handles cbxMedia.LostFocus

    End Sub

    ''' <summary>
    ''' Same request as btnPrint_Click, except that the reprint flag is True. The success text comes
    ''' from translation entry 5438. The Exit_sub label sits inside the Try block, so the GoTo skips
    ''' ClearForm and the form keeps its values after a failed call.
    ''' </summary>
    Private Sub btnReprint_Click(sender As Object, e As EventArgs) Handles btnReprint.Click
        Try
            Dim strVerify_message As String = verify_input_data()
            If strVerify_message <> "" Then
                show_three_second_message(strVerify_message, Me.ParentForm, Nothing, 3)
                Exit Sub
            End If
            Dim br As FensavoReturnData
            Dim jd As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.sf90_printout_reprint)
            br = New FensavoReturnData()

            jd.AddValue("action", "print_pallet_flag_v2")
            jd.AddValue("reprint", True)
            jd.AddValue("record_no", lblSelected_pallet_no.Text)
            jd.AddValue("scanned_next_package_actual", lblPallet_type.Text)
            jd.AddValue("next_package_ordinal", lblOrdinal.Text)
            jd.AddValue("machine_id", lblSelected_machine_id.Text)
            jd.AddValue("internal_pallet_qty", txtPallet_qty.Text)
            jd.AddValue("print_by_parameters", True)
            jd.AddValue("path_to_place_file_at", lblPath_where_file_is_created.Text)
            jd.AddValue("btw_file", btw_file)

            jd.AddValue("printer", cbxPrinter.Text)
            jd.AddValue("media", cbxMedia.Text)
            br = jd.Execute()
            If br.call_code <> 0 Then
                MsgBox("Något gick fel vid skapandet av BarTenderfilen som genererar utskriften." & vbCrLf &
                       "Felmeddelande : " & br.call_message, vbCritical, "Ooops!")
                GoTo Exit_sub
            End If
            Dim sz_msg As String = tlFensavo.Tl(5438)

            show_three_second_message(sz_msg, Me.ParentForm, Nothing, 3)
            ClearForm()

Exit_sub:
        Catch ex As Exception
            logg("Exception in frmSF90_printout.btnReprint.click, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Trigger file of the printer most recently chosen in cbxPrinter. It is sent as btw_file in
    ''' both print requests.
    ''' </summary>
    Dim btw_file As String
    Private Sub cbxPrinter_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxPrinter.SelectedIndexChanged
        Try

            ' Every row is checked, so the last row with this printer wins. For example, if P1 is
            ' listed with a.btw and later with b.btw, btw_file becomes b.btw.
            For Each row As DataRow In dsPrinters.Tables(0).Rows
                If RemoveUnprintableCharacters(row("printer").ToString()) = RemoveUnprintableCharacters(cbxPrinter.Text) Then
                    btw_file = RemoveUnprintableCharacters(row("trigger_file"))
                    lblBtw_file_used.Text = btw_file

                End If
            Next
        Catch ex As Exception
            logg("Exception in frmSF90_Printout.cbxPrinter_SelectedIndexChanged, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        update_misc_info()
    End Sub

    Private Sub frmSF90_printout_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnAdmin_Click(sender As Object, e As EventArgs) Handles btnAdmin.Click
        Try
            ' Opens the mapped-rows admin form as a modal dialog. btnAdmin is shown only after an
            ' ADMIN scan.
            Dim frmSF90_mapped_rows_admin As New frmSF90_mapped_rows_admin()
            frmSF90_mapped_rows_admin.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
End Class
