' Edits the quick-touch settings file, a plain text file of ten lines kept in the current working
' directory, and passes the result back to the main quick-touch form. On load, the form is
' translated and the file is read once so its language takes effect. The font and language lists
' are then filled, and the file is read again so the saved choices land in the filled lists. Save
' validates the fields, rewrites all ten lines in the order load_ini_settings reads them, calls
' reload_ini_settings on frmQuick_touch, and closes. The font previews refresh whenever a font
' name or size changes.
Imports System.IO
Imports System.Drawing.Text

Public Class frmQuicktouch_ini

    ''' <summary>
    ''' These hold the language code and the stop-text line from the last successful read of the
    ''' settings file. They are assigned only in load_ini_settings and keep their old values when
    ''' the file is missing.
    ''' </summary>
    Private strLanguage As String = ""
    Private strStop_text_config As String = ""

    Private Sub frmQuicktouch_ini_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' translate_form runs before any file read, so the labels and the stop-reason list use
            ' the language that was current when the form opened, not the one in the file.
            translate_form()
            ' First read sets tlFensavo.Lang_code and calls translate_texts before the lists are
            ' built.
            load_ini_settings()
            ' Filling a font list ends with SelectedIndex = 0, which replaces the font name the
            ' first read put in the box. The second load_ini_settings call below puts the saved
            ' names and language back into the now-filled lists.
            load_font_choices(cbxQuick_touch_ini_machine_font)
            load_font_choices(cbxQuick_touch_ini_stopreason_font)
            load_language_choices(cbxQuick_touch_language_value)
            load_ini_settings()
        Catch ex As Exception
            logg("Errors occurred in frmQuicktouch_Load, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Builds six fixed items, each a number from 1 to 6, a colon, then the text of Tl(2669) to
    ''' Tl(2674). Save writes the whole item text, and load passes element 0 of that line divided on
    ''' ':' to choose_value_in_combobox.
    ''' </summary>
    Private Sub load_stop_reason_configurations(ByRef cbxCombobox As ComboBox)
        Try
            cbxCombobox.Items.Clear()
            cbxCombobox.Items.Add("1" & ":" & tlFensavo.Tl(2669))
            cbxCombobox.Items.Add("2" & ":" & tlFensavo.Tl(2670))
            cbxCombobox.Items.Add("3" & ":" & tlFensavo.Tl(2671))
            cbxCombobox.Items.Add("4" & ":" & tlFensavo.Tl(2672))
            cbxCombobox.Items.Add("5" & ":" & tlFensavo.Tl(2673))
            cbxCombobox.Items.Add("6" & ":" & tlFensavo.Tl(2674))
        Catch ex As Exception
            logg("Errors occurred in load_stop_reason_configurations, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Offers the fixed codes ENG, GER and SWE. The chosen text is saved as the fourth line and
    ''' becomes Lang_code on the next load.
    ''' </summary>
    Private Sub load_language_choices(ByRef cbxCombobox As ComboBox)
        Try
            cbxCombobox.Items.Clear()
            cbxCombobox.Items.Add("ENG")
            cbxCombobox.Items.Add("GER")
            cbxCombobox.Items.Add("SWE")

        Catch ex As Exception
            logg("Errors occurred in load_language_choices, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub translate_form()

        Try

            ' Labels, buttons and the stop-reason list are set only when Tl(45) is non-empty.
            ' Otherwise the designer texts stay and cbxStoptext_configurations gets no items from
            ' this method.
            If tlFensavo.Tl(45) <> "" Then

                Me.Text = tlFensavo.Tl(45)
                lblQuick_touch_ini_show_machine_id.Text = tlFensavo.Tl(2618)
                lblQuick_touch_ini_company_id.Text = tlFensavo.Tl(178)
                lblQuick_touch_ini_company_key.Text = tlFensavo.Tl(2533)
                lblQuick_touch_ini_collector_IP.Text = tlFensavo.Tl(2623)
                lblQuick_touch_ini_machine_font.Text = tlFensavo.Tl(2619)
                lblQuick_touch_ini_machine_font_size.Text = tlFensavo.Tl(2620)
                lblQuick_touch_ini_stopreason_font.Text = tlFensavo.Tl(2621)
                lblQuick_touch_ini_stopreason_font_size.Text = tlFensavo.Tl(2622)
                Me.btnQuick_touch_ini_cancel.Text = tlFensavo.Tl(484)
                Me.btnQuick_touch_ini_save.Text = tlFensavo.Tl(43)
                Me.btnQuick_touch_delete_start_files.Text = tlFensavo.Tl(2626)
                Me.lblQuick_touch_language_header.Text = tlFensavo.Tl(265)
                Me.lblQuick_touch_stop_text_config_header.Text = tlFensavo.Tl(2675)
                load_stop_reason_configurations(cbxStoptext_configurations)

            End If

        Catch ex As Exception
            logg("Errors occurred in frmQuicktouch_ini, translate_form, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub


    Private Sub load_ini_settings()
        Dim sr As StreamReader
        Dim fs As FileStream

        Try

            ' This is the same path the save handler builds, and both resolve against the current
            ' working directory at the moment of the call.
            Dim strIniFile As String = IO.Directory.GetCurrentDirectory() & "\fensavo_quick_touch_ini.txt"
            Dim booFileExists As Boolean = IO.File.Exists(strIniFile)

            Try
                If booFileExists Then

                    fs = New FileStream(strIniFile, FileMode.Open, FileAccess.Read)
                    sr = New StreamReader(fs)

                    ' Lines are read in exactly the order save writes them: company id, key,
                    ' collector IP, language, stop-text item, machine font, its size, stop-reason
                    ' font, its size, then the show-machine-id state. Adding a setting means
                    ' changing both methods in step.
                    Dim strCompanyid As String = sr.ReadLine()
                    Dim strCompanykey As String = sr.ReadLine()
                    Dim strCollectorIP As String = sr.ReadLine()
                    strLanguage = sr.ReadLine()
                    strStop_text_config = sr.ReadLine()
                    Dim str_machine_Font As String = sr.ReadLine()
                    Dim str_machine_font_size As String = sr.ReadLine()
                    Dim str_stopreason_font As String = sr.ReadLine()
                    Dim str_stopreason_font_size As String = sr.ReadLine()
                    ' A non-numeric tenth line makes CInt throw here, before Lang_code or any
                    ' control is set. The inner catch logs it and the form keeps its earlier
                    ' contents.
                    Dim intShowmachineId As Integer = CInt(sr.ReadLine())

                    tlFensavo.Lang_code = strLanguage
                    tlFensavo.translate_texts(strCompanyid, strCompanykey, False)

                    txtQuick_touch_ini_company_id.Text = strCompanyid
                    txtQuick_touch_ini_company_key.Text = strCompanykey
                    txtQuick_touch_ini_collector_IP.Text = strCollectorIP
                    cbxQuick_touch_ini_machine_font.Text = str_machine_Font
                    txtQuick_touch_ini_machine_font_size.Text = str_machine_font_size
                    cbxQuick_touch_ini_stopreason_font.Text = str_stopreason_font
                    txtQuick_touch_ini_stopreason_fontsize.Text = str_stopreason_font_size
                    ' The stored integer is cast straight back to CheckState, matching the
                    ' CInt(CheckState) written on save: 0 is unchecked, 1 checked and 2
                    ' indeterminate.
                    cbxQuick_touch_ini_show_machine_id.CheckState = CType(intShowmachineId, CheckState)
                    cbxQuick_touch_language_value.Text = strLanguage
                    ' The saved line is the full item text, for example "2:" followed by its
                    ' label. Only element 0 of that line divided on ':' is passed on to select the
                    ' item.
                    choose_value_in_combobox(cbxStoptext_configurations, divide(strStop_text_config, ":")(0))


                Else

                    ' A missing file empties only the text fields and font boxes. Language, the
                    ' stop-text choice and the check box keep whatever they held.
                    clear_form()

                End If

            Catch ex As Exception
                logg("Error read_ini(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                If Not IsNothing(sr) Then
                    sr.Close()
                End If
                sr = Nothing
                fs = Nothing
            End Try

        Catch ex As Exception
        End Try

        ' Closing the StreamReader also closes the FileStream it wraps, so fs only needs its
        ' reference dropped.
        If Not IsNothing(sr) Then
            sr.Close()
            sr = Nothing
        End If

        If Not IsNothing(fs) Then
            fs = Nothing
        End If

        Me.Focus()

    End Sub

    Private Sub clear_form()
        Try

            txtQuick_touch_ini_company_id.Text = ""
            txtQuick_touch_ini_company_key.Text = ""
            txtQuick_touch_ini_collector_IP.Text = ""
            cbxQuick_touch_ini_machine_font.Text = ""
            txtQuick_touch_ini_machine_font_size.Text = ""
            cbxQuick_touch_ini_stopreason_font.Text = ""
            txtQuick_touch_ini_stopreason_fontsize.Text = ""

        Catch ex As Exception
            logg("Errors occurred in frmQuicktouch_ini, clear_form, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub load_font_choices(ByRef cbxCombobox As ComboBox)
        ' Each call enumerates the installed font families afresh and lists only those that offer
        ' a Regular style.
        Dim settings As New InstalledFontCollection
        Try
            cbxCombobox.Items.Clear()
            For Each fontfamilies As FontFamily In settings.Families
                If (fontfamilies.IsStyleAvailable(FontStyle.Regular)) Then
                    cbxCombobox.Items.Add(fontfamilies.Name)
                End If
            Next
            ' Selecting index 0 raises SelectedIndexChanged, which refreshes the matching preview.
            ' With no eligible family the list is empty, so this assignment throws and the error
            ' is logged.
            cbxCombobox.SelectedIndex = 0
        Catch ex As Exception
            logg("Errors occurred in load_chart_header_font_choice, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub update_font_preview(ByRef lblPreview As Label)

        Try
            Dim myFont As Font
            ' The branch is chosen by the label's Name, so any label other than the machine
            ' preview is treated as the stop-reason preview.
            If lblPreview.Name = "lblQuick_touch_ini_machine_font_preview" Then
                ' A size passes when IsNumeric accepts it, and CInt then rounds it. For example,
                ' "10.6" previews at 11, while "10.5" previews at 10 under banker's rounding. Any
                ' exception in this method is swallowed and the preview keeps its previous font.
                If cbxQuick_touch_ini_machine_font.Text <> "" And IsNumeric(txtQuick_touch_ini_machine_font_size.Text) Then
                    myFont = test_font(False, False, False, cbxQuick_touch_ini_machine_font.Text, CInt(txtQuick_touch_ini_machine_font_size.Text))
                    lblPreview.Font = myFont
                    lblPreview.Text = "Machine font preview"
                End If
            Else
                If cbxQuick_touch_ini_stopreason_font.Text <> "" And IsNumeric(txtQuick_touch_ini_stopreason_fontsize.Text) Then
                    myFont = test_font(False, False, False, cbxQuick_touch_ini_stopreason_font.Text, CInt(txtQuick_touch_ini_stopreason_fontsize.Text))
                    lblPreview.Font = myFont
                    lblPreview.Text = "Stopreason font preview"
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub btnQuick_touch_ini_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuick_touch_ini_save.Click
        Dim sw As StreamWriter
        Dim strRetur As String
        Dim strFilename As String

        strFilename = IO.Directory.GetCurrentDirectory() & "\fensavo_quick_touch_ini.txt"

        Try
            ' verify_ini_values returns an empty string when every check passes; otherwise it
            ' returns the message for the first failing field. That message is shown and the file
            ' is left untouched.
            strRetur = verify_ini_values()

            If strRetur = "" Then
                ' Constructing the StreamWriter overwrites any existing file. Lines are written in
                ' the order load_ini_settings reads them.
                sw = New StreamWriter(strFilename)
                sw.WriteLine(Me.txtQuick_touch_ini_company_id.Text)
                sw.WriteLine(Me.txtQuick_touch_ini_company_key.Text)
                sw.WriteLine(Me.txtQuick_touch_ini_collector_IP.Text)
                sw.WriteLine(Me.cbxQuick_touch_language_value.Text)
                sw.WriteLine(Me.cbxStoptext_configurations.Text)
                sw.WriteLine(Me.cbxQuick_touch_ini_machine_font.Text)
                sw.WriteLine(Me.txtQuick_touch_ini_machine_font_size.Text)
                sw.WriteLine(Me.cbxQuick_touch_ini_stopreason_font.Text)
                sw.WriteLine(Me.txtQuick_touch_ini_stopreason_fontsize.Text)
                sw.WriteLine(CInt(Me.cbxQuick_touch_ini_show_machine_id.CheckState))
                sw.Close()
                sw = Nothing
            Else
                MsgBox(strRetur, MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                Return
            End If
        Catch ex As FileNotFoundException
            ' A FileNotFoundException is only shown to the user, not logged.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Fensavo - eTouch")
            Return
        Catch ex As Exception
            ' A write error is logged and shown; the dialog stays open.
            logg("Error Save ini in attention(btnSave_Click), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            If Not IsNothing(sw) Then
                Try
                    sw.Close()
                Catch
                End Try
                sw = Nothing
            End If
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Fensavo - eTouch")
            Return
        End Try
        ' This is reached only after a successful write, because every error path returns first.
        ' The main form rereads the file before this dialog closes.
        My.Forms.frmQuick_touch.reload_ini_settings()
        Me.Close()
    End Sub

    Private Function verify_ini_values() As String
        Dim strReturn As String = ""

        Try

            ' Checks run in a fixed order and stop at the first failure. The first three ignore
            ' surrounding spaces, while the rest compare the raw text.
            If Trim(txtQuick_touch_ini_company_id.Text) = "" Then
                strReturn = tlFensavo.Tl(178) & " " & tlFensavo.Tl(1350)
                Return strReturn
            End If

            If Trim(txtQuick_touch_ini_company_key.Text) = "" Then
                strReturn = tlFensavo.Tl(337) & " " & tlFensavo.Tl(1350)
                Return strReturn
            End If

            If Trim(txtQuick_touch_ini_collector_IP.Text) = "" Then
                strReturn = tlFensavo.Tl(2623) & " " & tlFensavo.Tl(1350)
                Return strReturn
            End If

            If cbxQuick_touch_language_value.Text = "" Then
                strReturn = tlFensavo.Tl(265) & " " & tlFensavo.Tl(1350)
                Return strReturn
            End If

            If cbxStoptext_configurations.Text = "" Then
                strReturn = tlFensavo.Tl(2675) & " " & tlFensavo.Tl(1350)
                Return strReturn
            End If

            ' Font names are only checked for being non-empty, so a typed name that is not in the
            ' installed list still passes.
            If cbxQuick_touch_ini_machine_font.Text = "" Then
                strReturn = tlFensavo.Tl(2619) & " " & tlFensavo.Tl(1350)
                Return strReturn
            End If

            If cbxQuick_touch_ini_stopreason_font.Text = "" Then
                strReturn = tlFensavo.Tl(2676)
                Return strReturn
            End If

            If txtQuick_touch_ini_stopreason_fontsize.Text = "" Then
                strReturn = tlFensavo.Tl(2677)
                Return strReturn
            End If

            If Not IsNumeric(txtQuick_touch_ini_stopreason_fontsize.Text) Then
                strReturn = tlFensavo.Tl(2678)
                Return strReturn
            End If

            ' Machine font size has no separate empty check: an empty box fails IsNumeric and
            ' yields Tl(2679).
            If Not IsNumeric(txtQuick_touch_ini_machine_font_size.Text) Then
                strReturn = tlFensavo.Tl(2679)
                Return strReturn
            End If


        Catch ex As Exception
        End Try

        Return strReturn
    End Function

    ''' <summary>
    ''' Each of the four change handlers refreshes the preview that belongs to its control. A size
    ''' box mid-edit, for example empty, fails IsNumeric and leaves the preview unchanged.
    ''' </summary>
    Private Sub cbxQuick_touch_ini_machine_font_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxQuick_touch_ini_machine_font.SelectedIndexChanged
        update_font_preview(lblQuick_touch_ini_machine_font_preview)
    End Sub

    Private Sub txtQuick_touch_ini_machine_font_size_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQuick_touch_ini_machine_font_size.TextChanged
        update_font_preview(lblQuick_touch_ini_machine_font_preview)
    End Sub

    Private Sub cbxQuick_touch_ini_stopreason_font_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxQuick_touch_ini_stopreason_font.SelectedIndexChanged
        update_font_preview(lblQuick_touch_ini_stopreason_font_preview)
    End Sub

    Private Sub txtQuick_touch_ini_stopreason_fontsize_TextChanged(sender As Object, e As EventArgs) Handles txtQuick_touch_ini_stopreason_fontsize.TextChanged
        update_font_preview(lblQuick_touch_ini_stopreason_font_preview)
    End Sub

    Private Sub btnQuick_touch_ini_cancel_Click(sender As Object, e As EventArgs) Handles btnQuick_touch_ini_cancel.Click
        ' Cancel disposes the form without saving or asking the main form to reload.
        MyBase.Dispose()
    End Sub

    Private Sub btnQuick_touch_delete_start_files_Click(sender As Object, e As EventArgs) Handles btnQuick_touch_delete_start_files.Click
        ' Only clear_start_ini is called, with Nothing, and this form's fields are not changed
        ' here.
        clear_start_ini(Nothing)
    End Sub
End Class
