' Builds and fills a settings dialog for one dashboard object. initiialize hides every optional
' tab page, sets which buttons show and whether the splitter group is visible, then applies
' translated captions through translate_form. Each load_ method copies one group of the object's
' stored values into the matching editors, so the caller fills only the groups it needs. Color
' combos are filled through load_KPI_color before a stored color is selected in them. Most load_
' methods catch and log any exception, so bad input stops that group partway without reaching the
' caller. initialization_completed only sets the form-level bolStarted flag.
Partial Class frmDashboard_object_settings2
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' None of the methods here raise these events; they are only declared for listeners of this
    ''' form.
    ''' </summary>
    Public Event st_show_machine_description As st_show_machine_descriptionEventHandler
    Public Event st_show_stop_group As st_show_stop_groupEventHandler
    Public Event grid_show_column_header_changed As grid_show_column_header_changedEventHandler

    ''' <summary>
    ''' Hides all eleven optional tab pages, but leaves tabpLocation_and_size alone, so that page
    ''' keeps its designer visibility. Any page the object needs must be made visible again after
    ''' this call. Captions are applied last through translate_form.
    ''' </summary>
    Public Sub initiialize(title As String, show_splitter_setting As Boolean)
        'Hide all optional tabs from the start
        tabpColored_limits.PageVisible = False
        tabpHeader.PageVisible = False
        tabpLimits.PageVisible = False
        tabpMin_max.PageVisible = False
        tabpText.PageVisible = False
        tabpOther.PageVisible = False
        tabpSpltText.PageVisible = False
        tabpOther3.PageVisible = False
        tabpOther4.PageVisible = False
        tabpImage_from_sql.PageVisible = False
        tabpMachine_and_sql.PageVisible = False

        ' Only the save button is forced visible; the chart wizard and remove buttons stay hidden
        ' until something else shows them.
        btnSave_layout.Visible = True
        btnChart_wizard.Visible = False
        btnRemove_object.Visible = False
        ' Controls visibility only. load_header_text_data may later change the Enabled state of
        ' the same group, but never its Visible state.
        gcSplitter_position.Visible = show_splitter_setting

        translate_form(title)
    End Sub

    ''' <summary>
    ''' Sets bolStarted to True. initiialize and the load_ methods never touch this flag, so it
    ''' keeps its earlier value until this is called.
    ''' </summary>
    Public Sub initialization_completed()
        bolStarted = True
    End Sub

    ''' <summary>
    ''' All texts come from tlFensavo.Tl by numeric id. Several controls share one id, such as a
    ''' group box and its label, so changing one translation changes every control that uses it.
    ''' </summary>
    Private Sub translate_form(title As String)
        ' The window title is the caller's string as given; every other caption comes from
        ' tlFensavo.Tl.
        Me.Text = title

        tabpLocation_and_size.Text = tlFensavo.Tl(4267)
        gcPosition.Text = tlFensavo.Tl(846)
        lblXpos.Text = tlFensavo.Tl(4228)
        lblYpos.Text = tlFensavo.Tl(4229)
        gcSize.Text = tlFensavo.Tl(2897)
        lblWidth.Text = tlFensavo.Tl(4230)
        lblHeight.Text = tlFensavo.Tl(4231)
        ' The group box and its label share id 4090, so both show the same text.
        gcSplitter_position.Text = tlFensavo.Tl(4090)
        lblSplitter_position.Text = tlFensavo.Tl(4090)

        tabpHeader.Text = tlFensavo.Tl(4068)
        gcShow_header.Text = tlFensavo.Tl(4268)
        lblShow_header.Text = tlFensavo.Tl(4268)
        gcBorderless.Text = tlFensavo.Tl(4065)
        lblBorderless.Text = tlFensavo.Tl(4065)
        gcHeader_text_font.Text = tlFensavo.Tl(2243)
        lblHeader_text_font.Text = tlFensavo.Tl(2243)
        lblHeader_text_size.Text = tlFensavo.Tl(2897)
        gcBackground_color.Text = tlFensavo.Tl(3154)
        lblBackground_color.Text = tlFensavo.Tl(3154)
        gcHeader_text_color.Text = tlFensavo.Tl(3921)
        lblHeader_text_color.Text = tlFensavo.Tl(832)

        tabpLimits.Text = tlFensavo.Tl(3508)
        gcLimit1.Text = tlFensavo.Tl(4269)
        lblLimits1_low.Text = tlFensavo.Tl(3176)
        lblLimits1_high.Text = tlFensavo.Tl(3177)
        lblLimits1_color.Text = tlFensavo.Tl(832)
        gcLimits2.Text = tlFensavo.Tl(4270)
        lblLimits2_low.Text = tlFensavo.Tl(3176)
        lblLimits2_high.Text = tlFensavo.Tl(3177)
        lblLimits2_color.Text = tlFensavo.Tl(832)
        gcLimits3.Text = tlFensavo.Tl(4271)
        lblLimits3_low.Text = tlFensavo.Tl(3176)
        lblLimits3_high.Text = tlFensavo.Tl(3177)
        lblLimits3_color.Text = tlFensavo.Tl(832)
        gcLimits4.Text = tlFensavo.Tl(4272)
        lblLimits3_low.Text = tlFensavo.Tl(3176)
        lblLimits4_high.Text = tlFensavo.Tl(3177)
        lblLimits4_color.Text = tlFensavo.Tl(832)
        gcDefault_color.Text = tlFensavo.Tl(3944)
        lblDefault_color.Text = tlFensavo.Tl(3944)

        lblText_font.Text = tlFensavo.Tl(2243)
        lblText_size.Text = tlFensavo.Tl(2897)
        lblLimits4_low.Text = tlFensavo.Tl(3176)

        ' lblText_font and lblText_size already received these same ids just above, so the second
        ' assignment leaves their text unchanged.
        tabpText.Text = tlFensavo.Tl(366)
        gcText_font.Text = tlFensavo.Tl(2243)
        lblText_font.Text = tlFensavo.Tl(2243)
        lblText_size.Text = tlFensavo.Tl(2897)
        gcText_posiotion.Text = tlFensavo.Tl(846)
        lblLabel_pos_x.Text = tlFensavo.Tl(4228)
        lblLabel_pos_y.Text = tlFensavo.Tl(4229)
        gcShow_text.Text = tlFensavo.Tl(2618)
        lblShow_text.Text = tlFensavo.Tl(2618)

        tabpMin_max.Text = tlFensavo.Tl(4276)
        gcMin_max_value.Text = tlFensavo.Tl(4274)
        lblMin_value.Text = tlFensavo.Tl(4845)
        lblMax_value.Text = tlFensavo.Tl(4846)
        gcNumber_of_decimals.Text = tlFensavo.Tl(2160)
        lblDecimals_shown.Text = tlFensavo.Tl(2160)
        gcTick_count.Text = tlFensavo.Tl(4275)
        lblMajor_tickcount.Text = tlFensavo.Tl(4847)
        lblMinor_tickcount.Text = tlFensavo.Tl(4848)

        tabpColored_limits.Text = tlFensavo.Tl(3508)
        gcRed_limits.Text = tlFensavo.Tl(4279)
        lblRed_limit_low.Text = tlFensavo.Tl(3176)
        lblRed_limit_high.Text = tlFensavo.Tl(3177)
        gcYellow_limit.Text = tlFensavo.Tl(4280)
        lblYellow_limit_low.Text = tlFensavo.Tl(3176)
        lblYellow_limit_high.Text = tlFensavo.Tl(3177)
        gcGreen_limit.Text = tlFensavo.Tl(4281)
        lblGreen_limit_low.Text = tlFensavo.Tl(3176)
        lblGreen_limit_high.Text = tlFensavo.Tl(3177)

        tabpOther.Text = tlFensavo.Tl(1285)
        gcOwn_value.Text = tlFensavo.Tl(4247)
        lblShow_border.Text = tlFensavo.Tl(4260)
        lblText_alignment.Text = tlFensavo.Tl(4664)
        lblHide_text.Text = tlFensavo.Tl(4663)
        lblOwn_value_number_of_decimals.Text = tlFensavo.Tl(2160)

        lblOV_tone.Text = tlFensavo.Tl(4120)
        lblOV_tone_dark.Text = tlFensavo.Tl(4119)
        lblOV_tone_light.Text = tlFensavo.Tl(4118)
        lblOV_tone_direction.Text = tlFensavo.Tl(4137)

        'Splitted text tab
        tabpSpltText.Text = tlFensavo.Tl(1285)
        gcExcel.Text = tlFensavo.Tl(4288)
        lblExcel_from.Text = tlFensavo.Tl(77)
        lblExcel_to.Text = tlFensavo.Tl(78)
        gcSplit_text.Text = tlFensavo.Tl(4089)
        lblGradient.Text = tlFensavo.Tl(4120)
        lblGradient_to_dark.Text = tlFensavo.Tl(4119)
        lblGradient_to_light.Text = tlFensavo.Tl(4118)
        lblGradient_direction.Text = tlFensavo.Tl(4137)
        lblST_orientation.Text = tlFensavo.Tl(5451)
        lblMachine_and_stop_color.Text = tlFensavo.Tl(4476)
        lblMachine_description.Text = tlFensavo.Tl(4479)
        lblWarnIfNoStopReason.Text = tlFensavo.Tl(5775) '"Warn if no stop reason"
        lblWarnAfterXSeconds.Text = tlFensavo.Tl(5776) '"Warn after X seconds"
        lblWarningColor.Text = tlFensavo.Tl(5777) '"Warning color"
        lblShowMachinePriority.Text = tlFensavo.Tl(5778) '"Show machine priority"
        lblMachinePriorityLeftRight.Text = tlFensavo.Tl(5779) '"Priority on left/right side"
        lblShowMachinePriorityLocation.Text = tlFensavo.Tl(2888) '"Location"
        lblMachinePriorityWidth.Text = tlFensavo.Tl(4230) '"Width"
        lblMachinePriorityHeight.Text = tlFensavo.Tl(4231) '"Height"


        'Other settings 3
        tabpOther3.Text = tlFensavo.Tl(1285)
        gcGraph.Text = tlFensavo.Tl(461)
        gcOther3_grid.Text = tlFensavo.Tl(4766)
        lblGridShowColumnHeaders.Text = tlFensavo.Tl(5878) 'Visa kolumonrubriker
        gcMoving_text.Text = tlFensavo.Tl(3789)
        lblChars_to_show.Text = tlFensavo.Tl(3790)
        lblText_color.Text = tlFensavo.Tl(3921)
        lblStop_group.Text = tlFensavo.Tl(1568)
        gcMachine_status_image.Text = tlFensavo.Tl(4580)
        lblStop_image1.Text = tlFensavo.Tl(4570)
        lblStop_image2.Text = tlFensavo.Tl(4571)
        lblRun_image1.Text = tlFensavo.Tl(5277)
        lblRun_image2.Text = tlFensavo.Tl(5278)
        lblShow_run_image.Text = tlFensavo.Tl(4584)
        lblHide_if_no_image.Text = tlFensavo.Tl(4585)

        'Other settings 4
        tabpOther4.Text = tlFensavo.Tl(1285)
        gcMultiple_objects.Text = tlFensavo.Tl(4225)
        lblNr_in_height.Text = tlFensavo.Tl(4219)
        lblNr_in_width.Text = tlFensavo.Tl(4218)
        lblUse_circle_color.Text = tlFensavo.Tl(6599)

        'Image from SQL
        tabpImage_from_sql.Text = tlFensavo.Tl(1285)
        gcImage_from_sql.Text = tlFensavo.Tl(4973)
        lblImage_from_sql_image.Text = tlFensavo.Tl(4220)
        lblImage_from_sql_value.Text = tlFensavo.Tl(2958)
        ' The five image labels share one base text and differ only in the appended " 1" to " 5".
        lblImage_from_sql1.Text = tlFensavo.Tl(4220) & " 1"
        lblImage_from_sql2.Text = tlFensavo.Tl(4220) & " 2"
        lblImage_from_sql3.Text = tlFensavo.Tl(4220) & " 3"
        lblImage_from_sql4.Text = tlFensavo.Tl(4220) & " 4"
        lblImage_from_sql5.Text = tlFensavo.Tl(4220) & " 5"

        'Machine and SQL tab
        tabpMachine_and_sql.Text = tlFensavo.Tl(6103)
        lblMachine_id.Text = tlFensavo.Tl(1)
        lblSql_query.Text = tlFensavo.Tl(3285)
        btnSql_query.Text = tlFensavo.Tl(3285)

        btnSave_layout.Text = tlFensavo.Tl(4422)
        btnRemove_object.Text = tlFensavo.Tl(4103)
        btnChart_wizard.Text = tlFensavo.Tl(3206)
        lblDont_save.Text = tlFensavo.Tl(4423)
    End Sub

    ''' <summary>
    ''' Unlike the other load_ methods, this one has no Try, so an exception from any assignment
    ''' reaches the caller.
    ''' </summary>
    Public Sub load_standard_controls(posx As Integer, posy As Integer, width As Integer, height As Integer, splitter_position As Integer)
        sePosx.Value = posx
        sePosy.Value = posy
        seWidth.Value = width
        seHeight.Value = height

        seSplitter_position.Value = splitter_position
    End Sub

    Public Sub load_header_text_data(show_header As Boolean, borderless As Boolean, header_text As String, header_font As Font, header_color As String, header_pos_x As Integer, header_pos_y As Integer)
        Try
            ' The color list is filled before SelectedItem is set below, so the stored color name
            ' can match one of the loaded entries.
            load_KPI_color(cmbHeader_text_color, True, False, False)

            ceShow_header.Checked = show_header
            ceBorderless.Checked = borderless
            txtHeader_text.Text = header_text
            ' If header_font is Nothing, this line throws. The rest of the method is skipped and
            ' only a log entry is written, so the header check boxes and text stay loaded but
            ' font, size, color and the Enabled states do not.
            feHeader_text_font.SelectedItem = header_font.FontFamily.Name
            ' Font.Size is a Single and is widened into the spin edit's value, so a size such as
            ' 9.75 is carried over as is.
            seHeader_text_size.Value = header_font.Size
            cmbHeader_text_color.SelectedItem = header_color

            'Added so now splt text won't enable these when it shouldn't
            If strType <> "split_text" Then
                gcSplitter_position.Enabled = show_header
                gcHeader_text.Enabled = show_header
                gcHeader_text_color.Enabled = show_header
                gcHeader_text_font.Enabled = show_header
            End If

        Catch ex As Exception
            logg("Error occured in frmDashboard_object_settings2 - load_header_text_data, message: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' The thirteen parameters map one to one onto the editors, in band order 1 to 4, each band
    ''' being low, high, then color, with default_col going to the default color combo.
    ''' </summary>
    Public Sub load_limits_data(l1_low As Double, l1_high As Double, l1_col As String, l2_low As Double, l2_high As Double, l2_col As String, l3_low As Double, l3_high As Double, l3_col As String, l4_low As Double, l4_high As Double, l4_col As String, default_col As String)
        Try
            ' All five color combos are filled before any selection is made, so every stored color
            ' name below can match a loaded entry.
            load_KPI_color(cmbLimits1_color, True, False, False)
            load_KPI_color(cmbLimits2_color, True, False, False)
            load_KPI_color(cmbLimits3_color, True, False, False)
            load_KPI_color(cmbLimits4_color, True, False, False)
            load_KPI_color(cmbDefault_color, True, False, False)


            seLimits1_low.Value = l1_low
            seLimits1_high.Value = l1_high
            cmbLimits1_color.SelectedItem = l1_col
            seLimits2_low.Value = l2_low
            seLimits2_high.Value = l2_high
            cmbLimits2_color.SelectedItem = l2_col
            seLimits3_low.Value = l3_low
            seLimits3_high.Value = l3_high
            cmbLimits3_color.SelectedItem = l3_col
            seLimits4_low.Value = l4_low
            seLimits4_high.Value = l4_high
            cmbLimits4_color.SelectedItem = l4_col
            cmbDefault_color.SelectedItem = default_col

        Catch ex As Exception
            logg("Error occured in frmDashboard_object_settings2 - load_limits_data, message: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Only the red, yellow and green spin edits receive values. The color combos are filled
    ''' exactly as load_limits_data does, and the logged text names load_limits_data, so log entries
    ''' from both methods read the same.
    ''' </summary>
    Public Sub load_colored_limits_data(r_low As Double, r_high As Double, y_low As Double, y_high As Double, g_low As Double, g_high As Double)
        Try
            load_KPI_color(cmbLimits1_color, True, False, False)
            load_KPI_color(cmbLimits2_color, True, False, False)
            load_KPI_color(cmbLimits3_color, True, False, False)
            load_KPI_color(cmbLimits4_color, True, False, False)
            load_KPI_color(cmbDefault_color, True, False, False)

            seRed_low.Value = r_low
            seRed_high.Value = r_high
            seYellow_low.Value = y_low
            seYellow_high.Value = y_high
            seGreen_low.Value = g_low
            seGreen_high.Value = g_high

        Catch ex As Exception
            logg("Error occured in frmDashboard_object_settings2 - load_limits_data, message: " & ex.Message, Nothing)
        End Try
    End Sub

    Public Sub load_text_data(font As Font, posx As Integer, posy As Integer, show_text As Boolean)
        Try
            ' A Nothing font throws here before anything is set, so none of the text tab editors
            ' change and only a log entry results.
            feFont.SelectedItem = font.FontFamily.Name
            seSize.Value = font.Size
            seLabel_pos_x.Value = posx
            seLabel_pos_y.Value = posy
            ceShow_text.Checked = show_text

        Catch ex As Exception
            logg("Error occured in frmDashboard_object_settings2 - load_text_data, message: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' min and max arrive as Integer, so fractional bounds cannot be loaded through this method
    ''' even if the spin edits accept them.
    ''' </summary>
    Public Sub load_numbers_data(min As Integer, max As Integer, decimals As Integer, minor_tick_count As Integer, major_tick_count As Integer)
        Try
            seMin_value.Value = min
            seMax_value.Value = max
            seNumber_of_decimals.Value = decimals
            seMinor_tickcount.Value = minor_tick_count
            seMajor_tickcount.Value = major_tick_count

        Catch ex As Exception
            logg("Error occured in frmDashboard_object_settings2 - load_numbers_data, message: " & ex.Message, Nothing)
        End Try
    End Sub


    Public Sub load_own_value_setting(ov_show_border As Boolean, ov_decimals_shown As Integer, hide_value As Boolean, text_alignment As String, ov_tone As Boolean, ov_tone_dark As Boolean, ov_tone_light As Boolean, ov_tone_direction As String)
        Try
            'Fill ov_tone_directions
            cbeOV_tone_direction.Properties.Items.Clear()
            ' Each item pairs a fixed key ("up", "down", "left", "right") with a translated
            ' caption, so the caption can change with the language while the key stays the same.
            cbeOV_tone_direction.Properties.Items.Add(New TextToValue("up", tlFensavo.Tl(4133)))
            cbeOV_tone_direction.Properties.Items.Add(New TextToValue("down", tlFensavo.Tl(4134)))
            cbeOV_tone_direction.Properties.Items.Add(New TextToValue("left", tlFensavo.Tl(4135)))
            cbeOV_tone_direction.Properties.Items.Add(New TextToValue("right", tlFensavo.Tl(4136)))

            ceShow_border.Checked = ov_show_border
            seOwn_value_number_of_decimals.Value = ov_decimals_shown
            ceHide_text.Checked = hide_value

            ' Exactly one alignment check edit is set to True; none is set to False here. For
            ' example, "mid_mid" checks ceMid_mid, while an empty or unknown string falls through
            ' to bottom_right, the same as "bottom_right".
            Select Case text_alignment
                Case "top_left"
                    ceTop_left.Checked = True

                Case "top_mid"
                    ceTop_mid.Checked = True

                Case "top_right"
                    ceTop_right.Checked = True

                Case "mid_left"
                    ceMid_left.Checked = True

                Case "mid_mid"
                    ceMid_mid.Checked = True

                Case "mid_right"
                    ceMid_right.Checked = True

                Case "bottom_left"
                    ceBottom_left.Checked = True

                Case "bottom_mid"
                    ceBottom_mid.Checked = True

                Case "bottom_right"
                    ceBottom_right.Checked = True

                Case Else
                    ceBottom_right.Checked = True
            End Select

            ceOV_tone.Checked = ov_tone
            ceOV_Tone_light.Checked = ov_tone_light
            ' The dark check edit is derived from ov_tone_light rather than taken from a
            ' parameter, so after this line exactly one of the two is checked. For example,
            ' ov_tone_light False checks dark and clears light.
            ceOV_tone_dark.Checked = Not ov_tone_light

            cbeOV_tone_direction.SelectedItem = ov_tone_direction

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Called with no arguments, it loads columns 1 to 20 and rows 1 to 20. Column numbers are
    ''' shown as letters through numbers_to_letters in the text boxes, while rows go straight into
    ''' the spin edits. There is no Try, so a failure here reaches the caller.
    ''' </summary>
    Public Sub load_excel_settings(Optional ByVal ex_from_column As Integer = 1, Optional ByVal ex_to_column As Integer = 20, Optional ByVal ex_from_row As Integer = 1, Optional ByVal ex_to_row As Integer = 20)
        txtExcel_from.Text = numbers_to_letters(ex_from_column)
        seExcel_from.Value = ex_from_row
        txtExcel_to.Text = numbers_to_letters(ex_to_column)
        seExcel_to.Value = ex_to_row
    End Sub


End Class
