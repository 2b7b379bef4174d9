' Pages a fourteen-row stop reason history grid up and down over parallel history arrays, and
' handles a few other form events. The up, down and last buttons each call
' navigate_stop_reason_history. It moves the shared first-row index intShow_first_stop_history and
' then rewrites every column of AlStop_reason_history_control from the arrays at that offset.
' stop_reason_hst_machine, its description, start, stop, time, duration, reason and
' stop_reason_note arrays are read with the same index, so each must be readable wherever the
' window reaches. The grid selection handler records the chosen material and card numbers.
Imports Newtonsoft.Json
Imports System.IO.Ports

Imports System.Data.OleDb

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Last index of the window, moved with the first index, but the row loops read only
    ''' intShow_first_stop_history.
    ''' </summary>
    Dim intShow_last_stop_history As Integer
    ''' <summary>
    ''' When equal to "active", the fourth column shows formatted stop durations instead of
    ''' stop_reason_hst_time.
    ''' </summary>
    Dim special_function117_status As String

    ''' <summary>
    ''' Sets the window start from the direction flags, then refills fourteen rows per column block;
    ''' first and last only matter together with up or down respectively.
    ''' </summary>
    Private Sub navigate_stop_reason_history(ByVal up As Boolean, ByVal down As Boolean, ByVal first As Boolean, ByVal last As Boolean)
        Dim X As Integer = 0
        Try
            Dim i As Integer
            Dim j As Integer
            Dim y As Integer
            Dim intMissing_rows As Integer
            If down Then
                If last Then
                    ' Jumps to the end, e.g. UBound 30 gives first index 16 and last 30; a short
                    ' history clamps to 0.
                    y = UBound(stop_reason_hst_machine) - 14
                    If y < 0 Then y = 0
                    intShow_first_stop_history = y
                    intShow_last_stop_history = UBound(stop_reason_hst_machine)
                Else
                    y = intShow_first_stop_history + 1
                    intShow_first_stop_history = intShow_first_stop_history + 1
                    intShow_last_stop_history = intShow_first_stop_history + 14
                    ' Stops scrolling at UBound - 14, e.g. UBound 20 with first 6 becomes 7, then
                    ' snaps back to 6, so repeated down clicks stay put.
                    If intShow_first_stop_history + 14 >= UBound(stop_reason_hst_machine) Then
                        intShow_first_stop_history = UBound(stop_reason_hst_machine) - 14
                        ' Short histories make UBound - 14 negative, so the window falls back to
                        ' the top.
                        If intShow_first_stop_history < 0 Or intShow_first_stop_history > UBound(stop_reason_hst_machine) Then
                            intShow_first_stop_history = 0
                        End If
                    End If
                End If
            End If


            If up Then
                If first Then
                    y = 0
                    intShow_first_stop_history = y
                    intShow_last_stop_history = 14
                Else
                    ' Raising 0 to 1 before the decrement keeps the first index from going below
                    ' 0.
                    If intShow_first_stop_history < 1 Then
                        intShow_first_stop_history = 1
                    End If
                    y = intShow_first_stop_history - 1
                    intShow_first_stop_history = intShow_first_stop_history - 1
                    intShow_last_stop_history = intShow_last_stop_history - 1
                    If y <= 0 Then
                        y = 0
                    End If
                End If
            End If
            ' For short histories j trims the rows filled, e.g. UBound 10 gives j = 4, so each
            ' column loop fills 10 rows and the rest keep their old text.
            Dim intFreeRows As Integer = UBound(stop_reason_hst_machine)
            If intFreeRows < 14 Then
                j = 14 - intFreeRows
            Else
                j = 0
            End If

            X = 0
            For i = 0 To 13 - j
                ' Column block 0-13 shows the machine description instead of the machine when
                ' special function 36 is active.
                If special_function36_status = "active" Then
                    AlStop_reason_history_control(i).text = stop_reason_hst_machine_desc(X + intShow_first_stop_history)
                Else
                    AlStop_reason_history_control(i).text = stop_reason_hst_machine(X + intShow_first_stop_history)
                End If
                X += 1
            Next

            X = 0
            ' Blocks 14-27, 28-41 and 42-55 hold start, stop and time or duration for the same
            ' entries.
            For i = 14 To 27 - j
                AlStop_reason_history_control(i).text = (stop_reason_hst_start(X + intShow_first_stop_history))
                X += 1
            Next

            X = 0
            For i = 28 To 41 - j
                AlStop_reason_history_control(i).text = stop_reason_hst_stopp(X + intShow_first_stop_history)
                X += 1
            Next

            X = 0
            For i = 42 To 55 - j
                If special_function117_status = "active" Then
                    AlStop_reason_history_control(i).text = CStr(stop_reason_hst_stopp_duration_formatted(X + intShow_first_stop_history))
                Else
                    AlStop_reason_history_control(i).text = stop_reason_hst_time(X + intShow_first_stop_history)
                End If

                X += 1
            Next

            X = 0
            For i = 56 To 69 - j
                ' With a note the reason block 56-69 shows the trimmed reason and note on two
                ' lines, top-aligned; without one it shows the reason alone, middle-aligned.
                If stop_reason_note(X + intShow_first_stop_history) <> "" Then
                    AlStop_reason_history_control(i).textalign = ContentAlignment.TopLeft
                    AlStop_reason_history_control(i).font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular)
                    AlStop_reason_history_control(i).text = Trim(stop_reason_hst_stop_reason(X + intShow_first_stop_history)) & vbNewLine & Trim(stop_reason_note(X + intShow_first_stop_history))
                Else
                    ''following code is here to remove reason note if exist when PLC remove it
                    AlStop_reason_history_control(i).textalign = ContentAlignment.MiddleLeft
                    AlStop_reason_history_control(i).font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular)
                    AlStop_reason_history_control(i).text = Trim(stop_reason_hst_stop_reason(X + intShow_first_stop_history))
                End If
                AlStop_reason_history_control(i).visible = True
                X += 1
            Next

            X = 0

            X = 0

            ' Controls 84-97 are shown in front only for rows whose note is neither empty nor
            ' "@!".
            For i = 84 To 97 - j
                If stop_reason_note(X + intShow_first_stop_history) <> "@!" And stop_reason_note(X + intShow_first_stop_history) <> "" Then


                    AlStop_reason_history_control(i).Visible = True
                    AlStop_reason_history_control(i).bringtofront
                Else
                    AlStop_reason_history_control(i).Visible = False
                    AlStop_reason_history_control(i).sendtoback
                End If

                X += 1
            Next

            X = 0
            For i = 98 To 111 - j
                ' Controls 98-111 are the opposite of 84-97: hidden when a real note exists,
                ' otherwise shown unless bolSUO is set.
                If stop_reason_note(X + intShow_first_stop_history) <> "@!" And stop_reason_note(X + intShow_first_stop_history) <> "" Then


                    AlStop_reason_history_control(i).Visible = False
                    AlStop_reason_history_control(i).sendtoback
                Else
                    If bolSUO Then


                        AlStop_reason_history_control(i).Visible = False
                        AlStop_reason_history_control(i).sendtoback
                    Else

                        AlStop_reason_history_control(i).Visible = True
                        AlStop_reason_history_control(i).bringtofront
                    End If
                End If

                X += 1
            Next

            ' Shows controls 70 up to 83 - missing rows, e.g. UBound 10 gives 70-79, while UBound
            ' 20 gives -6 missing rows, capped to 70-83; none are hidden here.
            intMissing_rows = 14 - intFreeRows
            If intMissing_rows < 14 Then
                X = 83 - intMissing_rows
                If X > 83 Then X = 83

                For i = 70 To X
                    AlStop_reason_history_control(i).Visible = True
                Next
            End If
            paint_panel_background_from_ds()
        Catch ex As Exception
            ' Logs the flags, control count, array bound and the column offset X reached, to
            ' locate an out-of-range index.
            modShared.logg("Error navigate_stop_reason_history(), " & ex.Message & vbCrLf & "Up:" & up.ToString & ", Down:" & down.ToString & ", Last:" & last.ToString & ", First:" & first.ToString & vbCrLf & "AlStop_reason_history_control.count: " & AlStop_reason_history_control.Count & ", Ubound(stop_reason_hst_stop_reason):" & UBound(stop_reason_hst_stop_reason).ToString & ", X:" & X.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnStop_reason_hst_up_Click(sender As Object, e As EventArgs) Handles btnStop_reason_hst_up.Click
        Try
            ' Blocks the return-to-main timer or control while the grid is rewritten; Finally
            ' re-enables it even when logging an error.
            back_to_main_tab.Enabled = False
            ' Navigation runs only when the history has more than one slot.
            If UBound(stop_reason_hst_machine) > 0 Then
                navigate_stop_reason_history(True, False, False, False)
            End If

        Catch ex As Exception
            modShared.logg("Error btnStop_reason_hst_up_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            back_to_main_tab.Enabled = True
        End Try
    End Sub

    Private Sub btnStop_reason_hst_down_Click(sender As Object, e As EventArgs) Handles btnStop_reason_hst_down.Click
        Try
            back_to_main_tab.Enabled = False
            If UBound(stop_reason_hst_machine) > 0 Then
                ' Scrolls the window one entry towards the end of the history.
                navigate_stop_reason_history(False, True, False, False)
            End If
        Catch ex As Exception
            modShared.logg("Error btnStop_reason_hst_down_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            back_to_main_tab.Enabled = True
        End Try
    End Sub

    Private Sub btnStop_reason_hst_last_Click(sender As Object, e As EventArgs) Handles btnStop_reason_hst_last.Click
        Try
            back_to_main_tab.Enabled = False
            If UBound(stop_reason_hst_machine) > 0 Then
                ' Last is handled inside the down branch, so both flags must be true.
                navigate_stop_reason_history(False, True, False, True)
            End If
        Catch ex As Exception
            modShared.logg("Error btnStop_reason_hst_last_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            back_to_main_tab.Enabled = True
        End Try

    End Sub

    Private Sub po_panel1_Paint(sender As Object, e As PaintEventArgs) Handles po_panel1.Paint

    End Sub

    Private Sub dgvMateriel_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvMateriel.CellContentClick

    End Sub

    Private Sub dgvMateriel_SelectionChanged(sender As Object, e As EventArgs) Handles dgvMateriel.SelectionChanged

        Try
            ' CurrentRow is Nothing when the grid has no selection, so the stored numbers keep
            ' their previous values.
            If Not IsNothing(dgvMateriel.CurrentRow) Then
                strLast_part_no_selected = dgvMateriel.CurrentRow.Cells("material_no").Value
                strLast_card_no_selected = dgvMateriel.CurrentRow.Cells("card_no").Value
            End If
        Catch ex As Exception
            logg("Errors occurred in dgvMateriel_SelectionChanged, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Public Function get_form_location() As Point
        ' Returns a fresh Point holding the form's current screen coordinates.
        Dim pt As New Point
        pt.X = Me.Location.X
        pt.Y = Me.Location.Y
        Return pt
    End Function

    Public Function get_form_size() As System.Drawing.Size
        Return Me.Size
    End Function

    Private Sub gpbOrder_coming_torders_Enter(sender As Object, e As EventArgs) Handles gpbOrder_coming_torders.Enter

    End Sub

End Class
