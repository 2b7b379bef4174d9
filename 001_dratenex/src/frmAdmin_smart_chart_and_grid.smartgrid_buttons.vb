' Handles the admin form's buttons and grid events for smart charts, grids and related display
' types. The update, edit, delete and save buttons each read the shared run mode in strRun_mode
' and pass control to the routine for that display type. The two grids' selection handlers both
' write the one shared field iLast_selected_record_no, and each falls back to -1 when no record
' number can be read. A separate handler lets the user browse for a background picture file and
' puts the chosen path into the background pictures combo box.
Partial Public Class frmAdmin_smart_chart_and_grid
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub btnAdmin_attention_smartgrid_update_Click(sender As Object, e As EventArgs) Handles btnAdmin_attention_smartgrid_update.Click
        ' The mode is upper-cased before matching, so "Grid" or "grid" both go to update_grid. A
        ' mode not in this list, or an empty one, matches no case and the click does nothing.
        Select Case UCase(strRun_mode)
            Case "GRID"
                update_grid()
            Case "CHART"
                update_chart()
            Case "MIXED_SLIDE"
                update_mixed_slide()
            Case "WEB"
                update_web()
            Case "GAUGE"
                update_gauge()
            Case "FOUR_PACK"
                update_four_pack()
            Case "THREE_STEP_INDICATOR"
                update_three_step_indicator()
            Case "PDF"
                Update_pdf()
        End Select
    End Sub

    Private Sub btnAdmin_attention_smartgrid_edit_Click(sender As Object, e As EventArgs) Handles btnAdmin_attention_smartgrid_edit.Click
        ' Uses the same case-insensitive mode routing as the update button. THREE_STEP_INDICATOR
        ' is the one mode whose routine name ends in _record.
        Select Case UCase(strRun_mode)
            Case "GRID"
                edit_grid()
            Case "CHART"
                edit_chart()
            Case "MIXED_SLIDE"
                edit_mixed_slide()
            Case "WEB"
                edit_web()
            Case "GAUGE"
                edit_gauge()
            Case "FOUR_PACK"
                edit_four_pack()
            Case "THREE_STEP_INDICATOR"
                edit_three_step_indicator_record()
            Case "PDF"
                edit_PDF()
        End Select
    End Sub

    Private Sub btnAdmin_attention_smartgrid_delete_Click(sender As Object, e As EventArgs) Handles btnAdmin_attention_smartgrid_delete.Click
        ' Uses the same mode routing. An unknown mode is ignored with no message.
        Select Case UCase(strRun_mode)
            Case "GRID"
                delete_grid()
            Case "CHART"
                delete_chart()
            Case "MIXED_SLIDE"
                delete_mixed_slide()
            Case "WEB"
                delete_web()
            Case "GAUGE"
                delete_gauge()
            Case "FOUR_PACK"
                delete_four_pack()
            Case "THREE_STEP_INDICATOR"
                delete_three_step_indicator()
            Case "PDF"
                delete_pdf()
        End Select
    End Sub

    Private Sub btnAdmin_attention_smartgrid_save_Click(sender As Object, e As EventArgs) Handles btnAdmin_attention_smartgrid_save.Click
        ' Uses the same mode routing. Each routine listed here must exist for its mode, or that
        ' mode's save button has no effect.
        Select Case UCase(strRun_mode)
            Case "GRID"
                save_grid()
            Case "CHART"
                save_chart()
            Case "MIXED_SLIDE"
                save_mixed_slide()
            Case "WEB"
                save_web()
            Case "GAUGE"
                save_gauge()
            Case "FOUR_PACK"
                save_four_pack()
            Case "THREE_STEP_INDICATOR"
                save_three_step_indicator()
            Case "PDF"
                save_PDF()
        End Select

    End Sub


    Private Sub txtAdmin_smartchart_and_grid_heading_fontsize_TextChanged(sender As Object, e As EventArgs) Handles txtAdmin_smartchart_and_grid_heading_fontsize.TextChanged
        ' TextChanged fires on every edit of the box, so the preview is rebuilt after each
        ' keystroke and not only once typing is finished.
        update_font_preview()
    End Sub

    Private Sub dgvAdmin_attention_smartchart_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvAdmin_attention_smartchart.CellContentClick

    End Sub

    ''' <summary>
    ''' Both grids write to the same field, so whichever grid's selection changed last sets the
    ''' record number that the rest of the form sees.
    ''' </summary>
    Private Sub dgvAdmin_attention_smartchart_SelectionChanged(sender As Object, e As EventArgs) Handles dgvAdmin_attention_smartchart.SelectionChanged
        Dim g As New DataGridViewRow
        Try
            ' With no row selected, Item(0) throws and the catch sets
            ' iLast_selected_record_no to -1 and logs the error.
            g = dgvAdmin_attention_smartchart.SelectedRows.Item(0)
            If IsNothing(g) = False Then
                ' A record_no cell that is empty or not a number also throws here and sets the
                ' value to -1.
                iLast_selected_record_no = CInt(g.Cells("record_no").Value)
            Else
                iLast_selected_record_no = -1
            End If
        Catch ex As Exception
            ' The -1 fallback lets other code tell that there is no valid selection without having
            ' to handle an exception itself.
            iLast_selected_record_no = -1
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, dgvAdmin_attention_smartchart_SelectionChanged, message : " & ex.Message)
        End Try

    End Sub

    Private Sub btnAdmin_attention_smartgrid_cancel_Click(sender As Object, e As EventArgs) Handles btnAdmin_attention_smartgrid_cancel.Click
        ' Calls Dispose directly rather than Close, and no save routine runs here first.
        Me.Dispose()
    End Sub

    Private Sub dgvAdmin_attention_smartgrid_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvAdmin_attention_smartgrid.CellContentClick

    End Sub

    ''' <summary>
    ''' Keeps the same rules as the chart grid handler above, so both grids leave
    ''' iLast_selected_record_no in the same state.
    ''' </summary>
    Private Sub dgvAdmin_attention_smartgrid_SelectionChanged(sender As Object, e As EventArgs) Handles dgvAdmin_attention_smartgrid.SelectionChanged
        Dim g As New DataGridViewRow
        Try
            ' As in the chart grid, an empty selection or unreadable record_no throws here. The
            ' value is set to -1 and the error is logged.
            g = dgvAdmin_attention_smartgrid.SelectedRows.Item(0)
            If IsNothing(g) = False Then
                iLast_selected_record_no = CInt(g.Cells("record_no").Value)
            Else
                iLast_selected_record_no = -1
            End If
        Catch ex As Exception
            iLast_selected_record_no = -1
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, dgvAdmin_attention_smartgrid_SelectionChanged, message : " & ex.Message)
        End Try

    End Sub

    Private Sub btnAdmin_attention_smartgrid_backdrop_Click(sender As Object, e As EventArgs)
        Dim vChart_heading_background_dia As New OpenFileDialog
        Try
            With vChart_heading_background_dia
                ' The dialog title is built from two entries in the tlFensavo lookup, joined by a
                ' space.
                .Title = tlFensavo.Tl(582) & " " & tlFensavo.Tl(877)
                ' When the combo already holds text, that text is used as the folder to start
                ' browsing in. When it is empty, the process's current directory is used instead.
                If cbxAdmin_attention_smartgrid_DB_background_pictures.Text <> "" Then
                    .InitialDirectory = cbxAdmin_attention_smartgrid_DB_background_pictures.Text
                Else
                    .InitialDirectory = IO.Directory.GetCurrentDirectory
                End If
                .Filter = tlFensavo.Tl(2245) & " (*.*)|*.*|" & tlFensavo.Tl(2245) & " (*.*)|*.*"
            End With
            If vChart_heading_background_dia.ShowDialog = DialogResult.OK Then
                cbxAdmin_attention_smartgrid_DB_background_pictures.Text = vChart_heading_background_dia.FileName
            Else
                ' Cancelling the dialog clears the combo, so a path chosen earlier is lost and not
                ' kept.
                cbxAdmin_attention_smartgrid_DB_background_pictures.Text = ""
            End If
        Catch ex As Exception
            logg("Errors occurred in btnAdmin_attention_smartgrid_backdrop_Click, message : " & ex.Message)
        Finally
            ' Dispose runs in Finally, so the dialog is released even when setting it up or
            ' showing it throws.
            vChart_heading_background_dia.Dispose()
        End Try


    End Sub


End Class
