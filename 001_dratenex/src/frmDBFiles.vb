' Lets an administrator maintain either file storage categories or stored files, chosen by
' startup_mode before the form loads. On load the form fills one grid from a web service call,
' removes every tab page except the one for that mode, and hides the tab headers, so the user sees
' a single page. The save, delete, edit and update buttons each branch on the same mode, send SQL
' or file data through objws or objwsAdmin, and on success clear the entry boxes and reload the
' grid. Editing takes two steps: edit copies the focused row into the boxes and locks the ID box,
' then update writes the boxes back and unlocks it.
Imports DevExpress.LookAndFeel
Imports System.IO
Public Class frmDBFiles
    ''' <summary>
    ''' Read by Load and by every button handler, and matched case-insensitively against
    ''' "CATEGORIES" and "FILES". Any other value loads no grid and makes each button handler do
    ''' nothing.
    ''' </summary>
    Private strStartup_mode As String
    ''' <summary>
    ''' Holds whichever grid result was fetched last. Both grid loaders overwrite it, and each grid
    ''' binds to its first table.
    ''' </summary>
    Private dsGrid As New DataSet
    ''' <summary>
    ''' Used by save_new_file. update_files creates its own local instance instead.
    ''' </summary>
    Private fh As New File_Manager("")
    ''' <summary>
    ''' Row chosen by edit_files. update_files prefers it over the focused row, so moving focus in
    ''' the grid between edit and update still updates the row that was loaded into the boxes.
    ''' clear_dbfiles_files_form resets it to Nothing.
    ''' </summary>
    Private dtrEdited_file As DataRow


    ''' <summary>
    ''' Must be set before the form is shown, because Load picks the grid, the tab page and the
    ''' header text from it.
    ''' </summary>
    Public Property startup_mode As String
        Get
            Return strStartup_mode
        End Get
        Set(ByVal value As String)
            strStartup_mode = value
        End Set
    End Property

    Private Sub frmDBFiles_Load(sender As Object,
                                e As EventArgs) Handles MyBase.Load

        Try
            ' An empty skin name keeps the current look and feel.
            If Not String.IsNullOrEmpty(usFensavo.skin) Then
                UserLookAndFeel.Default.SetSkinStyle(usFensavo.skin)
            End If

            ' Translation runs before the mode switch and reads startup_mode itself to choose the
            ' header text.
            translate_form_DBFiles()

            ' Each mode loads its own grid and keeps only its own tab page. For FILES the category
            ' combobox is filled first, so edit_files can select a row's category in it.
            Select Case UCase(startup_mode)
                Case "CATEGORIES"

                    init_DBFiles_category_grid()
                    hide_all_tabpages_except_this(tabcDBFiles, tabcDBFiles.TabPages.Item("tabpDBFile_categories"))
                Case "FILES"
                    load_DB_file_category_combobox(cbxDBFiles_category)
                    init_DBFiles_files_grid()
                    hide_all_tabpages_except_this(tabcDBFiles, tabcDBFiles.TabPages.Item("tabpDBFile_files"))
            End Select

            ' Flat-button appearance with a fixed 0 x 1 item size collapses the tab strip, and the
            ' kept page's caption is blanked, so the single remaining page looks like a plain
            ' panel.
            tabcDBFiles.Appearance = TabAppearance.FlatButtons
            tabcDBFiles.TabPages(0).Text = ""
            tabcDBFiles.ItemSize = New System.Drawing.Size(0, 1)
            tabcDBFiles.SizeMode = TabSizeMode.Fixed
        Catch ex As Exception
            logg("Errors occurred in frmDBFiles_Load, message : " + ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Fetches the categories for the current company and binds them. The grid is unbound first, so
    ''' a failed or invalid result leaves it empty instead of showing stale rows. record_no and
    ''' company_id stay in the bound table but are hidden.
    ''' </summary>
    Private Sub init_DBFiles_category_grid()

        Try
            dsGrid = objws.fensavo_get_file_categories(StrCompany_id,
                                                        StrCompany_key)

            gcDBFiles_categories.DataSource = Nothing

            If ds_is_valid(dsGrid) Then
                gcDBFiles_categories.DataSource = dsGrid.Tables(0)
                gvDBFiles_categories.BestFitColumns()
                gvDBFiles_categories.Columns("record_no").Visible = False
                gvDBFiles_categories.Columns("company_id").Visible = False
                gvDBFiles_categories.Columns("category").Caption = tlFensavo.Tl(19)
                gvDBFiles_categories.Columns("category_id").Caption = tlFensavo.Tl(4803)
            End If

        Catch ex As Exception
            logg("Errors occurred in init_DBFiles_category_grid, message : " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the stored files for the company and unbinds the grid on an invalid result. Hidden
    ''' columns such as record_no and data remain in each row, and delete_file and update_files read
    ''' them through GetFocusedDataRow.
    ''' </summary>
    Private Sub init_DBFiles_files_grid()

        Try
            dsGrid = objwsAdmin.fensavo_get_file_storage_files_by_category(StrCompany_id,
                                                                             StrCompany_key,
                                                                             -1)

            If ds_is_valid(dsGrid) Then
                gcDBFiles_files.DataSource = dsGrid.Tables(0)
                gvDBFiles_files.BestFitColumns()
                gvDBFiles_files.Columns("record_no").Visible = False
                gvDBFiles_files.Columns("company_id").Visible = False
                gvDBFiles_files.Columns("data").Visible = False

                gvDBFiles_files.Columns("hash").Visible = False
                gvDBFiles_files.Columns("file_extension").Visible = False
                gvDBFiles_files.Columns("real_name").Visible = False
                gvDBFiles_files.Columns("subcategory").Visible = False
                gvDBFiles_files.Columns("last_changed").Visible = False
                gvDBFiles_files.Columns("name").Caption = tlFensavo.Tl(149)
                gvDBFiles_files.Columns("path").Caption = tlFensavo.Tl(877)
                gvDBFiles_files.Columns("category").Caption = tlFensavo.Tl(332)
                gvDBFiles_files.Columns("file_collection_ID").Caption = tlFensavo.Tl(3031)
            Else
                gcDBFiles_files.DataSource = Nothing
            End If

        Catch ex As Exception
            logg("Errors occurred in init_DBFiles_files_grid, message : " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the captions for both modes' controls regardless of mode. Only the header depends on
    ''' startup_mode, and the window title copies it, so an unknown mode leaves the header's
    ''' designer text.
    ''' </summary>
    Private Sub translate_form_DBFiles()

        Try
            If UCase(startup_mode) = "CATEGORIES" Then lblDBFiles_header.Text = tlFensavo.Tl(3000)
            If UCase(startup_mode) = "FILES" Then lblDBFiles_header.Text = tlFensavo.Tl(3001)
            Me.Text = lblDBFiles_header.Text

            lblDBFiles_ID.Text = tlFensavo.Tl(3031)
            btnDBFiles_update.Text = tlFensavo.Tl(169)
            btnDBFiles_edit.Text = tlFensavo.Tl(506)
            btnDBFiles_delete.Text = tlFensavo.Tl(281)
            btnDBFiles_save_new.Text = tlFensavo.Tl(515)
            btnDBFiles_cancel.Text = tlFensavo.Tl(484)
            lblDBFile_category_id.Text = tlFensavo.Tl(4803)
            lblDBFile_category_description.Text = tlFensavo.Tl(19)
            lblDBFiles_name.Text = tlFensavo.Tl(149)
            lblDBFiles_full_path.Text = tlFensavo.Tl(877)
            lblDBFiles_category.Text = tlFensavo.Tl(332)
            lblSynch_files_to_application.Text = tlFensavo.Tl(5177)

        Catch ex As Exception
            logg("Errors occurred in translate_form_DBFiles, message : " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Removes each page whose Name differs from tabPg's, so pages are matched by name rather than
    ''' by reference. If tabPg is Nothing, reading its Name throws and the exception is logged.
    ''' </summary>
    Private Sub hide_all_tabpages_except_this(ByRef tabCtrl As TabControl,
                                              ByRef tabPg As TabPage)
        Try
            For Each pge As TabPage In tabCtrl.TabPages
                If pge.Name <> tabPg.Name Then
                    tabCtrl.TabPages.Remove(pge)
                End If
            Next

        Catch ex As Exception
            logg("Errors occurred in hide_all_tabpages_except_this, message : " + ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Branches on the mode. Exceptions are swallowed here, but each called routine logs its own.
    ''' </summary>
    Private Sub btnDBFiles_save_new_Click(sender As Object,
                                          e As EventArgs) Handles btnDBFiles_save_new.Click

        Try
            Select Case UCase(strStartup_mode)
                Case "CATEGORIES"
                    save_new_category()
                Case "FILES"
                    save_new_file()
            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Validates the input, then inserts one row for the current company through
    ''' objws.dratenex_sysadm_3_0, which answers with a status string. Single quotes in the typed
    ''' text are doubled, so a description like Bob's files stays one SQL literal, 'Bob''s files'.
    ''' </summary>
    Private Sub save_new_category()
        Try
            Dim strSQL As String
            Dim strMsg As String = validate_category()
            If strMsg = "" Then

                strSQL = "insert into object_file_storage_category (company_id, category, category_id)"
                strSQL = strSQL + "Select '" + StrCompany_id + "', '" + Replace(txtDBFile_category_description.Text, "'", "''") + "', '" + Replace(txtDBFile_category_id.Text, "'", "''") + "'"
                strMsg = objws.dratenex_sysadm_3_0(StrCompany_id,
                                                                     StrCompany_key,
                                                                     usFensavo.Username,
                                                                     strSQL)
                ' "OK" in any letter case means success. SQLError:2627 and SQLError:2601 are SQL
                ' Server duplicate-key errors, so reusing an existing category ID gets its own
                ' message. Any other reply gets a general failure message, and the boxes keep
                ' their text for correction.
                If UCase(strMsg) <> "OK" Then
                    If strMsg = "SQLError:2627" Or
                       strMsg = "SQLError:2601" Then
                        MsgBox(tlFensavo.Tl(2548) + vbCrLf + tlFensavo.Tl(318), vbExclamation, "Fensavo - Admin")
                    Else
                        MsgBox(tlFensavo.Tl(1172) + vbCrLf + tlFensavo.Tl(318), vbExclamation, "Fensavo - Admin")
                    End If
                Else

                    ' Clearing before reloading leaves the form ready for the next entry, and the
                    ' reload shows the new row.
                    clear_category_form()
                    init_DBFiles_category_grid()
                End If
            Else
                MsgBox(strMsg, vbExclamation, "Fensavo - eTouch")
            End If

        Catch ex As Exception
            logg("Errors occurred in frmDBFiles.vb, save_new_category, message : " + ex.Message)
        End Try
    End Sub

    Private Sub clear_category_form()
        Try
            txtDBFile_category_id.Text = ""
            txtDBFile_category_description.Text = ""

        Catch ex As Exception
            logg("Errors occurred in frmDBFiles.vb, clear_category_form, message : " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets every file entry box and forgets the edited row. SelectedIndex is set to -1 after
    ''' blanking the text so that no combobox item stays selected.
    ''' </summary>
    Private Sub clear_dbfiles_files_form()
        Try
            txtDBFiles_name.Text = ""
            txtDBFiles_full_path.Text = ""
            cbxDBFiles_category.Text = ""
            cbxDBFiles_category.SelectedIndex = -1
            txtDBFiles_ID.Text = ""
            cbxSynch_files_to_application.Checked = False
            dtrEdited_file = Nothing
        Catch ex As Exception
            logg("Errors occured in clear_dbfiles_files_form, message : " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns "" when the input is valid, otherwise the message for the first failed check. The ID
    ''' is tested with IsNumeric, so "12" passes while "12a" or an empty box fails. The description
    ''' fails only if it is blank after trimming.
    ''' </summary>
    Private Function validate_category() As String
        Dim strMsg As String = ""

        Try
            If IsNumeric(txtDBFile_category_id.Text) = False Then
                strMsg = tlFensavo.Tl(4803) + " " + tlFensavo.Tl(1352)
                Return strMsg
            End If

            If Len(Trim(txtDBFile_category_description.Text)) = 0 Then
                strMsg = tlFensavo.Tl(19) + " " + tlFensavo.Tl(1350)
                Return strMsg
            End If

        Catch ex As Exception
            logg("Errors occurred in validate_category, message : " + ex.Message)
        End Try

        Return strMsg
    End Function

    ''' <summary>
    ''' Stores a new file through the field fh. A nonzero return from save_generic_file_to_database
    ''' counts as failure: it shows a message and leaves the boxes filled for another try. Zero
    ''' clears the boxes and reloads the grid.
    ''' </summary>
    Private Sub save_new_file()
        Dim strMsg As String = ""
        Try
            strMsg = verify_file_info()
            If strMsg = "" Then


                ' The category argument is element 0 of divide applied to the combobox text, the
                ' same expression verify_file_info checked for blankness.
                If fh.save_generic_file_to_database(txtDBFiles_name.Text,
                                                  txtDBFiles_ID.Text,
                                                  cbxSynch_files_to_application.Checked,
                                                  txtDBFiles_full_path.Text,
                                                  divide(cbxDBFiles_category.Text, ":")(0)) <> 0 Then
                    MsgBox(tlFensavo.Tl(3006) + ", " + LCase(tlFensavo.Tl(2422)) + "." + vbCrLf +
                           tlFensavo.Tl(3007) + ".",
                           vbExclamation,
                           "Fensavo - Admin")

                    Exit Sub
                End If

                clear_dbfiles_files_form()
                init_DBFiles_files_grid()
            Else
                MsgBox(strMsg, vbExclamation, "Fensavo - eTouch")
            End If

        Catch ex As Exception
            logg("Errors occurred in frmDBFiles, save_new_file, message : " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Checks in order for a numeric ID, a nonblank name, a nonblank path and a nonblank category
    ''' part, and returns the message for the first failure. strMsg starts unassigned, so a fully
    ''' valid entry returns Nothing. Callers compare the result with "", and VB string equality
    ''' treats Nothing as equal to "", which is how success is detected.
    ''' </summary>
    Private Function verify_file_info() As String
        Dim strMsg As String
        Try
            If Not IsNumeric(txtDBFiles_ID.Text) Then
                strMsg = tlFensavo.Tl(3032)
                Return strMsg
            End If

            If Trim(txtDBFiles_name.Text) = "" Then
                strMsg = tlFensavo.Tl(3033)
                Return strMsg
            End If

            If Trim(txtDBFiles_full_path.Text) = "" Then
                strMsg = tlFensavo.Tl(3034)
                Return strMsg
            End If

            If Trim(divide(cbxDBFiles_category.Text, ":")(0)) = "" Then
                strMsg = tlFensavo.Tl(3035)
                Return strMsg
            End If

        Catch ex As Exception

        End Try

        Return strMsg
    End Function

    Private Sub btnDBFiles_delete_Click(sender As Object,
                                        e As EventArgs) Handles btnDBFiles_delete.Click

        Try
            Select Case UCase(strStartup_mode)
                Case "CATEGORIES"
                    delete_category()
                Case "FILES"
                    delete_file()
            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Requires a focused row and asks for Yes/No confirmation naming the category before deleting
    ''' in two steps.
    ''' </summary>
    Private Sub delete_category()
        Try
            Dim dtr As DataRow
            dtr = gvDBFiles_categories.GetFocusedDataRow()

            If IsNothing(dtr) Then
                MsgBox(tlFensavo.Tl(4782) + " " + tlFensavo.Tl(1596), vbExclamation, "Fensavo - Admin")
                Exit Sub
            End If

            If MsgBox(tlFensavo.Tl(3002) + " [" & dtr("category") & "] " & tlFensavo.Tl(3003) & ". " & vbCrLf & tlFensavo.Tl(3004),
                         vbCritical + vbYesNo + vbQuestion,
                         "Fensavo - Admin"
                         ) = vbYes Then

                Dim strSQL As String
                Dim strMsg As String

                If Not IsNothing(dtr) Then
                    ' Stored files whose category column equals this category_id are deleted
                    ' first. The category row is deleted only if that reply was exactly "OK", so a
                    ' failed first delete never removes the category.
                    strSQL = "delete from object_fensavo_file_storage where company_id = '" + StrCompany_id + "' and category = '" & Replace(dtr("category_id").ToString(), "'", "''") & "'"
                    strMsg = objws.dratenex_sysadm_3_0(StrCompany_id,
                                                         StrCompany_key,
                                                         usFensavo.Username,
                                                         strSQL)
                    If strMsg = "OK" Then
                        strSQL = "delete from object_file_storage_category where company_id = '" + StrCompany_id + "' and category_id = '" & Replace(dtr("category_id").ToString(), "'", "''") & "'" & vbCrLf
                        strMsg = objws.dratenex_sysadm_3_0(StrCompany_id,
                                                         StrCompany_key,
                                                         usFensavo.Username,
                                                         strSQL)
                    End If
                    ' strMsg holds the reply to the last statement sent, so this one check covers
                    ' a failure in either step.
                    If UCase(strMsg) <> "OK" Then
                        MsgBox(tlFensavo.Tl(1172) + vbCrLf + tlFensavo.Tl(2555), vbExclamation, "Fensavo - Admin")

                    Else
                        clear_category_form()
                        init_DBFiles_category_grid()
                    End If
                Else
                    MsgBox(tlFensavo.Tl(4782) + " " + tlFensavo.Tl(1596), vbExclamation, "Fensavo - Admin")

                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in frmDBFiles.vb, btnDBFiles_delete, message : " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the focused file row without a confirmation prompt. record_no goes through CLng and
    ''' is written as a bare number, so 42 gives "record_no = 42". Any reply other than "OK" leaves
    ''' the grid unchanged.
    ''' </summary>
    Private Sub delete_file()
        Try
            Dim dtr As DataRow
            dtr = gvDBFiles_files.GetFocusedDataRow()
            If Not IsNothing(dtr) Then
                Dim strSQL As String
                strSQL = "delete from object_fensavo_file_storage where company_id = '" + StrCompany_id + "' and record_no = " & CLng(dtr("record_no")).ToString()
                If objws.dratenex_sysadm_3_0(StrCompany_id,
                                                     StrCompany_key,
                                                     usFensavo.Username,
                                                     strSQL) <> "OK" Then
                    MsgBox(tlFensavo.Tl(1172) + vbCrLf + tlFensavo.Tl(2555), vbExclamation, "Fensavo - Admin")
                    Exit Sub
                End If

                clear_dbfiles_files_form()
                init_DBFiles_files_grid()
            Else
                MsgBox(tlFensavo.Tl(4782) + " " + tlFensavo.Tl(1596), vbExclamation, "Fensavo - Admin")
            End If

        Catch ex As Exception
            logg("Errors occurred in frmDBFiles.vb, delete_file, message : " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Edit only loads the focused row into the boxes; nothing is written until update is pressed.
    ''' </summary>
    Private Sub btnDBFiles_edit_Click(sender As Object,
                                      e As EventArgs) Handles btnDBFiles_edit.Click
        Try
            Select Case UCase(strStartup_mode)
                Case "CATEGORIES"
                    edit_category()
                Case "FILES"
                    edit_files()
            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies the focused category into the boxes and locks the ID box, because update_categories
    ''' uses that ID as the key in its WHERE clause. With no focused row the boxes stay empty but
    ''' the ID box is still locked. Exceptions here are swallowed without logging.
    ''' </summary>
    Private Sub edit_category()
        Try

            clear_category_form()

            Dim dtr As DataRow

            dtr = gvDBFiles_categories.GetFocusedDataRow()

            If Not IsNothing(dtr) Then
                txtDBFile_category_id.Text = dtr("category_id")
                txtDBFile_category_description.Text = dtr("category")
            End If

            txtDBFile_category_id.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The ID box is locked for the edit. The form is cleared before the row is stored because
    ''' clearing sets dtrEdited_file to Nothing, so reversing these steps would lose the edited row.
    ''' </summary>
    Private Sub edit_files()
        Try
            Dim dtr As DataRow
            txtDBFiles_ID.Enabled = False

            clear_dbfiles_files_form()

            dtr = gvDBFiles_files.GetFocusedDataRow()

            If Not IsNothing(dtr) Then
                dtrEdited_file = dtr
                txtDBFiles_name.Text = dtr("name")
                txtDBFiles_full_path.Text = dtr("path")
                select_value_in_combobox(cbxDBFiles_category, dtr("category"))
                txtDBFiles_ID.Text = dtr("file_collection_ID")
                ' A DBNull sync flag shows as unchecked; any other value is converted to the
                ' checkbox state.
                cbxSynch_files_to_application.Checked = IIf(IsDBNull(dtr("sync_files_to_applications")), False, dtr("sync_files_to_applications"))

            End If
        Catch ex As Exception
            logg("Errors occurred in edit_files, message : " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the other button handlers, this one logs its exceptions.
    ''' </summary>
    Private Sub btnDBFiles_update_Click(sender As Object,
                                        e As EventArgs) Handles btnDBFiles_update.Click
        Try
            Select Case UCase(strStartup_mode)
                Case "CATEGORIES"
                    update_categories()
                Case "FILES"
                    update_files()
            End Select
        Catch ex As Exception
            logg("Errors occurred in btnDBFiles_update_Click, message : " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Updates the description of the category whose ID is in the locked ID box, for the current
    ''' company only. Whatever the outcome, including an exception, the ID box is unlocked again so
    ''' a new category can be typed.
    ''' </summary>
    Private Sub update_categories()
        Try
            Dim strSQL As String
            strSQL = "update object_file_storage_category set category = '" + Replace(txtDBFile_category_description.Text, "'", "''") + "' where category_id = '" + Replace(txtDBFile_category_id.Text, "'", "''") + "' and company_id = '" + StrCompany_id + "'"

            If objws.dratenex_sysadm_3_0(StrCompany_id,
                                            StrCompany_key,
                                            usFensavo.Username,
                                            strSQL) <> "OK" Then
                MsgBox(tlFensavo.Tl(1172) + vbCrLf + tlFensavo.Tl(3005), vbExclamation, "Fensavo - Admin")
            Else
                clear_category_form()
                init_DBFiles_category_grid()
            End If

            txtDBFile_category_id.Enabled = True

        Catch ex As Exception
            logg("Errors occurred in update_categories, message : " + ex.Message)
            MsgBox(tlFensavo.Tl(1172) + vbCrLf + tlFensavo.Tl(3005), vbExclamation, "Fensavo - Admin")
            txtDBFile_category_id.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Re-reads the file from the path in the box, so an update replaces the stored content with
    ''' the file's current bytes. The ID box is unlocked at once, even if validation then fails.
    ''' </summary>
    Private Sub update_files()
        Dim strMsg As String = ""
        Dim fh As New File_Manager("")
        Try

            txtDBFiles_ID.Enabled = True

            strMsg = verify_file_info()

            If strMsg = "" Then
                ' Nothing from load_generic_file_from_disk means the file could not be read, and
                ' the update stops with a message.
                Dim FileData = fh.load_generic_file_from_disk(txtDBFiles_full_path.Text)

                If FileData Is Nothing Then
                    MsgBox(tlFensavo.Tl(5760),
                                    vbExclamation,
                                    "Fensavo - Admin")
                Else
                    Dim dtr As DataRow
                    dtr = dtrEdited_file
                    ' The row stored by edit_files takes priority. The focused row is used only if
                    ' no edit was started, and with neither row the update stops.
                    If IsNothing(dtr) Then dtr = gvDBFiles_files.GetFocusedDataRow()
                    If IsNothing(dtr) Then
                        MsgBox(tlFensavo.Tl(3027),
                               vbExclamation,
                               "Fensavo - Admin")
                        Exit Sub
                    End If

                    Dim file_id As Integer = dtr("record_no")
                    Dim file_full_path As String = txtDBFiles_full_path.Text
                    Dim file_part As String = file_full_path.Substring(file_full_path.IndexOf(".") + 1, Len(file_full_path) - (file_full_path.IndexOf(".") + 1))
                    ' The hash sent with the content is computed from the same bytes:
                    ' CalculateHash's result turned into a string by ByteArrayToString.
                    Dim hash As String = ByteArrayToString(CalculateHash(FileData))
                    ' The stored row is identified by its record_no. Any reply other than "OK"
                    ' shows a failure message and keeps the boxes filled.
                    strMsg = objwsAdmin.fensavo_update_generic_file_to_db_16_1_108(StrCompany_id,
                                                                                    StrCompany_key,
                                                                                    txtDBFiles_name.Text,
                                                                                    hash,
                                                                                    FileData,
                                                                                    txtDBFiles_full_path.Text,
                                                                                    divide(cbxDBFiles_category.Text, ":")(0),
                                                                                    dtr("record_no"),
                                                                                    cbxSynch_files_to_application.Checked)

                    If strMsg <> "OK" Then
                        MsgBox(tlFensavo.Tl(1172) + vbCrLf + tlFensavo.Tl(3005),
                           vbExclamation,
                           "Fensavo - Admin")
                        Exit Sub
                    End If

                    clear_dbfiles_files_form()
                    init_DBFiles_files_grid()
                End If

            Else
                MsgBox(strMsg,
                       vbExclamation,
                       "Fensavo - Admin")
            End If
        Catch ex As Exception
            logg("Errors occurred in frmDBFiles, message : " + ex.Message)
        End Try
    End Sub

    Private Sub btnDBFiles_cancel_Click(sender As Object,
                                        e As EventArgs) Handles btnDBFiles_cancel.Click
        ' Disposing closes the form and discards any unsaved entries.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The dialog result is not checked. A cancelled dialog leaves FileName empty, so the path box
    ''' changes only when a file was picked. The dialog is disposed in Finally on every path.
    ''' </summary>
    Private Sub btnDBFiles_file_dialogue_Click(sender As Object,
                                               e As EventArgs) Handles btnDBFiles_file_dialogue.Click
        Dim dlg As New OpenFileDialog

        Try
            dlg.ShowDialog()

            If Len(Trim(dlg.FileName)) > 0 Then
                txtDBFiles_full_path.Text = dlg.FileName
            End If

        Catch ex As Exception
            logg("Errors occurred in btnDBFiles_file_dialogue_Click, message : " + ex.Message)
        Finally
            dlg.Dispose()
        End Try
    End Sub

End Class
