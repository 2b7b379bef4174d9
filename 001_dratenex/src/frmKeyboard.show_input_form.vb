' Collects one value from the user through a touch-style dialog, either free text, a number, one
' or many grid rows, a search hit, or a list moved between two list boxes. show_input_form copies
' its arguments into form-level fields, lays out and fills the tab named by strShow_tab, then
' blocks in ShowDialog. The button handlers on the shown tab write Result and close the form, and
' show_input_form then hands Result back through strResult. The grid loaders read search_ds,
' dsSearch and arlFields_to_show from shared form state, so those must be set before a loader
' runs.
Partial Public Class frmKeyboard
    Inherits System.Windows.Forms.Form

#Region "Start of form"

#Region "Start form"
    ''' <summary>
    ''' Control does not return until the dialog closes. strResult is assigned only on that path, so
    ''' if setup throws, the form is closed and disposed and strResult keeps the caller's value.
    ''' </summary>
    Public Sub show_input_form(ByRef strResult As String,
                               ByVal strShow_tab As String,
                               ByRef clsTranslation As Translate,
                               Optional ByVal description As ArrayList = Nothing,
                               Optional ByVal values As arraylist = Nothing,
                               Optional ByVal text_max_lenght As Integer = 200,
                               Optional ByVal strForm_header As String = "Fensavo - eTouch",
                               Optional ByVal strTab_header As String = "",
                               Optional ByVal minValue As Double = 0,
                               Optional ByVal dblMaxValue As double = 0,
                               Optional ByRef dsSearch As DataSet = Nothing,
                               Optional ByVal strFieldToSearch As String = "",
                               Optional ByVal arrFieldsToReturn As ArrayList = Nothing,
                               Optional ByVal arrFieldsToShow As ArrayList = Nothing,
                               Optional ByVal strPreset_text As String = "",
                               Optional ByVal bolManual_search As Boolean = False,
                               Optional ByVal bolShow_column_headers_search As Boolean = False,
                               Optional ByVal selectedValues As ArrayList = Nothing,
                               Optional ByVal rowSeparator As string = Nothing,
                               Optional ByVal bolHide_minus_sign as Boolean = False,
                               Optional ByVal bolOk_on_enter_press as Boolean = False,
                               Optional ByVal bolNumerical_only As Boolean = False,
                               Optional ByVal SF_active as Integer = 0,
                               Optional ByVal keyboard_language as String = "",
                               Optional ByVal bolSuggested_text_highlighted As Boolean = False)

        Try
            ' A numeric-only request switches the long-text tab to the numeric keypad tab. Any
            ' other tab name is left unchanged.
            If bolNumerical_only = True Then
                If strShow_tab = "tabpInput_long_text" Then
                    strShow_tab = "tabpInput_numeric_only"
                End If
            End If
            Me.Text = strForm_header
            picTop.SendToBack()
            picLogga.BringToFront()
            tabpInput.Location = New Point(0, 12)

            tabpInput.SendToBack()

            If bolHide_minus_sign = True then
                btnNumeric_only_key_minus.Visible = false
            end if

            ' Store the fields before the Select Case below, because the tab loaders and the later
            ' save handlers read these fields and not the parameters.
            translation = clsTranslation
            translate_form()

            preset_text = strPreset_text

            fields_to_return = arrFieldsToReturn
            fields_to_show = arrFieldsToShow

            manual_search = bolManual_search

            alLocal_description = description
            alLocal_Values = values
            search_ds = dsSearch
            strSearch_field = strFieldToSearch
            Me.txtInput_text.MaxLength = text_max_lenght
            Me.tab_header = strTab_header
            MaxValue = dblMaxValue
            Me.MinValue = minValue
            max_lenght = text_max_lenght
            Me.bolOk_on_enter_press = bolOk_on_enter_press

            Select Case strShow_tab
                Case "tabpInput_long_text"

                    if keyboard_language <> "" then
                        lang = keyboard_language
                        call translate_buttons(keyboard_language)
                    End If

                    lblInput_long_text_header.Text = tab_header
                    Me.picTop.Size = New Size(New Point(751, 35))
                    Me.picLogga.Location = New Point(750, -2)
                    Me.picLogga.BringToFront()
                    Me.Size = New Size(New Point(913, 673))
                    lbltabpInput_Numeric_only_header.Text = tab_header

                    ' The preset text is selected in full below, so the first key press on the
                    ' on-screen keyboard replaces it.
                    If preset_text <> "" Then
                        txtInput_text.Text = preset_text
                    End If

                    tabpInput.SelectTab("tabpInput_long_text")
                    Me.Focus()
                    txtInput_text.Select()
                    txtInput_text.SelectAll()

                Case "tabpInput_numeric_only"
                    Me.picLogga.Location = New Point(505, 0)
                    picLogga.Anchor=AnchorStyles.top
                    picTop.Anchor = AnchorStyles.top
                    Me.Size = New Size(New Point(526, 515))
                    Me.tabpInput.SendToBack()
                    Me.picTop.BringToFront()
                    Me.picLogga.BringToFront()
                    lbltabpInput_Numeric_only_header.Text = tab_header

                    ' Only this exact SF_active value shows the extra button with its translated
                    ' caption. Any other value hides it.
                    if SF_active = 190 then
                        cmdSF190.Text = tlFensavo.Tl(4686)
                        cmdSF190.visible = true
                    else
                        cmdSF190.visible = false
                    end if

                    ' The box is cleared explicitly when there is no preset, so text from an
                    ' earlier use of the form does not carry over.
                    If preset_text <> "" Then
                        txtNumeric_only_text.Text = preset_text
                    Else
                        txtNumeric_only_text.Text = ""
                    End If

                    tabpInput.SelectTab("tabpInput_numeric_only")

                Case "tabpInput_single_drop_down"
                    Me.Size = New Size(New Point(526, 515))
                    Me.picTop.Size = New Size(New Point(356, 35))
                    Me.picTop.BringToFront()
                    Me.picLogga.Location = New Point(302, 1)
                    Me.picLogga.BringToFront()
                    Me.tabpInput.SendToBack()
                    Me.lblInput_single_drop_down_header.Text = tab_header
                    ' description and values are passed straight to the loader. They are also kept
                    ' in alLocal_description and alLocal_Values for the handlers.
                    Call load_single_drop_down(description, values)
                    tabpInput.SelectTab("tabpInput_single_drop_down")

                Case "tabpInput_search"
                    bolShow_column_names = bolShow_column_headers_search
                    Me.picTop.Size = New Size(New Point(920, 35))
                    Me.picLogga.Location = New Point(715, 0)
                    Me.picLogga.Refresh()
                    Me.GroupBox2.Width = dgvSearch_results.Width
                    Me.tabpInput.SelectTab("tabpInput_search")
                    Me.lblKeyboard_search_header.Text = tab_header
                    Me.dgvSearch_results.Font = lblKeyboard_search_header.Font
                    Me.dgvSearch_results.Focus()
                    If manual_search Then
                        btnKeyboard_search_manually.Visible = True
                    End If
                    ' dsSearch must hold at least one table here. With more than 600 rows, the
                    ' automatic listing is skipped and manual search is forced. Otherwise the
                    ' search-all handler is called directly with Nothing arguments to fill the
                    ' grid at once.
                    If dsSearch.Tables(0).Rows.count > 600 Then
                        manual_search = true
                        btnKeyboard_search_manually.Visible = True
                    Else
                        btnKeyboard_search_all_Click(Nothing, Nothing)
                    End If
                    Me.dgvSearch_results.Refresh()
                    Me.dgvSearch_results.ClearSelection()
                    Me.Focus()
                    Me.txtKeyboard_search_text.Select()

                Case "tabpInput_choose_by_grid"
                    lblChoose_by_grid_header.Text = tab_header
                    picTop.Size = New Size(New Point(715, 35))
                    picLogga.Location = New Point(715, 0)
                    picLogga.Width = 250
                    picLogga.BringToFront()

                    Me.Size = New Size(New Point(928, 656))

                    ' load_choose_by_grid reads search_ds and dsSearch and not its parameter, so
                    ' search_ds is set again just before the call.
                    search_ds = dsSearch
                    Call load_choose_by_grid(dsSearch)
                    tabpInput.SelectTab("tabpInput_choose_by_grid")

                Case "tabpInput_choose_multiple_by_grid"
                    Me.picTop.Size = New Size(New Point(920, 35))
                    Me.picTop.Refresh()
                    Me.picLogga.Location = New Point(726, 0)
                    Me.picTop.BringToFront()
                    Me.picLogga.BringToFront()
                    Me.tabpInput.SendToBack()
                    lblChoose_multiple_by_grid_header.Text = tab_header
                    Call load_choose_multiple_by_grid(dsSearch)
                    If dgvChoose_multiple_by_grid.Rows.Count > 0 Then
                        ' Giving the first row white selection colors keeps it from looking
                        ' selected before ClearSelection runs below.
                        dgvChoose_multiple_by_grid.Rows(0).DefaultCellStyle.SelectionBackColor = Color.White
                        dgvChoose_multiple_by_grid.Rows(0).DefaultCellStyle.SelectionForeColor = Color.Black
                        dgvChoose_multiple_by_grid.Rows(0).DefaultCellStyle.ForeColor = Color.Black
                        dgvChoose_multiple_by_grid.Rows(0).DefaultCellStyle.BackColor = Color.White
                    End If

                    dgvChoose_multiple_by_grid.Refresh()
                    dgvChoose_multiple_by_grid.ClearSelection()

                    ' Saved choices are applied first, and then selectedValues from the caller is
                    ' layered on top. Both only add marks and never clear one.
                    If Username <> "" Then
                        Call load_last_values()
                    End If

                    If Not selectedValues Is Nothing Then
                        Call select_values(selectedValues)
                    End If

                    ' The separator is only stored here, for the handler that builds Result from
                    ' the marked rows.
                    strRow_separator = rowSeparator

                    tabpInput.SelectTab("tabpInput_choose_multiple_by_grid")

                Case "tabpPush_over_selection"
                    lblPush_over_selection_header.Text = strTab_header
                    picLogga.BringToFront()
                    ' The order matters: fill_selected_push_over sets ds_saved_choices, and
                    ' fill_available_push_over reads it to leave out items that are already
                    ' selected.
                    call fill_selected_push_over(Username, saved_choices_routine)
                    call fill_available_push_over(dsSearch)
                    tabpInput.SelectTab("tabpPush_over_selection")

            End Select

        Catch ex As Exception
            ' Any setup failure ends the call here without showing the dialog.
            logg("errors occurred in frmKeyboard.show_input_form, message : " & ex.Message)
            Me.Close()
            Me.Dispose()
            Exit Sub
        End Try

        ' This applies to txtInput_text whatever tab was chosen. It runs after the Try block, so
        ' it is skipped when setup failed.
        If bolSuggested_text_highlighted then
            txtInput_text.SelectionStart = 0
            txtInput_text.SelectionLength = txtInput_text.Text.Length
        end if

        Me.ShowDialog()

        ' Result is set by a save handler before Close, for example "2,5" from the numeric tab.
        strResult = Result

    End Sub

    ''' <summary>
    ''' Fetches the saved items for the user and routine through objws into ds_saved_choices, and
    ''' lists each row's saved_item. The list is cleared first, so an invalid result leaves it
    ''' empty.
    ''' </summary>
    Private Sub fill_selected_push_over(strUsername As String, strRoutine As String)
        Try
            ds_saved_choices = objws.fensavo_get_multitable_saved_choices(StrCompany_id, strCompany_key, strUsername,
                                                                           strRoutine)
            lstSelected_items.Items.Clear()
            If ds_is_valid(ds_saved_choices) Then
                For Each dr As DataRow In ds_saved_choices.Tables(0).Rows
                    lstSelected_items.Items.Add(dr("saved_item"))
                Next
            End If
            lstSelected_items.Refresh()
            ' Lets the list repaint before the next list is filled.
            Application.DoEvents()

        Catch ex As Exception
            logg("Errors occurred in fill_selected_push_over, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lists each available_item that does not equal any saved_item in ds_saved_choices. For
    ''' example, available A, B, C with saved B gives A, C. It compares every available row against
    ''' every saved row.
    ''' </summary>
    Private Sub fill_available_push_over(ByRef ds As DataSet)
        Dim bolAdd = True

        Try
            lstAvailable_items.Items.Clear()
            For Each dr As DataRow In ds.Tables(0).Rows
                If ds_is_valid(ds_saved_choices) Then
                    For Each dr_selected_items As DataRow In ds_saved_choices.Tables(0).Rows
                        If dr_selected_items("saved_item") = dr("available_item") Then
                            bolAdd = False
                            Exit For
                        End If
                    Next
                End If
                If bolAdd Then
                    lstAvailable_items.Items.Add(dr("available_item"))
                End If
                ' The flag is reset for each available row, so one match hides only that item.
                bolAdd = True
            Next

        Catch ex As Exception
            logg("Errors occurred in fill_available_push_over, message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Marks grid rows whose value in the first field of arlFields_to_show occurs as a substring of
    ''' a saved value. InStr returns a position, so any nonzero result counts as a match. For
    ''' example, a saved "12;15" and a cell "15" gives InStr 4, so the row is marked.
    ''' </summary>
    Private Sub load_last_values()
        Dim ds As New DataSet

        ' Nothing is loaded when saved_choices_routine is empty, although the query below passes
        ' routine_name.
        If saved_choices_routine <> "" Then
            Try
                ds = objws.fensavo_get_saved_grid_choices(StrCompany_id, strCompany_key, Username, routine_name)

                If ds_is_valid(ds) Then
                    For Each dr As DataRow In ds.Tables(0).Rows
                        For Each dgv_row As DataGridViewRow In dgvChoose_multiple_by_grid.Rows
                            Dim str_left As String = dr("value").ToString
                            Dim dr_right = dgv_row.Cells.Item(arlFields_to_show(0))
                            ' Each saved row sets Selected again for every grid row, so the final
                            ' Selected state follows the last saved row checked. BackColor, once
                            ' set to MARK_COLOR, is never reset here.
                            If InStr(str_left, dr_right.value) Then
                                dgv_row.Selected = True
                                dgv_row.DefaultCellStyle.BackColor = MARK_COLOR
                            Else
                                dgv_row.Selected = False
                            End If
                        Next


                    Next
                End If

            Catch ex As Exception
                logg("Errors occurred in frmKeyboard, load_last_values, message : " & ex.Message)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Builds one grid column per column of search_ds table 0, named and titled after it, and then
    ''' copies every row in as strings. Cell values come from dsSearch, so both must refer to the
    ''' same data. The ds parameter is not read.
    ''' </summary>
    Private Sub load_choose_by_grid(ByRef ds As DataSet)

        Dim iColumnCount As Integer = 0
        Dim iRow_count As Integer = 0

        Try
            dgvChoose_by_grid.Rows.Clear()
            dgvChoose_by_grid.Columns.Clear()

            While iColumnCount < search_ds.Tables(0).Columns.Count
                If Not (IsNothing(arlFields_to_show.Count)) Then
                    ' Columns named in arlFields_to_show are visible, and all others are added but
                    ' hidden. Hidden columns still hold their values for the handlers.
                    If show_field(search_ds.Tables(0).Columns(iColumnCount).ColumnName.ToString, arlFields_to_show) Then
                        dgvChoose_by_grid.Columns.Add(search_ds.Tables(0).Columns(iColumnCount).ColumnName.ToString,
                                                      search_ds.Tables(0).Columns(iColumnCount).ColumnName.ToString)
                        dgvChoose_by_grid.Columns(search_ds.Tables(0).Columns(iColumnCount).ColumnName.ToString) _
                            .Visible = True
                    Else
                        dgvChoose_by_grid.Columns.Add(search_ds.Tables(0).Columns(iColumnCount).ColumnName.ToString,
                                                      search_ds.Tables(0).Columns(iColumnCount).ColumnName.ToString)
                        dgvChoose_by_grid.Columns(search_ds.Tables(0).Columns(iColumnCount).ColumnName.ToString) _
                            .Visible = False
                    End If
                Else
                    dgvChoose_by_grid.Columns.Add(search_ds.Tables(0).Columns(iColumnCount).ColumnName.ToString,
                                                  search_ds.Tables(0).Columns(iColumnCount).ColumnName.ToString)
                End If
                ' These three columns are hidden whatever arlFields_to_show contains.
                If search_ds.Tables(0).Columns(iColumnCount).ColumnName = "record_no" Then
                    dgvChoose_by_grid.Columns("record_no").Visible = False
                End If

                If search_ds.Tables(0).Columns(iColumnCount).ColumnName = "company_id" Then
                    dgvChoose_by_grid.Columns("company_id").Visible = False
                End If

                If search_ds.Tables(0).Columns(iColumnCount).ColumnName = "search_field" Then
                    dgvChoose_by_grid.Columns("search_field").Visible = False
                End If

                iColumnCount += 1
            End While

            ' The column counter is reused for the row loop, so it must be reset here and again
            ' after each row.
            iColumnCount = 0

            While iRow_count < search_ds.Tables(0).Rows.Count
                ' Each row is added empty and then filled through the last row index, by column
                ' name.
                dgvChoose_by_grid.Rows.Add()
                While iColumnCount < search_ds.Tables(0).Columns.Count
                    dgvChoose_by_grid.Rows(dgvChoose_by_grid.Rows.Count - 1) _
                        .Cells(dsSearch.Tables(0).Columns(iColumnCount).ToString) _
                        .Value = IIf(IsDBNull(dsSearch.Tables(0).Rows(iRow_count).Item(iColumnCount).ToString), "",
                                     dsSearch.Tables(0).Rows(iRow_count).Item(iColumnCount).ToString)
                    iColumnCount += 1
                End While
                iColumnCount = 0
                iRow_count += 1
            End While

        Catch ex As Exception
            logg("Errors occurred in frmKeyboard, function load_choose_by_grid. Message : " & ex.Message)
        End Try

        ' Runs even after a logged failure, so a grid that is only partly filled is still laid
        ' out.
        dgvChoose_by_grid.ResumeLayout()

    End Sub

    ''' <summary>
    ''' Marks every row where any cell exactly equals any of the given strings, comparing across all
    ''' columns. For example, {"A12"} marks each row that holds "A12" in any column.
    ''' </summary>
    Private Sub select_values(ByRef selectedValues As ArrayList)

        Try
            dgvChoose_multiple_by_grid.ClearSelection()
            ' determine the number of columns in the DataGridView 
            Dim columnCount As Integer = dgvChoose_multiple_by_grid.ColumnCount
            ' loop through the rows of the DataGridView 
            For Each row As DataGridViewRow In dgvChoose_multiple_by_grid.Rows

                ' loop through the columns in each row 
                For i As Integer = 0 To columnCount - 1
                    ' check if the cell value matches one of the selected values 
                    For Each value As String In selectedValues
                        ' A cell with no value makes ToString throw. The catch then shows and logs
                        ' the message, and rows already marked keep their marks.
                        If value.Equals(row.Cells(i).Value.ToString) Then
                            row.Selected = True
                            row.DefaultCellStyle.BackColor = MARK_COLOR
                        End If
                    Next
                Next
            Next

        Catch ex As Exception
            DebugBox(ex.Message, "Debug message")
            logg("Exception in frmKeyboard - select_values, message: " & ex.Message)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Same column and row building as load_choose_by_grid, reading search_ds and dsSearch rather
    ''' than ds. It then leaves no row selected and no current cell, so the first row is not
    ''' highlighted when the form opens.
    ''' </summary>
    Private Sub load_choose_multiple_by_grid(ByRef ds As DataSet)

        Dim iColumnCount As Integer = 0
        Dim iRow_count As Integer = 0

        Try
            dgvChoose_multiple_by_grid.Rows.Clear()
            dgvChoose_multiple_by_grid.Columns.Clear()

            While iColumnCount < search_ds.Tables(0).Columns.Count
                If Not (IsNothing(arlFields_to_show.Count)) Then
                    If show_field(search_ds.Tables(0).Columns(iColumnCount).ColumnName.ToString, arlFields_to_show) Then
                        dgvChoose_multiple_by_grid.Columns.Add(search_ds.Tables(0).Columns(iColumnCount).ColumnName.ToString,
                                                               search_ds.Tables(0).Columns(iColumnCount).ColumnName.ToString)
                        dgvChoose_multiple_by_grid.Columns(search_ds.Tables(0).Columns(iColumnCount).ColumnName.ToString) _
                            .Visible = True
                    Else
                        dgvChoose_multiple_by_grid.Columns.Add(search_ds.Tables(0).Columns(iColumnCount).ColumnName.ToString,
                                                               search_ds.Tables(0).Columns(iColumnCount).ColumnName.ToString)
                        dgvChoose_multiple_by_grid.Columns(search_ds.Tables(0).Columns(iColumnCount).ColumnName.ToString) _
                            .Visible = False
                    End If
                Else
                    dgvChoose_multiple_by_grid.Columns.Add(search_ds.Tables(0).Columns(iColumnCount).ColumnName.ToString,
                                                           search_ds.Tables(0).Columns(iColumnCount).ColumnName.ToString)
                End If
                If search_ds.Tables(0).Columns(iColumnCount).ColumnName = "record_no" Then
                    dgvChoose_multiple_by_grid.Columns("record_no").Visible = False
                End If

                If search_ds.Tables(0).Columns(iColumnCount).ColumnName = "company_id" Then
                    dgvChoose_multiple_by_grid.Columns("company_id").Visible = False
                End If

                If search_ds.Tables(0).Columns(iColumnCount).ColumnName = "search_field" Then
                    dgvChoose_multiple_by_grid.Columns("search_field").Visible = False
                End If

                iColumnCount += 1
            End While

            iColumnCount = 0

            While iRow_count < search_ds.Tables(0).Rows.Count
                dgvChoose_multiple_by_grid.Rows.Add()
                While iColumnCount < search_ds.Tables(0).Columns.Count
                    dgvChoose_multiple_by_grid.Rows(dgvChoose_multiple_by_grid.Rows.Count - 1) _
                        .Cells(dsSearch.Tables(0).Columns(iColumnCount).ToString) _
                        .Value = IIf(IsDBNull(dsSearch.Tables(0).Rows(iRow_count).Item(iColumnCount).ToString), "",
                                     dsSearch.Tables(0).Rows(iRow_count).Item(iColumnCount).ToString)
                    iColumnCount += 1
                End While
                iColumnCount = 0
                iRow_count += 1
            End While

        Catch ex As Exception
            logg("Errors occurred in frmKeyboard, function load_choose_by_grid. Message : " & ex.Message)
        End Try

        dgvChoose_multiple_by_grid.ResumeLayout()
        dgvChoose_multiple_by_grid.ClearSelection()
        dgvChoose_multiple_by_grid.CurrentCell = Nothing

    End Sub

#End Region

#End Region

#Region "Closing form"

    Private Sub frmKeyboard_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub

#End Region

#Region "Keyboard press"

    ''' <summary>
    ''' Enter anywhere on the form triggers the numeric save, whatever tab is shown.
    ''' </summary>
    Private Sub frmKeyboard_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnNumeric_only_save.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Restores the z-order, so the header picture boxes stay above the tab control.
    ''' </summary>
    Private Sub frmKeyboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.tabpInput.SendToBack()
        Me.picLogga.BringToFront()
        Me.picTop.BringToFront()

    End Sub

#End Region

#Region "Keypress : text"

#Region "General symbols"

    ''' <summary>
    ''' Inserts a space at the caret and ignores any selection. Setting Text moves the caret, so it
    ''' is placed back after the new space. For example, a caret at 3 ends at 4.
    ''' </summary>
    Private Sub button_key_space_Click(sender As Object, e As EventArgs) Handles button_key_space.Click
        Dim istart As Integer = 0
        istart = txtInput_text.SelectionStart
        Me.txtInput_text.Text = txtInput_text.Text.Insert(txtInput_text.SelectionStart, " ")
        txtInput_text.Focus()
        txtInput_text.SelectionStart = istart + 1
        txtInput_text.SelectionLength = 0
    End Sub

    Private Sub btnReturn_Click(sender As Object, e As EventArgs) Handles btnKeyboard_return.Click
        ' Inserts CR LF at the caret. The caret position below is past the end and ends up at the
        ' end of the text, not just after the break.
        Me.txtInput_text.Text = txtInput_text.Text.Insert(txtInput_text.SelectionStart, Chr(13) & Chr(10))
        txtInput_text.Focus()
        Me.txtInput_text.SelectionStart = Me.txtInput_text.Text.Length + 1
    End Sub

    Private Sub txtInput_text_TextChanged(sender As Object, e As EventArgs) Handles txtInput_text.TextChanged

        ' A limit of 0 means no limit. At the limit, the last character is dropped. For example,
        ' with a limit of 10, a 10th character gives length 10 > 9, so it is cut back to 9. The
        ' cut raises TextChanged again, which then finds 9 and stops.
        If Len(txtInput_text.Text) > iMax_lenght_of_text - 1 And iMax_lenght_of_text <> 0 Then
            MsgBox("Maxlängd för text uppnådd.", MsgBoxStyle.Exclamation, "Fensavo")
            Me.txtInput_text.Text = txtInput_text.Text.Substring(0, Len(txtInput_text.Text) - 1)
        End If

    End Sub

#End Region

#Region "Numerical keys"

    Private Sub btnNumeric_only_key_0_Click(sender As Object, e As EventArgs) Handles btnNumeric_only_key_1.Click,
                                                                                      btnNumeric_only_key_2.Click,
                                                                                      btnNumeric_only_key_3.Click,
                                                                                      btnNumeric_only_key_4.Click,
                                                                                      btnNumeric_only_key_5.Click,
                                                                                      btnNumeric_only_key_6.Click,
                                                                                      btnNumeric_only_key_7.Click,
                                                                                      btnNumeric_only_key_8.Click,
                                                                                      btnNumeric_only_key_9.Click,
                                                                                      btnNumeric_only_key_0.Click,
                                                                                      btnNumeric_only_key_dot.Click,
                                                                                      btnNumeric_only_key_minus.Click
        ' Digit and dot buttons append their caption. If any text is selected, the caption
        ' replaces the whole text and not only the selection. For example, a selected preset "25"
        ' followed by 7 gives "7".
        If sender.name <> "btnNumeric_only_key_minus" Then
            If txtNumeric_only_text.SelectionLength = 0 Then
                txtNumeric_only_text.Text = txtNumeric_only_text.Text & sender.text
            Else
                txtNumeric_only_text.Text = sender.text
            End If
        Else
            ' InStr gives 1 only when the text starts with "-". The sign is added once and is
            ' never removed by this button.
            If InStr(txtNumeric_only_text.Text, "-") <> 1 Then
                txtNumeric_only_text.Text = "-" & txtNumeric_only_text.Text
            End If
        End If
    End Sub

    Private Sub btnNumeric_only_save_Click(sender As Object, e As EventArgs) Handles btnNumeric_only_save.Click
        Dim dblNumeric_value As Double = 0

        Try
            ' If the text is not numeric as typed, dots are changed to commas and the text is
            ' checked again, so both "2.5" and "2,5" can pass.
            If Not IsNumeric(txtNumeric_only_text.Text) Then
                txtNumeric_only_text.Text = txtNumeric_only_text.Text.Replace(".", ",")
            End If

            If Not IsNumeric(txtNumeric_only_text.Text) Then
                MsgBox(translation.Tl(1456), MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            Try
                dblNumeric_value = StringToDouble(txtNumeric_only_text.Text)
            Catch ex As Exception
                MsgBox(translation.Tl(1456), MsgBoxStyle.Exclamation)
                Exit Sub
            End Try

            ' A bound of 0 means no bound, so 0 itself cannot be enforced. For example, with min 5
            ' and max 0, 3 is rejected and 1000 is accepted.
            If MinValue <> 0 Or MaxValue <> 0 Then
                If dblNumeric_value < MinValue And MinValue <> 0 Then
                    MsgBox(translation.Tl(1457) & " [" & MinValue.ToString & "].", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If

                If dblNumeric_value > MaxValue And MaxValue <> 0 Then
                    MsgBox(translation.Tl(1458) & " [" & MaxValue.ToString & "].", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
            End If

            ' Result always uses a comma decimal, for example "2.5" becomes "2,5". Close ends
            ' ShowDialog in show_input_form, which then returns Result.
            Result = txtNumeric_only_text.Text.Replace(".", ",")
            Cancelled = False
            Me.Close()

        Catch ex As Exception
            logg("errors occurred in btnNumeric_only_save_Click, message : " & ex.Message)
        End Try

    End Sub

#End Region

#End Region

End Class
