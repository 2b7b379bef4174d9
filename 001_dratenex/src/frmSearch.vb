''' <summary>
''' Lookup dialog that lets the user filter one table of a DataSet supplied by the caller and pick a
''' value from it. The caller sets DsSearch and StrSearch_type before showing the form. Load then
''' uses the type to choose the table, the column the filter tests and the grid headers. Each
''' keystroke either applies a LIKE filter, built from StrSearch and the typed text, to the shared
''' DataView or clears that filter, and the grid always shows this view. Choose copies the key
''' column of the current row into StrChoosen, which the caller reads after the form closes; Cancel
''' leaves it untouched.
''' </summary>
Public Class frmSearch

    ''' <summary>
    ''' Filled by the caller before Load. The selected mode expects an object_work_order or
    ''' fensavo_search_card table in it.
    ''' </summary>
    Public DsSearch As DataSet

    ''' <summary>
    ''' StrSearch_type must be "Parts", "Tools" or "card_no" when Load runs. Load overwrites
    ''' StrTable and StrSearch, and StrChoosen holds the result.
    ''' </summary>
    Public StrTable As String, StrSearch As String, StrSearch_type As String, StrChoosen As String

    ''' <summary>
    ''' One view is reused for the whole session, so filtering and clearing only change its
    ''' RowFilter.
    ''' </summary>
    Dim dvSearch As New DataView
    ''' <summary>
    ''' Heading chosen in Load, put back when the search text becomes too short.
    ''' </summary>
    Dim StrHead As String

    Private Sub frmSearch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not String.IsNullOrEmpty(usFensavo.skin) Then DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(usFensavo.skin)
        translate_form()

        ' Each mode sets the heading, the table, the opening of the LIKE filter and the grid's
        ' columns and headers. The column names must exist in the table, or Columns.Item throws.
        Select Case StrSearch_type
            Case "Parts"
                lblHead.Text = tlFensavo.Tl(1543)

                StrTable = "object_work_order"
                ' This is an unfinished filter: search_ds_for_matches appends the text and "%'",
                ' so typing abc gives search_text like '%abc%'.
                StrSearch = "search_text like '%"

                dvSearch.Table = DsSearch.Tables(StrTable)
                dgvSearch.DataSource = dvSearch

                ' search_text only feeds the filter, so it is hidden.
                dgvSearch.Columns.Item("search_text").Visible = False

                dgvSearch.Columns.Item("part_no").HeaderText = tlFensavo.Tl(393)  'part_no
                dgvSearch.Columns.Item("part_description").HeaderText = tlFensavo.Tl(19) 'part_description

            Case "Tools"
                lblHead.Text = tlFensavo.Tl(1546)

                StrTable = "object_work_order"
                StrSearch = "tool_id like '%"

                dvSearch.Table = DsSearch.Tables(StrTable)
                dgvSearch.DataSource = dvSearch

                dgvSearch.Columns.Item("tool_id").HeaderText = tlFensavo.Tl(777)      'tool_id

            Case "card_no"
                lblHead.Text = tlFensavo.Tl(172) & " " & tlFensavo.Tl(848)

                StrSearch = "search_field like '%"

                StrTable = "fensavo_search_card"

                dvSearch.Table = DsSearch.Tables(StrTable)
                dgvSearch.DataSource = dvSearch

                dgvSearch.Columns.Item("search_field").Visible = False
                dgvSearch.Columns.Item("card_no").HeaderText = tlFensavo.Tl(848) 'card_no
                dgvSearch.Columns.Item("work_order_no").HeaderText = tlFensavo.Tl(586) 'ordre_no
                dgvSearch.Columns.Item("part_no").HeaderText = tlFensavo.Tl(1594) 'works_order_part_no
                dgvSearch.Columns.Item("op_number").HeaderText = tlFensavo.Tl(1666) 'operation_seq_no
                dgvSearch.Columns.Item("machine_id").HeaderText = tlFensavo.Tl(179) 'machine_id

                dgvSearch.DataSource = dvSearch


        End Select

        ' Captured after the Select so it holds the mode's heading.
        StrHead = lblHead.Text
        ' Focus goes to the search box so typing starts filtering at once.
        txtSearch.Select()
    End Sub

    Private Sub translate_form()
        ' Translation failures are only logged; the form keeps its designer captions.
        Try
            Text = tlFensavo.Tl(415)
            btnCancel.Text = tlFensavo.Tl(484)
            btnChoose.Text = tlFensavo.Tl(172)
            btnSearch.Text = tlFensavo.Tl(415)

        Catch ex As Exception
            logg("error translate_form frmSearch(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        ' Only the trimmed length decides. "ab " clears the filter, while "abc " filters with the
        ' untrimmed text, trailing space included.
        If Len(Trim(txtSearch.Text)) > 2 Then
            lblHead.Text = tlFensavo.Tl(415) & " " & txtSearch.Text
            search_ds_for_matches()
        ElseIf Len(Trim(txtSearch.Text)) <= 2 Then
            clear_ds()
            lblHead.Text = StrHead

        End If
    End Sub
    Private Sub search_ds_for_matches()
        ' A filter expression the view rejects is caught and logged here instead of reaching the
        ' user.
        Try
            ' Doubling single quotes keeps a typed ' from closing the string literal in the
            ' filter, so O'Neil becomes O''Neil.
            Dim search_str As String = txtSearch.Text.Replace("'", "''")
            dvSearch.Table = DsSearch.Tables(StrTable)
            dvSearch.RowFilter = StrSearch & search_str & "%'"
            ' The grid shows dvSearch, so the table in DsSearch itself
            ' is never filtered.
            dgvSearch.DataSource = dvSearch

        Catch ex As Exception
            logg("errors occurred in search_ds_for_matches, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub clear_ds()
        ' The filter is cleared, so every row comes back.
        dvSearch.RowFilter = String.Empty
        dvSearch.Table = DsSearch.Tables(StrTable)
        dgvSearch.DataSource = dvSearch

    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click

    End Sub

    Private Sub btnChoose_Click(sender As Object, e As EventArgs) Handles btnChoose.Click
        Dim dgvSearchRow As DataGridViewRow

        ' CurrentRow is Nothing when the grid has no rows or no current cell.
        dgvSearchRow = dgvSearch.CurrentRow

        Try
            If IsNothing(dgvSearchRow) Then
                MsgBox(tlFensavo.Tl(498), vbOKOnly, tlFensavo.Tl(492))
                ' Exit Try skips the copy but not the Close below, so the form still closes with
                ' StrChoosen unchanged.
                Exit Try
            End If

            Select Case StrSearch_type
                Case "Parts"
                    ' DBNull is turned into an empty string, so the caller receives a string in
                    ' either case.
                    If Not IsDBNull(dgvSearchRow.Cells("part_no").Value) Then
                        StrChoosen = dgvSearchRow.Cells("part_no").Value
                    Else
                        StrChoosen = ""
                    End If
                    Exit Select

                Case "Tools"
                    If Not IsDBNull(dgvSearchRow.Cells("tool_id").Value) Then
                        StrChoosen = dgvSearchRow.Cells("tool_id").Value
                    Else
                        StrChoosen = ""
                    End If
                    Exit Select

                Case "card_no"
                    If Not IsDBNull(dgvSearchRow.Cells("card_no").Value) Then
                        StrChoosen = dgvSearchRow.Cells("card_no").Value
                    Else
                        StrChoosen = ""
                    End If
                    Exit Select

            End Select

        Catch ex As Exception
            logg("errors occurred in search_ds_for_matches, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        Me.Close()

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' StrChoosen is not touched, so the caller sees whatever it held before.
        Me.Close()

    End Sub

End Class
