' Fills the five visible rows of the planned-order list on the order tab from a set of parallel p_
' arrays, one order per row, starting at the index held in first_planned_order. Each filled row
' goes through the same steps in the same order: HD column and image, setup-time label, row
' colouring, texts, priority, material indicator, tool status, default fonts, then overdue
' styling. Fields named special_functionNNN_status switch individual steps on when they hold
' "active". After the rows, an optional pass rewrites the date columns, the refresh icon is shown
' or hidden, and the heading table is always handed to copy_row_settings_to_header on the way out.
' Failures are logged with a progress marker.
Imports System.Data.OleDb
Imports Newtonsoft.Json
Imports dratenex.services
Imports Okuma.ToolDataSystem.ToolInventorySystem
Imports MQTTnet
Imports System.Web.Script.Serialization
Imports System.Web
Imports DevExpress.XtraLayout
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTab
Imports DevExpress.Utils


Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Row N of the screen shows the order at index first_planned_order + N - 1. Every p_ array is
    ''' read at that same position, so each must be at least as long as p_porder, whose length is
    ''' used as the order count. For example, with seven orders and first_planned_order 3, rows 1 to
    ''' 4 show indexes 3 to 6 and row 5 is skipped because index 7 is past the last entry. The
    ''' method returns nothing; all results go straight into the form's labels, panels and table
    ''' layouts.
    ''' </summary>
    Private Sub fill_planned_order_screen()


        ' Work is done only while the order tab is selected. This exit happens before the Try, so
        ' neither the error log nor the call in the Finally block runs in that case.
        If tabeTouch.SelectedTab.Name <> "tabpOrder" Then
            Exit Sub
        End If


        ' Holds a marker of the last step reached. The outer Catch writes it into the log together
        ' with the stack trace, so a failure can be placed within this long method. Rows 4 and 5
        ' set no marker of their own, so a failure there is logged with "26", the last marker set
        ' in row 3.
        Dim progress As String = ""

        Try
            ' The five HD images are cleared before any row is filled. A row that is skipped below
            ' therefore ends up with no image, rather than the one belonging to the order shown
            ' there on an earlier fill.
            p_ZTHD_1.Image = Nothing
            p_ZTHD_2.Image = Nothing
            p_ZTHD_3.Image = Nothing
            p_ZTHD_4.Image = Nothing
            p_ZTHD_5.Image = Nothing

            progress = "1"

            ' With no sorting chosen, the three heading labels are underlined. Building a Font
            ' from an existing one with a single style replaces the whole style set, so any bold
            ' or italic on these labels is dropped. Nothing here removes the underline again once
            ' a sorting is set.
            If strPlannedOrderSorting = "" Then
                lblOrder_coming_part.Font = New System.Drawing.Font(lblOrder_coming_part.Font, FontStyle.Underline)
                lblOrder_coming_torder.Font = New System.Drawing.Font(lblOrder_coming_torder.Font, FontStyle.Underline)
                lblOrder_coming_plan_start.Font = New System.Drawing.Font(lblOrder_coming_plan_start.Font, FontStyle.Underline)
            End If

            ' Keeps the Integer default of zero when p_porder is Nothing. The tests for rows 2 to
            ' 5 sit outside the next If, so in that case they are all false, and only the steps
            ' after the rows run.
            Dim number_of_orders As Integer

            If Not IsNothing(p_porder) Then

                progress = "2"
                ' The number of entries in p_porder is taken as the order count for every row test
                ' below, including the index range tests.
                number_of_orders = p_porder.Length()

                progress = "3"
                ' When this returns true, column 2 of the heading and of all five row tables
                ' becomes a fixed 32 pixels wide, which gives the HD image room; each row that is
                ' filled sets its own width again further down. When it returns false, only rows
                ' that are actually filled set that column to zero, and the heading column is left
                ' as it was.
                If real_or_test_fenlenex() Then
                    tlpPlanned_order_heading.ColumnStyles(2).SizeType = SizeType.Absolute
                    ' SizeType is set to Absolute before Width so that the 32 is read as pixels
                    ' rather than as a percentage share of the table.
                    tlpPlanned_order_heading.ColumnStyles(2).Width = 32

                    tlpPlanned_order_row_1.ColumnStyles(2).SizeType = SizeType.Absolute
                    tlpPlanned_order_row_1.ColumnStyles(2).Width = 32

                    tlpPlanned_order_row_2.ColumnStyles(2).SizeType = SizeType.Absolute
                    tlpPlanned_order_row_2.ColumnStyles(2).Width = 32

                    tlpPlanned_order_row_3.ColumnStyles(2).SizeType = SizeType.Absolute
                    tlpPlanned_order_row_3.ColumnStyles(2).Width = 32

                    tlpPlanned_order_row_4.ColumnStyles(2).SizeType = SizeType.Absolute
                    tlpPlanned_order_row_4.ColumnStyles(2).Width = 32

                    tlpPlanned_order_row_5.ColumnStyles(2).SizeType = SizeType.Absolute
                    tlpPlanned_order_row_5.ColumnStyles(2).Width = 32

                End If

                ' Row 1 is filled only when there are at least two orders and its index is in
                ' range. With exactly one order, first_planned_order 0 passes the index test but
                ' not the count test, so row 1 keeps its previous text. Only the SF69 step further
                ' down, which sits outside this If, still writes the row's report label in that
                ' case.
                If number_of_orders > 1 Then
                    progress = "4"
                    If first_planned_order <= number_of_orders - 1 Then

                        If real_or_test_fenlenex() Then
                            tlpPlanned_order_row_1.ColumnStyles(2).SizeType = SizeType.Absolute
                            tlpPlanned_order_row_1.ColumnStyles(2).Width = 32
                            ' Only a value of exactly the string "1" shows the HD image. Any other
                            ' value, Nothing included, leaves the image empty.
                            If p_ZT_HD(first_planned_order) = "1" Then
                                p_ZTHD_1.Image = imgHD_whitesmoke
                            Else
                                p_ZTHD_1.Image = Nothing
                            End If
                        Else
                            tlpPlanned_order_row_1.ColumnStyles(2).SizeType = SizeType.Absolute
                            ' A zero-width absolute column hides this row's HD column completely,
                            ' whatever image it holds.
                            tlpPlanned_order_row_1.ColumnStyles(2).Width = 0
                        End If


                        ' SF322 and SF339 share one label per row. SF322 shows the planned setup
                        ' time rounded to one decimal with an h suffix, so 2.46 becomes "2.5h". If
                        ' SF339 is also active, its value overwrites that text, and if neither is
                        ' active the label is blank. The inner SF322 test in the Else below keeps
                        ' an SF322 text from being cleared when only SF339 is off.
                        If special_function322_status = "active" Then
                            lblSF322_po_planned_setup_time_row_1.Text = Math.Round(p_planned_setup_time_SF322(first_planned_order), 1).ToString + "h"
                        Else
                            lblSF322_po_planned_setup_time_row_1.Text = ""
                        End If

                        If special_function339_status = "active" Then
                            ' ToString without a format gives the value's default text, so no
                            ' rounding or unit suffix is added here, unlike the SF322 text.
                            lblSF322_po_planned_setup_time_row_1.Text = p_planned_SF339(first_planned_order).ToString()
                        Else
                            If special_function322_status <> "active" Then
                                lblSF322_po_planned_setup_time_row_1.Text = ""
                            End If
                        End If


                        ' SF306_color_planned_row gets the row number 1 to 5 and the order's
                        ' p_SF306 value, but only when SF306 is active and the part number is not
                        ' empty; otherwise it gets False. AndAlso keeps the part number from being
                        ' read when SF306 is off. A part number of Nothing compares equal to "" in
                        ' Visual Basic string comparison, so it also takes the False branch.
                        If special_function306_status = "active" AndAlso p_part_no(first_planned_order) <> "" Then
                            SF306_color_planned_row(1, p_SF306(first_planned_order))
                        Else
                            SF306_color_planned_row(1, False)
                        End If

                        p_porder_1.Text = p_porder(first_planned_order)

                        If special_function87_status = "active" Then
                            ' With SF87, the first line is the part number and operation
                            ' description joined by a space and cut to 200 characters, and the
                            ' second line is the part description cut to 200 characters. Both
                            ' branches then add five spaces and, with SF267 active, the extra
                            ' description. Because IIf evaluates both of its arguments,
                            ' p_extra_description_1 is indexed even when SF267 is off, so it needs
                            ' an entry at this index.
                            p_partno_1.Text = Strings.Left(IIf(IsNothing(p_part_no(first_planned_order)), "", p_part_no(first_planned_order)) & " " & IIf(IsNothing(p_op_desc(first_planned_order)), "", p_op_desc(first_planned_order)), 200) + vbCrLf + Strings.Left(IIf(IsNothing(p_part_description(first_planned_order)), "", p_part_description(first_planned_order)), 200) + Space(5) & IIf(special_function267_status = "active", p_extra_description_1(first_planned_order), "")
                        Else
                            ' Without SF87, the part number is not shortened and no operation
                            ' description is shown. This branch tests with IsDBNull, so a field
                            ' that is Nothing is passed through unchanged; the & operator then
                            ' treats it as an empty text.
                            p_partno_1.Text = IIf(IsDBNull(p_part_no(first_planned_order)), "", p_part_no(first_planned_order)) & vbCrLf & Strings.Left(IIf(IsDBNull(p_part_description(first_planned_order)), "", p_part_description(first_planned_order)), 200) + Space(5) & IIf(special_function267_status = "active", p_extra_description_1(first_planned_order), "")
                        End If

                        ''----------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
                        ''START
                        ''----------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
                        progress = "5.5"
                        ' Only this assignment has its own Try. If it throws, a fixed message
                        ' naming the method is logged, the label keeps its previous text, and the
                        ' rest of the row is still filled. The label shows the planned quantity
                        ' over the run quantity, with "0" standing in for a missing planned
                        ' quantity.
                        Try

                            p_planqty_1.Text = IIf(IsNothing(p_planqty(first_planned_order)), "0", p_planqty(first_planned_order)) & vbCrLf & IIf(IsNothing(p_runqty(first_planned_order)), "", p_runqty(first_planned_order))
                        Catch ex As Exception
                            logg("fill_planned_order_screen : ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        End Try


                        ' If() short-circuits, unlike IIf, so Substring is never called on a
                        ' missing date. Substring(0, 10) keeps the first ten characters, the
                        ' yyyy-MM-dd part of a yyyy-MM-dd HH:mm:ss text. The fallback text is
                        ' shown in full, time included. A stored text shorter than ten characters
                        ' makes Substring throw, and that goes to the outer Catch.
                        p_plan_start_1.Text = If(IsNothing(p_start_date(first_planned_order)), "1900-01-01 00:00:00", p_start_date(first_planned_order).Substring(0, 10)) & vbCrLf & If(IsNothing(p_end_date(first_planned_order)), "1900-01-01 00:00:00", p_end_date(first_planned_order).Substring(0, 10))

                        ''----------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
                        ''SLUT
                        ''----------------------------------------------------------------------------------------------------------------------------------------------------------------------------------

                        progress = "5.6"
                        ' The goods location is used both as the label text and as its tooltip, so
                        ' a location cut off by the column width can still be read in full by
                        ' hovering.
                        lblPlan_goods1.Text = IIf(IsNothing(p_goods_location(first_planned_order)), "", p_goods_location(first_planned_order))
                        ttpetouch.SetToolTip(lblPlan_goods1, IIf(IsNothing(p_goods_location(first_planned_order)), "", p_goods_location(first_planned_order)))

                        progress = "5.7"

                        ' A missing or zero quantity from the previous operation shows "-". Any
                        ' other value, negative ones included, is shown as it is. SF69 may replace
                        ' this text later.
                        If IIf(IsNothing(p_prev_op_qty(first_planned_order)), 0, p_prev_op_qty(first_planned_order)) = 0 Then
                            lblPlan_rapp1.Text = "-"

                        Else
                            lblPlan_rapp1.Text = p_prev_op_qty(first_planned_order)

                        End If

                        progress = "6"
                        ' Priority drives the operation label. Above 9998 the priority is hidden,
                        ' so operation 20 gives "20/-". Below 3 the order and operation labels
                        ' turn red, for example "20/2". Anything else gives operation/priority in
                        ' the current colour. The font reset further down sets the red again with
                        ' the same below-3 test.
                        If p_priority(first_planned_order) > 9998 Then
                            lblPlan_op1.Text = p_op_number(first_planned_order) & "/-"
                        Else
                            If p_priority(first_planned_order) < 3 Then
                                lblPlan_op1.ForeColor = Color.Red
                                p_porder_1.ForeColor = Color.Red
                                lblPlan_op1.Text = p_op_number(first_planned_order) & "/" & p_priority(first_planned_order)
                            Else
                                lblPlan_op1.Text = p_op_number(first_planned_order) & "/" & p_priority(first_planned_order)
                            End If
                        End If

                        ' With SF324, the p_erp_resource value is appended after another slash, so
                        ' "20/5" becomes "20/5/" followed by that value; this also applies to the
                        ' "20/-" form.
                        If special_function324_status = "active" Then
                            lblPlan_op1.Text = lblPlan_op1.Text + "/" + p_erp_resource(first_planned_order)
                        End If

                        ' Refresh repaints the label immediately instead of waiting for the next
                        ' paint message.
                        lblPlan_op1.Refresh()

                        progress = "7"
                        ' The material tests run one after another, and a later match overwrites
                        ' an earlier one. A max operation quantity of 0 gives red, a value between
                        ' 0 and the plan quantity gives yellow, and a value at or above the plan
                        ' quantity gives green. With a plan of 10, a max of 4 gives yellow and 12
                        ' gives green. A max of 0 with a plan of 0 first turns red and then green.
                        If bolMaterial_control = True Then
                            'calculate color based on if there is enough material

                            imgOrder_pl_material1.BackColor = Color.WhiteSmoke
                            If p_max_op_qty(first_planned_order) = 0 Then
                                imgOrder_pl_material1.BackColor = Color.Red
                            End If
                            If (p_max_op_qty(first_planned_order) < p_planqty(first_planned_order)) And p_max_op_qty(first_planned_order) > 0 Then
                                imgOrder_pl_material1.BackColor = Color.Yellow
                            End If
                            If (p_max_op_qty(first_planned_order) >= p_planqty(first_planned_order)) Then
                                imgOrder_pl_material1.BackColor = Color.Green
                            End If

                            ' WhiteSmoke is still set here only when p_max_op_qty is negative and
                            ' below the plan quantity. The same red, yellow and green rule is then
                            ' applied to the previous operation's quantity. For example, a max of
                            ' -1, a previous quantity of 4 and a plan of 10 give yellow; a
                            ' previous quantity of 10 gives green.
                            If imgOrder_pl_material1.BackColor = Color.WhiteSmoke Then
                                If p_prev_op_qty(first_planned_order) <= 0 Then
                                    imgOrder_pl_material1.BackColor = Color.Red
                                End If
                                If (p_prev_op_qty(first_planned_order) < p_planqty(first_planned_order)) And p_prev_op_qty(first_planned_order) > 0 Then
                                    imgOrder_pl_material1.BackColor = Color.Yellow
                                End If
                                If (p_prev_op_qty(first_planned_order) >= p_planqty(first_planned_order)) Then
                                    imgOrder_pl_material1.BackColor = Color.Green
                                End If
                            End If
                            ' The panel is made visible whatever colour it ended with, including
                            ' WhiteSmoke when neither quantity decided the colour.
                            imgOrder_pl_material1.Visible = True

                        End If

                        progress = "8"
                        ' With SF127 active and a non-zero p_sparr_rapp_torder, the material panel
                        ' gets imgVTG stretched over it, a border, and a span of two columns in
                        ' the row table. Otherwise it returns to one column with no picture or
                        ' border. The back colour set above is not changed here. When SF127 is off
                        ' nothing in this block runs, so span, picture and border stay as an
                        ' earlier fill left them.
                        If special_function127_status = "active" Then
                            If p_sparr_rapp_torder(first_planned_order) <> 0 Then
                                imgOrder_pl_material1.BackgroundImageLayout = ImageLayout.Stretch
                                imgOrder_pl_material1.Visible = True
                                imgOrder_pl_material1.Dock = DockStyle.Fill
                                imgOrder_pl_material1.BackgroundImage = imgVTG
                                imgOrder_pl_material1.BorderStyle = BorderStyle.FixedSingle
                                ' Spanning two columns lets the docked panel cover its own cell
                                ' and the next one, so the stretched picture gets both widths.
                                tlpPlanned_order_row_1.SetColumnSpan(imgOrder_pl_material1, 2)
                                imgOrder_pl_material1.Refresh()
                            Else
                                tlpPlanned_order_row_1.SetColumnSpan(imgOrder_pl_material1, 1)
                                imgOrder_pl_material1.BackgroundImage = Nothing
                                imgOrder_pl_material1.BorderStyle = BorderStyle.None
                                imgOrder_pl_material1.Refresh()
                            End If
                        End If

                        progress = "9"
                        ' Called for every filled row with that row's material panel, its row
                        ' table and its p_SF174_status value. It comes after the material colour
                        ' and the SF127 picture, so any change it makes to the panel is the last
                        ' one in that fill.
                        set_SF174_tool_status(imgOrder_pl_material1, tlpPlanned_order_row_1, p_SF174_status(first_planned_order))

                        ' The labels are reused for different orders as the list scrolls, so
                        ' colour and font are reset to black and regular on every fill, except
                        ' that an order of priority below 3 keeps its order and operation red.
                        ' Without this, a row would keep the red or bold styling of the order
                        ' shown there before. The overdue check below then applies on top of
                        ' these defaults.
                        progress = "10"
                        'set default fontsetting
                        p_porder_1.ForeColor = IIf(p_priority(first_planned_order) < 3, Color.Red, Color.Black)
                        p_porder_1.Font = New System.Drawing.Font(p_porder_1.Font, FontStyle.Regular)
                        lblPlan_op1.ForeColor = IIf(p_priority(first_planned_order) < 3, Color.Red, Color.Black)
                        lblPlan_op1.Font = New System.Drawing.Font(lblPlan_op1.Font, FontStyle.Regular)
                        p_partno_1.ForeColor = Color.Black
                        p_partno_1.Font = New System.Drawing.Font(p_partno_1.Font, FontStyle.Regular)
                        p_planqty_1.ForeColor = Color.Black
                        p_planqty_1.Font = New System.Drawing.Font(p_planqty_1.Font, FontStyle.Regular)
                        lblPlan_rapp1.ForeColor = Color.Black
                        lblPlan_rapp1.Font = New System.Drawing.Font(lblPlan_rapp1.Font, FontStyle.Regular)
                        p_plan_start_1.ForeColor = Color.Black
                        p_plan_start_1.Font = New System.Drawing.Font(p_plan_start_1.Font, FontStyle.Regular)
                        lblPlan_goods1.ForeColor = Color.Black
                        lblPlan_goods1.Font = New System.Drawing.Font(lblPlan_goods1.Font, FontStyle.Regular)

                        progress = "11"
                        'if colorfunction is active color in red if start date is before now
                        If special_function42_status = "active" Then
                            ' p_start_date holds text, and this comparison with Now relies on
                            ' Visual Basic converting that text to a date. A text that cannot be
                            ' converted throws and ends the fill in the outer Catch. When the
                            ' start is earlier than now, all seven labels of the row become red
                            ' and bold, replacing the defaults just set.
                            If p_start_date(first_planned_order) < Now Then
                                p_porder_1.ForeColor = Color.Red
                                p_porder_1.Font = New System.Drawing.Font(p_porder_1.Font, FontStyle.Bold)
                                lblPlan_op1.ForeColor = Color.Red
                                lblPlan_op1.Font = New System.Drawing.Font(lblPlan_op1.Font, FontStyle.Bold)
                                p_partno_1.ForeColor = Color.Red
                                p_partno_1.Font = New System.Drawing.Font(p_partno_1.Font, FontStyle.Bold)
                                p_planqty_1.ForeColor = Color.Red
                                p_planqty_1.Font = New System.Drawing.Font(p_planqty_1.Font, FontStyle.Bold)
                                lblPlan_rapp1.ForeColor = Color.Red
                                lblPlan_rapp1.Font = New System.Drawing.Font(lblPlan_rapp1.Font, FontStyle.Bold)
                                p_plan_start_1.ForeColor = Color.Red
                                p_plan_start_1.Font = New System.Drawing.Font(p_plan_start_1.Font, FontStyle.Bold)
                                lblPlan_goods1.ForeColor = Color.Red
                                lblPlan_goods1.Font = New System.Drawing.Font(lblPlan_goods1.Font, FontStyle.Bold)
                            End If
                        End If
                        '----------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
                        'Customer specific SF69
                        '----------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
                    End If
                End If
                'per 11.10.2024

                If special_function69_status = "active" And first_planned_order <= number_of_orders - 1 Then
                    ' SF69 replaces the previous-operation quantity with SF69_format of
                    ' p_planned_time. This test needs only the index to be in range, not the order
                    ' count used for the rest of row 1.
                    lblPlan_rapp1.Text = SF69_format(p_planned_time(first_planned_order))
                    lblPlan_rapp1.Refresh()
                End If
            End If

            progress = "12"
            ' Row 2 needs at least three orders and index first_planned_order + 1 to be in range.
            ' Both tests matter: with five orders and first_planned_order 4, the count test passes
            ' but index 5 does not exist, so the row is skipped and keeps its previous contents.
            If number_of_orders > 2 Then
                progress = "13"
                If (first_planned_order + 1) <= number_of_orders - 1 Then
                    ' Same layout rule as row 1: a 32-pixel column with the HD image for a "1"
                    ' when the function returns true, and a zero-width column otherwise.
                    If real_or_test_fenlenex() Then
                        tlpPlanned_order_row_2.ColumnStyles(2).SizeType = SizeType.Absolute
                        tlpPlanned_order_row_2.ColumnStyles(2).Width = 32
                        If p_ZT_HD(first_planned_order + 1) = "1" Then
                            p_ZTHD_2.Image = imgHD_whitesmoke
                        Else
                            p_ZTHD_2.Image = Nothing
                        End If
                    Else
                        tlpPlanned_order_row_2.ColumnStyles(2).SizeType = SizeType.Absolute
                        tlpPlanned_order_row_2.ColumnStyles(2).Width = 0
                    End If
                    If special_function322_status = "active" Then
                        ' For example, a setup time of 0.96 rounds to 1 and shows as "1h", because
                        ' the rounded Double is converted with its default text, which drops a
                        ' trailing .0.
                        lblSF322_po_planned_setup_time_row_2.Text = Math.Round(p_planned_setup_time_SF322(first_planned_order + 1), 1).ToString + "h"
                    Else
                        lblSF322_po_planned_setup_time_row_2.Text = ""
                    End If

                    If special_function339_status = "active" Then
                        lblSF322_po_planned_setup_time_row_2.Text = p_planned_SF339(first_planned_order + 1).ToString()
                    Else
                        If special_function322_status <> "active" Then
                            lblSF322_po_planned_setup_time_row_2.Text = ""
                        End If
                    End If


                    If special_function306_status = "active" AndAlso p_part_no(first_planned_order + 1) <> "" Then
                        SF306_color_planned_row(2, p_SF306(first_planned_order + 1))
                    Else
                        SF306_color_planned_row(2, False)
                    End If

                    ' From row 2 on, each row reads its fields at first_planned_order plus its row
                    ' number minus one, here + 1. Copying a row block therefore also means
                    ' changing every offset in it.
                    p_porder_2.Text = p_porder(first_planned_order + 1)
                    progress = "13_1"
                    If special_function87_status = "active" Then
                        p_partno_2.Text = Strings.Left(IIf(IsNothing(p_part_no(first_planned_order + 1)), "", p_part_no(first_planned_order + 1)) & " " & IIf(IsNothing(p_op_desc(first_planned_order + 1)), "", p_op_desc(first_planned_order + 1)), 200) + vbCrLf + Strings.Left(IIf(IsNothing(p_part_description(first_planned_order + 1)), "", p_part_description(first_planned_order + 1)), 200) + Space(5) & IIf(special_function267_status = "active", p_extra_description_1(first_planned_order + 1), "")
                    Else
                        p_partno_2.Text = IIf(IsDBNull(p_part_no(first_planned_order + 1)), "", p_part_no(first_planned_order + 1)) & vbCrLf & Strings.Left(IIf(IsDBNull(p_part_description(first_planned_order + 1)), "", p_part_description(first_planned_order + 1)), 200) + Space(5) & IIf(special_function267_status = "active", p_extra_description_1(first_planned_order + 1), "")
                    End If

                    '-----------------------
                    progress = "13_2"
                    ' Only the run quantity passes through get_safe_string; the planned quantity
                    ' is concatenated as stored.
                    p_planqty_2.Text = p_planqty(first_planned_order + 1) & vbCrLf & get_safe_string(p_runqty(first_planned_order + 1))
                    progress = "13_2_1"
                    Try
                        ' Substring runs before get_safe_string ever sees the value, so a missing
                        ' or short date throws here. The Catch then blanks the label, logs the
                        ' message and lets the rest of row 2 be filled.
                        p_plan_start_2.Text = get_safe_string(p_start_date(first_planned_order + 1).Substring(0, 10)) & vbCrLf & get_safe_string(p_end_date(first_planned_order + 1).Substring(0, 10))
                    Catch ex As Exception
                        p_plan_start_2.Text = ""
                        logg("Exception occurred in fill_planned_order_screen, trying to assign p_plan_start_2.Text, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End Try

                    progress = "13_2_2"
                    ' get_safe_string is applied separately to the text and to the tooltip, so
                    ' both show the same result for the same stored location.
                    lblPlan_goods2.Text = get_safe_string(p_goods_location(first_planned_order + 1))

                    progress = "13_2_3"
                    ttpetouch.SetToolTip(lblPlan_goods2, get_safe_string(p_goods_location(first_planned_order + 1)))

                    progress = "13_3"
                    ' Row 2 compares the stored value with 0 directly, with no Nothing test before
                    ' it. 0 shows "-" and any other value is shown as it is.
                    If p_prev_op_qty(first_planned_order + 1) = 0 Then
                        lblPlan_rapp2.Text = "-"
                    Else
                        lblPlan_rapp2.Text = p_prev_op_qty(first_planned_order + 1)
                    End If

                    progress = "13_4"
                    If p_priority(first_planned_order + 1) > 9998 Then
                        lblPlan_op2.Text = p_op_number(first_planned_order + 1) & "/-"
                    Else
                        ' For example, priority 1 on operation 30 gives "30/1" in red on both the
                        ' operation and order labels, while priority 9999 gives "30/-" in the
                        ' current colour.
                        If p_priority(first_planned_order + 1) < 3 Then
                            lblPlan_op2.ForeColor = Color.Red
                            p_porder_2.ForeColor = Color.Red
                            lblPlan_op2.Text = p_op_number(first_planned_order + 1) & "/" & p_priority(first_planned_order + 1)
                        Else
                            lblPlan_op2.Text = p_op_number(first_planned_order + 1) & "/" & p_priority(first_planned_order + 1)
                        End If
                    End If

                    If special_function324_status = "active" Then
                        lblPlan_op2.Text = lblPlan_op2.Text + "/" + p_erp_resource(first_planned_order + 1)
                    End If

                    progress = "13_5"
                    If bolMaterial_control = True Then
                        progress = "13_6"
                        imgOrder_pl_material2.BackColor = Color.WhiteSmoke
                        If p_max_op_qty(first_planned_order + 1) = 0 Then
                            imgOrder_pl_material2.BackColor = Color.Red
                        End If
                        ' For example, with a plan of 8, a max of 8 passes the yellow test's first
                        ' half but fails the less-than test, so the colour stays red-free and then
                        ' becomes green at the next test.
                        If (p_max_op_qty(first_planned_order + 1) < p_planqty(first_planned_order + 1)) And p_max_op_qty(first_planned_order + 1) > 0 Then
                            imgOrder_pl_material2.BackColor = Color.Yellow
                        End If
                        progress = "13_7"
                        If (p_max_op_qty(first_planned_order + 1) >= p_planqty(first_planned_order + 1)) Then
                            imgOrder_pl_material2.BackColor = Color.Green
                        End If
                        progress = "13_7"

                        If imgOrder_pl_material2.BackColor = Color.WhiteSmoke Then
                            If p_prev_op_qty(first_planned_order + 1) <= 0 Then
                                imgOrder_pl_material2.BackColor = Color.Red
                            End If
                            If (p_prev_op_qty(first_planned_order + 1) < p_planqty(first_planned_order + 1)) And p_prev_op_qty(first_planned_order + 1) > 0 Then
                                imgOrder_pl_material2.BackColor = Color.Yellow
                            End If
                            If (p_prev_op_qty(first_planned_order + 1) >= p_planqty(first_planned_order + 1)) Then
                                imgOrder_pl_material2.BackColor = Color.Green
                            End If
                            progress = "13_8"
                        End If
                        imgOrder_pl_material2.Visible = True
                        progress = "13_9"

                    End If

                    progress = "14"
                    If special_function127_status = "active" Then
                        ' Same SF127 picture rule as row 1, applied to row 2's panel and table;
                        ' the panel is shown even when material control left it hidden.
                        If p_sparr_rapp_torder(first_planned_order + 1) <> 0 Then
                            imgOrder_pl_material2.BackgroundImageLayout = ImageLayout.Stretch
                            imgOrder_pl_material2.Dock = DockStyle.Fill
                            imgOrder_pl_material2.Visible = True
                            imgOrder_pl_material2.BackgroundImage = imgVTG
                            imgOrder_pl_material2.BorderStyle = BorderStyle.FixedSingle
                            tlpPlanned_order_row_2.SetColumnSpan(imgOrder_pl_material2, 2)
                            imgOrder_pl_material2.Refresh()
                        Else
                            tlpPlanned_order_row_2.SetColumnSpan(imgOrder_pl_material2, 1)
                            imgOrder_pl_material2.BackgroundImage = Nothing
                            imgOrder_pl_material2.BorderStyle = BorderStyle.None
                            imgOrder_pl_material2.Refresh()
                        End If
                    End If

                    ' Same tool status call as row 1, for row 2's panel and table. It runs after
                    ' the SF127 block and before the font reset.
                    set_SF174_tool_status(imgOrder_pl_material2, tlpPlanned_order_row_2, p_SF174_status(first_planned_order + 1))
                    'set default fontsetting
                    p_porder_2.ForeColor = IIf(p_priority(first_planned_order + 1) < 3, Color.Red, Color.Black)
                    p_porder_2.Font = New System.Drawing.Font(p_porder_2.Font, FontStyle.Regular)
                    lblPlan_op2.ForeColor = IIf(p_priority(first_planned_order + 1) < 3, Color.Red, Color.Black)
                    lblPlan_op2.Font = New System.Drawing.Font(lblPlan_op2.Font, FontStyle.Regular)
                    p_partno_2.ForeColor = Color.Black
                    p_partno_2.Font = New System.Drawing.Font(p_partno_2.Font, FontStyle.Regular)
                    p_planqty_2.ForeColor = Color.Black
                    p_planqty_2.Font = New System.Drawing.Font(p_planqty_2.Font, FontStyle.Regular)
                    lblPlan_rapp2.ForeColor = Color.Black
                    lblPlan_rapp2.Font = New System.Drawing.Font(lblPlan_rapp2.Font, FontStyle.Regular)
                    p_plan_start_2.ForeColor = Color.Black
                    p_plan_start_2.Font = New System.Drawing.Font(p_plan_start_2.Font, FontStyle.Regular)
                    lblPlan_goods2.ForeColor = Color.Black
                    lblPlan_goods2.Font = New System.Drawing.Font(lblPlan_goods2.Font, FontStyle.Regular)

                    'if colorfunction is active color in red if start date is before now
                    If special_function42_status = "active" Then
                        If p_start_date(first_planned_order + 1) < Now Then
                            p_porder_2.ForeColor = Color.Red
                            p_porder_2.Font = New System.Drawing.Font(p_porder_2.Font, FontStyle.Bold)
                            lblPlan_op2.ForeColor = Color.Red
                            lblPlan_op2.Font = New System.Drawing.Font(lblPlan_op2.Font, FontStyle.Bold)
                            p_partno_2.ForeColor = Color.Red
                            p_partno_2.Font = New System.Drawing.Font(p_partno_2.Font, FontStyle.Bold)
                            p_planqty_2.ForeColor = Color.Red
                            p_planqty_2.Font = New System.Drawing.Font(p_planqty_2.Font, FontStyle.Bold)
                            lblPlan_rapp2.ForeColor = Color.Red
                            lblPlan_rapp2.Font = New System.Drawing.Font(lblPlan_rapp2.Font, FontStyle.Bold)
                            p_plan_start_2.ForeColor = Color.Red
                            p_plan_start_2.Font = New System.Drawing.Font(p_plan_start_2.Font, FontStyle.Bold)
                            lblPlan_goods2.ForeColor = Color.Red
                            lblPlan_goods2.Font = New System.Drawing.Font(lblPlan_goods2.Font, FontStyle.Bold)
                        End If
                    End If

                End If
                progress = "15"
                ' The SF69 text for row 2 is written after the whole row-2 block, so it replaces
                ' the "-" or quantity set above. This test needs only the index to be in range,
                ' not the count test.
                If special_function69_status = "active" And (first_planned_order + 1) <= number_of_orders - 1 Then
                    lblPlan_rapp2.Text = SF69_format(p_planned_time(first_planned_order + 1))
                End If
            End If

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'Check for 3 orders visible on screen
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            If number_of_orders > 3 Then
                progress = "26"
                ' For example, with four orders, row 3 is filled only for first_planned_order 0 or
                ' 1, because index first_planned_order + 2 must not exceed 3.
                If (first_planned_order + 2) <= number_of_orders - 1 Then

                    If real_or_test_fenlenex() Then
                        tlpPlanned_order_row_3.ColumnStyles(2).SizeType = SizeType.Absolute
                        tlpPlanned_order_row_3.ColumnStyles(2).Width = 32
                        If p_ZT_HD(first_planned_order + 2) = "1" Then
                            p_ZTHD_3.Image = imgHD_whitesmoke
                        Else
                            p_ZTHD_3.Image = Nothing
                        End If
                    Else
                        tlpPlanned_order_row_3.ColumnStyles(2).SizeType = SizeType.Absolute
                        tlpPlanned_order_row_3.ColumnStyles(2).Width = 0
                    End If


                    If special_function322_status = "active" Then
                        ' For example, a setup time of 3.14 rounds to 3.1 and shows as "3.1h";
                        ' with SF339 also active this text is replaced by the SF339 value.
                        lblSF322_po_planned_setup_time_row_3.Text = Math.Round(p_planned_setup_time_SF322(first_planned_order + 2), 1).ToString + "h"
                    Else
                        lblSF322_po_planned_setup_time_row_3.Text = ""
                    End If
                    If special_function339_status = "active" Then
                        lblSF322_po_planned_setup_time_row_3.Text = p_planned_SF339(first_planned_order + 2).ToString()
                    Else
                        If special_function322_status <> "active" Then
                            lblSF322_po_planned_setup_time_row_3.Text = ""
                        End If
                    End If

                    If special_function306_status = "active" AndAlso p_part_no(first_planned_order + 2) <> "" Then
                        SF306_color_planned_row(3, p_SF306(first_planned_order + 2))
                    Else
                        SF306_color_planned_row(3, False)
                    End If

                    p_porder_3.Text = p_porder(first_planned_order + 2)

                    If special_function87_status = "active" Then
                        p_partno_3.Text = Strings.Left(IIf(IsNothing(p_part_no(first_planned_order + 2)), "", p_part_no(first_planned_order + 2)) & " " & IIf(IsNothing(p_op_desc(first_planned_order + 2)), "", p_op_desc(first_planned_order + 2)), 200) + vbCrLf + Strings.Left(IIf(IsNothing(p_part_description(first_planned_order + 2)), "", p_part_description(first_planned_order + 2)), 200) + Space(5) & IIf(special_function267_status = "active", p_extra_description_1(first_planned_order + 2), "")
                    Else
                        p_partno_3.Text = IIf(IsDBNull(p_part_no(first_planned_order + 2)), "", p_part_no(first_planned_order + 2)) & vbCrLf & Strings.Left(IIf(IsDBNull(p_part_description(first_planned_order + 2)), "", p_part_description(first_planned_order + 2)), 200) + Space(5) & IIf(special_function267_status = "active", p_extra_description_1(first_planned_order + 2), "")
                    End If
                    ' From row 3 on, quantities, dates and goods location are written as stored,
                    ' with no missing-value handling and no local Try. A missing date, or one
                    ' shorter than ten characters, makes Substring throw. The outer Catch then
                    ' skips every later row, the SF152 pass and the refresh icon step.
                    p_planqty_3.Text = p_planqty(first_planned_order + 2) & vbCrLf & p_runqty(first_planned_order + 2)
                    p_plan_start_3.Text = p_start_date(first_planned_order + 2).Substring(0, 10) & vbCrLf & p_end_date(first_planned_order + 2).Substring(0, 10)
                    lblPlan_goods3.Text = p_goods_location(first_planned_order + 2)
                    ttpetouch.SetToolTip(lblPlan_goods3, p_goods_location(first_planned_order + 2))

                    ' 0 shows "-" and any other value is shown as it is; SF69 may replace this
                    ' text after the row is done.
                    If p_prev_op_qty(first_planned_order + 2) = 0 Then
                        lblPlan_rapp3.Text = "-"
                    Else
                        lblPlan_rapp3.Text = p_prev_op_qty(first_planned_order + 2)
                    End If
                    If p_priority(first_planned_order + 2) > 9998 Then
                        lblPlan_op3.Text = p_op_number(first_planned_order + 2) & "/-"
                    Else
                        If p_priority(first_planned_order + 2) < 3 Then
                            lblPlan_op3.ForeColor = Color.Red
                            p_porder_3.ForeColor = Color.Red
                            lblPlan_op3.Text = p_op_number(first_planned_order + 2) & "/" & p_priority(first_planned_order + 2)
                        Else
                            lblPlan_op3.Text = p_op_number(first_planned_order + 2) & "/" & p_priority(first_planned_order + 2)
                        End If
                    End If
                    If special_function324_status = "active" Then
                        lblPlan_op3.Text = lblPlan_op3.Text + "/" + p_erp_resource(first_planned_order + 2)
                    End If
                    If bolMaterial_control = True Then
                        imgOrder_pl_material3.BackColor = Color.WhiteSmoke
                        If p_max_op_qty(first_planned_order + 2) = 0 Then
                            imgOrder_pl_material3.BackColor = Color.Red
                        End If
                        ' For example, with a plan of 20, a max of 5 gives yellow, and a max of -3
                        ' leaves WhiteSmoke for the fallback below, where a previous quantity of 0
                        ' gives red.
                        If (p_max_op_qty(first_planned_order + 2) < p_planqty(first_planned_order + 2)) And p_max_op_qty(first_planned_order + 2) > 0 Then
                            imgOrder_pl_material3.BackColor = Color.Yellow
                        End If
                        If (p_max_op_qty(first_planned_order + 2) >= p_planqty(first_planned_order + 2)) Then
                            imgOrder_pl_material3.BackColor = Color.Green
                        End If

                        If imgOrder_pl_material3.BackColor = Color.WhiteSmoke Then
                            If p_prev_op_qty(first_planned_order + 2) <= 0 Then
                                imgOrder_pl_material3.BackColor = Color.Red
                            End If
                            If (p_prev_op_qty(first_planned_order + 2) < p_planqty(first_planned_order + 2)) And p_prev_op_qty(first_planned_order + 2) > 0 Then
                                imgOrder_pl_material3.BackColor = Color.Yellow
                            End If
                            If (p_prev_op_qty(first_planned_order + 2) >= p_planqty(first_planned_order + 2)) Then
                                imgOrder_pl_material3.BackColor = Color.Green
                            End If
                        End If
                        imgOrder_pl_material3.Visible = True


                    End If

                    If special_function127_status = "active" Then
                        If p_sparr_rapp_torder(first_planned_order + 2) <> 0 Then
                            imgOrder_pl_material3.BackgroundImageLayout = ImageLayout.Stretch
                            imgOrder_pl_material3.Dock = DockStyle.Fill
                            imgOrder_pl_material3.Visible = True
                            imgOrder_pl_material3.BackgroundImage = imgVTG
                            imgOrder_pl_material3.BorderStyle = BorderStyle.FixedSingle
                            tlpPlanned_order_row_3.SetColumnSpan(imgOrder_pl_material3, 2)
                            imgOrder_pl_material3.Refresh()
                        Else
                            tlpPlanned_order_row_3.SetColumnSpan(imgOrder_pl_material3, 1)
                            imgOrder_pl_material3.BackgroundImage = Nothing
                            imgOrder_pl_material3.BorderStyle = BorderStyle.None
                            imgOrder_pl_material3.Refresh()
                        End If
                    End If
                    ' The tool status call for row 3 again comes after the SF127 block and before
                    ' the font reset.
                    set_SF174_tool_status(imgOrder_pl_material3, tlpPlanned_order_row_3, p_SF174_status(first_planned_order + 2))
                    'set default fontsetting
                    p_porder_3.ForeColor = IIf(p_priority(first_planned_order + 2) < 3, Color.Red, Color.Black)
                    p_porder_3.Font = New System.Drawing.Font(p_porder_3.Font, FontStyle.Regular)
                    lblPlan_op3.ForeColor = IIf(p_priority(first_planned_order + 2) < 3, Color.Red, Color.Black)
                    lblPlan_op3.Font = New System.Drawing.Font(lblPlan_op3.Font, FontStyle.Regular)
                    p_partno_3.ForeColor = Color.Black
                    p_partno_3.Font = New System.Drawing.Font(p_partno_3.Font, FontStyle.Regular)
                    p_planqty_3.ForeColor = Color.Black
                    p_planqty_3.Font = New System.Drawing.Font(p_planqty_3.Font, FontStyle.Regular)
                    lblPlan_rapp3.ForeColor = Color.Black
                    lblPlan_rapp3.Font = New System.Drawing.Font(lblPlan_rapp3.Font, FontStyle.Regular)
                    p_plan_start_3.ForeColor = Color.Black
                    p_plan_start_3.Font = New System.Drawing.Font(p_plan_start_3.Font, FontStyle.Regular)
                    lblPlan_goods3.ForeColor = Color.Black
                    lblPlan_goods3.Font = New System.Drawing.Font(lblPlan_goods3.Font, FontStyle.Regular)
                    'if colorfunction is active color in red if start date is before now
                    If special_function42_status = "active" Then
                        If p_start_date(first_planned_order + 2) < Now Then
                            p_porder_3.ForeColor = Color.Red
                            p_porder_3.Font = New System.Drawing.Font(p_porder_3.Font, FontStyle.Bold)
                            lblPlan_op3.ForeColor = Color.Red
                            lblPlan_op3.Font = New System.Drawing.Font(lblPlan_op3.Font, FontStyle.Bold)
                            p_partno_3.ForeColor = Color.Red
                            p_partno_3.Font = New System.Drawing.Font(p_partno_3.Font, FontStyle.Bold)
                            p_planqty_3.ForeColor = Color.Red
                            p_planqty_3.Font = New System.Drawing.Font(p_planqty_3.Font, FontStyle.Bold)
                            lblPlan_rapp3.ForeColor = Color.Red
                            lblPlan_rapp3.Font = New System.Drawing.Font(lblPlan_rapp3.Font, FontStyle.Bold)
                            p_plan_start_3.ForeColor = Color.Red
                            p_plan_start_3.Font = New System.Drawing.Font(p_plan_start_3.Font, FontStyle.Bold)
                            lblPlan_goods3.ForeColor = Color.Red
                            lblPlan_goods3.Font = New System.Drawing.Font(lblPlan_goods3.Font, FontStyle.Bold)
                        End If
                    End If
                End If
                If special_function69_status = "active" And (first_planned_order + 2) <= number_of_orders - 1 Then
                    lblPlan_rapp3.Text = SF69_format(p_planned_time(first_planned_order + 2))
                End If
            End If

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'Check for 4 orders visible on screen
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            If number_of_orders > 4 Then
                ' Row 4's index is first_planned_order + 3. With five orders this is reached only
                ' when first_planned_order is 0 or 1.
                If (first_planned_order + 3) <= number_of_orders - 1 Then
                    If real_or_test_fenlenex() Then
                        tlpPlanned_order_row_4.ColumnStyles(2).SizeType = SizeType.Absolute
                        tlpPlanned_order_row_4.ColumnStyles(2).Width = 32
                        If p_ZT_HD(first_planned_order + 3) = "1" Then
                            p_ZTHD_4.Image = imgHD_whitesmoke
                        Else
                            p_ZTHD_4.Image = Nothing
                        End If
                    Else
                        tlpPlanned_order_row_4.ColumnStyles(2).SizeType = SizeType.Absolute
                        tlpPlanned_order_row_4.ColumnStyles(2).Width = 0
                    End If

                    If special_function322_status = "active" Then
                        lblSF322_po_planned_setup_time_row_4.Text = Math.Round(p_planned_setup_time_SF322(first_planned_order + 3), 1).ToString + "h"
                    Else
                        lblSF322_po_planned_setup_time_row_4.Text = ""
                    End If

                    If special_function339_status = "active" Then
                        lblSF322_po_planned_setup_time_row_4.Text = p_planned_SF339(first_planned_order + 3).ToString()
                    Else
                        If special_function322_status <> "active" Then
                            lblSF322_po_planned_setup_time_row_4.Text = ""
                        End If
                    End If


                    If special_function306_status = "active" AndAlso p_part_no(first_planned_order + 3) <> "" Then
                        SF306_color_planned_row(4, p_SF306(first_planned_order + 3))
                    Else
                        SF306_color_planned_row(4, False)
                    End If

                    p_porder_4.Text = p_porder(first_planned_order + 3)

                    If special_function87_status = "active" Then
                        p_partno_4.Text = Strings.Left(IIf(IsNothing(p_part_no(first_planned_order + 3)), "", p_part_no(first_planned_order + 3)) & " " & IIf(IsNothing(p_op_desc(first_planned_order + 3)), "", p_op_desc(first_planned_order + 3)), 200) + vbCrLf + Strings.Left(IIf(IsNothing(p_part_description(first_planned_order + 3)), "", p_part_description(first_planned_order + 3)), 200) + Space(5) & IIf(special_function267_status = "active", p_extra_description_1(first_planned_order + 3), "")
                    Else
                        p_partno_4.Text = IIf(IsDBNull(p_part_no(first_planned_order + 3)), "", p_part_no(first_planned_order + 3)) & vbCrLf & Strings.Left(IIf(IsDBNull(p_part_description(first_planned_order + 3)), "", p_part_description(first_planned_order + 3)), 200) + Space(5) & IIf(special_function267_status = "active", p_extra_description_1(first_planned_order + 3), "")
                    End If

                    ' Like row 3, these values are written as stored, so a missing or short date
                    ' here also ends the fill in the outer Catch.
                    p_planqty_4.Text = p_planqty(first_planned_order + 3) & vbCrLf & p_runqty(first_planned_order + 3)
                    p_plan_start_4.Text = p_start_date(first_planned_order + 3).Substring(0, 10) & vbCrLf & p_end_date(first_planned_order + 3).Substring(0, 10)
                    lblPlan_goods4.Text = p_goods_location(first_planned_order + 3)
                    ttpetouch.SetToolTip(lblPlan_goods4, p_goods_location(first_planned_order + 3))

                    If p_prev_op_qty(first_planned_order + 3) = 0 Then
                        lblPlan_rapp4.Text = "-"
                    Else
                        lblPlan_rapp4.Text = p_prev_op_qty(first_planned_order + 3)
                    End If
                    ' For example, priority 5 on operation 40 gives "40/5" in the current colour,
                    ' and with SF324 active "40/5/" followed by the p_erp_resource value.
                    If p_priority(first_planned_order + 3) > 9998 Then
                        lblPlan_op4.Text = p_op_number(first_planned_order + 3) & "/-"
                    Else
                        If p_priority(first_planned_order + 3) < 3 Then
                            lblPlan_op4.ForeColor = Color.Red
                            p_porder_4.ForeColor = Color.Red
                            lblPlan_op4.Text = p_op_number(first_planned_order + 3) & "/" & p_priority(first_planned_order + 3)
                        Else
                            lblPlan_op4.Text = p_op_number(first_planned_order + 3) & "/" & p_priority(first_planned_order + 3)
                        End If
                    End If
                    If special_function324_status = "active" Then
                        lblPlan_op4.Text = lblPlan_op4.Text + "/" + p_erp_resource(first_planned_order + 3)
                    End If
                    If bolMaterial_control = True Then
                        imgOrder_pl_material4.BackColor = Color.WhiteSmoke
                        If p_max_op_qty(first_planned_order + 3) = 0 Then
                            imgOrder_pl_material4.BackColor = Color.Red
                        End If
                        If (p_max_op_qty(first_planned_order + 3) < p_planqty(first_planned_order + 3)) And p_max_op_qty(first_planned_order + 3) > 0 Then
                            imgOrder_pl_material4.BackColor = Color.Yellow
                        End If
                        If (p_max_op_qty(first_planned_order + 3) >= p_planqty(first_planned_order + 3)) Then
                            imgOrder_pl_material4.BackColor = Color.Green
                        End If

                        If imgOrder_pl_material4.BackColor = Color.WhiteSmoke Then
                            If p_prev_op_qty(first_planned_order + 3) <= 0 Then
                                imgOrder_pl_material4.BackColor = Color.Red
                            End If
                            If (p_prev_op_qty(first_planned_order + 3) < p_planqty(first_planned_order + 3)) And p_prev_op_qty(first_planned_order + 3) > 0 Then
                                imgOrder_pl_material4.BackColor = Color.Yellow
                            End If
                            If (p_prev_op_qty(first_planned_order + 3) >= p_planqty(first_planned_order + 3)) Then
                                imgOrder_pl_material4.BackColor = Color.Green
                            End If
                        End If
                        imgOrder_pl_material4.Visible = True

                    End If

                    ' For rows 4 and 5 the SF127 branch changes the panel without calling Refresh,
                    ' so the change appears on the next normal repaint.
                    If special_function127_status = "active" Then
                        If p_sparr_rapp_torder(first_planned_order + 3) <> 0 Then
                            imgOrder_pl_material4.BackgroundImageLayout = ImageLayout.Stretch
                            imgOrder_pl_material4.Dock = DockStyle.Fill
                            imgOrder_pl_material4.Visible = True
                            imgOrder_pl_material4.BackgroundImage = imgVTG
                            imgOrder_pl_material4.BorderStyle = BorderStyle.FixedSingle

                            tlpPlanned_order_row_4.SetColumnSpan(imgOrder_pl_material4, 2)

                        Else
                            tlpPlanned_order_row_4.SetColumnSpan(imgOrder_pl_material4, 1)
                            imgOrder_pl_material4.BackgroundImage = Nothing
                            imgOrder_pl_material4.BorderStyle = BorderStyle.None

                        End If
                    End If
                    ' Row 4's tool status call uses the same argument order as the other rows:
                    ' panel, row table, p_SF174_status at the row's index.
                    set_SF174_tool_status(imgOrder_pl_material4, tlpPlanned_order_row_4, p_SF174_status(first_planned_order + 3))
                    'set default fontsetting
                    p_porder_4.ForeColor = IIf(p_priority(first_planned_order + 3) < 3, Color.Red, Color.Black)
                    p_porder_4.Font = New System.Drawing.Font(p_porder_4.Font, FontStyle.Regular)
                    lblPlan_op4.ForeColor = IIf(p_priority(first_planned_order + 3) < 3, Color.Red, Color.Black)
                    lblPlan_op4.Font = New System.Drawing.Font(lblPlan_op4.Font, FontStyle.Regular)
                    p_partno_4.ForeColor = Color.Black
                    p_partno_4.Font = New System.Drawing.Font(p_partno_4.Font, FontStyle.Regular)
                    p_planqty_4.ForeColor = Color.Black
                    p_planqty_4.Font = New System.Drawing.Font(p_planqty_4.Font, FontStyle.Regular)
                    lblPlan_rapp4.ForeColor = Color.Black
                    lblPlan_rapp4.Font = New System.Drawing.Font(lblPlan_rapp4.Font, FontStyle.Regular)
                    p_plan_start_4.ForeColor = Color.Black
                    p_plan_start_4.Font = New System.Drawing.Font(p_plan_start_4.Font, FontStyle.Regular)
                    lblPlan_goods4.ForeColor = Color.Black
                    lblPlan_goods4.Font = New System.Drawing.Font(lblPlan_goods4.Font, FontStyle.Regular)
                    'if colorfunction is active color in red if start date is before now
                    If special_function42_status = "active" Then
                        If p_start_date(first_planned_order + 3) < Now Then
                            p_porder_4.ForeColor = Color.Red
                            p_porder_4.Font = New System.Drawing.Font(p_porder_4.Font, FontStyle.Bold)
                            lblPlan_op4.ForeColor = Color.Red
                            lblPlan_op4.Font = New System.Drawing.Font(lblPlan_op4.Font, FontStyle.Bold)
                            p_partno_4.ForeColor = Color.Red
                            p_partno_4.Font = New System.Drawing.Font(p_partno_4.Font, FontStyle.Bold)
                            p_planqty_4.ForeColor = Color.Red
                            p_planqty_4.Font = New System.Drawing.Font(p_planqty_4.Font, FontStyle.Bold)
                            lblPlan_rapp4.ForeColor = Color.Red
                            lblPlan_rapp4.Font = New System.Drawing.Font(lblPlan_rapp4.Font, FontStyle.Bold)
                            p_plan_start_4.ForeColor = Color.Red
                            p_plan_start_4.Font = New System.Drawing.Font(p_plan_start_4.Font, FontStyle.Bold)
                            lblPlan_goods4.ForeColor = Color.Red
                            lblPlan_goods4.Font = New System.Drawing.Font(lblPlan_goods4.Font, FontStyle.Bold)
                        End If
                    End If
                End If
                If special_function69_status = "active" And (first_planned_order + 3) <= number_of_orders - 1 Then
                    lblPlan_rapp4.Text = SF69_format(p_planned_time(first_planned_order + 3))
                End If
            End If

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'Check for 5 orders visible on screen
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            If number_of_orders > 5 Then
                ' Row 5's index is first_planned_order + 4. With exactly six orders, this is
                ' reachable only when first_planned_order is 0 or 1.
                If (first_planned_order + 4) <= number_of_orders - 1 Then
                    If real_or_test_fenlenex() Then
                        tlpPlanned_order_row_5.ColumnStyles(2).SizeType = SizeType.Absolute
                        tlpPlanned_order_row_5.ColumnStyles(2).Width = 32
                        If p_ZT_HD(first_planned_order + 4) = "1" Then
                            p_ZTHD_5.Image = imgHD_whitesmoke
                        Else
                            p_ZTHD_5.Image = Nothing
                        End If
                    Else
                        tlpPlanned_order_row_5.ColumnStyles(2).SizeType = SizeType.Absolute
                        tlpPlanned_order_row_5.ColumnStyles(2).Width = 0
                    End If

                    If special_function322_status = "active" Then
                        lblSF322_po_planned_setup_time_row_5.Text = Math.Round(p_planned_setup_time_SF322(first_planned_order + 4), 1).ToString + "h"
                    Else
                        lblSF322_po_planned_setup_time_row_5.Text = ""
                    End If

                    If special_function339_status = "active" Then
                        lblSF322_po_planned_setup_time_row_5.Text = p_planned_SF339(first_planned_order + 4).ToString()
                    Else
                        If special_function322_status <> "active" Then
                            lblSF322_po_planned_setup_time_row_5.Text = ""
                        End If
                    End If

                    If special_function306_status = "active" AndAlso p_part_no(first_planned_order + 4) <> "" Then
                        SF306_color_planned_row(5, p_SF306(first_planned_order + 4))
                    Else
                        SF306_color_planned_row(5, False)
                    End If

                    p_porder_5.Text = p_porder(first_planned_order + 4)

                    If special_function87_status = "active" Then
                        p_partno_5.Text = Strings.Left(IIf(IsNothing(p_part_no(first_planned_order + 4)), "", p_part_no(first_planned_order + 4)) & " " & IIf(IsNothing(p_op_desc(first_planned_order + 4)), "", p_op_desc(first_planned_order + 4)), 200) + vbCrLf + Strings.Left(IIf(IsNothing(p_part_description(first_planned_order + 4)), "", p_part_description(first_planned_order + 4)), 200) + Space(5) & IIf(special_function267_status = "active", p_extra_description_1(first_planned_order + 4), "")
                    Else
                        p_partno_5.Text = IIf(IsDBNull(p_part_no(first_planned_order + 4)), "", p_part_no(first_planned_order + 4)) & vbCrLf & Strings.Left(IIf(IsDBNull(p_part_description(first_planned_order + 4)), "", p_part_description(first_planned_order + 4)), 200) + Space(5) & IIf(special_function267_status = "active", p_extra_description_1(first_planned_order + 4), "")
                    End If

                    ' As in rows 3 and 4, there is no missing-value handling here; a failure ends
                    ' the fill in the outer Catch and is logged with marker "26".
                    p_planqty_5.Text = p_planqty(first_planned_order + 4) & vbCrLf & p_runqty(first_planned_order + 4)
                    p_plan_start_5.Text = p_start_date(first_planned_order + 4).Substring(0, 10) & vbCrLf & p_end_date(first_planned_order + 4).Substring(0, 10)
                    lblPlan_goods5.Text = p_goods_location(first_planned_order + 4)
                    ttpetouch.SetToolTip(lblPlan_goods5, p_goods_location(first_planned_order + 4))

                    If p_prev_op_qty(first_planned_order + 4) = 0 Then
                        lblPlan_rapp5.Text = "-"
                    Else
                        lblPlan_rapp5.Text = p_prev_op_qty(first_planned_order + 4)
                    End If

                    If p_priority(first_planned_order + 4) > 9998 Then
                        lblPlan_op5.Text = p_op_number(first_planned_order + 4) & "/-"
                    Else
                        If p_priority(first_planned_order + 4) < 3 Then
                            lblPlan_op5.ForeColor = Color.Red
                            p_porder_5.ForeColor = Color.Red
                            lblPlan_op5.Text = p_op_number(first_planned_order + 4) & "/" & p_priority(first_planned_order + 4)
                        Else
                            lblPlan_op5.Text = p_op_number(first_planned_order + 4) & "/" & p_priority(first_planned_order + 4)
                        End If
                    End If
                    If special_function324_status = "active" Then
                        lblPlan_op5.Text = lblPlan_op5.Text + "/" + p_erp_resource(first_planned_order + 4)
                    End If
                    If bolMaterial_control = True Then
                        imgOrder_pl_material5.BackColor = Color.WhiteSmoke
                        If p_max_op_qty(first_planned_order + 4) = 0 Then
                            imgOrder_pl_material5.BackColor = Color.Red
                        End If
                        If (p_max_op_qty(first_planned_order + 4) < p_planqty(first_planned_order + 4)) And p_max_op_qty(first_planned_order + 4) > 0 Then
                            imgOrder_pl_material5.BackColor = Color.Yellow
                        End If
                        If (p_max_op_qty(first_planned_order + 4) >= p_planqty(first_planned_order + 4)) Then
                            imgOrder_pl_material5.BackColor = Color.Green
                        End If

                        If imgOrder_pl_material5.BackColor = Color.WhiteSmoke Then
                            If p_prev_op_qty(first_planned_order + 4) <= 0 Then
                                imgOrder_pl_material5.BackColor = Color.Red
                            End If
                            If (p_prev_op_qty(first_planned_order + 4) < p_planqty(first_planned_order + 4)) And p_prev_op_qty(first_planned_order + 4) > 0 Then
                                imgOrder_pl_material5.BackColor = Color.Yellow
                            End If
                            If (p_prev_op_qty(first_planned_order + 4) >= p_planqty(first_planned_order + 4)) Then
                                imgOrder_pl_material5.BackColor = Color.Green
                            End If
                        End If
                        imgOrder_pl_material5.Visible = True


                    End If
                    If special_function127_status = "active" Then
                        If p_sparr_rapp_torder(first_planned_order + 4) <> 0 Then
                            imgOrder_pl_material5.BackgroundImageLayout = ImageLayout.Stretch
                            imgOrder_pl_material5.Dock = DockStyle.Fill
                            imgOrder_pl_material5.Visible = True
                            imgOrder_pl_material5.BackgroundImage = imgVTG
                            imgOrder_pl_material5.BorderStyle = BorderStyle.FixedSingle
                            tlpPlanned_order_row_5.SetColumnSpan(imgOrder_pl_material5, 2)
                        Else
                            tlpPlanned_order_row_5.SetColumnSpan(imgOrder_pl_material5, 1)
                            imgOrder_pl_material5.BackgroundImage = Nothing
                            imgOrder_pl_material5.BorderStyle = BorderStyle.None
                        End If
                    End If

                    ' The tool status call for row 5 closes the layout steps of the last row; the
                    ' font reset and overdue styling follow.
                    set_SF174_tool_status(imgOrder_pl_material5, tlpPlanned_order_row_5, p_SF174_status(first_planned_order + 4))
                    'set default fontsetting
                    p_porder_5.ForeColor = IIf(p_priority(first_planned_order + 4) < 3, Color.Red, Color.Black)
                    p_porder_5.Font = New System.Drawing.Font(p_porder_5.Font, FontStyle.Regular)
                    lblPlan_op5.ForeColor = IIf(p_priority(first_planned_order + 4) < 3, Color.Red, Color.Black)
                    lblPlan_op5.Font = New System.Drawing.Font(lblPlan_op5.Font, FontStyle.Regular)
                    p_partno_5.ForeColor = Color.Black
                    p_partno_5.Font = New System.Drawing.Font(p_partno_5.Font, FontStyle.Regular)
                    p_planqty_5.ForeColor = Color.Black
                    p_planqty_5.Font = New System.Drawing.Font(p_planqty_5.Font, FontStyle.Regular)
                    lblPlan_rapp5.ForeColor = Color.Black
                    lblPlan_rapp5.Font = New System.Drawing.Font(lblPlan_rapp5.Font, FontStyle.Regular)
                    p_plan_start_5.ForeColor = Color.Black
                    p_plan_start_5.Font = New System.Drawing.Font(p_plan_start_5.Font, FontStyle.Regular)
                    lblPlan_goods5.ForeColor = Color.Black
                    lblPlan_goods5.Font = New System.Drawing.Font(lblPlan_goods5.Font, FontStyle.Regular)
                    'if colorfunction is active color in red if start date is before now
                    If special_function42_status = "active" Then
                        If p_start_date(first_planned_order + 4) < Now Then
                            p_porder_5.ForeColor = Color.Red
                            p_porder_5.Font = New System.Drawing.Font(p_porder_5.Font, FontStyle.Bold)
                            lblPlan_op5.ForeColor = Color.Red
                            lblPlan_op5.Font = New System.Drawing.Font(lblPlan_op5.Font, FontStyle.Bold)
                            p_partno_5.ForeColor = Color.Red
                            p_partno_5.Font = New System.Drawing.Font(p_partno_5.Font, FontStyle.Bold)
                            p_planqty_5.ForeColor = Color.Red
                            p_planqty_5.Font = New System.Drawing.Font(p_planqty_5.Font, FontStyle.Bold)
                            lblPlan_rapp5.ForeColor = Color.Red
                            lblPlan_rapp5.Font = New System.Drawing.Font(lblPlan_rapp5.Font, FontStyle.Bold)
                            p_plan_start_5.ForeColor = Color.Red
                            p_plan_start_5.Font = New System.Drawing.Font(p_plan_start_5.Font, FontStyle.Bold)
                            lblPlan_goods5.ForeColor = Color.Red
                            lblPlan_goods5.Font = New System.Drawing.Font(lblPlan_goods5.Font, FontStyle.Bold)
                        End If
                    End If
                End If
                If special_function69_status = "active" And (first_planned_order + 4) <= number_of_orders - 1 Then
                    lblPlan_rapp5.Text = SF69_format(p_planned_time(first_planned_order + 4))
                End If
            End If

            ' When SF152 is active, all five rows are rewritten afterwards, whatever the order
            ' count. The start column gets SF152_format of the start date. The goods label is
            ' taken over for SF152_format_first_part of the end date, and a separate label gets
            ' the second part. Both take the start label's font, so they follow any red bold
            ' overdue styling.
            Try
                'Customer specific function 
                If special_function152_status = "active" Then
                    ' IsDate decides for each row separately. A start text it cannot read blanks
                    ' the start column and leaves the goods and finish labels as they were.
                    If Microsoft.VisualBasic.IsDate(p_start_date(first_planned_order)) Then
                        p_plan_start_1.Text = SF152_format(p_start_date(first_planned_order))
                        lblPlan_goods1.Text = SF152_format_first_part(p_end_date(first_planned_order))
                        lblPlan_finished_SF152_1.Text = SF152_format_second_part(p_end_date(first_planned_order))
                        lblPlan_goods1.Font = p_plan_start_1.Font
                        lblPlan_finished_SF152_1.Font = p_plan_start_1.Font
                    Else
                        p_plan_start_1.Text = ""
                    End If
                    If Microsoft.VisualBasic.IsDate(p_start_date(first_planned_order + 1)) Then
                        p_plan_start_2.Text = SF152_format(p_start_date(first_planned_order + 1))
                        lblPlan_goods2.Text = SF152_format_first_part(p_end_date(first_planned_order + 1))
                        lblPlan_finished_SF152_2.Text = SF152_format_second_part(p_end_date(first_planned_order + 1))
                        lblPlan_goods2.Font = p_plan_start_2.Font
                        lblPlan_finished_SF152_2.Font = p_plan_start_2.Font
                    Else
                        p_plan_start_2.Text = ""
                    End If
                    If Microsoft.VisualBasic.IsDate(p_start_date(first_planned_order + 2)) Then
                        p_plan_start_3.Text = SF152_format(p_start_date(first_planned_order + 2))
                        lblPlan_goods3.Text = SF152_format_first_part(p_end_date(first_planned_order + 2))
                        lblPlan_finished_SF152_3.Text = SF152_format_second_part(p_end_date(first_planned_order + 2))
                        lblPlan_goods3.Font = p_plan_start_3.Font
                        lblPlan_finished_SF152_3.Font = p_plan_start_3.Font
                    Else
                        p_plan_start_3.Text = ""
                    End If
                    If Microsoft.VisualBasic.IsDate(p_start_date(first_planned_order + 3)) Then
                        p_plan_start_4.Text = SF152_format(p_start_date(first_planned_order + 3))
                        lblPlan_goods4.Text = SF152_format_first_part(p_end_date(first_planned_order + 3))
                        lblPlan_finished_SF152_4.Text = SF152_format_second_part(p_end_date(first_planned_order + 3))
                        lblPlan_goods4.Font = p_plan_start_4.Font
                        lblPlan_finished_SF152_4.Font = p_plan_start_4.Font
                    Else
                        p_plan_start_4.Text = ""
                    End If
                    ' Indexes up to first_planned_order + 4 are read without a range test. Any
                    ' exception, such as an index past the end of p_start_date, lands in the empty
                    ' Catch below with nothing logged. The rows already rewritten keep the SF152
                    ' text, and the rest keep the text set above.
                    If Microsoft.VisualBasic.IsDate(p_start_date(first_planned_order + 4)) Then
                        p_plan_start_5.Text = SF152_format(p_start_date(first_planned_order + 4))
                        lblPlan_goods5.Text = SF152_format_first_part(p_end_date(first_planned_order + 4))
                        lblPlan_finished_SF152_5.Text = SF152_format_second_part(p_end_date(first_planned_order + 4))
                        lblPlan_goods5.Font = p_plan_start_5.Font
                        lblPlan_finished_SF152_5.Font = p_plan_start_5.Font
                    Else
                        p_plan_start_5.Text = ""
                    End If
                End If

            Catch ex As Exception
            End Try
            'show refresh icon only if both sql and ls read completed successfully
            If read_running_orders_success And read_planned_orders_success Then
                last_order_update_image.Visible = True
            Else
                ' This step runs only when nothing above reached the outer Catch. When a read did
                ' not succeed, the icon is hidden only if r_part_no is not Nothing; with r_part_no
                ' Nothing, its visibility is left as it was.
                If Not IsNothing(r_part_no) Then
                    last_order_update_image.Visible = False
                End If
            End If

        Catch ex As Exception
            ' Any exception not caught lower down ends the fill here. The log entry carries the
            ' message, the progress marker and the stack trace. Rows after the failing step keep
            ' their earlier contents.
            logg("Errors occurred in fill_planned_order_Screen, message : " + ex.Message + vbCrLf + "Progress : " + progress + vbCrLf + ex.StackTrace, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' Runs on every exit from the Try, both after success and after a logged failure, so
            ' copy_row_settings_to_header always gets row 1's table and the heading table, even
            ' when filling stopped part way. The early exit for another tab happens before the Try
            ' and does not reach this call.
            copy_row_settings_to_header(tlpPlanned_order_row_1, tlpPlanned_order_heading)
        End Try

    End Sub

End Class
