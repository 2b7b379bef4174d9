' Builds the admin part of the object settings form for the object kind held in strType. It fixes
' the form width, picks translated label texts through tlFensavo.Tl, and for each kind makes a set
' of label/editor pairs visible and stacks them in numbered rows. Every row is placed from the
' layout values intLabel_pos, intComponent_pos, intDistance_between_components and intStart_pos,
' using a running row counter that rises by one before each pair. Each branch also yields a panel
' count, and that count, raised to at least 5, sets the form height once the branch is done. Apart
' from the save-layout and chart-wizard buttons, this code only switches controls on, so anything
' a branch does not touch keeps the visibility, text, items and place it had before the call.
Partial Class frmDashboard_object_settings
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Takes no parameters and returns nothing. Its inputs are strType and the four layout values,
    ''' and its results are the visibility, text, location and width of the form's controls plus the
    ''' form's Width and Height. A kind that matches no branch, like "grid" whose branch is empty,
    ''' places no rows and leaves the form at the minimum height of 5 * 30 + 38 = 188.
    ''' </summary>
    Private Sub load_admin_controls()

        ' The width is the same 618 for every kind; only the height computed at the end depends on
        ' strType.
        Me.Width = 618

        ' Number of panel slots the height is sized for. Branches that never set it leave it at 0,
        ' and the floor near the end turns that into 5.
        Dim total_panel_count As Integer = 0
        ' Vertical pixels per panel slot, used only in the height formula. Row positions use
        ' intDistance_between_components instead, so changing this value alters the form height
        ' but moves no row.
        Dim intPanel_distance As Integer = 30
        ' Extra height added once on top of the panel sum, giving a form height of
        ' total_panel_count * 30 + 38.
        Dim intPanel_start_pos As Integer = 38

        ' Shown by default for every kind. Image hides it again below, and split_text hides it and
        ' then shows it again at the end of its branch, so after the call it is hidden only for
        ' image.
        btnSave_layout.Visible = True ' sichtbar

        ' Only excel gets the range label texts from keys 3740 to 3743. The counter and own_value
        ' branches write other texts into the same four labels, while gauge, opc_gauge and
        ' multiobject show these labels without setting any text, so they display whatever the
        ' labels already held.
        If strType = "excel" Then
            lblGauge_green_range_start.Text = tlFensavo.Tl(3740)
            lblGauge_green_range_end.Text = tlFensavo.Tl(3741)
            lblGauge_yellow_range_start.Text = tlFensavo.Tl(3742)
            lblGauge_yellow_range_end.Text = tlFensavo.Tl(3743)

        End If

        ' gauge / opc_gauge
        lblGauge_min_value.Text = tlFensavo.Tl(4845)
        ' The min and max label texts are set for every kind, even kinds that never show these
        ' rows; only the gauge, opc_gauge, counter, opc_counter and multiobject branches make them
        ' visible.
        lblGauge_max_value.Text = tlFensavo.Tl(4846)
        ' The decimals label gets this text only for these four kinds. own_value sets its own
        ' text later. Any other kind that shows the row keeps whatever text the label already had.
        If strType = "gauge" Or strType = "multiobject" Or strType = "counter" Or strType = "opc_counter" Then
            ' Neither the gauge branch nor the multiobject branch below makes the decimals row
            ' visible, so for those two kinds the text lands on a label this method leaves hidden
            ' or as it was.
            lblGauge_decimals_shown.Text = tlFensavo.Tl(2160)

        End If

        ' Row number of the current label/editor pair. Each branch increments it before placing a
        ' pair, so row 1 sits at intStart_pos + intDistance_between_components and row n at n *
        ' intDistance_between_components + intStart_pos. Labels go at x = intLabel_pos and editors
        ' at x = intComponent_pos, so both halves of a row share one y value.
        Dim position_counter As Integer = 0

        ' Graph places no rows. It only shows the up, down and chart wizard buttons, and its count
        ' of 3 is below the floor, so the height comes out as 5 * 30 + 38 = 188.
        If strType = "graph" Then

            total_panel_count = 3
            btnUp.Visible = True
            btnDown.Visible = True
            btnChart_wizard.Visible = True

        ElseIf strType = "grid" Then


            'falls gauge, opc_gauge
        ElseIf strType = "gauge" Or strType = "opc_gauge" Then
            ' Gauge and opc_gauge place ten rows: start/end pairs for the green, yellow and red
            ' ranges at rows 1 to 6, then major and minor tick counts at rows 7 and 8, then max
            ' and min value at rows 9 and 10. The count of 11 is rows plus one, which gives 11 *
            ' 30 + 38 = 368.
            btnChart_wizard.Visible = True
            total_panel_count = 11
            ' Green Start
            position_counter += 1
            ' Every label in this branch is widened to 150. The range labels get no text here, so
            ' they keep what they held before the call.
            lblGauge_green_range_start.Visible = True
            lblGauge_green_range_start.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_green_range_start.Width = 150

            txtGauge_green_range_start.Visible = True
            ' The text box shares the label's y value, so a row moves as a whole if the counter or
            ' the spacing changes.
            txtGauge_green_range_start.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' Green End
            position_counter += 1
            lblGauge_green_range_end.Visible = True
            lblGauge_green_range_end.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_green_range_end.Width = 150

            txtGauge_green_range_end.Visible = True
            txtGauge_green_range_end.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)


            ' Yellow Start
            position_counter += 1
            lblGauge_yellow_range_start.Visible = True
            lblGauge_yellow_range_start.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_yellow_range_start.Width = 150

            txtGauge_yellow_range_start.Visible = True
            txtGauge_yellow_range_start.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' Yellow End
            position_counter += 1
            lblGauge_yellow_range_end.Visible = True
            lblGauge_yellow_range_end.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_yellow_range_end.Width = 150

            txtGauge_yellow_range_end.Visible = True
            txtGauge_yellow_range_end.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)


            ' red Start
            position_counter += 1
            lblGauge_red_range_start.Visible = True
            lblGauge_red_range_start.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_red_range_start.Width = 150

            txtGauge_red_range_start.Visible = True
            txtGauge_red_range_start.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' red End
            position_counter += 1
            lblGauge_red_range_end.Visible = True
            lblGauge_red_range_end.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_red_range_end.Width = 150

            txtGauge_red_range_end.Visible = True
            txtGauge_red_range_end.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)


            position_counter += 1
            ' The tick count rows follow the three ranges and come before max and min in both this
            ' branch and multiobject. Multiobject adds three rows first, so the same controls land
            ' at rows 7 and 8 here and at rows 10 and 11 there.
            lblGauge_major_tickcount.Visible = True
            lblGauge_major_tickcount.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_major_tickcount.Width = 150

            txtGauge_major_tickcount.Visible = True
            txtGauge_major_tickcount.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            position_counter += 1
            lblGauge_minor_tickcount.Visible = True
            lblGauge_minor_tickcount.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_minor_tickcount.Width = 150

            txtGauge_minor_tickcount.Visible = True
            txtGauge_minor_tickcount.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' Max Value
            position_counter += 1
            ' Max sits above min here at rows 9 and 10; counter puts them at rows 2 and 3 and
            ' multiobject at rows 12 and 13.
            lblGauge_max_value.Visible = True
            lblGauge_max_value.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_max_value.Width = 150

            txtGauge_max_value.Visible = True
            txtGauge_max_value.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            position_counter += 1
            lblGauge_min_value.Visible = True
            lblGauge_min_value.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_min_value.Width = 150

            txtGauge_min_value.Visible = True
            txtGauge_min_value.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' Counter / opc_counter
        ElseIf strType = "counter" Or strType = "opc_counter" Then
            ' Counter and opc_counter place 16 rows: decimals, max and min at rows 1 to 3, then
            ' four ranges each made of start, end and colour, then a default colour at row 16. The
            ' count of 17 gives 17 * 30 + 38 = 548.
            btnChart_wizard.Visible = True
            total_panel_count = 17

            ' Decimals shown
            position_counter += 1
            ' The decimals label already got its text from key 2160 before the branch, so it
            ' appears with that text.
            lblGauge_decimals_shown.Visible = True
            lblGauge_decimals_shown.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_decimals_shown.Width = 150

            txtGauge_decimals_shown_value.Visible = True
            txtGauge_decimals_shown_value.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' Max Value
            position_counter += 1
            lblGauge_max_value.Visible = True
            lblGauge_max_value.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_max_value.Width = 150

            txtGauge_max_value.Visible = True
            txtGauge_max_value.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            position_counter += 1
            lblGauge_min_value.Visible = True
            lblGauge_min_value.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_min_value.Width = 150

            txtGauge_min_value.Visible = True
            txtGauge_min_value.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' range 1 start
            position_counter += 1
            lblGauge_green_range_start.Visible = True
            lblGauge_green_range_start.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_green_range_start.Width = 150
            ' The green, yellow and red labels are reused as range 1 to 3 labels. Their starts get
            ' keys 3932 to 3934 and their ends keys 3936 to 3938, and these texts replace whatever
            ' the labels held and stay on them after the call.
            lblGauge_green_range_start.Text = tlFensavo.Tl(3932)


            txtGauge_green_range_start.Visible = True
            txtGauge_green_range_start.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' range 1 end
            position_counter += 1
            lblGauge_green_range_end.Visible = True
            lblGauge_green_range_end.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_green_range_end.Width = 150
            lblGauge_green_range_end.Text = tlFensavo.Tl(3936)

            txtGauge_green_range_end.Visible = True
            txtGauge_green_range_end.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' range 1 color
            position_counter += 1
            ' Each range ends with a colour combo placed directly under its end row, so range n
            ' starts at row 3n + 1 here: range 1 uses rows 4 to 6, range 2 rows 7 to 9, range 3
            ' rows 10 to 12 and range 4 rows 13 to 15.
            lblRange_1_color.Visible = True
            lblRange_1_color.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblRange_1_color.Width = 150
            ' The colour labels get keys 3940 to 3943 for ranges 1 to 4, the same keys own_value
            ' uses.
            lblRange_1_color.Text = tlFensavo.Tl(3940)


            cmbRange_1_color.Visible = True
            cmbRange_1_color.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)


            ' range 2 start
            position_counter += 1
            lblGauge_yellow_range_start.Visible = True
            lblGauge_yellow_range_start.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_yellow_range_start.Width = 150
            lblGauge_yellow_range_start.Text = tlFensavo.Tl(3933)


            txtGauge_yellow_range_start.Visible = True
            txtGauge_yellow_range_start.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' range 2 end
            position_counter += 1
            lblGauge_yellow_range_end.Visible = True
            lblGauge_yellow_range_end.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_yellow_range_end.Width = 150
            lblGauge_yellow_range_end.Text = tlFensavo.Tl(3937)

            txtGauge_yellow_range_end.Visible = True
            txtGauge_yellow_range_end.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' range 2 color
            position_counter += 1
            lblRange_2_color.Visible = True
            lblRange_2_color.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblRange_2_color.Width = 150

            lblRange_2_color.Text = tlFensavo.Tl(3941)

            cmbRange_2_color.Visible = True
            cmbRange_2_color.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' range 3 start
            position_counter += 1
            lblGauge_red_range_start.Visible = True
            lblGauge_red_range_start.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_red_range_start.Width = 150
            lblGauge_red_range_start.Text = tlFensavo.Tl(3934)

            txtGauge_red_range_start.Visible = True
            txtGauge_red_range_start.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' range 3 end
            position_counter += 1
            lblGauge_red_range_end.Visible = True
            lblGauge_red_range_end.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_red_range_end.Width = 150
            lblGauge_red_range_end.Text = tlFensavo.Tl(3938)

            txtGauge_red_range_end.Visible = True
            txtGauge_red_range_end.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' range 3 color
            position_counter += 1
            lblRange_3_color.Visible = True
            lblRange_3_color.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblRange_3_color.Width = 150
            lblRange_3_color.Text = tlFensavo.Tl(3942)

            cmbRange_3_color.Visible = True
            cmbRange_3_color.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' range 4 start
            position_counter += 1
            ' Range 4 has no reused gauge controls, so it uses its own start and end label and
            ' text box pair.
            lblRange4_start.Visible = True
            lblRange4_start.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblRange4_start.Width = 150
            lblRange4_start.Text = tlFensavo.Tl(3935)

            txtRange_4_start.Visible = True
            txtRange_4_start.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' range 4 end
            position_counter += 1
            lblRange_4_end.Visible = True
            lblRange_4_end.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblRange_4_end.Width = 150
            lblRange_4_end.Text = tlFensavo.Tl(3939)

            txtRange_4_end.Visible = True
            txtRange_4_end.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' range 4 color
            position_counter += 1
            lblRange_4_color.Visible = True
            lblRange_4_color.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblRange_4_color.Width = 150
            lblRange_4_color.Text = tlFensavo.Tl(3943)

            cmbRange_4_color.Visible = True
            cmbRange_4_color.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' Default Color
            position_counter += 1
            ' The default colour row takes row 16. This branch sets no items on cmbDefault_color,
            ' so the combo keeps the list it already has, including the direction entries
            ' split_text puts into it.
            lblDefault_color.Visible = True
            lblDefault_color.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblDefault_color.Width = 150
            lblDefault_color.Text = tlFensavo.Tl(3944)


            cmbDefault_color.Visible = True
            cmbDefault_color.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)


        ElseIf strType = "moving_text" Then
            ' Moving_text only shows the chart wizard. It places no rows and leaves the count at
            ' 0, so it gets the minimum height of 188.
            btnChart_wizard.Visible = True

            ' excel
        ElseIf strType = "excel" Then
            ' Excel places four rows, the green and yellow start/end pairs, using the texts from
            ' keys 3740 to 3743 set before the branch. The count of 5 gives 5 * 30 + 38 = 188.
            total_panel_count = 5
            ' Excel is the only kind that hides the chart wizard. Kinds that never mention it
            ' leave it as it was before the call.
            btnChart_wizard.Visible = False

            ' Green Start
            position_counter += 1
            lblGauge_green_range_start.Visible = True
            lblGauge_green_range_start.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_green_range_start.Width = 150

            txtGauge_green_range_start.Visible = True
            txtGauge_green_range_start.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' Green End
            position_counter += 1
            lblGauge_green_range_end.Visible = True
            lblGauge_green_range_end.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_green_range_end.Width = 150

            txtGauge_green_range_end.Visible = True
            txtGauge_green_range_end.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)


            ' Yellow Start
            position_counter += 1
            lblGauge_yellow_range_start.Visible = True
            lblGauge_yellow_range_start.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_yellow_range_start.Width = 150

            txtGauge_yellow_range_start.Visible = True
            txtGauge_yellow_range_start.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' Yellow End
            position_counter += 1
            lblGauge_yellow_range_end.Visible = True
            lblGauge_yellow_range_end.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_yellow_range_end.Width = 150

            txtGauge_yellow_range_end.Visible = True
            txtGauge_yellow_range_end.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

        ElseIf strType = "split_text" Then
            ' Split_text places three checkbox rows and a direction combo, four rows in all, with
            ' a count of 5. None of its labels gets a width here, so they keep the width they
            ' already had.
            total_panel_count = 5
            ' Hidden at the start of this branch and shown again at its end, so the button is
            ' visible after the call.
            btnSave_layout.Visible = False

            ' up
            position_counter += 1
            lblCheckbox_1.Visible = True
            ' The three checkbox labels get keys 4120, 4118 and 4119 in row order. Multiobject and
            ' own_value give lblCheckbox_1 other texts.
            lblCheckbox_1.Text = tlFensavo.Tl(4120)
            lblCheckbox_1.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)

            ceCheckbox_1.Visible = True
            ceCheckbox_1.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' down
            position_counter += 1
            lblCheckbox_2.Visible = True
            lblCheckbox_2.Text = tlFensavo.Tl(4118)
            lblCheckbox_2.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)

            ceCheckbox_2.Visible = True
            ceCheckbox_2.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' middle
            position_counter += 1
            lblCheckbox_3.Visible = True
            lblCheckbox_3.Text = tlFensavo.Tl(4119)
            lblCheckbox_3.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)

            ceCheckbox_3.Visible = True
            ceCheckbox_3.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' schrift-richtung
            position_counter += 1
            ' The default colour label and combo are borrowed for a text direction choice. The
            ' label gets key 4137, and the combo's list is replaced.
            lblDefault_color.Visible = True
            lblDefault_color.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblDefault_color.Text = tlFensavo.Tl(4137)
            ' Clearing first keeps the list at exactly four entries however often this branch
            ' runs. Any colour entries the combo held are dropped, and no branch in this method
            ' adds items back.
            cmbDefault_color.Properties.Items.Clear()
            ' Each entry is built from a fixed key, "up", "down", "left" or "right", and a
            ' translated text from keys 4133 to 4136, in that order.
            cmbDefault_color.Properties.Items.Add(New TextToValue("up", tlFensavo.Tl(4133)))
            cmbDefault_color.Properties.Items.Add(New TextToValue("down", tlFensavo.Tl(4134)))
            cmbDefault_color.Properties.Items.Add(New TextToValue("left", tlFensavo.Tl(4135)))
            cmbDefault_color.Properties.Items.Add(New TextToValue("right", tlFensavo.Tl(4136)))


            cmbDefault_color.Visible = True
            cmbDefault_color.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            btnSave_layout.Visible = True


            ' multiobject
        ElseIf strType = "multiobject" Then
            ' Multiobject places 13 rows: a checkbox, two spin edits, then the same ten gauge rows
            ' as the gauge branch at rows 4 to 13. The count of 14 gives 14 * 30 + 38 = 458.
            btnChart_wizard.Visible = True
            total_panel_count = 14

            'setz position + font
            lblLabel_pos_x.Visible = True
            ' The label position spin edits, their four arrow buttons and the font controls are
            ' made visible without a Location, so they stay where they already are instead of
            ' joining the row stack.
            lblLabel_pos_y.Visible = True
            seLabel_pos_x.Visible = True
            seLabel_pos_y.Visible = True
            btnLabel_down.Visible = True
            btnLabel_left.Visible = True
            btnLabel_up.Visible = True
            btnLabel_right.Visible = True
            feFont.Visible = True
            lblFont.Visible = True
            seSize.Visible = True
            lblFont_size.Visible = True

            '  ceContainer
            position_counter += 1
            lblCheckbox_1.Visible = True
            ' Here the first checkbox label gets key 2618; split_text and own_value give the same
            ' label other keys.
            lblCheckbox_1.Text = tlFensavo.Tl(2618)

            lblCheckbox_1.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)

            ceCheckbox_1.Visible = True
            ceCheckbox_1.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            'spin 1 sichtbar + lbl füllen (zoom)
            position_counter += 1
            lblSpin_edit_1.Visible = True
            lblSpin_edit_1.Text = tlFensavo.Tl(4218)
            lblSpin_edit_1.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)

            seSpin_edit_1.Visible = True
            seSpin_edit_1.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)
            ' In this branch both spin edits take whole numbers from 1 to 20. Own_value reuses
            ' seSpin_edit_1 with 0 to 10000, and each branch that shows it sets its range again,
            ' so the range always matches the current kind.
            seSpin_edit_1.Properties.IsFloatValue = False
            seSpin_edit_1.Properties.MinValue = 1
            seSpin_edit_1.Properties.MaxValue = 20

            ' spin 2 (general zoom)
            position_counter += 1
            lblSpin_edit_2.Visible = True
            ' The second spin edit gets key 4219 and is used only by this branch.
            lblSpin_edit_2.Text = tlFensavo.Tl(4219)
            lblSpin_edit_2.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)

            seSpin_edit_2.Visible = True
            seSpin_edit_2.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)
            seSpin_edit_2.Properties.IsFloatValue = False

            seSpin_edit_2.Properties.MinValue = 1
            seSpin_edit_2.Properties.MaxValue = 20


            ' gauge

            position_counter += 1
            ' The gauge rows start at row 4, three rows lower than in the gauge branch. As there,
            ' their range labels get no text in this branch.
            lblGauge_green_range_start.Visible = True
            lblGauge_green_range_start.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_green_range_start.Width = 150

            txtGauge_green_range_start.Visible = True
            txtGauge_green_range_start.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' Green End
            position_counter += 1
            lblGauge_green_range_end.Visible = True
            lblGauge_green_range_end.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_green_range_end.Width = 150

            txtGauge_green_range_end.Visible = True
            txtGauge_green_range_end.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)


            ' Yellow Start
            position_counter += 1
            lblGauge_yellow_range_start.Visible = True
            lblGauge_yellow_range_start.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_yellow_range_start.Width = 150

            txtGauge_yellow_range_start.Visible = True
            txtGauge_yellow_range_start.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' Yellow End
            position_counter += 1
            lblGauge_yellow_range_end.Visible = True
            lblGauge_yellow_range_end.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_yellow_range_end.Width = 150

            txtGauge_yellow_range_end.Visible = True
            txtGauge_yellow_range_end.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)


            ' red Start
            position_counter += 1
            lblGauge_red_range_start.Visible = True
            lblGauge_red_range_start.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_red_range_start.Width = 150

            txtGauge_red_range_start.Visible = True
            txtGauge_red_range_start.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' red End
            position_counter += 1
            lblGauge_red_range_end.Visible = True
            lblGauge_red_range_end.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_red_range_end.Width = 150

            txtGauge_red_range_end.Visible = True
            txtGauge_red_range_end.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)
            position_counter += 1
            ' The tick counts follow the red range at rows 10 and 11, with max and min after them
            ' at rows 12 and 13.
            lblGauge_major_tickcount.Visible = True
            lblGauge_major_tickcount.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_major_tickcount.Width = 150

            txtGauge_major_tickcount.Visible = True
            txtGauge_major_tickcount.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            position_counter += 1
            lblGauge_minor_tickcount.Visible = True
            lblGauge_minor_tickcount.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_minor_tickcount.Width = 150

            txtGauge_minor_tickcount.Visible = True
            txtGauge_minor_tickcount.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' Max Value
            position_counter += 1
            lblGauge_max_value.Visible = True
            lblGauge_max_value.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_max_value.Width = 150

            txtGauge_max_value.Visible = True
            txtGauge_max_value.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            position_counter += 1
            lblGauge_min_value.Visible = True
            lblGauge_min_value.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_min_value.Width = 150

            txtGauge_min_value.Visible = True
            txtGauge_min_value.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' image
        ElseIf strType = "image" Then
            ' Image only hides the save-layout button. It places no rows and gets the 188-pixel
            ' minimum height.
            btnSave_layout.Visible = False
            ' own value
        ElseIf strType = "own_value" Then

            ' range 1 start
            position_counter += 1
            ' Own_value uses the counter range layout without max and min rows. The four ranges
            ' with colours take rows 1 to 12, so range n starts at row 3n - 2; default colour
            ' follows at 13, decimals at 14, the spin edit at 15 and the checkbox at 16.
            lblGauge_green_range_start.Visible = True
            lblGauge_green_range_start.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_green_range_start.Width = 150
            ' Same range label keys as counter, so these labels read the same for both kinds.
            lblGauge_green_range_start.Text = tlFensavo.Tl(3932)

            txtGauge_green_range_start.Visible = True
            txtGauge_green_range_start.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' range 1 end
            position_counter += 1
            lblGauge_green_range_end.Visible = True
            lblGauge_green_range_end.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_green_range_end.Width = 150
            ' The end label of range 1 gets key 3936, matching counter; starts use 3932 to 3935
            ' and ends 3936 to 3939 for ranges 1 to 4.
            lblGauge_green_range_end.Text = tlFensavo.Tl(3936)

            txtGauge_green_range_end.Visible = True
            txtGauge_green_range_end.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' range 1 color
            position_counter += 1
            lblRange_1_color.Visible = True
            lblRange_1_color.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblRange_1_color.Width = 150
            lblRange_1_color.Text = tlFensavo.Tl(3940)


            cmbRange_1_color.Visible = True
            cmbRange_1_color.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)


            ' range 2 start
            position_counter += 1
            lblGauge_yellow_range_start.Visible = True
            lblGauge_yellow_range_start.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_yellow_range_start.Width = 150
            lblGauge_yellow_range_start.Text = tlFensavo.Tl(3933)


            txtGauge_yellow_range_start.Visible = True
            txtGauge_yellow_range_start.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' range 2 end
            position_counter += 1
            lblGauge_yellow_range_end.Visible = True
            lblGauge_yellow_range_end.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_yellow_range_end.Width = 150
            lblGauge_yellow_range_end.Text = tlFensavo.Tl(3937)

            txtGauge_yellow_range_end.Visible = True
            txtGauge_yellow_range_end.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' range 2 color
            position_counter += 1
            lblRange_2_color.Visible = True
            lblRange_2_color.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblRange_2_color.Width = 150

            lblRange_2_color.Text = tlFensavo.Tl(3941)

            cmbRange_2_color.Visible = True
            cmbRange_2_color.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' range 3 start
            position_counter += 1
            lblGauge_red_range_start.Visible = True
            lblGauge_red_range_start.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_red_range_start.Width = 150
            lblGauge_red_range_start.Text = tlFensavo.Tl(3934)

            txtGauge_red_range_start.Visible = True
            txtGauge_red_range_start.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' range 3 end
            position_counter += 1
            lblGauge_red_range_end.Visible = True
            lblGauge_red_range_end.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_red_range_end.Width = 150
            lblGauge_red_range_end.Text = tlFensavo.Tl(3938)

            txtGauge_red_range_end.Visible = True
            txtGauge_red_range_end.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' range 3 color
            position_counter += 1
            lblRange_3_color.Visible = True
            lblRange_3_color.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblRange_3_color.Width = 150
            lblRange_3_color.Text = tlFensavo.Tl(3942)

            cmbRange_3_color.Visible = True
            cmbRange_3_color.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' range 4 start
            position_counter += 1
            lblRange4_start.Visible = True
            lblRange4_start.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblRange4_start.Width = 150
            lblRange4_start.Text = tlFensavo.Tl(3935)

            txtRange_4_start.Visible = True
            txtRange_4_start.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' range 4 end
            position_counter += 1
            lblRange_4_end.Visible = True
            lblRange_4_end.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblRange_4_end.Width = 150
            lblRange_4_end.Text = tlFensavo.Tl(3939)

            txtRange_4_end.Visible = True
            txtRange_4_end.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' range 4 color
            position_counter += 1

            lblRange_4_color.Visible = True
            lblRange_4_color.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblRange_4_color.Width = 150
            lblRange_4_color.Text = tlFensavo.Tl(3943)
            cmbRange_4_color.Visible = True
            cmbRange_4_color.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' Default Color
            position_counter += 1
            lblDefault_color.Visible = True
            lblDefault_color.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblDefault_color.Width = 150
            ' The label gets key 3944 as in counter. The combo's items are not set here, so after
            ' a split_text load it still holds the direction entries.
            lblDefault_color.Text = tlFensavo.Tl(3944)


            cmbDefault_color.Visible = True
            cmbDefault_color.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' Decimals shown
            position_counter += 1
            lblGauge_decimals_shown.Visible = True
            lblGauge_decimals_shown.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblGauge_decimals_shown.Width = 150
            ' Own_value overwrites the decimals label with key 3834, replacing the 2160 text it
            ' got before the branch.
            lblGauge_decimals_shown.Text = tlFensavo.Tl(3834)

            txtGauge_decimals_shown_value.Visible = True
            txtGauge_decimals_shown_value.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' Spin1 -> zoom/mode
            position_counter += 1
            ' seSpin_edit_1 is relabelled with key 4090 and limited to whole numbers from 0 to
            ' 10000, against 1 to 20 in multiobject.
            lblSpin_edit_1.Text = tlFensavo.Tl(4090)
            lblSpin_edit_1.Visible = True
            lblSpin_edit_1.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblSpin_edit_1.Width = 150

            seSpin_edit_1.Visible = True
            seSpin_edit_1.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)
            seSpin_edit_1.Properties.IsFloatValue = False
            seSpin_edit_1.Properties.MaxValue = 10000
            seSpin_edit_1.Properties.MinValue = 0

            ' Checkbox 1 -> autoscale
            position_counter += 1
            ' The first checkbox gets key 4260, and this is the only branch that sets its Enabled
            ' state.
            lblCheckbox_1.Text = tlFensavo.Tl(4260)
            lblCheckbox_1.Visible = True
            lblCheckbox_1.Location = New Point(intLabel_pos, intDistance_between_components * position_counter + intStart_pos)
            lblCheckbox_1.Width = 150

            ceCheckbox_1.Visible = True
            ceCheckbox_1.Enabled = True
            ceCheckbox_1.Location = New Point(intComponent_pos, intDistance_between_components * position_counter + intStart_pos)

            ' The font controls take the screen spots of the label position controls, which this
            ' branch does not make visible. The font editor goes where seLabel_pos_x is and the
            ' size spin where seLabel_pos_y is, and each label takes the place of the matching
            ' position label.
            feFont.Visible = True
            feFont.Location = seLabel_pos_x.Location

            lblFont.Visible = True
            lblFont.Location = lblLabel_pos_x.Location


            seSize.Visible = True
            ' Only this branch sets the size spin's Enabled state.
            seSize.Enabled = True
            seSize.Location = seLabel_pos_y.Location

            lblFont_size.Visible = True
            lblFont_size.Location = lblLabel_pos_y.Location


            ' The count here comes from the row counter instead of a literal: 16 rows give 17 and
            ' a height of 17 * 30 + 38 = 548. Adding a row here grows the form by itself, whereas
            ' the other branches use fixed counts that have to be changed along with their rows.
            total_panel_count = position_counter + 1
        End If

        ' Floor of 5 panels. Graph's 3 and the 0 left by grid, moving_text, image and unknown
        ' kinds all become 5, so the form is never shorter than 5 * 30 + 38 = 188 pixels.
        If total_panel_count < 5 Then
            total_panel_count = 5
        End If

        'Nach der Bestimmung der Anzahl benötigter Elemente wird die entsprechende Höhe berechnet.
        Me.Height = total_panel_count * intPanel_distance + intPanel_start_pos

    End Sub

End Class
