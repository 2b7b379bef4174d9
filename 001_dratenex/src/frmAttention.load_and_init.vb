' Loads and initializes the attention display form. On Load it clears a local XML folder, places
' the grid and chart controls, shows a splash screen while it reads settings and translations and
' builds controls, then fetches the slide show from the web service into AlAttention before it
' starts the update timers. read_slide_show turns each dataset row into an Attention_slide_show
' entry, skipping some type 4 slides and clamping durations. The keyboard handlers share flags
' with the slide logic: Ctrl+N forces a slide change, Ctrl+D toggles debug mode, and any other
' character key toggles pause. StrDebug checkpoints show in the log how far Load got before a
' failure.
Partial Public Class frmAttention
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' While bolSlide_change_in_progress is set, every key command is ignored and
    ''' last_screen_update says so instead.
    ''' </summary>
    Private Sub frmAttention_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If Not bolSlide_change_in_progress Then
            If e.Control = True And e.KeyCode = Keys.N Then
                ' bolOverridePause is True only while change_slide runs. SuppressKeyPress keeps
                ' Ctrl+N from also reaching KeyPress, so the forced change does not toggle pause.
                bolOverridePause = True
                Me.change_slide()
                bolOverridePause = False
                e.SuppressKeyPress = True
            End If
            ' Ctrl+D flips bolDebug_info_active and reports the new state in the title bar. The
            ' keystroke is suppressed, so it does not toggle pause either.
            If e.Control = True And e.KeyCode = Keys.D Then
                e.SuppressKeyPress = True
                If bolDebug_info_active Then
                    bolDebug_info_active = False
                    Me.Text = " *** Debug-mode de-activated ***"
                Else
                    bolDebug_info_active = True
                    Me.Text = " *** Debug-mode activated ***"
                End If
            End If
        Else
            last_screen_update.Text = "Commandexecution prevented, since load of new slide was in  progress."
        End If
    End Sub

    ''' <summary>
    ''' Any character key that KeyDown did not suppress toggles bolPaused and shows or clears
    ''' "Paused". The toggle is skipped while bolOverridePause is raised for a forced slide change.
    ''' </summary>
    Private Sub frmAttention_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        If bolOverridePause = False Then
            If Not bolPaused Then
                bolPaused = True
                lblMessage.Text = "Paused"
            Else
                bolPaused = False
                lblMessage.Text = ""
            End If
        End If
        ' Repaints the label at once instead of waiting for the next paint cycle.
        lblMessage.Refresh()
    End Sub

    Private Sub init_table_layout_panels()

    End Sub


    ''  Delete all XML-files from the Attention_XML folder..
    ''
    Private Sub init_folder_settings()
        ' Declared here because "Catch failure" below reuses an existing variable instead of
        ' declaring a new one.
        Dim failure As System.Exception
        Dim strFiles() As String
        Dim intFile As Integer
        Try
            ' The path is relative to the current working directory, not the executable's folder.
            ' The folder is created if absent, and then every file directly inside it is deleted,
            ' so no XML from an earlier run remains.
            If Not System.IO.Directory.Exists(System.IO.Directory.GetCurrentDirectory & "\user_files\Attention_XML\") Then
                System.IO.Directory.CreateDirectory(System.IO.Directory.GetCurrentDirectory & "\user_files\Attention_XML\")
            End If
            strFiles = System.IO.Directory.GetFiles(System.IO.Directory.GetCurrentDirectory & "\user_files\Attention_XML\")
            ' An IO error on any file ends the loop at that file and is ignored, so the files
            ' after it stay.
            For intFile = 0 To strFiles.Length - 1
                System.IO.File.Delete(strFiles(intFile))
            Next
        Catch failure
            ''''   ***    Do nothing    ***
        End Try
    End Sub

    ''' <summary>
    ''' Runs the whole startup sequence. The first Try loads settings, controls and slides. The
    ''' second Try starts the timers and signs in even if the first one failed, and its Finally
    ''' always closes the splash screen.
    ''' </summary>
    Private Sub attention_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Root folder for the error image path below.
        Dim StrFensavo_ini As String = System.IO.Directory.GetCurrentDirectory
        Dim StrPath_to_use As String
        ' Each checkpoint overwrites StrDebug. If the exception occurs after
        ' load_machine_priority, for example, the log reads "[5]".
        Dim StrDebug As String = "0"
        Dim StrInfo As String
        Dim strError As String
        Dim StrErrorMessage As String

        ' On one specific machine name, gradient text boxes are switched off.
        If Environment.MachineName = "DEVHOST.example" Then
            bolGradient_textboxes = False
        End If

        ' These calls run before the Try, so an exception thrown directly by them is not caught
        ' here.
        init_table_layout_panels()
        init_folder_settings()

        init_smart_grid()
        init_smart_graph()


        ' Moves the mouse pointer to the top-left corner of the screen.
        System.Windows.Forms.Cursor.Position = New Point(0, 0)

        Try

            StrDebug = "1"
            fill_light_colors()

            ' Red with alpha 200 of 255, so slightly transparent.
            Fensavo_Red = System.Drawing.Color.FromArgb(200, 200, 50, 50)
            ' DoEvents lets the splash screen paint before the long loading steps block the UI
            ' thread.
            frmSplash.Show()
            Application.DoEvents()

            Me.tabAttention.SendToBack()

            frmSplash.set_splash_screen_text("Reading .ini-file")
            ''   ***   Read client-specific information   ***
            read_ini()

            StrDebug = "2"

            ' The translation is fetched here, before the controls are built, and fetched again at
            ' step 10 before translate_form.
            tlFensavo.Lang_code = "SWE"
            tlFensavo.translate_texts(StrCompany_id, StrCompany_key, False)

            tlTable.load_translation()
            StrDebug = "3"

            ' Any non-empty value for this setting turns machine descriptions on. An empty result
            ' turns them off.
            If get_multitable_value("Attention_show_description", "machine") <> "" Then
                bolShow_machine_description = True
            Else
                bolShow_machine_description = False
            End If

            StrDebug = "4"
            frmSplash.set_splash_screen_text("Adding general controls ...")
            ''   ***   Add controls and translate everything on form ...   ***
            add_controls()
            frmSplash.set_splash_screen_text("Adding KPI controls ...")
            add_KPI_controls()
            frmSplash.set_splash_screen_text("Adding controls for setupreport ...")
            add_setup_controls()

            frmSplash.set_splash_screen_text("Loading machine priority ...")
            ''   ***   Fetch machine priority from server   ***
            load_machine_priority()
            StrDebug = "5"
            ' A separate Try, so a missing or unreadable image is only logged and loading
            ' continues.
            Try
                StrPath_to_use = "\images\attention_priority_error.png"
                imgError = System.Drawing.Image.FromFile(StrFensavo_ini & StrPath_to_use)
            Catch failure As Exception
                logg("Error in load_error_image(), " & failure.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
            StrDebug = "6"
            frmSplash.set_splash_screen_text("Loading KPI-images (256) ...")
            load_KPI_image_256()

            StrDebug = "7"
            frmSplash.set_splash_screen_text("Reading initial slideshow ...")
            StrDebug = "8"
            read_slide_show()

            StrDebug = "9"

            ' The count is checked before indexing, so an empty slide list is skipped. If the
            ' current slide is type 6, the browser loads its Webaddress, which read_slide_show
            ' takes from the heading column.
            If intSlide < AlAttention.Count AndAlso AlAttention(intSlide).Slide_type_id = 6 Then
                Me.wbrPage1.Navigate(AlAttention(intSlide).Webaddress)
                wbrPage1.Refresh()
            End If

            StrDebug = "10"
            frmSplash.set_splash_screen_text("Fetching translation ...")
            tlFensavo.Lang_code = "SWE"
            tlFensavo.translate_texts(StrCompany_id, StrCompany_key, False)

            StrDebug = "11"
            translate_form()

            frmSplash.set_splash_screen_text("Displaying first slide in default slideshow ...")
            StrDebug = "12"

            ' bolCompany and BolNetwork are set by read_slide_show. When both are True the message
            ' is a single space. When only the network failed, it is the network text followed by
            ' a space.
            If BolNetwork = False Then
                StrInfo = "Nätverksfel"
            Else
                StrInfo = ""
            End If

            If bolCompany = False Then
                strError = "Felaktiga företagsuppgifter"
            Else
                strError = ""
            End If
            StrErrorMessage = StrInfo & " " & strError
            lblMessage.Text = StrErrorMessage

            StrDebug = "13"
            ' When intDynamic is positive, update_screen_update_text builds the status line.
            ' Otherwise it shows the slide show id and the current time, for example "12 - "
            ' followed by the timestamp.
            If intDynamic > 0 Then
                update_screen_update_text()
            Else
                last_screen_update.Text = IntSlide_show_id.ToString & " - " & Now
            End If


        Catch failure As Exception
            logg("Errors occurred in frmAttention_Load progress : [" & StrDebug & "](1), message : " & failure.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        Try

            last_screen_update.Refresh()

            lblVersion.Text = StrVersion

            ' The timers are enabled only after the slide list has been loaded, so their first
            ' ticks see whatever AlAttention holds by then.
            tmrScreen_update_60_sec.Enabled = True

            tmrUpdate_slide.Enabled = True
            objws.fensavo_application_sign_in(StrCompany_id, StrCompany_key, get_sign_in_string())
        Catch failure As Exception
            logg("Errors occurred in frmAttention_Load (2), message : " & failure.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            frmSplash.kill_me()
        End Try

    End Sub

    ''' <summary>
    ''' Attaches both smart grid user controls to their table layout panels in "Attention" view.
    ''' Controls.Add puts each one at column 0, row 1, and SetCellPosition then moves it to column
    ''' 1, row 1.
    ''' </summary>
    Private Sub init_smart_grid()
        Try
            ucSmart_grid_1.Parent = tlpAttention_smart_grid_1
            ucSmart_grid_2.Parent = tlpAttention_smart_grid_2
            ucSmart_grid_1.view = "Attention"
            ucSmart_grid_2.view = "Attention"

            tlpAttention_smart_grid_1.Controls.Add(ucSmart_grid_1, 0, 1)
            tlpAttention_smart_grid_2.Controls.Add(ucSmart_grid_2, 0, 1)

            tlpAttention_smart_grid_1.SetCellPosition(ucSmart_grid_1, New TableLayoutPanelCellPosition(1, 1))
            tlpAttention_smart_grid_2.SetCellPosition(ucSmart_grid_2, New TableLayoutPanelCellPosition(1, 1))

            tlpAttention_smart_grid_1.Controls.Add(ucSmart_grid_1)
            tlpAttention_smart_grid_2.Controls.Add(ucSmart_grid_2)
        Catch failure As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Both sets of four graphs use the names Chart_1 to Chart_4, so a name identifies a position
    ''' within a set, not a unique control.
    ''' </summary>
    Private Sub init_smart_graph()
        Try

            ucSmart_graph_1_1.Name = "Chart_1"
            ucSmart_graph_2_1.Name = "Chart_2"
            ucSmart_graph_3_1.Name = "Chart_3"
            ucSmart_graph_4_1.Name = "Chart_4"

            ucSmart_graph_1_2.Name = "Chart_1"
            ucSmart_graph_2_2.Name = "Chart_2"
            ucSmart_graph_3_2.Name = "Chart_3"
            ucSmart_graph_4_2.Name = "Chart_4"
        Catch failure As Exception

        End Try

    End Sub

    Private Sub translate_form()

    End Sub

    ''' <summary>
    ''' Reads debug flags from the web service rows. Only rows whose tablename is
    ''' attention_dynamic_debug are used. A value of "1" or "yes" in any letter case sets the flag;
    ''' any other value clears it. A later row for the same field overrides an earlier one.
    ''' </summary>
    Private Sub read_debug_settings()

        Dim dsData As DataSet
        Dim intTextCounter As Integer
        Dim failure As Exception

        dsData = New DataSet
        intTextCounter = 0
        ' With BolProxy set, objws is replaced by a proxy client before the call. The same client
        ' is kept for later calls.
        If BolProxy Then
            objws = webservicelocal_proxy()
        End If

        Try
            ''''   ***   Fetch Debug_values   ***
            dsData = objws.fensavo_attention_get_debug_settings(StrCompany_id, StrCompany_key)

            ''   ***   Fetch debug info-values   ***
            While intTextCounter < dsData.Tables(0).Rows.Count
                ''   ***   Align debug_info   ***
                If dsData.Tables(0).Rows(intTextCounter).Item("tablename") = "attention_dynamic_debug" And dsData.Tables(0).Rows(intTextCounter).Item("fieldname") = "attention_debug_topmost" Then
                    If dsData.Tables(0).Rows(intTextCounter).Item("value") = "1" Or UCase(dsData.Tables(0).Rows(intTextCounter).Item("value")) = "YES" Then
                        bolDebug_Topmost = True
                    Else
                        bolDebug_Topmost = False
                    End If
                End If
                ' This setting drives bolDebug_info_active, the same flag that Ctrl+D toggles.
                If dsData.Tables(0).Rows(intTextCounter).Item("tablename") = "attention_dynamic_debug" And dsData.Tables(0).Rows(intTextCounter).Item("fieldname") = "attention_dyn_show_coordinates" Then
                    If dsData.Tables(0).Rows(intTextCounter).Item("value") = "1" Or UCase(dsData.Tables(0).Rows(intTextCounter).Item("value")) = "YES" Then
                        bolDebug_info_active = True
                    Else
                        bolDebug_info_active = False
                    End If
                End If

                intTextCounter = intTextCounter + 1
            End While
        Catch failure

        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds AlAttention for IntSlide_show_id. The slide show is loaded only when the company
    ''' and slide show pass verification. Any exception is logged and leaves the list as far as it
    ''' had been filled.
    ''' </summary>
    Private Sub read_slide_show()

        Dim dsData As System.Data.DataSet
        Dim intIndex As Integer
        Dim drData As System.Data.DataRow
        Dim dscount As Integer

        Dim bolValid_start_date As Boolean
        Dim intSlide_type_id As Integer

        intIndex = 0
        bolValid_start_date = False

        Try
            ' For one specific company id, the form is not kept on top of other windows.
            If StrCompany_id = "1001" Then
                TopMost = False
            End If
            ' The list and the counter are reset first, so a failure further down leaves an empty
            ' or partial list.
            AlAttention.Clear()

            intNumber_of_slides = 0

            ' When verification fails, nothing is loaded and BolNetwork keeps its earlier value.
            If Not objws.fensavo_attention_verify_company_slide(StrCompany_id, StrCompany_key, Me.IntSlide_show_id) Then
                bolCompany = False
            Else
                bolCompany = True
            End If

            If bolCompany Then
                If BolProxy Then
                    objws = webservicelocal_proxy()
                End If
                dsData = objws.fensavo_get_slide_show_3_0_R(StrCompany_id, StrCompany_key, IntSlide_show_id)

                ' A Nothing dataset is logged and the method returns without setting BolNetwork.
                If Not dsData Is Nothing Then
                    dscount = dsData.Tables("object_attention_slide_show_view").Rows.Count

                    ' Rows are read through intIndex, which advances once per row including
                    ' skipped ones, so it stays equal to the position of drData.
                    For Each drData In dsData.Tables("object_attention_slide_show_view").Rows

                        Dim alDummy As New Attention_slide_show

                        If Not IsDBNull(dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("slide_id")) Then
                            alDummy.Slide_id = dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("slide_id")
                        Else
                            alDummy.Slide_id = 0
                        End If


                        ' DBNull backdrop sizes become 0 before get_recalc_factor uses them.
                        alDummy.Backdrop_width = IIf(IsDBNull(dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("backdropsize_width")), 0, dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("backdropsize_width"))
                        alDummy.Backdrop_height = IIf(IsDBNull(dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("backdropsize_height")), 0, dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("backdropsize_height"))

                        get_recalc_factor(alDummy)

                        intSlide_type_id = dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("slide_type_id")

                        ' A type 4 slide is kept only if the service confirms a valid start date.
                        ' Every other type is kept.
                        If intSlide_type_id = 4 Then
                            bolValid_start_date = objws.fensavo_get_attention_valid_start_date_3_0_S(StrCompany_id, StrCompany_key, alDummy.Slide_id)
                        Else
                            bolValid_start_date = True
                        End If

                        If bolValid_start_date Then

                            alDummy.Slide_type_id = intSlide_type_id
                            alDummy.Slide_duration = dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("slide_duration")

                            ' Durations below 10 are raised to 10: a value of 5 becomes 10, while
                            ' 30 stays 30.
                            If alDummy.Slide_duration < 10 Then
                                alDummy.Slide_duration = 10
                            End If

                            ' Type 6 is a web page: its heading column becomes Webaddress, and
                            ' content, heading and backdrop stay unset. Other types take those
                            ' three columns, with DBNull turned into "".
                            If intSlide_type_id <> 6 Then
                                If Not IsDBNull(dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("slide_content")) Then
                                    alDummy.Slide_content = dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("slide_content")
                                Else
                                    alDummy.Slide_content = ""
                                End If

                                If Not IsDBNull(dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("heading")) Then
                                    alDummy.Heading = dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("heading")
                                Else
                                    alDummy.Heading = ""
                                End If

                                If Not IsDBNull(dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("backdrop")) Then
                                    alDummy.Backdrop_path = dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("backdrop")
                                Else
                                    alDummy.Backdrop_path = ""
                                End If
                            Else
                                alDummy.Webaddress = IIf(IsDBNull(dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("heading")), "", dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("heading"))
                            End If


                            alDummy.grid_color1 = IIf(IsDBNull(dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("grid_color1")), "", dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("grid_color1"))
                            alDummy.grid_color2 = IIf(IsDBNull(dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("grid_color2")), "", dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("grid_color2"))

                            alDummy.header_percent = IIf(IsDBNull(dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("header_percent")), 0, dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("header_percent"))

                            alDummy.text_color_heading = IIf(IsDBNull(dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("text_color_heading")), "", dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("text_color_heading"))
                            alDummy.text_color_grid = IIf(IsDBNull(dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("text_color_grid")), "", dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("text_color_grid"))

                            ' grid_header_color and grid_header_background_color are both filled
                            ' from the grid_header_background_color column.
                            alDummy.grid_header_color = IIf(IsDBNull(dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("grid_header_background_color")), "", dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("grid_header_background_color"))

                            alDummy.grid_background_color = IIf(IsDBNull(dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("grid_background_color")), "", dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("grid_background_color"))
                            alDummy.grid_header_background_color = IIf(IsDBNull(dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("grid_header_background_color")), "", dsData.Tables("object_attention_slide_show_view").Rows(intIndex)("grid_header_background_color"))
                            AlAttention.Add(alDummy)

                            ' Counts only the slides actually added. With 5 rows and one type 4
                            ' slide rejected, the count is 4, the same as AlAttention.Count.
                            intNumber_of_slides = intNumber_of_slides + 1
                        End If

                        intIndex = intIndex + 1
                    Next

                    ' Set only when a dataset was received and processed.
                    BolNetwork = True
                Else
                    logg(" *** Empty dataset in read_slide_show??? *** ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    Exit Sub
                End If
            End If
        Catch failure As Exception
            logg("Error in read_slide_show(), " & failure.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
