' Sets up the KPI form and fills its grid of twenty KPI slots. On load the form gathers the slot
' controls into AlKPI_controls, clears them, fills the combo boxes, shows the KPI group of the
' logged-in user, translates the captions and then appends a translated entry to each level combo.
' The layout of AlKPI_controls is positional: five runs of twenty controls, so empty_KPI_show and
' fill_KPI_show reach a control purely by its index. fill_KPI_show copies entries of AlKPI into
' the slots from a start index. It moves the shared intShow_first and intShow_last markers one
' step per scroll or to either end, and enables the four scroll buttons to match.
Imports System.IO

Partial Public Class frmKPI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Disposing this form ends the whole application only when StrApp is "fensavo_KPI". Otherwise
    ''' it only closes the form.
    ''' </summary>
    Private Sub frmKPI_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        If StrApp = "fensavo_KPI" Then
            Application.Exit()
        Else
            Me.Close()
        End If

    End Sub
    ''' <summary>
    ''' Order matters here. add_KPI_controls must run before empty_KPI_show, which indexes the
    ''' hundred controls it adds. The show combos are filled before a group is chosen in one of
    ''' them. translate_texts runs before translate_form and the Tl(570) entries, so their texts
    ''' come from the user's language.
    ''' </summary>
    Private Sub frmKPI_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The splash is shown for every StrApp except "dratenex". The same test at the end decides
        ' whether it is disposed.
        If StrApp <> "dratenex" Then
            frmSplash.Show()
            ' DoEvents lets the splash paint before the rest of the load keeps the UI thread busy.
            Application.DoEvents()
        End If

        '----- load
        picLogga.SendToBack()
        ' Each SendToBack moves its control to the bottom, so the last call wins: tabKPI ends
        ' lowest, picBackground above it and picLogga above both, when they share a parent.
        picBackground.SendToBack()
        tabKPI.SendToBack()

        '--- Get user from mdi or login
        usKPI = usFensavo
        ' An empty KPI group skips the initial show below, so the slots stay as empty_KPI_show
        ' left them.
        StrKPI_group = usKPI.KPI_group

        'create all controls in array
        add_KPI_controls()
        'initial settings for show KPI, empty all controls
        empty_KPI_show()

        '----- load lists to combobox
        get_KPI_types_list(cmbKPI_edit_type)
        get_KPI_groups_list(cmbKPI_show_group)
        get_KPI_A_level_list(cmbKPI_show_a_level)
        get_KPI_B_level_list(cmbKPI_show_b_level)
        get_KPI_C_level_list(cmbKPI_show_c_level)
        get_KPI_stakeholder_level_list(cmbKPI_show_stakeholder_level)
        get_KPI_process_level_list(cmbKPI_show_process_level)

        'show latest date KPI information
        If StrKPI_group <> "" Then
            ' The date is stored in the shared dteKPI_date before load_KPI_show runs, so it is
            ' already set during that call.
            dteKPI_date = get_latest_KPI_date(StrKPI_group)
            load_KPI_show(StrKPI_group, "", "", "", "", "")

            ' The group combo was filled earlier in this method, so the group's entry can be
            ' chosen in it here.
            choose_value_in_combobox(cmbKPI_show_group, StrKPI_group)

        End If

        ' Mother decides which related set is loaded: daughters for a mother user, the mother
        ' otherwise.
        If usKPI.Mother = True Then
            get_daughters()
        Else
            get_mother()
        End If

        '--- translate
        tlFensavo.Lang_code = usKPI.Lang_code
        ' Lang_code must be set before translate_texts so the texts are loaded for the user's
        ' language; translate_form and the Tl calls below read them.
        tlFensavo.translate_texts(StrCompany_id, StrCompany_key, False)

        translate_form()

        '------- load users, images and security
        load_users()
        load_KPI_image_16_all()
        load_security()

        'load translate text to combobox
        cmbKPI_show_a_level.Items.Add(tlFensavo.Tl(570))
        ' Each of the five level combos gets the same Tl(570) text appended after the list filled
        ' earlier, so it sits after the loaded items.
        cmbKPI_show_b_level.Items.Add(tlFensavo.Tl(570))
        cmbKPI_show_c_level.Items.Add(tlFensavo.Tl(570))
        cmbKPI_show_stakeholder_level.Items.Add(tlFensavo.Tl(570))
        cmbKPI_show_process_level.Items.Add(tlFensavo.Tl(570))

        If StrApp <> "dratenex" Then
            frmSplash.Dispose()
        End If


        'version
        lblVersion.Text = StrCompany_id + vbNewLine + StrVersion


    End Sub

    ''' <summary>
    ''' Sets the form's captions from tlFensavo.Tl by fixed text number. One Try covers all
    ''' assignments, so an exception is logged and each caption after the failing one keeps its
    ''' previous text.
    ''' </summary>
    Private Sub translate_form()
        Try
            'Me
            Me.Text = tlFensavo.Tl(761) & " " & StrCompany_name

            'menu --- basic information

            'File
            tsmiFile.Text = tlFensavo.Tl(424)
            tsmiFile_exit.Text = tlFensavo.Tl(428)
            'Help
            tsmiHelp.Text = tlFensavo.Tl(91)
            tsmiHelp_about.Text = tlFensavo.Tl(934)
            tsmiHelp_help.Text = tlFensavo.Tl(91)
            'Tools
            tsmiTools.Text = tlFensavo.Tl(496)
            tsmiTools_option.Text = tlFensavo.Tl(497)
            tsmiTools_download.Text = tlFensavo.Tl(169)

            '--- Information ---
            'groupbox
            lblKPI_show_head.Text = tlFensavo.Tl(761)
            gpbKPI_show_choice.Text = tlFensavo.Tl(172) & " " & tlFensavo.Tl(761)
            btnKPI_show_show.Text = tlFensavo.Tl(516)
            lblKPI_show_group.Text = tlFensavo.Tl(907)
            lblKPI_show_date.Text = tlFensavo.Tl(909)

            lblKPI_show_b_level.Text = tlFensavo.Tl(1114)
            lblKPI_show_c_level.Text = tlFensavo.Tl(1115)
            lblKPI_show_stakeholder_level.Text = tlFensavo.Tl(1116)
            lblKPI_show_process_level.Text = tlFensavo.Tl(1117)

            gpbKPI_show_edit.Text = tlFensavo.Tl(506) & " " & tlFensavo.Tl(761)
            btnKPI_show_edit.Text = tlFensavo.Tl(506)

            '-------- KPI edit 
            lblKPI_edit_head.Text = tlFensavo.Tl(761) & " " & tlFensavo.Tl(506)
            lblKPI_edit_date.Text = tlFensavo.Tl(41)
            lblKPI_edit_symbol.Text = tlFensavo.Tl(751)
            lblKPI_edit_type.Text = tlFensavo.Tl(908)
            lblKPI_edit_value.Text = tlFensavo.Tl(921)
            lblKPI_edit_note.Text = tlFensavo.Tl(1134)
            lblKPI_edit_owner.Text = tlFensavo.Tl(778)
            lblKPI_edit_target.Text = tlFensavo.Tl(729)

            btnKPI_edit_edit.Text = tlFensavo.Tl(506)
            btnKPI_edit_show.Text = tlFensavo.Tl(516)
            btnKPI_edit_update.Text = tlFensavo.Tl(169)

            gpbKPI_edit_show.Text = tlFensavo.Tl(516) & tlFensavo.Tl(761)
            btnKPI_edit_document.Text = tlFensavo.Tl(1154)
            btnKPI_edit_delete.Text = tlFensavo.Tl(281)

            '----------------------------------
            '---- Download ---
            '----------------------------------
            lblDownload_head.Text = tlFensavo.Tl(584) & " " & tlFensavo.Tl(585)

            btnDownload_delete_start_ini.Text = tlFensavo.Tl(672)
            btnDownload_download.Text = tlFensavo.Tl(584)


        Catch ex As Exception
            logg("error translate_form, KPI(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Builds the positional map used by empty_KPI_show and fill_KPI_show. The add order fixes
    ''' indexes 0–19 for group boxes, 20–39 for target labels, 40–59 for text labels, 60–79 for
    ''' small symbol pictures and 80–99 for trend pictures, so slot k sits at k − 1 plus 20 per run
    ''' (lblKPI_text_show_3 is index 42). Those methods assume the list held nothing before this
    ''' call.
    ''' </summary>
    Private Sub add_KPI_controls()
        Try

            AlKPI_controls.Add(gpbKPI_show_1)
            AlKPI_controls.Add(gpbKPI_show_2)
            AlKPI_controls.Add(gpbKPI_show_3)
            AlKPI_controls.Add(gpbKPI_show_4)
            AlKPI_controls.Add(gpbKPI_show_5)
            AlKPI_controls.Add(gpbKPI_show_6)
            AlKPI_controls.Add(gpbKPI_show_7)
            AlKPI_controls.Add(gpbKPI_show_8)
            AlKPI_controls.Add(gpbKPI_show_9)
            AlKPI_controls.Add(gpbKPI_show_10)
            AlKPI_controls.Add(gpbKPI_show_11)
            AlKPI_controls.Add(gpbKPI_show_12)
            AlKPI_controls.Add(gpbKPI_show_13)
            AlKPI_controls.Add(gpbKPI_show_14)
            AlKPI_controls.Add(gpbKPI_show_15)
            AlKPI_controls.Add(gpbKPI_show_16)
            AlKPI_controls.Add(gpbKPI_show_17)
            AlKPI_controls.Add(gpbKPI_show_18)
            AlKPI_controls.Add(gpbKPI_show_19)
            AlKPI_controls.Add(gpbKPI_show_20)
            ' Index 20 + (k − 1): the label for slot k, filled with value and unit.
            AlKPI_controls.Add(lblKPI_target_show_1)
            AlKPI_controls.Add(lblKPI_target_show_2)
            AlKPI_controls.Add(lblKPI_target_show_3)
            AlKPI_controls.Add(lblKPI_target_show_4)
            AlKPI_controls.Add(lblKPI_target_show_5)
            AlKPI_controls.Add(lblKPI_target_show_6)
            AlKPI_controls.Add(lblKPI_target_show_7)
            AlKPI_controls.Add(lblKPI_target_show_8)
            AlKPI_controls.Add(lblKPI_target_show_9)
            AlKPI_controls.Add(lblKPI_target_show_10)
            AlKPI_controls.Add(lblKPI_target_show_11)
            AlKPI_controls.Add(lblKPI_target_show_12)
            AlKPI_controls.Add(lblKPI_target_show_13)
            AlKPI_controls.Add(lblKPI_target_show_14)
            AlKPI_controls.Add(lblKPI_target_show_15)
            AlKPI_controls.Add(lblKPI_target_show_16)
            AlKPI_controls.Add(lblKPI_target_show_17)
            AlKPI_controls.Add(lblKPI_target_show_18)
            AlKPI_controls.Add(lblKPI_target_show_19)
            AlKPI_controls.Add(lblKPI_target_show_20)
            ' Index 40 + (k − 1): the notes label for slot k.
            AlKPI_controls.Add(lblKPI_text_show_1)
            AlKPI_controls.Add(lblKPI_text_show_2)
            AlKPI_controls.Add(lblKPI_text_show_3)
            AlKPI_controls.Add(lblKPI_text_show_4)
            AlKPI_controls.Add(lblKPI_text_show_5)
            AlKPI_controls.Add(lblKPI_text_show_6)
            AlKPI_controls.Add(lblKPI_text_show_7)
            AlKPI_controls.Add(lblKPI_text_show_8)
            AlKPI_controls.Add(lblKPI_text_show_9)
            AlKPI_controls.Add(lblKPI_text_show_10)
            AlKPI_controls.Add(lblKPI_text_show_11)
            AlKPI_controls.Add(lblKPI_text_show_12)
            AlKPI_controls.Add(lblKPI_text_show_13)
            AlKPI_controls.Add(lblKPI_text_show_14)
            AlKPI_controls.Add(lblKPI_text_show_15)
            AlKPI_controls.Add(lblKPI_text_show_16)
            AlKPI_controls.Add(lblKPI_text_show_17)
            AlKPI_controls.Add(lblKPI_text_show_18)
            AlKPI_controls.Add(lblKPI_text_show_19)
            AlKPI_controls.Add(lblKPI_text_show_20)
            ' Index 60 + (k − 1): the small symbol picture, loaded from the images folder in
            ' fill_KPI_show.
            AlKPI_controls.Add(picKPI_show_1)
            AlKPI_controls.Add(picKPI_show_2)
            AlKPI_controls.Add(picKPI_show_3)
            AlKPI_controls.Add(picKPI_show_4)
            AlKPI_controls.Add(picKPI_show_5)
            AlKPI_controls.Add(picKPI_show_6)
            AlKPI_controls.Add(picKPI_show_7)
            AlKPI_controls.Add(picKPI_show_8)
            AlKPI_controls.Add(picKPI_show_9)
            AlKPI_controls.Add(picKPI_show_10)
            AlKPI_controls.Add(picKPI_show_11)
            AlKPI_controls.Add(picKPI_show_12)
            AlKPI_controls.Add(picKPI_show_13)
            AlKPI_controls.Add(picKPI_show_14)
            AlKPI_controls.Add(picKPI_show_15)
            AlKPI_controls.Add(picKPI_show_16)
            AlKPI_controls.Add(picKPI_show_17)
            AlKPI_controls.Add(picKPI_show_18)
            AlKPI_controls.Add(picKPI_show_19)
            AlKPI_controls.Add(picKPI_show_20)
            ' Index 80 + (k − 1): the trend picture, which fill_KPI_show and empty_KPI_show only
            ' hide.
            AlKPI_controls.Add(picKPI_trend_show1)
            AlKPI_controls.Add(picKPI_trend_show2)
            AlKPI_controls.Add(picKPI_trend_show3)
            AlKPI_controls.Add(picKPI_trend_show4)
            AlKPI_controls.Add(picKPI_trend_show5)
            AlKPI_controls.Add(picKPI_trend_show6)
            AlKPI_controls.Add(picKPI_trend_show7)
            AlKPI_controls.Add(picKPI_trend_show8)
            AlKPI_controls.Add(picKPI_trend_show9)
            AlKPI_controls.Add(picKPI_trend_show10)
            AlKPI_controls.Add(picKPI_trend_show11)
            AlKPI_controls.Add(picKPI_trend_show12)
            AlKPI_controls.Add(picKPI_trend_show13)
            AlKPI_controls.Add(picKPI_trend_show14)
            AlKPI_controls.Add(picKPI_trend_show15)
            AlKPI_controls.Add(picKPI_trend_show16)
            AlKPI_controls.Add(picKPI_trend_show17)
            AlKPI_controls.Add(picKPI_trend_show18)
            AlKPI_controls.Add(picKPI_trend_show19)
            AlKPI_controls.Add(picKPI_trend_show20)

        Catch ex As Exception
            logg("Error , add_KPI_controls" & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Owner-draws each combo item as the image at the same position in imgKPI, placed at the
    ''' item's top-left corner, between the standard background and the focus rectangle.
    ''' </summary>
    Private Sub cmbKPI_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles cmbKPI.DrawItem
        Dim font_size As Single = 10
        Dim font_name As FontFamily = FontFamily.GenericSansSerif
        ' Draw the background.
        e.DrawBackground()
        ' Index −1 is passed when there is no item to draw and would be out of range for imgKPI.
        If e.Index <> -1 Then
            Dim std_font As New Font(font_name, font_size, FontStyle.Regular)
            std_font.Dispose()

            'draw image
            e.Graphics.DrawImage(imgKPI(e.Index), e.Bounds.Left, e.Bounds.Top)

        End If
        ' Draw the focus rectangle.
        e.DrawFocusRectangle()

    End Sub

    ''' <summary>
    ''' Resets all twenty slots: group boxes lose their caption and are hidden, target and notes
    ''' labels are cleared, and both picture runs are hidden while their images stay assigned.
    ''' Relies on add_KPI_controls having filled indexes 0–99.
    ''' </summary>
    Private Sub empty_KPI_show()
        Try
            'groupbox visible false
            For i = 0 To 19
                AlKPI_controls(i).Text = ""
                AlKPI_controls(i).Visible = False
            Next

            'target text empty
            For i = 20 To 39
                AlKPI_controls(i).text = ""
            Next

            'text empty
            For i = 40 To 59
                AlKPI_controls(i).text = ""
            Next

            'symbol small visible false
            For i = 60 To 79
                AlKPI_controls(i).visible = False
            Next

            'symbol big visible false
            For i = 80 To 99
                AlKPI_controls(i).visible = False
            Next

        Catch ex As Exception
            logg("Error empty_KPI_show(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Sub

    ''' <summary>
    ''' Shows number_of_posts entries of AlKPI in the twenty slots, starting at intShow_start. down
    ''' or up moves the shared window one entry, and with last or first it jumps to the end or the
    ''' start. With neither flag set, intShow_start keeps its default 0 and intShow_first and
    ''' intShow_last are not touched, so the display starts at the first entry.
    ''' </summary>
    Private Sub fill_KPI_show(number_of_posts As Integer, up As Boolean, down As Boolean, Optional first As Boolean = False, Optional last As Boolean = False)
        Dim counter As Integer = 0
        Dim a As Integer
        Dim b As Integer
        Dim c As Integer
        Dim intShow_start As Integer
        Dim fileEntries As String
        Dim imgSymbol As System.Drawing.Image

        Dim value As Double

        ' The path is built from the current working directory, not the executable's folder, so
        ' the images folder must sit under whatever directory the process runs in.
        fileEntries = Directory.GetCurrentDirectory() & "\images\"

        Try

            'up and down scroll
            If down = True Then

                If last = True Then
                    'button presed show last data
                    intShow_start = intShow_total - 20
                    intShow_first = intShow_start
                    intShow_last = intShow_total
                Else
                    ' One step down: intShow_first 3 and intShow_last 23 become 4 and 24, and the
                    ' display starts at entry 4; the start is capped at intShow_total.
                    intShow_start = intShow_first + 1
                    intShow_first = intShow_first + 1
                    intShow_last = intShow_last + 1
                    If intShow_start > intShow_total Then
                        intShow_start = intShow_total
                    End If
                End If

            End If

            If up = True Then
                If first = True Then
                    'button presed show first
                    intShow_start = 0
                    intShow_first = intShow_start
                    intShow_last = 20
                Else
                    ' One step up mirrors one step down, with the start clamped at 0.
                    intShow_start = intShow_first - 1
                    intShow_first = intShow_first - 1
                    intShow_last = intShow_last - 1
                    If intShow_start <= 0 Then
                        intShow_start = 0
                    End If
                End If
            End If

            c = intShow_start

            ' b counts the unused slots. Seven posts give b = 13, so each loop below stops at its
            ' run's sixth-from-zero index and indexes 7–19 of each run are left as they were.
            If number_of_posts < 20 Then
                'not all boxes are active
                'started from the highest number
                b = 20 - number_of_posts
            Else
                'all boxes are used
                b = 0

            End If

            'loop through all boxes
            For a = 0 To 19 - b
                'text information active der fylles alt fra bunden
                AlKPI_controls(a).Text = AlKPI(c).Description
                c = c + 1
            Next

            ' Each run restarts c at intShow_start, so slot k in every run shows the same AlKPI
            ' entry.
            c = intShow_start
            For a = 20 To 39 - b
                'target text
                'check the data is active
                value = AlKPI(c).Value
                ' A value of -1 is shown as "--". Any other value is followed by its unit: 12.5
                ' with unit "%" gives "12.5 %", with the number formatted by the current culture.
                If value = -1 Then
                    AlKPI_controls(a).Text = "--"
                Else
                    AlKPI_controls(a).Text = value & " " & AlKPI(c).Unit
                End If
                c = c + 1
            Next

            c = intShow_start
            For a = 40 To 59 - b
                'text
                AlKPI_controls(a).Text = AlKPI(c).Notes
                c = c + 1
            Next

            c = intShow_start
            For a = 60 To 79 - b
                'symbol small
                If AlKPI(c).Target_type = "0" Then  'no judgement
                    If AlKPI(c).Symbol_type = "trafficlight" Then
                        imgSymbol = Image.FromFile(fileEntries + "trafficlight_off_32_32.png")
                        ' Disposing the old image releases the file lock and GDI handle that
                        ' Image.FromFile holds, so repeated scrolling does not pile up open
                        ' images.
                        If AlKPI_controls(a).Image IsNot Nothing Then AlKPI_controls(a).Image.Dispose()
                        AlKPI_controls(a).Image = imgSymbol
                        AlKPI_controls(a).visible = True
                    ElseIf AlKPI(c).Symbol_type = "shape" Then
                        imgSymbol = Image.FromFile(fileEntries + "shape_circle_32_32.png")
                        If AlKPI_controls(a).Image IsNot Nothing Then AlKPI_controls(a).Image.Dispose()
                        AlKPI_controls(a).Image = imgSymbol
                        AlKPI_controls(a).visible = True
                    End If

                ElseIf AlKPI(c).Symbol <> "" Then
                    ' The file name comes from Symbol, so Symbol "x" loads images\x_32_32.png, and
                    ' an empty Symbol falls back to no_element_32_32.png. A missing file throws,
                    ' and the catch below ends the fill, leaving later slots and the scroll
                    ' buttons unchanged.
                    imgSymbol = Image.FromFile(fileEntries & AlKPI(c).Symbol & "_32_32.png")
                    If AlKPI_controls(a).Image IsNot Nothing Then AlKPI_controls(a).Image.Dispose()
                    AlKPI_controls(a).Image = imgSymbol
                    AlKPI_controls(a).visible = True
                Else
                    imgSymbol = Image.FromFile(fileEntries + "no_element_32_32.png")
                    If AlKPI_controls(a).Image IsNot Nothing Then AlKPI_controls(a).Image.Dispose()
                    AlKPI_controls(a).Image = imgSymbol
                    AlKPI_controls(a).visible = True
                End If
                c = c + 1
            Next

            c = intShow_start
            For a = 80 To 99 - b
                'symbol big
                AlKPI_controls(a).visible = False
                c = c + 1
            Next

            'not all box are used
            counter = 20 - number_of_posts
            ' counter is 20 − number_of_posts, so c becomes number_of_posts − 1, capped at 19.
            ' Seven posts show boxes 0–6, 30 posts give 29 capped to 19 and show all twenty, and 0
            ' posts show none because counter is 20.
            If counter < 20 Then
                c = 19 - counter
                'c is max 19
                If c > 19 Then
                    c = 19
                End If
                For a = 0 To c
                    'control + text from the highest number
                    AlKPI_controls(a).Visible = True
                Next
            End If

            'scroll button enable disable
            If number_of_posts <= 20 Then
                ' Twenty posts or fewer fit without scrolling, so all four buttons are disabled
                ' and hidden.
                btnKPI_show_scroll_up.Enabled = False
                btnKPI_show_scroll_down.Enabled = False
                btnKPI_show_scroll_first.Enabled = False
                btnKPI_show_scroll_last.Enabled = False
                btnKPI_show_scroll_up.Visible = False
                btnKPI_show_scroll_down.Visible = False
                btnKPI_show_scroll_first.Visible = False
                btnKPI_show_scroll_last.Visible = False
            Else
                btnKPI_show_scroll_up.Enabled = True
                btnKPI_show_scroll_down.Enabled = True
                btnKPI_show_scroll_first.Enabled = True
                btnKPI_show_scroll_last.Enabled = True
                btnKPI_show_scroll_up.Visible = True
                btnKPI_show_scroll_down.Visible = True
                btnKPI_show_scroll_first.Visible = True
                btnKPI_show_scroll_last.Visible = True

                ' Down and last are disabled once the window reaches the end: with 25 posts after
                ' a jump to the end, intShow_last is 25.
                If intShow_last >= number_of_posts Then
                    btnKPI_show_scroll_down.Enabled = False
                    btnKPI_show_scroll_last.Enabled = False
                Else
                    btnKPI_show_scroll_down.Enabled = True
                    btnKPI_show_scroll_last.Enabled = True
                End If
                ' Up and first are disabled only when intShow_first is exactly 0.
                If intShow_first = 0 Then
                    btnKPI_show_scroll_up.Enabled = False
                    btnKPI_show_scroll_first.Enabled = False
                Else
                    btnKPI_show_scroll_up.Enabled = True
                    btnKPI_show_scroll_first.Enabled = True
                End If


            End If

        Catch ex As Exception
            ' A failure is only logged, and slots already written keep their new contents.
            logg("Error fill_KPI_show(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Sub



End Class
