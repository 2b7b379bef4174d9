' Places three transaction grids on their tab pages, sizes them to fill the page below and to the
' right of fixed offsets, and then appends 480 per-row controls to AlTransactions_controls in a
' fixed order. Each grid is sized from its tab page's dimensions at the moment of the call, then
' anchored on all four sides so it follows later resizing of the page. The collection is filled as
' 24 blocks of 20, one block per kind of control, with suffixes 1 through 20 in order inside each
' block, so a control's place depends only on its block and its suffix. Any exception is logged,
' recorded as a breadcrumb and sent to Bugsnag, then swallowed, so whatever was done before the
' failure stays in place.
Imports Bugsnag

Partial Public Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Takes no input and returns nothing; all its effects are on tab pages, grid controls and
    ''' AlTransactions_controls. Every grid field and AlTransactions_controls must already be set,
    ''' because a Nothing grid throws on its first property assignment and a Nothing collection
    ''' throws on the first Add, which sends control straight to the Catch. Nothing here clears
    ''' AlTransactions_controls first, so the positions worked out in the comments below assume it
    ''' is empty when this method starts.
    ''' </summary>
    Private Sub add_transactions_controls()

        ' A single Try covers all three grid placements and all 480 Adds, so an exception part way
        ' through skips every later step without undoing the earlier ones. For example, a failure
        ' while adding the io5 labels leaves the grids placed and only the first 180 entries in
        ' AlTransactions_controls.
        Try

            ' Adds the hourly history grid to its tab page before setting its bounds, so Left,
            ' Top, Width and Height below are measured in that tab page's client coordinates.
            tabpHist_per_hour.Controls.Add(ttTransaction_table_transactions_historical_hour)
            ' A fixed 166-pixel left offset leaves a strip on the left of the tab page uncovered
            ' by the grid; the same offset is used for all three grids.
            ttTransaction_table_transactions_historical_hour.Left = 166
            ' Width is the tab page's current width minus the left offset, so the grid's right
            ' edge lands exactly on the page's right edge. For example, a page 1000 pixels wide
            ' gives a width of 834. The value is computed once, from the page size at the time of
            ' this call.
            ttTransaction_table_transactions_historical_hour.Width = tabpHist_per_hour.Width - ttTransaction_table_transactions_historical_hour.Left

            ' A fixed 41-pixel top offset leaves a band above the grid; all three grids use the
            ' same value.
            ttTransaction_table_transactions_historical_hour.Top = 41
            ' Height is the tab page's height minus the top offset, so the bottom edge meets the
            ' page's bottom edge. For example, a page 600 pixels high gives 559.
            ttTransaction_table_transactions_historical_hour.Height = tabpHist_per_hour.Height - ttTransaction_table_transactions_historical_hour.Top

            ' Anchoring on all four sides is set after the bounds, so the gaps it preserves are
            ' the ones just computed: 166 on the left, 41 on top and zero on the right and bottom.
            ' When the tab page is resized, the grid stretches with it instead of keeping its
            ' original size.
            ttTransaction_table_transactions_historical_hour.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right

            ' Same placement as the hourly grid, applied to today's transactions grid on
            ' tabpTransactions: add to the page first, then left offset 166 and width taken from
            ' the page's width.
            tabpTransactions.Controls.Add(ttTransaction_table_transactions_today)
            ttTransaction_table_transactions_today.Left = 166
            ttTransaction_table_transactions_today.Width = tabpTransactions.Width - ttTransaction_table_transactions_today.Left

            ' Same 41-pixel top offset and height taken from the page, so the grid reaches the
            ' bottom of tabpTransactions. For example, a page 700 pixels high gives a height of
            ' 659.
            ttTransaction_table_transactions_today.Top = 41
            ttTransaction_table_transactions_today.Height = tabpTransactions.Height - ttTransaction_table_transactions_today.Top

            ' Anchored on all sides after sizing, so today's grid keeps its zero right and bottom
            ' gaps as tabpTransactions resizes.
            ttTransaction_table_transactions_today.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right

            ' Third grid, the per-day history grid, added to tabpHistory_per_day with the same
            ' 166-pixel left offset and a width filling the rest of the page.
            tabpHistory_per_day.Controls.Add(ttTransaction_table_transactions_historical)
            ttTransaction_table_transactions_historical.Left = 166
            ttTransaction_table_transactions_historical.Width = tabpHistory_per_day.Width - ttTransaction_table_transactions_historical.Left

            ' Same top offset and page-filling height as the other two grids, so the three tab
            ' pages share one layout.
            ttTransaction_table_transactions_historical.Top = 41
            ttTransaction_table_transactions_historical.Height = tabpHistory_per_day.Height - ttTransaction_table_transactions_historical.Top

            ' Four-side anchoring for the daily grid. If any offset is changed for one grid, the
            ' other two keep the old values unless they are changed as well.
            ttTransaction_table_transactions_historical.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right

            ' Block 1 of 24, the panels, fills entries 1 to 20 of AlTransactions_controls, with
            ' suffix n at entry n. Because every block holds exactly 20 controls added in suffix
            ' order, the control with suffix n in block k (counting blocks from 1) lands at entry
            ' (k-1)*20+n. Any code that reaches these controls by position depends on this exact
            ' order and on every block keeping 20 members.
            AlTransactions_controls.Add(pnlTransactions1)
            AlTransactions_controls.Add(pnlTransactions2)
            AlTransactions_controls.Add(pnlTransactions3)
            AlTransactions_controls.Add(pnlTransactions4)
            AlTransactions_controls.Add(pnlTransactions5)
            AlTransactions_controls.Add(pnlTransactions6)
            AlTransactions_controls.Add(pnlTransactions7)
            AlTransactions_controls.Add(pnlTransactions8)
            AlTransactions_controls.Add(pnlTransactions9)
            AlTransactions_controls.Add(pnlTransactions10)
            AlTransactions_controls.Add(pnlTransactions11)
            AlTransactions_controls.Add(pnlTransactions12)
            AlTransactions_controls.Add(pnlTransactions13)
            AlTransactions_controls.Add(pnlTransactions14)
            AlTransactions_controls.Add(pnlTransactions15)
            AlTransactions_controls.Add(pnlTransactions16)
            AlTransactions_controls.Add(pnlTransactions17)
            AlTransactions_controls.Add(pnlTransactions18)
            AlTransactions_controls.Add(pnlTransactions19)
            AlTransactions_controls.Add(pnlTransactions20)


            ' Block 2, the time labels, fills entries 21 to 40. For example, lblTransactions_time5
            ' is entry (2-1)*20+5 = 25, which is 20 places after pnlTransactions5 at entry 5.
            AlTransactions_controls.Add(lblTransactions_time1)
            AlTransactions_controls.Add(lblTransactions_time2)
            AlTransactions_controls.Add(lblTransactions_time3)
            AlTransactions_controls.Add(lblTransactions_time4)
            AlTransactions_controls.Add(lblTransactions_time5)
            AlTransactions_controls.Add(lblTransactions_time6)
            AlTransactions_controls.Add(lblTransactions_time7)
            AlTransactions_controls.Add(lblTransactions_time8)
            AlTransactions_controls.Add(lblTransactions_time9)
            AlTransactions_controls.Add(lblTransactions_time10)
            AlTransactions_controls.Add(lblTransactions_time11)
            AlTransactions_controls.Add(lblTransactions_time12)
            AlTransactions_controls.Add(lblTransactions_time13)
            AlTransactions_controls.Add(lblTransactions_time14)
            AlTransactions_controls.Add(lblTransactions_time15)
            AlTransactions_controls.Add(lblTransactions_time16)
            AlTransactions_controls.Add(lblTransactions_time17)
            AlTransactions_controls.Add(lblTransactions_time18)
            AlTransactions_controls.Add(lblTransactions_time19)
            AlTransactions_controls.Add(lblTransactions_time20)

            ' Block 3, the picTransactions_sr picture boxes, fills entries 41 to 60. These are
            ' separate from the lblTransactions_sr labels added much later in block 20, so the two
            ' sr groups must not be confused when positions are computed.
            AlTransactions_controls.Add(picTransactions_sr1)
            AlTransactions_controls.Add(picTransactions_sr2)
            AlTransactions_controls.Add(picTransactions_sr3)
            AlTransactions_controls.Add(picTransactions_sr4)
            AlTransactions_controls.Add(picTransactions_sr5)
            AlTransactions_controls.Add(picTransactions_sr6)
            AlTransactions_controls.Add(picTransactions_sr7)
            AlTransactions_controls.Add(picTransactions_sr8)
            AlTransactions_controls.Add(picTransactions_sr9)
            AlTransactions_controls.Add(picTransactions_sr10)
            AlTransactions_controls.Add(picTransactions_sr11)
            AlTransactions_controls.Add(picTransactions_sr12)
            AlTransactions_controls.Add(picTransactions_sr13)
            AlTransactions_controls.Add(picTransactions_sr14)
            AlTransactions_controls.Add(picTransactions_sr15)
            AlTransactions_controls.Add(picTransactions_sr16)
            AlTransactions_controls.Add(picTransactions_sr17)
            AlTransactions_controls.Add(picTransactions_sr18)
            AlTransactions_controls.Add(picTransactions_sr19)
            AlTransactions_controls.Add(picTransactions_sr20)

            ' Block 4, the picTransactions_ss picture boxes, fills entries 61 to 80. For example,
            ' picTransactions_ss20 is the 80th entry, the last one before the io label blocks
            ' begin.
            AlTransactions_controls.Add(picTransactions_ss1)
            AlTransactions_controls.Add(picTransactions_ss2)
            AlTransactions_controls.Add(picTransactions_ss3)
            AlTransactions_controls.Add(picTransactions_ss4)
            AlTransactions_controls.Add(picTransactions_ss5)
            AlTransactions_controls.Add(picTransactions_ss6)
            AlTransactions_controls.Add(picTransactions_ss7)
            AlTransactions_controls.Add(picTransactions_ss8)
            AlTransactions_controls.Add(picTransactions_ss9)
            AlTransactions_controls.Add(picTransactions_ss10)
            AlTransactions_controls.Add(picTransactions_ss11)
            AlTransactions_controls.Add(picTransactions_ss12)
            AlTransactions_controls.Add(picTransactions_ss13)
            AlTransactions_controls.Add(picTransactions_ss14)
            AlTransactions_controls.Add(picTransactions_ss15)
            AlTransactions_controls.Add(picTransactions_ss16)
            AlTransactions_controls.Add(picTransactions_ss17)
            AlTransactions_controls.Add(picTransactions_ss18)
            AlTransactions_controls.Add(picTransactions_ss19)
            AlTransactions_controls.Add(picTransactions_ss20)

            ' Block 5, the io0 labels, fills entries 81 to 100. This starts a run of ten
            ' consecutive io blocks, io0 to io9, that together fill entries 81 to 280. The io
            ' digit d maps to block d+5.
            AlTransactions_controls.Add(lblTransactions_io0_1)
            AlTransactions_controls.Add(lblTransactions_io0_2)
            AlTransactions_controls.Add(lblTransactions_io0_3)
            AlTransactions_controls.Add(lblTransactions_io0_4)
            AlTransactions_controls.Add(lblTransactions_io0_5)
            AlTransactions_controls.Add(lblTransactions_io0_6)
            AlTransactions_controls.Add(lblTransactions_io0_7)
            AlTransactions_controls.Add(lblTransactions_io0_8)
            AlTransactions_controls.Add(lblTransactions_io0_9)
            AlTransactions_controls.Add(lblTransactions_io0_10)
            AlTransactions_controls.Add(lblTransactions_io0_11)
            AlTransactions_controls.Add(lblTransactions_io0_12)
            AlTransactions_controls.Add(lblTransactions_io0_13)
            AlTransactions_controls.Add(lblTransactions_io0_14)
            AlTransactions_controls.Add(lblTransactions_io0_15)
            AlTransactions_controls.Add(lblTransactions_io0_16)
            AlTransactions_controls.Add(lblTransactions_io0_17)
            AlTransactions_controls.Add(lblTransactions_io0_18)
            AlTransactions_controls.Add(lblTransactions_io0_19)
            AlTransactions_controls.Add(lblTransactions_io0_20)

            ' Block 6, the io1 labels, fills entries 101 to 120. For example,
            ' lblTransactions_io1_1 is entry 101 and lblTransactions_io1_20 is entry 120.
            AlTransactions_controls.Add(lblTransactions_io1_1)
            AlTransactions_controls.Add(lblTransactions_io1_2)
            AlTransactions_controls.Add(lblTransactions_io1_3)
            AlTransactions_controls.Add(lblTransactions_io1_4)
            AlTransactions_controls.Add(lblTransactions_io1_5)
            AlTransactions_controls.Add(lblTransactions_io1_6)
            AlTransactions_controls.Add(lblTransactions_io1_7)
            AlTransactions_controls.Add(lblTransactions_io1_8)
            AlTransactions_controls.Add(lblTransactions_io1_9)
            AlTransactions_controls.Add(lblTransactions_io1_10)
            AlTransactions_controls.Add(lblTransactions_io1_11)
            AlTransactions_controls.Add(lblTransactions_io1_12)
            AlTransactions_controls.Add(lblTransactions_io1_13)
            AlTransactions_controls.Add(lblTransactions_io1_14)
            AlTransactions_controls.Add(lblTransactions_io1_15)
            AlTransactions_controls.Add(lblTransactions_io1_16)
            AlTransactions_controls.Add(lblTransactions_io1_17)
            AlTransactions_controls.Add(lblTransactions_io1_18)
            AlTransactions_controls.Add(lblTransactions_io1_19)
            AlTransactions_controls.Add(lblTransactions_io1_20)


            ' Block 7, the io2 labels, fills entries 121 to 140. Removing or adding one label in
            ' any earlier block would shift this block and every block after it by one place.
            AlTransactions_controls.Add(lblTransactions_io2_1)
            AlTransactions_controls.Add(lblTransactions_io2_2)
            AlTransactions_controls.Add(lblTransactions_io2_3)
            AlTransactions_controls.Add(lblTransactions_io2_4)
            AlTransactions_controls.Add(lblTransactions_io2_5)
            AlTransactions_controls.Add(lblTransactions_io2_6)
            AlTransactions_controls.Add(lblTransactions_io2_7)
            AlTransactions_controls.Add(lblTransactions_io2_8)
            AlTransactions_controls.Add(lblTransactions_io2_9)
            AlTransactions_controls.Add(lblTransactions_io2_10)
            AlTransactions_controls.Add(lblTransactions_io2_11)
            AlTransactions_controls.Add(lblTransactions_io2_12)
            AlTransactions_controls.Add(lblTransactions_io2_13)
            AlTransactions_controls.Add(lblTransactions_io2_14)
            AlTransactions_controls.Add(lblTransactions_io2_15)
            AlTransactions_controls.Add(lblTransactions_io2_16)
            AlTransactions_controls.Add(lblTransactions_io2_17)
            AlTransactions_controls.Add(lblTransactions_io2_18)
            AlTransactions_controls.Add(lblTransactions_io2_19)
            AlTransactions_controls.Add(lblTransactions_io2_20)

            ' Block 8, the io3 labels, fills entries 141 to 160. For example,
            ' lblTransactions_io3_7 is entry (8-1)*20+7 = 147.
            AlTransactions_controls.Add(lblTransactions_io3_1)
            AlTransactions_controls.Add(lblTransactions_io3_2)
            AlTransactions_controls.Add(lblTransactions_io3_3)
            AlTransactions_controls.Add(lblTransactions_io3_4)
            AlTransactions_controls.Add(lblTransactions_io3_5)
            AlTransactions_controls.Add(lblTransactions_io3_6)
            AlTransactions_controls.Add(lblTransactions_io3_7)
            AlTransactions_controls.Add(lblTransactions_io3_8)
            AlTransactions_controls.Add(lblTransactions_io3_9)
            AlTransactions_controls.Add(lblTransactions_io3_10)
            AlTransactions_controls.Add(lblTransactions_io3_11)
            AlTransactions_controls.Add(lblTransactions_io3_12)
            AlTransactions_controls.Add(lblTransactions_io3_13)
            AlTransactions_controls.Add(lblTransactions_io3_14)
            AlTransactions_controls.Add(lblTransactions_io3_15)
            AlTransactions_controls.Add(lblTransactions_io3_16)
            AlTransactions_controls.Add(lblTransactions_io3_17)
            AlTransactions_controls.Add(lblTransactions_io3_18)
            AlTransactions_controls.Add(lblTransactions_io3_19)
            AlTransactions_controls.Add(lblTransactions_io3_20)

            ' Block 9, the io4 labels, fills entries 161 to 180.
            AlTransactions_controls.Add(lblTransactions_io4_1)
            AlTransactions_controls.Add(lblTransactions_io4_2)
            AlTransactions_controls.Add(lblTransactions_io4_3)
            AlTransactions_controls.Add(lblTransactions_io4_4)
            AlTransactions_controls.Add(lblTransactions_io4_5)
            AlTransactions_controls.Add(lblTransactions_io4_6)
            AlTransactions_controls.Add(lblTransactions_io4_7)
            AlTransactions_controls.Add(lblTransactions_io4_8)
            AlTransactions_controls.Add(lblTransactions_io4_9)
            AlTransactions_controls.Add(lblTransactions_io4_10)
            AlTransactions_controls.Add(lblTransactions_io4_11)
            AlTransactions_controls.Add(lblTransactions_io4_12)
            AlTransactions_controls.Add(lblTransactions_io4_13)
            AlTransactions_controls.Add(lblTransactions_io4_14)
            AlTransactions_controls.Add(lblTransactions_io4_15)
            AlTransactions_controls.Add(lblTransactions_io4_16)
            AlTransactions_controls.Add(lblTransactions_io4_17)
            AlTransactions_controls.Add(lblTransactions_io4_18)
            AlTransactions_controls.Add(lblTransactions_io4_19)
            AlTransactions_controls.Add(lblTransactions_io4_20)

            ' Block 10, the io5 labels, fills entries 181 to 200. After this block, exactly 200
            ' entries have been added if nothing before it threw.
            AlTransactions_controls.Add(lblTransactions_io5_1)
            AlTransactions_controls.Add(lblTransactions_io5_2)
            AlTransactions_controls.Add(lblTransactions_io5_3)
            AlTransactions_controls.Add(lblTransactions_io5_4)
            AlTransactions_controls.Add(lblTransactions_io5_5)
            AlTransactions_controls.Add(lblTransactions_io5_6)
            AlTransactions_controls.Add(lblTransactions_io5_7)
            AlTransactions_controls.Add(lblTransactions_io5_8)
            AlTransactions_controls.Add(lblTransactions_io5_9)
            AlTransactions_controls.Add(lblTransactions_io5_10)
            AlTransactions_controls.Add(lblTransactions_io5_11)
            AlTransactions_controls.Add(lblTransactions_io5_12)
            AlTransactions_controls.Add(lblTransactions_io5_13)
            AlTransactions_controls.Add(lblTransactions_io5_14)
            AlTransactions_controls.Add(lblTransactions_io5_15)
            AlTransactions_controls.Add(lblTransactions_io5_16)
            AlTransactions_controls.Add(lblTransactions_io5_17)
            AlTransactions_controls.Add(lblTransactions_io5_18)
            AlTransactions_controls.Add(lblTransactions_io5_19)
            AlTransactions_controls.Add(lblTransactions_io5_20)

            ' Block 11, the io6 labels, fills entries 201 to 220.
            AlTransactions_controls.Add(lblTransactions_io6_1)
            AlTransactions_controls.Add(lblTransactions_io6_2)
            AlTransactions_controls.Add(lblTransactions_io6_3)
            AlTransactions_controls.Add(lblTransactions_io6_4)
            AlTransactions_controls.Add(lblTransactions_io6_5)
            AlTransactions_controls.Add(lblTransactions_io6_6)
            AlTransactions_controls.Add(lblTransactions_io6_7)
            AlTransactions_controls.Add(lblTransactions_io6_8)
            AlTransactions_controls.Add(lblTransactions_io6_9)
            AlTransactions_controls.Add(lblTransactions_io6_10)
            AlTransactions_controls.Add(lblTransactions_io6_11)
            AlTransactions_controls.Add(lblTransactions_io6_12)
            AlTransactions_controls.Add(lblTransactions_io6_13)
            AlTransactions_controls.Add(lblTransactions_io6_14)
            AlTransactions_controls.Add(lblTransactions_io6_15)
            AlTransactions_controls.Add(lblTransactions_io6_16)
            AlTransactions_controls.Add(lblTransactions_io6_17)
            AlTransactions_controls.Add(lblTransactions_io6_18)
            AlTransactions_controls.Add(lblTransactions_io6_19)
            AlTransactions_controls.Add(lblTransactions_io6_20)

            ' Block 12, the io7 labels, fills entries 221 to 240.
            AlTransactions_controls.Add(lblTransactions_io7_1)
            AlTransactions_controls.Add(lblTransactions_io7_2)
            AlTransactions_controls.Add(lblTransactions_io7_3)
            AlTransactions_controls.Add(lblTransactions_io7_4)
            AlTransactions_controls.Add(lblTransactions_io7_5)
            AlTransactions_controls.Add(lblTransactions_io7_6)
            AlTransactions_controls.Add(lblTransactions_io7_7)
            AlTransactions_controls.Add(lblTransactions_io7_8)
            AlTransactions_controls.Add(lblTransactions_io7_9)
            AlTransactions_controls.Add(lblTransactions_io7_10)
            AlTransactions_controls.Add(lblTransactions_io7_11)
            AlTransactions_controls.Add(lblTransactions_io7_12)
            AlTransactions_controls.Add(lblTransactions_io7_13)
            AlTransactions_controls.Add(lblTransactions_io7_14)
            AlTransactions_controls.Add(lblTransactions_io7_15)
            AlTransactions_controls.Add(lblTransactions_io7_16)
            AlTransactions_controls.Add(lblTransactions_io7_17)
            AlTransactions_controls.Add(lblTransactions_io7_18)
            AlTransactions_controls.Add(lblTransactions_io7_19)
            AlTransactions_controls.Add(lblTransactions_io7_20)

            ' Block 13, the io8 labels, fills entries 241 to 260.
            AlTransactions_controls.Add(lblTransactions_io8_1)
            AlTransactions_controls.Add(lblTransactions_io8_2)
            AlTransactions_controls.Add(lblTransactions_io8_3)
            AlTransactions_controls.Add(lblTransactions_io8_4)
            AlTransactions_controls.Add(lblTransactions_io8_5)
            AlTransactions_controls.Add(lblTransactions_io8_6)
            AlTransactions_controls.Add(lblTransactions_io8_7)
            AlTransactions_controls.Add(lblTransactions_io8_8)
            AlTransactions_controls.Add(lblTransactions_io8_9)
            AlTransactions_controls.Add(lblTransactions_io8_10)
            AlTransactions_controls.Add(lblTransactions_io8_11)
            AlTransactions_controls.Add(lblTransactions_io8_12)
            AlTransactions_controls.Add(lblTransactions_io8_13)
            AlTransactions_controls.Add(lblTransactions_io8_14)
            AlTransactions_controls.Add(lblTransactions_io8_15)
            AlTransactions_controls.Add(lblTransactions_io8_16)
            AlTransactions_controls.Add(lblTransactions_io8_17)
            AlTransactions_controls.Add(lblTransactions_io8_18)
            AlTransactions_controls.Add(lblTransactions_io8_19)
            AlTransactions_controls.Add(lblTransactions_io8_20)

            ' Block 14, the io9 labels and the last of the io run, fills entries 261 to 280. For
            ' example, lblTransactions_io9_20 is entry 280.
            AlTransactions_controls.Add(lblTransactions_io9_1)
            AlTransactions_controls.Add(lblTransactions_io9_2)
            AlTransactions_controls.Add(lblTransactions_io9_3)
            AlTransactions_controls.Add(lblTransactions_io9_4)
            AlTransactions_controls.Add(lblTransactions_io9_5)
            AlTransactions_controls.Add(lblTransactions_io9_6)
            AlTransactions_controls.Add(lblTransactions_io9_7)
            AlTransactions_controls.Add(lblTransactions_io9_8)
            AlTransactions_controls.Add(lblTransactions_io9_9)
            AlTransactions_controls.Add(lblTransactions_io9_10)
            AlTransactions_controls.Add(lblTransactions_io9_11)
            AlTransactions_controls.Add(lblTransactions_io9_12)
            AlTransactions_controls.Add(lblTransactions_io9_13)
            AlTransactions_controls.Add(lblTransactions_io9_14)
            AlTransactions_controls.Add(lblTransactions_io9_15)
            AlTransactions_controls.Add(lblTransactions_io9_16)
            AlTransactions_controls.Add(lblTransactions_io9_17)
            AlTransactions_controls.Add(lblTransactions_io9_18)
            AlTransactions_controls.Add(lblTransactions_io9_19)
            AlTransactions_controls.Add(lblTransactions_io9_20)

            ' Block 15, the c1 labels, fills entries 281 to 300.
            AlTransactions_controls.Add(lblTransactions_c1_1)
            AlTransactions_controls.Add(lblTransactions_c1_2)
            AlTransactions_controls.Add(lblTransactions_c1_3)
            AlTransactions_controls.Add(lblTransactions_c1_4)
            AlTransactions_controls.Add(lblTransactions_c1_5)
            AlTransactions_controls.Add(lblTransactions_c1_6)
            AlTransactions_controls.Add(lblTransactions_c1_7)
            AlTransactions_controls.Add(lblTransactions_c1_8)
            AlTransactions_controls.Add(lblTransactions_c1_9)
            AlTransactions_controls.Add(lblTransactions_c1_10)
            AlTransactions_controls.Add(lblTransactions_c1_11)
            AlTransactions_controls.Add(lblTransactions_c1_12)
            AlTransactions_controls.Add(lblTransactions_c1_13)
            AlTransactions_controls.Add(lblTransactions_c1_14)
            AlTransactions_controls.Add(lblTransactions_c1_15)
            AlTransactions_controls.Add(lblTransactions_c1_16)
            AlTransactions_controls.Add(lblTransactions_c1_17)
            AlTransactions_controls.Add(lblTransactions_c1_18)
            AlTransactions_controls.Add(lblTransactions_c1_19)
            AlTransactions_controls.Add(lblTransactions_c1_20)

            ' Block 16, the c2 labels, fills entries 301 to 320. The rtime block follows directly
            ' with no blank line, but it is still a separate block of 20.
            AlTransactions_controls.Add(lblTransactions_c2_1)
            AlTransactions_controls.Add(lblTransactions_c2_2)
            AlTransactions_controls.Add(lblTransactions_c2_3)
            AlTransactions_controls.Add(lblTransactions_c2_4)
            AlTransactions_controls.Add(lblTransactions_c2_5)
            AlTransactions_controls.Add(lblTransactions_c2_6)
            AlTransactions_controls.Add(lblTransactions_c2_7)
            AlTransactions_controls.Add(lblTransactions_c2_8)
            AlTransactions_controls.Add(lblTransactions_c2_9)
            AlTransactions_controls.Add(lblTransactions_c2_10)
            AlTransactions_controls.Add(lblTransactions_c2_11)
            AlTransactions_controls.Add(lblTransactions_c2_12)
            AlTransactions_controls.Add(lblTransactions_c2_13)
            AlTransactions_controls.Add(lblTransactions_c2_14)
            AlTransactions_controls.Add(lblTransactions_c2_15)
            AlTransactions_controls.Add(lblTransactions_c2_16)
            AlTransactions_controls.Add(lblTransactions_c2_17)
            AlTransactions_controls.Add(lblTransactions_c2_18)
            AlTransactions_controls.Add(lblTransactions_c2_19)
            AlTransactions_controls.Add(lblTransactions_c2_20)
            ' Block 17, the rtime labels, fills entries 321 to 340. For example,
            ' lblTransactions_rtime3 is entry (17-1)*20+3 = 323.
            AlTransactions_controls.Add(lblTransactions_rtime1)
            AlTransactions_controls.Add(lblTransactions_rtime2)
            AlTransactions_controls.Add(lblTransactions_rtime3)
            AlTransactions_controls.Add(lblTransactions_rtime4)
            AlTransactions_controls.Add(lblTransactions_rtime5)
            AlTransactions_controls.Add(lblTransactions_rtime6)
            AlTransactions_controls.Add(lblTransactions_rtime7)
            AlTransactions_controls.Add(lblTransactions_rtime8)
            AlTransactions_controls.Add(lblTransactions_rtime9)
            AlTransactions_controls.Add(lblTransactions_rtime10)
            AlTransactions_controls.Add(lblTransactions_rtime11)
            AlTransactions_controls.Add(lblTransactions_rtime12)
            AlTransactions_controls.Add(lblTransactions_rtime13)
            AlTransactions_controls.Add(lblTransactions_rtime14)
            AlTransactions_controls.Add(lblTransactions_rtime15)
            AlTransactions_controls.Add(lblTransactions_rtime16)
            AlTransactions_controls.Add(lblTransactions_rtime17)
            AlTransactions_controls.Add(lblTransactions_rtime18)
            AlTransactions_controls.Add(lblTransactions_rtime19)
            AlTransactions_controls.Add(lblTransactions_rtime20)

            ' Block 18, the stime labels, fills entries 341 to 360. Each of the next blocks starts
            ' right after the previous one's twentieth Add, with no blank line between them.
            AlTransactions_controls.Add(lblTransactions_stime1)
            AlTransactions_controls.Add(lblTransactions_stime2)
            AlTransactions_controls.Add(lblTransactions_stime3)
            AlTransactions_controls.Add(lblTransactions_stime4)
            AlTransactions_controls.Add(lblTransactions_stime5)
            AlTransactions_controls.Add(lblTransactions_stime6)
            AlTransactions_controls.Add(lblTransactions_stime7)
            AlTransactions_controls.Add(lblTransactions_stime8)
            AlTransactions_controls.Add(lblTransactions_stime9)
            AlTransactions_controls.Add(lblTransactions_stime10)
            AlTransactions_controls.Add(lblTransactions_stime11)
            AlTransactions_controls.Add(lblTransactions_stime12)
            AlTransactions_controls.Add(lblTransactions_stime13)
            AlTransactions_controls.Add(lblTransactions_stime14)
            AlTransactions_controls.Add(lblTransactions_stime15)
            AlTransactions_controls.Add(lblTransactions_stime16)
            AlTransactions_controls.Add(lblTransactions_stime17)
            AlTransactions_controls.Add(lblTransactions_stime18)
            AlTransactions_controls.Add(lblTransactions_stime19)
            AlTransactions_controls.Add(lblTransactions_stime20)
            ' Block 19, the stop labels, fills entries 361 to 380.
            AlTransactions_controls.Add(lblTransactions_stop1)
            AlTransactions_controls.Add(lblTransactions_stop2)
            AlTransactions_controls.Add(lblTransactions_stop3)
            AlTransactions_controls.Add(lblTransactions_stop4)
            AlTransactions_controls.Add(lblTransactions_stop5)
            AlTransactions_controls.Add(lblTransactions_stop6)
            AlTransactions_controls.Add(lblTransactions_stop7)
            AlTransactions_controls.Add(lblTransactions_stop8)
            AlTransactions_controls.Add(lblTransactions_stop9)
            AlTransactions_controls.Add(lblTransactions_stop10)
            AlTransactions_controls.Add(lblTransactions_stop11)
            AlTransactions_controls.Add(lblTransactions_stop12)
            AlTransactions_controls.Add(lblTransactions_stop13)
            AlTransactions_controls.Add(lblTransactions_stop14)
            AlTransactions_controls.Add(lblTransactions_stop15)
            AlTransactions_controls.Add(lblTransactions_stop16)
            AlTransactions_controls.Add(lblTransactions_stop17)
            AlTransactions_controls.Add(lblTransactions_stop18)
            AlTransactions_controls.Add(lblTransactions_stop19)
            AlTransactions_controls.Add(lblTransactions_stop20)
            ' Block 20, the lblTransactions_sr labels, fills entries 381 to 400. The picture boxes
            ' with the same sr suffix sit much earlier, at 41 to 60, so suffix n of the two sr
            ' groups lies 340 places apart.
            AlTransactions_controls.Add(lblTransactions_sr1)
            AlTransactions_controls.Add(lblTransactions_sr2)
            AlTransactions_controls.Add(lblTransactions_sr3)
            AlTransactions_controls.Add(lblTransactions_sr4)
            AlTransactions_controls.Add(lblTransactions_sr5)
            AlTransactions_controls.Add(lblTransactions_sr6)
            AlTransactions_controls.Add(lblTransactions_sr7)
            AlTransactions_controls.Add(lblTransactions_sr8)
            AlTransactions_controls.Add(lblTransactions_sr9)
            AlTransactions_controls.Add(lblTransactions_sr10)
            AlTransactions_controls.Add(lblTransactions_sr11)
            AlTransactions_controls.Add(lblTransactions_sr12)
            AlTransactions_controls.Add(lblTransactions_sr13)
            AlTransactions_controls.Add(lblTransactions_sr14)
            AlTransactions_controls.Add(lblTransactions_sr15)
            AlTransactions_controls.Add(lblTransactions_sr16)
            AlTransactions_controls.Add(lblTransactions_sr17)
            AlTransactions_controls.Add(lblTransactions_sr18)
            AlTransactions_controls.Add(lblTransactions_sr19)
            AlTransactions_controls.Add(lblTransactions_sr20)
            ' Block 21, the ort labels, fills entries 401 to 420.
            AlTransactions_controls.Add(lblTransactions_ort1)
            AlTransactions_controls.Add(lblTransactions_ort2)
            AlTransactions_controls.Add(lblTransactions_ort3)
            AlTransactions_controls.Add(lblTransactions_ort4)
            AlTransactions_controls.Add(lblTransactions_ort5)
            AlTransactions_controls.Add(lblTransactions_ort6)
            AlTransactions_controls.Add(lblTransactions_ort7)
            AlTransactions_controls.Add(lblTransactions_ort8)
            AlTransactions_controls.Add(lblTransactions_ort9)
            AlTransactions_controls.Add(lblTransactions_ort10)
            AlTransactions_controls.Add(lblTransactions_ort11)
            AlTransactions_controls.Add(lblTransactions_ort12)
            AlTransactions_controls.Add(lblTransactions_ort13)
            AlTransactions_controls.Add(lblTransactions_ort14)
            AlTransactions_controls.Add(lblTransactions_ort15)
            AlTransactions_controls.Add(lblTransactions_ort16)
            AlTransactions_controls.Add(lblTransactions_ort17)
            AlTransactions_controls.Add(lblTransactions_ort18)
            AlTransactions_controls.Add(lblTransactions_ort19)
            AlTransactions_controls.Add(lblTransactions_ort20)
            ' Block 22, the sq labels, fills entries 421 to 440.
            AlTransactions_controls.Add(lblTransactions_sq1)
            AlTransactions_controls.Add(lblTransactions_sq2)
            AlTransactions_controls.Add(lblTransactions_sq3)
            AlTransactions_controls.Add(lblTransactions_sq4)
            AlTransactions_controls.Add(lblTransactions_sq5)
            AlTransactions_controls.Add(lblTransactions_sq6)
            AlTransactions_controls.Add(lblTransactions_sq7)
            AlTransactions_controls.Add(lblTransactions_sq8)
            AlTransactions_controls.Add(lblTransactions_sq9)
            AlTransactions_controls.Add(lblTransactions_sq10)
            AlTransactions_controls.Add(lblTransactions_sq11)
            AlTransactions_controls.Add(lblTransactions_sq12)
            AlTransactions_controls.Add(lblTransactions_sq13)
            AlTransactions_controls.Add(lblTransactions_sq14)
            AlTransactions_controls.Add(lblTransactions_sq15)
            AlTransactions_controls.Add(lblTransactions_sq16)
            AlTransactions_controls.Add(lblTransactions_sq17)
            AlTransactions_controls.Add(lblTransactions_sq18)
            AlTransactions_controls.Add(lblTransactions_sq19)
            AlTransactions_controls.Add(lblTransactions_sq20)
            ' Block 23, the pt labels, fills entries 441 to 460. For example, lblTransactions_pt10
            ' is entry 450.
            AlTransactions_controls.Add(lblTransactions_pt1)
            AlTransactions_controls.Add(lblTransactions_pt2)
            AlTransactions_controls.Add(lblTransactions_pt3)
            AlTransactions_controls.Add(lblTransactions_pt4)
            AlTransactions_controls.Add(lblTransactions_pt5)
            AlTransactions_controls.Add(lblTransactions_pt6)
            AlTransactions_controls.Add(lblTransactions_pt7)
            AlTransactions_controls.Add(lblTransactions_pt8)
            AlTransactions_controls.Add(lblTransactions_pt9)
            AlTransactions_controls.Add(lblTransactions_pt10)
            AlTransactions_controls.Add(lblTransactions_pt11)
            AlTransactions_controls.Add(lblTransactions_pt12)
            AlTransactions_controls.Add(lblTransactions_pt13)
            AlTransactions_controls.Add(lblTransactions_pt14)
            AlTransactions_controls.Add(lblTransactions_pt15)
            AlTransactions_controls.Add(lblTransactions_pt16)
            AlTransactions_controls.Add(lblTransactions_pt17)
            AlTransactions_controls.Add(lblTransactions_pt18)
            AlTransactions_controls.Add(lblTransactions_pt19)
            AlTransactions_controls.Add(lblTransactions_pt20)
            ' Block 24, the flag picture boxes, fills entries 461 to 480 and ends the collection.
            ' A complete run therefore adds 480 entries, 24 blocks of 20. A count below 480 after
            ' this method means the Catch ran part way through.
            AlTransactions_controls.Add(picTransactions_flag1)
            AlTransactions_controls.Add(picTransactions_flag2)
            AlTransactions_controls.Add(picTransactions_flag3)
            AlTransactions_controls.Add(picTransactions_flag4)
            AlTransactions_controls.Add(picTransactions_flag5)
            AlTransactions_controls.Add(picTransactions_flag6)
            AlTransactions_controls.Add(picTransactions_flag7)
            AlTransactions_controls.Add(picTransactions_flag8)
            AlTransactions_controls.Add(picTransactions_flag9)
            AlTransactions_controls.Add(picTransactions_flag10)
            AlTransactions_controls.Add(picTransactions_flag11)
            AlTransactions_controls.Add(picTransactions_flag12)
            AlTransactions_controls.Add(picTransactions_flag13)
            AlTransactions_controls.Add(picTransactions_flag14)
            AlTransactions_controls.Add(picTransactions_flag15)
            AlTransactions_controls.Add(picTransactions_flag16)
            AlTransactions_controls.Add(picTransactions_flag17)
            AlTransactions_controls.Add(picTransactions_flag18)
            AlTransactions_controls.Add(picTransactions_flag19)
            AlTransactions_controls.Add(picTransactions_flag20)
        Catch ex As Exception
            ' Writes the exception message to the local log, prefixed with the method name and
            ' passing a date-time format string. Only ex.Message is passed here, so this log line
            ' carries no stack trace.
            logg("Error add_transactions_controls(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' Records a log-type breadcrumb naming the form and method, before the exception is
            ' handed to Bugsnag on the next line.
            LeaveBreadCrumbs("Errors occurred in frmClient - add_transactions_controls", BreadcrumbType.Log, Nothing)
            ' Reports the exception object itself to Bugsnag. The exception is not rethrown, so
            ' the caller carries on as if the method had succeeded, with grids or collection
            ' entries possibly missing.
            bugsnagClient.Notify(ex)
        End Try

    End Sub

End Class
