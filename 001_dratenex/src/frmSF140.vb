''' <summary>
''' Dialog that collects up to eight dates, typed or picked from a calendar, and hands them back
''' through the dtDates array. Picking a calendar date fills the box whose slot is held in
''' strTextbox_focused, then moves focus and slot to the next box, wrapping from the eighth to the
''' first. On save, validate_dates parses each box into slots 1 to 8 of the array,
''' update_null_values turns every empty slot into a far-future placeholder, and the array is sorted
''' so real dates come first. Cancel applies only the placeholder step before closing, with no
''' parsing.
''' </summary>
Public Class frmSF140

    ''' <summary>
    ''' Nine slots, indices 0 to 8; text box N is written into index N and index 0 is never written
    ''' here, though it still takes part in the placeholder step and the sort.
    ''' </summary>
    Dim dtDate_array(8) As DateTime
    ''' <summary>
    ''' Get hands out the array object itself, so the in-place writes and the Array.Sort on save act
    ''' on the same array a caller set or reads; Set replaces it outright.
    ''' </summary>
    Public Property dtDates() As DateTime()
        Get
            Return dtDate_array
        End Get
        Set(dtValue As DateTime())
            dtDate_array = dtValue
        End Set
    End Property

    ''' <summary>
    ''' Slot "1" to "8" of the box the next calendar pick fills; empty means no box has reported
    ''' focus yet, which the pick handler treats as "1".
    ''' </summary>
    Dim strTextbox_focused As String = ""

    Private Sub frmSF140_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Limits calendar picks to today or earlier; typed text is not limited this way.
        mcSF140_datepicker.MaxDate = Today
        mcSF140_datepicker.ShowToday = False
        translate_form()
    End Sub

    Private Sub translate_form()
        Try
            ' A failure here is logged and stops the remaining captions from being set.
            Me.Text = tlFensavo.Tl(3136)
            lblSF140_header_dates.Text = tlFensavo.Tl(3134)
            btnSF140_clear.Text = tlFensavo.Tl(3135)
            btnSF140_cancel.Text = tlFensavo.Tl(484)
            btnSF140_save.Text = tlFensavo.Tl(707)
        Catch ex As Exception
            logg("Errors occurred in frmSF140, translate_form, message : " & ex.Message)
        End Try
    End Sub

    Private Sub txtSF140_date_1_GotFocus(sender As Object, e As EventArgs) Handles txtSF140_date_6.GotFocus, txtSF140_date_5.GotFocus, txtSF140_date_4.GotFocus, txtSF140_date_3.GotFocus, txtSF140_date_2.GotFocus, txtSF140_date_8.GotFocus, txtSF140_date_7.GotFocus, txtSF140_date_1.GotFocus
        Try
            ' Late-bound read of the control name; a name not matched below leaves the slot
            ' unchanged.
            Dim name = sender.name

            If name = "txtSF140_date_1" Then
                strTextbox_focused = "1"
            ElseIf name = "txtSF140_date_2" Then
                strTextbox_focused = "2"
            ElseIf name = "txtSF140_date_3" Then
                strTextbox_focused = "3"
            ElseIf name = "txtSF140_date_4" Then
                strTextbox_focused = "4"
            ElseIf name = "txtSF140_date_5" Then
                strTextbox_focused = "5"
            ElseIf name = "txtSF140_date_6" Then
                strTextbox_focused = "6"
            ElseIf name = "txtSF140_date_7" Then
                strTextbox_focused = "7"
            ElseIf name = "txtSF140_date_8" Then
                strTextbox_focused = "8"
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnSF140_clear_Click(sender As Object, e As EventArgs) Handles btnSF140_clear.Click
        Try
            clear_dates()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub clear_dates()
        txtSF140_date_1.Text = ""
        txtSF140_date_2.Text = ""
        txtSF140_date_3.Text = ""
        txtSF140_date_4.Text = ""
        txtSF140_date_5.Text = ""
        txtSF140_date_6.Text = ""
        txtSF140_date_7.Text = ""
        txtSF140_date_8.Text = ""
        ' Resets the slot as well as focusing box 1, so the next calendar pick lands in the first
        ' box.
        strTextbox_focused = "1"
        txtSF140_date_1.Focus()
    End Sub

    Private Sub frmSF140_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Try
            ' Empties the boxes and puts focus on box 1 when the form is displayed.
            clear_dates()
        Catch ex As Exception
            logg("Errors occurred in frmSF140_Shown, message : " & ex.Message)
        End Try
    End Sub

    Private Sub btnSF140_cancel_Click(sender As Object, e As EventArgs) Handles btnSF140_cancel.Click
        Try
            ' Cancel skips parsing: the array keeps what it held, default entries become the
            ' placeholder, and nothing is sorted.
            update_null_values()
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnSF140_save_Click(sender As Object, e As EventArgs) Handles btnSF140_save.Click
        Try
            ' A box with unparsable text shows a message, while all boxes empty returns False
            ' silently; either way the form stays open.
            If validate_dates() = True Then
                update_null_values()
                ' Placeholders sort after every real date. Example: with only boxes 2 and 5 filled
                ' and index 0 at its default, the two dates end up at indices 0 and 1 in date
                ' order and the seven placeholders at 2 to 8.
                Array.Sort(dtDates)
                Me.Close()
            End If
        Catch ex As Exception
            logg("Errors occurerd in btnSF140_save_Click, message : " & ex.Message)
        End Try
    End Sub

    Private Sub update_null_values()
        Dim idx As Integer = 0
        Try
            Do While idx <= UBound(dtDates)
                ' Compares only the date part, so any value on 0001-01-01, including the default a
                ' cleared slot holds, counts as empty.
                If dtDates(idx).ToString("yyyy-MM-dd") = "0001-01-01" Then
                    ' The string converts implicitly to a DateTime far beyond any date the
                    ' calendar allows, so empty slots sort last.
                    dtDates(idx) = "3999-01-01"
                End If
                idx += 1
            Loop
        Catch ex As Exception
            logg("Errors occurred in frmSF140, update_null_values, message : " & ex.Message)
        End Try
    End Sub

    Private Function validate_dates() As Boolean
        Dim valid As Boolean = False
        Try
            ' Resets slots 1 to 8 to the default DateTime so a box left empty this time does not
            ' keep an earlier value; index 0 is left alone.
            For idx As Integer = 1 To Math.Min(8, UBound(dtDates))
                dtDates(idx) = Nothing
            Next
            ' Each box follows the same rule: parsable text is stored at the box's own index and
            ' marks the input valid, an empty box is skipped, and any other text shows a message
            ' and returns False at once, leaving later slots at their default.
            If IsDate(txtSF140_date_1.Text) = True Then
                If IsNothing(txtSF140_date_8.Text) = False Then
                    dtDates(1) = CDate(txtSF140_date_1.Text)
                    valid = True
                End If
            ElseIf txtSF140_date_1.Text <> "" Then

                ' Message is built from two translated strings around the box number.
                MsgBox(tlFensavo.Tl(41) & " 1 " & tlFensavo.Tl(3122), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                Return False

            End If

            If IsDate(txtSF140_date_2.Text) = True Then
                dtDates(2) = CDate(txtSF140_date_2.Text)
                valid = True
            ElseIf txtSF140_date_2.Text <> "" Then

                MsgBox(tlFensavo.Tl(41) & " 2 " & tlFensavo.Tl(3122), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                Return False

            End If

            If IsDate(txtSF140_date_3.Text) = True Then
                dtDates(3) = CDate(txtSF140_date_3.Text)
                valid = True
            ElseIf txtSF140_date_3.Text <> "" Then

                MsgBox(tlFensavo.Tl(41) & " 3 " & tlFensavo.Tl(3122), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                Return False

            End If

            If IsDate(txtSF140_date_4.Text) = True Then
                dtDates(4) = CDate(txtSF140_date_4.Text)
                valid = True
            ElseIf txtSF140_date_4.Text <> "" Then

                MsgBox(tlFensavo.Tl(41) & " 4 " & tlFensavo.Tl(3122), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                Return False

            End If

            If IsDate(txtSF140_date_5.Text) = True Then
                dtDates(5) = CDate(txtSF140_date_5.Text)
                valid = True
            ElseIf txtSF140_date_5.Text <> "" Then

                MsgBox(tlFensavo.Tl(41) & " 5 " & tlFensavo.Tl(3122), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                Return False

            End If

            If IsDate(txtSF140_date_6.Text) = True Then
                dtDates(6) = CDate(txtSF140_date_6.Text)
                valid = True
            ElseIf txtSF140_date_6.Text <> "" Then

                MsgBox(tlFensavo.Tl(41) & " 6 " & tlFensavo.Tl(3122), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                Return False

            End If

            If IsDate(txtSF140_date_7.Text) = True Then
                dtDates(7) = CDate(txtSF140_date_7.Text)
                valid = True
            ElseIf txtSF140_date_7.Text <> "" Then

                MsgBox(tlFensavo.Tl(41) & " 7 " & tlFensavo.Tl(3122), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                Return False

            End If

            If IsDate(txtSF140_date_8.Text) = True Then
                dtDates(8) = CDate(txtSF140_date_8.Text)
                valid = True
            ElseIf txtSF140_date_8.Text <> "" Then

                MsgBox(tlFensavo.Tl(41) & " 8 " & tlFensavo.Tl(3122), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                Return False

            End If

        Catch ex As Exception
            logg("Errors occurred in validate_dates, message : " & ex.Message)
            valid = False
        End Try
        ' True only when at least one box parsed and no box held unparsable text; an exception is
        ' logged and yields False.
        Return valid
    End Function

    Private Sub mcSF140_datepicker_DateChanged(sender As Object, e As DateRangeEventArgs) Handles mcSF140_datepicker.DateChanged

    End Sub

    Private Sub mcSF140_datepicker_DateSelected(sender As Object, e As DateRangeEventArgs) Handles mcSF140_datepicker.DateSelected
        Try
            ' No box has reported focus yet, so fill the first.
            If strTextbox_focused = "" Then
                strTextbox_focused = "1"
            End If

            ' Each case writes the first selected day as yyyy-MM-dd into the slot's box, then
            ' focuses the next box and sets the slot explicitly; the focus change also fires the
            ' GotFocus handler, which sets the same slot.
            Select Case strTextbox_focused
                Case "1"
                    txtSF140_date_1.Text = mcSF140_datepicker.SelectionRange.Start.ToString("yyyy-MM-dd")
                    txtSF140_date_2.Focus()
                    strTextbox_focused = "2"
                Case "2"
                    txtSF140_date_2.Text = mcSF140_datepicker.SelectionRange.Start.ToString("yyyy-MM-dd")
                    txtSF140_date_3.Focus()
                    strTextbox_focused = "3"
                Case "3"
                    txtSF140_date_3.Text = mcSF140_datepicker.SelectionRange.Start.ToString("yyyy-MM-dd")
                    txtSF140_date_4.Focus()
                    strTextbox_focused = "4"
                Case "4"
                    txtSF140_date_4.Text = mcSF140_datepicker.SelectionRange.Start.ToString("yyyy-MM-dd")
                    txtSF140_date_5.Focus()
                    strTextbox_focused = "5"
                Case "5"
                    txtSF140_date_5.Text = mcSF140_datepicker.SelectionRange.Start.ToString("yyyy-MM-dd")
                    txtSF140_date_6.Focus()
                    strTextbox_focused = "6"
                Case "6"
                    txtSF140_date_6.Text = mcSF140_datepicker.SelectionRange.Start.ToString("yyyy-MM-dd")
                    txtSF140_date_7.Focus()
                    strTextbox_focused = "7"
                Case "7"
                    txtSF140_date_7.Text = mcSF140_datepicker.SelectionRange.Start.ToString("yyyy-MM-dd")
                    txtSF140_date_8.Focus()
                    strTextbox_focused = "8"
                Case "8"
                    txtSF140_date_8.Text = mcSF140_datepicker.SelectionRange.Start.ToString("yyyy-MM-dd")
                    ' After the eighth box, wraps back to box 1, so the next pick overwrites it.
                    txtSF140_date_1.Focus()
                    strTextbox_focused = "1"


            End Select


        Catch ex As Exception
            logg("Errors occurred in mcSF140_datepicker_DateSelected, message : " & ex.Message)
        End Try
    End Sub


End Class
