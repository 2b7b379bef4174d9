' Builds the controls placed on a slide's dynamic tab pages, removes them again, and shows their
' tooltips. load_dynamically_placed_overview and replace_with_gradient add controls to
' arlDynamic_controls_1 or arlDynamic_controls_2 depending on intDynamic, and
' deallocate_user_controls empties such a list. The tooltip lists are paired the other way round:
' intDynamic 2 reads arlDynamic_tooltip_1, and any other value reads arlDynamic_tooltip_2.
' Placement multiplies stored slide coordinates by the scale factors that get_recalc_factor stores
' on the slide object. The mouse handlers and the status-text routine report coordinates and
' scale.
Imports dratenex.modShared
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmAttention
    Inherits System.Windows.Forms.Form

#Region "********************* Functions related to dynamic placement width dynamic overview *********************"

    ''' <summary>
    ''' Creates one grid user control for row iCurrent_row of the slide layout table. It fetches the
    ''' control's own settings through objws, using object type 2 and the row's external_object_ID,
    ''' and reads only the first returned row. Any failure is logged and the control is dropped. For
    ''' example, if no data row comes back, Rows(0) throws before the control reaches any list or
    ''' tab page.
    ''' </summary>
    Private Sub load_dynamically_placed_overview(dsSlide_info As DataSet,
                                                 iCurrent_row As Integer)

        Dim ucSelected_control As ucAttention_grid = New ucAttention_grid()
        Dim current_data As DataSet = New DataSet()

        Try
            Dim dtMy_current_slide_info As DataRow
            Dim dtMy_current_data As DataRow
            dtMy_current_slide_info = dsSlide_info.Tables(0).Rows(iCurrent_row)
            current_data = objws.fensavo_attention_get_object_data(StrCompany_id, StrCompany_key, 2, CInt(dtMy_current_slide_info("external_object_ID")))
            dtMy_current_data = current_data.Tables(0).Rows(0)

            ' Names follow the slide show id and slide index, so show 5, slide 3 gives
            ' "attention_5_3_default.xml" and "attention_5_3.xml".
            ucSelected_control.alternative_standard_settings_file = "attention_" & IntSlide_show_id & "_" & intSlide & "_default.xml"
            ucSelected_control.function_specific_settings_file = "attention_" & IntSlide_show_id & "_" & intSlide & ".xml"
            ' Missing values fall back to defaults: a header share of 20, a query link of -1, and
            ' black or white colours further down.
            ucSelected_control.header_height = IIf(IsDBNull(dtMy_current_data("header_percent")), 20, dtMy_current_data("header_percent"))
            ucSelected_control.sql_query = IIf(IsDBNull(dtMy_current_data("sql_query_link")), -1, dtMy_current_data("sql_query_link"))
            ucSelected_control.grid_header_font = test_font(False, False, False, dtMy_current_data("grid_font"), dtMy_current_data("grid_heading_font_size"))

            Dim strGrid_header_text As String = IIf(IsDBNull(dtMy_current_data("grid_heading_text")), "", dtMy_current_data("grid_heading_text"))
            ' Fills the <%machine_id%> placeholder in the heading with this row's machine id, or
            ' with an empty string when the machine id is null.
            strGrid_header_text = Replace(strGrid_header_text, "<%machine_id%>", IIf(IsDBNull(dtMy_current_slide_info("machine_id")), "", dtMy_current_slide_info("machine_id")))
            ucSelected_control.grid_header_text = strGrid_header_text

            ' Stored positions are in backdrop pixels and are scaled to the current picture box,
            ' so x_pos 100 with a width factor of 1.5 lands at x 150. Null coordinates become 0.
            ucSelected_control.component_location = New Point(IIf(IsDBNull(dtMy_current_slide_info("x_pos")), 0, dtMy_current_slide_info("x_pos")) * AlAttention(intSlide).Recalc_factor_width(), IIf(IsDBNull(dtMy_current_slide_info("y_pos")), 0, dtMy_current_slide_info("y_pos")) * AlAttention(intSlide).Recalc_factor_height())
            ucSelected_control.component_size = New Point(IIf(IsDBNull(dtMy_current_slide_info("x_size")), 0, dtMy_current_slide_info("x_size")) * AlAttention(intSlide).Recalc_factor_width(), IIf(IsDBNull(dtMy_current_slide_info("y_size")), 0, dtMy_current_slide_info("y_size")) * AlAttention(intSlide).Recalc_factor_height())
            ucSelected_control.component_machine_id = IIf(IsDBNull(dtMy_current_slide_info("machine_id")), "", dtMy_current_slide_info("machine_id"))
            ucSelected_control.grid_header_color = IIf(IsDBNull(dtMy_current_data("text_color_heading")), Color.Black, choose_chart_color(dtMy_current_data("text_color_heading")))
            ucSelected_control.grid_header_background = IIf(IsDBNull(dtMy_current_data("grid_header_background_color")), Color.White, choose_chart_color(dtMy_current_data("grid_header_background_color")))

            ucSelected_control.grid_text_color = IIf(IsDBNull(dtMy_current_data("text_color_grid")), Color.Black, choose_chart_color(dtMy_current_data("text_color_grid")))
            ucSelected_control.grid_color1 = IIf(IsDBNull(dtMy_current_data("grid_color1")), Color.Black, choose_chart_color(dtMy_current_data("grid_color1")))
            ucSelected_control.grid_color2 = IIf(IsDBNull(dtMy_current_data("grid_color2")), Color.Black, choose_chart_color(dtMy_current_data("grid_color2")))
            ' Turns off focus highlighting and the row indicator on the DevExpress grid view, so
            ' the grid reads as a plain display.
            ucSelected_control.objGrid.gvGrid_view.OptionsSelection.EnableAppearanceFocusedCell = False
            ucSelected_control.objGrid.gvGrid_view.OptionsSelection.EnableAppearanceFocusedRow = False
            ucSelected_control.objGrid.gvGrid_view.OptionsView.ShowIndicator = False
            ucSelected_control.objGrid.gvGrid_view.FocusRectStyle = DrawFocusRectStyle.None

            ucSelected_control.Size = ucSelected_control.component_size
            ucSelected_control.Location = ucSelected_control.component_location
            ' Anchoring to the right and bottom keeps the control's distance from those edges when
            ' the tab page is resized.
            ucSelected_control.Anchor = AnchorStyles.Right Or AnchorStyles.Bottom
            ' Recording the control in the list for the active slot is what lets
            ' deallocate_user_controls dispose it later.
            If intDynamic = 1 Then
                arlDynamic_controls_1.Add(ucSelected_control)
            Else
                arlDynamic_controls_2.Add(ucSelected_control)
            End If

            ' The control is first added to the form, then moved onto the tab page by setting
            ' Parent, which takes it out of the form's own collection.
            Me.Controls.Add(ucSelected_control)
            If intDynamic = 1 Then
                ucSelected_control.Parent = tabpDynamic1
            Else
                ucSelected_control.Parent = tabpDynamic2
            End If
            ' show_me and load_grid_settings run only after every property above has been set, so
            ' they see the final size, query and settings file names.
            ucSelected_control.show_me()
            ucSelected_control.load_grid_settings()
        Catch ex As Exception
            Call logg("Errors occurred in load_dynamically_placed_overview, message : " & ex.Message)
        End Try

    End Sub

#End Region

#Region "********************* I TRIED MULTIPLE WAYS TO PLACE A GRADIENT CONTROL ON TOP OF A PICTUREBOX... HERE ARE TWO ATTEMPTS THAT WORKED IN ABOUT 90%"

    ''' <summary>
    ''' Replaces a TextBox with a ucAttention_textbox that copies its name, parent, size, location,
    ''' back colour, text and font. Layout is suspended for the whole swap and resumed even when the
    ''' swap fails, because the catch only logs.
    ''' </summary>
    Private Sub replace_with_gradient(ByRef txtControl As TextBox)
        Me.SuspendLayout()

        Try
            Dim ucMy_new_textbox As ucAttention_textbox = New ucAttention_textbox()
            ' Clicking the replacement opens the dynamic tooltip, which is looked up by control
            ' name, so copying Name below keeps the lookup working.
            AddHandler ucMy_new_textbox.Click, AddressOf ShowDynamic_tooltip
            ucMy_new_textbox.Name = txtControl.Name

            ucMy_new_textbox.Parent = txtControl.Parent
            ucMy_new_textbox.Size = txtControl.Size
            ucMy_new_textbox.Location = txtControl.Location

            ucMy_new_textbox.set_background_color(txtControl.BackColor)

            ucMy_new_textbox.txtText.Text = txtControl.Text
            txtControl.Text = ""

            ucMy_new_textbox.Font = txtControl.Font

            If intDynamic = 1 Then
                ' Removes the list entry three positions from the end and appends the new control.
                ' This throws, and is logged, when the list holds fewer than three entries.
                arlDynamic_controls_1.RemoveAt(arlDynamic_controls_1.Count - 3)
                arlDynamic_controls_1.Add(ucMy_new_textbox)
                tabpDynamic1.Controls.Add(ucMy_new_textbox)
            Else
                arlDynamic_controls_2.RemoveAt(arlDynamic_controls_2.Count - 3)
                arlDynamic_controls_2.Add(ucMy_new_textbox)
            End If

            ' The old text box is disposed only after its text, font and colours have been copied
            ' across.
            txtControl.Dispose()

            ucMy_new_textbox.Invalidate()
            ucMy_new_textbox.BringToFront()
            ucMy_new_textbox.Refresh()
            ' Invalidate, Refresh and DoEvents force an immediate repaint so the new control shows
            ' above its siblings straight away.
            Application.DoEvents()

        Catch ex As Exception
            Call logg("Errors occurred in replace_with_gradient, message : " & ex.Message)
        End Try

        Me.ResumeLayout()

    End Sub


    Public Function get_tool_tip(iType As Integer,
                                 machine_id As String) As String

        Dim strCurrent_tooltip As String = ""

        Try
            Return IIf(IsDBNull(strCurrent_tooltip), "", strCurrent_tooltip)
        Catch ex As Exception
            Call logg("Errors occurred in routine get_tool_tip, message : " & ex.Message)
        End Try

        Return strCurrent_tooltip

    End Function

    ''' <summary>
    ''' Disposes every entry in the list except ToolTip components, takes each one off the form, and
    ''' then clears the list. The calls are late bound on ArrayList items. The tooltip list of the
    ''' other slot is cleared afterwards even if disposal failed, and an intDynamic outside 1 and 2
    ''' clears neither tooltip list.
    ''' </summary>
    Private Sub deallocate_user_controls(ByRef arlControls As ArrayList)

        Dim i As Integer = 0
        Try
            While i < arlControls.Count
                If arlControls(i).GetType().Name <> "ToolTip" Then
                    arlControls(i).Dispose()
                    Me.Controls.Remove(arlControls(i))
                    arlControls(i).visible = False
                End If
                i += 1
            End While
            arlControls.Clear()
        Catch ex As Exception
            Call logg("Errors occurred in deallocate_user_controls, message : " & ex.Message)
        End Try

        If intDynamic = 1 Then
            arlDynamic_tooltip_2.Clear()
        ElseIf intDynamic = 2 Then
            arlDynamic_tooltip_1.Clear()
        End If
    End Sub

#Region "****************** widget functions ******************* "

    ''' <summary>
    ''' Drops the first four and the last three characters of the date's culture-formatted text and
    ''' strips dashes, so a 19-character string keeps its 12 middle characters. Text shorter than
    ''' seven characters makes Substring throw, and an empty string is returned.
    ''' </summary>
    Private Function attention_date_format(dtDate As DateTime) As String
        Try
            Return Replace(dtDate.ToString.Substring(4, Len(dtDate.ToString) - 7), "-", "")
        Catch
            Return ""
        End Try
    End Function

#End Region
    Private Sub tabpDep_overview_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Displays the hovered text box's tooltip only when the lookup returns non-empty text.
    ''' </summary>
    Private Sub txtControl_MouseHover(sender As Object, e As EventArgs)
        Dim txtMy_text_box As TextBox = sender
        Dim tooltipShow As ToolTip = New ToolTip()
        Dim strTooltip As String = ""

        Try
            strTooltip = tooltipShow.GetToolTip(txtMy_text_box)
            If strTooltip <> "" Then
                tooltipShow.Show(strTooltip, txtMy_text_box)
            End If
        Catch ex As Exception
            logg("Errors occurred in txtControl_MouseHover, message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Left button down stores the start point of a measurement. Both handlers shift X by 14 before
    ''' storing, so a press at (100,50) is stored as (114,50).
    ''' </summary>
    Private Sub pbDynamic1_MouseDown(sender As Object, e As MouseEventArgs) Handles pbDynamic1.MouseDown, pbDynamic2.MouseDown
        If e.Button = MouseButtons.Left Then
            pntPoint_1_defined = New Point(e.X + 14, e.Y)
        End If
    End Sub
    ''' <summary>
    ''' A right-click shows the clicked point and its screen position, converted with the form's
    ''' PointToScreen. A left release closes the measurement: with a start of (114,50) and a release
    ''' at (300,20), stored as (314,20), the size shown is 200 by 30.
    ''' </summary>
    Private Sub pbDynamic1_MouseUp(sender As Object, e As MouseEventArgs) Handles pbDynamic1.MouseUp, pbDynamic2.MouseUp
        If e.Button = MouseButtons.Right Then
            Dim pntPoint_selected As New Point
            Dim pntScreen_point As New Point
            pntPoint_selected = New Point(e.X + 14, e.Y)
            pntScreen_point = PointToScreen(pntPoint_selected)

            MsgBox("Point = " & pntPoint_selected.ToString & vbCrLf &
                   "screen_point = " & pntScreen_point.ToString)
        ElseIf e.Button = MouseButtons.Left Then
            pntPoint_2_defined = New Point(e.X + 14, e.Y)
            Dim sizeDifference As Size = New Size(Math.Abs(pntPoint_1_defined.X - pntPoint_2_defined.X), Math.Abs(pntPoint_1_defined.Y - pntPoint_2_defined.Y))
            MsgBox("Point 1 : " & pntPoint_1_defined.ToString & vbCrLf &
                   "Point 2 :" & pntPoint_2_defined.ToString & vbCrLf &
                   "Size : " & sizeDifference.ToString)
        End If
    End Sub

#End Region

#Region "*********************** FUNCTIONS RELATED TO SLIDE-SHOWS *****************"

    ''' <summary>
    ''' Scales a slide's backdrop to the picture box. The width factor is picture box width divided
    ''' by backdrop width, so 1600 over 800 gives 2.0. A backdrop dimension of 0 or less divides the
    ''' control size by itself, which gives 1. The height adds ATTENTION_ADJUSTMENT_HEIGHT_SETTING
    ''' to the picture box height. The factors are also copied into the form-wide fields shown in
    ''' the debug status text. On error, both factors are set to 1 and "failed" is returned.
    ''' </summary>
    Private Function get_recalc_factor(ByRef New_slide As Attention_slide_show) As String
        Dim intControl_height As Double
        Dim intControl_width As Double
        Dim strResult As String = "ok"

        Try

            intControl_height = (pbDynamic1.Size.Height) + (ATTENTION_ADJUSTMENT_HEIGHT_SETTING)
            intControl_width = pbDynamic1.Size.Width
            New_slide.Recalc_factor_width = intControl_width / IIf(New_slide.Backdrop_width > 0, New_slide.Backdrop_width, intControl_width)
            New_slide.Recalc_factor_height = intControl_height / IIf(New_slide.Backdrop_height > 0, New_slide.Backdrop_height, intControl_height)
            dblRecalc_factor_y = New_slide.Recalc_factor_height
            dblRecalc_factor_x = New_slide.Recalc_factor_width
        Catch ex As Exception
            Call logg("Errors occurred in get_recalc_factor (setting recalc_factor = 1), message : " & ex.Message)
            New_slide.Recalc_factor_height = 1
            New_slide.Recalc_factor_width = 1
            strResult = "failed"
        End Try

        Return strResult

    End Function

    Private Sub frmAttention_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        change_slide()
        change_slide()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Refreshes and repaints the status line on every resize, so the window size and scale factors
    ''' it shows stay current.
    ''' </summary>
    Private Sub frmAttention_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        update_screen_update_text()
        last_screen_update.Refresh()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Does nothing while no slides are loaded. In normal mode, AlAttention(intSlide) and the
    ''' selected tab must exist, and otherwise the exception is only logged.
    ''' </summary>
    Private Sub update_screen_update_text()
        Try
            If AlAttention.Count > 0 Then
                If bolDebug_info_active Then
                    last_screen_update.Text = IntSlide_show_id.ToString & "[Dynamic:" & intDynamic & "] SlideID:[" & intSlide & "] - " & Now & " Current windowsize [Height:Width]: " & Math.Round(tabpDynamic1.Size.Height, 2).ToString & ":" & Math.Round(tabpDynamic1.Size.Width, 2).ToString & ", Recalc_factor_x:" & Math.Round(dblRecalc_factor_x, 2) & ", Recalc_factor_y:" & Math.Round(dblRecalc_factor_y, 2)
                Else
                    last_screen_update.Text = "Last screen update : " & Now & " currently loading slide_show : " & IntSlide_show_id.ToString & " SlideID: [" & AlAttention.Item(intSlide).slide_id & "] Slidenumber :[" & intSlide & "] Current tabpage : " & tabAttention.SelectedTab.Name
                End If
            End If
        Catch ex As Exception
            Call logg("Errors occurred in update_screen_update_text, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Picks the tooltip list for the slot, logs both list counts and the sender's name, and shows
    ''' the tooltip text in a message box. sender.name is read late bound, so any sender with a Name
    ''' member works.
    ''' </summary>
    Public Sub ShowDynamic_tooltip(sender As Object, e As EventArgs)
        Try
            If intDynamic = 2 Then
                Call logg("Invoking get_dynamic_tool_tip from routine ShowDynamic_tooltip : " &
                                                              "arlDynamic_tooltip_1.count = " & arlDynamic_tooltip_1.Count &
                                                              ", arlDynamic_tooltip_2.count = " & arlDynamic_tooltip_2.Count &
                                                              ", sender.name = " & sender.name &
                                                              ", intDynamic = " & intDynamic &
                                                              ", using arlDynamic_tooltip_1")
                MsgBox(get_dynamic_tooltip(arlDynamic_tooltip_1, sender.name), MsgBoxStyle.Information, "Fensavo - Attention")
            Else
                Call logg("Invoking get_dynamic_tool_tip from routine ShowDynamic_tooltip : " &
                                                              "arlDynamic_tooltip_1.count = " & arlDynamic_tooltip_1.Count &
                                                              ",arlDynamic_tooltip_2.count = " & arlDynamic_tooltip_2.Count &
                                                              ", sender.name = " & sender.name &
                                                              ", intDynamic = " & intDynamic &
                                                              ", using arlDynamic_tooltip_2")
                MsgBox(get_dynamic_tooltip(arlDynamic_tooltip_2, sender.name), MsgBoxStyle.Information, "Fensavo - Attention")
            End If

        Catch ex As Exception
            Call logg("Errors occurred in ShowDynamic_tooltip, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Searches the list in order and stops at the first entry whose ControlName matches. A match
    ''' with blank or whitespace-only tooltip text, a missing name, and any error all return the
    ''' same fallback text from Tl(1626).
    ''' </summary>
    Public Function get_dynamic_tooltip(ByRef arlTooltip As ArrayList, strObject_name As String)
        Dim i As Integer = 0

        Try
            While i < arlTooltip.Count
                If arlTooltip(i).ControlName = strObject_name Then
                    If Trim(arlTooltip(i).tooltip) <> "" Then
                        Return arlTooltip(i).tooltip
                    Else
                        Return tlFensavo.Tl(1626)
                    End If
                End If
                i += 1
            End While
        Catch ex As Exception
            Call logg("Errors occurred in get_dynamic_tooltip, message : " & ex.Message)
        End Try

        Return tlFensavo.Tl(1626)

    End Function
#End Region

    ''' <summary>
    ''' Each tick only writes a log line; no garbage collection is triggered here.
    ''' </summary>
    Private Sub tmrGarbage_collector_Tick(sender As Object, e As EventArgs) Handles tmrGarbage_collector.Tick
        Try
            Call logg("Skipping [Attention] timerdirected garbage collection ... ")
        Catch
        End Try
    End Sub


End Class
