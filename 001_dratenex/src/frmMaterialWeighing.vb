' A touch-screen form for reporting scrap paper against a batch through a web service. On load, a
' company id and key are read from a settings file in the current directory; if they are missing,
' the login tab is shown and saving there writes them back. On the batch tab, an on-screen
' keyboard builds a batch number, and a successful search stores it and opens the weight tab.
' There, weight and width buttons, marked by a red background, and a numeric keypad for grams
' drive a live scrap-length figure that the report button sends along with the batch. The
' selection is held twice: in the two numeric fields for the calculation, and in the button
' colours that the report reads back, so both must be changed together.
Imports System.IO
Imports dratenex.modShared

Public Class frmMaterialWeighing
    ''' <summary>
    ''' Selected material weight, 0 while no weight button is chosen; it is a divisor in the scrap
    ''' calculation, so it is only used when greater than 0.
    ''' </summary>
    Private dblMaterialWeight As Double
    ''' <summary>
    ''' Selected material width, 0 while no width button is chosen; it is guarded the same way as
    ''' the weight.
    ''' </summary>
    Private dblMaterialWidth As Double
    ''' <summary>
    ''' Batch id confirmed by the last successful search, with dashes turned back into slashes; it
    ''' is sent with the report and emptied after every report attempt.
    ''' </summary>
    Private strBatch_unit_id As String = ""
    ''' <summary>
    ''' Company id and key loaded from or saved to the settings file and passed to every web service
    ''' call.
    ''' </summary>
    Private StrCompany_id As String = ""
    Private StrCompany_key As String = ""
    Private strMachine_id As String = ""
    Private bolDamaged_goods As Boolean = False
    ''' <summary>
    ''' Appends the caption of the pressed key, so the shift state decides the case of the letter.
    ''' Clearing the status label stops an old "batch found" message from staying visible while a
    ''' new number is typed.
    ''' </summary>
    Private Sub keyboard_Click(sender As Object, e As EventArgs) Handles button_key_1.Click, button_key_2.Click, button_key_3.Click, button_key_4.Click, button_key_5.Click, button_key_6.Click, button_key_7.Click, button_key_8.Click, button_key_9.Click, button_key_0.Click, button_key_q.Click, button_key_w.Click, button_key_e.Click, button_key_r.Click, button_key_t.Click, button_key_y.Click, button_key_u.Click, button_key_i.Click, button_key_o.Click, button_key_p.Click, button_key_aa.Click, button_key_ae.Click, button_key_oo.Click, button_key_a.Click, button_key_s.Click, button_key_d.Click, button_key_f.Click, button_key_g.Click, button_key_h.Click, button_key_j.Click, button_key_k.Click, button_key_l.Click, button_key_z.Click, button_key_x.Click, button_key_c.Click, button_key_v.Click, button_key_b.Click, button_key_n.Click, button_key_m.Click, button_key_dot.Click, button_key_comma.Click, button_key_space.Click, button_key_plus.Click, button_key_minus.Click, button_key_slash.Click
        lblMaterial_weighing_batch_status.Text = ""
        txtMaterial_weighing_batch_no.Text &= sender.text

    End Sub

    Private Sub btnStop_text_delete_Click(sender As Object, e As EventArgs) Handles btnStop_text_delete.Click
        ' The length check keeps Substring from getting a negative length on an empty box, which
        ' would throw.
        If Len(txtMaterial_weighing_batch_no.Text) > 0 Then
            txtMaterial_weighing_batch_no.Text = txtMaterial_weighing_batch_no.Text.Substring(0, Len(txtMaterial_weighing_batch_no.Text) - 1)
            lblMaterial_weighing_batch_status.Text = ""
        End If

    End Sub

    Private Sub button_key_shift_Click(sender As Object, e As EventArgs) Handles button_key_shift.Click
        ' The shift state is read only from button_key_a's caption, so every letter key must be
        ' switched together with it or the keys fall out of step.
        If button_key_a.Text = "A" Then
            button_key_a.Text = "a"
            button_key_b.Text = "b"
            button_key_c.Text = "c"
            button_key_d.Text = "d"
            button_key_e.Text = "e"
            button_key_f.Text = "f"
            button_key_g.Text = "g"
            button_key_h.Text = "h"
            button_key_i.Text = "i"
            button_key_j.Text = "j"
            button_key_k.Text = "k"
            button_key_l.Text = "l"
            button_key_m.Text = "m"
            button_key_n.Text = "n"
            button_key_o.Text = "o"
            button_key_p.Text = "p"
            button_key_q.Text = "q"
            button_key_r.Text = "r"
            button_key_s.Text = "s"
            button_key_t.Text = "t"
            button_key_u.Text = "u"
            button_key_v.Text = "v"
            button_key_x.Text = "x"
            button_key_y.Text = "y"
            button_key_z.Text = "z"
            button_key_aa.Text = "å"
            button_key_ae.Text = "ä"
            button_key_oo.Text = "ö"
            button_key_w.Text = "w"
            ' Exit Sub is needed because the next If would otherwise see the new lowercase "a" and
            ' switch every key straight back to uppercase.
            Exit Sub
        End If

        If button_key_a.Text = "a" Then
            button_key_a.Text = "A"
            button_key_b.Text = "B"
            button_key_c.Text = "C"
            button_key_d.Text = "D"
            button_key_e.Text = "E"
            button_key_f.Text = "F"
            button_key_g.Text = "G"
            button_key_h.Text = "H"
            button_key_i.Text = "I"
            button_key_j.Text = "J"
            button_key_k.Text = "K"
            button_key_l.Text = "L"
            button_key_m.Text = "M"
            button_key_n.Text = "N"
            button_key_o.Text = "O"
            button_key_p.Text = "P"
            button_key_q.Text = "Q"
            button_key_r.Text = "R"
            button_key_s.Text = "S"
            button_key_t.Text = "T"
            button_key_u.Text = "U"
            button_key_v.Text = "V"
            button_key_x.Text = "X"
            button_key_y.Text = "Y"
            button_key_z.Text = "Z"
            button_key_aa.Text = "Å"
            button_key_ae.Text = "Ä"
            button_key_oo.Text = "Ö"
            button_key_w.Text = "W"
            Exit Sub
        End If


    End Sub

    Private Sub gpbMaterial_weighing_material_properties_Enter(sender As Object, e As EventArgs) Handles gpbMaterial_weighing_material_properties.Enter

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub


    Private Sub txtMaterialWeighing_scrap_weight_TextChanged(sender As Object, e As EventArgs) Handles txtMaterialWeighing_scrap_weight.TextChanged


        ' The numeric check and the two greater-than-zero checks prevent a division by zero or a
        ' failed conversion before any weight and width have been picked.
        If IsNumeric(Trim(txtMaterialWeighing_scrap_weight.Text)) And dblMaterialWeight > 0 And dblMaterialWidth > 0 Then
            ' Scrap metres = (grams / 1000) / (width / 100 * weight / 1000). Example: 500 g at
            ' width 57 and weight 80 gives 0.5 / 0.0456 = 10.96, shown as 11. StringToDouble reads
            ' a dot or a comma from the keypad on any culture. CInt rounds halves to the nearest
            ' even number.
            lblMaterialWeighing_scrap_amount.Text = CInt(StringToDouble(txtMaterialWeighing_scrap_weight.Text) / 1000 / (dblMaterialWidth / 100 * dblMaterialWeight / 1000))

        Else
            ' Shown whenever the length cannot be worked out. This includes an empty or
            ' non-numeric gram value and a missing weight or width.
            lblMaterialWeighing_scrap_amount.Text = "0"
        End If


    End Sub

    ''' <summary>
    ''' The handler clears all seven weight buttons before marking the clicked one red, so at most
    ''' one stays red; get_material_weight later finds the selection by that colour.
    ''' </summary>
    Private Sub btnMaterialWeighing_weight_Click(sender As Object, e As EventArgs) Handles btnMaterialWeighing_weight_60.Click, btnMaterialWeighing_weight_70.Click, btnMaterialWeighing_weight_80.Click, btnMaterialWeighing_weight_90.Click, btnMaterialWeighing_weight_100.Click, btnMaterialWeighing_MH_weight_76.Click, btnMaterialWeighing_MH_weight_66.Click

        ' to initiate colors
        btnMaterialWeighing_weight_60.BackColor = Color.Transparent
        btnMaterialWeighing_weight_70.BackColor = Color.Transparent
        btnMaterialWeighing_weight_80.BackColor = Color.Transparent
        btnMaterialWeighing_weight_90.BackColor = Color.Transparent
        btnMaterialWeighing_weight_100.BackColor = Color.Transparent
        btnMaterialWeighing_MH_weight_66.BackColor = Color.Transparent
        btnMaterialWeighing_MH_weight_76.BackColor = Color.Transparent

        sender.BackColor = Color.Red
        Select Case sender.name
            Case "btnMaterialWeighing_weight_60"
                dblMaterialWeight = 60
            Case "btnMaterialWeighing_weight_70"
                dblMaterialWeight = 70
            Case "btnMaterialWeighing_weight_80"
                dblMaterialWeight = 80
            Case "btnMaterialWeighing_weight_90"
                dblMaterialWeight = 90
            Case "btnMaterialWeighing_weight_100"
                dblMaterialWeight = 100
            Case "btnMaterialWeighing_MH_weight_66"
                dblMaterialWeight = 66
            Case "btnMaterialWeighing_MH_weight_76"
                dblMaterialWeight = 76
            Case Else
                dblMaterialWeight = 0
        End Select

        ' Adding a space and then trimming changes the text twice, so TextChanged fires and
        ' recomputes the scrap length with the new weight. A single assignment of the same text
        ' would not raise the event. Example: "500" becomes "500 " and then "500" again.
        If dblMaterialWeight > 0 And dblMaterialWidth > 0 And IsNumeric(Trim(txtMaterialWeighing_scrap_weight.Text)) Then
            txtMaterialWeighing_scrap_weight.Text = Trim(txtMaterialWeighing_scrap_weight.Text) & " "
            txtMaterialWeighing_scrap_weight.Text = Trim(txtMaterialWeighing_scrap_weight.Text)
        End If

    End Sub
    ''' <summary>
    ''' Works like the weight handler. There is no Case Else, so a sender whose name matches no case
    ''' keeps the previous width.
    ''' </summary>
    Private Sub btnMaterialWeighing_width_Click(sender As Object, e As EventArgs) Handles btnMaterialWeighing_width_38.Click, btnMaterialWeighing_width_57.Click, btnMaterialWeighing_width_70.Click, btnMaterialWeighing_width_100.Click

        ' to initiate colors
        btnMaterialWeighing_width_38.BackColor = Color.Transparent
        btnMaterialWeighing_width_57.BackColor = Color.Transparent
        btnMaterialWeighing_width_70.BackColor = Color.Transparent
        btnMaterialWeighing_width_100.BackColor = Color.Transparent


        sender.backcolor = Color.Red
        Select Case sender.name
            Case "btnMaterialWeighing_width_38"
                dblMaterialWidth = 38
            Case "btnMaterialWeighing_width_57"
                dblMaterialWidth = 57
            Case "btnMaterialWeighing_width_70"
                dblMaterialWidth = 70
            Case "btnMaterialWeighing_width_100"
                dblMaterialWidth = 100
        End Select

        ' Same double assignment as in the weight handler, so the scrap length is recalculated
        ' with the new width.
        If dblMaterialWeight > 0 And dblMaterialWidth > 0 And IsNumeric(Trim(txtMaterialWeighing_scrap_weight.Text)) Then
            txtMaterialWeighing_scrap_weight.Text = Trim(txtMaterialWeighing_scrap_weight.Text) & " "
            txtMaterialWeighing_scrap_weight.Text = Trim(txtMaterialWeighing_scrap_weight.Text)
        End If
    End Sub

    ''' <summary>
    ''' End stops the whole application as soon as this form closes.
    ''' </summary>
    Private Sub frmMaterialWeighing_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub

    Private Sub frmMaterialWeighing_Load(sender As Object, e As EventArgs) Handles Me.Load
        txtMaterial_weighing_batch_no.Focus()
        ' The order of these calls sets which controls are drawn on top of the tab control.
        tpWeighing.SendToBack()
        picTop.BringToFront()
        picLogga.BringToFront()
        lblMaterial_weighing_top.BringToFront()
        Me.Size = New Size(1027, 739)
        Me.Text = "Materialvägning - " & StrVersion

        ' If the settings cannot be read, the login tab is opened and the method returns before
        ' the splash call below, so that call runs only after a successful read.
        If Not read_material_ini() Then
            tpWeighing.SelectTab("tpWeighing_login")
            Exit Sub

        Else
            ' Starts the scrap-length label at a numeric value.
            lblMaterialWeighing_scrap_amount.Text = "0"
        End If


        modStart.frmSplash.kill_me()
    End Sub

    Private Sub txtMaterial_weighing_batch_no_TextChanged(sender As Object, e As EventArgs) Handles txtMaterial_weighing_batch_no.TextChanged


    End Sub

    ''' <summary>
    ''' Writes the company id and then the key as two lines to fensavo_material_weighing_ini.txt in
    ''' the current directory. An existing file is overwritten. If either value is empty, nothing is
    ''' written, the fields keep their old values, and the function returns False.
    ''' </summary>
    Public Function save_material_ini(company_id As String, company_key As String) As Boolean
        Dim StrString As String
        Dim streamstreader As StreamWriter
        Dim filestr As FileStream
        Dim boolDone As Boolean = False

        ' Both the save and the read build this path from the current working directory, so they
        ' must use the same name or saved settings will not be found.
        StrString = System.IO.Directory.GetCurrentDirectory() & "\" & "fensavo_material_weighing_ini.txt"

        Try
            If company_id <> "" And company_key <> "" Then
                ' FileMode.Create truncates an existing file, so the file always holds exactly the
                ' two lines written here.
                filestr = New FileStream(StrString, FileMode.Create, FileAccess.ReadWrite)
                streamstreader = New StreamWriter(filestr)
                streamstreader.WriteLine(company_id)
                streamstreader.WriteLine(company_key)
                ' The fields change only after both WriteLine calls have succeeded.
                StrCompany_id = company_id
                StrCompany_key = company_key
                ' Closing the writer flushes the two lines and also closes the FileStream under
                ' it.
                streamstreader.Close()
                streamstreader = Nothing
                filestr = Nothing
                boolDone = True
            End If
        Catch ex As Exception
            boolDone = False
            logg("Error save_ini(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' The writer may still be Nothing here when the FileStream constructor threw, hence
            ' the check.
            If Not IsNothing(streamstreader) Then
                streamstreader.Close()
            End If
            streamstreader = Nothing
            filestr = Nothing
        End Try

        Return boolDone
    End Function

    ''' <summary>
    ''' Returns True only when the file exists, both lines were read without an exception, and the
    ''' id and key are not both empty.
    ''' </summary>
    Public Function read_material_ini() As Boolean
        Dim StrString As String
        Dim streamReader As StreamReader
        Dim filestr As FileStream
        Dim dataset1 As DataSet = New DataSet
        Dim boolDone As Boolean = False
        Dim booliniFound As Boolean
        ' The three fields are cleared first, so a missing file or a failed read leaves them empty
        ' instead of holding values from an earlier read.
        StrCompany_id = ""
        StrCompany_key = ""
        strMachine_id = ""

        StrString = System.IO.Directory.GetCurrentDirectory() & "\" & "fensavo_material_weighing_ini.txt"

        booliniFound = File.Exists(StrString)
        Try
            If booliniFound Then

                filestr = New FileStream(StrString, FileMode.Open, FileAccess.Read)
                streamReader = New StreamReader(filestr)
                ' ReadLine returns Nothing at the end of the file. In VB, Nothing compares equal
                ' to "", so a file with fewer lines counts as empty in the check below.
                StrCompany_id = streamReader.ReadLine
                StrCompany_key = streamReader.ReadLine
                streamReader.Close()
                streamReader.Dispose()
                streamReader.Dispose()
                filestr.Dispose()
                boolDone = True

            End If

            ' The check uses And, so the warning and login tab appear only when both values are
            ' empty. Example: a file holding only an id line gives a non-empty id and a Nothing
            ' key, the check is False, and the function returns True. The check also runs when the
            ' file is missing, so the user is warned in that case too.
            If StrCompany_id = "" And StrCompany_key = "" Then MsgBox("FöretagsID och/eller företagsnyckel saknas!", MsgBoxStyle.Exclamation, "Inställningar") : tpWeighing.SelectTab("tpWeighing_login") : boolDone = False

        Catch ex As Exception
            logg("Error read_ini(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            If Not IsNothing(streamReader) Then
                streamReader.Close()
            End If
            streamReader = Nothing
            filestr = Nothing
        End Try
        ' Not found gives False, found but not fully read gives False, and found and read gives
        ' True; this is the same as booliniFound And boolDone.
        If booliniFound = False Or (booliniFound = True And boolDone = False) Then Return False Else Return True
    End Function

    Private Sub btntpWeighing_login_details_save_Click(sender As Object, e As EventArgs) Handles btntpWeighing_login_details_save.Click
        Dim boolSaveok As Boolean
        ' save_material_ini returns False for an empty id or key and for any I/O error. In either
        ' case the user stays on the login tab after the message.
        boolSaveok = save_material_ini(txttpWeighing_login_details_company_id.Text, txttpWeighing_login_details_company_key.Text)
        If Not boolSaveok Then
            MsgBox("Kunde inte spara företagsuppgifter.", MsgBoxStyle.Exclamation, "Kunde inte spara.")
            Exit Sub
        Else
            If StrCompany_key <> "" And StrCompany_id <> "" Then
                tpWeighing.SelectTab("tpWeighing_batch")
            Else
                MsgBox("Företagsuppgifter sparade, vänligen starta om programmet..", MsgBoxStyle.Exclamation, "Uppgifter sparade.")
            End If

        End If


    End Sub

    ''' <summary>
    ''' Sends the company credentials, the batch id, the scrap length shown in the label, the weight
    ''' and width read back from the button colours, and the raw gram value in one web service call.
    ''' </summary>
    Private Sub btnMaterial_weighing_report_scrap_Click(sender As Object, e As EventArgs) Handles btnMaterial_weighing_report_scrap.Click
        Dim msgresult As MsgBoxResult
        Dim boolfensavo_ok As Boolean = False
        Dim dblMaterial_weight As Double
        Dim dblMaterial_width As Double
        Dim dblMaterial_weight_to_scrap As Double


        ' When BolProxy is set, objws is replaced with the result of webservicelocal_proxy before
        ' the call.
        If BolProxy = True Then objws = webservicelocal_proxy()

        Try

            ' Right after a search the label is "", which is not numeric. A report before any
            ' input therefore throws here and goes down the error path.
            If IsNumeric(lblMaterialWeighing_scrap_amount.Text) Then

                ' These return -1 when no button of the group is red, and that value is sent
                ' unchanged.
                dblMaterial_weight = get_material_weight()
                dblMaterial_width = get_material_width()
                ' A gram value that is not numeric is sent as 0 rather than failing the report.
                dblMaterial_weight_to_scrap = If(IsNumeric(txtMaterialWeighing_scrap_weight.Text), StringToDouble(txtMaterialWeighing_scrap_weight.Text), 0)
                ' The reply is upper-cased before the comparison, so "ok" in any case counts as
                ' success. Any other reply is thrown as an error.
                If UCase(objws.fensavo_report_scrap_to_object_batch_units_16_1_23(StrCompany_id, StrCompany_key, strBatch_unit_id, CDbl(lblMaterialWeighing_scrap_amount.Text), dblMaterial_weight, dblMaterial_width, dblMaterial_weight_to_scrap)) <> "OK" Then
                    Throw New Exception("Fel inträffade när webservicerutinen fensavo_report_scrap_to_object_batch_units anropades, se webservicelogg för ytterligare information.")
                End If
            Else
                Throw New Exception("Ej numeriskt värde att rapportera!")
            End If
            boolfensavo_ok = True
        Catch ex As Exception
            logg("Errors occurred in btnMaterial_weighing_report_scrap_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' After a failure, the user chooses with Yes or No whether to return to the batch tab.
            msgresult = MsgBox("Fel inträffade när rapportering skulle göras, eventuellt har denna kassation inte registrerats." & vbNewLine & "Vill du gå tillbaka till formuläret för angivelse av batch?", MsgBoxStyle.YesNo, "Fel vid rapportering av kassation.")
            boolfensavo_ok = False
        End Try

        If boolfensavo_ok = True Then
            MsgBox("Kassation rapporterad.", MsgBoxStyle.Information, "Rapportering genomförd.")
            ' Setting Yes on success lets both outcomes share the tab switch below.
            msgresult = MsgBoxResult.Yes
        End If

        If msgresult = MsgBoxResult.Yes Then
            tpWeighing.SelectTab("tpWeighing_batch")
        End If
        ' The batch is cleared after every outcome, including an error with a No answer, so a new
        ' search is needed before the next report.
        txtMaterial_weighing_batch_no.Text = ""
        strBatch_unit_id = ""
    End Sub

    ''' <summary>
    ''' Select Case compares Color.Red with each button's BackColor in the listed order, and the
    ''' first match wins. Each handler assigns Color.Red itself, which is what makes the Color
    ''' equality match.
    ''' </summary>
    Private Function get_material_weight() As Double

        Try
            Select Case Color.Red
                Case btnMaterialWeighing_weight_60.BackColor
                    Return 60
                Case btnMaterialWeighing_weight_70.BackColor
                    Return 70
                Case btnMaterialWeighing_weight_80.BackColor
                    Return 80
                Case btnMaterialWeighing_weight_90.BackColor
                    Return 90
                Case btnMaterialWeighing_weight_100.BackColor
                    Return 100
                Case btnMaterialWeighing_MH_weight_66.BackColor
                    Return 66
                Case btnMaterialWeighing_MH_weight_76.BackColor
                    Return 76
                Case Else
                    Return -1
            End Select
        Catch ex As Exception
            logg("Errors occurred in get_material_weight, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' Reached only after an exception, and then gives 0, while get_material_width gives -1 in
        ' the same case.
        Return 0
    End Function

    Private Function get_material_width() As Double

        Try
            Select Case Color.Red
                Case btnMaterialWeighing_width_38.BackColor
                    Return 38
                Case btnMaterialWeighing_width_57.BackColor
                    Return 57
                Case btnMaterialWeighing_width_70.BackColor
                    Return 70
                Case btnMaterialWeighing_width_100.BackColor
                    Return 100
                Case Else
                    ' Also returned when no width button is red, for example right after a new
                    ' batch search.
                    Return -1
            End Select
        Catch ex As Exception
            logg("Errors occurred in get_material_weight, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return -1
    End Function

    ''' <summary>
    ''' Each appended digit raises TextChanged on the gram box, so the scrap length updates with
    ''' every key press.
    ''' </summary>
    Private Sub btnMaterial_weighing_key_0_Click(sender As Object, e As EventArgs) Handles btnMaterial_weighing_key_0.Click, btnMaterial_weighing_key_1.Click, btnMaterial_weighing_key_2.Click, btnMaterial_weighing_key_3.Click, btnMaterial_weighing_key_4.Click, btnMaterial_weighing_key_5.Click, btnMaterial_weighing_key_6.Click, btnMaterial_weighing_key_7.Click, btnMaterial_weighing_key_8.Click, btnMaterial_weighing_key_9.Click, btnPallet_flag_dot.Click
        txtMaterialWeighing_scrap_weight.Text &= sender.text
    End Sub

    Private Sub btnMaterial_weighing_key_C_Click(sender As Object, e As EventArgs) Handles btnMaterial_weighing_key_C.Click
        ' The length guard keeps Substring from failing on an empty box, and removing a character
        ' also triggers a recalculation.
        If Len(txtMaterialWeighing_scrap_weight.Text) > 0 Then
            txtMaterialWeighing_scrap_weight.Text = txtMaterialWeighing_scrap_weight.Text.Substring(0, Len(txtMaterialWeighing_scrap_weight.Text) - 1)
        End If
    End Sub

    Private Sub picTop_Click(sender As Object, e As EventArgs) Handles picTop.Click
        ' Clicking the top banner opens the login tab, where the company id and key can be entered
        ' again.
        tpWeighing.SelectTab("tpWeighing_login")

    End Sub

    Private Sub piclogga_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnClearIniFile_Click(sender As Object, e As EventArgs) Handles btnClearIniFile.Click
        Dim StrString_default As String
        Dim StrString_user As String

        Dim booliniFound_default As Boolean = False
        Dim booliniFound_user As Boolean = False

        ' Two start files are handled: a shared default one and one named with StrWindows_user as
        ' a prefix, both in the current directory.
        Dim strCurrentdirectory As String = System.IO.Directory.GetCurrentDirectory()
        StrString_default = strCurrentdirectory & "\fensavo_start_ini.txt"
        booliniFound_default = File.Exists(StrString_default)

        StrString_user = strCurrentdirectory & "\" & StrWindows_user & "_fensavo_start_ini.txt"
        booliniFound_user = File.Exists(StrString_user)
        ' Existence is checked before the Try. If a delete throws, the error is only logged and
        ' the restart message is not shown; when neither file exists, the message still appears.
        Try
            If booliniFound_user Then File.Delete(StrString_user)
            If booliniFound_default Then File.Delete(StrString_default)
            MsgBox("Startfil borttagen, starta om programmet.", MsgBoxStyle.OkOnly, "Startfilen borttagen.")
        Catch ex As Exception
            logg("Error btnClearIniFile_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub tpWeighing_batch_Click(sender As Object, e As EventArgs) Handles tpWeighing_batch.Click

    End Sub

    Private Sub tpWeighing_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tpWeighing.SelectedIndexChanged

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Dim strBatch_id As String

        strBatch_id = Replace(txtMaterial_weighing_batch_no.Text, "-", "/") ' need to revert the original disabled icon-character '/', used in fensavo as id separator
        If BolProxy = True Then objws = webservicelocal_proxy()
        Try
            ' A true result means the batch exists for this company; only then is the id kept and
            ' the weight tab opened.
            If objws.fensavo_check_existing_batch(StrCompany_id, StrCompany_key, strBatch_id) Then ' object ok
                strBatch_unit_id = strBatch_id
                ' Emptying the gram box fires TextChanged, which sets the label to "0". The
                ' assignment a few lines down then overrides it with "", so no report is accepted
                ' until new gram input arrives.
                txtMaterialWeighing_scrap_weight.Text = ""
                lblMaterial_weighing_batch_status.Text = ""
                lblMaterial_weighing_batch_status.Refresh()
                ' Both the button colours and the two fields are reset, because the report reads
                ' the colours while the calculation reads the fields; resetting only one would mix
                ' values from the previous batch.
                btnMaterialWeighing_weight_60.BackColor = Color.Transparent
                btnMaterialWeighing_weight_70.BackColor = Color.Transparent
                btnMaterialWeighing_weight_80.BackColor = Color.Transparent
                btnMaterialWeighing_weight_90.BackColor = Color.Transparent
                btnMaterialWeighing_weight_100.BackColor = Color.Transparent
                btnMaterialWeighing_MH_weight_66.BackColor = Color.Transparent
                btnMaterialWeighing_MH_weight_76.BackColor = Color.Transparent
                btnMaterialWeighing_width_38.BackColor = Color.Transparent
                btnMaterialWeighing_width_57.BackColor = Color.Transparent
                btnMaterialWeighing_width_70.BackColor = Color.Transparent
                btnMaterialWeighing_width_100.BackColor = Color.Transparent
                dblMaterialWeight = 0
                dblMaterialWidth = 0
                lblMaterialWeighing_scrap_amount.Text = ""
                lblMaterial_weighing_batch_status.Text = "Angiven batch hittad"
                ' Refresh and DoEvents let the "batch found" text be painted before the tab
                ' changes.
                lblMaterial_weighing_batch_status.Refresh()
                Application.DoEvents()
                tpWeighing.SelectTab("tpWeighing_weight")
            Else
                MsgBox("Angiven batch saknas i Fensavo", MsgBoxStyle.Critical, "Fensavo - eTouch")
            End If
        Catch ex As Exception
            ' Exceptions from the service call are only logged, and the user gets no message in
            ' that case.
            logg("errors occurred in txtMaterial_weighing_batch_no_TextChanged, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub picLogga_Click_1(sender As Object, e As EventArgs) Handles picLogga.Click
        ' Passes Nothing to clear_start_ini.
        clear_start_ini(Nothing)
    End Sub
End Class
