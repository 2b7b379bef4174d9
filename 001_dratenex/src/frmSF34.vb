''' <summary>
''' Dialog that computes hourly and eight-hour output from speed, run efficiency and meters per
''' roll, and shows and edits an info text held by a web service. show_form stores the company id,
''' key and translation before calling ShowDialog, so the Load handler can fetch the info text with
''' them. Clicking or leaving an input field records its name, and the keyboard button uses that
''' name to choose both the prompt and the text box that receives the typed value. Editing the info
''' text asks for a password first, then sends the new text to the web service and shows it only
''' after an OK reply.
''' </summary>
Public Class frmSF34
    ''' <summary>
    ''' Name of the input text box last clicked or left; while it is still empty, the keyboard
    ''' prompt gets no field name and its result is written to no text box.
    ''' </summary>
    Private strLast_textbox_with_focus As String = ""
    Private objTranslation As Translate
    Private company_id As String = ""
    Private company_key As String = ""
    Private bolSkip_showing_keyboard As Boolean = False

    ''' <summary>
    ''' Sets the fields before ShowDialog because the Load handler, raised during ShowDialog, reads
    ''' company_id and company_key.
    ''' </summary>
    Public Sub show_form(ByRef objInput_Translation As Translate, ByVal strcompany_id As String, ByVal strCompany_key As String)
        company_id = strcompany_id
        company_key = strCompany_key
        objTranslation = objInput_Translation
        Me.ShowDialog()
    End Sub

    Private Sub txtSF34_speed_Click(sender As Object, e As EventArgs) Handles txtSF34_speed.Click
        strLast_textbox_with_focus = "txtSF34_speed"
        ' Passing Nothing works because the keyboard handler never reads sender or e.
        Call Me.btnSF34_keyboard_Click(Nothing, Nothing)
    End Sub

    Private Sub txtSF34_speed_GotFocus(sender As Object, e As EventArgs) Handles txtSF34_speed.GotFocus

    End Sub

    Private Sub txtSF34_speed_LostFocus(sender As Object, e As EventArgs) Handles txtSF34_speed.LostFocus
        ' Recording on LostFocus lets the keyboard button, which takes focus when clicked, still
        ' know which field the user just left.
        strLast_textbox_with_focus = "txtSF34_speed"
    End Sub

    Private Sub txtSF34_run_efficiency_Click(sender As Object, e As EventArgs) Handles txtSF34_run_efficiency.Click
        strLast_textbox_with_focus = "txtSF34_run_efficiency"
        Call Me.btnSF34_keyboard_Click(Nothing, Nothing)
    End Sub

    Private Sub txtSF34_run_efficiency_GotFocus(sender As Object, e As EventArgs) Handles txtSF34_run_efficiency.GotFocus

    End Sub

    Private Sub txtSF34_run_efficiency_LostFocus(sender As Object, e As EventArgs) Handles txtSF34_run_efficiency.LostFocus
        strLast_textbox_with_focus = "txtSF34_run_efficiency"
    End Sub

    Private Sub txtSF34_meters_per_roll_Click(sender As Object, e As EventArgs) Handles txtSF34_meters_per_roll.Click
        strLast_textbox_with_focus = "txtSF34_meters_per_roll"
        Call Me.btnSF34_keyboard_Click(Nothing, Nothing)
    End Sub

    Private Sub txtSF34_meters_per_roll_ContextMenuStripChanged(sender As Object, e As EventArgs) Handles txtSF34_meters_per_roll.ContextMenuStripChanged

    End Sub

    Private Sub txtSF34_meters_per_roll_GotFocus(sender As Object, e As EventArgs) Handles txtSF34_meters_per_roll.GotFocus

    End Sub

    Private Sub txtSF34_meters_per_roll_Leave(sender As Object, e As EventArgs) Handles txtSF34_meters_per_roll.Leave

    End Sub

    Private Sub txtSF34_meters_per_roll_LostFocus(sender As Object, e As EventArgs) Handles txtSF34_meters_per_roll.LostFocus
        strLast_textbox_with_focus = "txtSF34_meters_per_roll"
    End Sub

    Private Sub btnSF34_keyboard_Click(sender As Object, e As EventArgs) Handles btnSF34_keyboard.Click
        Dim objKeyboard As New frmKeyboard
        Dim strReturn As String
        Dim strBalTranslate_ID As String
        Dim stTask_string As String

        strReturn = ""
        stTask_string = ""

        ' The recorded field name picks the prompt suffix; an unknown or empty name leaves the
        ' suffix empty.
        strBalTranslate_ID = Me.strLast_textbox_with_focus
        If strBalTranslate_ID = "txtSF34_speed" Then
            stTask_string = "hastighet."
        ElseIf strBalTranslate_ID = "txtSF34_run_efficiency" Then
            stTask_string = "driftsprocent."
        ElseIf strBalTranslate_ID = "txtSF34_meters_per_roll" Then
            stTask_string = "meter per rulle."
        End If
        ' strReturn is read after the call as the entered value, using the numeric-only keyboard
        ' page.
        Call objKeyboard.show_input_form(strReturn, "tabpInput_numeric_only", objTranslation, Nothing, Nothing, 200, "Fensavo - eTouch", "Ange " + stTask_string, 0, 0, Nothing, "")
        objKeyboard.Dispose()

        ' The value goes back to the same recorded field, replacing its text even when the
        ' returned value is empty.
        If Me.strLast_textbox_with_focus = "txtSF34_speed" Then
            txtSF34_speed.Text = strReturn

        ElseIf Me.strLast_textbox_with_focus = "txtSF34_run_efficiency" Then
            txtSF34_run_efficiency.Text = strReturn

        ElseIf Me.strLast_textbox_with_focus = "txtSF34_meters_per_roll" Then
            txtSF34_meters_per_roll.Text = strReturn
        End If

    End Sub

    Private Sub btnSF34_calc_Click(sender As Object, e As EventArgs) Handles btnSF34_calc.Click
        Dim blnIs_numeric As Boolean
        Dim strWhich_numeric_value_is_not_numeric As String = ""

        ' Each IsNumeric result is compared with False, so a branch fires when its text is not
        ' numeric; only the first failing field, checked in the order meters per roll, run
        ' efficiency, speed, is reported.
        blnIs_numeric = False
        If blnIs_numeric = IsNumeric(txtSF34_meters_per_roll.Text) Then
            strWhich_numeric_value_is_not_numeric = "Meter per rulle"
        ElseIf blnIs_numeric = IsNumeric(txtSF34_run_efficiency.Text) Then
            strWhich_numeric_value_is_not_numeric = "Driftsprocent"
        ElseIf blnIs_numeric = IsNumeric(txtSF34_speed.Text) Then
            strWhich_numeric_value_is_not_numeric = "Hastighet"
        End If

        If strWhich_numeric_value_is_not_numeric <> "" Then
            Call MsgBox(strWhich_numeric_value_is_not_numeric + " måste vara numeriskt.", MsgBoxStyle.Exclamation, "Felaktigt värde")
            Exit Sub
        End If

        ' The text fields are converted implicitly; speed over meters per roll, scaled by the
        ' efficiency percent, is rounded to two decimals before multiplying by 60. Example: speed
        ' 30, 1000 meters per roll and 80 percent give 0.024, rounded to 0.02, so 1.2 per hour.
        Me.txtSF34_outcome_1_hour.Text = Math.Round((txtSF34_speed.Text / txtSF34_meters_per_roll.Text * (txtSF34_run_efficiency.Text / 100.0)), 2) * 60.0
        ' Built from the displayed one-hour text, so it inherits that rounding: 1.2 gives 9.6.
        Me.txtSF34_outcome_8_hour.Text = Math.Round(CDbl(txtSF34_outcome_1_hour.Text) * 8.0, 2) ' rounding off to 2 decimals.
    End Sub

    Private Sub btnSF34_edit_Click(sender As Object, e As EventArgs) Handles btnSF34_edit.Click
        Dim strPassword As String = "-1"
        Dim objKeyboard As New frmKeyboard
        Dim objTempkeyboard As New frmKeyboard

        Dim strCurrent_last_production_result_text As String = ""

        Try
            ' strPassword starts as "-1" so the body runs at least once; any entry either matches,
            ' leaves through Exit Sub, or is empty, so only one attempt is possible.
            While (strPassword <> "EDIT_PASSWORD") And (strPassword <> "")
                objTempkeyboard.show_input_form(strPassword, "tabpInput_long_text", objTranslation, Nothing, Nothing, 200, "Fensavo - eTouch", "Ange lösenord", 0, 0, Nothing, "")

                If (strPassword <> "EDIT_PASSWORD") And (strPassword <> "") Then
                    Call MsgBox("Felaktigt lösenord.", MsgBoxStyle.Information, "Fensavo - eTouch")
                    objTempkeyboard.Dispose()
                    ' Exit Sub inside Try still runs Finally, which disposes both keyboards.
                    Exit Sub
                End If

                If strPassword = "" Then 'press of ESC, close keyboard.
                    Exit Sub
                End If
            End While
            objTempkeyboard.Dispose()

            strPassword = ""
            ' strPassword is reused as the buffer for the new text, and the current info text is
            ' passed as the last argument.
            objKeyboard.show_input_form(strPassword, "tabpInput_long_text", objTranslation, Nothing, Nothing, 1000, "Målbeskrivning", "Ange målbeskrivning", 0, 0, Nothing, "", Nothing, Nothing, txtSF34_info.Text)

            ' An empty or "-1" result leaves the stored and displayed text unchanged.
            If (strPassword <> "-1") And (strPassword <> "") Then
                strCurrent_last_production_result_text = strPassword

                strPassword = objws.fensavo_update_SF34_Text(company_id, company_key, strCurrent_last_production_result_text)
                If strPassword <> "OK" Then
                    ' A reply other than OK is turned into an exception so the Catch logs it and
                    ' warns the user, and the text box keeps its old text.
                    Throw New Exception("Failed setting new SF34-info, check ws-log for further details.")
                End If

                txtSF34_info.Text = strCurrent_last_production_result_text
            End If

        Catch ex As Exception
            Call modShared.logg("Errors occurred in btnSF34_edit, message : " + ex.Message)
            MsgBox("Problem med webservice, posten sparades ej.", MsgBoxStyle.Critical, "Fensavo - eTouch")
        Finally
            objTempkeyboard.Dispose()
            objKeyboard.Dispose()
        End Try

    End Sub

    Private Sub frmSF34_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim objdsInfo As New DataSet
        Dim strInfo_text As String = ""
        Dim i As Integer = 0
        Dim arrInfo_text(10) As String

        ' With BolProxy set, objws is replaced by the local proxy before any call, so the later
        ' edit call also uses it.
        If BolProxy = True Then
            objws = modShared.webservicelocal_proxy()
        End If

        Try
            objdsInfo = objws.fensavo_get_SF34_Text(Me.company_id, Me.company_key)

            If Not IsNothing(objdsInfo) Then
                ' Joins the first column of every row in the first table with no separator.
                Do While i < objdsInfo.Tables(0).Rows.Count
                    strInfo_text = strInfo_text & objdsInfo.Tables(0).Rows(i).Item(0) 'row 0 : should be only one.
                    i += 1
                Loop
            End If

            ' Splits on line feed, drops lines that are blank after trimming, and rejoins the rest
            ' with carriage return plus line feed, so "a", "", "b" becomes "a" CRLF "b" CRLF.
            arrInfo_text = divide(strInfo_text, Chr(10))
            strInfo_text = ""
            i = 0
            Do While i <= UBound(arrInfo_text)
                If Trim(arrInfo_text(i)) <> "" Then
                    strInfo_text = strInfo_text & arrInfo_text(i) & Chr(13) & Chr(10)
                End If
                i += 1
            Loop
            Me.txtSF34_info.Text = strInfo_text

        Catch ex As Exception
            ' A failure is only logged; the form still opens, with the info text left unchanged.
            Call modShared.logg("Errors occurred in frmSF34_Load, message : " + ex.Message)
        End Try
    End Sub

    Private Sub txtSF34_speed_TextChanged(sender As Object, e As EventArgs) Handles txtSF34_speed.TextChanged

    End Sub

    Private Sub txtSF34_meters_per_roll_TextChanged(sender As Object, e As EventArgs) Handles txtSF34_meters_per_roll.TextChanged

    End Sub

    Private Sub txtSF34_run_efficiency_TextChanged(sender As Object, e As EventArgs) Handles txtSF34_run_efficiency.TextChanged

    End Sub

    Private Sub txtSF34_outcome_1_hour_TextChanged(sender As Object, e As EventArgs) Handles txtSF34_outcome_1_hour.TextChanged

    End Sub

    Private Sub txtSF34_info_TextChanged(sender As Object, e As EventArgs) Handles txtSF34_info.TextChanged

    End Sub
End Class
