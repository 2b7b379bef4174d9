' Turns edits on the settings form's controls into events that the form's owner handles to update
' a dashboard object, so the form itself keeps almost no object state. Most handlers check
' bolStarted first, so changes made while it is False raise nothing, and most wrap their work in
' Try blocks that swallow or log errors. Several controls share one handler so that one event
' always carries the full current set of related values, such as both position coordinates or both
' ends of a limit band. Groups of check boxes are kept mutually exclusive by handlers that set
' each other, and the label arrow buttons drive a timer that moves the position spin edits while a
' button is held. Spreadsheet column letters are converted to one-based numbers before the grid
' range event is raised.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.Drawing.Text
Imports DevExpress.XtraCharts

Partial Public Class frmDashboard_object_settings2
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Handles both the font list and the size spin edit, so a change to either raises one event
    ''' carrying a new Font built from the current family name and size together. If the Font
    ''' constructor rejects the name or size, the exception is swallowed and no event is raised.
    ''' </summary>
    Private Sub feFont_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles feFont.SelectedIndexChanged, seSize.ValueChanged
        Try
            If bolStarted Then


                Dim objFont As New System.Drawing.Font(feFont.Text, Convert.ToSingle(seSize.Value))

                RaiseEvent text_font_changed(objFont)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Fires for either coordinate, so the event always carries both. The arrow-button timer and
    ''' single-step moves below reach the owner only through this handler, because they just change
    ''' the spin edit values. Convert.ToInt32 rounds any decimal part.
    ''' </summary>
    Private Sub text_pos_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles seLabel_pos_x.ValueChanged, seLabel_pos_y.ValueChanged
        If bolStarted Then
            RaiseEvent update_label_position(Convert.ToInt32(seLabel_pos_x.Value), Convert.ToInt32(seLabel_pos_y.Value))
        End If
    End Sub
    ''' <summary>
    ''' Pressing an arrow button starts the repeat timer and sets that direction's flag. The Tick
    ''' handler then moves the label once per interval until the matching MouseUp clears the flag
    ''' and stops the timer.
    ''' </summary>
    Private Sub btnLabel_up_mousedown(sender As Object, e As EventArgs) Handles btnLabel_up.MouseDown
        timLabel_arrow_buttons.Enabled = True
        bolLabel_up = True

    End Sub
    Private Sub btnLabel_up_mouseup(sender As Object, e As EventArgs) Handles btnLabel_up.MouseUp
        ' Stopping the timer here halts movement in every direction. If two arrows are held and
        ' one is released, both stop, even though the other flag stays set.
        timLabel_arrow_buttons.Enabled = False
        bolLabel_up = False
    End Sub
    Private Sub btnLabel_left_mousedown(sender As Object, e As EventArgs) Handles btnLabel_left.MouseDown
        timLabel_arrow_buttons.Enabled = True
        bolLabel_left = True
    End Sub
    Private Sub btnLabel_left_mouseup(sender As Object, e As EventArgs) Handles btnLabel_left.MouseUp
        timLabel_arrow_buttons.Enabled = False
        bolLabel_left = False
    End Sub
    Private Sub btnLabel_down_mousedown(sender As Object, e As EventArgs) Handles btnLabel_down.MouseDown
        timLabel_arrow_buttons.Enabled = True
        bolLabel_down = True
    End Sub
    Private Sub btnLabel_down_mouseup(sender As Object, e As EventArgs) Handles btnLabel_down.MouseUp
        timLabel_arrow_buttons.Enabled = False
        bolLabel_down = False
    End Sub
    Private Sub btnLabel_right_mousedown(sender As Object, e As EventArgs) Handles btnLabel_right.MouseDown
        timLabel_arrow_buttons.Enabled = True
        bolLabel_right = True
    End Sub
    Private Sub btnLabel_right_mouseup(sender As Object, e As EventArgs) Handles btnLabel_right.MouseUp
        timLabel_arrow_buttons.Enabled = False
        bolLabel_right = False
    End Sub
    ''' <summary>
    ''' Single steps on the position spin edits: up and down change y by one, left and right change
    ''' x by one, and up and left subtract.
    ''' </summary>
    Private Sub btnLabel_up_click(sender As Object, e As EventArgs)
        seLabel_pos_y.Value -= 1
    End Sub
    Private Sub btnLabel_left_click(sender As Object, e As EventArgs)
        seLabel_pos_x.Value -= 1
    End Sub
    Private Sub btnLabel_down_click(sender As Object, e As EventArgs)
        seLabel_pos_y.Value += 1
    End Sub
    Private Sub btnLabel_right_click(sender As Object, e As EventArgs)
        seLabel_pos_x.Value += 1
    End Sub
    ''' <summary>
    ''' Each set flag moves its axis by one per tick, and the flags are checked independently, so
    ''' opposite flags cancel within a tick. Every change to a spin edit raises
    ''' update_label_position separately, so a tick that moves both axes raises it twice.
    ''' </summary>
    Private Sub timLabel_arrow_buttons_Tick(sender As Object, e As EventArgs) Handles timLabel_arrow_buttons.Tick
        If bolLabel_up = True Then seLabel_pos_y.Value -= 1
        If bolLabel_down = True Then seLabel_pos_y.Value += 1
        If bolLabel_left = True Then seLabel_pos_x.Value -= 1
        If bolLabel_right = True Then seLabel_pos_x.Value += 1
    End Sub
    Private Sub ceShow_text_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ceShow_text.CheckedChanged
        Try
            If bolStarted Then
                RaiseEvent show_label_text(ceShow_text.Checked)
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' A change to either bound raises the event with both current values, converted from the spin
    ''' edits' Decimal to Double.
    ''' </summary>
    Private Sub seMinMax_value_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles seMin_value.EditValueChanged, seMax_value.EditValueChanged
        Try
            If bolStarted Then
                RaiseEvent min_max_changed(Convert.ToDouble(seMin_value.Value), Convert.ToDouble(seMax_value.Value))
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub seNumber_of_decimals_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles seNumber_of_decimals.EditValueChanged
        Try
            If bolStarted Then
                RaiseEvent number_of_decimals_changed(Convert.ToInt32(seNumber_of_decimals.Value))
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The minor count is passed first and then the major, and a change to either spin edit sends
    ''' both.
    ''' </summary>
    Private Sub Tickcount_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles seMinor_tickcount.EditValueChanged, seMajor_tickcount.EditValueChanged
        Try
            If bolStarted Then
                RaiseEvent tick_count_changed(Convert.ToInt32(seMinor_tickcount.Value), Convert.ToInt32(seMajor_tickcount.Value))
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Each colour band has its own handler pair, and the string tag and the Color passed tell the
    ''' owner which band changed. Both ends are always sent together. Example: red low 80 and high
    ''' 100 raise limit_changed("RED", 80.0, 100.0, Color.Red).
    ''' </summary>
    Private Sub seRed_low_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles seRed_low.EditValueChanged, seRed_high.EditValueChanged
        Try
            If bolStarted Then
                RaiseEvent limit_changed("RED", Convert.ToDouble(seRed_low.Value), Convert.ToDouble(seRed_high.Value), Color.Red)
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub seYellow_low_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles seYellow_low.EditValueChanged, seYellow_high.EditValueChanged
        Try
            If bolStarted Then
                RaiseEvent limit_changed("YELLOW", Convert.ToDouble(seYellow_low.Value), Convert.ToDouble(seYellow_high.Value), Color.Yellow)
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub seGreen_low_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles seGreen_low.EditValueChanged, seGreen_high.EditValueChanged
        Try
            If bolStarted Then
                RaiseEvent limit_changed("GREEN", Convert.ToDouble(seGreen_low.Value), Convert.ToDouble(seGreen_high.Value), Color.Green)
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' A check box and a spin edit share this handler so that the event always carries the border
    ''' flag and the decimal count together.
    ''' </summary>
    Private Sub ceShow_border_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ceShow_border.CheckedChanged, seOwn_value_number_of_decimals.EditValueChanged
        Try
            If bolStarted Then
                RaiseEvent own_value_values(ceShow_border.Checked, Convert.ToInt32(seOwn_value_number_of_decimals.Value))

            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub ceMachine_and_stop_color_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ceMachine_and_stop_color.CheckedChanged
        Try
            If bolStarted Then
                RaiseEvent machine_and_stop_color(ceMachine_and_stop_color.Checked)
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The direction sent is the value part of the selected TextToValue item, not its display text.
    ''' The event also carries both gradient check boxes, so the owner receives the whole gradient
    ''' state.
    ''' </summary>
    Private Sub cmbGradient_direction_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cmbGradient_direction.EditValueChanged
        Try
            If bolStarted Then
                Dim strDirection As String = CType(cmbGradient_direction.SelectedItem, TextToValue).value

                RaiseEvent gradient_updated(ceGradient.Checked, ceGradient_to_light.Checked, strDirection)

            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Keeps the two direction boxes opposite. Setting ceGradient_to_light raises to_light_changed,
    ''' which sets this box to the value it already holds, so the chain stops after one step. Both
    ''' handlers raise gradient_updated, so one click raises it twice. Only the to_light state is
    ''' sent, because these two handlers keep to_dark as its inverse.
    ''' </summary>
    Private Sub to_dark_changed() Handles ceGradient_to_dark.CheckedChanged
        If bolStarted Then
            If ceGradient_to_dark.Checked Then
                ceGradient_to_light.Checked = False
            Else
                ceGradient_to_light.Checked = True
            End If

            Dim strDirection As String = CType(cmbGradient_direction.SelectedItem, TextToValue).value

            RaiseEvent gradient_updated(ceGradient.Checked, ceGradient_to_light.Checked, strDirection)

        End If
    End Sub
    ''' <summary>
    ''' Turning the gradient on or off resends the current direction and the to_light flag
    ''' unchanged.
    ''' </summary>
    Private Sub gradient_changed() Handles ceGradient.CheckedChanged
        If bolStarted Then


            Dim strDirection As String = CType(cmbGradient_direction.SelectedItem, TextToValue).value

            RaiseEvent gradient_updated(ceGradient.Checked, ceGradient_to_light.Checked, strDirection)

        End If
    End Sub
    ''' <summary>
    ''' Works like to_dark_changed with the two boxes' roles swapped.
    ''' </summary>
    Private Sub to_light_changed() Handles ceGradient_to_light.CheckedChanged
        If bolStarted Then
            If ceGradient_to_light.Checked Then
                ceGradient_to_dark.Checked = False
            Else
                ceGradient_to_dark.Checked = True
            End If

            Dim strDirection As String = CType(cmbGradient_direction.SelectedItem, TextToValue).value

            RaiseEvent gradient_updated(ceGradient.Checked, ceGradient_to_light.Checked, strDirection)
        End If
    End Sub
    ''' <summary>
    ''' Runs without the bolStarted check, so selections made before start also raise the event. An
    ''' item whose ID is 1 sends True and any other ID sends False. With no selected item, reading
    ''' ID throws, and the exception is logged instead.
    ''' </summary>
    Private Sub cmbST_orientation_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles cmbST_orientation.SelectedValueChanged
        Try
            RaiseEvent split_text_orientation_updated(CBool(IIf(CType(cmbST_orientation.SelectedItem, TextToID).ID = 1, True, False)))
        Catch ex As Exception
            logg("exception occured in frmDashboard_object_settings2 - cmbST_orientation_SelectedValueChanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' The width and height counts share this handler. The circle colour flag is read at the same
    ''' moment, but changing that check box alone does not reach this handler.
    ''' </summary>
    Private Sub seNr_in_width_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles seNr_in_width.EditValueChanged, seNr_in_height.EditValueChanged
        Try
            If bolStarted Then

                RaiseEvent evtMultiobject(Convert.ToInt32(seNr_in_width.Value), Convert.ToInt32(seNr_in_height.Value), ceUse_circle_color.Checked)

            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnUp_Click(sender As System.Object, e As System.EventArgs) Handles btnUp.Click
        Try
            If bolStarted Then
                RaiseEvent show_graph_fields()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnDown_Click(sender As System.Object, e As System.EventArgs) Handles btnDown.Click
        Try
            If bolStarted Then
                RaiseEvent hide_graph_fields()

            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnChart_wizard_Click(sender As System.Object, e As System.EventArgs) Handles btnChart_wizard.Click
        Try
            If bolStarted Then
                RaiseEvent show_design_guide()

            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Asks for confirmation with the text from tlFensavo.Tl. Only a Yes answer raises
    ''' remove_object, and the form then closes. Any other answer leaves the form open and raises
    ''' nothing.
    ''' </summary>
    Private Sub btnRemove_object_Click(sender As System.Object, e As System.EventArgs) Handles btnRemove_object.Click
        Try
            If bolStarted Then
                If MsgBox(tlFensavo.Tl(3682), MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    RaiseEvent remove_object()
                    Me.Close()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The form closes even when bolStarted is False. Only the save_layout event depends on it.
    ''' </summary>
    Private Sub btnSave_layout_Click(sender As System.Object, e As System.EventArgs) Handles btnSave_layout.Click
        Try

            If bolStarted Then
                RaiseEvent save_layout()

            End If
            Me.Close()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Owner-draws the items of six colour combos, whose item values are colour names. Unless the
    ''' value is "Automatic", a swatch 18 wide is filled from Color.FromName, starting 2 inside the
    ''' item bounds and 5 shorter than the item. The display text is then drawn to the right at X +
    ''' 38. A name that Color.FromName does not know yields a transparent colour, so no swatch
    ''' shows. Setting Handled to True suppresses default drawing, including for index -1, which
    ''' draws nothing.
    ''' </summary>
    Private Sub cmbText_color_DrawItem(sender As Object, e As ListBoxDrawItemEventArgs) Handles cmbDefault_color.DrawItem, cmbMoving_text_color.DrawItem, cmbLimits1_color.DrawItem, cmbLimits2_color.DrawItem, cmbLimits3_color.DrawItem, cmbLimits4_color.DrawItem
        Dim textSize As Single = 10
        Dim fBox As Font
        Dim fFamily As FontFamily
        Dim stritem As String = ""
        Dim colorboxSize As Integer = 18
        fFamily = FontFamily.GenericSansSerif
        Dim cmb As ComboBoxEdit = DirectCast(sender, ComboBoxEdit)
        If e.Index <> -1 AndAlso cmb.Properties.Items(e.Index) IsNot Nothing Then
            stritem = CType(cmb.Properties.Items(e.Index), TextToValue).value
            fBox = New Font(fFamily, textSize, FontStyle.Regular)

            If stritem <> "Automatic" Then
                Dim rectColorBox = New Rectangle()
                rectColorBox.X = e.Bounds.X + 2
                rectColorBox.Y = e.Bounds.Y + 2
                rectColorBox.Width = colorboxSize
                rectColorBox.Height = e.Bounds.Height - 5

                Using brColorBox As New SolidBrush(Color.FromName(stritem))
                    e.Graphics.FillRectangle(brColorBox, rectColorBox)
                End Using
            End If
            e.Graphics.DrawString(CType(cmb.Properties.Items(e.Index), TextToValue).text, fBox, Brushes.Black, CType(e.Bounds.X + colorboxSize + 20, Single), CType(e.Bounds.Y, Single))
            fBox.Dispose()
        End If

        e.Handled = True
    End Sub
    ''' <summary>
    ''' The character count and the text colour combo share this handler. The colour is sent as the
    ''' selected item's value string.
    ''' </summary>
    Private Sub seChars_to_show_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles seChars_to_show.EditValueChanged, cmbMoving_text_color.SelectedIndexChanged
        Try
            If bolStarted Then
                RaiseEvent moving_text_updated(Convert.ToInt32(seChars_to_show.Value), CType(Me.cmbMoving_text_color.SelectedItem, TextToValue).value)

            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Reads both column fields as letters or numbers. When both convert, it raises
    ''' update_excel_grid with zero-based columns and rows, the row spin edits being one-based.
    ''' Example: columns B and D with rows 2 to 10 raise (1, 3, 1, 9). If either field fails to
    ''' convert, the text from tlFensavo.Tl is shown and no event is raised. There is no bolStarted
    ''' check.
    ''' </summary>
    Private Sub excel_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles seExcel_from.EditValueChanged, seExcel_to.EditValueChanged, txtExcel_to.EditValueChanged, txtExcel_from.EditValueChanged
        Dim lngExcel_from As Int32
        Dim lngExcel_to As Int32

        Dim bolExcel_from As Boolean
        Dim bolExcel_to As Boolean
        ' The Int32 locals are passed to a ByRef Double parameter, so each starts at zero and
        ' receives the converted result when the call returns.
        bolExcel_from = letters_to_location(txtExcel_from.Text, lngExcel_from)

        bolExcel_to = letters_to_location(txtExcel_to.Text, lngExcel_to)

        If bolExcel_from = True And bolExcel_to = True Then
            Me.lblExcel_message.Text = ""
            RaiseEvent update_excel_grid(lngExcel_from - 1, lngExcel_to - 1, Convert.ToInt32(seExcel_from.Value - 1), Convert.ToInt32(seExcel_to.Value - 1))
        Else
            Me.lblExcel_message.Text = tlFensavo.Tl(4286)
        End If
    End Sub
    ''' <summary>
    ''' Converts a column reference to a one-based number. Numeric text is taken as is, and letters
    ''' are read case-insensitively as a base-26 numeral where A is 1 and Z is 26. Example: "AB"
    ''' gives 1*26 + 2 = 28, and "Z" gives 26. Returns False for empty text or any character outside
    ''' A to Z. The letter form adds onto the incoming value of result, which is zero for the
    ''' callers here.
    ''' </summary>
    Private Function letters_to_location(ByVal text As String, ByRef result As Double) As Boolean

        Dim bolReturn As Boolean = False
        Try

            If text = "" Then Return False
            If IsNumeric(text) Then
                result = Convert.ToDouble(text)
                bolReturn = True
            Else
                Try
                    Dim i As Integer = text.Length - 1
                    Dim j As Integer = text.Length

                    text = text.ToUpper()
                    ' i counts from the left, so the leftmost letter gets the highest power, 26 to
                    ' the power j - i.
                    For i = 1 To j
                        If Asc(Mid(text, i, 1)) < Asc("A") OrElse Asc(Mid(text, i, 1)) > Asc("Z") Then Return False
                        result += ((Asc(Mid(text, i, 1)) - Asc(Mid("A", 1, 1)) + 1) * ((Asc(Mid("Z", 1, 1)) + 1 - Asc(Mid("A", 1, 1))) ^ (j - i)))
                    Next
                    bolReturn = True
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception
            logg("Error in frmDashboard_object_settings - text_to_double, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        Return bolReturn
    End Function
    ''' <summary>
    ''' Converts a zero-based number back to letters, the inverse of the letter form of
    ''' letters_to_location: 0 gives "A" and 25 gives "Z". For 27, 27 mod 26 = 1 prepends "B", then
    ''' 27 \ 26 - 1 = 0 prepends "A", giving "AB"; the next value, -1, ends the loop.
    ''' </summary>
    Private Function numbers_to_letters(ByVal number As Integer) As String
        Dim result As String
        Do
            Try
                result = Convert.ToChar(Convert.ToInt32("A"c) + (number Mod (Convert.ToInt32("Z"c) - Convert.ToInt32("A"c) + 1))) + result
                number = (number \ (Convert.ToInt32("Z"c) - Convert.ToInt32("A"c) + 1)) - 1
            Catch ex As Exception
                logg("Exception in frmDashboard_graph_viewer - numbers_to_letters, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
        Loop While number >= 0

        Return result
    End Function
    ''' <summary>
    ''' The chart wizard button is hidden on the location and size page and elsewhere follows
    ''' design_guide_visible. On every page the save button follows save_visible and lblDont_save
    ''' stays hidden.
    ''' </summary>
    Private Sub tabSettings_tabpCanged(sender As Object, e As EventArgs) Handles tabSettings.SelectedPageChanged
        If tabSettings.SelectedTabPage Is tabpLocation_and_size Then
            btnChart_wizard.Visible = False
            btnSave_layout.Visible = save_visible
            lblDont_save.Visible = False
        Else
            btnChart_wizard.Visible = design_guide_visible
            btnSave_layout.Visible = save_visible
            lblDont_save.Visible = False
        End If
    End Sub
    Private Sub ceMachine_description_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ceMachine_description.CheckedChanged
        Try
            If bolStarted Then
                RaiseEvent st_show_machine_description(ceMachine_description.Checked)
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ceStop_group_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ceStop_group.CheckedChanged
        If bolStarted Then
            RaiseEvent st_show_stop_group(ceStop_group.Checked)
        End If
    End Sub
    ''' <summary>
    ''' Keeps the two stop image boxes opposite and runs without the bolStarted check. Setting the
    ''' other box raises its handler, which sets this box to the value it already holds. As a
    ''' result, update_machine_status_image is raised twice per click.
    ''' </summary>
    Private Sub ceStop_image1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ceStop_image1.CheckedChanged
        ceStop_image2.Checked = Not ceStop_image1.Checked
        send_update_machine_status_image()
    End Sub
    Private Sub ceStop_image2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ceStop_image2.CheckedChanged
        ceStop_image1.Checked = Not ceStop_image2.Checked
        send_update_machine_status_image()
    End Sub
    ''' <summary>
    ''' Sends the complete image state in one event, so the callers only change controls and leave
    ''' it to this method to collect the current values.
    ''' </summary>
    Private Sub send_update_machine_status_image()
        RaiseEvent update_machine_status_image(ceStop_image1.Checked, ceStop_image2.Checked, ceShow_run_image.Checked, ceHide_if_no_image.Checked, ceRun_image1.Checked, ceRun_image2.Checked)
    End Sub
    Private Sub ceShow_run_image_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ceShow_run_image.CheckedChanged
        send_update_machine_status_image()
    End Sub
    Private Sub ceHide_if_no_image_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ceHide_if_no_image.CheckedChanged
        send_update_machine_status_image()
    End Sub
    ''' <summary>
    ''' strAlignment acts as a re-entry guard. Unchecking and checking the nine boxes below raises
    ''' their CheckedChanged handlers, which call back here and return at once because strAlignment
    ''' is then set. Exactly one box ends up checked, even when the user clicks the checked box to
    ''' clear it. The event is raised once per user action, and then the guard is cleared.
    ''' </summary>
    Private Sub ov_alignment_changed(ByVal alignment As String)

        If strAlignment = "" Then
            strAlignment = alignment
            ceTop_left.Checked = False
            ceTop_mid.Checked = False
            ceTop_right.Checked = False

            ceMid_left.Checked = False
            ceMid_mid.Checked = False
            ceMid_right.Checked = False

            ceBottom_left.Checked = False
            ceBottom_mid.Checked = False
            ceBottom_right.Checked = False

            Select Case alignment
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
            End Select
            RaiseEvent ovText_alignment_changed(alignment)
            strAlignment = ""
        End If
    End Sub
    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles ceTop_left.CheckedChanged
        ov_alignment_changed("top_left")
    End Sub
    Private Sub ceTop_mid_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ceTop_mid.CheckedChanged
        ov_alignment_changed("top_mid")
    End Sub
    Private Sub ceTop_right_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ceTop_right.CheckedChanged
        ov_alignment_changed("top_right")
    End Sub
    Private Sub ceMid_left_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ceMid_left.CheckedChanged
        ov_alignment_changed("mid_left")
    End Sub
    Private Sub ceMid_mid_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ceMid_mid.CheckedChanged
        ov_alignment_changed("mid_mid")
    End Sub
    Private Sub ceMid_right_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ceMid_right.CheckedChanged
        ov_alignment_changed("mid_right")
    End Sub
    Private Sub ceBottom_left_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ceBottom_left.CheckedChanged
        ov_alignment_changed("bottom_left")
    End Sub
    Private Sub ceBottom_mid_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ceBottom_mid.CheckedChanged
        ov_alignment_changed("bottom_mid")
    End Sub
    Private Sub ceBottom_right_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ceBottom_right.CheckedChanged
        ov_alignment_changed("bottom_right")
    End Sub
    ''' <summary>
    ''' Sent without the bolStarted check, so it also fires before start.
    ''' </summary>
    Private Sub ceHide_text_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ceHide_text.CheckedChanged
        RaiseEvent ovHide_text_changed(ceHide_text.Checked)
    End Sub
    ''' <summary>
    ''' Ten controls share this handler so that every change sends all five text and ID pairs in one
    ''' event. If any of the five combos has no selected item, reading its ID throws, the exception
    ''' is logged and no event is raised.
    ''' </summary>
    Private Sub image_from_sql_values_changed(sender As Object, e As EventArgs) Handles txtImage_from_sql1.EditValueChanged, txtImage_from_sql2.EditValueChanged, txtImage_from_sql3.EditValueChanged, txtImage_from_sql4.EditValueChanged, txtImage_from_sql5.EditValueChanged, cmbImage_from_sql1.EditValueChanged, cmbImage_from_sql2.EditValueChanged, cmbImage_from_sql3.EditValueChanged, cmbImage_from_sql4.EditValueChanged, cmbImage_from_sql5.EditValueChanged
        Try
            If bolStarted Then
                RaiseEvent ifsValues_changed(txtImage_from_sql1.Text, CType(cmbImage_from_sql1.SelectedItem, TextToID).ID, txtImage_from_sql2.Text, CType(cmbImage_from_sql2.SelectedItem, TextToID).ID, txtImage_from_sql3.Text, CType(cmbImage_from_sql3.SelectedItem, TextToID).ID, txtImage_from_sql4.Text, CType(cmbImage_from_sql4.SelectedItem, TextToID).ID, txtImage_from_sql5.Text, CType(cmbImage_from_sql5.SelectedItem, TextToID).ID)
            End If
        Catch ex As Exception
            logg("exception in frmDashboard_object_settings2 - image_from_sql_values_changed, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
