' Handles several kinds of input for a touch keyboard form: a grid in which clicks mark rows for
' multiple choice, two list boxes whose items are moved between them and saved, on-screen letter
' buttons whose captions are rewritten per language and shift state, and a dialog for inserting
' special characters. Marked grid rows are turned into the shared strResult string by reading
' values from dsSearch.Tables(0) at the same row index, so grid order and table order must match.
' strResult is the form's output: get_multiple_return_data_from_grid builds it, cmdSF190 clears it
' and save_settings sends it to the objws service. Errors are mostly written through logg and not
' rethrown, so the form stays open after a failure.
Partial Public Class frmKeyboard
    Inherits System.Windows.Forms.Form

#Region "Variables"
#End Region

#Region "Controls"
#End Region


#Region "Grid"

    'RUNS THROUGH ALL ROWS IN THE GRID AND CHECKS IF THE ROW IS MARKED WITH THE MARK-COLOR
    'IF SO IT WILL SAVE THE LINE AND RETURN IT TO THE CALLING MODULE
    Private Sub get_multiple_return_data_from_grid(ByRef dgvDatagrid As DataGridView)

        ' Reads the result row by row through one counter, load_manager_row, that addresses both
        ' the passed grid and dsSearch.Tables(0), so row N of the grid must be record N of the
        ' table.
        Dim dgvrw As DataGridViewRow
        Dim load_manager_row As Integer = 0
        Dim indx As Integer = 0

        Try
            ' The result is rebuilt from scratch on every call. An exception stops the scan, is
            ' logged and leaves strResult empty.
            strResult = ""

            ' dgvChoose_multiple_by_grid only sets how many times the loop runs; each check and
            ' read uses the row counter. A row counts as marked when the Name of its back color
            ' equals the Name of MARK_COLOR.
            For Each dgvrw In dgvChoose_multiple_by_grid.Rows

                'CHECK IF RECORD IS MARKED WITH THE CHECK-COLOR
                If dgvDatagrid.Rows(load_manager_row).DefaultCellStyle.BackColor.Name = MARK_COLOR.Name Then
                    'IF SO, RETURN THE RECORD

                    Do While indx < arlFields_to_return.Count
                        ' Each field listed in arlFields_to_return is appended followed by ":".
                        ' With fields Id and Name and a marked row holding 7 and "Bolt", this
                        ' gives "7:Bolt:".
                        strResult = strResult & dsSearch.Tables(0).Rows(load_manager_row).Item(arlFields_to_return.Item(indx)) & ":"
                        indx = 1 + indx
                    Loop

                    ' With a separator set, the trailing ":" of the row is swapped for it:
                    ' "7:Bolt:" with ";" becomes "7:Bolt;", and a second marked row adds "9:Nut;".
                    ' Without a separator the colons run on: "7:Bolt:9:Nut:".
                    If Not String.IsNullOrEmpty(strRow_separator) Then

                        ' Guards the Substring call: if arlFields_to_return is empty, nothing has
                        ' been appended for the first marked row, and Substring(0, -1) would
                        ' throw.
                        If strResult.Length >= 1 Then
                            strResult = strResult.Substring(0, strResult.Length - 1) & strRow_separator
                        End If

                    End If

                    ' Restarts the field index so the next marked row is read from its first field
                    ' again.
                    indx = 0

                End If

                ' Advanced for every row, marked or not, so the index stays in step with the grid
                ' and the table.
                load_manager_row = 1 + load_manager_row

            Next

        Catch exc As Exception
            strResult = ""
            logg("Errors occurred in get_multiple_return_data_from_grid, message : " & exc.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Toggles a row between MARK_COLOR and white on each click; get_multiple_return_data_from_grid
    ''' later collects rows by this back color.
    ''' </summary>
    Private Sub dgvChoose_multiple_by_grid_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvChoose_multiple_by_grid.CellClick
        Try
            ' A RowIndex of -1 is a click on the column header row and is ignored.
            If e.RowIndex <> -1 Then

                ' The selection colors are set along with the normal ones, so the row still shows
                ' its marked or unmarked state while it is the selected row.
                If dgvChoose_multiple_by_grid.Rows(e.RowIndex).DefaultCellStyle.BackColor = MARK_COLOR Then
                    dgvChoose_multiple_by_grid.Rows(e.RowIndex).DefaultCellStyle.SelectionBackColor = Color.White
                    dgvChoose_multiple_by_grid.Rows(e.RowIndex).DefaultCellStyle.SelectionForeColor = Color.Black
                    dgvChoose_multiple_by_grid.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Black
                    dgvChoose_multiple_by_grid.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.White
                Else
                    dgvChoose_multiple_by_grid.Rows(e.RowIndex).DefaultCellStyle.SelectionBackColor = MARK_COLOR
                    dgvChoose_multiple_by_grid.Rows(e.RowIndex).DefaultCellStyle.SelectionForeColor = Color.Black
                    dgvChoose_multiple_by_grid.Rows(e.RowIndex).DefaultCellStyle.BackColor = MARK_COLOR
                    dgvChoose_multiple_by_grid.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Black
                End If

                ' Repaints at once so the new color shows before the next click.
                dgvChoose_multiple_by_grid.Refresh()

            End If

        Catch exc As Exception
            logg("Errors occurred in dgvChoose_multiple_by_grid_CellContentClick, message : " & exc.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub dgvChoose_multiple_by_grid_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dgvChoose_multiple_by_grid.RowEnter

    End Sub

    Private Sub dgvChoose_multiple_by_grid_SelectionChanged(sender As Object, e As EventArgs) Handles dgvChoose_multiple_by_grid.SelectionChanged

    End Sub

    Public Function load_settings() As Boolean
        Try
            ' Fetches the saved grid choices for this user and routine into dsSaved_settings. A
            ' failing call is swallowed, leaves dsSaved_settings as it was and still returns True.
            dsSaved_settings = objws.fensavo_get_saved_grid_choices(StrCompany_id, StrCompany_key, username, saved_choices_routine)
        Catch exc As Exception

        End Try
        Return (True)
    End Function

    Public Function save_settings() As Boolean

        ' Without a user name there is nothing to save against, so False is returned without
        ' calling the service.
        If username = "" Then Return (False)

        Try
            ' Sends the current strResult as the saved choices, so it must already be built by
            ' get_multiple_return_data_from_grid. A service exception gives False.
            objws.fensavo_save_grid_choices(StrCompany_id, StrCompany_key, username, saved_choices_routine, strResult)
        Catch exc As Exception
            Return (False)
        End Try

        Return (True)
    End Function

    Private Sub btnChoose_multiple_by_grid_cancel_Click(sender As Object, e As EventArgs) Handles btnChoose_multiple_by_grid_cancel.Click
        ' Closes and then disposes the form; the caller must not touch its controls afterwards.
        Me.Close()
        Me.Dispose()
    End Sub

#End Region

#Region "Save choices"

#Region "Push over item Pushback"

    Private Sub btnSave_selection_Click(sender As Object, e As EventArgs) Handles btnSave_selection.Click
        Dim strSelected_object As New ArrayList

        Dim cnt As Integer = 0
        ' Sized from the item count; with no items the bounds run to -1, giving an empty array and
        ' a save of zero items.
        Dim strObject(lstSelected_items.Items.Count - 1) As String

        Try
            ' Copies the items in list order as their ToString text, so the saved order is the
            ' order shown in lstSelected_items.
            Do While cnt < lstSelected_items.Items.Count
                strObject(cnt) = lstSelected_items.Items(cnt).ToString
                cnt = 1 + cnt
            Loop

            ' Sends the list with the routine name "test". Errors are logged and also shown to the
            ' user in a message box.
            objws.fensavo_save_push_over_items(StrCompany_id, StrCompany_key, strObject, username, "test")

        Catch exc As Exception
            logg("Errors occurred in btnSave_selection_Click, message : " & exc.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(exc.Message, MsgBoxStyle.Exclamation, "Fensavo - eTouch")
        End Try

    End Sub

    Private Sub btnPush_selected_items_Click(sender As Object, e As EventArgs) Handles btnPush_selected_items.Click
        Try
            ' Always moves the first selected item. Removing it drops it from the selection, so
            ' the loop runs until the selection is empty and keeps the items in their original
            ' order.
            Do While 0 < lstAvailable_items.SelectedItems.Count

                ' The item is added to the other list before it is removed here, so
                ' SelectedItems(0) and SelectedIndices(0) still point at the same entry.
                lstSelected_items.Items.Add(lstAvailable_items.SelectedItems(0))
                lstAvailable_items.Items.RemoveAt(lstAvailable_items.SelectedIndices(0))

            Loop

            lstAvailable_items.Refresh()
            lstSelected_items.Refresh()
            ' Lets both lists repaint before the handler returns.
            System.Windows.Forms.Application.DoEvents()
        Catch exc As Exception
            logg("Errors occurred in btnPush_selected_items_Click, message : " & exc.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try


    End Sub

    Private Sub btnPush_back_items_Click(sender As Object, e As EventArgs) Handles btnPush_back_items.Click
        Try
            ' Mirror of btnPush_selected_items_Click: moves each selected item back into
            ' lstAvailable_items, first selected item each time, until none is selected.
            Do While 0 < lstSelected_items.SelectedIndices.Count()

                lstAvailable_items.Items.Add(lstSelected_items.SelectedItems(0))
                lstSelected_items.Items.RemoveAt(lstSelected_items.SelectedIndices(0))

            Loop

            lstAvailable_items.Refresh()
            lstSelected_items.Refresh()
            System.Windows.Forms.Application.DoEvents()
        Catch exc As Exception
            logg("Errors occurred in btnPush_back_items_Click, message : " & exc.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try


    End Sub

    Private Sub btnCancel_selection_Click(sender As Object, e As EventArgs) Handles btnCancel_selection.Click
        Me.Close()
        Me.Dispose()
    End Sub

#End Region


#End Region

#Region "Shown"

    ''' <summary>
    ''' When the form opens on the numeric tab, the field gets focus and all its text is selected,
    ''' so the first typed digit replaces the old value.
    ''' </summary>
    Private Sub frmKeyboard_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Try
            If tabpInput.SelectedTab.Name = "tabpInput_numeric_only" Then
                txtNumeric_only_text.Focus()
                ' Keeps the selection highlight visible even when focus moves to the on-screen
                ' buttons. Any exception here is ignored.
                txtNumeric_only_text.HideSelection = False
                txtNumeric_only_text.SelectAll()
            End If
        Catch exc As Exception

        End Try
    End Sub

#End Region

#Region "BGWs - Run / Completed"

    ''' <summary>
    ''' DoWork runs off the UI thread, so the grid's data source is read inside Me.Invoke, which
    ''' runs the block on the thread that owns the form.
    ''' </summary>
    Private Sub bgwFrmKeyboard_assign_searchresults_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwFrmKeyboard_assign_searchresults.DoWork
        Dim bnd As BindingSource

        bnd = New BindingSource

        Try

            ' Wraps the grid's data in a BindingSource and clears its Filter so no filter
            ' condition stays active on it.
            Me.Invoke(New MethodInvoker(Sub()
                                            'MAKE A BINDING SOURCE FROM THE DATASOURCE
                                            bnd.DataSource = dgvSearch_results.DataSource

                                            'DEACTIVATE ANY FILTER CONDITIONS
                                            bnd.Filter = ""
                                        End Sub))

        Catch exc As Exception
            logg("Errors occurred in bgwFrmKeyboard_assign_searchresults_DoWork, message : " & exc.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub bgwFrmKeyboard_assign_searchresults_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwFrmKeyboard_assign_searchresults.RunWorkerCompleted
        Try
            ' Runs on the UI thread after the worker ends, where update_search_results(True) may
            ' touch controls directly.
            update_search_results(True)
        Catch exc As Exception
            logg("Errors occurred in bgwFrmKeyboard_assign_searchresults_RunWorkerCompleted, message : " & exc.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        ' Kept outside the Try so the search-all button is enabled whether update_search_results
        ' succeeds or throws.
        btnKeyboard_search_all.Enabled = True

    End Sub

#End Region

#Region "Pushing Enter-Key"

    Private Sub txtInput_text_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtInput_text.KeyDown
        Try

            ' Enter acts as the save button only when bolOk_on_enter_press is set; otherwise the
            ' key reaches the text box as usual.
            If ((bolOk_on_enter_press) AndAlso (e.KeyCode = Keys.Enter)) Then
                ' Marks the key as handled before the save button's click is raised in code by
                ' PerformClick.
                e.Handled = True
                Me.btnKeyboard_text_save.PerformClick()
            End If

        Catch exc As Exception
            logg("Errors occurred in frmKeyboard - txtInput_text_KeyPress, message: " & exc.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

#End Region

#Region "Cancel SF190"

    Private Sub cmdSF190_Click(sender As Object, e As EventArgs) Handles cmdSF190.Click
        ' Clears the result before closing, so the caller reads an empty strResult after this
        ' cancel.
        strResult = ""
        Me.Close()
    End Sub

#End Region

#Region "Numeric Only"

    Private Sub txtNumeric_only_text_TextChanged(sender As Object, e As EventArgs) Handles txtNumeric_only_text.TextChanged

    End Sub

#End Region

#Region "SPECIAL CHARACTER"

    Private Sub translate_buttons(strLang As String)

        Try
            ' Builds the caption map for the language and shift state and applies it to the
            ' buttons; any failure leaves the captions as they were.
            translate_button_characters(get_translation_buttons(strLang))

        Catch exc As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Returns a map from a button's Tag to the caption it should show. A language other than SWE,
    ''' POL or empty gives an empty map, and then no caption changes.
    ''' </summary>
    Private Function get_translation_buttons(ByVal strLang As String) As System.Collections.Generic.Dictionary(Of String, String)
        Dim dictTranslate_v1 As New System.Collections.Generic.Dictionary(Of String, String)

        ' UCase makes the language code case-insensitive, so "pol" and "POL" pick the same layout.
        Select Case UCase(strLang)

            ' An empty language code falls back to the Swedish layout.
            Case "SWE", ""

                ' bolShift_is_pressed picks the lower or upper case set; the caller must rebuild
                ' the map after shift changes for the captions to follow.
                If bolShift_is_pressed = False Then

                    dictTranslate_v1.Add("a", "a")
                    dictTranslate_v1.Add("b", "b")
                    dictTranslate_v1.Add("c", "c")
                    dictTranslate_v1.Add("d", "d")
                    dictTranslate_v1.Add("e", "e")
                    dictTranslate_v1.Add("f", "f")
                    dictTranslate_v1.Add("g", "g")
                    dictTranslate_v1.Add("h", "h")
                    dictTranslate_v1.Add("i", "i")
                    dictTranslate_v1.Add("j", "j")
                    dictTranslate_v1.Add("k", "k")
                    dictTranslate_v1.Add("l", "l")
                    dictTranslate_v1.Add("m", "m")
                    dictTranslate_v1.Add("n", "n")
                    dictTranslate_v1.Add("o", "o")
                    dictTranslate_v1.Add("p", "p")
                    dictTranslate_v1.Add("q", "q")
                    dictTranslate_v1.Add("r", "r")
                    dictTranslate_v1.Add("s", "s")
                    dictTranslate_v1.Add("t", "t")
                    dictTranslate_v1.Add("u", "u")
                    dictTranslate_v1.Add("v", "v")
                    dictTranslate_v1.Add("w", "w")
                    dictTranslate_v1.Add("x", "x")
                    dictTranslate_v1.Add("y", "y")
                    dictTranslate_v1.Add("z", "z")
                    dictTranslate_v1.Add("å", "å")
                    dictTranslate_v1.Add("ä", "ä")
                    dictTranslate_v1.Add("ö", "ö")

                Else
                    'SHIFT IS PRESSED

                    dictTranslate_v1.Add("a", "A")
                    dictTranslate_v1.Add("b", "B")
                    dictTranslate_v1.Add("c", "C")
                    dictTranslate_v1.Add("d", "D")
                    dictTranslate_v1.Add("e", "E")
                    dictTranslate_v1.Add("f", "F")
                    dictTranslate_v1.Add("g", "G")
                    dictTranslate_v1.Add("h", "H")
                    dictTranslate_v1.Add("i", "I")
                    dictTranslate_v1.Add("j", "J")
                    dictTranslate_v1.Add("k", "K")
                    dictTranslate_v1.Add("l", "L")
                    dictTranslate_v1.Add("m", "M")
                    dictTranslate_v1.Add("n", "N")
                    dictTranslate_v1.Add("o", "O")
                    dictTranslate_v1.Add("p", "P")
                    dictTranslate_v1.Add("q", "Q")
                    dictTranslate_v1.Add("r", "R")
                    dictTranslate_v1.Add("s", "S")
                    dictTranslate_v1.Add("t", "T")
                    dictTranslate_v1.Add("u", "U")
                    dictTranslate_v1.Add("v", "V")
                    dictTranslate_v1.Add("w", "W")
                    dictTranslate_v1.Add("x", "X")
                    dictTranslate_v1.Add("y", "Y")
                    dictTranslate_v1.Add("z", "Z")
                    dictTranslate_v1.Add("å", "Å")
                    dictTranslate_v1.Add("ä", "Ä")
                    dictTranslate_v1.Add("ö", "Ö")

                End If

            ' Only this layout has entries for the buttons tagged ",", "." and "-", so under SWE
            ' those buttons keep whatever caption they had last.
            Case "POL" 'This will translate to Polish

                If bolShift_is_pressed = False Then

                    dictTranslate_v1.Add("a", "a")
                    dictTranslate_v1.Add("b", "b")
                    dictTranslate_v1.Add("c", "c")
                    dictTranslate_v1.Add("d", "d")
                    dictTranslate_v1.Add("e", "e")
                    dictTranslate_v1.Add("f", "f")
                    dictTranslate_v1.Add("g", "g")
                    dictTranslate_v1.Add("h", "h")
                    dictTranslate_v1.Add("i", "i")
                    dictTranslate_v1.Add("j", "j")
                    dictTranslate_v1.Add("k", "k")
                    dictTranslate_v1.Add("l", "l")
                    dictTranslate_v1.Add("m", "m")
                    dictTranslate_v1.Add("n", "n")
                    dictTranslate_v1.Add("o", "o")
                    dictTranslate_v1.Add("p", "p")
                    dictTranslate_v1.Add("q", "q")
                    dictTranslate_v1.Add("r", "r")
                    dictTranslate_v1.Add("s", "s")
                    dictTranslate_v1.Add("t", "t")
                    dictTranslate_v1.Add("u", "u")
                    dictTranslate_v1.Add("v", "v")
                    dictTranslate_v1.Add("w", "w")
                    dictTranslate_v1.Add("x", "x")
                    ' The y and z keys swap captions in this layout.
                    dictTranslate_v1.Add("y", "z")
                    dictTranslate_v1.Add("z", "y")
                    dictTranslate_v1.Add("å", "ś") ' Ang 'å'
                    dictTranslate_v1.Add("ä", "e") ' Ang 'ą'
                    dictTranslate_v1.Add("ö", "˛") ' Ang 'ż'
                    ' Without shift the punctuation keys show themselves; with shift they become
                    ' ";", ":" and "_".
                    dictTranslate_v1.Add(",", ",")
                    dictTranslate_v1.Add(".", ".")
                    dictTranslate_v1.Add("-", "-")

                Else
                    'SHIFT IS PRESSED

                    dictTranslate_v1.Add("a", "A")
                    dictTranslate_v1.Add("b", "B")
                    dictTranslate_v1.Add("c", "C")
                    dictTranslate_v1.Add("d", "D")
                    dictTranslate_v1.Add("e", "E")
                    dictTranslate_v1.Add("f", "F")
                    dictTranslate_v1.Add("g", "G")
                    dictTranslate_v1.Add("h", "H")
                    dictTranslate_v1.Add("i", "I")
                    dictTranslate_v1.Add("j", "J")
                    dictTranslate_v1.Add("k", "K")
                    dictTranslate_v1.Add("l", "L")
                    dictTranslate_v1.Add("m", "M")
                    dictTranslate_v1.Add("n", "N")
                    dictTranslate_v1.Add("o", "O")
                    dictTranslate_v1.Add("p", "P")
                    dictTranslate_v1.Add("q", "Q")
                    dictTranslate_v1.Add("r", "R")
                    dictTranslate_v1.Add("s", "S")
                    dictTranslate_v1.Add("t", "T")
                    dictTranslate_v1.Add("u", "U")
                    dictTranslate_v1.Add("v", "V")
                    dictTranslate_v1.Add("w", "W")
                    dictTranslate_v1.Add("x", "X")
                    dictTranslate_v1.Add("y", "Z")
                    dictTranslate_v1.Add("z", "Y")
                    dictTranslate_v1.Add("å", "ć") ' Ang 'Å'
                    dictTranslate_v1.Add("ä", "ę") ' Ang 'Ä'
                    dictTranslate_v1.Add("ö", "·") ' Ang 'Ö'
                    dictTranslate_v1.Add(",", ";")
                    dictTranslate_v1.Add(".", ":")
                    dictTranslate_v1.Add("-", "_")

                End If

        End Select

        ' A new map is returned on each call, so nothing is shared between calls.
        Return dictTranslate_v1
    End Function

    Private Sub translate_button_characters(ByVal dictCharacters As System.Collections.Generic.Dictionary(Of String, String))
        Try
            ' Scans only the direct children of the tab page keyed "tabpinput_long_text"; buttons
            ' inside nested containers are not reached.
            For Each ctr As Control In tabpInput.TabPages.Item("tabpinput_long_text").Controls
                ' The type is matched by its exact name string, so a class derived from Button is
                ' skipped, and a button without a Tag is left alone.
                If ctr.GetType.ToString = "System.Windows.Forms.Button" And ctr.Tag <> "" Then

                    ' Buttons whose Tag has no entry keep their current caption.
                    If dictCharacters.ContainsKey(ctr.Tag) = True Then
                        ctr.Text = dictCharacters.Item(ctr.Tag).ToString
                        ctr.Refresh()
                    End If

                End If
            Next

        Catch exc As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Minimizes the keyboard, shows a modal dialog with the special character control, then
    ''' inserts the chosen text at the caret of txtInput_text.
    ''' </summary>
    Private Sub btnSpecial_char_Click(sender As Object, e As EventArgs) Handles btnSpecial_char.Click
        Dim frmSpecial_character_form As frmEmpty_user_control_form
        Dim ucSpecial_char As ucSpecial_characters

        frmSpecial_character_form = New frmEmpty_user_control_form

        ucSpecial_char = New ucSpecial_characters

        Try
            'SETS FORM STATUS
            Me.WindowState = FormWindowState.Minimized

            ' The dialog title is looked up through tlFensavo.
            frmSpecial_character_form.Text = tlFensavo.Tl(5662)

            'HANDLE THE DESIGN OF THE FORM
            'SETS THE SIZE OF THE FORM AND THE USERCTR ONE
            frmSpecial_character_form.Size = New Drawing.Size(New Point(550, 450))
            ucSpecial_char.Size = New Drawing.Size(New Point(550, 420))

            'ADD USER CONTROL TO THE FORM
            frmSpecial_character_form.Controls.Add(ucSpecial_char)

            'REMOVES MAXIMIZED AND MINIMIZED STATUS
            frmSpecial_character_form.MaximumSize() = frmSpecial_character_form.Size
            ' Equal minimum and maximum sizes fix the dialog at 550 by 450 so it cannot be
            ' resized.
            frmSpecial_character_form.MinimumSize() = frmSpecial_character_form.Size

            frmSpecial_character_form.StartPosition = FormStartPosition.CenterScreen

            'SHOWS THE USERCONTROL
            ucSpecial_char.Visible = True
            frmSpecial_character_form.BringToFront()
            frmSpecial_character_form.Focus()
            frmSpecial_character_form.TopMost = True

            ' Blocks until the dialog closes; ucSpecial_char.res is read only after that.
            frmSpecial_character_form.ShowDialog()

            Dim cursor_pos As Integer = 0

            ' Insertion errors are logged here apart from errors in building or showing the
            ' dialog, which the outer Catch takes.
            Try

                'sets the position to add new text
                cursor_pos = txtInput_text.SelectionStart

                'handle replacing if the selection length is greater than zero
                If txtInput_text.SelectionLength > 0 Then

                    ' A selection is deleted first, so the inserted text replaces it. cursor_pos
                    ' was read before and equals the start of the deleted range, so it is still
                    ' valid.
                    txtInput_text.Text = txtInput_text.Text.Remove(txtInput_text.SelectionStart, txtInput_text.SelectionLength)

                End If

                'inserting char/now within the string
                txtInput_text.Text = txtInput_text.Text.Insert(cursor_pos, ucSpecial_char.res)
                ' Example: "hello" with "ell" selected (start 1, length 3) becomes "ho", inserting
                ' "X" at 1 gives "hXo", and the caret is then set to 2.
                txtInput_text.Focus()

                'placing the cursor right after the newly inserted char
                txtInput_text.SelectionStart = cursor_pos + 1
                ' The caret is placed one position past the insertion point, right after a single
                ' inserted character.
                txtInput_text.SelectionLength = 0

            Catch exc As Exception
                logg("frmKeyboard : Errors occurred when trying to assign special character, message : " & exc.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try

        Catch exc As Exception
            logg("frmKeyboard : Errors occurred when trying to assign special character (outer catchblock), message : " & exc.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' Runs on every path, so the keyboard is restored from minimized and the dialog is
            ' disposed even when an error was logged.
            Me.WindowState = FormWindowState.Normal
            If IsNothing(frmSpecial_character_form) = False Then
                frmSpecial_character_form.Dispose()
            End If

        End Try

    End Sub

#End Region


End Class
