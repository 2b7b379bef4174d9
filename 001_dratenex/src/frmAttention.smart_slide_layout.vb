' Lays out a smart slide as a grid of up to six sections on a TableLayoutPanel, and answers a
' mouse-down on an overview table with an information message. A layout code (1, 2, 21, 3, 31, 32,
' 4, 41, 42, 5, 51, 52, 53 or 6) drives three methods that must agree with each other.
' setup_table_layout_panel sizes the panel's rows and columns. get_row_from_config and
' get_col_from_config place each 1-based section location in one cell of that grid.
' get_next_smart_slide_location walks a data row's object_id_N columns to find the next section
' that has an object, skipping empty ones. Every method logs its errors through logg instead of
' raising them, so callers get a fallback value rather than an exception.
Partial Public Class frmAttention
    Inherits System.Windows.Forms.Form

#Region "Variables"
#End Region

    ''' <summary>
    ''' Mouse-down handler for the overview table. It does nothing while is_paused is set, or when
    ''' strRun_mode holds anything other than empty or "Attention".
    ''' </summary>
    Private Sub MouseDown_ucOverviewTable(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            ' This uses And, not AndAlso, so both conditions are always evaluated. If either one
            ' fails, the message is skipped entirely.
            If Not is_paused And (strRun_mode = "" Or strRun_mode = "Attention") Then

                ' sender is read late-bound through its Name. A click on the control named
                ' gvGrid_view returns quietly with no message. A sender with no Name member raises
                ' an error, which the Catch logs.
                If sender.name = "gvGrid_view" Then
                    Exit Sub
                End If

                ' The message text is looked up by number through tlFensavo, so the wording is
                ' changed there, not here.
                MsgBox(tlFensavo.Tl(4868), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Fensavo Attention")
                e = Nothing
            End If
        Catch ex As Exception
            ' Failures are only logged, so an error in the text lookup or the message box does not
            ' escape this event handler.
            logg("Errors occurred in frmAttention, MouseDown_ucOverviewTable, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Returns the first location after iLocation whose object_id_&lt;n&gt; column holds a value,
    ''' so empty sections are skipped when stepping through a slide. iLocation is passed ByVal, so
    ''' the caller's variable is untouched and only the return value carries the new position.
    ''' </summary>
    Private Function get_next_smart_slide_location(row As DataRow, iLocation As Integer) As Integer
        Try
            iLocation = iLocation + 1
            ' Checks at most seven candidate columns. Example: with iLocation 2 on entry,
            ' object_id_3 is DBNull and object_id_4 has a value, so the loop stops at 4. If all
            ' seven are DBNull, the result is the entry value plus 8.
            For iNext = 0 To 6
                ' Indexing a column name the DataRow does not have throws an error. The Catch then
                ' logs it, and the location reached so far is returned.
                If IsDBNull(row.Item("object_id_" & iLocation)) = False Then
                    Exit For
                Else
                    iLocation = iLocation + 1
                    'this section has no rows check next section
                End If
            Next
        Catch ex As Exception
            logg("Errors occurred in get_next_smart_slide_location, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return iLocation
    End Function

    ''' <summary>
    ''' Gives the zero-based panel row for section iLocation under layout code iChart_config_no;
    ''' together with get_col_from_config it names one cell. Any code or location not listed falls
    ''' through to the final Return 0, so it lands on row 0, the same row as location 1.
    ''' </summary>
    Function get_row_from_config(ByVal iLocation As Integer, iChart_config_no As Integer) As Integer
        Try
            Select Case iChart_config_no
                Case 1
                    Select Case iLocation
                        Case 1
                            Return 0
                    End Select
                Case 2
                    Select Case iLocation
                        Case 1
                            Return 0
                        Case 2
                            Return 0
                    End Select
                ' Code 21 stacks two sections vertically: location 1 on row 0 and location 2 on
                ' row 1, both in column 0.
                Case 21
                    Select Case iLocation
                        Case 1
                            Return 0
                        Case 2
                            Return 1
                    End Select
                ' Code 3 puts two sections on row 0, at (0,0) and (0,1), and one at (1,0), on a 2
                ' by 2 panel.
                Case 3
                    Select Case iLocation
                        Case 1
                            Return 0
                        Case 2
                            Return 0
                        Case 3
                            Return 1
                    End Select
                ' Code 31 puts one section on the top row and two below. With the column map this
                ' gives (0,0), (1,0) and (1,1) on a 2 by 2 panel, and cell (0,1) gets no section.
                Case 31
                    Select Case iLocation
                        Case 1
                            Return 0
                        Case 2
                            Return 1
                        Case 3
                            Return 1
                    End Select
                Case 32
                    Select Case iLocation
                        Case 1
                            Return 0
                        Case 2
                            Return 0
                        Case 3
                            Return 0
                    End Select
                Case 4
                    Select Case iLocation
                        Case 1
                            Return 0
                        Case 2
                            Return 0
                        Case 3
                            Return 1
                        Case 4
                            Return 1
                    End Select
                Case 41
                    Select Case iLocation
                        Case 1
                            Return 0
                        Case 2
                            Return 0
                        Case 3
                            Return 0
                        Case 4
                            Return 1
                    End Select
                Case 42
                    Select Case iLocation
                        Case 1
                            Return 0
                        Case 2
                            Return 1
                        Case 3
                            Return 1
                        Case 4
                            Return 1
                    End Select
                Case 5
                    Select Case iLocation
                        Case 1
                            Return 0
                        Case 2
                            Return 0
                        Case 3
                            Return 1
                        Case 4
                            Return 1
                        Case 5
                            Return 1
                    End Select
                ' Code 51 has the same rows as code 5; it differs only in the column map, where
                ' location 2 sits in column 2.
                Case 51
                    Select Case iLocation
                        Case 1
                            Return 0
                        Case 2
                            Return 0
                        Case 3
                            Return 1
                        Case 4
                            Return 1
                        Case 5
                            Return 1
                    End Select
                Case 52
                    Select Case iLocation
                        Case 1
                            Return 0
                        Case 2
                            Return 0
                        Case 3
                            Return 0
                        Case 4
                            Return 1
                        Case 5
                            Return 1
                    End Select
                ' Code 53 returns the same rows as code 52, and its columns in get_col_from_config
                ' match 52 as well, so both codes give the same placement.
                Case 53
                    Select Case iLocation
                        Case 1
                            Return 0
                        Case 2
                            Return 0
                        Case 3
                            Return 0
                        Case 4
                            Return 1
                        Case 5
                            Return 1
                    End Select
                Case 6
                    Select Case iLocation
                        Case 1
                            Return 0
                        Case 2
                            Return 0
                        Case 3
                            Return 0
                        Case 4
                            Return 1
                        Case 5
                            Return 1
                        Case 6
                            Return 1
                    End Select
            End Select
        Catch ex As Exception
            logg("Errors occurred in frmAttention, get_row_from_config, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' Reached for an unlisted code or location, and also after a logged error.
        Return 0
    End Function

    ''' <summary>
    ''' Zero-based column counterpart of get_row_from_config, with the same fallback of 0 for
    ''' anything not listed.
    ''' </summary>
    Private Function get_col_from_config(ilocation As Integer, iChart_config_no As Integer) As Integer
        Try
            Select Case iChart_config_no
                Case 1
                    Select Case ilocation
                        Case 1
                            Return 0
                    End Select
                Case 2
                    Select Case ilocation
                        Case 1
                            Return 0
                        Case 2
                            Return 1
                    End Select
                Case 21
                    Select Case ilocation
                        Case 1
                            Return 0
                        Case 2
                            Return 0
                    End Select
                Case 3
                    Select Case ilocation
                        Case 1
                            Return 0
                        Case 2
                            Return 1
                        Case 3
                            Return 0
                    End Select
                Case 31
                    Select Case ilocation
                        Case 1
                            Return 0
                        Case 2
                            Return 0
                        Case 3
                            Return 1
                    End Select
                ' Code 32 is a single row of three sections, in columns 0, 1 and 2 of row 0.
                Case 32
                    Select Case ilocation
                        Case 1
                            Return 0
                        Case 2
                            Return 1
                        Case 3
                            Return 2
                    End Select
                Case 4
                    Select Case ilocation
                        Case 1
                            Return 0
                        Case 2
                            Return 1
                        Case 3
                            Return 0
                        Case 4
                            Return 1
                    End Select
                Case 41
                    Select Case ilocation
                        Case 1
                            Return 0
                        Case 2
                            Return 1
                        Case 3
                            Return 2
                        Case 4
                            Return 0
                    End Select
                ' Code 42 is the mirror of code 41: one section alone at (0,0) and three across
                ' row 1, on a 2 by 3 panel.
                Case 42
                    Select Case ilocation
                        Case 1
                            Return 0
                        Case 2
                            Return 0
                        Case 3
                            Return 1
                        Case 4
                            Return 2
                    End Select
                Case 5
                    Select Case ilocation
                        Case 1
                            Return 0
                        Case 2
                            Return 1
                        Case 3
                            Return 0
                        Case 4
                            Return 1
                        Case 5
                            Return 2
                    End Select
                ' Example for code 51: location 2 goes to (0,2), so row 0 uses columns 0 and 2.
                ' The remaining three sections fill row 1 at (1,0), (1,1) and (1,2), and column 1
                ' of row 0 gets no section from this map.
                Case 51
                    Select Case ilocation
                        Case 1
                            Return 0
                        Case 2
                            Return 2
                        Case 3
                            Return 0
                        Case 4
                            Return 1
                        Case 5
                            Return 2
                    End Select
                Case 52
                    Select Case ilocation
                        Case 1
                            Return 0
                        Case 2
                            Return 1
                        Case 3
                            Return 2
                        Case 4
                            Return 0
                        Case 5
                            Return 1
                    End Select
                Case 53
                    Select Case ilocation
                        Case 1
                            Return 0
                        Case 2
                            Return 1
                        Case 3
                            Return 2
                        Case 4
                            Return 0
                        Case 5
                            Return 1
                    End Select
                Case 6
                    Select Case ilocation
                        Case 1
                            Return 0
                        Case 2
                            Return 1
                        Case 3
                            Return 2
                        Case 4
                            Return 0
                        Case 5
                            Return 1
                        Case 6
                            Return 2
                    End Select
            End Select
        Catch ex As Exception
            logg("Errors occurred in frmAttention, get_col_from_config, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Sizes the panel's grid for a layout code. The counts must cover every cell that
    ''' get_row_from_config and get_col_from_config return for the same code. Only RowCount and
    ''' ColumnCount are set here; the row and column size styles are left as they are.
    ''' </summary>
    Public Sub setup_table_layout_panel(ByRef tblpPanel As TableLayoutPanel, ByVal section_count As Integer)
        Try
            With tblpPanel
                ' Several codes share a grid. Codes 3, 31 and 4 all use 2 by 2, and codes 41, 42,
                ' 5, 51, 52, 53 and 6 all use 2 by 3. They differ only in which cells the row and
                ' column maps fill.
                Select Case section_count
                    Case 1
                        .RowCount = 1
                        .ColumnCount = 1
                    Case 2
                        .RowCount = 1
                        .ColumnCount = 2
                    Case 21
                        .RowCount = 2
                        .ColumnCount = 1
                    Case 3
                        .RowCount = 2
                        .ColumnCount = 2
                    Case 31
                        .RowCount = 2
                        .ColumnCount = 2
                    Case 32
                        .RowCount = 1
                        .ColumnCount = 3
                    Case 4
                        .RowCount = 2
                        .ColumnCount = 2
                    Case 41
                        .RowCount = 2
                        .ColumnCount = 3
                    Case 42
                        .RowCount = 2
                        .ColumnCount = 3
                    Case 5
                        .RowCount = 2
                        .ColumnCount = 3
                    Case 51
                        .RowCount = 2
                        .ColumnCount = 3
                    Case 52
                        .RowCount = 2
                        .ColumnCount = 3
                    Case 53
                        .RowCount = 2
                        .ColumnCount = 3
                    Case 6
                        .RowCount = 2
                        .ColumnCount = 3
                    ' Any other code, including 0 or a negative value, falls back to a single
                    ' cell. This matches the (0,0) placement that the row and column maps give for
                    ' unknown codes.
                    Case Else
                        .RowCount = 1
                        .ColumnCount = 1
                End Select
            End With
        Catch ex As Exception
            ' Errors are logged and not raised, so the panel keeps whatever counts were already
            ' applied.
            logg("Errors occurred in setup_table_layout_panel, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

End Class
