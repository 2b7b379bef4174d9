' Fills the settings editors of a dashboard object form and reports the user's live edits back
' through events. The load_* methods rebuild combo lists and copy passed values into the controls,
' and load_form chooses which tab pages and groups are visible for an object type and records the
' type in strType. Every edit handler raises its event only while bolStarted is true, so values
' set by the load methods before that flag is set do not echo back as changes. The arrow buttons
' move the object through the position spin edits: a press sets a direction flag and starts
' timArrow_buttons, each tick steps one unit, and the handler on those spin edits raises
' update_position_and_size.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Partial Public Class frmDashboard_object_settings2
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Rebuilds the location, gradient direction and orientation lists, then copies each argument
    ''' into its control. Because the whole body sits in one Try with an empty Catch, an exception
    ''' at any step silently skips every assignment after it.
    ''' </summary>
    Public Sub load_other2_data(Optional st_gradient As Boolean = False, Optional st_to_light As Boolean = True, Optional st_gradient_direction As String = "", Optional st_machine_stop_color As Boolean = False, Optional st_machine_description As Boolean = False, Optional st_stop_group As Boolean = False, Optional horizontal As Boolean = False, Optional bolWarnIfNoStopReason As Boolean = False, Optional intWarnIfNoStopReasonInterval As Int32 = 60, Optional strWarnIfNoStopReasonColor As String = "LightYellow", Optional bolShowMachinePriority As Boolean = False, Optional strShowMachinePriorityLocation As String = "TopLeft", Optional intMachinePriorityWidth As Int32 = 50, Optional intMachinePriorityHeight As Int32 = 50, Optional bolMachinePriorityLeftBox As Boolean = True, Optional bolMachinePriorityRightBox As Boolean = False)
        Try
            ' Runs before strWarnIfNoStopReasonColor is assigned below, so the colour combo is
            ' prepared before a value is selected in it.
            load_KPI_color(cmbWarnIfNoStopReason, True, False, False)

            With cmbShowMachinePriorityLocation.Properties.Items
                ' Clearing first keeps repeated calls from stacking duplicate entries in the list.
                .Clear()
                .Add(New TextToValue("TopLeft", tlFensavo.Tl(5763)))
                .Add(New TextToValue("BottomLeft", tlFensavo.Tl(5764)))
                .Add(New TextToValue("TopRight", tlFensavo.Tl(5765)))
                .Add(New TextToValue("BottomRight", tlFensavo.Tl(5766)))
            End With

            With cmbGradient_direction.Properties.Items
                .Clear()
                .Add(New TextToValue("up", tlFensavo.Tl(4133)))
                .Add(New TextToValue("down", tlFensavo.Tl(4134)))
                .Add(New TextToValue("left", tlFensavo.Tl(4135)))
                .Add(New TextToValue("right", tlFensavo.Tl(4136)))
            End With

            With cmbST_orientation.Properties.Items
                .Clear()
                ' The two orientation ids are 0 and 1, matching the value chosen from horizontal
                ' further down.
                .Add(New TextToID(0, tlFensavo.Tl(3547)))
                .Add(New TextToID(1, tlFensavo.Tl(3535)))
            End With

            ceGradient.Checked = st_gradient
            ceGradient_to_light.Checked = st_to_light
            ' The dark option always takes the opposite of st_to_light, so exactly one of the two
            ' boxes ends up checked.
            ceGradient_to_dark.Checked = Not st_to_light
            cmbGradient_direction.SelectedItem = st_gradient_direction
            ceMachine_and_stop_color.Checked = st_machine_stop_color
            ceMachine_description.Checked = st_machine_description
            ceStop_group.Checked = st_stop_group
            ' IIf returns 1 when horizontal is True and 0 otherwise, the same ids given to the two
            ' orientation entries above.
            cmbST_orientation.SelectedItem = IIf(horizontal, 1, 0)
            ceWarnIfNoStopReason.Checked = bolWarnIfNoStopReason
            seWarnIfNoStopReason.Value = intWarnIfNoStopReasonInterval
            cmbWarnIfNoStopReason.SelectedItem = strWarnIfNoStopReasonColor
            ceShowMachinePriority.Checked = bolShowMachinePriority
            cmbShowMachinePriorityLocation.SelectedItem = strShowMachinePriorityLocation
            seShowMachinePriorityWidth.Value = intMachinePriorityWidth
            seShowMachinePriorityHeight.Value = intMachinePriorityHeight
            ceMachinePriorityLeftBox.Checked = bolMachinePriorityLeftBox
            ceMachinePriorityRightBox.Checked = bolMachinePriorityRightBox
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Unlike load_other2_data this has no Try, so an exception from any assignment reaches the
    ''' caller.
    ''' </summary>
    Public Sub load_other3_data(Optional ByVal mt_chars_shown As integer = 10, Optional ByVal mt_text_color As String = "", Optional ByVal msi_stop_image1 As Boolean = True, Optional ByVal msi_stop_image2 As Boolean = False, Optional ByVal msi_show_run_image As Boolean = True, Optional ByVal msi_hide_if_no_image As Boolean = False, Optional ByVal msi_run_image1 As Boolean = True, Optional ByVal msi_run_image2 As Boolean = False, Optional ByVal grid_show_column_header As Boolean = True)
        ' Runs before cmbMoving_text_color is given mt_text_color two lines below, so the value is
        ' applied after the combo is prepared.
        load_KPI_color(cmbMoving_text_color, True, True, False)
        seChars_to_show.Value = mt_chars_shown
        cmbMoving_text_color.SelectedItem = mt_text_color

        ceGridShowColumnHeader.Checked = grid_show_column_header

        ceStop_image1.Checked = msi_stop_image1
        ceStop_image2.Checked = msi_stop_image2
        ceShow_run_image.Checked = msi_show_run_image
        ceHide_if_no_image.Checked = msi_hide_if_no_image
        ceRun_image1.Checked = msi_run_image1
        ceRun_image2.Checked = msi_run_image2
    End Sub

    ''' <summary>
    ''' Sets how many items go across and down in the multiobject grid and whether circle colouring
    ''' is on; mo_width and mo_height default to 5 each.
    ''' </summary>
    Public Sub load_other4_data(Optional mo_width As Int32 = 5, Optional ByVal mo_height As Int32 = 5, Optional ByVal bolUse_circle_color As Boolean = False)
        seNr_in_width.Value = mo_width
        seNr_in_height.Value = mo_height
        ceUse_circle_color.Checked = bolUse_circle_color
    End Sub

    ''' <summary>
    ''' Each of the five image slots pairs a text box with a combo of stored images; the combos get
    ''' one shared list from the service, then each slot receives its own text and image id.
    ''' </summary>
    Public Sub load_sql_image_data(image1_value As String, image1_image As Int32, image2_value As String, image2_image As Int32, image3_value As String, image3_image As Int32, image4_value As String, image4_image As Int32, image5_value As String, image5_image As Int32)
        Try
            ' Fetched once and reused for all five combos, so the service is called once per load.
            Dim ds_images As DataSet = objws.fensavo_get_list_of_stored_images_information(StrCompany_id, StrCompany_key)

            ' If the data set is not valid, the combos are not cleared and keep whatever items
            ' they already had.
            If ds_is_valid(ds_images) Then
                cmbImage_from_sql1.Properties.Items.Clear()
                cmbImage_from_sql2.Properties.Items.Clear()
                cmbImage_from_sql3.Properties.Items.Clear()
                cmbImage_from_sql4.Properties.Items.Clear()
                cmbImage_from_sql5.Properties.Items.Clear()

                ' The -1 entry is added first, so it sits at index 0 of every rebuilt list, ahead
                ' of the stored images.
                cmbImage_from_sql1.Properties.Items.Add(New TextToID(-1, tlFensavo.Tl(580)))
                cmbImage_from_sql2.Properties.Items.Add(New TextToID(-1, tlFensavo.Tl(580)))
                cmbImage_from_sql3.Properties.Items.Add(New TextToID(-1, tlFensavo.Tl(580)))
                cmbImage_from_sql4.Properties.Items.Add(New TextToID(-1, tlFensavo.Tl(580)))
                cmbImage_from_sql5.Properties.Items.Add(New TextToID(-1, tlFensavo.Tl(580)))

                ' record_no becomes the entry id and name its caption; a DBNull in either column
                ' makes CInt or CStr throw, which the Catch swallows, leaving the later combos and
                ' all the text boxes unset.
                For Each dbRow As DataRow In ds_images.Tables(0).Rows
                    cmbImage_from_sql1.Properties.Items.Add(New TextToID(CInt(dbRow("record_no")), CStr(dbRow("name"))))
                    cmbImage_from_sql2.Properties.Items.Add(New TextToID(CInt(dbRow("record_no")), CStr(dbRow("name"))))
                    cmbImage_from_sql3.Properties.Items.Add(New TextToID(CInt(dbRow("record_no")), CStr(dbRow("name"))))
                    cmbImage_from_sql4.Properties.Items.Add(New TextToID(CInt(dbRow("record_no")), CStr(dbRow("name"))))
                    cmbImage_from_sql5.Properties.Items.Add(New TextToID(CInt(dbRow("record_no")), CStr(dbRow("name"))))
                Next

            End If

            ' Gives each combo a starting selection before the passed image ids are applied; after
            ' a rebuild, index 0 is the -1 entry.
            cmbImage_from_sql1.SelectedIndex = 0
            cmbImage_from_sql2.SelectedIndex = 0
            cmbImage_from_sql3.SelectedIndex = 0
            cmbImage_from_sql4.SelectedIndex = 0
            cmbImage_from_sql5.SelectedIndex = 0

            ' Text and image id are applied slot by slot, in the order 1 to 5.
            txtImage_from_sql1.Text = image1_value
            cmbImage_from_sql1.SelectedItem = image1_image
            txtImage_from_sql2.Text = image2_value
            cmbImage_from_sql2.SelectedItem = image2_image
            txtImage_from_sql3.Text = image3_value
            cmbImage_from_sql3.SelectedItem = image3_image
            txtImage_from_sql4.Text = image4_value
            cmbImage_from_sql4.SelectedItem = image4_image
            txtImage_from_sql5.Text = image5_value
            cmbImage_from_sql5.SelectedItem = image5_image
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Hides the machine and SQL query controls and fills the colour combo used when there is no
    ''' production, then selects color_when_no_production in it.
    ''' </summary>
    Public Sub load_sql_and_machine(sql_id As Int32, machine_id As String, color_when_no_production As String)
        lblMachine_id.Visible = False
        cmbMachine_id.Visible = False

        lblSql_query.Visible = False
        cmbSQL_query.Visible = False
        btnSql_query.Visible = False

        ' Must run before the SelectedItem assignment on the next line, so the colour list exists
        ' when the value is chosen.
        load_KPI_color(cmbColor_when_no_production, True, False, True)
        cmbColor_when_no_production.SelectedItem = color_when_no_production
    End Sub

    ''' <summary>
    ''' Only shows the remove button; nothing in this code hides it again.
    ''' </summary>
    Public Sub edit_mode_enabled()
        btnRemove_object.Visible = True
    End Sub

    ''' <summary>
    ''' Turns on the pages and groups needed by the given type; nothing in this method turns a page
    ''' off, so a second call with another type adds that type's pages to those already shown. A
    ''' type matching no case, or live_data, gets only the three settings made before the Select.
    ''' </summary>
    Public Sub load_form(type As String)
        gcSplitter_position.Visible = True
        ' Stored for other code on the form; save_visible and design_guide_visible are likewise
        ' set here and only read elsewhere.
        strType = type
        save_visible = True

        Select Case type
            Case "counter", "opc_counter"
                tabpLimits.PageVisible = True
                tabpMin_max.PageVisible = True
                gcTick_count.Visible = False
                tabpHeader.PageVisible = True
                design_guide_visible = True
            Case "excel"
                tabpHeader.PageVisible = True
                tabpOther.PageVisible = True
                gcExcel.Visible = True
            Case "gauge", "opc_gauge"
                tabpColored_limits.PageVisible = True
                tabpMin_max.PageVisible = True
                gcNumber_of_decimals.Visible = False
                ' gcNumber_of_decimals is hidden for gauges, so the tick count group is moved into
                ' its slot to avoid an empty gap.
                gcTick_count.Location = gcNumber_of_decimals.Location
                tabpHeader.PageVisible = True
                design_guide_visible = True
            Case "graph"
                tabpOther3.PageVisible = True
                gcGraph.Visible = True
                ' gcOwn_value is shown only for own_value, so other types reuse its position as
                ' the anchor for their own group.
                gcGraph.Location = gcOwn_value.Location
                tabpHeader.PageVisible = True
                design_guide_visible = True
            Case "grid", "grid_multiline"
                tabpOther3.PageVisible = True
                gcOther3_grid.Visible = True
                gcOther3_grid.Location = gcOwn_value.Location
                tabpHeader.PageVisible = True
            Case "image"
                tabpHeader.PageVisible = True
            Case "live_data"

            Case "moving_text"
                tabpHeader.PageVisible = True
                tabpOther3.PageVisible = True
                gcMoving_text.Visible = True
                gcMoving_text.Location = gcOwn_value.Location
                design_guide_visible = True
            Case "multiobject"
                tabpColored_limits.PageVisible = True
                tabpMin_max.PageVisible = True
                gcNumber_of_decimals.Visible = False
                gcTick_count.Location = gcNumber_of_decimals.Location
                tabpText.PageVisible = True
                tabpOther4.PageVisible = True
                gcMultiple_objects.Visible = True
                gcMultiple_objects.Location = gcOwn_value.Location
                tabpHeader.PageVisible = True
                design_guide_visible = True
            Case "own_value"
                tabpLimits.PageVisible = True
                tabpHeader.PageVisible = True
                tabpOther.PageVisible = True
                gcOwn_value.Visible = True
                tabpText.PageVisible = True
                gcText_posiotion.Visible = False
                gcShow_text.Visible = False
            Case "quick_report"
                tabpHeader.PageVisible = True
            Case "split_text"
                tabpHeader.PageVisible = True
                gcShow_header.Visible = False
                gcHeader_text.Visible = True
                gcHeader_text_color.Visible = False
                ' gcShow_header is hidden for split text, so the borderless group moves up into
                ' its place; the text case below does the same.
                gcBorderless.Location = gcShow_header.Location
                tabpSpltText.PageVisible = True
                gcSplit_text.Visible = True
                gcSplit_text.Location = gcOwn_value.Location
            Case "sql_text"
                tabpHeader.PageVisible = True
            Case "text"
                tabpHeader.PageVisible = True
                gcShow_header.Visible = False
                gcBorderless.Location = gcShow_header.Location
            Case "website"
                tabpHeader.PageVisible = True
            Case "overview"
                tabpOther3.PageVisible = True
                gcOther3_grid.Visible = True
                gcOther3_grid.Location = gcOwn_value.Location
                tabpHeader.PageVisible = True
            Case "machine_status_image"
                tabpHeader.PageVisible = True
                tabpOther3.PageVisible = True
                gcMachine_status_image.Visible = True
                ' Placed at gcMultiple_objects' position, which is a free slot because that group
                ' is shown only for multiobject.
                gcMachine_status_image.Location = gcMultiple_objects.Location
            Case "image_from_sql"
                tabpHeader.PageVisible = True
                tabpImage_from_sql.PageVisible = True
                gcImage_from_sql.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' One handler serves all four spin edits, so any single change raises the whole rectangle.
    ''' Each arrow step changes one spin edit and therefore raises this event once.
    ''' </summary>
    Private Sub sePosx_EditValueChanged(sender As Object, e As EventArgs) Handles sePosx.ValueChanged, seWidth.ValueChanged, seHeight.ValueChanged, sePosy.ValueChanged
        If bolStarted Then
            RaiseEvent update_position_and_size(CInt(sePosx.Value), CInt(sePosy.Value), CInt(seWidth.Value), CInt(seHeight.Value))
        End If
    End Sub

    Private Sub btnMove_up_mousedown(sender As Object, e As EventArgs) Handles btnMove_up.MouseDown
        ' Starting the timer and setting a direction flag make holding the button repeat the step
        ' on every tick until MouseUp.
        timArrow_buttons.Enabled = True
        bolUp = True
    End Sub

    Private Sub btnMove_up_mouseup(sender As Object, e As EventArgs) Handles btnMove_up.MouseUp
        ' Stops the shared timer; since all four buttons use the same timer, releasing any of them
        ' stops movement.
        timArrow_buttons.Enabled = False
        bolUp = False
    End Sub

    Private Sub btnMove_left_mousedown(sender As Object, e As EventArgs) Handles btnMove_left.MouseDown
        timArrow_buttons.Enabled = True
        bolLeft = True
    End Sub

    Private Sub btnMove_left_mouseup(sender As Object, e As EventArgs) Handles btnMove_left.MouseUp
        timArrow_buttons.Enabled = False
        bolLeft = False
    End Sub

    Private Sub btnMove_down_mousedown(sender As Object, e As EventArgs) Handles btnMove_down.MouseDown
        timArrow_buttons.Enabled = True
        bolDown = True
    End Sub

    Private Sub btnMove_down_mouseup(sender As Object, e As EventArgs) Handles btnMove_down.MouseUp
        timArrow_buttons.Enabled = False
        bolDown = False
    End Sub

    Private Sub btnMove_right_mousedown(sender As Object, e As EventArgs) Handles btnMove_right.MouseDown
        timArrow_buttons.Enabled = True
        bolRight = True
    End Sub

    Private Sub btnMove_right_mouseup(sender As Object, e As EventArgs) Handles btnMove_right.MouseUp
        timArrow_buttons.Enabled = False
        bolRight = False
    End Sub

    ''' <summary>
    ''' Click follows MouseUp, so a short press still moves one unit here even if no tick occurred;
    ''' a held press gets one step per tick plus this final step.
    ''' </summary>
    Private Sub btnMove_up_click(sender As Object, e As EventArgs) Handles btnMove_up.Click
        sePosy.Value -= 1
    End Sub

    Private Sub btnMove_left_click(sender As Object, e As EventArgs) Handles btnMove_left.Click
        sePosx.Value -= 1
    End Sub

    Private Sub btnMove_down_click(sender As Object, e As EventArgs) Handles btnMove_down.Click
        sePosy.Value += 1
    End Sub

    Private Sub btnMove_right_click(sender As Object, e As EventArgs) Handles btnMove_right.Click
        sePosx.Value += 1
    End Sub

    ''' <summary>
    ''' The four flags are checked independently, so opposite flags set together cancel out, for
    ''' example up and down leave sePosy unchanged.
    ''' </summary>
    Private Sub timArrow_buttons_Tick(sender As Object, e As EventArgs) Handles timArrow_buttons.Tick
        If bolUp Then
            sePosy.Value -= 1
        End If
        If bolDown Then
            sePosy.Value += 1
        End If
        If bolLeft Then
            sePosx.Value -= 1
        End If
        If bolRight Then
            sePosx.Value += 1
        End If
    End Sub

    ''' <summary>
    ''' Forwards the splitter position as an integer once the form has started.
    ''' </summary>
    Private Sub seSplitter_position_EditValueChanged(sender As Object, e As EventArgs) Handles seSplitter_position.EditValueChanged
        If bolStarted Then
            RaiseEvent splitter_value_changed(CInt(seSplitter_position.Value))
        End If
    End Sub

    ''' <summary>
    ''' The enabled state of the four header groups follows the checkbox even before bolStarted, so
    ''' the form is consistent right after loading; only the event waits for the flag.
    ''' </summary>
    Private Sub ceShow_header_CheckedChanged(sender As Object, e As EventArgs) Handles ceShow_header.CheckedChanged
        Try
            If bolStarted Then
                RaiseEvent show_header_changed(ceShow_header.Checked)
            End If
            If ceShow_header.Checked Then
                gcSplitter_position.Enabled = True
                gcHeader_text.Enabled = True
                gcHeader_text_color.Enabled = True
                gcHeader_text_font.Enabled = True
            Else
                gcSplitter_position.Enabled = False
                gcHeader_text.Enabled = False
                gcHeader_text_color.Enabled = False
                gcHeader_text_font.Enabled = False
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ceBorderless_CheckedChanged(sender As Object, e As EventArgs) Handles ceBorderless.CheckedChanged
        Try
            If bolStarted Then
                RaiseEvent borderless_changed(ceBorderless.Checked)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtHeader_text_EditValueChanged(sender As Object, e As EventArgs) Handles txtHeader_text.EditValueChanged
        Try
            If bolStarted Then
                RaiseEvent header_text_changed(txtHeader_text.Text)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub feHeader_text_font_SelectedIndexChanged(sender As Object, e As EventArgs) Handles feHeader_text_font.SelectedIndexChanged, seHeader_text_size.ValueChanged
        Try
            If bolStarted Then
                ' Built from both editors because either one can trigger this handler; for example
                ' Arial with size 12 gives an Arial font of 12 points.
                Dim font1 As New Font(feHeader_text_font.Text, CSng(seHeader_text_size.Value))
                RaiseEvent header_font_changed(font1)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cmbHeader_text_color_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbHeader_text_color.SelectedIndexChanged
        Try
            If bolStarted Then
                ' Color.FromName gives a colour with alpha 0 for an unknown name and also for
                ' Transparent, so the check below suppresses the event in both cases; "Red" has
                ' alpha 255 and is raised. An empty selection makes the cast yield Nothing, and
                ' the .value access then throws into the empty Catch.
                Dim color1 As Color = Color.FromName(CType(cmbHeader_text_color.SelectedItem, TextToValue).value)
                If color1.A <> 0 Then
                    RaiseEvent header_text_color_changed(color1)
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub seLimits1_EditValueChanged(sender As Object, e As EventArgs) Handles seLimits1_low.EditValueChanged, cmbLimits1_color.SelectedIndexChanged, seLimits1_high.EditValueChanged
        Try
            If bolStarted Then
                ' Unlike the header and default colour handlers there is no alpha check, so an
                ' unknown colour name is still raised with alpha 0. Low and high are sent together
                ' whichever of the three editors changed, and nothing here checks that low is at
                ' most high.
                Dim color1 As Color = Color.FromName(CType(cmbLimits1_color.SelectedItem, TextToValue).value)
                RaiseEvent limit_changed("L1", CDbl(seLimits1_low.Value), CDbl(seLimits1_high.Value), color1)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub seLimits2_EditValueChanged(sender As Object, e As EventArgs) Handles seLimits2_low.EditValueChanged, cmbLimits2_color.SelectedIndexChanged, seLimits2_high.EditValueChanged
        Try
            If bolStarted Then
                Dim color1 As Color = Color.FromName(CType(cmbLimits2_color.SelectedItem, TextToValue).value)
                ' Same as the first limit band but tagged L2; the tag is the only thing that tells
                ' the four bands apart in limit_changed.
                RaiseEvent limit_changed("L2", CDbl(seLimits2_low.Value), CDbl(seLimits2_high.Value), color1)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub seLimits3_EditValueChanged(sender As Object, e As EventArgs) Handles seLimits3_low.EditValueChanged, cmbLimits3_color.SelectedIndexChanged, seLimits3_high.EditValueChanged
        Try
            If bolStarted Then
                Dim color1 As Color = Color.FromName(CType(cmbLimits3_color.SelectedItem, TextToValue).value)
                ' Same pattern as the other bands, tagged L3 and read from the third set of
                ' editors.
                RaiseEvent limit_changed("L3", CDbl(seLimits3_low.Value), CDbl(seLimits3_high.Value), color1)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub seLimits4_EditValueChanged(sender As Object, e As EventArgs) Handles seLimits4_low.EditValueChanged, cmbLimits4_color.SelectedIndexChanged, seLimits4_high.EditValueChanged
        Try
            If bolStarted Then
                Dim color1 As Color = Color.FromName(CType(cmbLimits4_color.SelectedItem, TextToValue).value)
                ' Same pattern as the other bands, tagged L4 and read from the fourth set of
                ' editors.
                RaiseEvent limit_changed("L4", CDbl(seLimits4_low.Value), CDbl(seLimits4_high.Value), color1)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cmbDefault_color_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbDefault_color.SelectedIndexChanged
        Try
            If bolStarted Then
                Dim color1 As Color = Color.FromName(CType(cmbDefault_color.SelectedItem, TextToValue).value)
                ' As with the header colour, an alpha of 0 from an unknown name or Transparent
                ' keeps default_color_changed from being raised.
                If color1.A <> 0 Then
                    RaiseEvent default_color_changed(color1)
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
