' Handles the eject palette and the on-screen keyboard. load_eject_palette reads a scanned palette
' from the web service into plEject and decides whether it may leave; fill_eject_palette then
' shows plEject in the eject labels, and save_eject_palette writes it to history, so it should be
' loaded before it is shown or saved. load_history_palette fills the history grid. The keyboard
' handlers edit the text box picked by the shared strFunction and strFokus values, and shift
' switches the case of every button in colButton_keyboard.
Imports System.IO
Partial Public Class frmFensavo_ex
    Inherits System.Windows.Forms.Form

#Region "Load data palette eject"
    Private Sub load_eject_palette()
        Try
            ' When BolProxy is set, objws is rebuilt through webservicelocal_proxy before every
            ' service call in this file, so each call uses a fresh proxy.
            If BolProxy Then objws = webservicelocal_proxy()
            ' The lookup is by company id, company key and the RFID already stored in plEject, and
            ' every field below is read from row 0 of the "fensavo_ex_palettes_view" table. If the
            ' dataset is Nothing, plEject is left exactly as it was, message included.
            Dim dsView As DataSet = objws.fensavo_ex_palettes(StrCompany_id, StrCompany_key, plEject.RFID)
            If dsView IsNot Nothing Then
                ' The palette is cleared before the row is read, so fields not assigned below do
                ' not carry over from the previous scan. The RFID just read is kept.
                Dim strRFID As String = plEject.RFID
                Call plEject.empty_palette()
                plEject.RFID = strRFID
                If dsView.Tables("fensavo_ex_palettes_view").Rows.Count = 0 Then
                    ' With no row, only the RFID and this message are set, so fill_eject_palette
                    ' shows the cleared fields and paints the message red.
                    plEject.Message = "Okänd palett" & vbCrLf & "Palett måste regitreras innan den kan användas!"

                Else
                    plEject.Type_id = dsView.Tables("fensavo_ex_palettes_view").Rows(0)("type_id")
                    plEject.Type_description = dsView.Tables("fensavo_ex_palettes_view").Rows(0)("type_description")
                    ' Status is fixed to "out" here, the status the history is saved with. The
                    ' status checks below read the palette's own status from the row.
                    plEject.Status = "out"
                    plEject.Part_no = dsView.Tables("fensavo_ex_palettes_view").Rows(0)("part_no")
                    plEject.Qty = dsView.Tables("fensavo_ex_palettes_view").Rows(0)("qty")

                    ' A DBNull melt batch becomes "", so the string comparison with the server's
                    ' melt batch further down still works.
                    If Not IsDBNull(dsView.Tables("fensavo_ex_palettes_view").Rows(0)("melt_batch")) Then
                        plEject.Melt_batch = dsView.Tables("fensavo_ex_palettes_view").Rows(0)("melt_batch")
                    Else
                        plEject.Melt_batch = ""
                    End If

                    plEject.Prod_machine = dsView.Tables("fensavo_ex_palettes_view").Rows(0)("prod_machine")
                    plEject.Op_no = dsView.Tables("fensavo_ex_palettes_view").Rows(0)("op_no")
                    plEject.Card_no = dsView.Tables("fensavo_ex_palettes_view").Rows(0)("card_no")

                    If Not IsDBNull(dsView.Tables("fensavo_ex_palettes_view").Rows(0)("next_op")) Then
                        plEject.Next_op = dsView.Tables("fensavo_ex_palettes_view").Rows(0)("next_op")
                    Else
                        plEject.Next_op = ""
                    End If

                    If Not IsDBNull(dsView.Tables("fensavo_ex_palettes_view").Rows(0)("next_op_description")) Then
                        plEject.Next_op_description = dsView.Tables("fensavo_ex_palettes_view").Rows(0)("next_op_description")
                    Else
                        plEject.Next_op_description = ""
                    End If

                    plEject.Order_no = dsView.Tables("fensavo_ex_palettes_view").Rows(0)("order_no")
                    ' The view has no material column here, so the material number is always saved
                    ' empty for an ejected palette.
                    plEject.Material_no = ""

                    ' bolOk starts true. Each failed check sets its own message and clears it, and
                    ' the checks form an ElseIf chain, so the message shown belongs to the first
                    ' check that failed.
                    Dim bolOk As Boolean
                    bolOk = True

                    ' The quality check runs before the status checks, and a palette whose row
                    ' status is "empty" or "raw" never reaches the melt batch query.
                    If plEject.Quality = "bad" Then
                        plEject.Message = "Spärrat gods!"
                        bolOk = False
                    ElseIf dsView.Tables("fensavo_ex_palettes_view").Rows(0)("status").ToString = "empty" Then
                        plEject.Message = "Tom palett!"
                        bolOk = False
                    ElseIf dsView.Tables("fensavo_ex_palettes_view").Rows(0)("status").ToString = "raw" Then
                        plEject.Message = "Obearbetade kuts!"
                        bolOk = False
                    Else

                        If BolProxy Then objws = webservicelocal_proxy()
                        ' Asks the server for the melt batch currently expected for this part
                        ' number. It is then compared with the palette's own batch, so a palette
                        ' whose melt batch was NULL ("" here) fails whenever the server returns a
                        ' non-empty batch.
                        Dim strRes As String = objws.fensavo_ex_palettes_melt_batch(StrCompany_id, StrCompany_key, plEject.Part_no)

                        ' A reply of "error" skips the comparison, and the palette is not
                        ' approved.
                        If strRes <> "error" Then
                            ' Example: if the server returns "M2" and the palette row holds "M1",
                            ' the palette is rejected with the new-melt-batch message. It passes
                            ' only when both strings are identical.
                            If strRes <> plEject.Melt_batch Then
                                plEject.Message = "Ny smältbatch" & vbCrLf & "Denna palett måste placeras på en ny pall"
                                bolOk = False
                            End If
                        Else
                            plEject.Message = "Kommunikationsfel med server, status kunde inte verifieras."
                            bolOk = False
                        End If

                    End If

                    If bolOk Then
                        ' fill_eject_palette compares against this exact text to choose the label
                        ' colour, so the two strings must be changed together.
                        plEject.Message = "Godkänd palett"
                    End If
                End If
            End If
        Catch ex As Exception
            ' The exception text is appended with no separator. Fields set before the failure stay
            ' in plEject, while the message is replaced by the communication error.
            logg("Error, load_eject_palette" & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            plEject.Message = "Kommunikationsfel med server, status kunde inte verifieras."
        End Try
    End Sub

    ''' <summary>
    ''' Clears only the labels and resets the message background. plEject itself is not touched.
    ''' </summary>
    Private Sub empty_eject_palette()
        lblEject_palette_message.Text = ""
        lblEject_palette_message.BackColor = Color.Transparent
        lblEject_palette_from_machine.Text = ""
        lblEject_palette_melt_batch.Text = ""
        lblEject_palette_number.Text = ""
        lblEject_palette_operation.Text = ""
        lblEject_palette_part.Text = ""
        lblEject_palette_to_no.Text = ""
        lblEject_palette_to_resource.Text = ""
        lblEject_palette_type.Text = ""

    End Sub

    ''' <summary>
    ''' Copies plEject into the labels. The message must already have been set by load_eject_palette
    ''' or save_eject_palette.
    ''' </summary>
    Private Sub fill_eject_palette()
        lblEject_palette_from_machine.Text = plEject.Prod_machine
        lblEject_palette_melt_batch.Text = plEject.Melt_batch
        lblEject_palette_number.Text = plEject.Qty
        lblEject_palette_operation.Text = plEject.Next_op_description
        lblEject_palette_part.Text = plEject.Part_no
        lblEject_palette_to_no.Text = plEject.Order_no
        lblEject_palette_to_resource.Text = plEject.Next_op
        lblEject_palette_type.Text = plEject.Type_id
        lblEject_palette_message.Text = plEject.Message

        ' Any message other than the exact approval text, including an empty one, turns the
        ' message label red.
        If plEject.Message = "Godkänd palett" Then
            lblEject_palette_message.BackColor = Color.Transparent
        Else
            lblEject_palette_message.BackColor = Color.Red
        End If

    End Sub

    Private Sub save_eject_palette()
        Try

            ' Both type and RFID are required. When either is empty, the warning goes straight
            ' into the label and not into plEject.Message, so a later fill_eject_palette call
            ' overwrites it.
            If plEject.Type_id = "" Or plEject.RFID = "" Then
                lblEject_palette_message.Text = "Typ eller ID får inte vara tomt, palett är inte sparad"
            Else
                If BolProxy Then objws = webservicelocal_proxy()
                ' The current time is passed in three positions, with the fixed values "" and
                ' False in two others. The status sent is the "out" value set during loading.
                objws.fensavo_ex_save_palette_history(StrCompany_id, StrCompany_key, plEject.Type_id, plEject.RFID, plEject.Status, plEject.Order_no, plEject.Card_no, plEject.Op_no, plEject.Part_no, plEject.Material_no, plEject.Melt_batch, "", plEject.Qty, Now(), Now(), False, plEject.Prod_machine, Now(), plEject.Next_op, plEject.Next_op_description)

            End If
        Catch ex As Exception
            ' A failed save is logged, and its message is shown in red by fill_eject_palette.
            logg("Error, btnRegister_palette_register_Click" & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' Only the message is changed here. The history row is not retried.
            plEject.Message = "Kommunikationsfel med server, palett är inte sparad"
        End Try

    End Sub
#End Region

    ''' <summary>
    ''' Binds the first table of the palette list to the grid and then hides or renames its columns
    ''' by name.
    ''' </summary>
    Private Sub load_history_palette()
        Try
            If BolProxy Then objws = webservicelocal_proxy()
            Dim dsPalette As DataSet = objws.fensavo_ex_palette_list(StrCompany_id, StrCompany_key)
            If dsPalette IsNot Nothing Then
                ' The header setup below needs each named column to exist in the returned table.
                ' If one fails with an exception, the headers after it keep their data column
                ' names and the error is logged.
                dgvPalette_history.DataSource = dsPalette.Tables(0)
                dgvPalette_history.Columns("company_id").Visible = False
                dgvPalette_history.Columns("type_id").HeaderText = "Typ id"

                dgvPalette_history.Columns("status").HeaderText = "Status"
                dgvPalette_history.Columns("RFID").HeaderText = "RFID"
                dgvPalette_history.Columns("order_no").HeaderText = "Order nr"
                dgvPalette_history.Columns("card_no").HeaderText = "Card nr"
                dgvPalette_history.Columns("op_no").HeaderText = "Op nr"
                dgvPalette_history.Columns("part_no").HeaderText = "Artikel nr"
                dgvPalette_history.Columns("material_no").HeaderText = "Material nr"
                dgvPalette_history.Columns("melt_batch").HeaderText = "Smältbatch"
                dgvPalette_history.Columns("prod_batch").HeaderText = "Prodbatch"
                dgvPalette_history.Columns("qty").HeaderText = "Antal"
                ' Both pic_time and trans_time get the same header text.
                dgvPalette_history.Columns("pic_time").HeaderText = "Tid"
                dgvPalette_history.Columns("trans_time").HeaderText = "Tid"
                dgvPalette_history.Columns("allow_out").HeaderText = "Tillåt"
                dgvPalette_history.Columns("prod_machine").HeaderText = "Produktionsmaskin"
                dgvPalette_history.Columns("prod_time").HeaderText = "Produktionstid"
            End If

        Catch ex As Exception
            logg("Error, load_history_palette" & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub load_()
        ' create_keyboard is called with the fixed arguments 10 and 350.
        create_keyboard(10, 350)
    End Sub




    Private Sub create_image_to_keyboard()

        ' The image path is built from the process's current working directory, which is not
        ' necessarily the folder the program runs from.
        Dim strCurrentFolder As String = Directory.GetCurrentDirectory
        Try
            Dim strResourceFolder As String = "\images\page_prev_en.gif"
            imgBackspace = Image.FromFile(strCurrentFolder & strResourceFolder)
        Catch exp As Exception
            ' If the file cannot be loaded, the error is logged and imgBackspace keeps whatever it
            ' held before.
            logg("Error create_image_to_keyboard, " & exp.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    ''' <summary>
    ''' One handler serves every character button and appends the clicked button's current Text, so
    ''' the case chosen by shift is what gets typed. sender is used late-bound, so every control
    ''' wired here needs a Text property.
    ''' </summary>
    Private Sub keyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard_minus.Click, btnKeyboard_plus.Click, btnKeyboard_komma.Click, btnKeyboard_line.Click, btnKeyboard_dot.Click, btnKeyboardZ.Click, btnKeyboardY.Click, btnKeyboardX.Click, btnKeyboardW.Click, btnKeyboardV.Click, btnKeyboardU.Click, btnKeyboardT.Click, btnKeyboardS.Click, btnKeyboardR.Click, btnKeyboardQ.Click, btnKeyboardP.Click, btnKeyboardOO.Click, btnKeyboardO.Click, btnKeyboardN.Click, btnKeyboardM.Click, btnKeyboardL.Click, btnKeyboardK.Click, btnKeyboardJ.Click, btnKeyboardI.Click, btnKeyboardH.Click, btnKeyboardG.Click, btnKeyboardF.Click, btnKeyboardE.Click, btnKeyboardD.Click, btnKeyboardC.Click, btnKeyboardB.Click, btnKeyboardAE.Click, btnKeyboardAA.Click, btnKeyboardA.Click, btnKeyboard9.Click, btnKeyboard8.Click, btnKeyboard7.Click, btnKeyboard6.Click, btnKeyboard5.Click, btnKeyboard4.Click, btnKeyboard3.Click, btnKeyboard2.Click, btnKeyboard1.Click, btnKeyboard0.Click
        Try
            ' strFunction picks the tab. The register and eject tab cases do nothing, and any
            ' focus value not listed below is ignored as well.
            Select Case strFunction
                Case "tabpRegister_palette"

                Case "tabpEject_palette"

                Case "tabpInput_kuts_list"
                    Select Case strFokus
                        ' The focus keys containing "batch_" write to the "all_" text boxes, so
                        ' strFokus must hold these exact strings for the target box to be reached.
                        Case "txtInput_kuts_new_material_batch_melt_batch"
                            txtInput_kuts_new_material_all_melt_batch.Text = txtInput_kuts_new_material_all_melt_batch.Text & sender.text
                        Case "txtInput_kuts_new_material_batch_prod_batch"
                            txtInput_kuts_new_material_all_prod_batch.Text = txtInput_kuts_new_material_all_prod_batch.Text & sender.Text
                        Case "txtInput_kuts_new_material_batch_qty"
                            txtInput_kuts_new_material_all_qty.Text = txtInput_kuts_new_material_all_qty.Text & sender.Text
                        Case "txtInput_kuts_new_material_melt_batch_melt_batch"
                            txtInput_kuts_new_material_melt_batch_melt_batch.Text = txtInput_kuts_new_material_melt_batch_melt_batch.Text & sender.Text
                        Case "txtInput_kuts_new_material_melt_batch_prod_batch"
                            txtInput_kuts_new_material_melt_batch_prod_batch.Text = txtInput_kuts_new_material_melt_batch_prod_batch.Text & sender.Text
                        Case "txtInput_kuts_new_material_prod_batch_prod_batch"
                            txtInput_kuts_new_material_prod_batch_prod_batch.Text = txtInput_kuts_new_material_prod_batch_prod_batch.Text & sender.Text
                    End Select
            End Select

        Catch ex As Exception
            logg("Error keyboard_click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnKeyboard_space_Click(sender As Object, e As EventArgs) Handles btnKeyboard_space.Click
        ' Appends a space to the same text box keyboard_Click would write to, using the same
        ' strFunction and strFokus routing.
        Select Case strFunction
            Case "tabpRegister_palette"

            Case "tabpInput_kuts_list"
                Select Case strFokus
                    Case "txtInput_kuts_new_material_batch_melt_batch"
                        txtInput_kuts_new_material_all_melt_batch.Text = txtInput_kuts_new_material_all_melt_batch.Text & " "
                    Case "txtInput_kuts_new_material_batch_prod_batch"
                        txtInput_kuts_new_material_all_prod_batch.Text = txtInput_kuts_new_material_all_prod_batch.Text & " "
                    Case "txtInput_kuts_new_material_batch_qty"
                        txtInput_kuts_new_material_all_qty.Text = txtInput_kuts_new_material_all_qty.Text & " "
                    Case "txtInput_kuts_new_material_melt_batch_melt_batch"
                        txtInput_kuts_new_material_melt_batch_melt_batch.Text = txtInput_kuts_new_material_melt_batch_melt_batch.Text & " "
                    Case "txtInput_kuts_new_material_melt_batch_prod_batch"
                        txtInput_kuts_new_material_melt_batch_prod_batch.Text = txtInput_kuts_new_material_melt_batch_prod_batch.Text & " "
                    Case "txtInput_kuts_new_material_prod_batch_prod_batch"
                        txtInput_kuts_new_material_prod_batch_prod_batch.Text = txtInput_kuts_new_material_prod_batch_prod_batch.Text & " "
                End Select
        End Select

    End Sub

    Private Sub btnKeyboard_empty_all_Click(sender As Object, e As EventArgs) Handles btnKeyboard_empty_all.Click
        ' Empties the focused text box using the same routing. Any tab other than the input list
        ' is left unchanged.
        Select Case strFunction
            Case "tabpRegister_palette"

            Case "tabpInput_kuts_list"
                Select Case strFokus
                    Case "txtInput_kuts_new_material_batch_melt_batch"
                        txtInput_kuts_new_material_all_melt_batch.Text = ""
                    Case "txtInput_kuts_new_material_batch_prod_batch"
                        txtInput_kuts_new_material_all_prod_batch.Text = ""
                    Case "txtInput_kuts_new_material_batch_qty"
                        txtInput_kuts_new_material_all_qty.Text = ""
                    Case "txtInput_kuts_new_material_melt_batch_melt_batch"
                        txtInput_kuts_new_material_melt_batch_melt_batch.Text = ""
                    Case "txtInput_kuts_new_material_melt_batch_prod_batch"
                        txtInput_kuts_new_material_melt_batch_prod_batch.Text = ""
                    Case "txtInput_kuts_new_material_prod_batch_prod_batch"
                        txtInput_kuts_new_material_prod_batch_prod_batch.Text = ""

                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Removes the last character of the focused text box. For example, "AB12" has length 4, and
    ''' Mid$ from position 1 for 3 characters leaves "AB1".
    ''' </summary>
    Private Sub btnKeyboard_backspace_Click(sender As Object, e As EventArgs) Handles btnKeyboard_backspace.Click
        Dim strText As String
        Dim sngLen As Integer
        Select Case strFunction
            Case "tabpRegister_palette"

            Case "tabpInput_kuts_list"
                Select Case strFokus
                    Case "txtInput_kuts_new_material_batch_melt_batch"
                        strText = txtInput_kuts_new_material_all_melt_batch.Text
                        sngLen = Len(strText)
                        ' The length check skips empty text, since Mid$ with a length of -1 would
                        ' raise an error, and this handler has no Try block.
                        If sngLen > 0 Then
                            txtInput_kuts_new_material_all_melt_batch.Text = Mid$(strText, 1, sngLen - 1)
                        End If
                    Case "txtInput_kuts_new_material_batch_prod_batch"
                        strText = txtInput_kuts_new_material_all_prod_batch.Text
                        sngLen = Len(strText)
                        If sngLen > 0 Then
                            txtInput_kuts_new_material_all_prod_batch.Text = Mid$(strText, 1, sngLen - 1)
                        End If
                    Case "txtInput_kuts_new_material_batch_qty"
                        strText = txtInput_kuts_new_material_all_qty.Text
                        sngLen = Len(strText)
                        If sngLen > 0 Then
                            txtInput_kuts_new_material_all_qty.Text = Mid$(strText, 1, sngLen - 1)
                        End If

                    Case "txtInput_kuts_new_material_melt_batch_melt_batch"
                        strText = txtInput_kuts_new_material_melt_batch_melt_batch.Text
                        sngLen = Len(strText)
                        If sngLen > 0 Then
                            txtInput_kuts_new_material_melt_batch_melt_batch.Text = Mid$(strText, 1, sngLen - 1)
                        End If
                    Case "txtInput_kuts_new_material_melt_batch_prod_batch"
                        strText = txtInput_kuts_new_material_melt_batch_prod_batch.Text
                        sngLen = Len(strText)
                        If sngLen > 0 Then
                            txtInput_kuts_new_material_melt_batch_prod_batch.Text = Mid$(strText, 1, sngLen - 1)
                        End If
                    Case "txtInput_kuts_new_material_prod_batch_prod_batch"
                        strText = txtInput_kuts_new_material_prod_batch_prod_batch.Text
                        sngLen = Len(strText)
                        If sngLen > 0 Then
                            txtInput_kuts_new_material_prod_batch_prod_batch.Text = Mid$(strText, 1, sngLen - 1)
                        End If
                End Select
        End Select
    End Sub

    Private Sub btnKeyboard_shift_Click(sender As Object, e As EventArgs) Handles btnKeyboard_shift.Click
        ' The text of btnKeyboardA serves as the shift state. If it reads "A", every button in
        ' colButton_keyboard is lowered, otherwise every one is raised, so btnKeyboardA must be in
        ' that collection for the toggle to alternate. Digits and punctuation are unchanged by
        ' LCase and UCase.
        If btnKeyboardA.Text = "A" Then

            For Each btn In colButton_keyboard

                btn.Text = LCase(btn.Text)

            Next

        Else

            For Each btn In colButton_keyboard

                btn.Text = UCase(btn.Text)

            Next


        End If
    End Sub

End Class
