''' <summary>
''' Lets a user pick a main tool, see its insert rows in a grid, and set or clear the insert tool
''' held in each row, all through the objws web service. Choosing a tool, either by changing the
''' lookup or pressing Show, loads that tool's insert rows. If there are none, it asks for a cavity
''' count, creates that many rows and reloads. Edit copies the current grid row into the lower
''' editors and refills the insert lookup and AlTools from the service. Update then writes the
''' chosen insert back by record_no, and Clear deletes all insert rows of the selected tool. The
''' handlers share state through strSelected_tool_insert_tool_id, strTool_id, intRecord_no,
''' intOld_chosen and intNew_chosen, so Edit must run before Update.
''' </summary>
Public Class ucAdmin_tool_inserts
    ''' <summary>
    ''' Set only by Edit, when the row's insert id is found in AlTools; load_free_tools resets it.
    ''' </summary>
    Private intOld_chosen As Int32 = -1 '-1 means not entered, otherwise this is the index of the AlTools arraylist
    ''' <summary>
    ''' record_no of the row loaded by Edit, used in the WHERE clause of update_tool_inserts; reset
    ''' to -1 whenever the grid is reloaded.
    ''' </summary>
    Private intRecord_no As Integer
    ''' <summary>
    ''' Tool whose inserts are listed; passed to the service when listing, creating and loading free
    ''' tools.
    ''' </summary>
    Private strTool_id As String
    ''' <summary>
    ''' Index in AlTools of the insert chosen in Update, or -1 when none matched; set by
    ''' check_tool_inserts_id.
    ''' </summary>
    Private intNew_chosen As Int32
    ''' <summary>
    ''' Main tool picked in cbeTool_insert_tool_id, or an empty string when the lookup has no
    ''' selected row; Clear and Update refuse to act while it is empty.
    ''' </summary>
    Private strSelected_tool_insert_tool_id As String

    ''' <summary>
    ''' Holds one Tools object per row from load_free_tools; Edit searches it by Tool_id and Update
    ''' flips Free on entries by index.
    ''' </summary>
    Dim AlTools As New ArrayList

    Private bolEditable As Boolean = True
    ''' <summary>
    ''' Only the Update and Clear buttons follow this flag; Edit, Show and Cancel stay usable when
    ''' read-only.
    ''' </summary>
    Public Property Editable As Boolean
        Get
            Return bolEditable
        End Get
        Set(value As Boolean)
            bolEditable = value
            btnTool_inserts_update.Enabled = bolEditable
            btnTool_inserts_clear.Enabled = bolEditable
        End Set
    End Property

    ''' <summary>
    ''' Builds the controls, hides the edit area and loads the main tool lookup before the security
    ''' check, so a read-only user still sees the data.
    ''' </summary>
    Sub New()
        Call InitializeComponent()
        strTool_id = -1
        Call empty_tool_inserts()
        Call load_tool_inserts()
        ' The control becomes read-only when the level returned for the write right is above the
        ' user's type; for example, level 3 against user type 2 disables Update and Clear.
        If check_security("Tool Inserts - Write") > usFensavo.Usertype Then
            Editable = False
        End If
    End Sub
    ''' <summary>
    ''' Captions come from the tlFensavo.Tl table; the heading joins two entries with a space.
    ''' </summary>
    Sub Translate()
        lblTool_inserts_head.Text = tlFensavo.Tl(494) & " " & tlFensavo.Tl(783)
        btnTool_inserts_show.Text = tlFensavo.Tl(516)
        btnTool_inserts_clear.Text = tlFensavo.Tl(836)
        btnTool_inserts_cancel.Text = tlFensavo.Tl(484)
        btnTool_inserts_edit.Text = tlFensavo.Tl(506)
        btnTool_inserts_update.Text = tlFensavo.Tl(169)
        lblTool_inserts_insert_id.Text = tlFensavo.Tl(784)
        lblTool_inserts_insert_location.Text = tlFensavo.Tl(785)
        lblTool_inserts_tool.Text = tlFensavo.Tl(704)
    End Sub
    ''' <summary>
    ''' Loads the grid's current row into the edit area: the main tool, the insert lookup, the
    ''' location text and the record number kept for Update.
    ''' </summary>
    Private Sub btnTool_inserts_edit_Click(sender As Object, e As EventArgs) Handles btnTool_inserts_edit.Click
        Dim row As DataGridViewRow
        row = dgvTool_inserts.CurrentRow
        Dim strInsert_id As String
        Try
            ' With no current row it shows a message and changes nothing.
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(783))
                Exit Sub
            End If

            ' Update is hidden first and only shown at the end, so an exception while reading the
            ' cells leaves it hidden.
            Call empty_tool_inserts()
            lblTool_inserts_insert_id.Visible = True
            cbeTool_insert_tool_id_inserts.Visible = True
            lblTool_inserts_insert_location.Visible = True
            lblTool_inserts_insert_location_text.Visible = True

            ' The free tools are reloaded before the insert lookup's EditValue is set, so the
            ' value can match the fresh data source; this also resets intOld_chosen to -1.
            Call load_free_tools()

            If IsDBNull(row.Cells("tool_id").Value) = False Then
                strInsert_id = row.Cells("tool_id").Value
                cbeTool_insert_tool_id.EditValue = strInsert_id
            Else
                cbeTool_insert_tool_id.EditValue = ""
            End If
            If IsDBNull(row.Cells("insert_id").Value) = False Then
                strInsert_id = row.Cells("insert_id").Value
                ' An insert_id of "0" is handled like an empty one, matching update_tool_inserts,
                ' which writes "0" when no insert is chosen.
                If strInsert_id <> "0" Then
                    cbeTool_insert_tool_id_inserts.EditValue = strInsert_id
                    ' A linear search by Tool_id; if the id is not in AlTools, intOld_chosen keeps
                    ' the -1 set by load_free_tools.
                    For i = 0 To AlTools.Count - 1
                        If strInsert_id = AlTools(i).Tool_id Then
                            intOld_chosen = i
                            Exit For
                        End If
                    Next
                Else
                    cbeTool_insert_tool_id_inserts.EditValue = ""
                    intOld_chosen = -1
                End If
            Else
                cbeTool_insert_tool_id_inserts.EditValue = ""
                intOld_chosen = -1
            End If

            If IsDBNull(row.Cells("insert_location").Value) = False Then
                lblTool_inserts_insert_location_text.Text = row.Cells("insert_location").Value
            Else
                lblTool_inserts_insert_location_text.Text = ""
            End If
            btnTool_inserts_update.Visible = True

            ' The record number is kept for the UPDATE statement, and the grid selection is
            ' cleared.
            intRecord_no = row.Cells("record_no").Value
            dgvTool_inserts.CurrentCell = Nothing
        Catch ex As Exception
            logg("Error ucAdmin_tool_inserts - btnTool_inserts_edit_Click, " & ex.Message)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", vbOKOnly, tlFensavo.Tl(783))
        End Try
    End Sub
    ''' <summary>
    ''' Fetches the tools for strTool_id from the service, binds them to the insert lookup, and
    ''' rebuilds AlTools with one Tools entry per row of object_tool_inserts_view_all. Errors are
    ''' only logged, which can leave AlTools empty.
    ''' </summary>
    Private Sub load_free_tools()
        Dim ds As DataSet
        Dim i As Integer = 0
        Try
            AlTools.Clear()
            intOld_chosen = -1
            'first get the free tools
            ds = objws.fensavo_get_tool_free_taken_insert(StrCompany_id, StrCompany_key, strTool_id)
            If IsNothing(ds) = False Then
                ' The lookup binds the DataSet's first table, while AlTools is read from the table
                ' named object_tool_inserts_view_all.
                add_tools_to_grid_look_up(cbeTool_insert_tool_id_inserts, ds)

                For Each dr As DataRow In ds.Tables("object_tool_inserts_view_all").Rows
                    Dim Tool As New Tools
                    ' The counter i advances in step with the For Each, so Rows(i) is the same row
                    ' as dr.
                    Tool.Tool_id = ds.Tables("object_tool_inserts_view_all").Rows(i).Item("tool_id")
                    If IsDBNull(ds.Tables("object_tool_inserts_view_all").Rows(i).Item("tool_description")) = False Then
                        Tool.Description = ds.Tables("object_tool_inserts_view_all").Rows(i).Item("tool_description")
                    Else
                        Tool.Description = ""
                    End If

                    ' Entries start with Free set to False; only Update sets Free to True, on the
                    ' previously chosen entry.
                    Tool.Free = False

                    AlTools.Add(Tool)
                    i = i + 1
                Next
            End If
        Catch ex As Exception
            logg("Error load_free_tools, " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Resets the edit area so that Update can only be pressed after Edit has loaded a row.
    ''' </summary>
    Private Sub empty_tool_inserts()
        lblTool_inserts_insert_location_text.Text = ""
        btnTool_inserts_update.Visible = False
    End Sub
    ''' <summary>
    ''' Closes the hosting form; any exception, such as when there is no parent form, is only
    ''' logged.
    ''' </summary>
    Private Sub btnTool_inserts_cancel_Click(sender As Object, e As EventArgs) Handles btnTool_inserts_cancel.Click
        Try
            Me.ParentForm().Close()
        Catch ex As Exception
            logg("Exception in ucAdmin_tool_inserts - btnTool_inserts_cancel_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' After OK is confirmed, deletes every object_tool_inserts row of the selected tool for this
    ''' company through the sysadm SQL call. Any reply other than "OK" goes to error_number, but the
    ''' reload runs either way.
    ''' </summary>
    Private Sub btnTool_inserts_clear_Click(sender As Object, e As EventArgs) Handles btnTool_inserts_clear.Click
        Dim strChoose_sql As String = ""
        Dim strDo_insert As String = ""

        Try
            Select Case strSelected_tool_insert_tool_id
                Case ""
                    MsgBox(tlFensavo.Tl(788), vbOKOnly, tlFensavo.Tl(473))
                Case Else
                    If MsgBox(tlFensavo.Tl(835), vbOKCancel, tlFensavo.Tl(783)) = MsgBoxResult.Ok Then
                        ' Single quotes are doubled so values stay inside the SQL literals; for
                        ' example, A'1 becomes A''1.
                        strChoose_sql = "delete from object_tool_inserts where company_id = '" & Replace(StrCompany_id, "'", "''") & "' and tool_id = '" & Replace(strSelected_tool_insert_tool_id, "'", "''") & "'"
                        strDo_insert = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, strChoose_sql)
                        If strDo_insert <> "OK" Then
                            Call error_number(strDo_insert)
                        End If
                        Call empty_tool_inserts()

                        ' load_tool_inserts rebinds the main lookup and sets it to the first tool,
                        ' which raises EditValueChanged and can load that tool's grid.
                        Call load_tool_inserts()
                    End If
            End Select
        Catch ex As Exception
            logg("Error ucAdmin_tool_inserts - btnTool_inserts_clear_Click " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as the lookup's EditValueChanged handler, but also hides the insert lookup.
    ''' </summary>
    Private Sub btnTool_inserts_show_Click(sender As Object, e As EventArgs) Handles btnTool_inserts_show.Click
        Dim intCavities As Integer
        Dim strCavity_use As String
        Try
            ' A missing row or column, or a value that cannot be converted, gives 0 cavities,
            ' which leads to the prompt further down.
            intCavities = cbeTool_insert_tool_id.GetSelectedDataRow().Item("tool_cavities")
        Catch ex As Exception
            intCavities = 0
        End Try
        Try
            strSelected_tool_insert_tool_id = cbeTool_insert_tool_id.GetSelectedDataRow().Item("tool_id")
        Catch ex As Exception
            strSelected_tool_insert_tool_id = ""
        End Try

        If String.IsNullOrEmpty(strSelected_tool_insert_tool_id) = False Then
            dgvTool_inserts.DataSource = Nothing
            lblTool_inserts_insert_id.Visible = False

            lblTool_inserts_insert_location.Visible = False
            cbeTool_insert_tool_id_inserts.Visible = False
            lblTool_inserts_insert_location_text.Visible = False

            strTool_id = strSelected_tool_insert_tool_id
            If strTool_id IsNot Nothing Then
                ' False comes back both when the tool has no insert rows and when the service call
                ' fails, and either case leads to the creation prompt.
                If load_tool_inserts_list(strTool_id) = False Then
                    If intCavities <= 0 Then
                        strCavity_use = InputBox(tlFensavo.Tl(838))
                        ' The typed text is converted implicitly: "4" gives 4, "2.6" rounds to 3,
                        ' and non-numeric text gives 0, which shows the message instead of
                        ' creating rows.
                        If IsNumeric(strCavity_use) = True Then
                            intCavities = strCavity_use
                        Else
                            intCavities = 0
                        End If
                    End If

                    ' The list is reloaded right after creation so the grid shows the new rows.
                    If intCavities > 0 Then
                        Call create_tool_inserts(intCavities)
                        Call load_tool_inserts_list(strTool_id)

                        Exit Sub
                    Else
                        MsgBox(tlFensavo.Tl(837), vbOKOnly, tlFensavo.Tl(783))
                    End If
                End If
            End If
        Else
            MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(783))
        End If
    End Sub
    ''' <summary>
    ''' Binds all main tools to the tool lookup, empties the grid and hides the edit controls.
    ''' </summary>
    Private Sub load_tool_inserts()
        Dim ds As DataSet
        Try
            ds = objws.fensavo_get_tools_main(StrCompany_id, StrCompany_key)
            If IsNothing(ds) = False Then
                add_tools_to_grid_look_up(cbeTool_insert_tool_id, ds)
            End If

            dgvTool_inserts.DataSource = Nothing
            lblTool_inserts_insert_id.Visible = False

            lblTool_inserts_insert_location.Visible = False
            cbeTool_insert_tool_id_inserts.Visible = False
            lblTool_inserts_insert_location_text.Visible = False
        Catch ex As Exception
            logg("Error load_tool_inserts, " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Needs both a selected main tool and a chosen insert, otherwise it shows a message. The order
    ''' matters: check_tool_inserts_id sets intNew_chosen, update_tool_inserts writes the row, and
    ''' then the Free flags are flipped and the grid reloaded.
    ''' </summary>
    Private Sub btnTool_inserts_update_Click(sender As Object, e As EventArgs) Handles btnTool_inserts_update.Click
        Dim strNew_tool_id As String
        Try
            Try
                strNew_tool_id = cbeTool_insert_tool_id_inserts.GetSelectedDataRow().Item("tool_id")
            Catch ex As Exception
                strNew_tool_id = ""
            End Try
            If String.IsNullOrEmpty(strSelected_tool_insert_tool_id) = False And String.IsNullOrEmpty(strNew_tool_id) = False Then
                If strNew_tool_id = "" Then
                    strNew_tool_id = "0"
                End If
                intNew_chosen = -1
                Call check_tool_inserts_id(strNew_tool_id)
                Call update_tool_inserts()
                ' The old insert becomes free and the new one taken; an exception rethrown by
                ' update_tool_inserts skips these lines.
                If intOld_chosen <> -1 Then AlTools.Item(intOld_chosen).Free = True
                If intNew_chosen <> -1 Then AlTools.Item(intNew_chosen).Free = False
                Call empty_tool_inserts()
                Call load_tool_inserts_list(strTool_id)

                cbeTool_insert_tool_id.SelectedText = strTool_id

                lblTool_inserts_insert_id.Visible = False

                lblTool_inserts_insert_location.Visible = False
                cbeTool_insert_tool_id_inserts.Visible = False
                lblTool_inserts_insert_location_text.Visible = False
            Else
                MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(783))
            End If
        Catch ex As Exception
            logg("Error btnTool_inserts_update_Click, " & ex.Message)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", vbOKOnly, tlFensavo.Tl(783))
        End Try
    End Sub
    ''' <summary>
    ''' Adds a computed column of the form "tool_id: description" to the first table, binds it to
    ''' the given lookup with tool_id as the value, and selects the first row. For example, id T12
    ''' with a DBNull description displays "T12: ".
    ''' </summary>
    Private Sub add_tools_to_grid_look_up(ByRef sleSearch_look_up_edit As DevExpress.XtraEditors.SearchLookUpEdit, ByRef dsTools As DataSet)
        If ds_is_valid(dsTools) = True Then
            ' The Contains check stops a second binding of the same DataSet from adding a
            ' duplicate column.
            If dsTools.Tables(0).Columns.Contains("tool_display_member") = False Then
                dsTools.Tables(0).Columns.Add("tool_display_member", GetType(String))

                ' The display column is only filled when ds_is_valid accepts the set; the binding
                ' below runs in any case.
                For Each dtr As DataRow In dsTools.Tables(0).Rows
                    dtr("tool_display_member") = IIf(IsDBNull(dtr("tool_id")) = True, "", dtr("tool_id")) & ": " & IIf(IsDBNull(dtr("tool_description")) = True, "", dtr("tool_description"))
                Next
            End If
        End If

        sleSearch_look_up_edit.Properties.DataSource = Nothing
        ' AutoPopulateColumns is turned off so the popup shows only the two columns added below,
        ' not the helper display column.
        sleSearch_look_up_edit.Properties.PopupView.OptionsBehavior.AutoPopulateColumns = False

        sleSearch_look_up_edit.Properties.DataSource = New DataView(dsTools.Tables(0))
        sleSearch_look_up_edit.Properties.DisplayMember = "tool_display_member"
        sleSearch_look_up_edit.Properties.ValueMember = "tool_id"

        sleSearch_look_up_edit.Properties.PopupView.Columns.Clear()

        Dim col1 As DevExpress.XtraGrid.Columns.GridColumn = sleSearch_look_up_edit.Properties.PopupView.Columns.AddField("tool_id")
        col1.VisibleIndex = 0
        col1.Caption = "Id"

        Dim col2 As DevExpress.XtraGrid.Columns.GridColumn = sleSearch_look_up_edit.Properties.PopupView.Columns.AddField("tool_description")
        col2.VisibleIndex = 1
        col2.Caption = "Description"
        sleSearch_look_up_edit.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFit
        ' The popup is twice the editor's width, capped at this control's width; for example, an
        ' editor 200 wide in a control 350 wide gives 350.
        sleSearch_look_up_edit.Properties.PopupFormWidth = Math.Min(sleSearch_look_up_edit.Width * 2, Me.Width)
        ' Selecting the first row raises EditValueChanged on the main lookup. An empty table
        ' throws here, and the callers catch and log it.
        sleSearch_look_up_edit.EditValue = dsTools.Tables(0).Rows(0).Item("tool_id")
    End Sub


    ''' <summary>
    ''' Runs on every change of the main tool: it lists the tool's inserts and, if there are none,
    ''' creates them from the cavity count. Unlike Show, it leaves the insert lookup's visibility
    ''' unchanged.
    ''' </summary>
    Private Sub cbeTool_insert_tool_id_EditValueChanged(sender As Object, e As EventArgs) Handles cbeTool_insert_tool_id.EditValueChanged
        Dim intCavities As Integer
        Dim strInput As String
        Try
            intCavities = cbeTool_insert_tool_id.GetSelectedDataRow().Item("tool_cavities")
        Catch ex As Exception
            intCavities = 0
        End Try
        Try
            strSelected_tool_insert_tool_id = cbeTool_insert_tool_id.GetSelectedDataRow().Item("tool_id")
        Catch ex As Exception
            strSelected_tool_insert_tool_id = ""
        End Try

        If String.IsNullOrEmpty(strSelected_tool_insert_tool_id) = False Then
            dgvTool_inserts.DataSource = Nothing
            lblTool_inserts_insert_id.Visible = False

            lblTool_inserts_insert_location.Visible = False
            lblTool_inserts_insert_location_text.Visible = False

            strTool_id = strSelected_tool_insert_tool_id
            If strTool_id IsNot Nothing Then
                If load_tool_inserts_list(strTool_id) = False Then
                    If intCavities <= 0 Then
                        strInput = InputBox(tlFensavo.Tl(838))
                        If IsNumeric(strInput) = True Then
                            intCavities = strInput
                        Else
                            intCavities = 0
                        End If
                    End If
                    If intCavities > 0 Then
                        Call create_tool_inserts(intCavities)
                        Call load_tool_inserts_list(strTool_id)
                        Exit Sub
                    Else
                        MsgBox(tlFensavo.Tl(837), vbOKOnly, tlFensavo.Tl(783))
                    End If
                End If
            End If
        Else
            MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(783))
        End If
    End Sub

    ''' <summary>
    ''' Returns True when object_tool_inserts has rows, and binds the first table to the grid with
    ''' record_no and company_id hidden. intRecord_no is reset to -1, so an Update without a fresh
    ''' Edit targets record_no -1.
    ''' </summary>
    Private Function load_tool_inserts_list(tool_id As String) As Boolean
        Dim ds As DataSet
        Dim bolResult As Boolean = False
        Try
            ds = objws.fensavo_get_tool_insert(StrCompany_id, StrCompany_key, tool_id)
            If ds IsNot Nothing Then
                If ds.Tables("object_tool_inserts").Rows.Count = 0 Then
                    bolResult = False
                Else
                    bolResult = True
                End If
                dgvTool_inserts.DataSource = ds.Tables(0)
                dgvTool_inserts.Columns("record_no").Visible = False
                dgvTool_inserts.Columns("company_id").Visible = False
                dgvTool_inserts.Columns("tool_id").HeaderText = tlFensavo.Tl(704)
                dgvTool_inserts.Columns("insert_id").HeaderText = tlFensavo.Tl(784)
                dgvTool_inserts.Columns("insert_location").HeaderText = tlFensavo.Tl(785)
                dgvTool_inserts.CurrentCell = Nothing

                btnTool_inserts_cancel.Focus()
                intRecord_no = -1
            End If
        Catch ex As Exception
            logg("Error load_tool_inserts_list, " & ex.Message)
        End Try
        Return bolResult
    End Function


    ''' <summary>
    ''' Finds the chosen insert in AlTools; "0" means no insert. Only entries marked Free can match.
    ''' Update uses only intNew_chosen, not the returned value.
    ''' </summary>
    Private Function check_tool_inserts_id(tool_id As String) As Boolean
        Dim bolResult As Boolean = False

        'save the index of the tool chosen
        If tool_id = "0" Then
            bolResult = True
            intNew_chosen = -1
        Else
            For i = 0 To AlTools.Count - 1
                If AlTools(i).Tool_id = tool_id And AlTools(i).Free = True Then
                    bolResult = True
                    intNew_chosen = i
                    Exit For
                End If
            Next
        End If
        Return bolResult
    End Function

    ''' <summary>
    ''' Asks the service to create the given number of insert rows for strTool_id; any reply other
    ''' than "OK" goes to error_number.
    ''' </summary>
    Private Sub create_tool_inserts(inserts As Integer)
        Dim strReturn As String = ""
        Try
            strReturn = objws.fensavo_save_tool_inserts_2_4_B(StrCompany_id, StrCompany_key, usFensavo.Username, strTool_id, inserts)
            If strReturn <> "OK" Then
                Call error_number(strReturn)
            End If
        Catch ex As Exception
            logg("Error create_tool_inserts, " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Writes the chosen insert into row intRecord_no: status 1 with the insert id, or status 0
    ''' with insert_id "0" when none is chosen. It then warns if the tool has a running order.
    ''' Exceptions are logged and rethrown, so the Update handler stops before the Free flags are
    ''' changed.
    ''' </summary>
    Private Sub update_tool_inserts()
        Dim strInserts As String = ""
        Dim strReturn As String = ""

        ' This local hides the field of the same name; the row is written for the selected main
        ' tool.
        Dim strTool_id As String
        Try
            strTool_id = strSelected_tool_insert_tool_id

            Dim strInsert_id As String
            Dim intStatus As Integer
            Try
                strInsert_id = cbeTool_insert_tool_id_inserts.GetSelectedDataRow().Item("tool_id")
            Catch ex As Exception
                strInsert_id = ""
            End Try

            If String.IsNullOrEmpty(strInsert_id) = True Then
                strInsert_id = "0"
                intStatus = 0
            Else
                intStatus = 1
            End If

            ' For example, tool T1, insert T7 and record 15 give "...tool_id = 'T1', insert_id =
            ' 'T7', status = 1 WHERE record_no = 15".
            strInserts = "update object_tool_inserts SET company_id = '" & Replace(StrCompany_id, "'", "''") & _
                        "', tool_id = '" & Replace(strTool_id, "'", "''") & _
                        "', insert_id = '" & Replace(strInsert_id, "'", "''") & _
                        "', status = " & intStatus & _
                        " WHERE record_no = " & intRecord_no

            strReturn = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, strInserts)
            If strReturn <> "OK" Then
                Call error_number(strReturn)
            End If

            ' The warning is shown after the write and does not undo it.
            If check_order(strTool_id) = True Then
                MsgBox(tlFensavo.Tl(798) & ", " & tlFensavo.Tl(799), vbExclamation, tlFensavo.Tl(783))
            End If

        Catch ex As Exception
            logg("Error update_tool_inserts, " & ex.Message)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the service reports a running order for the tool; service errors are
    ''' logged and give False.
    ''' </summary>
    Private Function check_order(tool_id As String) As Boolean
        Dim bolResult As Boolean = False

        Try
            If objws.fensavo_check_running_order(StrCompany_id, StrCompany_key, tool_id) Then
                bolResult = True
            Else
                bolResult = False
            End If
        Catch ex As Exception
            logg("Error check_order, " & ex.Message)
        End Try
        Return bolResult
    End Function
End Class
