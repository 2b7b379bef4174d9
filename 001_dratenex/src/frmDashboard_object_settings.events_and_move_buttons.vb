' Turns the user's edits in a dashboard object's settings dialog into events that the hosting code
' handles. The save button checks strType, parses the text boxes that object type uses, and raises
' one matching save event, or shows a warning if any value fails to parse. Arrow buttons nudge the
' position and label spin edits by one on each click, and a timer keeps repeating the step while a
' button is held down. Changes to the spin edits, check boxes and font controls raise events only
' once position_loaded is set or while bolStartup is False, so filling the form does not echo
' values back to the host. The colour combo boxes are owner-drawn with a colour swatch beside each
' item's text.
Imports DevExpress.XtraEditors

Partial Public Class frmDashboard_object_settings
    Inherits XtraForm

    Public Delegate Sub save_layout_pressedEventHandler()
    ''' <summary>
    ''' The three ranges come in green, yellow, red order; number_of_decimals is a Double even
    ''' though it counts digits.
    ''' </summary>
    Public Delegate Sub save_gauge_layoutEventHandler(green_start As Double, green_end As Double, yellow_start As Double, yellow_end As Double, red_start As Double, red_end As Double,
                                   major_tick As Double, minor_tick As Double, min_value As Double, max_value As Double, number_of_decimals As Double)
    ''' <summary>
    ''' Ranges 1 to 3 come from the same text boxes the gauge uses for green, yellow and red; each
    ''' colour is a colour name string or "Automatic".
    ''' </summary>
    Public Delegate Sub save_gauge_counter_layoutEventHandler(range_1_start As Double, range_1_end As Double, range_1_color As String, range_2_start As Double, range_2_end As Double, range_2_color As String,
                                           range_3_start As Double, range_3_end As Double, range_3_color As String, range_4_start As Double, range_4_end As Double, range_4_color As String,
                                           default_color As String,
                                           min_value As Double, max_value As Double, number_of_decimals As Double)
    ''' <summary>
    ''' All four values are zero-based indexes: the save handler subtracts one from the one-based
    ''' column and row numbers the user types.
    ''' </summary>
    Public Delegate Sub save_excel_layoutEventHandler(column_from As Integer, column_to As Integer, row_from As Integer, row_to As Integer)
    Public Delegate Sub save_moving_text_layoutEventHandler(characters As Integer, strColor As String)
    ''' <summary>
    ''' splitter_position carries the value of seSpin_edit_1 rounded to an Integer.
    ''' </summary>
    Public Delegate Sub save_own_value_layoutEventHandler(range_1_start As Double, range_1_end As Double, range_1_color As String, range_2_start As Double, range_2_end As Double, range_2_color As String,
                                           range_3_start As Double, range_3_end As Double, range_3_color As String, range_4_start As Double, range_4_end As Double, range_4_color As String,
                                           default_color As String, splitter_position As Integer, min_value As Double, max_value As Double, number_of_decimals As Double)
    Public Delegate Sub chart_wizard_pressedEventHandler()
    Public Delegate Sub column_chosenEventHandler(column_name As String)
    Public Delegate Sub button_up_pressedEventHandler()
    Public Delegate Sub button_down_pressedEventHandler()
    Public Delegate Sub update_position_and_sizeEventHandler(xpos As Integer, ypos As Integer, width As Integer, height As Integer)
    Public Delegate Sub splitter_value_changedEventHandler(value As Integer)
    Public Delegate Sub checkbox_3_changedEventHandler(Checked As Boolean)
    Public Delegate Sub checkbox_2_changedEventHandler(Checked As Boolean)
    Public Delegate Sub checkbox_1_changedEventHandler(Checked As Boolean)
    Public Delegate Sub button_remove_object_pressedEventHandler()
    Public Delegate Sub combobox_1_changedEventHandler(obj As Object)
    Public Delegate Sub spin_edit_1_changedEventHandler(number As Double)
    Public Delegate Sub spin_edit_2_changedEventHandler(number As Double)
    ''' <summary>
    ''' Receives the label offsets from seLabel_pos_x and seLabel_pos_y whenever either changes
    ''' after position_loaded is set.
    ''' </summary>
    Public Delegate Sub update_label_posiotionEventHandler(xpos As Integer, ypos As Integer)
    Public Delegate Sub update_fontEventHandler(font As Font)


    ''' <summary>
    ''' Carries no arguments, so the receiver decides what moving the object up means.
    ''' </summary>
    Private Sub btnUp_Click(sender As Object, e As EventArgs) Handles btnUp.Click
        RaiseEvent button_up_pressed()
    End Sub

    Private Sub btnDown_Click(sender As Object, e As EventArgs) Handles btnDown.Click
        RaiseEvent button_down_pressed()
    End Sub

    ''' <summary>
    ''' One save button serves every object type: strType chooses which text boxes are parsed and
    ''' which event is raised. Each branch ends with Exit Sub, so exactly one event or one warning
    ''' comes from a click, except moving_text, where a failed parse does neither. The warning text
    ''' and caption are looked up through tlFensavo.Tl.
    ''' </summary>
    Private Sub btnSave_layout_Click(sender As Object, e As EventArgs) Handles btnSave_layout.Click
        Dim d_range_1_start As Double, d_range_1_end As Double, d_range_2_start As Double, d_range_2_end As Double, d_range_3_start As Double, d_range_3_end As Double,
            d_major_tick As Double, d_minor_tick As Double, d_min_value As Double, d_max_value As Double, d_number_of_decimals As Double

        ' The conditions use And rather than AndAlso, so every text_to_double call runs even after
        ' one fails; only the success of all of them leads to the event.
        If strType = "gauge" Or strType = "opc_gauge" Then
            If text_to_double(txtGauge_green_range_start.Text, d_range_1_start) = True And
                text_to_double(txtGauge_green_range_end.Text, d_range_1_end) = True And
                text_to_double(txtGauge_yellow_range_start.Text, d_range_2_start) = True And
                text_to_double(txtGauge_yellow_range_end.Text, d_range_2_end) = True And
                text_to_double(txtGauge_red_range_start.Text, d_range_3_start) = True And
                text_to_double(txtGauge_red_range_end.Text, d_range_3_end) = True And
                text_to_double(txtGauge_major_tickcount.Text, d_major_tick) = True And
                text_to_double(txtGauge_minor_tickcount.Text, d_minor_tick) = True And
                text_to_double(txtGauge_min_value.Text, d_min_value) = True And
                text_to_double(txtGauge_max_value.Text, d_max_value) = True And
                text_to_double(txtGauge_decimals_shown_value.Text, d_number_of_decimals) = True Then
                RaiseEvent save_gauge_layout(d_range_1_start, d_range_1_end, d_range_2_start, d_range_2_end, d_range_3_start, d_range_3_end,
                                             d_major_tick, d_minor_tick, d_min_value, d_max_value, d_number_of_decimals)
                Exit Sub
            Else
                MsgBox(tlFensavo.Tl(2059), MsgBoxStyle.Exclamation, tlFensavo.Tl(45))
                Exit Sub
            End If
        ElseIf strType = "counter" Or strType = "opc_counter" Then
            ' The counter reads no tick counts: d_major_tick and d_minor_tick are declared but not
            ' passed to save_gauge_counter_layout.
            Dim range_4_start As Double, range_4_end As Double
            If text_to_double(txtGauge_min_value.Text, d_min_value) = True And
                text_to_double(txtGauge_max_value.Text, d_max_value) = True And
                text_to_double(txtGauge_decimals_shown_value.Text, d_number_of_decimals) = True And
                text_to_double(txtGauge_green_range_start.Text, d_range_1_start) = True And
                text_to_double(txtGauge_green_range_end.Text, d_range_1_end) = True And
                text_to_double(txtGauge_yellow_range_start.Text, d_range_2_start) = True And
                text_to_double(txtGauge_yellow_range_end.Text, d_range_2_end) = True And
                text_to_double(txtGauge_red_range_start.Text, d_range_3_start) = True And
                text_to_double(txtGauge_red_range_end.Text, d_range_3_end) = True And
                text_to_double(txtRange_4_start.Text, range_4_start) = True And
                text_to_double(txtRange_4_end.Text, range_4_end) = True Then
                Dim range_1_color As String
                ' A combo box with no selection falls back to "Automatic", the same value the draw
                ' handler shows without a swatch. A selected item must be a TextToValue or the
                ' DirectCast throws.
                If cmbRange_1_color.SelectedIndex <> -1 Then
                    range_1_color = DirectCast(cmbRange_1_color.SelectedItem, TextToValue).value
                Else
                    range_1_color = "Automatic"
                End If
                Dim range_2_color As String
                If cmbRange_2_color.SelectedIndex <> -1 Then
                    range_2_color = DirectCast(cmbRange_2_color.SelectedItem, TextToValue).value
                Else
                    range_2_color = "Automatic"
                End If
                Dim range_3_color As String
                If cmbRange_3_color.SelectedIndex <> -1 Then
                    range_3_color = DirectCast(cmbRange_3_color.SelectedItem, TextToValue).value
                Else
                    range_3_color = "Automatic"
                End If
                Dim range_4_color As String
                If cmbRange_4_color.SelectedIndex <> -1 Then
                    range_4_color = DirectCast(cmbRange_4_color.SelectedItem, TextToValue).value
                Else
                    range_4_color = "Automatic"
                End If
                Dim default_color As String
                If cmbDefault_color.SelectedIndex <> -1 Then
                    default_color = DirectCast(cmbDefault_color.SelectedItem, TextToValue).value
                Else
                    default_color = "Automatic"
                End If

                RaiseEvent save_gauge_counter_layout(d_range_1_start, d_range_1_end, range_1_color, d_range_2_start, d_range_2_end, range_2_color,
                                                     d_range_3_start, d_range_3_end, range_3_color, range_4_start, range_4_end, range_4_color, default_color, d_min_value, d_max_value,
                                                     d_number_of_decimals)
                Exit Sub
            Else
                MsgBox(tlFensavo.Tl(2059), MsgBoxStyle.Exclamation, tlFensavo.Tl(45))
                Exit Sub
            End If
        ElseIf strType = "excel" Then
            ' These values are Doubles only because the parse helpers write Doubles; they are
            ' rounded with CInt after one is subtracted.
            Dim d_column_range_1_start As Double, d_column_range_1_end As Double, d_row_range_1_start As Double, d_row_range_1_end As Double
            ' Column boxes accept either a number or spreadsheet letters through
            ' letters_to_location; row boxes accept only numbers. Example: columns "B" to "D" and
            ' rows "1" to "10" give 2 and 4, then 1 and 3 after subtracting one, and rows 0 to 9.
            If letters_to_location(txtGauge_green_range_start.Text, d_column_range_1_start) = True And
                letters_to_location(txtGauge_green_range_end.Text, d_column_range_1_end) = True And
                text_to_double(txtGauge_yellow_range_start.Text, d_row_range_1_start) = True And
                text_to_double(txtGauge_yellow_range_end.Text, d_row_range_1_end) = True Then
                'start with zero
                RaiseEvent save_excel_layout(CInt(d_column_range_1_start - 1), CInt(d_column_range_1_end - 1), CInt(d_row_range_1_start - 1), CInt(d_row_range_1_end - 1))
                Exit Sub
            Else
                MsgBox(tlFensavo.Tl(2059), MsgBoxStyle.Exclamation, tlFensavo.Tl(45))
                Exit Sub
            End If
        ElseIf strType = "moving_text" Then 'characters
            ' The character count is an Integer passed to the Double ByRef parameter of
            ' text_to_double, so VB copies the result back through a conversion that rounds; "7.6"
            ' becomes 8.
            Dim number_of_characters As Integer
            Dim strText_color As String
            ' The colour is resolved before parsing, but it is only used if the character count
            ' parses.
            If cmbText_color.SelectedIndex <> -1 Then
                strText_color = DirectCast(cmbText_color.SelectedItem, TextToValue).value
            Else
                strText_color = "Automatic"
            End If
            ' The decimals text box is reused here as the character count. If it does not parse,
            ' nothing is raised and no warning is shown.
            If text_to_double(txtGauge_decimals_shown_value.Text, number_of_characters) = True Then
                RaiseEvent save_moving_text_layout(number_of_characters, strText_color)
                Exit Sub
            End If
        ElseIf strType = "multiobject" Then
            ' The decimals box is not parsed for multiobject, so d_number_of_decimals is still the
            ' local's default of 0 when save_gauge_layout is raised.
            If text_to_double(txtGauge_green_range_start.Text, d_range_1_start) = True And
                text_to_double(txtGauge_green_range_end.Text, d_range_1_end) = True And
                text_to_double(txtGauge_yellow_range_start.Text, d_range_2_start) = True And
                text_to_double(txtGauge_yellow_range_end.Text, d_range_2_end) = True And
                text_to_double(txtGauge_red_range_start.Text, d_range_3_start) = True And
                text_to_double(txtGauge_red_range_end.Text, d_range_3_end) = True And
                text_to_double(txtGauge_major_tickcount.Text, d_major_tick) = True And
                text_to_double(txtGauge_minor_tickcount.Text, d_minor_tick) = True And
                text_to_double(txtGauge_min_value.Text, d_min_value) = True And
                text_to_double(txtGauge_max_value.Text, d_max_value) = True Then

                'multiobject
                RaiseEvent save_gauge_layout(d_range_1_start, d_range_1_end, d_range_2_start, d_range_2_end, d_range_3_start, d_range_3_end,
                                             d_major_tick, d_minor_tick, d_min_value, d_max_value, d_number_of_decimals)
                Exit Sub
            Else
                MsgBox(tlFensavo.Tl(2059), MsgBoxStyle.Exclamation, tlFensavo.Tl(45))
                Exit Sub
            End If
        ElseIf strType = "own_value" Then
            ' Ranges 1 to 4 are parsed; min and max are not read in this branch, so d_min_value
            ' and d_max_value reach the event as 0.
            Dim d_range_4_start As Double = 0, d_range_4_end As Double = 0

            ' Decimals are checked first, but because And evaluates every operand, order does not
            ' change which boxes are parsed.
            If text_to_double(txtGauge_decimals_shown_value.Text, d_number_of_decimals) = True And
                text_to_double(txtGauge_green_range_start.Text, d_range_1_start) = True And
                text_to_double(txtGauge_green_range_end.Text, d_range_1_end) = True And
                text_to_double(txtGauge_yellow_range_start.Text, d_range_2_start) = True And
                text_to_double(txtGauge_yellow_range_end.Text, d_range_2_end) = True And
                text_to_double(txtGauge_red_range_start.Text, d_range_3_start) = True And
                text_to_double(txtGauge_red_range_end.Text, d_range_3_end) = True And
                text_to_double(txtRange_4_start.Text, d_range_4_start) = True And
                text_to_double(txtRange_4_end.Text, d_range_4_end) = True Then

                Dim strRange_1_color As String
                If cmbRange_1_color.SelectedIndex <> -1 Then
                    strRange_1_color = DirectCast(cmbRange_1_color.SelectedItem, TextToValue).value
                Else
                    strRange_1_color = "Automatic"
                End If
                Dim strRange_2_color As String
                If cmbRange_2_color.SelectedIndex <> -1 Then
                    strRange_2_color = DirectCast(cmbRange_2_color.SelectedItem, TextToValue).value
                Else
                    strRange_2_color = "Automatic"
                End If
                Dim strRange_3_color As String
                If cmbRange_3_color.SelectedIndex <> -1 Then
                    strRange_3_color = DirectCast(cmbRange_3_color.SelectedItem, TextToValue).value
                Else
                    strRange_3_color = "Automatic"
                End If
                Dim strRange_4_color As String
                If cmbRange_4_color.SelectedIndex <> -1 Then
                    strRange_4_color = DirectCast(cmbRange_4_color.SelectedItem, TextToValue).value
                Else
                    strRange_4_color = "Automatic"
                End If
                Dim strDefault_color As String
                If cmbDefault_color.SelectedIndex <> -1 Then
                    strDefault_color = DirectCast(cmbDefault_color.SelectedItem, TextToValue).value
                Else
                    strDefault_color = "Automatic"
                End If
                ' Convert.ToInt32 rounds the spin edit's Decimal value to the nearest even integer
                ' on a tie, so 2.5 becomes 2.
                RaiseEvent save_own_value_layout(d_range_1_start, d_range_1_end, strRange_1_color, d_range_2_start, d_range_2_end, strRange_2_color,
                    d_range_3_start, d_range_3_end, strRange_3_color, d_range_4_start, d_range_4_end, strRange_4_color, strDefault_color,
                    Convert.ToInt32(seSpin_edit_1.Value), d_min_value, d_max_value, d_number_of_decimals)
                Exit Sub
            Else
                MsgBox(tlFensavo.Tl(2059), MsgBoxStyle.Exclamation, tlFensavo.Tl(45))
                Exit Sub
            End If
        Else
            ' Object types without a branch of their own get a parameterless notification and must
            ' read their settings some other way.
            RaiseEvent save_layout_pressed()
        End If
    End Sub

    Private Function text_to_double(text As String, ByRef result As Double) As Boolean
        Dim bolReturn As Boolean = False
        Try
            text = text.Replace(".", ",")
            If IsNumeric(text) Then
                result = Convert.ToDouble(text)
                bolReturn = True
            End If
        Catch ex As Exception
            logg("Error in frmDashboard_object_settings - text_to_double, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        Return bolReturn
    End Function

    ''' <summary>
    ''' Converts either a plain number or a column label made of letters into a one-based column
    ''' number, adding the letter value onto result. Callers pass locals that start at 0. An empty
    ''' string returns False at once, without logging.
    ''' </summary>
    Private Function letters_to_location(text As String, ByRef result As Double) As Boolean
        Dim bolReturn As Boolean = False
        Try
            If text = "" Then
                Return False
            End If
            If IsNumeric(text) = True Then
                result = Convert.ToDouble(text)
                bolReturn = True
            Else
                Try
                    Dim i As Integer
                    ' n is read before ToUpper, which keeps the same length for letter labels.
                    Dim n As Integer = text.Length
                    text = text.ToUpper
                    ' Works as base 26 with A=1 to Z=26, so the leftmost letter gets the highest
                    ' power. Example "AB": A gives 1×26^1 = 26 and B gives 2×26^0 = 2, so the
                    ' total is 28. "c" is uppercased to "C" and gives 3.
                    For i = 1 To n
                        ' (Asc("Z") + 1 − Asc("A")) is 26, the base; ^ yields a Double, so result
                        ' stays a Double throughout.
                        result = result + (Asc(Mid(text, i, 1)) - Asc(Mid("A", 1, 1)) + 1) * (Asc(Mid("Z", 1, 1)) + 1 - Asc(Mid("A", 1, 1))) ^ (n - i)
                    Next
                    ' Errors from the inner loop are swallowed without logging, and the function
                    ' then returns False because bolReturn is still False.
                    bolReturn = True
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception
            logg("Error in frmDashboard_object_settings - text_to_double, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        Return bolReturn
    End Function

    Private Sub btnChart_wizard_Click(sender As Object, e As EventArgs) Handles btnChart_wizard.Click
        RaiseEvent chart_wizard_pressed()
    End Sub

    ''' <summary>
    ''' One handler draws items for all six colour combo boxes. Each item must be a TextToValue
    ''' whose value is a colour name for Color.FromName and whose text is the label shown. Setting
    ''' e.Handled stops the default drawing, even when e.Index is -1 and nothing is drawn.
    ''' </summary>
    Private Sub cmbText_color_DrawItem(sender As Object, e As ListBoxDrawItemEventArgs) Handles cmbText_color.DrawItem, cmbRange_1_color.DrawItem, cmbRange_2_color.DrawItem, cmbRange_3_color.DrawItem,
         cmbRange_4_color.DrawItem, cmbDefault_color.DrawItem
        ' offset is the swatch width in pixels; the item text starts 20 pixels past the swatch, at
        ' Bounds.X + 38.
        Dim myFont1 As Font, ffSansSerif As FontFamily, strColor As String = "", size As Single = 10, offset As Integer = 18
        ffSansSerif = FontFamily.GenericSansSerif
        Dim oCombo As ComboBoxEdit = DirectCast(sender, ComboBoxEdit)
        If e.Index <> -1 AndAlso Not oCombo.Properties.Items.Item(e.Index) Is Nothing Then
            strColor = DirectCast(oCombo.Properties.Items.Item(e.Index), TextToValue).value
            myFont1 = New Font(ffSansSerif, size, FontStyle.Regular)
            ' "Automatic" items get no swatch but keep the same text indent, so labels line up.
            If strColor <> "Automatic" Then
                Dim rect As New Rectangle()
                rect.X = e.Bounds.X + 2
                rect.Y = e.Bounds.Y + 2
                rect.Width = offset
                ' The swatch is inset 2 pixels from the top and shortened by 5, leaving a small
                ' margin inside the item.
                rect.Height = e.Bounds.Height - 5
                Using swatchBrush As New SolidBrush(Color.FromName(strColor))
                    e.Graphics.FillRectangle(swatchBrush, rect)
                End Using
            End If

            e.Graphics.DrawString(DirectCast(oCombo.Properties.Items.Item(e.Index), TextToValue).text, myFont1, Brushes.Black,
                                  CSng(e.Bounds.X + offset + 20), CSng(e.Bounds.Y))
            ' The font is created for each item drawn, so it is disposed here to avoid holding one
            ' GDI font per paint.
            myFont1.Dispose()
        End If
        e.Handled = True
    End Sub

    ''' <summary>
    ''' The spin edits are assigned before position_loaded is set. On the first load, the four
    ''' EditValueChanged calls therefore see the flag still False and do not raise
    ''' update_position_and_size back to the caller. Once the flag is True, label position changes
    ''' also start raising events.
    ''' </summary>
    Public Sub load_location_and_size(posx As Integer, posy As Integer, width As Integer, height As Integer)
        sePosx.Value = posx
        sePosy.Value = posy
        seWidth.Value = width
        seHeight.Value = height
        position_loaded = True
    End Sub

    ''' <summary>
    ''' One handler covers all four spin edits and always sends the full set of position and size
    ''' values. Each Decimal Value converts implicitly to the Integer parameters.
    ''' </summary>
    Private Sub sePosx_EditValueChanged(sender As Object, e As EventArgs) Handles sePosx.EditValueChanged, sePosy.EditValueChanged, seWidth.EditValueChanged, seHeight.EditValueChanged
        If position_loaded = True Then
            RaiseEvent update_position_and_size(sePosx.Value, sePosy.Value, seWidth.Value, seHeight.Value)
        End If
    End Sub

    ''' <summary>
    ''' MouseDown starts the repeat timer; Click still fires after release, so a quick press moves
    ''' one step through the click handler, and a longer hold adds one step per timer tick.
    ''' </summary>
    Private Sub btnMove_up_mousedown(sender As Object, e As EventArgs) Handles btnMove_up.MouseDown
        timArrow_buttons.Enabled = True
        bolUp = True
    End Sub

    ''' <summary>
    ''' All four buttons share the timer, so releasing any of them stops it even if another
    ''' direction flag is still True.
    ''' </summary>
    Private Sub btnMove_up_mouseup(sender As Object, e As EventArgs) Handles btnMove_up.MouseUp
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
    ''' Lower Y is higher on screen. Each change fires sePosx_EditValueChanged, which forwards the
    ''' new position once position_loaded is True.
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
    ''' The flags are checked independently, so several can apply in one tick; up and down together
    ''' cancel out.
    ''' </summary>
    Private Sub timArrow_buttons_Tick(sender As Object, e As EventArgs) Handles timArrow_buttons.Tick
        If bolUp = True Then
            sePosy.Value -= 1
        End If
        If bolDown = True Then
            sePosy.Value += 1
        End If
        If bolLeft = True Then
            sePosx.Value -= 1
        End If
        If bolRight = True Then
            sePosx.Value += 1
        End If
    End Sub

    ''' <summary>
    ''' bolStartup suppresses the event while the form is being filled, so only user edits reach
    ''' splitter_value_changed.
    ''' </summary>
    Private Sub seSplitter_position_EditValueChanged(sender As Object, e As EventArgs) Handles seSplitter_position.EditValueChanged
        If bolStartup = False Then
            RaiseEvent splitter_value_changed(seSplitter_position.Value)
        End If
    End Sub

    ''' <summary>
    ''' The event handlers run before Close, so receivers can still read the form's state while
    ''' removing the object.
    ''' </summary>
    Private Sub btnRemove_object_Click(sender As Object, e As EventArgs) Handles btnRemove_object.Click
        RaiseEvent button_remove_object_pressed()
        Me.Close()
    End Sub

    ''' <summary>
    ''' For split_text, boxes 2 and 3 act as a pair where exactly one is checked. Setting the
    ''' partner fires its handler, which tries to set this box to the value it already has.
    ''' CheckedChanged does not fire for an unchanged value, so the recursion stops after one step.
    ''' </summary>
    Private Sub ceCheckbox_3_CheckedChanged(sender As Object, e As EventArgs) Handles ceCheckbox_3.CheckedChanged
        If strType = "split_text" Then
            If ceCheckbox_3.Checked = True Then
                ceCheckbox_2.Checked = False
            Else
                ceCheckbox_2.Checked = True
            End If
        End If
        ' Because the partner's handler finishes first, a user click on box 3 raises
        ' checkbox_2_changed before checkbox_3_changed.
        If bolStartup = False Then
            RaiseEvent checkbox_3_changed(ceCheckbox_3.Checked)
        End If
    End Sub

    Private Sub ceCheckbox_2_CheckedChanged(sender As Object, e As EventArgs) Handles ceCheckbox_2.CheckedChanged
        If strType = "split_text" Then
            If ceCheckbox_2.Checked = True Then
                ceCheckbox_3.Checked = False
            Else
                ceCheckbox_3.Checked = True
            End If
        End If
        If bolStartup = False Then
            RaiseEvent checkbox_2_changed(ceCheckbox_2.Checked)
        End If
    End Sub

    ''' <summary>
    ''' Checkbox 1 is a master switch: for split_text it enables the pair 2 and 3, and for
    ''' multiobject it enables every label position and font control. The controls are only enabled
    ''' or disabled; their values are not reset.
    ''' </summary>
    Private Sub ceCheckbox_1_CheckedChanged(sender As Object, e As EventArgs) Handles ceCheckbox_1.CheckedChanged
        If strType = "split_text" Then
            If ceCheckbox_1.Checked = True Then
                ceCheckbox_2.Enabled = True
                ceCheckbox_3.Enabled = True
            Else
                ceCheckbox_2.Enabled = False
                ceCheckbox_3.Enabled = False
            End If
        ElseIf strType = "multiobject" Then
            btnLabel_down.Enabled = ceCheckbox_1.Checked
            btnLabel_up.Enabled = ceCheckbox_1.Checked
            btnLabel_left.Enabled = ceCheckbox_1.Checked
            btnLabel_right.Enabled = ceCheckbox_1.Checked
            seLabel_pos_x.Enabled = ceCheckbox_1.Checked
            seLabel_pos_y.Enabled = ceCheckbox_1.Checked
            feFont.Enabled = ceCheckbox_1.Checked
            seSize.Enabled = ceCheckbox_1.Checked
        End If
        If bolStartup = False Then
            RaiseEvent checkbox_1_changed(ceCheckbox_1.Checked)
        End If
    End Sub

    ''' <summary>
    ''' Only split_text forwards this selection, passing the raw selected item, which is Nothing
    ''' when nothing is selected.
    ''' </summary>
    Private Sub cmbDefault_color_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbDefault_color.SelectedIndexChanged
        If strType = "split_text" Then
            RaiseEvent combobox_1_changed(cmbDefault_color.SelectedItem)
        End If
    End Sub

    ''' <summary>
    ''' The spin edit's Decimal value is widened to Double before being sent.
    ''' </summary>
    Private Sub seSpin_edit_1_EditValueChanged(sender As Object, e As EventArgs) Handles seSpin_edit_1.EditValueChanged
        If bolStartup = False Then
            RaiseEvent spin_edit_1_changed(Convert.ToDouble(seSpin_edit_1.Value))
        End If
    End Sub

    Private Sub seSpin_edit_2_EditValueChanged(sender As Object, e As EventArgs) Handles seSpin_edit_2.EditValueChanged
        If bolStartup = False Then
            RaiseEvent spin_edit_2_changed(Convert.ToDouble(seSpin_edit_2.Value))
        End If
    End Sub

    ''' <summary>
    ''' The label arrow buttons mirror the object arrow buttons, but use their own timer and flags
    ''' so the two sets do not interfere.
    ''' </summary>
    Private Sub btnLabel_Move_up_mousedown(sender As Object, e As EventArgs) Handles btnLabel_up.MouseDown
        timLabel_arrow_buttons.Enabled = True
        bolLabel_up = True
    End Sub

    Private Sub btnLabel_Move_up_mouseup(sender As Object, e As EventArgs) Handles btnLabel_up.MouseUp
        timLabel_arrow_buttons.Enabled = False
        bolLabel_up = False
    End Sub

    Private Sub btnLabel_Move_left_mousedown(sender As Object, e As EventArgs) Handles btnLabel_left.MouseDown
        timLabel_arrow_buttons.Enabled = True
        bolLabel_left = True
    End Sub

    ''' <summary>
    ''' Releasing the left label button stops the shared label timer, as any label button release
    ''' does.
    ''' </summary>
    Private Sub btnMove_Label_mouseup(sender As Object, e As EventArgs) Handles btnLabel_left.MouseUp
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
    ''' Each step changes a label spin edit, which raises update_label_posiotion through
    ''' label_position_EditValueChanged.
    ''' </summary>
    Private Sub btnLabel_up_click(sender As Object, e As EventArgs) Handles btnLabel_up.Click
        seLabel_pos_y.Value -= 1
    End Sub

    Private Sub btnLabel_left_click(sender As Object, e As EventArgs) Handles btnLabel_left.Click
        seLabel_pos_x.Value -= 1
    End Sub

    Private Sub btnLabel_down_click(sender As Object, e As EventArgs) Handles btnLabel_down.Click
        seLabel_pos_y.Value += 1
    End Sub

    Private Sub btnLabel_right_click(sender As Object, e As EventArgs) Handles btnLabel_right.Click
        seLabel_pos_x.Value += 1
    End Sub

    ''' <summary>
    ''' As with the object timer, opposite flags cancel out within a tick.
    ''' </summary>
    Private Sub timLabel_arrow_buttons_Tick(sender As Object, e As EventArgs) Handles timLabel_arrow_buttons.Tick
        If bolLabel_up = True Then
            seLabel_pos_y.Value -= 1
        End If
        If bolLabel_down = True Then
            seLabel_pos_y.Value += 1
        End If
        If bolLabel_left = True Then
            seLabel_pos_x.Value -= 1
        End If
        If bolLabel_right = True Then
            seLabel_pos_x.Value += 1
        End If
    End Sub

    ''' <summary>
    ''' This handler is gated by position_loaded rather than bolStartup, so label offsets start
    ''' flowing only after load_location_and_size has run.
    ''' </summary>
    Private Sub label_position_EditValueChanged(sender As Object, e As EventArgs) Handles seLabel_pos_x.EditValueChanged, seLabel_pos_y.EditValueChanged
        If position_loaded = True Then
            RaiseEvent update_label_posiotion(seLabel_pos_x.Value, seLabel_pos_y.Value)
        End If
    End Sub

    ''' <summary>
    ''' The font is rebuilt from the font edit's text and the size spin edit on either change. An
    ''' invalid size such as 0 makes the Font constructor throw, which is logged, and no event is
    ''' raised.
    ''' </summary>
    Private Sub feFont_SelectedIndexChanged(sender As Object, e As EventArgs) Handles feFont.SelectedIndexChanged, seSize.EditValueChanged
        Try
            Dim my_font As Font
            ' The font is built even during startup, but it is only handed to update_font when
            ' bolStartup is False.
            my_font = New Font(feFont.Text, Convert.ToSingle(seSize.Value))
            If bolStartup = False Then
                RaiseEvent update_font(my_font)
            End If
        Catch ex As Exception
            logg("Error in frmDashboard_object_settings - feFont_SelectedIndexChanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

End Class
