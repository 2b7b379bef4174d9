''' <summary>
''' Windows form for maintaining palette types and palette store locations, and for viewing a
''' palette list, each on its own tab of tabAdmin_fensavo_ex. Each list comes from the objws web
''' service as a DataSet whose first table is bound to a grid. Edit copies the current grid row into
''' the text boxes and keeps its record_no in intRecord_no, and the update SQL later uses that value
''' in its WHERE clause. Save, update and delete build SQL text and send it through
''' objws.fensavo_ex_sysadm, which should answer "OK"; after that the text boxes are cleared and the
''' grid is reloaded. Each web service call first replaces objws with webservicelocal_proxy() when
''' BolProxy is True.
''' </summary>
Public Class frmAdmin_fensavo_ex
    Private intDatagrid_row As Integer = -1
    ''' <summary>
    ''' Record number of the grid row picked with Edit or Delete, shared by the palette type and
    ''' store location tabs. Every load resets it to -1. An update therefore carries the record_no
    ''' of the last row picked with Edit since the last load, or -1 if Edit was not used in between.
    ''' </summary>
    Private intRecord_no As Integer = -1

    ''' <summary>
    ''' Sets every menu item, label and button caption from tlFensavo.Tl by number. The p1, p2, p3
    ''' and RFID captions are fixed text. One exception stops all later captions and is only logged.
    ''' </summary>
    Private Sub translate_form_fensavo_ex_admin()
        Try
            tsmiFile.Text = tlFensavo.Tl(424)
            tsmiFile_exit.Text = tlFensavo.Tl(428)
            tsmiBasic_data.Text = tlFensavo.Tl(224)
            tsmiBasic_palette_store_locations.Text = tlFensavo.Tl(1060)
            tsmiBasic_palette_types.Text = tlFensavo.Tl(1061)
            lblPalette_type_head.Text = tlFensavo.Tl(1059)
            lblPalette_type_id.Text = tlFensavo.Tl(903)
            lblPalette_type_description.Text = tlFensavo.Tl(19)
            lblPalette_type_note.Text = tlFensavo.Tl(115)
            btnPalette_type_cancel.Text = tlFensavo.Tl(484)
            btnPalette_type_delete.Text = tlFensavo.Tl(281)
            btnPalette_type_edit.Text = tlFensavo.Tl(506)
            btnPalette_type_save.Text = tlFensavo.Tl(707)
            btnPalette_type_update.Text = tlFensavo.Tl(169)

            ' Joins two texts with a space, so this heading is built from two entries instead of
            ' one.
            lblPalette_store_locations_head.Text = tlFensavo.Tl(494) & " " & tlFensavo.Tl(1060)
            lblPalette_store_locations_location.Text = tlFensavo.Tl(573)
            lblPalette_store_locations_p1.Text = "p1"
            lblPalette_store_locations_p2.Text = "p2"
            lblPalette_store_locations_p3.Text = "p3"
            lblPalette_store_locations_RFID.Text = "RFID"
            lblPalette_store_locations_status.Text = tlFensavo.Tl(32)

            btnPalette_store_locations_cancel.Text = tlFensavo.Tl(484)
            btnPalette_store_locations_delete.Text = tlFensavo.Tl(281)
            btnPalette_store_locations_edit.Text = tlFensavo.Tl(506)
            btnPalette_store_locations_save.Text = tlFensavo.Tl(707)
            btnPalette_store_locations_update.Text = tlFensavo.Tl(169)

        Catch ex As Exception
            logg("Error translate_form_fensavo_ex_admin(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Captions are set before the form is shown. Each SendToBack moves its control to the bottom
    ''' of the z-order, so the last call ends lowest: the tab control sits under picBackground,
    ''' which sits under picLogga. The welcome tab is selected first.
    ''' </summary>
    Private Sub frmAdmin_fensavo_ex_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        translate_form_fensavo_ex_admin()
        picLogga.SendToBack()
        picBackground.SendToBack()
        tabAdmin_fensavo_ex.SendToBack()
        tabAdmin_fensavo_ex.SelectTab(tabpWelcome)
    End Sub
    ''' <summary>
    ''' Fills dgvPalette_type from the service. A Nothing DataSet leaves the grid and intRecord_no
    ''' as they were.
    ''' </summary>
    Private Sub load_palette_types()
        Try
            ' The proxy object is rebuilt before each call instead of once, so the current
            ' BolProxy value decides each time.
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If

            Dim ds As DataSet = objws.fensavo_get_palette_types_2_5(StrCompany_id, StrCompany_key)

            If Not IsNothing(ds) Then
                ' Columns are looked up by name after binding. If the returned table lacks one of
                ' these names, the lookup yields Nothing, the property access throws, and the
                ' catch below only logs it. Any later header settings are then skipped.
                dgvPalette_type.DataSource = ds.Tables(0)

                dgvPalette_type.Columns("record_no").Visible = False
                dgvPalette_type.Columns("company_id").Visible = False

                dgvPalette_type.Columns("type_id").HeaderText = tlFensavo.Tl(903)
                dgvPalette_type.Columns("description").HeaderText = tlFensavo.Tl(19)
                dgvPalette_type.Columns("note").HeaderText = tlFensavo.Tl(115)

                ' Clearing the current cell leaves CurrentRow as Nothing, so Edit and Delete show
                ' the no-row message until the user clicks a row. Without this the grid would mark
                ' its first row as current right after binding.
                dgvPalette_type.CurrentCell = Nothing
                btnPalette_type_cancel.Focus()
                ' The reset means an update right after a reload does not reuse a record number
                ' from the old grid contents.
                intRecord_no = -1
            End If

        Catch ex As Exception
            logg("Error fensavo_ex_admin, load_palette_types, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Clears the three palette type text boxes. It is called after every save, update or delete,
    ''' and when the tab is opened from the menu.
    ''' </summary>
    Private Sub empty_palette_types()
        txtPalette_type_description.Text = ""
        txtPalette_type_id.Text = ""
        txtPalette_type_note.Text = ""
    End Sub
    ''' <summary>
    ''' Writes one palette type. True builds an INSERT tagged with StrCompany_id. False builds an
    ''' UPDATE of the row whose record_no equals intRecord_no. Any reply other than "OK" is handed
    ''' to error_number, and no exception is raised here for it.
    ''' </summary>
    Private Sub save_palette_types(create_new As Boolean)
        Dim sql As String = ""
        Dim result As String = ""

        Try
            ' Each single quote is doubled so the value can sit inside a quoted SQL literal. For
            ' example, Box 'A' becomes Box ''A''.
            Dim type_id As String = txtPalette_type_id.Text.Replace("'", "''")
            Dim description As String = txtPalette_type_description.Text.Replace("'", "''")
            Dim note As String = txtPalette_type_note.Text.Replace("'", "''")

            'Insert
            If create_new = True Then
                sql = "insert into fensavo_ex_palette_type (company_id, type_id, description, note) values ('" & StrCompany_id & "', '" & type_id & "', '" & description & "', '" & note & "')"
            Else
                'Update 
                sql = "update fensavo_ex_palette_type SET type_id = '" & type_id & "', description = '" & description & "', note = '" & note & "' WHERE record_no = " & intRecord_no
            End If

            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If

            ' The statement runs under the company id and key and the logged-in user name from
            ' frmClient.usClient.
            result = objws.fensavo_ex_sysadm(StrCompany_id, StrCompany_key, frmClient.usClient.Username, sql)

            If result <> "OK" Then
                error_number(result)
            End If

        Catch ex As Exception
            logg("Error fensavo_ex_admin, save_palette_types, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(1061))
            ' The exception is rethrown after logging and the message. The calling click handler
            ' then skips clearing and reloading, so the typed values stay in the boxes.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Both description and type id must be non-empty before an update. VB's And evaluates both
    ''' sides, which is harmless here because both are plain text comparisons.
    ''' </summary>
    Private Sub btnPalette_type_update_Click(sender As Object, e As EventArgs) Handles btnPalette_type_update.Click
        Try
            If txtPalette_type_description.Text <> "" And txtPalette_type_id.Text <> "" Then
                save_palette_types(False)
                empty_palette_types()
                load_palette_types()
            Else
                'Saknas data nedan, 
                MsgBox(tlFensavo.Tl(1062), MsgBoxStyle.OkOnly, tlFensavo.Tl(1061))
            End If
        Catch ex As Exception
            logg("Error fensavo_ex_admin, btnPalette_type_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Copies the current row into the text boxes and stores its record_no for a later Update.
    ''' DBNull cells become empty text, because DBNull cannot be shown as text directly.
    ''' </summary>
    Private Sub btnPalette_type_edit_Click(sender As Object, e As EventArgs) Handles btnPalette_type_edit.Click
        Dim row As DataGridViewRow = dgvPalette_type.CurrentRow
        Try
            'Check so that a row is selected
            If IsNothing(row) Then
                'No row selected
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(1061)) 'No row selected! Palette types
            Else
                If IsDBNull(row.Cells("type_id").Value) = False Then txtPalette_type_id.Text = row.Cells("type_id").Value Else txtPalette_type_id.Text = ""
                If IsDBNull(row.Cells("description").Value) = False Then txtPalette_type_description.Text = row.Cells("description").Value Else txtPalette_type_description.Text = ""
                If IsDBNull(row.Cells("note").Value) = False Then txtPalette_type_note.Text = row.Cells("note").Value Else txtPalette_type_note.Text = ""
                ' The cell value is converted implicitly to Integer. This record number is what
                ' btnPalette_type_update_Click later updates.
                intRecord_no = row.Cells("record_no").Value
                ' Clearing the current cell forces a fresh row click before the next Edit or
                ' Delete.
                dgvPalette_type.CurrentCell = Nothing
            End If
        Catch ex As Exception
            logg("Error fensavo_ex_admin, btnPalette_type_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the current row after an OK/Cancel confirmation. The DELETE is limited to both
    ''' StrCompany_id and the row's record_no.
    ''' </summary>
    Private Sub btnPalette_type_delete_Click(sender As Object, e As EventArgs) Handles btnPalette_type_delete.Click
        Dim row As DataGridViewRow = dgvPalette_type.CurrentRow
        Dim sql As String = ""
        Dim result As String = ""

        Try
            'Check so that a row is selected
            If IsNothing(row) Then
                'No row selected
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(1061)) 'No row selected! Palette types
                Exit Sub
            End If

            ' intRecord_no is overwritten even if the user then cancels. The reload below resets
            ' it to -1 anyway.
            intRecord_no = row.Cells("record_no").Value

            ' Only OK sends the DELETE. On Cancel the code still falls through to clear the boxes
            ' and reload.
            If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(1061)) = MsgBoxResult.Ok Then
                'Delete record
                sql = "delete from fensavo_ex_palette_type where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no

                If BolProxy = True Then
                    objws = webservicelocal_proxy()
                End If

                ' A reply other than "OK" only shows a message here and is not passed to
                ' error_number as the save path does.
                result = objws.fensavo_ex_sysadm(StrCompany_id, StrCompany_key, frmClient.usClient.Username, sql)
                If result <> "OK" Then
                    MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(1061)) 'Something went wrong, please try again later or contact your system administrator! Palette types
                End If
            End If

            ' This runs after a confirmed delete, a cancelled one, or a failed one, so the grid
            ' always reflects the server state afterwards.
            empty_palette_types()
            load_palette_types()

        Catch ex As Exception
            logg("Error fensavo_ex_admin, btnPalette_type_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Same checks as update, but inserts a new row. intRecord_no plays no part in an insert.
    ''' </summary>
    Private Sub btnPalette_type_save_Click(sender As Object, e As EventArgs) Handles btnPalette_type_save.Click
        Try
            If txtPalette_type_description.Text <> "" And txtPalette_type_id.Text <> "" Then
                save_palette_types(True)
                empty_palette_types()
                load_palette_types()
            Else
                'Saknas data nedan, 
                MsgBox(tlFensavo.Tl(1062), MsgBoxStyle.OkOnly, tlFensavo.Tl(1061))
            End If
        Catch ex As Exception
            logg("Error fensavo_ex_admin, btnPalette_type_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnPalette_type_cancel_Click(sender As Object, e As EventArgs) Handles btnPalette_type_cancel.Click
        tabAdmin_fensavo_ex.SelectTab(tabpWelcome)
    End Sub

    ''' <summary>
    ''' Opening the tab from the menu clears the boxes and reloads the grid, which also resets
    ''' intRecord_no to -1. Any record number left from the other tab cannot carry over.
    ''' </summary>
    Private Sub tsmiBasic_palette_types_Click(sender As Object, e As EventArgs) Handles tsmiBasic_palette_types.Click
        empty_palette_types()
        load_palette_types()
        tabAdmin_fensavo_ex.SelectTab(tabpPalette_types)
        btnPalette_type_cancel.Focus()

    End Sub

    ''' <summary>
    ''' Fills dgvPalette_store_locations the same way load_palette_types fills its grid. It has the
    ''' same handling of a Nothing DataSet and of missing column names, and it also resets
    ''' intRecord_no.
    ''' </summary>
    Private Sub load_palette_store_locations()
        Try
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If

            Dim ds As DataSet = objws.fensavo_get_palette_store_locations_2_5(StrCompany_id, StrCompany_key)

            If Not IsNothing(ds) Then
                dgvPalette_store_locations.DataSource = ds.Tables(0)

                dgvPalette_store_locations.Columns("record_no").Visible = False
                dgvPalette_store_locations.Columns("company_id").Visible = False

                dgvPalette_store_locations.Columns("location").HeaderText = tlFensavo.Tl(573)
                dgvPalette_store_locations.Columns("status").HeaderText = tlFensavo.Tl(32)
                dgvPalette_store_locations.Columns("RFID").HeaderText = "RFID"
                dgvPalette_store_locations.Columns("p1").HeaderText = "p1"
                dgvPalette_store_locations.Columns("p2").HeaderText = "p2"
                dgvPalette_store_locations.Columns("p3").HeaderText = "p3"

                dgvPalette_store_locations.CurrentCell = Nothing
                btnPalette_store_locations_cancel.Focus()
                intRecord_no = -1
            End If

        Catch ex As Exception
            logg("Error fensavo_ex_admin, load_palette_store_locations, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
    ''' <summary>
    ''' Clears all six store location text boxes.
    ''' </summary>
    Private Sub empty_palette_store_locations()
        txtPalette_store_locations_location.Text = ""
        txtPalette_store_locations_p1.Text = ""
        txtPalette_store_locations_p2.Text = ""
        txtPalette_store_locations_p3.Text = ""
        txtPalette_store_locations_RFID.Text = ""
        txtPalette_store_locations_status.Text = ""

    End Sub
    ''' <summary>
    ''' Writes one store location with seven columns on insert. On update it changes six columns of
    ''' the row whose record_no equals intRecord_no. Quote doubling, the proxy switch, the "OK"
    ''' check and the rethrow all follow save_palette_types.
    ''' </summary>
    Private Sub save_palette_store_locations(create_new As Boolean)
        Dim sql As String = ""
        Dim result As String = ""
        Try
            Dim location As String = txtPalette_store_locations_location.Text.Replace("'", "''")
            Dim status As String = txtPalette_store_locations_status.Text.Replace("'", "''")
            Dim rfid As String
            Dim p1 As String = txtPalette_store_locations_p1.Text.Replace("'", "''")
            Dim p2 As String = txtPalette_store_locations_p2.Text.Replace("'", "''")
            Dim p3 As String = txtPalette_store_locations_p3.Text.Replace("'", "''")

            rfid = txtPalette_store_locations_RFID.Text.Replace("'", "''")

            'Insert
            If create_new = True Then
                sql = "insert into fensavo_ex_palette_store_locations (company_id, location, status, RFID, p1, p2, p3) values ('" & StrCompany_id & "', '" & location & "', '" & status & "', '" & rfid & "', '" & p1 & "', '" & p2 & "', '" & p3 & "')"
            Else
                'Update 
                sql = "update fensavo_ex_palette_store_locations SET location = '" & location & "', status = '" & status & "', RFID = '" & rfid & "', p1 = '" & p1 & "', p2 = '" & p2 & "', p3 = '" & p3 & "' WHERE record_no = " & intRecord_no
            End If

            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If

            result = objws.fensavo_ex_sysadm(StrCompany_id, StrCompany_key, frmClient.usClient.Username, sql)

            If result <> "OK" Then
                error_number(result)
            End If

        Catch ex As Exception
            logg("Error fensavo_ex_admin, save_palette_store_locations, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(1060))
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Clearing and reloading before the tab is shown resets intRecord_no. An Update is therefore
    ''' tied to an Edit made on this tab.
    ''' </summary>
    Private Sub tsmiBasic_palette_store_locations_Click(sender As Object, e As EventArgs) Handles tsmiBasic_palette_store_locations.Click
        empty_palette_store_locations()
        load_palette_store_locations()
        tabAdmin_fensavo_ex.SelectTab(tabpPalette_store_loactions)
        btnPalette_store_locations_cancel.Focus()

    End Sub

    ''' <summary>
    ''' Update only requires a location, while Save below also requires a status, so an update may
    ''' store an empty status.
    ''' </summary>
    Private Sub btnPalette_store_locations_update_Click(sender As Object, e As EventArgs) Handles btnPalette_store_locations_update.Click
        Try
            If txtPalette_store_locations_location.Text <> "" Then
                save_palette_store_locations(False)
                empty_palette_store_locations()
                load_palette_store_locations()
            Else
                'Saknas följande uppgifter.: 
                MsgBox(tlFensavo.Tl(1062), MsgBoxStyle.OkOnly, tlFensavo.Tl(1060)) 'Saknas följande uppgifter.: Palette store locations
            End If
        Catch ex As Exception
            logg("Error fensavo_ex_admin, btnPalette_store_locations_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Copies location, status, p1 to p3 and RFID from the current row, with DBNull shown as empty
    ''' text. It then keeps record_no for btnPalette_store_locations_update_Click.
    ''' </summary>
    Private Sub btnPalette_store_locations_edit_Click(sender As Object, e As EventArgs) Handles btnPalette_store_locations_edit.Click
        Dim row As DataGridViewRow = dgvPalette_store_locations.CurrentRow
        Try
            'Check so that a row is selected
            If IsNothing(row) Then
                'No row selected
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(1060))
            Else
                If IsDBNull(row.Cells("location").Value) = False Then txtPalette_store_locations_location.Text = row.Cells("location").Value Else txtPalette_store_locations_location.Text = ""
                If IsDBNull(row.Cells("status").Value) = False Then txtPalette_store_locations_status.Text = row.Cells("status").Value Else txtPalette_store_locations_status.Text = ""
                If IsDBNull(row.Cells("p1").Value) = False Then txtPalette_store_locations_p1.Text = row.Cells("p1").Value Else txtPalette_store_locations_p1.Text = ""
                If IsDBNull(row.Cells("p2").Value) = False Then txtPalette_store_locations_p2.Text = row.Cells("p2").Value Else txtPalette_store_locations_p2.Text = ""
                If IsDBNull(row.Cells("p3").Value) = False Then txtPalette_store_locations_p3.Text = row.Cells("p3").Value Else txtPalette_store_locations_p3.Text = ""
                If IsDBNull(row.Cells("RFID").Value) = False Then txtPalette_store_locations_RFID.Text = row.Cells("RFID").Value Else txtPalette_store_locations_RFID.Text = ""

                intRecord_no = row.Cells("record_no").Value
                dgvPalette_store_locations.CurrentCell = Nothing
            End If

        Catch ex As Exception
            logg("Error fensavo_ex_admin, btnPalette_store_location_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Mirrors the palette type delete for store locations: same confirmation, same company and
    ''' record_no filter, and the same clear and reload whatever the outcome.
    ''' </summary>
    Private Sub btnPalette_store_locations_delete_Click(sender As Object, e As EventArgs) Handles btnPalette_store_locations_delete.Click
        Dim row As DataGridViewRow = dgvPalette_store_locations.CurrentRow
        Dim sql As String = ""
        Dim result As String = ""

        Try
            'Check so that a row is selected
            If IsNothing(row) Then
                'No row selected
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(1060)) 'No row selected! Palette store locations
                Exit Sub
            End If

            intRecord_no = row.Cells("record_no").Value

            If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(1060)) = MsgBoxResult.Ok Then
                'Delete record
                sql = "delete from fensavo_ex_palette_store_locations where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no
                MsgBox(sql)

                If BolProxy = True Then
                    objws = webservicelocal_proxy()
                End If

                result = objws.fensavo_ex_sysadm(StrCompany_id, StrCompany_key, frmClient.usClient.Username, sql)
                If result <> "OK" Then
                    MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(1060)) 'Something went wrong, please try again later or contact your system administrator! Palette store locations
                End If
            End If

            empty_palette_store_locations()
            load_palette_store_locations()
        Catch ex As Exception
            logg("Error fensavo_ex_admin, btnPalette_store_location_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' A new store location needs both a location and a status. An update needs only the location.
    ''' </summary>
    Private Sub btnPalette_store_locations_save_Click(sender As Object, e As EventArgs) Handles btnPalette_store_locations_save.Click
        Try
            If txtPalette_store_locations_location.Text <> "" And txtPalette_store_locations_status.Text <> "" Then
                save_palette_store_locations(True)
                empty_palette_store_locations()
                load_palette_store_locations()
            Else
                'Saknas följande uppgifter.: 
                MsgBox(tlFensavo.Tl(1062), MsgBoxStyle.OkOnly, tlFensavo.Tl(1060)) 'Saknas följande uppgifter.: Palette store locations
            End If
        Catch ex As Exception
            logg("Error fensavo_ex_admin, btnPalette_store_locations_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    Private Sub btnPalette_store_locations_cancel_Click(sender As Object, e As EventArgs) Handles btnPalette_store_locations_cancel.Click
        tabAdmin_fensavo_ex.SelectTab(tabpWelcome)
    End Sub

    ''' <summary>
    ''' Closes only this form.
    ''' </summary>
    Private Sub tsmiFile_exit_Click(sender As Object, e As EventArgs) Handles tsmiFile_exit.Click
        Me.Close()
    End Sub

    Private Sub btnPalette_list_cancel_Click(sender As Object, e As EventArgs) Handles btnPalette_list_cancel.Click
        tabAdmin_fensavo_ex.SelectTab(tabpWelcome)
    End Sub

    ''' <summary>
    ''' Loads the list before switching tabs, so the tab opens with current data. There are no edit,
    ''' save or delete handlers for this tab.
    ''' </summary>
    Private Sub tsmiPalette_list_Click(sender As Object, e As EventArgs) Handles tsmiPalette_list.Click
        load_palette_list()
        tabAdmin_fensavo_ex.SelectTab(tabpPalettes_list)

    End Sub
    ''' <summary>
    ''' Read-only view of palettes. Only company_id is hidden. The headers are fixed text set here
    ''' rather than captions from tlFensavo.Tl.
    ''' </summary>
    Private Sub load_palette_list()
        Try
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If

            Dim ds As DataSet = objws.fensavo_ex_palette_list(StrCompany_id, StrCompany_key)

            If Not IsNothing(ds) Then
                dgvPalette_list.DataSource = ds.Tables(0)

                dgvPalette_list.Columns("company_id").Visible = False

                dgvPalette_list.Columns("type_id").HeaderText = "Typ id"
                dgvPalette_list.Columns("status").HeaderText = "Status"
                dgvPalette_list.Columns("RFID").HeaderText = "RFID"
                dgvPalette_list.Columns("order_no").HeaderText = "Order nr"
                dgvPalette_list.Columns("card_no").HeaderText = "Card nr"
                dgvPalette_list.Columns("op_no").HeaderText = "Op nr"
                dgvPalette_list.Columns("part_no").HeaderText = "Artikel nr"
                dgvPalette_list.Columns("material_no").HeaderText = "Material nr"
                dgvPalette_list.Columns("melt_batch").HeaderText = "Smältbatch"
                dgvPalette_list.Columns("prod_batch").HeaderText = "Prodbatch"
                dgvPalette_list.Columns("qty").HeaderText = "Antal"
                ' Both pic_time and trans_time get the same header text, so the two columns can
                ' only be told apart by position.
                dgvPalette_list.Columns("pic_time").HeaderText = "Tid"
                dgvPalette_list.Columns("trans_time").HeaderText = "Tid"
                dgvPalette_list.Columns("allow_out").HeaderText = "Tillåt"
                dgvPalette_list.Columns("prod_machine").HeaderText = "Produktionsmaskin"
                dgvPalette_list.Columns("prod_time").HeaderText = "Produktionstid"

                dgvPalette_list.CurrentCell = Nothing
                btnPalette_list_cancel.Focus()
                ' The list tab never uses intRecord_no, but the reset keeps it at -1 after this
                ' load as after the other loads.
                intRecord_no = -1
            End If

        Catch ex As Exception
            logg("Error fensavo_ex_admin, load_palette_list, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
End Class
