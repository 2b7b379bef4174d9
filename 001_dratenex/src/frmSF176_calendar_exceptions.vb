' Lets the user book a machine-specific calendar exception, meaning one shift code applied over a
' from/to window built from separate date and time pickers. Load translates the captions, fetches
' the shift list from the web service and sets the pickers to now. The shift box opens a grid
' picker over that shift list. Save validates the input, then joins each date and time pair into
' one "yyyy-MM-dd HH:mm:ss" string and sends both to the service with the machine id. Edits to the
' four pickers are checked by verify_datetime_change only once the form has been shown and while
' the form is not writing suggested values itself.
Imports DevExpress.XtraEditors.Controls

Public Class frmSF176_calendar_exceptions

    ''' <summary>
    ''' Set only in the Shown handler, so the defaults that init_form writes during Load do not
    ''' trigger the past-time and day-span checks.
    ''' </summary>
    Dim bolShown As Boolean = False
    ''' <summary>
    ''' True only while verify_datetime_change writes the pickers itself, so the EditValueChanged
    ''' events those writes raise return at once instead of re-checking and prompting again.
    ''' </summary>
    Dim bolSuggested_time_set As Boolean = False
    ''' <summary>
    ''' Filled once in init_form and read by txtShiftcode_Click for both the picker lists and its
    ''' grid.
    ''' </summary>
    Dim dsShift_codes As New DataSet

    Private Sub frmSF176_calendar_exceptions_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Try

            translate_form()

            init_form()


        Catch ex As Exception


        End Try
    End Sub

    Private Function get_full_date(ByVal dtDate As Date, ByVal dtTime As Date) As String

        Dim strFull_date As String

        Try

            ' Characters 0 to 9 of the first formatted value are the date and characters 11 to 18
            ' of the second are HH:mm:ss, so the result is a 19-character "date time" string taken
            ' from two different pickers.
            strFull_date = Format(dtDate, "yyyy-MM-dd HH:mm:ss").Substring(0, 10) & " " & Format(dtTime, "yyyy-MM-dd HH:mm:ss").Substring(11, 8)

        Catch ex As Exception

            ' On failure the error is only logged and the string is returned as it stands.
            logg("Errors occurred in frmSF176_calendar_exception, get_full_date, message : " & ex.Message)

        End Try

        Return strFull_date

    End Function

    Private Sub translate_form()

        Try

            lblSelect_shiftcode.Text = tlFensavo.Tl(4028)

            lblDate_from.Text = tlFensavo.Tl(4009)
            lblTo_date.Text = tlFensavo.Tl(4010)

            btnSF176_close.Text = tlFensavo.Tl(792)
            btnSF176_save.Text = tlFensavo.Tl(43)

            Me.Text = tlFensavo.Tl(4029)
            gcSF176_calendar_exceptions.Text = tlFensavo.Tl(4029)

        Catch ex As Exception

            logg("Errors occurred in frmSF176_calendar_exceptions, translate_form, message : " & ex.Message)

        End Try

    End Sub

    Private Sub init_form()

        Try

            ' Replaces the empty DataSet created with the field; if the call throws, the empty one
            ' remains and the picker has no rows.
            dsShift_codes = objws.fensavo_get_shifts(StrCompany_id, StrCompany_key)

            ' bolShown is still False here, so the change events these assignments raise do
            ' nothing.
            deDate_from.Text = Format(Now, "yyyy-MM-dd")
            deDate_to.Text = Format(Now, "yyyy-MM-dd")

            deTime_from.EditValue = Now
            deTime_to.EditValue = Now

        Catch ex As Exception

            logg("Errors occurred in frmSF176_calendar_exceptions, message : " & ex.Message)

        End Try

    End Sub

    Private Sub txtShiftcode_Click(sender As Object, e As EventArgs) Handles txtShiftcode.Click

        Dim frmKey As New frmKeyboard
        Dim strTmp As String
        Dim arrl_descr As New ArrayList
        Dim arrl_val As New ArrayList
        Dim arrl_hidden_retval As New ArrayList
        Dim arrl_hidden_retname As New ArrayList

        Try

            ' Both lists come from the same DataSet in row order, so index i of the values matches
            ' index i of the descriptions.
            arrl_val = dataset_to_arraylist(dsShift_codes, "shift_code")
            arrl_descr = dataset_to_arraylist(dsShift_codes, "shift_description")

            arrl_hidden_retname.Add("shift_code")
            arrl_hidden_retname.Add("shift_description")

            arrl_hidden_retval.Add("shift_code")
            arrl_hidden_retval.Add("shift_description")

            frmKey.show_input_form(strTmp, "tabpInput_choose_by_grid", tlFensavo, arrl_descr, arrl_val, 0, "Fensavo eTouch", tlFensavo.Tl(4030), 0, 0, dsShift_codes, "", arrl_hidden_retname, arrl_hidden_retval, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)

            ' A blank choice, for example a cancelled picker, leaves the current shift text
            ' untouched.
            If Trim(strTmp) <> "" Then
                txtShiftcode.Text = strTmp
            End If

        Catch ex As Exception

            logg("Errors occurred in frmSF176_calendar_exceptions, txtShiftcode_Click, message : " & ex.Message)

        End Try

    End Sub
    Private Sub txtShiftcode_EditValueChanged(sender As Object, e As EventArgs) Handles txtShiftcode.EditValueChanged

    End Sub

    Private Sub txtShiftcode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtShiftcode.KeyDown

        Try

            ' Any key press opens the picker in place of typing; the click handler ignores its
            ' sender and event arguments, so passing Nothing is harmless.
            txtShiftcode_Click(Nothing, Nothing)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnSF176_save_Click(sender As System.Object, e As System.EventArgs) Handles btnSF176_save.Click

        Try

            If verify_entered_data() = False Then
                Exit Sub
            End If

            ' Only a reply equal to "OK", compared case-insensitively through UCase, counts as
            ' success; every other reply shows the error message. The shift argument is element 0
            ' of what divide returns for the box text and ":".
            If UCase(objws.fensavo_SF176_create_machinespecific_calendar_exception(StrCompany_id, StrCompany_key, get_full_date(deDate_from.EditValue, deTime_from.EditValue), get_full_date(deDate_to.EditValue, deTime_to.EditValue), strMachine_id, divide(txtShiftcode.Text, ":")(0))) = "OK" Then

                ' Confirmation uses the three-second message form anchored to this form; this form
                ' stays open for further entries.
                Dim frm_3_sec_message As New frmThree_second_message

                frm_3_sec_message.message = tlFensavo.Tl(4042)
                frm_3_sec_message.Font = New Font("Microsoft Sans Serif", 14.25, FontStyle.Bold)
                frm_3_sec_message.text_align = "middlecenter"
                frm_3_sec_message.Size = New Point(285, 100)
                frm_3_sec_message.parent_control = Me

                frm_3_sec_message.Show()

            Else
                MsgBox(tlFensavo.Tl(4039), vbCritical, StrApp)
            End If

        Catch ex As Exception

            logg("Errors occurred in btnSF176_save_Click, message : " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Each failed check shows its own message and leaves through Exit Function, which returns the
    ''' default False; only reaching the end returns True.
    ''' </summary>
    Private Function verify_entered_data() As Boolean

        Try


            If Len(Trim(txtShiftcode.Text)) = 0 Then
                MsgBox(tlFensavo.Tl(4033), vbExclamation, StrApp)
                Exit Function
            End If

            If IsDate(deDate_from.Text) = False Then
                MsgBox(tlFensavo.Tl(4034), vbExclamation, StrApp)
                Exit Function
            End If

            If IsDate(deDate_to.Text) = False Then
                MsgBox(tlFensavo.Tl(4035), vbExclamation, StrApp)
                Exit Function
            End If

            If IsDate(deTime_from.Text) = False Then
                MsgBox(tlFensavo.Tl(4036), vbExclamation, StrApp)
                Exit Function
            End If

            If IsDate(deTime_to.Text) = False Then
                MsgBox(tlFensavo.Tl(4037), vbExclamation, StrApp)
                Exit Function
            End If

            ' Equal start and end pass; only a start later than the end is rejected.
            If CDate(get_full_date(deDate_from.EditValue, deTime_from.EditValue)) > CDate(get_full_date(deDate_to.EditValue, deTime_to.EditValue)) Then
                MsgBox(tlFensavo.Tl(4038), vbExclamation, StrApp)
                Exit Function
            End If

        Catch ex As Exception

            logg("Errors occurred in verify_entered_data, message : " & ex.Message)

        End Try

        Return True

    End Function
    Private Sub btnSF176_cancel_Click(sender As System.Object, e As System.EventArgs) Handles btnSF176_close.Click

        ' Dispose follows Close so the form's controls are released right away.
        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub deDate_from_EditValueChanged(sender As Object, e As EventArgs) Handles deDate_from.EditValueChanged

        Try

            ' The control's Name, read late-bound, tells verify_datetime_change which pair of
            ' pickers changed.
            verify_datetime_change(sender.name)

        Catch ex As Exception

            logg("Errors occurred in frmSF176_calendar_exceptions, deDate_from_EditValueChanged, message : " & ex.Message)

        End Try

    End Sub

    Private Sub verify_datetime_change(ByVal sender As String)

        If bolShown = True AndAlso bolSuggested_time_set = False Then

            Try

                Select Case sender

                    Case "deDate_from", "deTime_from"

                        ' A start in the past moves both start pickers to now plus 5 minutes; the
                        ' flag is raised around the writes so the events they fire are ignored.
                        If CDate(get_full_date(deDate_from.EditValue, deTime_from.EditValue)) < Now Then
                            bolSuggested_time_set = True
                            deDate_from.EditValue = DateAdd(DateInterval.Minute, 5, Now)
                            deTime_from.EditValue = DateAdd(DateInterval.Minute, 5, Now)
                            bolSuggested_time_set = False
                            ' The message comes after the flag is cleared, so the pickers already
                            ' show the new value while it is open.
                            MsgBox(tlFensavo.Tl(4043), vbExclamation, StrApp)
                        End If

                    Case "deDate_to", "deTime_to"

                        ' Same rule as the start pair, applied to the end pair.
                        If CDate(get_full_date(deDate_to.EditValue, deTime_to.EditValue)) < Now Then
                            bolSuggested_time_set = True
                            deDate_to.EditValue = DateAdd(DateInterval.Minute, 5, Now)
                            deTime_to.EditValue = DateAdd(DateInterval.Minute, 5, Now)
                            bolSuggested_time_set = False
                            MsgBox(tlFensavo.Tl(4044), vbExclamation, StrApp)
                        End If

                End Select

                ' DateDiff by Day counts calendar-day boundaries crossed, not 24-hour spans: 23:00
                ' to 01:00 the next day gives 1 and is reset, while 00:10 to 23:50 the same day
                ' gives 0 and is kept. This check runs after every change, whichever picker fired.
                If DateDiff(DateInterval.Day, CDate(get_full_date(deDate_from.EditValue, deTime_from.EditValue)), CDate(get_full_date(deDate_to.EditValue, deTime_to.EditValue))) > 0 Then
                    MsgBox(tlFensavo.Tl(4045), vbCritical, StrApp)
                    bolSuggested_time_set = True
                    ' The window is reset to start 5 seconds from now and end 23 hours from now,
                    ' under the same flag so no nested checks run.
                    deDate_from.EditValue = DateAdd(DateInterval.Second, 5, Now)
                    deTime_from.EditValue = DateAdd(DateInterval.Second, 5, Now)
                    deDate_to.EditValue = DateAdd(DateInterval.Hour, 23, Now)
                    deTime_to.EditValue = DateAdd(DateInterval.Hour, 23, Now)
                    bolSuggested_time_set = False
                End If

            Catch ex As Exception

                logg("Errors occurred in frmSF176_calendar_exceptions, verify_datetime_change, message : " & ex.Message)

            End Try

        End If


    End Sub

    Private Sub deDate_to_EditValueChanged(sender As Object, e As EventArgs) Handles deDate_to.EditValueChanged

        Try

            verify_datetime_change(sender.name)

        Catch ex As Exception

            logg("Errors occurred in frmSF176_calendar_exceptions, deDate_to_EditValueChanged, message : " & ex.Message)

        End Try

    End Sub

    Private Sub deTime_from_EditValueChanged(sender As Object, e As EventArgs) Handles deTime_from.EditValueChanged

        Try

            verify_datetime_change(sender.name)

        Catch ex As Exception

            logg("Errors occurred in frmSF176_calendar_exceptions, deTime_from_EditValueChanged, message : " & ex.Message)

        End Try

    End Sub

    Private Sub deTime_to_EditValueChanged(sender As Object, e As EventArgs) Handles deTime_to.EditValueChanged

        Try

            verify_datetime_change(sender.name)

        Catch ex As Exception

            logg("Errors occurred in frmSF176_calendar_exceptions, deTime_to_EditValueChanged, message : " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Shown fires after Load, so from here on every picker edit is checked.
    ''' </summary>
    Private Sub frmSF176_calendar_exceptions_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        bolShown = True

    End Sub
End Class
