''' <summary>
''' Asks the user for an hours and minutes countdown, saves the total through the web service for
''' the current machine, and exposes the saved total through res_minutes. Clicking either text box
''' opens a numeric on-screen keyboard, and TextChanged clears anything non-numeric. The set-time
''' button treats blank fields as zero, converts both fields into one total and retries the save for
''' as long as the user asks to. Every path through the set-time handler closes the form. Cancel, a
''' declined retry or an exception leaves res_minutes at 0.
''' </summary>
Public Class frmSet_stopreason_countdown
    ''' <summary>
    ''' Holds seconds despite its name, because hours are multiplied by 3600 and minutes by 60.
    ''' </summary>
    Private intRes_minutes As Integer

    ''' <summary>
    ''' Read by the caller after the dialog closes. A value of 0 means nothing was stored.
    ''' </summary>
    Public Property res_minutes As Integer
        Get
            Return intRes_minutes
        End Get
        Set(ByVal value As Integer)
            intRes_minutes = value
        End Set
    End Property

    Private Sub frmSet_stopreason_countdown_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            translate_form_set_stopreason_countdown()

        Catch ex As Exception
            logg("Errors occurred in frmSet_stopreason_countdown_Load, message : " & ex.Message)
        End Try
    End Sub

    Private Sub translate_form_set_stopreason_countdown()
        Try
            Me.Text = tlFensavo.Tl(2920)
            lblSet_stopreason_countdown_hours.Text = tlFensavo.Tl(633)
            lblSet_stopreason_countdown_minutes.Text = tlFensavo.Tl(2921)
            btnSet_stopreason_countdown_set_time.Text = tlFensavo.Tl(43)
            btnSet_stopreason_countdown_cancel.Text = tlFensavo.Tl(484)
        Catch ex As Exception
            logg("Errors occurred in translate_form_set_stopreason_countdown, message : " & ex.Message)
        End Try
    End Sub

    Private Sub txtSet_stopreason_countdown_hours_Click(sender As Object, e As EventArgs) Handles txtSet_stopreason_countdown_hours.Click
        Dim res As String

        Try
            Dim f As New frmKeyboard
            f.show_input_form(res, "tabpInput_numeric_only", tlFensavo, , , 200, tlFensavo.Tl(963), tlFensavo.Tl(963), , , , "")

            ' Keyboard output is kept only if numeric. Anything else, including no input, clears
            ' the box.
            If IsNumeric(res) = True Then
                txtSet_stopreason_countdown_hours.Text = res
            Else
                txtSet_stopreason_countdown_hours.Text = ""
            End If

        Catch ex As Exception
            logg("Errors occurred in txtSet_stopreason_countdown_hours_click, message : " & ex.Message)
        End Try
    End Sub

    Private Sub txtSet_stopreason_countdown_hours_TextChanged(sender As Object, e As EventArgs) Handles txtSet_stopreason_countdown_hours.TextChanged
        Try

            ' Catches typed or pasted text that the keyboard path did not check. An empty box also
            ' fails IsNumeric and stays empty. The set-time handler later turns it into 0.
            If IsNumeric(txtSet_stopreason_countdown_hours.Text) = False Then
                txtSet_stopreason_countdown_hours.Text = ""
            End If

        Catch ex As Exception
            logg("Errors occurred in txtSet_stopreason_countdown_hours_TextChanged, message : " & ex.Message)
        End Try
    End Sub

    Private Sub txtSet_stopreason_countdown_minutes_Click(sender As Object, e As EventArgs) Handles txtSet_stopreason_countdown_minutes.Click
        Dim res As String

        Try
            Dim f As New frmKeyboard
            f.show_input_form(res, "tabpInput_numeric_only", tlFensavo, , , 200, tlFensavo.Tl(2925), tlFensavo.Tl(2925), , , , "")

            If IsNumeric(res) = True Then
                txtSet_stopreason_countdown_minutes.Text = res
            Else
                txtSet_stopreason_countdown_minutes.Text = ""
            End If

        Catch ex As Exception
            logg("Errors occurred in txtSet_stopreason_countdown_minutes_Click, message : " & ex.Message)
        End Try

    End Sub

    Private Sub txtSet_stopreason_countdown_minutes_TextChanged(sender As Object, e As EventArgs) Handles txtSet_stopreason_countdown_minutes.TextChanged
        Try

            If IsNumeric(txtSet_stopreason_countdown_minutes.Text) = False Then
                txtSet_stopreason_countdown_minutes.Text = ""
            End If

        Catch ex As Exception
            logg("Errors occurred in txtSet_stopreason_countdown_minutes, message : " & ex.Message)
        End Try
    End Sub

    Private Sub btnSet_stopreason_countdown_set_time_Click(sender As Object, e As EventArgs) Handles btnSet_stopreason_countdown_set_time.Click
        Dim intRes As MsgBoxResult = MsgBoxResult.Yes

        Try
            ' Blank defaults let the user fill in only one field, for example minutes alone.
            If Trim(txtSet_stopreason_countdown_hours.Text) = "" Then
                txtSet_stopreason_countdown_hours.Text = "0"
            End If
            If Trim(txtSet_stopreason_countdown_minutes.Text) = "" Then
                txtSet_stopreason_countdown_minutes.Text = "0"
            End If

            If IsNumeric(txtSet_stopreason_countdown_hours.Text) = True And IsNumeric(txtSet_stopreason_countdown_minutes.Text) = True Then
                ' IsNumeric accepts decimals, so CDbl comes first and CInt rounds the result.
                ' Example: 1 hour and 30 minutes gives 3600 + 1800 = 5400, and 0.5 hours gives
                ' 1800.
                intRes_minutes = CInt(CDbl(txtSet_stopreason_countdown_hours.Text) * 3600 + CDbl(txtSet_stopreason_countdown_minutes.Text) * 60)
            Else
                intRes_minutes = 0
            End If

            ' intRes starts at Yes, so the first save always runs. The loop repeats only while the
            ' user answers Yes after a failed save.
            Do While intRes = MsgBoxResult.Yes
                ' The table name includes the machine id, so each machine keeps its own countdown
                ' entry. Any reply other than "OK" counts as failure.
                If objws.fensavo_set_multitable_value(StrCompany_id, StrCompany_key, "Stopreason_countdown_" & strMachine_id, "Countdown_time", CStr(intRes_minutes), "Currently_set_countdown_time") <> "OK" Then
                    intRes = MsgBox(tlFensavo.Tl(2922) & ", " & tlFensavo.Tl(2923) & "?" & vbCrLf & "(" & tlFensavo.Tl(2924) & ".)", MsgBoxStyle.YesNo, tlFensavo.Tl(2923))
                    If intRes = MsgBoxResult.No Then
                        ' Giving up zeroes the result, so the caller never acts on a value that
                        ' was not saved.
                        intRes_minutes = 0
                    End If
                Else
                    ' A successful save ends the loop with the computed total kept.
                    intRes = MsgBoxResult.No
                End If
            Loop

        Catch ex As Exception
            logg("Errors occurred in btnSet_stopreason_countdown_set_time_Click, message : " & ex.Message)
            ' An exception is handled like a declined retry, so the caller sees 0.
            intRes_minutes = 0

        End Try

        ' The form closes whatever the outcome, and the caller checks res_minutes to learn what
        ' happened.
        Me.Close()
    End Sub

    Private Sub btnSet_stopreason_countdown_cancel_Click(sender As Object, e As EventArgs) Handles btnSet_stopreason_countdown_cancel.Click
        intRes_minutes = 0
        Me.Close()
    End Sub
End Class
