''' <summary>
''' Maintains the list of assembly part articles through the objwsAdmin web service: it fills a
''' grid, lets the user copy one row into the edit fields, and then updates, creates or deletes that
''' article. Each successful change calls clearSelectedPart and then loadParts, so the fields are
''' reset and the grid is reloaded from the service. lblRecord_no_text holds the edit state: "-"
''' means no row is loaded. Only btnEdit_article_Click enables btnSave_article, and
''' clearSelectedPart disables it again. Failures are written with logg and shown in translated
''' message boxes.
''' </summary>
Public Class ucAssembly_instructor_parts
    Private Sub btnSave_article_Click(sender As Object, e As EventArgs) Handles btnSave_article.Click
        Try
            ' "-" is the value clearSelectedPart writes, so an update is only sent after Edit has
            ' loaded a record number; otherwise the click does nothing.
            If Not lblRecord_no_text.Text = "-" Then
                If validateArticleSettings() Then
                    Dim id As String = lblRecord_no_text.Text
                    Dim part_no As String = tbxArticle_no.Text
                    Dim part_description As String = tbxPart_description.Text
                    Call logg("Assembly Admin: Save article pressed")
                    Call logg("Strcompany_id: " & StrCompany_id)
                    ' The company key is masked in the log, while the other request values are
                    ' written in full.
                    Call logg("StrCompany_key: ***")
                    Call logg("part_no: " & part_no.ToString())
                    Call logg("part_description: " & part_description.ToString())
                    Call logg("record_no: " & id.ToString())
                    ' CInt converts the label text to the record number; text that is not numeric
                    ' throws and ends up in the Catch below.
                    Dim ds As DataSet = objwsAdmin.fensavo_update_assembly_articles(StrCompany_id, StrCompany_key, part_no, part_description, CInt(id))
                    ' The fields are cleared and the grid reloaded only when ds_is_valid accepts
                    ' the reply; otherwise the typed values stay in place for another attempt.
                    If ds_is_valid(ds) Then
                        clearSelectedPart()
                        loadParts()
                    Else
                        MsgBox(tlFensavo.Tl(2399) & ". " & tlFensavo.Tl(2400) & ".", 48, tlFensavo.Tl(169))
                    End If
                End If
            End If
        Catch ex As Exception
            Call logg("Exception in frmAssembly_instructor_parts - btnSave_article_Click, message: " & ex.Message)
            MsgBox(tlFensavo.Tl(2401) & ". " & tlFensavo.Tl(2381) & ".", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, tlFensavo.Tl(707))
        End Try
    End Sub

    Private Sub btnSave_new_article_Click(sender As Object, e As EventArgs) Handles btnSave_new_article.Click
        Try
            ' No record number is sent when creating, so this path does not depend on
            ' lblRecord_no_text or on Edit having been pressed.
            If validateArticleSettings() Then
                Call logg("Assembly Admin: Save new article pressed")
                Dim part_no As String = tbxArticle_no.Text
                Dim part_description As String = tbxPart_description.Text
                Dim ds As DataSet = objwsAdmin.fensavo_create_assembly_articles(StrCompany_id, StrCompany_key, part_no, part_description)
                If ds_is_valid(ds) Then
                    clearSelectedPart()
                    loadParts()
                Else
                    MsgBox(tlFensavo.Tl(2402) & ". " & tlFensavo.Tl(2400) & ".", 48, tlFensavo.Tl(707))
                End If
            End If
        Catch ex As Exception
            Call logg("Exception in frmAssembly_instructor_parts - btnSave_new_article_Click, message: " & ex.Message)
            MsgBox(tlFensavo.Tl(2401) & ". " & tlFensavo.Tl(2381) & ".", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, tlFensavo.Tl(707))
        End Try
    End Sub

    Private Sub btnDelete_article_Click(sender As Object, e As EventArgs) Handles btnDelete_article.Click
        Try
            ' Exactly one selected row is required; zero or several selected rows show the
            ' information message instead.
            Dim count As Integer = dgvArticles.Rows.GetRowCount(DataGridViewElementStates.Selected)
            Call logg("Assembly Admin: Delete article pressed")
            If count = 1 Then
                Dim id As String = dgvArticles.SelectedRows(0).Cells("record_no").Value
                Dim part_no As String = dgvArticles.SelectedRows(0).Cells("part_no").Value
                ' An article still assigned elsewhere is refused before the confirmation dialog,
                ' so the user is never asked to confirm a delete that would be blocked.
                If objwsAdmin.fensavo_assembly_part_is_assigned(StrCompany_id, StrCompany_key, part_no) Then
                    MsgBox(tlFensavo.Tl(3036) & " " & part_no & " " & tlFensavo.Tl(3037) & ". " & tlFensavo.Tl(3038) & ".", MsgBoxStyle.Information, tlFensavo.Tl(107))
                    Exit Sub
                End If
                Dim result As Integer = MessageBox.Show(tlFensavo.Tl(2403) & " " & tlFensavo.Tl(2404) & ": " & part_no & "? " & tlFensavo.Tl(2405) & ".", tlFensavo.Tl(1364), MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If result = System.Windows.Forms.DialogResult.Yes Then
                    ' Unlike the save paths, no reply is inspected here, and the grid is reloaded
                    ' right after the call so it shows whatever the service now holds.
                    objwsAdmin.fensavo_delete_assembly_articles(StrCompany_id, StrCompany_key, id)
                    Call logg("Assembly Admin: Article with record_no: " & id.ToString() & " was deleted")
                    clearSelectedPart()
                    loadParts()
                End If
            Else
                MsgBox(tlFensavo.Tl(2406) & ".", MsgBoxStyle.Information, tlFensavo.Tl(281))
            End If
        Catch ex As Exception
            Call logg("Exception occured in frmAssembly_instructor_parts - btnDelete_article_Click, message: " & ex.Message)
            MsgBox(tlFensavo.Tl(2401) & ". " & tlFensavo.Tl(2381) & ".", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, tlFensavo.Tl(281))
        End Try
    End Sub

    Private Sub btnEdit_article_Click(sender As Object, e As EventArgs) Handles btnEdit_article.Click
        Try
            Dim count_cells As Integer = dgvArticles.GetCellCount(DataGridViewElementStates.Selected)
            Dim count As Integer = dgvArticles.Rows.GetRowCount(DataGridViewElementStates.Selected)
            If count = 1 Then
                lblRecord_no_text.Text = dgvArticles.SelectedRows(0).Cells("record_no").Value
                tbxArticle_no.Text = dgvArticles.SelectedRows(0).Cells("part_no").Value
                ' A database null description becomes an empty string so the text box never
                ' receives DBNull.
                tbxPart_description.Text = IIf(IsDBNull(dgvArticles.SelectedRows(0).Cells("part_description").Value), "", dgvArticles.SelectedRows(0).Cells("part_description").Value)
                Call logg("Assembly Admin: Edit article pressed")
                btnSave_article.Enabled = True
            Else
                MsgBox(tlFensavo.Tl(2407) & ".", MsgBoxStyle.Information, tlFensavo.Tl(506))
            End If
        Catch ex As Exception
            Call logg("Exception occured in frmAssembly_instructor_parts - btnEdit_device_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only the part number is required; an empty description passes.
    ''' </summary>
    Private Function validateArticleSettings() As Boolean
        If String.IsNullOrEmpty(tbxArticle_no.Text) Then
            MsgBox(tlFensavo.Tl(2408) & ".", 64, tlFensavo.Tl(1594))
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Resets the edit state that btnSave_article_Click checks, so a stale record number cannot be
    ''' saved after a reload.
    ''' </summary>
    Private Sub clearSelectedPart()
        lblRecord_no_text.Text = "-"
        tbxArticle_no.Text = ""
        tbxPart_description.Text = ""
        btnSave_article.Enabled = False
    End Sub

    Private Sub loadParts()
        ' loadParts clears the fields itself, so each caller that clears first simply repeats this
        ' step.
        clearSelectedPart()
        Dim ds_parts As New DataSet
        ds_parts = objwsAdmin.fensavo_get_assembly_articles(StrCompany_id, StrCompany_key)

        If ds_is_valid(ds_parts) Then
            Dim dv As DataView
            ' The view has no row filter, sorts by part_no ascending and keeps current rows;
            ' ToTable copies the rows out in that sorted order for binding.
            dv = New DataView(ds_parts.Tables(0), vbNullString, "part_no Asc", DataViewRowState.CurrentRows)
            dgvArticles.ClearSelection()
            ' Unbinding and clearing rows and columns lets AutoGenerateColumns rebuild the columns
            ' from the new table, which the renaming loop below relies on.
            dgvArticles.DataSource = Nothing
            dgvArticles.Rows.Clear()
            dgvArticles.Columns.Clear()
            dgvArticles.AutoGenerateColumns = True
            dgvArticles.DataSource = dv.ToTable().Copy()
            dgvArticles.ClearSelection()
        End If
        ' This loop also runs when the reply is invalid, then acting on whatever columns remain.
        ' record_no stays in the grid while hidden, because Edit and Delete read it from the
        ' selected row.
        For Each column As DataGridViewColumn In dgvArticles.Columns
            If column.Name = "company_id" Then
                column.Visible = False
            End If
            If column.Name = "record_no" Then
                column.Visible = False
            End If
            If column.Name = "part_no" Then
                column.HeaderText = tlFensavo.Tl(1594)
            End If
            If column.Name = "part_description" Then
                column.HeaderText = tlFensavo.Tl(1705)
            End If
        Next
    End Sub

    Private Sub ucAssembly_instructor_parts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Both calls share one Try, so an exception while loading the parts skips
            ' translate_form and leaves the labels untranslated.
            Call loadParts()
            Call translate_form()
        Catch ex As Exception
            Call logg("Exception in ucAssembly_instructor_parts_Load, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Has its own Try, so a failing translation lookup is only logged and does not stop the load
    ''' handler.
    ''' </summary>
    Private Sub translate_form()
        Try
            gbxArticle.Text = tlFensavo.Tl(604)
            lblRecord_no.Text = tlFensavo.Tl(2471)
            lblArticle_no.Text = tlFensavo.Tl(1594)
            lblPart_description.Text = tlFensavo.Tl(1705)
            btnDelete_article.Text = tlFensavo.Tl(281)
            btnEdit_article.Text = tlFensavo.Tl(506)
            btnSave_article.Text = tlFensavo.Tl(707)
            btnSave_new_article.Text = tlFensavo.Tl(515)
        Catch ex As Exception
            Call logg("Exception in ucAssembly_instructor_parts - translate_form, message: " & ex.Message)
        End Try
    End Sub
End Class
