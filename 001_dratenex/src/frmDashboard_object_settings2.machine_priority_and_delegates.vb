' Turns edits on the settings form into events that carry each setting's current value to whatever
' listens to the form. The tone handlers and the no-production colour handler do nothing until
' bolStarted is True. The warn-if-no-stop-reason and machine-priority controls all go through one
' helper per group, which reads every control in that group and raises a single event with the
' whole state. Paired check boxes are kept opposite or exclusive by each handler setting its
' partner, which fires the partner's handler in turn. Most handlers catch exceptions and send the
' message to logg instead of letting it reach the control.
Imports DevExpress.XtraEditors
Partial Public Class frmDashboard_object_settings2
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub ov_Gradient_direction_CheckedChanged(sender As Object, e As EventArgs) Handles cbeOV_tone_direction.EditValueChanged
        Try
            ' Before bolStarted is True, changes to the controls (for example while they are being
            ' filled in) raise no event.
            If bolStarted Then
                ' If no item is selected, CType yields Nothing and reading .value throws; the
                ' Catch below logs that and no event is raised.
                Dim strToneDirection As String = CType(cbeOV_tone_direction.SelectedItem, TextToValue).value
                ' Every tone handler sends all three values together, so a listener always gets
                ' the complete gradient state, whichever control changed.
                RaiseEvent gradient_updated(ceOV_tone.Checked, ceOV_Tone_light.Checked, strToneDirection)
            End If
        Catch ex As Exception
            logg("exception in frmDashboard_object_settings2 - ov_Gradient_direction_CheckedChanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Keeps dark and light as opposites; only runs while bolStarted is True, so the pair is not
    ''' mirrored before that.
    ''' </summary>
    Private Sub ov_to_dark_changed() Handles ceOV_tone_dark.CheckedChanged
        Try
            If bolStarted Then
                If ceOV_tone_dark.Checked = True Then
                    ' Changing light fires ov_to_light_changed, which sets dark to the value it
                    ' already has and raises gradient_updated itself; with this handler's own
                    ' raise, one click gives two identical events.
                    ceOV_Tone_light.Checked = False
                Else
                    ceOV_Tone_light.Checked = True
                End If
                Dim strToneDirection As String = CType(cbeOV_tone_direction.SelectedItem, TextToValue).value
                RaiseEvent gradient_updated(ceOV_tone.Checked, ceOV_Tone_light.Checked, strToneDirection)
            End If
        Catch ex As Exception
            logg("exception in frmDashboard_object_settings2 - ov_to_dark_changed, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub ov_gradient_changed() Handles ceOV_tone.CheckedChanged
        Try
            If bolStarted Then
                Dim strToneDirection As String = CType(cbeOV_tone_direction.SelectedItem, TextToValue).value
                RaiseEvent gradient_updated(ceOV_tone.Checked, ceOV_Tone_light.Checked, strToneDirection)
            End If
        Catch ex As Exception
            logg("exception in frmDashboard_object_settings2 - ov_gradient_changed, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub ov_to_light_changed() Handles ceOV_Tone_light.CheckedChanged
        Try
            If bolStarted Then
                ' Mirror of ov_to_dark_changed: checking light unchecks dark, and unchecking light
                ' checks dark.
                If ceOV_Tone_light.Checked = True Then
                    ceOV_tone_dark.Checked = False
                Else
                    ceOV_tone_dark.Checked = True
                End If
                Dim strToneDirection As String = CType(cbeOV_tone_direction.SelectedItem, TextToValue).value
                RaiseEvent gradient_updated(ceOV_tone.Checked, ceOV_Tone_light.Checked, strToneDirection)
            End If
        Catch ex As Exception
            logg("exception in frmDashboard_object_settings2 - ov_to_light_changed, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub LabelControl2_Click(sender As Object, e As EventArgs) Handles lblRun_image1.Click

    End Sub

    ''' <summary>
    ''' Not gated by bolStarted. Checking image1 when image2 was checked sets image2 to False, whose
    ''' handler sets image1 to True (no change, so no further event) and calls
    ''' send_update_machine_status_image; then this handler calls it again, so one click sends
    ''' twice.
    ''' </summary>
    Private Sub ceRun_image1_CheckedChanged(sender As Object, e As EventArgs) Handles ceRun_image1.CheckedChanged
        ' Keeps exactly one of the two run images checked.
        ceRun_image2.Checked = Not ceRun_image1.Checked
        send_update_machine_status_image()
    End Sub

    Private Sub ceRun_image2_CheckedChanged(sender As Object, e As EventArgs) Handles ceRun_image2.CheckedChanged
        ceRun_image1.Checked = Not ceRun_image2.Checked
        send_update_machine_status_image()
    End Sub

    Private Sub btnCopy_and_paste_Click(sender As Object, e As EventArgs) Handles btnCopy_and_paste.Click


    End Sub

    ''' <summary>
    ''' The three warn-if-no-stop-reason controls share one helper, so the event always carries the
    ''' check box, interval and colour together.
    ''' </summary>
    Private Sub ceWarnIfNoStopReason_CheckedChanged(sender As Object, e As EventArgs) Handles ceWarnIfNoStopReason.CheckedChanged
        updateSplitTextWarnIfNoStopReason()
    End Sub

    Private Sub seWarnIfNoStopReason_EditValueChanged(sender As Object, e As EventArgs) Handles seWarnIfNoStopReason.EditValueChanged
        updateSplitTextWarnIfNoStopReason()
    End Sub

    Private Sub cmbWarnIfNoStopReason_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbWarnIfNoStopReason.SelectedIndexChanged
        updateSplitTextWarnIfNoStopReason()
    End Sub

    ''' <summary>
    ''' The four machine-priority controls, and the two box check boxes below, all go through
    ''' updateSplitTextMachinePriority so each raise carries the full set of six values.
    ''' </summary>
    Private Sub ceShowMachinePriority_CheckedChanged(sender As Object, e As EventArgs) Handles ceShowMachinePriority.CheckedChanged
        updateSplitTextMachinePriority()
    End Sub

    Private Sub cmbShowMachinePriorityLocation_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbShowMachinePriorityLocation.SelectedIndexChanged
        updateSplitTextMachinePriority()
    End Sub

    Private Sub seShowMachinePriorityWidth_EditValueChanged(sender As Object, e As EventArgs) Handles seShowMachinePriorityWidth.EditValueChanged
        updateSplitTextMachinePriority()
    End Sub

    Private Sub seShowMachinePriorityHeight_EditValueChanged(sender As Object, e As EventArgs) Handles seShowMachinePriorityHeight.EditValueChanged
        updateSplitTextMachinePriority()
    End Sub

    ''' <summary>
    ''' Unlike the tone handlers, this does not check bolStarted; it raises only while the colour
    ''' combo has a selection.
    ''' </summary>
    Private Sub updateSplitTextWarnIfNoStopReason()
        Try
            If cmbWarnIfNoStopReason.SelectedItem IsNot Nothing Then
                Dim strColor As String = CType(cmbWarnIfNoStopReason.SelectedItem, TextToValue).value
                ' CInt rounds the spin value to the nearest integer, with halves going to the even
                ' number, e.g. 2.5 gives 2 and 3.5 gives 4.
                RaiseEvent split_text_warn_if_no_stop_reason(ceWarnIfNoStopReason.Checked, CInt(seWarnIfNoStopReason.Value), strColor)
            End If
        Catch ex As Exception
            logg("exception in frmDashboard_object_settings2 - updateSplitTextWarnIfNoStopReason, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub updateSplitTextMachinePriority()
        Try
            ' With no location selected nothing is raised, so changes to width, height or the
            ' boxes are not sent until a location is chosen.
            If cmbShowMachinePriorityLocation.SelectedItem IsNot Nothing Then
                Dim strLocation As String = CType(cmbShowMachinePriorityLocation.SelectedItem, TextToValue).value
                ' Width and height are rounded by CInt the same way as the warning interval.
                RaiseEvent split_text_machine_priority(ceShowMachinePriority.Checked, strLocation, CInt(seShowMachinePriorityWidth.Value), CInt(seShowMachinePriorityHeight.Value), ceMachinePriorityLeftBox.Checked, ceMachinePriorityRightBox.Checked)
            End If
        Catch ex As Exception
            logg("exception in frmDashboard_object_settings2 - updateSplitTextMachinePriority, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Keeps exactly one of left box and right box checked. Checking left while right is checked
    ''' clears right; right's handler then finds left True and right False, matches neither branch,
    ''' and just raises, so this call raises a second time.
    ''' </summary>
    Private Sub ceMachinePriorityLeftBox_CheckedChanged(sender As Object, e As EventArgs) Handles ceMachinePriorityLeftBox.CheckedChanged
        If ceMachinePriorityLeftBox.Checked And ceMachinePriorityRightBox.Checked Then
            ceMachinePriorityRightBox.Checked = False
        ElseIf ceMachinePriorityLeftBox.Checked = False And ceMachinePriorityRightBox.Checked = False Then
            ceMachinePriorityRightBox.Checked = True
        End If
        updateSplitTextMachinePriority()
    End Sub

    ''' <summary>
    ''' Same rule as the left box with the roles swapped; the two handlers together keep exactly one
    ''' side checked.
    ''' </summary>
    Private Sub ceMachinePriorityRightBox_CheckedChanged(sender As Object, e As EventArgs) Handles ceMachinePriorityRightBox.CheckedChanged
        If ceMachinePriorityLeftBox.Checked And ceMachinePriorityRightBox.Checked Then
            ceMachinePriorityLeftBox.Checked = False
        ElseIf ceMachinePriorityLeftBox.Checked = False And ceMachinePriorityRightBox.Checked = False Then
            ceMachinePriorityLeftBox.Checked = True
        End If
        updateSplitTextMachinePriority()
    End Sub

    Private Sub ceGridShowColumnHeader_CheckedChanged(sender As Object, e As EventArgs) Handles ceGridShowColumnHeader.CheckedChanged
        ' Raised on every change, with no bolStarted check and no Try.
        RaiseEvent grid_show_column_header_changed(ceGridShowColumnHeader.Checked)
    End Sub

    ''' <summary>
    ''' This raises only after bolStarted is True. Any exception is logged, not thrown to the caller.
    ''' </summary>
    Private Sub cmbColor_when_no_production_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbColor_when_no_production.SelectedIndexChanged
        Try
            If bolStarted Then
                ' SelectedItem must be a TextToValue; its value string is what the event passes on
                ' as the colour.
                Dim strColor As String = CType(cmbColor_when_no_production.SelectedItem, TextToValue).value
                RaiseEvent color_when_no_production_changed(strColor)
            End If
        Catch ex As Exception
            logg("exception in frmDashboard_object_settings2 - cmbColor_when_no_production_SelectedIndexChanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Sends both spin values along with the circle-colour flag, so a listener gets all three even
    ''' though only the check box changed.
    ''' </summary>
    Private Sub ceUse_circle_color_CheckedChanged(sender As Object, e As EventArgs) Handles ceUse_circle_color.CheckedChanged
        Try
            If bolStarted Then
                ' The spin values are rounded by CInt before being sent; any exception here is
                ' caught and not logged.
                RaiseEvent evtMultiobject(CInt(seNr_in_width.Value), CInt(seNr_in_height.Value), ceUse_circle_color.Checked)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Delegate types named after the form's events; each fixes the parameter list a handler of
    ''' that event must accept.
    ''' </summary>
    Public Delegate Sub borderless_changedEventHandler(borderless As Boolean)
    Public Delegate Sub color_when_no_production_changedEventHandler(color As String)
    Public Delegate Sub default_color_changedEventHandler(color As Color)
    Public Delegate Sub evtMultiobjectEventHandler(width As Integer, height As Integer, use_circle_color As Boolean)
    Public Delegate Sub gradient_updatedEventHandler(gradient As Boolean, gradient_to_light As Boolean, gradient_direction As String)
    Public Delegate Sub grid_show_column_header_changedEventHandler(show_column_header As Boolean)
    Public Delegate Sub header_font_changedEventHandler(font As Font)
    Public Delegate Sub header_text_changedEventHandler(header_text_changed As String)
    Public Delegate Sub header_text_color_changedEventHandler(color As Color)
    Public Delegate Sub hide_graph_fieldsEventHandler()
    ''' <summary>
    ''' Five value-and-image pairs are passed as separate arguments, in order from image1 to image5.
    ''' </summary>
    Public Delegate Sub ifsValues_changedEventHandler(image1_value As String, image1_image As Integer, image2_value As String, image2_image As Integer, image3_value As String, image3_image As Integer, image4_value As String, image4_image As Integer, image5_value As String, image5_image As Integer)
    Public Delegate Sub limit_changedEventHandler(limit As String, lower_limit As Double, upper_limit As Double, color As Color)
    Public Delegate Sub machine_and_stop_colorEventHandler(machine_and_stop_color As Boolean)
    Public Delegate Sub min_max_changedEventHandler(min As Double, max As Double)
    Public Delegate Sub moving_text_updatedEventHandler(nr_of_chars As Integer, color As String)
    Public Delegate Sub number_of_decimals_changedEventHandler(decimals As Integer)
    Public Delegate Sub ovHide_text_changedEventHandler(hide_value As Boolean)
    Public Delegate Sub ovText_alignment_changedEventHandler(text_alignment As String)
    Public Delegate Sub own_value_valuesEventHandler(show_border As Boolean, number_of_decimals As Integer)
    Public Delegate Sub remove_objectEventHandler()
    Public Delegate Sub save_layoutEventHandler()
    Public Delegate Sub show_design_guideEventHandler()
    Public Delegate Sub show_graph_fieldsEventHandler()
    Public Delegate Sub show_header_changedEventHandler(show_header As Boolean)
    Public Delegate Sub show_label_textEventHandler(show_label As Boolean)
    ''' <summary>
    ''' Parameters are in the same order that updateSplitTextMachinePriority passes them: show flag,
    ''' location, width, height, left box, right box.
    ''' </summary>
    Public Delegate Sub split_text_machine_priorityEventHandler(showMachinePriority As Boolean, machinePriorityLocation As String, machinePriorityWidth As Integer, machinePriorityHeight As Integer, machinePriorityLeftBox As Boolean, machinePriorityRightBox As Boolean)
    Public Delegate Sub split_text_orientation_updatedEventHandler(horizontal As Boolean)
    ''' <summary>
    ''' Matches the three values updateSplitTextWarnIfNoStopReason sends: enabled flag, rounded
    ''' interval and colour string.
    ''' </summary>
    Public Delegate Sub split_text_warn_if_no_stop_reasonEventHandler(bolWarnIfNoStopReason As Boolean, intWarnIfNoStopReasonInterval As Integer, strWarnIfNoStopReasonColor As String)
    Public Delegate Sub splitter_value_changedEventHandler(value As Integer)
    Public Delegate Sub st_show_machine_descriptionEventHandler(show_machine_description As Boolean)
    Public Delegate Sub st_show_stop_groupEventHandler(stop_group As Boolean)
    Public Delegate Sub text_font_changedEventHandler(font As Font)
    Public Delegate Sub tick_count_changedEventHandler(minor_tick_count As Integer, major_tick_count As Integer)
    Public Delegate Sub update_excel_gridEventHandler(from_x As Integer, to_x As Integer, from_y As Integer, to_y As Integer)
    Public Delegate Sub update_label_positionEventHandler(posx As Integer, posy As Integer)
    ''' <summary>
    ''' The last two flags carry the ceRun_image1 and ceRun_image2 states, which the handlers above
    ''' keep opposite.
    ''' </summary>
    Public Delegate Sub update_machine_status_imageEventHandler(stop_image_1 As Boolean, stop_image_2 As Boolean, show_run_image As Boolean, hide_if_no_image As Boolean, ceRun_image1 As Boolean, ceRun_image2 As Boolean)
    Public Delegate Sub update_position_and_sizeEventHandler(posx As Integer, posy As Integer, width As Integer, height As Integer)
End Class
