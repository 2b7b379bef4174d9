Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Partial Public Class frmAttention
    Inherits System.Windows.Forms.Form

#Region "Dynamic control draw"
    ''' <summary>
    ''' ds.Tables(0) must carry at least symbol_type, x_pos, y_pos, x_size, y_size, font_size,
    ''' machine_id and tooltip, plus per-type columns such as show_description, object_description,
    ''' machine_description, color_shown, status, current_stop_reason, calendar_stop_time_duration,
    ''' external_object_type and machine_priority. tabPage_to_use is only read for its Name: any
    ''' name other than tabpDynamic1's is handled as page 2, so a wrong page silently draws into the
    ''' second set of lists.
    ''' </summary>
    Public Sub draw_dynamic_controls(ByRef ds As DataSet, tabPage_to_use As TabPage)
        ' Zero-based row index, also used as the suffix of every generated control name. Names are
        ' therefore unique within one call for one page, e.g. row 4 on page 1 gives
        ' "txtControl_machine_1_4" for types 3 to 11.
        Dim intC As Integer = 0
        ' Receives the machine status DataSet for symbol type 2 and is overwritten for each such
        ' row; only its first table's first row is read.
        Dim ds1 As New DataSet
        ' Holds the color word for the current row, either from a web-service call (type 1) or
        ' from the row's color_shown column (types 3, 4, 6, 7, 8, 11), and is compared
        ' case-sensitively against "Red", "Yellow" and "Green".
        Dim stmp As String = ""
        ' Receives the row's status column with DBNull mapped to an empty string; only the value
        ' "S" allows the stop reason to be appended to a symbol's text.
        Dim str_status_2 As String

        ' One Try around the whole loop: the first exception stops all remaining rows from being
        ' drawn, but the refresh, ResumeLayout and drawn flag after End Try still run because they
        ' sit outside it.
        Try
            ' Stänger av layout delarna
            If tabPage_to_use.Name = "tabpDynamic1" Then
                ' Paired with the ResumeLayout after the Try, which uses the same literal-name
                ' test, so the same page is suspended and resumed; the per-row code instead
                ' compares with tabpDynamic1.Name or reads intDynamic.
                tabpDynamic1.SuspendLayout()
            Else
                tabpDynamic2.SuspendLayout()
            End If

            ' An empty table draws nothing, yet the method still refreshes the page, processes
            ' pending messages and sets bolDynamic_controls_drawn.
            While intC < ds.Tables(0).Rows.Count
                If bolDebug_info_active = True Then
                    ' Debug-only progress in the window caption; intC is zero-based, so for 10
                    ' rows the caption runs from "Drawing item 0 of 10" to "Drawing item 9 of 10".
                    Me.Text = "Drawing item " & intC & " of " & ds.Tables(0).Rows.Count.ToString
                End If
                ' The value is trimmed and matched as a string, so "3 " behaves like "3"; an
                ' unknown value matches no Case, draws nothing and the loop simply moves to the
                ' next row.
                Select Case Trim(ds.Tables(0).Rows(intC).Item("symbol_type"))
                    Case "1"
                        ' Type 1 is a single bold multiline text box holding the machine id,
                        ' placed on the form itself rather than on a tab page, at the unscaled
                        ' x_pos/y_pos and x_size/y_size from the row.
                        Dim TextBox1 = New TextBox
                        Dim controlTooltip As New ToolTip
                        ' Adding to Me.Controls puts the box on the form's own surface; its
                        ' coordinates are therefore relative to the form, not to either tab page.
                        Me.Controls.Add(TextBox1)
                        If tabPage_to_use.Name = tabpDynamic1.Name Then
                            ' Registration in the page's list is the only tie between this box and
                            ' the chosen page, since the control itself lives on the form.
                            arlDynamic_controls_1.Add(TextBox1)
                        Else
                            arlDynamic_controls_2.Add(TextBox1)

                        End If

                        TextBox1.Multiline = True

                        ' Column values are converted implicitly to Integer, so sizes and
                        ' positions must be numeric in the row; a non-numeric value throws and
                        ' ends drawing through the outer Catch.
                        TextBox1.Width = ds.Tables(0).Rows(intC).Item("x_size")
                        TextBox1.Height = ds.Tables(0).Rows(intC).Item("y_size")

                        TextBox1.Location = New Point(ds.Tables(0).Rows(intC).Item("x_pos"), ds.Tables(0).Rows(intC).Item("y_pos"))

                        ' Bold font at the row's font_size in the text box's default family; a
                        ' font_size of zero or less makes the Font constructor throw, which ends
                        ' the loop.
                        Dim tmpFont = New Font(TextBox1.Font.FontFamily, ds.Tables(0).Rows(intC).Item("font_size"), FontStyle.Bold)
                        TextBox1.Font = New Font(TextBox1.Font.FontFamily, ds.Tables(0).Rows(intC).Item("font_size"), FontStyle.Bold)
                        TextBox1.Font = tmpFont
                        TextBox1.TextAlign = HorizontalAlignment.Center
                        TextBox1.Text = ds.Tables(0).Rows(intC).Item("machine_id")
                        ' Names for type 1 use only intC, so a type 1 box on page 1 and one on
                        ' page 2 at the same row index get the same name.
                        TextBox1.Name = "txtDynamic_text_box_" & intC

                        ' InitialDelay 0 shows the balloon as soon as the pointer rests on the
                        ' box, and AutoPopDelay of Short.MaxValue keeps it up for 32767 ms, about
                        ' 33 seconds.
                        controlTooltip.InitialDelay = 0
                        controlTooltip.ToolTipIcon = ToolTipIcon.Info
                        controlTooltip.ToolTipTitle = "Maskininformation"
                        controlTooltip.IsBalloon = True
                        controlTooltip.AutoPopDelay = Short.MaxValue

                        controlTooltip.UseAnimation = True

                        ' The row's own tooltip text wins when it is non-blank after trimming,
                        ' with DBNull treated as blank; otherwise the text comes from get_tool_tip
                        ' with mode 1 for this machine id.
                        If Trim(IIf(IsDBNull(ds.Tables(0).Rows(intC).Item("tooltip")), "", ds.Tables(0).Rows(intC).Item("tooltip"))) <> "" Then
                            controlTooltip.SetToolTip(TextBox1, IIf(IsDBNull(ds.Tables(0).Rows(intC).Item("tooltip")), "", ds.Tables(0).Rows(intC).Item("tooltip")))
                        Else
                            controlTooltip.SetToolTip(TextBox1, get_tool_tip(1, ds.Tables(0).Rows(intC).Item("machine_id")))
                        End If

                        ' The web service returns a traffic-light word for the machine. Only exact
                        ' "Yellow" and "Green" give fixed colors; "Red" and any other reply,
                        ' including an empty one, take the machine's current stop-reason color as
                        ' mapped by choose_chart_color.
                        stmp = objws.attention_get_control_backcolor_stopreason_red_yellow_green(StrCompany_id, StrCompany_key, ds.Tables(0).Rows(intC).Item("machine_id"))

                        Select Case stmp
                            Case "Red"
                                TextBox1.BackColor = choose_chart_color(objws.attention_get_current_stop_reason_color(StrCompany_id, StrCompany_key, ds.Tables(0).Rows(intC).Item("machine_id")))
                            Case "Yellow"
                                TextBox1.BackColor = Color.Yellow
                            Case "Green"
                                TextBox1.BackColor = Color.Green
                            Case Else
                                TextBox1.BackColor = choose_chart_color(objws.attention_get_current_stop_reason_color(StrCompany_id, StrCompany_key, ds.Tables(0).Rows(intC).Item("machine_id")))
                        End Select


                        ' Viktigt################
                        If TextBox1.BackColor = Color.Black Or TextBox1.BackColor = Color.Green Or TextBox1.BackColor = Color.Blue Then
                            ' White text on the three dark backgrounds keeps the label readable.
                            ' Color equality in .NET also compares the known-color identity, so
                            ' only backgrounds that are exactly Color.Black, Color.Green or
                            ' Color.Blue match, not other colors with the same ARGB value.
                            TextBox1.ForeColor = Color.White

                        End If

                    ' Type 2 draws three text boxes: the machine id box at full size, with a
                    ' status box and an info box side by side below it. Each lower box is half the
                    ' width and a third of the height, e.g. x_size 200 and y_size 90 give two 100
                    ' by 30 boxes at (x, y+90) and (x+100, y+90).
                    Case "2" ' Textboxmetoden
                        ' With "As New" on a multi-variable Dim, Visual Basic creates a separate
                        ' TextBox instance for each of the three names.
                        Dim txtControl_machine, txtControl_status, txtControl_info As New TextBox
                        Dim controlTooltip As New ToolTip

                        ' These names carry only intC, so they are unique per row within this call
                        ' but not across the two pages.
                        txtControl_machine.Name = "txtControl_machine_" & intC
                        txtControl_status.Name = "txtControl_status_" & intC
                        txtControl_info.Name = "txtControl_info_" & intC
                        ' Like type 1, all three boxes are placed on the form itself, so their
                        ' coordinates are form-relative.
                        Me.Controls.Add(txtControl_machine)
                        Me.Controls.Add(txtControl_status)
                        Me.Controls.Add(txtControl_info)
                        If tabPage_to_use.Name = tabpDynamic1.Name Then
                            arlDynamic_controls_1.Add(txtControl_machine)
                            arlDynamic_controls_1.Add(txtControl_status)
                            arlDynamic_controls_1.Add(txtControl_info)
                        Else
                            arlDynamic_controls_2.Add(txtControl_machine)
                            arlDynamic_controls_2.Add(txtControl_status)
                            arlDynamic_controls_2.Add(txtControl_info)
                        End If
                        ' Only the machine box takes the row's size directly; the two lower boxes
                        ' derive theirs from it below, so the machine box must be sized first.
                        txtControl_machine.Width = ds.Tables(0).Rows(intC).Item("x_size")
                        txtControl_machine.Height = ds.Tables(0).Rows(intC).Item("y_size")

                        txtControl_machine.Location = New Point(ds.Tables(0).Rows(intC).Item("x_pos"), ds.Tables(0).Rows(intC).Item("y_pos"))
                        txtControl_machine.Text = ds.Tables(0).Rows(intC).Item("machine_id")
                        txtControl_machine.Font = New Font(txtControl_machine.Font.FontFamily, ds.Tables(0).Rows(intC).Item("font_size"), FontStyle.Bold)

                        txtControl_machine.TextAlign = HorizontalAlignment.Center

                        ' The division yields a Double that is converted back to Integer with
                        ' banker's rounding, e.g. a width of 201 gives 100.5 and then 100, and 202
                        ' gives 101.
                        txtControl_status.Width = txtControl_machine.Width / 2
                        txtControl_status.Height = txtControl_machine.Height / 3
                        ' The status box starts at the row's x_pos directly under the machine box,
                        ' because its y adds the machine box's already assigned height.
                        txtControl_status.Location = New Point(ds.Tables(0).Rows(intC).Item("x_pos"), ds.Tables(0).Rows(intC).Item("y_pos") + txtControl_machine.Height)
                        ' Five points smaller and regular weight, so font_size must be above 5: at
                        ' exactly 5 the size becomes 0, the Font constructor throws and drawing
                        ' stops at this row.
                        txtControl_status.Font = New Font(txtControl_status.Font.FontFamily, ds.Tables(0).Rows(intC).Item("font_size") - 5, FontStyle.Regular)
                        ' Only the first row of the first table of the status reply is read; an
                        ' empty reply table throws on Rows(0) and ends the loop through the outer
                        ' Catch.
                        ds1 = objws.fensavo_get_machine_status_3_0_S(StrCompany_id, StrCompany_key, ds.Tables(0).Rows(intC).Item("machine_id"))
                        ' Status "R" shows green. Any other status with a blank stop reason shows
                        ' plain red, and otherwise the stop reason's own color from the web
                        ' service is used.
                        If ds1.Tables(0).Rows(0).Item("status") = "R" Then
                            txtControl_status.BackColor = Color.Green
                        Else

                            If Trim(ds1.Tables(0).Rows(0).Item("current_stop_reason")) = "" Then
                                txtControl_status.BackColor = Color.Red

                            Else
                                txtControl_status.BackColor = choose_chart_color(objws.attention_get_current_stop_reason_color(StrCompany_id, StrCompany_key, ds.Tables(0).Rows(intC).Item("machine_id")))
                            End If
                        End If

                        txtControl_info.Width = txtControl_machine.Width / 2
                        txtControl_info.Height = txtControl_machine.Height / 3
                        ' Placed to the right of the status box: x_pos plus half the machine
                        ' width, on the same row below the machine box.
                        txtControl_info.Location = New Point(ds.Tables(0).Rows(intC).Item("x_pos") + txtControl_machine.Width / 2, ds.Tables(0).Rows(intC).Item("y_pos") + txtControl_machine.Height)
                        Dim tmpFont = New Font(txtControl_info.Font.FontFamily, ds.Tables(0).Rows(intC).Item("font_size") - 5, FontStyle.Regular)

                        txtControl_info.Font = tmpFont

                        ' Shows the formatted order-finished time from the status reply; a DBNull
                        ' leaves the info box empty instead of failing in attention_date_format.
                        If Not IsDBNull(ds1.Tables(0).Rows(0).Item("order_finished")) Then
                            txtControl_info.Text = attention_date_format(ds1.Tables(0).Rows(0).Item("order_finished"))
                        Else
                            txtControl_info.Text = ""
                        End If


                        ' Unlike type 1, this tooltip is a plain rectangle that stays 9999 ms,
                        ' about 10 seconds. Only the row's own tooltip text is used, with no
                        ' get_tool_tip fallback, and it is attached only to the machine box.
                        controlTooltip.InitialDelay = 0
                        controlTooltip.ToolTipIcon = ToolTipIcon.Info
                        controlTooltip.IsBalloon = False
                        controlTooltip.AutoPopDelay = 9999
                        controlTooltip.SetToolTip(txtControl_machine, IIf(IsDBNull(ds.Tables(0).Rows(intC).Item("tooltip")), "", ds.Tables(0).Rows(intC).Item("tooltip")))
                        ' Viktigt################
                        If txtControl_machine.BackColor = Color.Black Or txtControl_machine.BackColor = Color.Green Or txtControl_machine.BackColor = Color.Blue Then
                            txtControl_machine.ForeColor = Color.White

                        End If
                    ' Type 3 draws one bold multiline text box with scaled geometry. It also
                    ' registers a ToolTip and an Attention_tooltip record, appends the stop reason
                    ' when the machine is stopped, and finally reparents the box onto the tab
                    ' page.
                    Case "3"
                        'new way, with dynamic slides
                        get_recalc_factor(AlAttention(intSlide))

                        ' Although named like a label, this is a TextBox; the Attention_tooltip
                        ' record created later refers to it only through its Name.
                        Dim LblControl1 As New TextBox
                        Dim controlTooltip As New ToolTip
                        Dim str_info_1 As String
                        Dim str_display_text As String = ""

                        ' Scaled position, e.g. x_pos 100 with Recalc_factor_width 1.5 gives 150,
                        ' and y_pos 40 with Recalc_factor_height 0.8 gives 32. The Double products
                        ' are rounded to Integer when the Point is built, and the Point is kept
                        ' boxed in an Object until assigned to Location.
                        Dim pos As Object = New Point(ds.Tables(0).Rows(intC).Item("x_pos") * AlAttention(intSlide).Recalc_factor_width, ds.Tables(0).Rows(intC).Item("y_pos") * AlAttention(intSlide).Recalc_factor_height)


                        ' The font is created before any parent is set, so it uses the default
                        ' family of a new TextBox; font_size of zero or less throws here.
                        Dim tmpFont = New Font(LblControl1.Font.FontFamily, ds.Tables(0).Rows(intC).Item("font_size"), FontStyle.Bold)

                        ' The name includes intDynamic as well as intC, e.g.
                        ' "txtControl_machine_2_7", so symbols of the two pages never share a
                        ' name; this name is the key that links the box to its Attention_tooltip
                        ' record.
                        LblControl1.Name = "txtControl_machine_" & intDynamic & "_" & intC


                        ' Types 3, 5, 6, 7, 8 and 11 choose the page by intDynamic, not by
                        ' tabPage_to_use, so both must refer to the same page for the lists and
                        ' the layout suspension to match.
                        If intDynamic = 1 Then
                            arlDynamic_controls_1.Add(LblControl1)
                            ' The box is first placed in the page's picture box; the Parent
                            ' assignment further down moves it onto the tab page itself, since a
                            ' control can belong to only one parent collection.
                            LblControl1.Parent = pbDynamic1
                            pbDynamic1.Controls.Add(LblControl1)


                        Else
                            arlDynamic_controls_2.Add(LblControl1)
                            LblControl1.Parent = pbDynamic2
                            pbDynamic2.Controls.Add(LblControl1)
                        End If
                        With LblControl1
                            ' Width and height are scaled by the same slide factors as the
                            ' position, e.g. x_size 80 with a width factor of 1.5 gives 120.
                            .Width = ds.Tables(0).Rows(intC).Item("x_size") * AlAttention(intSlide).Recalc_factor_width
                            .Height = ds.Tables(0).Rows(intC).Item("y_size") * AlAttention(intSlide).Recalc_factor_height

                            .Location = pos
                            ' A show_description of "1" shows the row's object_description; any
                            ' other value, including "0", shows the machine id.
                            If ds.Tables(0).Rows(intC).Item("show_description") = "1" Then
                                .Text = ds.Tables(0).Rows(intC).Item("object_description")
                            Else
                                .Text = ds.Tables(0).Rows(intC).Item("machine_id")
                            End If
                            .Font = tmpFont
                            .TextAlign = HorizontalAlignment.Center

                            .Multiline = True
                            .Anchor = AnchorStyles.Bottom
                            .Anchor = AnchorStyles.Right
                        End With
                        ' Instead of SetToolTip, a click is routed to ShowDynamic_tooltip. The
                        ' ToolTip only carries the control's name in its Tag, and the text to show
                        ' is stored in an Attention_tooltip record keyed by the same name.
                        controlTooltip.Tag = LblControl1.Name
                        controlTooltip.ShowAlways = True
                        AddHandler LblControl1.Click, AddressOf ShowDynamic_tooltip


                        ' One record per symbol, added to the page's tooltip list below, pairing
                        ' the control name with the text meant for it.
                        Dim AttentionTooltip_new As New Attention_tooltip
                        AttentionTooltip_new.ControlName = LblControl1.Name

                        ' A blank or DBNull row tooltip is logged as undefined and replaced by
                        ' get_tool_tip's text. If that call throws, a fixed Swedish error text is
                        ' stored and drawing carries on with this row.
                        If Trim(IIf(IsDBNull(ds.Tables(0).Rows(intC).Item("tooltip")), "", ds.Tables(0).Rows(intC).Item("tooltip"))) = "" Then
                            Try
                                logg("Undefined tooltip for machine " & ds.Tables(0).Rows(intC).Item("machine_id") & ", found in draw_dynamic_controls", Nothing, "yyyy-MM-dd HH:mm:ss", "")

                                AttentionTooltip_new.Tooltip = get_tool_tip(1, ds.Tables(0).Rows(intC).Item("machine_id"))
                            Catch ex As Exception
                                AttentionTooltip_new.Tooltip = "Fel: Information kunde inte hämtas."

                            End Try
                        Else
                            ' When the row does carry a tooltip, the stored text still comes from
                            ' get_tool_tip; the row's own text only decides which branch runs.
                            str_info_1 = get_tool_tip(1, ds.Tables(0).Rows(intC).Item("machine_id"))
                            If bolDebug_info_active = True Then
                                ' In debug mode the scaled location and both slide factors are
                                ' appended, so the stored text shows how the row's coordinates
                                ' were transformed.
                                str_info_1 &= vbCrLf & "Location X:" & LblControl1.Location.X & vbCrLf & "Location Y :" & LblControl1.Location.Y _
                                    & vbCrLf & "Recalc_factor_width : " & AlAttention(intSlide).Recalc_factor_width & vbCrLf _
                                    & "Recalc_factor_height : " & AlAttention(intSlide).Recalc_factor_height
                            End If
                            AttentionTooltip_new.Tooltip = str_info_1
                        End If
                        If intDynamic = 1 Then
                            ' The record list is chosen by intDynamic, matching the control list
                            ' used above.
                            arlDynamic_tooltip_1.Add(AttentionTooltip_new)

                        Else
                            arlDynamic_tooltip_2.Add(AttentionTooltip_new)

                        End If


                        If intDynamic = 1 Then
                            ' The ToolTip object is kept in the control list alongside the visible
                            ' controls, so that list holds non-control components too.
                            arlDynamic_controls_1.Add(controlTooltip)
                        Else
                            arlDynamic_controls_2.Add(controlTooltip)
                        End If
                        ' For this type the traffic-light word comes from the row's color_shown
                        ' column rather than from a web-service call; it is trimmed and compared
                        ' case-sensitively.
                        stmp = Trim(ds.Tables(0).Rows(intC).Item("color_shown"))
                        Select Case stmp
                            ' "Red" and every unrecognised word, including blank, look up the
                            ' current stop-reason color through objws and map it with
                            ' choose_chart_color; only "Yellow" and "Green" are fixed.
                            Case "Red"
                                LblControl1.BackColor = choose_chart_color(objws.attention_get_current_stop_reason_color(StrCompany_id, StrCompany_key, ds.Tables(0).Rows(intC).Item("machine_id")))
                            Case "Yellow"
                                LblControl1.BackColor = Color.Yellow
                            Case "Green"
                                LblControl1.BackColor = Color.Green
                            Case Else
                                LblControl1.BackColor = choose_chart_color(objws.attention_get_current_stop_reason_color(StrCompany_id, StrCompany_key, ds.Tables(0).Rows(intC).Item("machine_id")))
                        End Select
                        ' Viktigt################
                        If LblControl1.BackColor = Color.Black Or LblControl1.BackColor = Color.Green Or LblControl1.BackColor = Color.Blue Then
                            LblControl1.ForeColor = Color.White
                        End If
                        ' Stop reason and status are read with DBNull mapped to empty strings so
                        ' the test below can compare them as plain text.
                        str_display_text = IIf(IsDBNull(ds.Tables(0).Rows(intC).Item("current_stop_reason")), "", ds.Tables(0).Rows(intC).Item("current_stop_reason"))
                        str_status_2 = IIf(IsDBNull(ds.Tables(0).Rows(intC).Item("status")), "", ds.Tables(0).Rows(intC).Item("status"))


                        ' Text is extended only for a stopped machine ("S") that has a non-empty
                        ' stop reason; in every other case a bare newline is added, so the text
                        ' always gains a second line.
                        If str_display_text <> "" And str_status_2 = "S" Then
                            ' For these four company ids the stop duration is appended in hours
                            ' with two decimals, e.g. a calendar_stop_time_duration of 5400
                            ' seconds gives 1.5. A DBNull duration counts as 0 and shows 0.
                            If StrCompany_id = "5060" Or StrCompany_id = "5061" Or StrCompany_id = "5062" Or StrCompany_id = "1001" Then
                                LblControl1.Text = LblControl1.Text & vbNewLine & str_display_text & vbNewLine &
                                Math.Round(IIf(IsDBNull(ds.Tables(0).Rows(intC).Item("calendar_stop_time_duration")), 0, ds.Tables(0).Rows(intC).Item("calendar_stop_time_duration")) / 3600, 2)

                            Else
                                LblControl1.Text = LblControl1.Text & vbNewLine & str_display_text
                            End If
                        Else
                            LblControl1.Text = LblControl1.Text & vbNewLine
                        End If

                        If intDynamic = 1 Then
                            ' This final Parent assignment takes the box out of the picture box it
                            ' was first added to, so from here its location is relative to the tab
                            ' page.
                            LblControl1.Parent = tabpDynamic1
                        Else
                            LblControl1.Parent = tabpDynamic2

                        End If
                        ' Viktigt################
                        If LblControl1.BackColor = Color.Black Or LblControl1.BackColor = Color.Green Or LblControl1.BackColor = Color.Blue Then
                            LblControl1.ForeColor = Color.White

                        End If
                    ' Type 4 draws a bold multiline text box with scaled geometry that shows
                    ' machine_description, and picks its page and lists by tabPage_to_use's name
                    ' rather than by intDynamic.
                    Case "4"
                        get_recalc_factor(AlAttention(intSlide))

                        Dim LblControl_old As New TextBox
                        Dim controlTooltip As New ToolTip
                        Dim str_display_text As String = ""

                        Dim pos As Object = New Point(ds.Tables(0).Rows(intC).Item("x_pos") * AlAttention(intSlide).Recalc_factor_width, ds.Tables(0).Rows(intC).Item("y_pos") * AlAttention(intSlide).Recalc_factor_height)

                        Dim tmpFont = New Font(LblControl_old.Font.FontFamily, ds.Tables(0).Rows(intC).Item("font_size"), FontStyle.Bold)

                        ' The name still carries intDynamic even though the page is chosen by
                        ' tabPage_to_use below.
                        LblControl_old.Name = "txtControl_machine_" & intDynamic & "_" & intC
                        If tabPage_to_use.Name = tabpDynamic1.Name Then
                            arlDynamic_controls_1.Add(LblControl_old)
                            ' Added straight to the tab page, without the picture-box step used by
                            ' type 3.
                            tabpDynamic1.Controls.Add(LblControl_old)
                        Else
                            arlDynamic_controls_2.Add(LblControl_old)
                            tabpDynamic2.Controls.Add(LblControl_old)
                        End If
                        With LblControl_old
                            .Width = ds.Tables(0).Rows(intC).Item("x_size") * AlAttention(intSlide).Recalc_factor_width
                            .Height = ds.Tables(0).Rows(intC).Item("y_size") * AlAttention(intSlide).Recalc_factor_height

                            .Location = pos
                            ' Type 4 always shows machine_description; show_description is not
                            ' consulted here.
                            .Text = ds.Tables(0).Rows(intC).Item("machine_description")
                            .Font = tmpFont
                            .TextAlign = HorizontalAlignment.Center
                            .Multiline = True
                            .Anchor = AnchorStyles.Bottom
                            .Anchor = AnchorStyles.Right

                        End With

                        With controlTooltip
                            .Tag = LblControl_old.Name
                            .ShowAlways = True
                        End With
                        AddHandler LblControl_old.Click, AddressOf ShowDynamic_tooltip


                        Dim AttentionTooltip_new As New Attention_tooltip
                        AttentionTooltip_new.ControlName = LblControl_old.Name

                        ' A blank or DBNull row tooltip stores the fixed text "Maskindata för "
                        ' followed by the box's text, with no get_tool_tip call and no logging.
                        If Trim(IIf(IsDBNull(ds.Tables(0).Rows(intC).Item("tooltip")), "", ds.Tables(0).Rows(intC).Item("tooltip"))) = "" Then
                            AttentionTooltip_new.Tooltip = "Maskindata för " & LblControl_old.Text
                        Else
                            ' With a row tooltip present, get_tool_tip's text is stored together
                            ' with the scaled location and slide factors, and unlike the other
                            ' types this extra information is added whether or not debug mode is
                            ' on.
                            AttentionTooltip_new.Tooltip = get_tool_tip(1, ds.Tables(0).Rows(intC).Item("machine_id")) & vbCrLf & "Location X:" & LblControl_old.Location.X & vbCrLf & "Location Y :" & LblControl_old.Location.Y _
                                & vbCrLf & "Recalc_factor_width : " & AlAttention(intSlide).Recalc_factor_width & vbCrLf _
                                & "Recalc_factor_height : " & AlAttention(intSlide).Recalc_factor_height
                        End If

                        If tabPage_to_use.Name = tabpDynamic1.Name Then
                            ' Record and ToolTip go to the lists chosen by the same tabPage_to_use
                            ' test as the control itself.
                            arlDynamic_tooltip_1.Add(AttentionTooltip_new)

                        Else
                            arlDynamic_tooltip_2.Add(AttentionTooltip_new)
                        End If


                        If tabPage_to_use.Name = tabpDynamic1.Name Then
                            arlDynamic_controls_1.Add(controlTooltip)
                        Else
                            arlDynamic_controls_2.Add(controlTooltip)
                        End If

                        ' Trimmed color_shown drives the background exactly as for type 3: only
                        ' "Yellow" and "Green" are fixed, and everything else uses the stop-reason
                        ' color from objws.
                        stmp = Trim(ds.Tables(0).Rows(intC).Item("color_shown"))


                        ' For this single machine id the trimmed color_shown value is written to
                        ' the log; drawing is the same as for any other machine.
                        If ds.Tables(0).Rows(intC).Item("machine_id") = "645A" Then
                            logg("645A color_shown = " & stmp, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        End If


                        Select Case stmp
                            Case "Red"
                                LblControl_old.BackColor = choose_chart_color(objws.attention_get_current_stop_reason_color(StrCompany_id, StrCompany_key, ds.Tables(0).Rows(intC).Item("machine_id")))
                            Case "Yellow"
                                LblControl_old.BackColor = Color.Yellow
                            Case "Green"
                                LblControl_old.BackColor = Color.Green
                            Case Else
                                LblControl_old.BackColor = choose_chart_color(objws.attention_get_current_stop_reason_color(StrCompany_id, StrCompany_key, ds.Tables(0).Rows(intC).Item("machine_id")))
                        End Select
                        ' The stop reason is appended only when status is "S" and a reason exists;
                        ' unlike types 3 and 11, no stop duration is added and no trailing newline
                        ' is added otherwise.
                        str_display_text = IIf(IsDBNull(ds.Tables(0).Rows(intC).Item("current_stop_reason")), "", ds.Tables(0).Rows(intC).Item("current_stop_reason"))
                        str_status_2 = IIf(IsDBNull(ds.Tables(0).Rows(intC).Item("status")), "", ds.Tables(0).Rows(intC).Item("status"))
                        If str_display_text <> "" And str_status_2 = "S" Then
                            LblControl_old.Text = LblControl_old.Text & vbNewLine & str_display_text
                        Else
                            LblControl_old.Text = LblControl_old.Text
                        End If
                        ' Viktigt################
                        If LblControl_old.BackColor = Color.Black Or LblControl_old.BackColor = Color.Green Or LblControl_old.BackColor = Color.Blue Then
                            ' Runs after the text is final, so the white foreground applies to the
                            ' appended stop reason as well.
                            LblControl_old.ForeColor = Color.White

                        End If
                    ' Type 5 draws a bold multiline text box whose background and percentage line
                    ' come from fensavo_get_a_color, a reply that divide splits at ";" into a
                    ' color word and a number.
                    Case "5"
                        get_recalc_factor(AlAttention(intSlide))

                        Dim LblControl1 As New TextBox
                        Dim controlTooltip As New ToolTip
                        Dim str_info_1 As String

                        Dim pos As Object = New Point(ds.Tables(0).Rows(intC).Item("x_pos") * AlAttention(intSlide).Recalc_factor_width, ds.Tables(0).Rows(intC).Item("y_pos") * AlAttention(intSlide).Recalc_factor_height)

                        Dim tmpFont = New Font(LblControl1.Font.FontFamily, ds.Tables(0).Rows(intC).Item("font_size"), FontStyle.Bold)

                        ' Same name pattern as types 3 to 11, so the click handler can find the
                        ' matching Attention_tooltip record by name.
                        LblControl1.Name = "txtControl_machine_" & intDynamic & "_" & intC
                        If intDynamic = 1 Then
                            arlDynamic_controls_1.Add(LblControl1)
                            ' Added directly to the tab page chosen by intDynamic.
                            tabpDynamic1.Controls.Add(LblControl1)
                        Else
                            arlDynamic_controls_2.Add(LblControl1)
                            tabpDynamic2.Controls.Add(LblControl1)
                        End If
                        With LblControl1
                            .Width = ds.Tables(0).Rows(intC).Item("x_size") * AlAttention(intSlide).Recalc_factor_width
                            .Height = ds.Tables(0).Rows(intC).Item("y_size") * AlAttention(intSlide).Recalc_factor_height

                            .Location = pos
                            If ds.Tables(0).Rows(intC).Item("show_description") = "1" Then
                                .Text = ds.Tables(0).Rows(intC).Item("object_description")
                            Else
                                .Text = ds.Tables(0).Rows(intC).Item("machine_id")
                            End If
                            .Font = tmpFont
                            .TextAlign = HorizontalAlignment.Center
                            .Multiline = True
                            .Anchor = AnchorStyles.Bottom
                            .Anchor = AnchorStyles.Right

                        End With

                        With controlTooltip
                            .Tag = LblControl1.Name
                            .ShowAlways = True
                        End With
                        AddHandler LblControl1.Click, AddressOf ShowDynamic_tooltip


                        Dim AttentionTooltip_new As New Attention_tooltip
                        AttentionTooltip_new.ControlName = LblControl1.Name

                        ' Same tooltip rules as type 3 except that no "undefined tooltip" entry is
                        ' logged before the get_tool_tip fallback.
                        If Trim(IIf(IsDBNull(ds.Tables(0).Rows(intC).Item("tooltip")), "", ds.Tables(0).Rows(intC).Item("tooltip"))) = "" Then
                            Try
                                AttentionTooltip_new.Tooltip = get_tool_tip(1, ds.Tables(0).Rows(intC).Item("machine_id"))
                            Catch ex As Exception
                                AttentionTooltip_new.Tooltip = "Fel: Information kunde inte hämtas."
                            End Try
                        Else
                            str_info_1 = get_tool_tip(1, ds.Tables(0).Rows(intC).Item("machine_id"))
                            If bolDebug_info_active = True Then
                                str_info_1 &= vbCrLf & "Location X:" & LblControl1.Location.X & vbCrLf & "Location Y :" & LblControl1.Location.Y _
                                    & vbCrLf & "Recalc_factor_width : " & AlAttention(intSlide).Recalc_factor_width & vbCrLf _
                                    & "Recalc_factor_height : " & AlAttention(intSlide).Recalc_factor_height
                            End If
                            AttentionTooltip_new.Tooltip = str_info_1
                        End If

                        If intDynamic = 1 Then
                            arlDynamic_tooltip_1.Add(AttentionTooltip_new)

                        Else
                            arlDynamic_tooltip_2.Add(AttentionTooltip_new)
                        End If


                        If intDynamic = 1 Then
                            arlDynamic_controls_1.Add(controlTooltip)
                        Else
                            arlDynamic_controls_2.Add(controlTooltip)
                        End If

                        ' The first part of the reply is the color word and the second a number
                        ' shown as a percentage, e.g. "Green;87.6" gives a green box whose text
                        ' gains a line "88 %".
                        Dim stmp_color As String() = divide(objws.fensavo_get_a_color(StrCompany_id, StrCompany_key, ds.Tables(0).Rows(intC).Item("machine_id")), ";")
                        ' The word is lower-cased before matching, so "RED", "Red" and "red" all
                        ' give Color.Red; any other word, including blank, gives a white
                        ' background.
                        Select Case LCase(stmp_color(0))
                            Case "red"
                                LblControl1.BackColor = Color.Red
                            Case "yellow"
                                LblControl1.BackColor = Color.Yellow
                            Case "green"
                                LblControl1.BackColor = Color.Green
                            Case Else
                                LblControl1.BackColor = Color.White
                        End Select
                        ' The second part is rounded to whole numbers with banker's rounding (86.5
                        ' gives 86, 87.5 gives 88) and always followed by " %".
                        LblControl1.Text = LblControl1.Text & vbCrLf & IIf(IsNothing(stmp_color(1)), "", Math.Round(CDbl(stmp_color(1)), 0)) & " %"
                        If LblControl1.BackColor = Color.Black Then
                            LblControl1.ForeColor = Color.White
                        End If
                        ' The Parent assignment puts the box on the same tab page it was added to
                        ' above; the dark-background check below runs after the text and color are
                        ' final.
                        If intDynamic = 1 Then
                            LblControl1.Parent = tabpDynamic1
                        Else
                            LblControl1.Parent = tabpDynamic2
                        End If
                        ' Viktigt################
                        If LblControl1.BackColor = Color.Black Or LblControl1.BackColor = Color.Green Or LblControl1.BackColor = Color.Blue Then
                            LblControl1.ForeColor = Color.White

                        End If
                    ' Type 6 draws a bold text box plus a narrow colored bar to its left. The
                    ' box's background comes from color_shown, and the bar color and percentage
                    ' come from fensavo_get_a_color.
                    Case "6"
                        get_recalc_factor(AlAttention(intSlide))

                        Dim LblControl1 As New TextBox
                        ' The picture box is the colored side bar; it is registered and added to
                        ' the page together with the text box.
                        Dim LblControl11 As New PictureBox
                        Dim controlTooltip As New ToolTip
                        Dim str_info_1 As String

                        Dim pos As Object = New Point(ds.Tables(0).Rows(intC).Item("x_pos") * AlAttention(intSlide).Recalc_factor_width, ds.Tables(0).Rows(intC).Item("y_pos") * AlAttention(intSlide).Recalc_factor_height)

                        Dim tmpFont = New Font(LblControl1.Font.FontFamily, ds.Tables(0).Rows(intC).Item("font_size"), FontStyle.Bold)

                        LblControl1.Name = "txtControl_machine_" & intDynamic & "_" & intC
                        ' Text is cleared first and then set inside the With block from
                        ' object_description or machine_id.
                        LblControl1.Text = ""

                        If intDynamic = 1 Then
                            arlDynamic_controls_1.Add(LblControl1)
                            tabpDynamic1.Controls.Add(LblControl1)
                            arlDynamic_controls_1.Add(LblControl11)
                            tabpDynamic1.Controls.Add(LblControl11)
                        Else
                            arlDynamic_controls_2.Add(LblControl1)
                            tabpDynamic2.Controls.Add(LblControl1)
                            arlDynamic_controls_2.Add(LblControl11)
                            tabpDynamic2.Controls.Add(LblControl11)
                        End If
                        With LblControl1
                            .Width = ds.Tables(0).Rows(intC).Item("x_size") * AlAttention(intSlide).Recalc_factor_width
                            .Height = ds.Tables(0).Rows(intC).Item("y_size") * AlAttention(intSlide).Recalc_factor_height

                            .Location = pos
                            If ds.Tables(0).Rows(intC).Item("show_description") = "1" Then
                                .Text = ds.Tables(0).Rows(intC).Item("object_description")
                            Else
                                .Text = ds.Tables(0).Rows(intC).Item("machine_id")
                            End If
                            .Font = tmpFont
                            .TextAlign = HorizontalAlignment.Center
                            .Multiline = True
                            .Anchor = AnchorStyles.Bottom
                            .Anchor = AnchorStyles.Right
                            ' Bringing the text box to the front keeps it above the side bar and
                            ' any other control that overlaps it on the page.
                            .BringToFront()
                        End With

                        With controlTooltip
                            .Tag = LblControl1.Name
                            .ShowAlways = True
                        End With
                        AddHandler LblControl1.Click, AddressOf ShowDynamic_tooltip


                        Dim AttentionTooltip_new As New Attention_tooltip
                        AttentionTooltip_new.ControlName = LblControl1.Name

                        ' Same tooltip rules as type 3: blank rows are logged and fall back to
                        ' get_tool_tip, and a failing call stores the fixed error text.
                        If Trim(IIf(IsDBNull(ds.Tables(0).Rows(intC).Item("tooltip")), "", ds.Tables(0).Rows(intC).Item("tooltip"))) = "" Then
                            Try
                                logg("Undefined tooltip for machine " & ds.Tables(0).Rows(intC).Item("machine_id") & ", found in draw_dynamic_controls", Nothing, "yyyy-MM-dd HH:mm:ss", "")

                                AttentionTooltip_new.Tooltip = get_tool_tip(1, ds.Tables(0).Rows(intC).Item("machine_id"))
                            Catch ex As Exception
                                AttentionTooltip_new.Tooltip = "Fel: Information kunde inte hämtas."
                            End Try
                        Else
                            str_info_1 = get_tool_tip(1, ds.Tables(0).Rows(intC).Item("machine_id"))
                            If bolDebug_info_active = True Then
                                str_info_1 &= vbCrLf & "Location X:" & LblControl1.Location.X & vbCrLf & "Location Y :" & LblControl1.Location.Y _
                                    & vbCrLf & "Recalc_factor_width : " & AlAttention(intSlide).Recalc_factor_width & vbCrLf _
                    & "Recalc_factor_height : " & AlAttention(intSlide).Recalc_factor_height
                            End If
                            AttentionTooltip_new.Tooltip = str_info_1
                        End If

                        If intDynamic = 1 Then
                            arlDynamic_tooltip_1.Add(AttentionTooltip_new)

                        Else
                            arlDynamic_tooltip_2.Add(AttentionTooltip_new)

                        End If

                        If intDynamic = 1 Then
                            arlDynamic_controls_1.Add(controlTooltip)
                        Else
                            arlDynamic_controls_2.Add(controlTooltip)
                        End If
                        ' color_shown sets the text box background as in type 3, and the same
                        ' value later selects which extra line is appended to the text.
                        stmp = Trim(ds.Tables(0).Rows(intC).Item("color_shown"))
                        Select Case stmp
                            Case "Red"
                                LblControl1.BackColor = choose_chart_color(objws.attention_get_current_stop_reason_color(StrCompany_id, StrCompany_key, ds.Tables(0).Rows(intC).Item("machine_id")))
                            Case "Yellow"
                                LblControl1.BackColor = Color.Yellow
                            Case "Green"
                                LblControl1.BackColor = Color.Green
                            Case Else
                                LblControl1.BackColor = choose_chart_color(objws.attention_get_current_stop_reason_color(StrCompany_id, StrCompany_key, ds.Tables(0).Rows(intC).Item("machine_id")))
                        End Select

                        ' The objws Timeout property is raised before this call and stays at the
                        ' new value for every later call made through objws.
                        objws.Timeout = 100000
                        Dim stmp_color() As String = divide(objws.fensavo_get_a_color(StrCompany_id, StrCompany_key, ds.Tables(0).Rows(intC).Item("machine_id")), ";")
                        ' When the color word is blank the array is replaced by a fresh
                        ' two-element array of Nothing. The percentage line then becomes empty and
                        ' the bar color falls back to grey.
                        If stmp_color(0) = "" Then
                            ReDim stmp_color(1)
                        End If

                        ' For "Green" the extra line is the rounded percentage, e.g. "91 %"; for
                        ' "Red", "Yellow" and any other word it is the row's stop reason, with
                        ' DBNull giving an empty line.
                        Select Case stmp
                            Case "Red"
                                LblControl1.Text = LblControl1.Text & vbCrLf & IIf(IsDBNull(ds.Tables(0).Rows(intC).Item("current_stop_reason")), "", ds.Tables(0).Rows(intC).Item("current_stop_reason"))
                            Case "Yellow"
                                LblControl1.Text = LblControl1.Text & vbCrLf & IIf(IsDBNull(ds.Tables(0).Rows(intC).Item("current_stop_reason")), "", ds.Tables(0).Rows(intC).Item("current_stop_reason"))
                            Case "Green"
                                LblControl1.Text = LblControl1.Text & vbCrLf & IIf(IsNothing(stmp_color(1)), "", Math.Round(CDbl(stmp_color(1)), 0) & " %")
                            Case Else
                                LblControl1.Text = LblControl1.Text & vbCrLf & IIf(IsDBNull(ds.Tables(0).Rows(intC).Item("current_stop_reason")), "", ds.Tables(0).Rows(intC).Item("current_stop_reason"))
                        End Select
                        ' Viktigt################
                        If LblControl1.BackColor = Color.Black Then
                            LblControl1.ForeColor = Color.White
                        End If

                        ' Reassigns the text box to the tab page that already holds it, so its
                        ' location stays relative to that page.
                        If intDynamic = 1 Then
                            LblControl1.Parent = tabpDynamic1
                        Else
                            LblControl1.Parent = tabpDynamic2

                        End If

                        ' The wider set of dark backgrounds, including the Dark variants that
                        ' choose_chart_color may return, switches the text to white.
                        If LblControl1.BackColor = Color.Black Or LblControl1.BackColor = Color.Green Or LblControl1.BackColor = Color.Blue Or
                            LblControl1.BackColor = Color.DarkGray Or LblControl1.BackColor = Color.DarkRed Or
                            LblControl1.BackColor = Color.DarkGreen Or LblControl1.BackColor = Color.DarkBlue Then
                            LblControl1.ForeColor = Color.White
                        End If

                        ' The bar is a fifth of the text box's width and just as tall, placed
                        ' directly to its left: a box at (300, 100) that is 150 wide gives a
                        ' 30-wide bar at (270, 100).
                        LblControl11.Width = LblControl1.Width / 5
                        LblControl11.Height = LblControl1.Height
                        LblControl11.Location = New Point(LblControl1.Location.X - LblControl11.Width, LblControl1.Location.Y)
                        ' Nothing here comes from the ReDim above and is mapped to "grey" so that
                        ' the bar still gets a color.
                        If IsNothing(stmp_color(0)) Then
                            stmp_color(0) = "grey"
                        End If
                        ' This match is case-sensitive, unlike type 5: only lower-case "grey",
                        ' "green", "red" and "yellow" set a bar color, and any other word leaves
                        ' the picture box's default background.
                        Select Case stmp_color(0)
                            Case "grey"
                                LblControl11.BackColor = Color.Gray
                            Case "green"
                                LblControl11.BackColor = Color.GreenYellow
                            Case "red"
                                LblControl11.BackColor = Color.Red
                            Case "yellow"
                                LblControl11.BackColor = Color.Yellow
                        End Select
                        ' The gradient replacement runs last so it receives the box with its final
                        ' text, background and foreground.
                        If bolGradient_textboxes = True Then
                            replace_with_gradient(LblControl1)
                        End If
                    ' Type 7 draws a button rather than a text box. Its background comes from
                    ' fensavo_get_np_color, which is matched in upper case.
                    Case "7"
                        get_recalc_factor(AlAttention(intSlide))

                        Dim txtControl As New Button
                        Dim controlTooltip As New ToolTip
                        Dim str_info_1 As String

                        Dim pos As Object = New Point(ds.Tables(0).Rows(intC).Item("x_pos") * AlAttention(intSlide).Recalc_factor_width, ds.Tables(0).Rows(intC).Item("y_pos") * AlAttention(intSlide).Recalc_factor_height)

                        Dim tmpFont = New Font(txtControl.Font.FontFamily, ds.Tables(0).Rows(intC).Item("font_size"), FontStyle.Bold)

                        txtControl.Name = "txtControl_machine_" & intDynamic & "_" & intC
                        txtControl.Text = ""

                        If intDynamic = 1 Then
                            arlDynamic_controls_1.Add(txtControl)
                            tabpDynamic1.Controls.Add(txtControl)
                        Else
                            arlDynamic_controls_2.Add(txtControl)
                            tabpDynamic2.Controls.Add(txtControl)
                        End If
                        ' Geometry and text follow the same rules as type 3, but the caption is
                        ' aligned to the top center of the button.
                        With txtControl
                            .Width = ds.Tables(0).Rows(intC).Item("x_size") * AlAttention(intSlide).Recalc_factor_width
                            .Height = ds.Tables(0).Rows(intC).Item("y_size") * AlAttention(intSlide).Recalc_factor_height

                            .Location = pos
                            If ds.Tables(0).Rows(intC).Item("show_description") = "1" Then
                                .Text = ds.Tables(0).Rows(intC).Item("object_description")
                            Else
                                .Text = ds.Tables(0).Rows(intC).Item("machine_id")
                            End If
                            .Font = tmpFont
                            .TextAlign = ContentAlignment.TopCenter
                            .Anchor = AnchorStyles.Bottom
                            .Anchor = AnchorStyles.Right
                            ' Update forces the button to paint immediately with its new text and
                            ' size before the loop continues.
                            .Update()
                            .BringToFront()
                        End With

                        With controlTooltip
                            .Tag = txtControl.Name
                            .ShowAlways = True
                        End With
                        AddHandler txtControl.Click, AddressOf ShowDynamic_tooltip


                        Dim AttentionTooltip_new As New Attention_tooltip
                        AttentionTooltip_new.ControlName = txtControl.Name

                        ' Same tooltip rules as type 3, including the log entry for an undefined
                        ' tooltip and the fixed error text when get_tool_tip throws.
                        If Trim(IIf(IsDBNull(ds.Tables(0).Rows(intC).Item("tooltip")), "", ds.Tables(0).Rows(intC).Item("tooltip"))) = "" Then
                            Try
                                logg("Undefined tooltip for machine " & ds.Tables(0).Rows(intC).Item("machine_id") & ", found in draw_dynamic_controls", Nothing, "yyyy-MM-dd HH:mm:ss", "")

                                AttentionTooltip_new.Tooltip = get_tool_tip(1, ds.Tables(0).Rows(intC).Item("machine_id"))
                            Catch ex As Exception
                                AttentionTooltip_new.Tooltip = "Fel: Information kunde inte hämtas."
                            End Try
                        Else
                            str_info_1 = get_tool_tip(1, ds.Tables(0).Rows(intC).Item("machine_id"))
                            If bolDebug_info_active = True Then
                                str_info_1 &= vbCrLf & "Location X:" & txtControl.Location.X & vbCrLf & "Location Y :" & txtControl.Location.Y _
                                    & vbCrLf & "Recalc_factor_width : " & AlAttention(intSlide).Recalc_factor_width & vbCrLf _
                                    & "Recalc_factor_height : " & AlAttention(intSlide).Recalc_factor_height
                            End If
                            AttentionTooltip_new.Tooltip = str_info_1
                        End If

                        If intDynamic = 1 Then
                            arlDynamic_tooltip_1.Add(AttentionTooltip_new)

                        Else
                            arlDynamic_tooltip_2.Add(AttentionTooltip_new)

                        End If
                        If intDynamic = 1 Then
                            arlDynamic_controls_1.Add(controlTooltip)
                        Else
                            arlDynamic_controls_2.Add(controlTooltip)
                        End If
                        stmp = Trim(ds.Tables(0).Rows(intC).Item("color_shown"))


                        ' Raises the objws Timeout property before the call; the new value stays
                        ' in force for all later calls through objws.
                        objws.Timeout = 100000
                        Dim StrColor As String = objws.fensavo_get_np_color(StrCompany_id, StrCompany_key, ds.Tables(0).Rows(intC).Item("machine_id"))
                        ' Only the exact upper-case words "RED", "YELLOW" and "GREEN" map to
                        ' colors; any other reply, including blank or mixed case, gives
                        ' WhiteSmoke.
                        Select Case StrColor

                            Case "RED"
                                txtControl.BackColor = Color.Red
                            Case "YELLOW"
                                txtControl.BackColor = Color.Yellow
                            Case "GREEN"
                                txtControl.BackColor = Color.Green
                            Case Else
                                txtControl.BackColor = Color.WhiteSmoke
                        End Select

                        ' Moves the button onto the page chosen by intDynamic, where it was
                        ' already added.
                        If intDynamic = 1 Then
                            txtControl.Parent = tabpDynamic1
                        Else
                            txtControl.Parent = tabpDynamic2
                        End If

                        If txtControl.BackColor = Color.Black Or txtControl.BackColor = Color.Green Or txtControl.BackColor = Color.Blue Or
                            txtControl.BackColor = Color.DarkGray Or txtControl.BackColor = Color.DarkRed Or
                            txtControl.BackColor = Color.DarkGreen Or txtControl.BackColor = Color.DarkBlue Then
                            txtControl.ForeColor = Color.White
                        End If

                    ' Type 8 draws a bold multiline text box whose background comes from
                    ' fensavo_attention_get_symbol_8_color, mapped through choose_chart_color.
                    Case "8"
                        get_recalc_factor(AlAttention(intSlide))

                        Dim txtControl As New TextBox
                        Dim controlTooltip As New ToolTip
                        Dim str_info_1 As String

                        Dim pos As Object = New Point(ds.Tables(0).Rows(intC).Item("x_pos") * AlAttention(intSlide).Recalc_factor_width, ds.Tables(0).Rows(intC).Item("y_pos") * AlAttention(intSlide).Recalc_factor_height)

                        Dim tmpFont = New Font(txtControl.Font.FontFamily, ds.Tables(0).Rows(intC).Item("font_size"), FontStyle.Bold)

                        txtControl.Name = "txtControl_machine_" & intDynamic & "_" & intC
                        txtControl.Text = ""

                        If intDynamic = 1 Then
                            arlDynamic_controls_1.Add(txtControl)
                            tabpDynamic1.Controls.Add(txtControl)
                        Else
                            arlDynamic_controls_2.Add(txtControl)
                            tabpDynamic2.Controls.Add(txtControl)
                        End If
                        With txtControl
                            .Width = ds.Tables(0).Rows(intC).Item("x_size") * AlAttention(intSlide).Recalc_factor_width
                            .Height = ds.Tables(0).Rows(intC).Item("y_size") * AlAttention(intSlide).Recalc_factor_height

                            .Location = pos
                            If ds.Tables(0).Rows(intC).Item("show_description") = "1" Then
                                .Text = ds.Tables(0).Rows(intC).Item("object_description")
                            Else
                                .Text = ds.Tables(0).Rows(intC).Item("machine_id")
                            End If
                            .Font = tmpFont
                            .TextAlign = HorizontalAlignment.Center
                            .Multiline = True
                            .Anchor = AnchorStyles.Bottom
                            .Anchor = AnchorStyles.Right
                            .BringToFront()
                        End With

                        With controlTooltip
                            .Tag = txtControl.Name
                            .ShowAlways = True
                        End With
                        AddHandler txtControl.Click, AddressOf ShowDynamic_tooltip


                        Dim AttentionTooltip_new As New Attention_tooltip
                        AttentionTooltip_new.ControlName = txtControl.Name

                        ' Same tooltip rules as type 3: blank rows are logged and fall back to
                        ' get_tool_tip, and a failing call stores the fixed error text.
                        If Trim(IIf(IsDBNull(ds.Tables(0).Rows(intC).Item("tooltip")), "", ds.Tables(0).Rows(intC).Item("tooltip"))) = "" Then
                            Try
                                logg("Undefined tooltip for machine " & ds.Tables(0).Rows(intC).Item("machine_id") & ", found in draw_dynamic_controls", Nothing, "yyyy-MM-dd HH:mm:ss", "")

                                AttentionTooltip_new.Tooltip = get_tool_tip(1, ds.Tables(0).Rows(intC).Item("machine_id"))
                            Catch ex As Exception
                                AttentionTooltip_new.Tooltip = "Fel: Information kunde inte hämtas."
                            End Try
                        Else
                            str_info_1 = get_tool_tip(1, ds.Tables(0).Rows(intC).Item("machine_id"))
                            If bolDebug_info_active = True Then
                                str_info_1 &= vbCrLf & "Location X:" & txtControl.Location.X & vbCrLf & "Location Y :" & txtControl.Location.Y _
                                    & vbCrLf & "Recalc_factor_width : " & AlAttention(intSlide).Recalc_factor_width & vbCrLf _
                    & "Recalc_factor_height : " & AlAttention(intSlide).Recalc_factor_height
                            End If
                            AttentionTooltip_new.Tooltip = str_info_1
                        End If

                        If intDynamic = 1 Then
                            arlDynamic_tooltip_1.Add(AttentionTooltip_new)

                        Else
                            arlDynamic_tooltip_2.Add(AttentionTooltip_new)

                        End If

                        If intDynamic = 1 Then
                            arlDynamic_controls_1.Add(controlTooltip)
                        Else
                            arlDynamic_controls_2.Add(controlTooltip)
                        End If

                        stmp = Trim(ds.Tables(0).Rows(intC).Item("color_shown"))

                        If intDynamic = 1 Then
                            txtControl.Parent = tabpDynamic1
                        Else
                            txtControl.Parent = tabpDynamic2
                        End If
                        ' The machine id is passed as text via ToString, so numeric or other typed
                        ' ids reach the service as strings.
                        txtControl.BackColor = choose_chart_color(objws.fensavo_attention_get_symbol_8_color(StrCompany_id, StrCompany_key, ds.Tables(0).Rows(intC).Item("machine_id").ToString))

                        ' Uses the wider dark set so backgrounds such as DarkRed or DarkBlue from
                        ' choose_chart_color also get white text.
                        If txtControl.BackColor = Color.Black Or txtControl.BackColor = Color.Green Or txtControl.BackColor = Color.Blue Or
                            txtControl.BackColor = Color.DarkGray Or txtControl.BackColor = Color.DarkRed Or
                            txtControl.BackColor = Color.DarkGreen Or txtControl.BackColor = Color.DarkBlue Then
                            txtControl.ForeColor = Color.White
                        End If
                        ' Focus is moved to last_screen_update after each type 8 symbol, so none
                        ' of the new text boxes keeps input focus.
                        last_screen_update.Focus()
                    ' Type 9 delegates to load_single_component_dynamically_placed, passing ds and
                    ' intC so the loader reads the same row; external_object_type 1 loads a gauge,
                    ' 2 an overview, and any other value loads nothing.
                    Case "9"
                        Select Case ds.Tables(0).Rows(intC).Item("external_object_type")
                            Case 1
                                load_single_component_dynamically_placed("GAUGE", ds, intC)
                            Case 2
                                load_single_component_dynamically_placed("OVERVIEW", ds, intC)
                        End Select
                    Case "10"
                        ' Type 10 loads a PDF component for this row through the same loader.
                        load_single_component_dynamically_placed("PDF", ds, intC)

                    Case "11"
                        ' Type 11 draws a flat button control with an optional priority image,
                        ' colored and labelled by the same rules as type 3.
                        get_recalc_factor(AlAttention(intSlide))
                        Dim Control As DevExpress.XtraEditors.SimpleButton = New DevExpress.XtraEditors.SimpleButton
                        Dim symbolPicture As New PictureBox
                        Dim controlTooltip As New ToolTip
                        Dim str_info_1 As String
                        Dim intPriority_code As Integer = 0
                        Dim str_display_text As String = ""

                        Dim pos As Object = New Point(ds.Tables(0).Rows(intC).Item("x_pos") * AlAttention(intSlide).Recalc_factor_width, ds.Tables(0).Rows(intC).Item("y_pos") * AlAttention(intSlide).Recalc_factor_height)

                        Dim tmpFont = New Font(Control.Font.FontFamily, ds.Tables(0).Rows(intC).Item("font_size"), FontStyle.Bold)

                        ' The flat style and switching off the default look-and-feel, together
                        ' with UseBackColor, let the button's own Appearance.BackColor show
                        ' instead of the skin's color.
                        Control.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
                        Control.LookAndFeel.UseDefaultLookAndFeel = False
                        Control.Appearance.Options.UseBackColor = True


                        ' Same name pattern as the other scaled types, so the click handler can
                        ' find this button's Attention_tooltip record.
                        Control.Name = "txtControl_machine_" & intDynamic & "_" & intC
                        With Control
                            .Width = ds.Tables(0).Rows(intC).Item("x_size") * AlAttention(intSlide).Recalc_factor_width
                            .Height = ds.Tables(0).Rows(intC).Item("y_size") * AlAttention(intSlide).Recalc_factor_height
                            .Location = pos

                            If ds.Tables(0).Rows(intC).Item("show_description") = "1" Then
                                .Text = ds.Tables(0).Rows(intC).Item("object_description")
                            Else
                                .Text = ds.Tables(0).Rows(intC).Item("machine_id")
                            End If

                            .Font = tmpFont
                            ' Centered, word-wrapped caption so the appended stop reason and
                            ' duration lines can break inside the button.
                            .Appearance.TextOptions.HAlignment = HorzAlignment.Center
                            .Appearance.TextOptions.WordWrap = WordWrap.Wrap
                            .Anchor = AnchorStyles.Bottom
                            .Anchor = AnchorStyles.Right
                        End With

                        ' The first index where strPriority_code_attention matches the row's
                        ' machine_priority selects the image drawn at the middle right; with no
                        ' match the button has no image. The loop runs over imgPriority_attention,
                        ' so the code array must be at least as long.
                        For intPriority_code = 0 To imgPriority_attention.Length - 1
                            If strPriority_code_attention(intPriority_code) = ds.Tables(0).Rows(intC).Item("machine_priority") Then
                                Control.Image = imgPriority_attention(intPriority_code)
                                Control.ImageLocation = ImageLocation.MiddleRight
                                Control.ImageIndex = 0
                                Exit For
                            End If
                        Next

                        ' Button and picture box go first into the page's picture box and the
                        ' control list; the button is moved onto the tab page further down.
                        If intDynamic = 1 Then
                            arlDynamic_controls_1.Add(Control)
                            arlDynamic_controls_1.Add(symbolPicture)
                            Control.Parent = pbDynamic1
                            symbolPicture.Parent = pbDynamic1

                            pbDynamic1.Controls.Add(Control)
                            pbDynamic1.Controls.Add(symbolPicture)

                        Else
                            arlDynamic_controls_2.Add(Control)
                            arlDynamic_controls_2.Add(symbolPicture)
                            Control.Parent = pbDynamic2
                            symbolPicture.Parent = pbDynamic2
                            pbDynamic2.Controls.Add(Control)
                            pbDynamic2.Controls.Add(symbolPicture)
                        End If
                        With controlTooltip
                            .Tag = Control.Name
                            .ShowAlways = True

                        End With
                        AddHandler Control.Click, AddressOf ShowDynamic_tooltip


                        Dim AttentionTooltip_new As New Attention_tooltip
                        AttentionTooltip_new.ControlName = Control.Name

                        ' Same tooltip rules as type 3: blank rows are logged and fall back to
                        ' get_tool_tip, and a failing call stores the fixed error text.
                        If Trim(IIf(IsDBNull(ds.Tables(0).Rows(intC).Item("tooltip")), "", ds.Tables(0).Rows(intC).Item("tooltip"))) = "" Then
                            Try
                                logg("Undefined tooltip for machine " & ds.Tables(0).Rows(intC).Item("machine_id") & ", found in draw_dynamic_controls", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                AttentionTooltip_new.Tooltip = get_tool_tip(1, ds.Tables(0).Rows(intC).Item("machine_id"))
                            Catch ex As Exception
                                AttentionTooltip_new.Tooltip = "Fel: Information kunde inte hämtas."
                            End Try
                        Else
                            str_info_1 = get_tool_tip(1, ds.Tables(0).Rows(intC).Item("machine_id"))
                            If bolDebug_info_active = True Then
                                str_info_1 &= vbCrLf & "Location X:" & Control.Location.X & vbCrLf & "Location Y :" & Control.Location.Y _
                                    & vbCrLf & "Recalc_factor_width : " & AlAttention(intSlide).Recalc_factor_width & vbCrLf _
                                    & "Recalc_factor_height : " & AlAttention(intSlide).Recalc_factor_height
                            End If
                            AttentionTooltip_new.Tooltip = str_info_1
                        End If

                        If intDynamic = 1 Then
                            arlDynamic_tooltip_1.Add(AttentionTooltip_new)

                        Else
                            arlDynamic_tooltip_2.Add(AttentionTooltip_new)
                        End If

                        If intDynamic = 1 Then
                            arlDynamic_controls_1.Add(controlTooltip)
                        Else
                            arlDynamic_controls_2.Add(controlTooltip)
                        End If

                        stmp = Trim(ds.Tables(0).Rows(intC).Item("color_shown"))

                        ' The color is set on Appearance.BackColor rather than BackColor, which
                        ' works because UseBackColor was enabled above.
                        Select Case stmp
                            Case "Red"
                                Control.Appearance.BackColor = choose_chart_color(objws.attention_get_current_stop_reason_color(StrCompany_id, StrCompany_key, ds.Tables(0).Rows(intC).Item("machine_id")))
                            Case "Yellow"
                                Control.Appearance.BackColor = Color.Yellow
                            Case "Green"
                                Control.Appearance.BackColor = Color.Green
                            Case Else
                                Control.Appearance.BackColor = choose_chart_color(objws.attention_get_current_stop_reason_color(StrCompany_id, StrCompany_key, ds.Tables(0).Rows(intC).Item("machine_id")))
                        End Select
                        ' Viktigt################
                        If Control.Appearance.BackColor = Color.Black Or Control.Appearance.BackColor = Color.Green Or Control.Appearance.BackColor = Color.Blue Then
                            Control.Appearance.ForeColor = Color.White
                        End If
                        str_display_text = IIf(IsDBNull(ds.Tables(0).Rows(intC).Item("current_stop_reason")), "", ds.Tables(0).Rows(intC).Item("current_stop_reason"))
                        str_status_2 = IIf(IsDBNull(ds.Tables(0).Rows(intC).Item("status")), "", ds.Tables(0).Rows(intC).Item("status"))
                        ' Same text rules as type 3: a stopped machine with a reason gets the
                        ' reason, plus hours for the four listed company ids (e.g. 7200 seconds
                        ' gives 2); otherwise only a newline is added.
                        If str_display_text <> "" And str_status_2 = "S" Then
                            If StrCompany_id = "5060" Or StrCompany_id = "5061" Or StrCompany_id = "5062" Or StrCompany_id = "1001" Then
                                Control.Text = Control.Text & vbNewLine & str_display_text & vbNewLine &
                                Math.Round(IIf(IsDBNull(ds.Tables(0).Rows(intC).Item("calendar_stop_time_duration")), 0, ds.Tables(0).Rows(intC).Item("calendar_stop_time_duration")) / 3600, 2)

                            Else
                                Control.Text = Control.Text & vbNewLine & str_display_text
                            End If
                        Else
                            Control.Text = Control.Text & vbNewLine
                        End If

                        ' Moves the button from the picture box onto the tab page, after which its
                        ' location is relative to the page.
                        If intDynamic = 1 Then
                            Control.Parent = tabpDynamic1
                        Else
                            Control.Parent = tabpDynamic2
                        End If
                        ' Viktigt################
                        If Control.Appearance.BackColor = Color.Black Or Control.Appearance.BackColor = Color.Green Or Control.Appearance.BackColor = Color.Blue Then
                            Control.Appearance.ForeColor = Color.White

                        End If
                End Select
                ' The increment sits inside the Try, so after an exception no further row is
                ' attempted; the loop ends with the Catch.
                intC += 1
            End While
        Catch ex As Exception
            ' Only the message is logged; rows from the failing one onward stay undrawn, while
            ' controls already created remain on the page and in the lists.
            logg("Errors occurred in draw_dynamic_controls, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' Uses the same literal name test as the SuspendLayout before the loop, so layout is
        ' resumed on the page that was suspended; page and picture box are refreshed before layout
        ' resumes.
        If tabPage_to_use.Name = "tabpDynamic1" Then
            tabpDynamic1.Refresh()
            pbDynamic1.Refresh()
            tabpDynamic1.ResumeLayout()
        Else
            tabpDynamic2.Refresh()
            pbDynamic2.Refresh()
            tabpDynamic2.ResumeLayout()

        End If

        ' Start time for the debug timing below, taken after drawing, so the reported seconds
        ' cover only the message processing that follows.
        Dim t2 As DateTime = Now

        If bolDebug_info_active = True Then
            Me.Text = "Showing finished slide ..."

        End If

        ' DoEvents lets pending paint and other queued messages run so the new controls appear
        ' before the method returns. It can also dispatch queued user input such as clicks at this
        ' point.
        Application.DoEvents()

        If bolDebug_info_active = True Then
            ' DateDiff in whole seconds, so anything under one second shows as 0.
            Me.Text = "Done showing finished slide, taking " & DateDiff(DateInterval.Second, t2, Now).ToString & " seconds."
        End If

        Me.Focus()
        ' Set even when the loop ended early through the Catch, so it signals that a draw pass
        ' finished, not that every row was drawn.
        bolDynamic_controls_drawn = True
    End Sub
#End Region

End Class
