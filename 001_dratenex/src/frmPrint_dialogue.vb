''' <summary>
''' A modal print dialog where the user picks a printer, enters a copy count and, in file-list mode,
''' picks a file. The caller sets default_printer_name and file_list, then calls show_form. It lays
''' out the form, fills both grids from the file_list DataSet and from the printer service,
''' preselects the default printer, and blocks in ShowDialog. Save validates the input and fills the
''' shared strRes array; Cancel sets it to Nothing, so the caller gets Nothing. An on-screen keypad
''' and up/down buttons drive the copy box and the grids, which have no scroll bars.
''' </summary>
Public Class frmPrint_dialogue

    Private dsFile_list As DataSet
    Private dsPrinter_list As DataSet
    ''' <summary>
    ''' The result array returned by show_form, with slots 0 to 2: printer_name, a value set to ""
    ''' only in file-list mode, and the copy count text.
    ''' </summary>
    Private strRes(2) As String
    ''' <summary>
    ''' Picks the layout and header text: when False, the file grid and its buttons are hidden and
    ''' the printer grid takes their place.
    ''' </summary>
    Private bolShow_file_list As Boolean = False
    ''' <summary>
    ''' An empty value here means select_default_printer falls back to the system default printer.
    ''' </summary>
    Private strDefault_printer_name As String = ""

    Public Property default_printer_name As String
        Set(value As String)
            strDefault_printer_name = value
        End Set
        Get
            Return strDefault_printer_name
        End Get
    End Property
    Public Property file_list As DataSet
        Set(value As DataSet)
            dsFile_list = value
        End Set
        Get
            Return dsFile_list
        End Get
    End Property

    Private Sub frmPrint_dialogue_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' Runs when ShowDialog first shows the form, after show_form has set up the grids, so
            ' the header text already matches bolShow_file_list.
            translate_form()

        Catch ex As Exception

        End Try

    End Sub


    Private Sub translate_form()

        Try

            ' Tl(n) returns the translated text for a numbered entry, so each label shows the
            ' user's language.
            btnPrint_dialogue_cancel.Text = tlFensavo.Tl(484)
            btnPrint_dialogue_save.Text = tlFensavo.Tl(43)
            btnPrint_dialogue_delete.Text = tlFensavo.Tl(281)

            If Not bolShow_file_list Then
                lblPrint_dialogue_header.Text = tlFensavo.Tl(2722)
            Else
                lblPrint_dialogue_header.Text = tlFensavo.Tl(2716)
            End If

            Me.Text = tlFensavo.Tl(2713)
        Catch ex As Exception
            logg("Errors occurred in translate_form, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Sub

    Public Function show_form() As String()

        Try
            ' The order matters: the layout comes first, and the default printer can only be
            ' selected once load_printerlist has filled the printer grid with rows.
            setup_GUI()
            load_file_list(file_list)
            load_printerlist()

            select_default_printer()


            ' The "1" is fully selected, so the first keypad press replaces it. For example,
            ' pressing 3 turns "1" into "3" instead of "13".
            txtPrint_dialogue_copies.Text = "1"
            txtPrint_dialogue_copies.SelectAll()


        Catch ex As Exception

        End Try
        ' This blocks until Save or Cancel closes the form. Setup errors above are swallowed, so
        ' the dialog still opens with whatever was loaded.
        Me.ShowDialog()
        Return strRes
    End Function

    Private Sub select_default_printer()

        ' A new PrinterSettings reports the system default printer in PrinterName.
        Dim DefaultPrinter As New Printing.PrinterSettings
        Dim row As DataGridViewRow

        Try
            If strDefault_printer_name = "" Then
                strDefault_printer_name = DefaultPrinter.PrinterName
            End If
            For Each row In dgvPrint_dialogue_printer_list.Rows
                ' The names are compared case-insensitively. If several rows match, the last one
                ' stays selected. If none match, the grid keeps its own selection.
                If UCase(row.Cells("printer_name").Value) = UCase(strDefault_printer_name) Then
                    dgvPrint_dialogue_printer_list.ClearSelection()
                    dgvPrint_dialogue_printer_list.Rows(row.Index).Selected = True
                    ' The current cell is set on the visible description column, because
                    ' printer_name is a hidden column.
                    dgvPrint_dialogue_printer_list.CurrentCell = row.Cells("printer_description")
                End If
            Next

        Catch ex As Exception
            logg("Errors occurred in select_default_printer, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try


    End Sub
    Private Sub setup_GUI()

        Try

            If Not bolShow_file_list Then
                Me.dgvPrint_dialogue_file_list.Visible = False
                Me.btnPrinter_dialogue_file_up.Visible = False
                Me.btnPrinter_dialogue_file_down.Visible = False

                ' In single-list mode the printer grid moves into the file grid's spot and grows
                ' to 492 pixels high, and its up button moves into the file up button's spot.
                Me.dgvPrint_dialogue_printer_list.Location = dgvPrint_dialogue_file_list.Location
                Me.dgvPrint_dialogue_printer_list.Height = 492
                Me.btnPrinter_dialogue_printer_up.Location = btnPrinter_dialogue_file_up.Location

            End If
            ' With scroll bars off, the up/down buttons are the way to move through the printers.
            Me.dgvPrint_dialogue_printer_list.ScrollBars = ScrollBars.None


        Catch ex As Exception

        End Try
    End Sub

    Private Sub load_printerlist()

        Dim dsPrinters As DataSet

        Try

            ' The printer list comes from the web service, scoped by company id and key. Only
            ' table 0 is shown.
            dsPrinters = objws.fensavo_get_printer(StrCompany_id, StrCompany_key)
            If ds_is_valid(dsPrinters) Then

                ' A 30-point font gives large rows that are easy to touch.
                dgvPrint_dialogue_printer_list.DefaultCellStyle.Font = New Font(dgvPrint_dialogue_printer_list.Font.FontFamily, 30)

                dgvPrint_dialogue_printer_list.DataSource = dsPrinters.Tables(0)

                ' These columns are hidden by name without a Contains check. If one is missing,
                ' the error goes to the catch and is logged, and the Fill sizing below is skipped.
                ' printer_name stays in the data because Save reads it.
                Me.dgvPrint_dialogue_printer_list.Columns.Item("record_no").Visible = False
                Me.dgvPrint_dialogue_printer_list.Columns.Item("company_id").Visible = False
                Me.dgvPrint_dialogue_printer_list.Columns.Item("printer_no").Visible = False
                Me.dgvPrint_dialogue_printer_list.Columns.Item("printer_name").Visible = False
                Me.dgvPrint_dialogue_printer_list.Columns.Item("printer_choice").Visible = False

                Me.dgvPrint_dialogue_printer_list.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

            End If
        Catch ex As Exception
            logg("Errors occurred in load_printerlist, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub load_file_list(ByRef ds As DataSet)

        Try


            If ds_is_valid(ds) Then
                ' Unlike the printer grid, each helper column is hidden only if it exists, so a
                ' file table may lack any of them. The names are matched literally, quotes
                ' included.
                dgvPrint_dialogue_file_list.DataSource = ds.Tables(0)

                If dgvPrint_dialogue_file_list.Columns.Contains("company_id") Then
                    Me.dgvPrint_dialogue_file_list.Columns.Item("company_id").Visible = False
                End If

                If dgvPrint_dialogue_file_list.Columns.Contains("document_path") Then
                    Me.dgvPrint_dialogue_file_list.Columns.Item("document_path").Visible = False
                End If

                If dgvPrint_dialogue_file_list.Columns.Contains("path") Then
                    Me.dgvPrint_dialogue_file_list.Columns.Item("path").Visible = False
                End If
                If dgvPrint_dialogue_file_list.Columns.Contains("'TO'") Then
                    Me.dgvPrint_dialogue_file_list.Columns.Item("'TO'").Visible = False
                End If

                If dgvPrint_dialogue_file_list.Columns.Contains("'OP'") Then
                    Me.dgvPrint_dialogue_file_list.Columns.Item("'OP'").Visible = False
                End If

                If dgvPrint_dialogue_file_list.Columns.Contains("'MA'") Then
                    Me.dgvPrint_dialogue_file_list.Columns.Item("'MA'").Visible = False
                End If

                If dgvPrint_dialogue_file_list.Columns.Contains("'AR'") Then
                    Me.dgvPrint_dialogue_file_list.Columns.Item("'AR'").Visible = False
                End If

                dgvPrint_dialogue_file_list.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill


            End If
        Catch ex As Exception
            logg("Errors occurred in load_file_list, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try


    End Sub
    Private Sub btnPrint_dialogue_cancel_Click(sender As Object, e As EventArgs) Handles btnPrint_dialogue_cancel.Click
        ' Cancel returns Nothing instead of the array, which lets the caller tell a cancel apart
        ' from a save.
        strRes = Nothing
        Me.Dispose()
        Me.Close()

    End Sub

    Private Sub btnPrint_dialogue_save_Click(sender As Object, e As EventArgs) Handles btnPrint_dialogue_save.Click

        Dim strValidate_res As String

        Try

            strValidate_res = validate_data()
            ' Anything other than "OK", in any case, is a message to show. The form then stays
            ' open so the user can correct the input.
            If UCase(strValidate_res) <> "OK" Then
                MsgBox(strValidate_res, MsgBoxStyle.Exclamation, "Fensavo")
                Exit Sub
            End If

            ' The hidden printer_name goes back to the caller, not the shown description.
            strRes(0) = dgvPrint_dialogue_printer_list.SelectedRows.Item(0).Cells("printer_name").Value
            If bolShow_file_list Then
                strRes(1) = ""
            End If
            ' The copy count is returned as text. It has been checked to be a number above zero.
            strRes(2) = txtPrint_dialogue_copies.Text

        Catch ex As Exception
            logg("Errors occurred in btnPrint_dialogue_save_click, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' The form closes even if filling strRes failed. The caller then gets whatever the array
        ' holds at that point.
        Me.Close()
        Me.Dispose()

    End Sub

    Private Function validate_data() As String

        ' Returns "OK" or the first translated error message. An exception returns "Failed", which
        ' Save also shows as an error.
        Dim strRes As String = "OK"
        Dim row As DataGridViewRow

        Dim strPath As String
        Dim strPrinter As String

        Try

            If bolShow_file_list Then
                row = dgvPrint_dialogue_file_list.SelectedRows.Item(0)
                If IsNothing(row) Then
                    strRes = tlFensavo.Tl(2717)
                    Return strRes
                End If

                ' A DBNull path counts as empty, and so does one made only of spaces. Both reject
                ' the file with message 2717.
                strPath = Trim(IIf(IsDBNull(row.Cells("path").Value), "", row.Cells("path").Value))
                If strPath = "" Then
                    strRes = tlFensavo.Tl(2717)
                    Return strRes
                End If
            End If
            row = dgvPrint_dialogue_printer_list.SelectedRows.Item(0)
            If IsNothing(row) Then
                strRes = tlFensavo.Tl(2718)
                Return strRes
            End If
            strPrinter = IIf(IsDBNull(row.Cells("printer_description").Value), "", row.Cells("printer_description").Value)


            If Trim(txtPrint_dialogue_copies.Text) = "" Then
                strRes = tlFensavo.Tl(1351) + " " + tlFensavo.Tl(2719)
                Return strRes
            Else
                ' An empty box, text that is not a number, or a value of zero or less is rejected.
                ' For example, "0" passes IsNumeric but CDbl gives 0, so message 2720 is returned.
                If Not IsNumeric(txtPrint_dialogue_copies.Text) OrElse CDbl(txtPrint_dialogue_copies.Text) <= 0 Then
                    strRes = tlFensavo.Tl(1351) + " " + tlFensavo.Tl(2720)
                    Return strRes
                End If
            End If

        Catch ex As Exception
            strRes = "Failed"
            logg("Errors occurred in in frmPrint_dialogue, validate_data, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        Return strRes
    End Function

    ''' <summary>
    ''' One handler serves all ten digit buttons. The button's own Text is the digit that is typed.
    ''' </summary>
    Private Sub btnNumeric_only_key_1_Click(sender As Object, e As EventArgs) Handles btnNumeric_only_key_2.Click, btnNumeric_only_key_3.Click, btnNumeric_only_key_4.Click, btnNumeric_only_key_5.Click, btnNumeric_only_key_6.Click, btnNumeric_only_key_7.Click, btnNumeric_only_key_8.Click, btnNumeric_only_key_9.Click, btnNumeric_only_key_0.Click, btnNumeric_only_key_1.Click

        Try

            ' A selection is replaced by the digit. For example, with "12" and the "2" selected
            ' (start 1, length 1), pressing 5 removes the "2" to give "1" and inserts at 1 to give
            ' "15". With no selection the digit is appended at the end.
            If txtPrint_dialogue_copies.SelectionLength > 0 Then
                Dim intSelection_start As Integer = 0
                Dim intSelection_end As Integer = 0

                intSelection_start = txtPrint_dialogue_copies.SelectionStart
                intSelection_end = txtPrint_dialogue_copies.SelectionStart + txtPrint_dialogue_copies.SelectionLength

                txtPrint_dialogue_copies.Text = txtPrint_dialogue_copies.Text.Remove(intSelection_start, intSelection_end - intSelection_start)
                txtPrint_dialogue_copies.Text = txtPrint_dialogue_copies.Text.Insert(intSelection_start, sender.text)

            Else
                txtPrint_dialogue_copies.Text = txtPrint_dialogue_copies.Text & sender.text
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnPrint_dialogue_delete_Click(sender As Object, e As EventArgs) Handles btnPrint_dialogue_delete.Click

        Try
            ' Acts as backspace on the last character whatever the caret position, so "15" becomes
            ' "1". An empty box is left alone.
            If Len(txtPrint_dialogue_copies.Text) > 0 Then
                txtPrint_dialogue_copies.Text = txtPrint_dialogue_copies.Text.Substring(0, Len(txtPrint_dialogue_copies.Text) - 1)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnPrinter_dialogue_file_up_Click(sender As Object, e As EventArgs) Handles btnPrinter_dialogue_file_up.Click
        Try

            ' The grid takes focus first so that the simulated arrow key moves its current row.
            Me.dgvPrint_dialogue_file_list.Select()
            SendKeys.Send("{UP}")

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnPrinter_dialogue_file_down_Click(sender As Object, e As EventArgs) Handles btnPrinter_dialogue_file_down.Click

        Try

            Me.dgvPrint_dialogue_file_list.Select()
            SendKeys.Send("{DOWN}")

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnPrinter_dialogue_printer_up_Click(sender As Object, e As EventArgs) Handles btnPrinter_dialogue_printer_up.Click
        Try

            Me.dgvPrint_dialogue_printer_list.Select()
            SendKeys.Send("{UP}")

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnPrinter_dialogue_printer_down_Click(sender As Object, e As EventArgs) Handles btnPrinter_dialogue_printer_down.Click

        Try

            Me.dgvPrint_dialogue_printer_list.Select()
            SendKeys.Send("{DOWN}")

        Catch ex As Exception

        End Try
    End Sub
End Class
