' Places the department overview table on its tab page, then fills AlOverview_dep_controls with
' every per-row control of the department overview, one column group after another. The table is
' moved onto tabpOverview_department and set 166 pixels from the left and 41 from the top. It is
' anchored so it grows with the page. Then 23 groups are appended in a fixed order, each holding
' rows 1 to 13, plus rows 14 to 20 when intOverview_rows is above 13, so one call adds 299 or 460
' entries. intOverview_rows must be set before add_overview_department_controls runs, because its
' value fixes both the length of the list and the position of each entry in it. Errors while
' filling the list are logged and reported, not passed on.
Partial Public Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm


#Region "add_overview_controls"
    ''' <summary>
    ''' Rows shown in the department overview: above 13, rows 14 to 20 join each group of controls.
    ''' </summary>
    Private intOverview_rows As Integer

    ''' <summary>
    ''' Builds the list in one pass without a loop: each group is written out control by control.
    ''' Adding a column means writing a new block of 13 lines plus a conditional block of 7, at the
    ''' place in the sequence where its entries should sit. Nothing here empties
    ''' AlOverview_dep_controls first, so each call appends to whatever it already holds. A second
    ''' call adds the same controls again after the first set, and every offset given below then
    ''' counts from the list's length at the start of that call.
    ''' </summary>
    Private Sub add_overview_department_controls()
        ' Adding ttOverview_table to the page's Controls makes the page its parent. A Windows
        ' Forms control has one parent at a time, so if the table sat in another container it
        ' leaves that one. The sizes set next are read from the tab page's own Width and Height as
        ' they are at this moment, so they match the page only if it already has its final size.
        tabpOverview_department.Controls.Add(ttOverview_table)
        'reorgnize position and size ttoverview
        ttOverview_table.Left = 166
        ' The width runs from the left offset to the page's right edge. Example: a page 1000
        ' pixels wide gives 1000 - 166 = 834, so the table's right edge lands exactly on 1000.
        ' Because Width is computed from Left rather than from a second literal, changing the 166
        ' keeps the right edge on the page edge with no other edit.
        ttOverview_table.Width = tabpOverview_department.Width - ttOverview_table.Left
        ' The same pattern holds vertically: Height below is derived from this Top, so changing
        ' the 41 moves the table's top edge while its bottom stays on the page's bottom.
        ttOverview_table.Top = 41
        ' Example: a page 600 pixels high gives 600 - 41 = 559, so the table ends at 600. Together
        ' with the width, the table covers the page except a 166-pixel strip on the left and a
        ' 41-pixel strip on top.
        ttOverview_table.Height = tabpOverview_department.Height - ttOverview_table.Top
        ' Anchoring to all four sides keeps each edge's distance to the page fixed when the page
        ' resizes. The 166 and 41 margins stay, and the right and bottom gaps stay at zero, so the
        ' table stretches with the page instead of keeping the size computed above. The default
        ' anchor of Top and Left alone would freeze that size.
        ttOverview_table.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Top Or AnchorStyles.Right
        ' Only the filling of the list is guarded. An exception from the placement steps above is
        ' not caught here and reaches the caller. If one Add fails partway, the entries already
        ' appended stay in the list and the remaining groups are skipped, so the list can end
        ' shorter than 299 or 460 entries.
        Try
            ' First group, starting at offset 0. Every group has the same length N, which is 13 or
            ' 20 depending on intOverview_rows. Count groups from 0 in the order written: row r of
            ' group g then lands at g × N + (r − 1) past the list's starting length. Example: with
            ' N = 20 and an empty list, row 1 here is entry 0 and row 20 is entry 19; with N = 13,
            ' row 13 is entry 12.
            AlOverview_dep_controls.Add(lblOverview_dep_machine1)
            AlOverview_dep_controls.Add(lblOverview_dep_machine2)
            AlOverview_dep_controls.Add(lblOverview_dep_machine3)
            AlOverview_dep_controls.Add(lblOverview_dep_machine4)
            AlOverview_dep_controls.Add(lblOverview_dep_machine5)
            AlOverview_dep_controls.Add(lblOverview_dep_machine6)
            AlOverview_dep_controls.Add(lblOverview_dep_machine7)
            AlOverview_dep_controls.Add(lblOverview_dep_machine8)
            AlOverview_dep_controls.Add(lblOverview_dep_machine9)
            AlOverview_dep_controls.Add(lblOverview_dep_machine10)
            AlOverview_dep_controls.Add(lblOverview_dep_machine11)
            AlOverview_dep_controls.Add(lblOverview_dep_machine12)
            AlOverview_dep_controls.Add(lblOverview_dep_machine13)
            ' The test is strictly greater than 13. Values 14 to 20, and any larger value, all add
            ' exactly rows 14 to 20. Values of 13 or less add nothing more; that includes 0, the
            ' value of an Integer field never assigned. The extra rows are not matched to the
            ' value: 15 still adds all seven. All 23 groups repeat this same test. They must stay
            ' alike, because a group of a different length would shift the position of every group
            ' after it.
            If intOverview_rows > 13 Then
                ' The extra rows go straight after row 13 of the same group, not after all groups.
                ' With N = 20, row 14 of this group is entry 13, and the next group starts at 20
                ' instead of 13. This is why every later offset depends on N.
                AlOverview_dep_controls.Add(lblOverview_dep_machine14)
                AlOverview_dep_controls.Add(lblOverview_dep_machine15)
                AlOverview_dep_controls.Add(lblOverview_dep_machine16)
                AlOverview_dep_controls.Add(lblOverview_dep_machine17)
                AlOverview_dep_controls.Add(lblOverview_dep_machine18)
                AlOverview_dep_controls.Add(lblOverview_dep_machine19)
                AlOverview_dep_controls.Add(lblOverview_dep_machine20)
            End If

            ' Second group, starting at offset 13 when N is 13 and at 20 when N is 20. The same
            ' row is always N entries apart from one group to the next. Example with N = 20: row 5
            ' of the first group is entry 4, and row 5 here is entry 24.
            AlOverview_dep_controls.Add(lblOverview_dep_machine_percent1)
            AlOverview_dep_controls.Add(lblOverview_dep_machine_percent2)
            AlOverview_dep_controls.Add(lblOverview_dep_machine_percent3)
            AlOverview_dep_controls.Add(lblOverview_dep_machine_percent4)
            AlOverview_dep_controls.Add(lblOverview_dep_machine_percent5)
            AlOverview_dep_controls.Add(lblOverview_dep_machine_percent6)
            AlOverview_dep_controls.Add(lblOverview_dep_machine_percent7)
            AlOverview_dep_controls.Add(lblOverview_dep_machine_percent8)
            AlOverview_dep_controls.Add(lblOverview_dep_machine_percent9)
            AlOverview_dep_controls.Add(lblOverview_dep_machine_percent10)
            AlOverview_dep_controls.Add(lblOverview_dep_machine_percent11)
            AlOverview_dep_controls.Add(lblOverview_dep_machine_percent12)
            AlOverview_dep_controls.Add(lblOverview_dep_machine_percent13)
            If intOverview_rows > 13 Then
                AlOverview_dep_controls.Add(lblOverview_dep_machine_percent14)
                AlOverview_dep_controls.Add(lblOverview_dep_machine_percent15)
                AlOverview_dep_controls.Add(lblOverview_dep_machine_percent16)
                AlOverview_dep_controls.Add(lblOverview_dep_machine_percent17)
                AlOverview_dep_controls.Add(lblOverview_dep_machine_percent18)
                AlOverview_dep_controls.Add(lblOverview_dep_machine_percent19)
                AlOverview_dep_controls.Add(lblOverview_dep_machine_percent20)
            End If


            ' Third group, from offset 26 (N = 13) or 40 (N = 20). Example: row 13 here is entry
            ' 38 with N = 13, and entry 52 with N = 20.
            AlOverview_dep_controls.Add(pnlOverview_dep_eff1)
            AlOverview_dep_controls.Add(pnlOverview_dep_eff2)
            AlOverview_dep_controls.Add(pnlOverview_dep_eff3)
            AlOverview_dep_controls.Add(pnlOverview_dep_eff4)
            AlOverview_dep_controls.Add(pnlOverview_dep_eff5)
            AlOverview_dep_controls.Add(pnlOverview_dep_eff6)
            AlOverview_dep_controls.Add(pnlOverview_dep_eff7)
            AlOverview_dep_controls.Add(pnlOverview_dep_eff8)
            AlOverview_dep_controls.Add(pnlOverview_dep_eff9)
            AlOverview_dep_controls.Add(pnlOverview_dep_eff10)
            AlOverview_dep_controls.Add(pnlOverview_dep_eff11)
            AlOverview_dep_controls.Add(pnlOverview_dep_eff12)
            AlOverview_dep_controls.Add(pnlOverview_dep_eff13)
            If intOverview_rows > 13 Then
                AlOverview_dep_controls.Add(pnlOverview_dep_eff14)
                AlOverview_dep_controls.Add(pnlOverview_dep_eff15)
                AlOverview_dep_controls.Add(pnlOverview_dep_eff16)
                AlOverview_dep_controls.Add(pnlOverview_dep_eff17)
                AlOverview_dep_controls.Add(pnlOverview_dep_eff18)
                AlOverview_dep_controls.Add(pnlOverview_dep_eff19)
                AlOverview_dep_controls.Add(pnlOverview_dep_eff20)
            End If

            ' Fourth group, from offset 39 or 60, ending at 51 or 79. It shares the c_time part of
            ' its names with the next group but is a separate group placed before it. Swapping the
            ' two blocks would swap their offsets.
            AlOverview_dep_controls.Add(imgOverview_dep_c_time1)
            AlOverview_dep_controls.Add(imgOverview_dep_c_time2)
            AlOverview_dep_controls.Add(imgOverview_dep_c_time3)
            AlOverview_dep_controls.Add(imgOverview_dep_c_time4)
            AlOverview_dep_controls.Add(imgOverview_dep_c_time5)
            AlOverview_dep_controls.Add(imgOverview_dep_c_time6)
            AlOverview_dep_controls.Add(imgOverview_dep_c_time7)
            AlOverview_dep_controls.Add(imgOverview_dep_c_time8)
            AlOverview_dep_controls.Add(imgOverview_dep_c_time9)
            AlOverview_dep_controls.Add(imgOverview_dep_c_time10)
            AlOverview_dep_controls.Add(imgOverview_dep_c_time11)
            AlOverview_dep_controls.Add(imgOverview_dep_c_time12)
            AlOverview_dep_controls.Add(imgOverview_dep_c_time13)
            If intOverview_rows > 13 Then
                AlOverview_dep_controls.Add(imgOverview_dep_c_time14)
                AlOverview_dep_controls.Add(imgOverview_dep_c_time15)
                AlOverview_dep_controls.Add(imgOverview_dep_c_time16)
                AlOverview_dep_controls.Add(imgOverview_dep_c_time17)
                AlOverview_dep_controls.Add(imgOverview_dep_c_time18)
                AlOverview_dep_controls.Add(imgOverview_dep_c_time19)
                AlOverview_dep_controls.Add(imgOverview_dep_c_time20)
            End If


            ' Fifth group, from offset 52 or 80, ending at 64 or 99. Example: with N = 20, row 1
            ' here is entry 80 and row 20 is entry 99.
            AlOverview_dep_controls.Add(lblOverview_dep_c_time1)
            AlOverview_dep_controls.Add(lblOverview_dep_c_time2)
            AlOverview_dep_controls.Add(lblOverview_dep_c_time3)
            AlOverview_dep_controls.Add(lblOverview_dep_c_time4)
            AlOverview_dep_controls.Add(lblOverview_dep_c_time5)
            AlOverview_dep_controls.Add(lblOverview_dep_c_time6)
            AlOverview_dep_controls.Add(lblOverview_dep_c_time7)
            AlOverview_dep_controls.Add(lblOverview_dep_c_time8)
            AlOverview_dep_controls.Add(lblOverview_dep_c_time9)
            AlOverview_dep_controls.Add(lblOverview_dep_c_time10)
            AlOverview_dep_controls.Add(lblOverview_dep_c_time11)
            AlOverview_dep_controls.Add(lblOverview_dep_c_time12)
            AlOverview_dep_controls.Add(lblOverview_dep_c_time13)
            If intOverview_rows > 13 Then
                AlOverview_dep_controls.Add(lblOverview_dep_c_time14)
                AlOverview_dep_controls.Add(lblOverview_dep_c_time15)
                AlOverview_dep_controls.Add(lblOverview_dep_c_time16)
                AlOverview_dep_controls.Add(lblOverview_dep_c_time17)
                AlOverview_dep_controls.Add(lblOverview_dep_c_time18)
                AlOverview_dep_controls.Add(lblOverview_dep_c_time19)
                AlOverview_dep_controls.Add(lblOverview_dep_c_time20)

            End If

            ' Sixth group, from offset 65 or 100. Example: row 7 is entry 71 with N = 13, and
            ' entry 106 with N = 20.
            AlOverview_dep_controls.Add(imgOverview_dep_status1)
            AlOverview_dep_controls.Add(imgOverview_dep_status2)
            AlOverview_dep_controls.Add(imgOverview_dep_status3)
            AlOverview_dep_controls.Add(imgOverview_dep_status4)
            AlOverview_dep_controls.Add(imgOverview_dep_status5)
            AlOverview_dep_controls.Add(imgOverview_dep_status6)
            AlOverview_dep_controls.Add(imgOverview_dep_status7)
            AlOverview_dep_controls.Add(imgOverview_dep_status8)
            AlOverview_dep_controls.Add(imgOverview_dep_status9)
            AlOverview_dep_controls.Add(imgOverview_dep_status10)
            AlOverview_dep_controls.Add(imgOverview_dep_status11)
            AlOverview_dep_controls.Add(imgOverview_dep_status12)
            AlOverview_dep_controls.Add(imgOverview_dep_status13)
            If intOverview_rows > 13 Then
                AlOverview_dep_controls.Add(imgOverview_dep_status14)
                AlOverview_dep_controls.Add(imgOverview_dep_status15)
                AlOverview_dep_controls.Add(imgOverview_dep_status16)
                AlOverview_dep_controls.Add(imgOverview_dep_status17)
                AlOverview_dep_controls.Add(imgOverview_dep_status18)
                AlOverview_dep_controls.Add(imgOverview_dep_status19)
                AlOverview_dep_controls.Add(imgOverview_dep_status20)
            End If


            ' Seventh group, from offset 78 or 120, ending at 90 or 139.
            AlOverview_dep_controls.Add(lblOverview_dep_stop_time1)
            AlOverview_dep_controls.Add(lblOverview_dep_stop_time2)
            AlOverview_dep_controls.Add(lblOverview_dep_stop_time3)
            AlOverview_dep_controls.Add(lblOverview_dep_stop_time4)
            AlOverview_dep_controls.Add(lblOverview_dep_stop_time5)
            AlOverview_dep_controls.Add(lblOverview_dep_stop_time6)
            AlOverview_dep_controls.Add(lblOverview_dep_stop_time7)
            AlOverview_dep_controls.Add(lblOverview_dep_stop_time8)
            AlOverview_dep_controls.Add(lblOverview_dep_stop_time9)
            AlOverview_dep_controls.Add(lblOverview_dep_stop_time10)
            AlOverview_dep_controls.Add(lblOverview_dep_stop_time11)
            AlOverview_dep_controls.Add(lblOverview_dep_stop_time12)
            AlOverview_dep_controls.Add(lblOverview_dep_stop_time13)
            If intOverview_rows > 13 Then
                AlOverview_dep_controls.Add(lblOverview_dep_stop_time14)
                AlOverview_dep_controls.Add(lblOverview_dep_stop_time15)
                AlOverview_dep_controls.Add(lblOverview_dep_stop_time16)
                AlOverview_dep_controls.Add(lblOverview_dep_stop_time17)
                AlOverview_dep_controls.Add(lblOverview_dep_stop_time18)
                AlOverview_dep_controls.Add(lblOverview_dep_stop_time19)
                AlOverview_dep_controls.Add(lblOverview_dep_stop_time20)
            End If


            ' Eighth group, from offset 91 or 140. Example: row 14 exists only with N = 20, where
            ' it is entry 153; with N = 13 this group stops at entry 103.
            AlOverview_dep_controls.Add(lblOverview_dep_stop_reason1)
            AlOverview_dep_controls.Add(lblOverview_dep_stop_reason2)
            AlOverview_dep_controls.Add(lblOverview_dep_stop_reason3)
            AlOverview_dep_controls.Add(lblOverview_dep_stop_reason4)
            AlOverview_dep_controls.Add(lblOverview_dep_stop_reason5)
            AlOverview_dep_controls.Add(lblOverview_dep_stop_reason6)
            AlOverview_dep_controls.Add(lblOverview_dep_stop_reason7)
            AlOverview_dep_controls.Add(lblOverview_dep_stop_reason8)
            AlOverview_dep_controls.Add(lblOverview_dep_stop_reason9)
            AlOverview_dep_controls.Add(lblOverview_dep_stop_reason10)
            AlOverview_dep_controls.Add(lblOverview_dep_stop_reason11)
            AlOverview_dep_controls.Add(lblOverview_dep_stop_reason12)
            AlOverview_dep_controls.Add(lblOverview_dep_stop_reason13)
            If intOverview_rows > 13 Then
                AlOverview_dep_controls.Add(lblOverview_dep_stop_reason14)
                AlOverview_dep_controls.Add(lblOverview_dep_stop_reason15)
                AlOverview_dep_controls.Add(lblOverview_dep_stop_reason16)
                AlOverview_dep_controls.Add(lblOverview_dep_stop_reason17)
                AlOverview_dep_controls.Add(lblOverview_dep_stop_reason18)
                AlOverview_dep_controls.Add(lblOverview_dep_stop_reason19)
                AlOverview_dep_controls.Add(lblOverview_dep_stop_reason20)
            End If


            ' Ninth group, from offset 104 or 160, ending at 116 or 179.
            AlOverview_dep_controls.Add(lblOverview_dep_cycle1)
            AlOverview_dep_controls.Add(lblOverview_dep_cycle2)
            AlOverview_dep_controls.Add(lblOverview_dep_cycle3)
            AlOverview_dep_controls.Add(lblOverview_dep_cycle4)
            AlOverview_dep_controls.Add(lblOverview_dep_cycle5)
            AlOverview_dep_controls.Add(lblOverview_dep_cycle6)
            AlOverview_dep_controls.Add(lblOverview_dep_cycle7)
            AlOverview_dep_controls.Add(lblOverview_dep_cycle8)
            AlOverview_dep_controls.Add(lblOverview_dep_cycle9)
            AlOverview_dep_controls.Add(lblOverview_dep_cycle10)
            AlOverview_dep_controls.Add(lblOverview_dep_cycle11)
            AlOverview_dep_controls.Add(lblOverview_dep_cycle12)
            AlOverview_dep_controls.Add(lblOverview_dep_cycle13)
            If intOverview_rows > 13 Then
                AlOverview_dep_controls.Add(lblOverview_dep_cycle14)
                AlOverview_dep_controls.Add(lblOverview_dep_cycle15)
                AlOverview_dep_controls.Add(lblOverview_dep_cycle16)
                AlOverview_dep_controls.Add(lblOverview_dep_cycle17)
                AlOverview_dep_controls.Add(lblOverview_dep_cycle18)
                AlOverview_dep_controls.Add(lblOverview_dep_cycle19)
                AlOverview_dep_controls.Add(lblOverview_dep_cycle20)
            End If


            ' Tenth group, from offset 117 or 180. With N = 20 it covers entries 180 to 199, so
            ' the first ten groups fill exactly the first 200 entries.
            AlOverview_dep_controls.Add(pnlOverview_dep_machine1)
            AlOverview_dep_controls.Add(pnlOverview_dep_machine2)
            AlOverview_dep_controls.Add(pnlOverview_dep_machine3)
            AlOverview_dep_controls.Add(pnlOverview_dep_machine4)
            AlOverview_dep_controls.Add(pnlOverview_dep_machine5)
            AlOverview_dep_controls.Add(pnlOverview_dep_machine6)
            AlOverview_dep_controls.Add(pnlOverview_dep_machine7)
            AlOverview_dep_controls.Add(pnlOverview_dep_machine8)
            AlOverview_dep_controls.Add(pnlOverview_dep_machine9)
            AlOverview_dep_controls.Add(pnlOverview_dep_machine10)
            AlOverview_dep_controls.Add(pnlOverview_dep_machine11)
            AlOverview_dep_controls.Add(pnlOverview_dep_machine12)
            AlOverview_dep_controls.Add(pnlOverview_dep_machine13)
            If intOverview_rows > 13 Then
                AlOverview_dep_controls.Add(pnlOverview_dep_machine14)
                AlOverview_dep_controls.Add(pnlOverview_dep_machine15)
                AlOverview_dep_controls.Add(pnlOverview_dep_machine16)
                AlOverview_dep_controls.Add(pnlOverview_dep_machine17)
                AlOverview_dep_controls.Add(pnlOverview_dep_machine18)
                AlOverview_dep_controls.Add(pnlOverview_dep_machine19)
                AlOverview_dep_controls.Add(pnlOverview_dep_machine20)
            End If


            ' Eleventh group, from offset 130 or 200, ending at 142 or 219.
            AlOverview_dep_controls.Add(picOverview_dep_my_machines_delete1)
            AlOverview_dep_controls.Add(picOverview_dep_my_machines_delete2)
            AlOverview_dep_controls.Add(picOverview_dep_my_machines_delete3)
            AlOverview_dep_controls.Add(picOverview_dep_my_machines_delete4)
            AlOverview_dep_controls.Add(picOverview_dep_my_machines_delete5)
            AlOverview_dep_controls.Add(picOverview_dep_my_machines_delete6)
            AlOverview_dep_controls.Add(picOverview_dep_my_machines_delete7)
            AlOverview_dep_controls.Add(picOverview_dep_my_machines_delete8)
            AlOverview_dep_controls.Add(picOverview_dep_my_machines_delete9)
            AlOverview_dep_controls.Add(picOverview_dep_my_machines_delete10)
            AlOverview_dep_controls.Add(picOverview_dep_my_machines_delete11)
            AlOverview_dep_controls.Add(picOverview_dep_my_machines_delete12)
            AlOverview_dep_controls.Add(picOverview_dep_my_machines_delete13)
            If intOverview_rows > 13 Then
                AlOverview_dep_controls.Add(picOverview_dep_my_machines_delete14)
                AlOverview_dep_controls.Add(picOverview_dep_my_machines_delete15)
                AlOverview_dep_controls.Add(picOverview_dep_my_machines_delete16)
                AlOverview_dep_controls.Add(picOverview_dep_my_machines_delete17)
                AlOverview_dep_controls.Add(picOverview_dep_my_machines_delete18)
                AlOverview_dep_controls.Add(picOverview_dep_my_machines_delete19)
                AlOverview_dep_controls.Add(picOverview_dep_my_machines_delete20)
            End If


            ' Twelfth group, from offset 143 or 220. In these names the row number follows an
            ' underscore, so in lblOverview_dep_c2_1 the row is 1. Example: row 2 here is entry
            ' 144 with N = 13.
            AlOverview_dep_controls.Add(lblOverview_dep_c2_1)
            AlOverview_dep_controls.Add(lblOverview_dep_c2_2)
            AlOverview_dep_controls.Add(lblOverview_dep_c2_3)
            AlOverview_dep_controls.Add(lblOverview_dep_c2_4)
            AlOverview_dep_controls.Add(lblOverview_dep_c2_5)
            AlOverview_dep_controls.Add(lblOverview_dep_c2_6)
            AlOverview_dep_controls.Add(lblOverview_dep_c2_7)
            AlOverview_dep_controls.Add(lblOverview_dep_c2_8)
            AlOverview_dep_controls.Add(lblOverview_dep_c2_9)
            AlOverview_dep_controls.Add(lblOverview_dep_c2_10)
            AlOverview_dep_controls.Add(lblOverview_dep_c2_11)
            AlOverview_dep_controls.Add(lblOverview_dep_c2_12)
            AlOverview_dep_controls.Add(lblOverview_dep_c2_13)
            If intOverview_rows > 13 Then
                AlOverview_dep_controls.Add(lblOverview_dep_c2_14)
                AlOverview_dep_controls.Add(lblOverview_dep_c2_15)
                AlOverview_dep_controls.Add(lblOverview_dep_c2_16)
                AlOverview_dep_controls.Add(lblOverview_dep_c2_17)
                AlOverview_dep_controls.Add(lblOverview_dep_c2_18)
                AlOverview_dep_controls.Add(lblOverview_dep_c2_19)
                AlOverview_dep_controls.Add(lblOverview_dep_c2_20)
            End If


            ' Thirteenth group, from offset 156 or 240, ending at 168 or 259.
            AlOverview_dep_controls.Add(lblOverview_dep_run_ord1)
            AlOverview_dep_controls.Add(lblOverview_dep_run_ord2)
            AlOverview_dep_controls.Add(lblOverview_dep_run_ord3)
            AlOverview_dep_controls.Add(lblOverview_dep_run_ord4)
            AlOverview_dep_controls.Add(lblOverview_dep_run_ord5)
            AlOverview_dep_controls.Add(lblOverview_dep_run_ord6)
            AlOverview_dep_controls.Add(lblOverview_dep_run_ord7)
            AlOverview_dep_controls.Add(lblOverview_dep_run_ord8)
            AlOverview_dep_controls.Add(lblOverview_dep_run_ord9)
            AlOverview_dep_controls.Add(lblOverview_dep_run_ord10)
            AlOverview_dep_controls.Add(lblOverview_dep_run_ord11)
            AlOverview_dep_controls.Add(lblOverview_dep_run_ord12)
            AlOverview_dep_controls.Add(lblOverview_dep_run_ord13)
            If intOverview_rows > 13 Then
                AlOverview_dep_controls.Add(lblOverview_dep_run_ord14)
                AlOverview_dep_controls.Add(lblOverview_dep_run_ord15)
                AlOverview_dep_controls.Add(lblOverview_dep_run_ord16)
                AlOverview_dep_controls.Add(lblOverview_dep_run_ord17)
                AlOverview_dep_controls.Add(lblOverview_dep_run_ord18)
                AlOverview_dep_controls.Add(lblOverview_dep_run_ord19)
                AlOverview_dep_controls.Add(lblOverview_dep_run_ord20)
            End If

            ' Fourteenth group, from offset 169 or 260. Example: row 10 is entry 178 with N = 13,
            ' and entry 269 with N = 20.
            AlOverview_dep_controls.Add(lblOverview_dep_cav_red1)
            AlOverview_dep_controls.Add(lblOverview_dep_cav_red2)
            AlOverview_dep_controls.Add(lblOverview_dep_cav_red3)
            AlOverview_dep_controls.Add(lblOverview_dep_cav_red4)
            AlOverview_dep_controls.Add(lblOverview_dep_cav_red5)
            AlOverview_dep_controls.Add(lblOverview_dep_cav_red6)
            AlOverview_dep_controls.Add(lblOverview_dep_cav_red7)
            AlOverview_dep_controls.Add(lblOverview_dep_cav_red8)
            AlOverview_dep_controls.Add(lblOverview_dep_cav_red9)
            AlOverview_dep_controls.Add(lblOverview_dep_cav_red10)
            AlOverview_dep_controls.Add(lblOverview_dep_cav_red11)
            AlOverview_dep_controls.Add(lblOverview_dep_cav_red12)
            AlOverview_dep_controls.Add(lblOverview_dep_cav_red13)
            If intOverview_rows > 13 Then
                AlOverview_dep_controls.Add(lblOverview_dep_cav_red14)
                AlOverview_dep_controls.Add(lblOverview_dep_cav_red15)
                AlOverview_dep_controls.Add(lblOverview_dep_cav_red16)
                AlOverview_dep_controls.Add(lblOverview_dep_cav_red17)
                AlOverview_dep_controls.Add(lblOverview_dep_cav_red18)
                AlOverview_dep_controls.Add(lblOverview_dep_cav_red19)
                AlOverview_dep_controls.Add(lblOverview_dep_cav_red20)
            End If

            ' Fifteenth group, from offset 182 or 280, ending at 194 or 299.
            AlOverview_dep_controls.Add(picOverview_dep_machine_priority1)
            AlOverview_dep_controls.Add(picOverview_dep_machine_priority2)
            AlOverview_dep_controls.Add(picOverview_dep_machine_priority3)
            AlOverview_dep_controls.Add(picOverview_dep_machine_priority4)
            AlOverview_dep_controls.Add(picOverview_dep_machine_priority5)
            AlOverview_dep_controls.Add(picOverview_dep_machine_priority6)
            AlOverview_dep_controls.Add(picOverview_dep_machine_priority7)
            AlOverview_dep_controls.Add(picOverview_dep_machine_priority8)
            AlOverview_dep_controls.Add(picOverview_dep_machine_priority9)
            AlOverview_dep_controls.Add(picOverview_dep_machine_priority10)
            AlOverview_dep_controls.Add(picOverview_dep_machine_priority11)
            AlOverview_dep_controls.Add(picOverview_dep_machine_priority12)
            AlOverview_dep_controls.Add(picOverview_dep_machine_priority13)
            If intOverview_rows > 13 Then
                AlOverview_dep_controls.Add(picOverview_dep_machine_priority14)
                AlOverview_dep_controls.Add(picOverview_dep_machine_priority15)
                AlOverview_dep_controls.Add(picOverview_dep_machine_priority16)
                AlOverview_dep_controls.Add(picOverview_dep_machine_priority17)
                AlOverview_dep_controls.Add(picOverview_dep_machine_priority18)
                AlOverview_dep_controls.Add(picOverview_dep_machine_priority19)
                AlOverview_dep_controls.Add(picOverview_dep_machine_priority20)
            End If

            ' Sixteenth group, from offset 195 or 300. Example: row 20 exists only with N = 20,
            ' where it is entry 319.
            AlOverview_dep_controls.Add(picOverview_dep_log_book1)
            AlOverview_dep_controls.Add(picOverview_dep_log_book2)
            AlOverview_dep_controls.Add(picOverview_dep_log_book3)
            AlOverview_dep_controls.Add(picOverview_dep_log_book4)
            AlOverview_dep_controls.Add(picOverview_dep_log_book5)
            AlOverview_dep_controls.Add(picOverview_dep_log_book6)
            AlOverview_dep_controls.Add(picOverview_dep_log_book7)
            AlOverview_dep_controls.Add(picOverview_dep_log_book8)
            AlOverview_dep_controls.Add(picOverview_dep_log_book9)
            AlOverview_dep_controls.Add(picOverview_dep_log_book10)
            AlOverview_dep_controls.Add(picOverview_dep_log_book11)
            AlOverview_dep_controls.Add(picOverview_dep_log_book12)
            AlOverview_dep_controls.Add(picOverview_dep_log_book13)
            If intOverview_rows > 13 Then
                AlOverview_dep_controls.Add(picOverview_dep_log_book14)
                AlOverview_dep_controls.Add(picOverview_dep_log_book15)
                AlOverview_dep_controls.Add(picOverview_dep_log_book16)
                AlOverview_dep_controls.Add(picOverview_dep_log_book17)
                AlOverview_dep_controls.Add(picOverview_dep_log_book18)
                AlOverview_dep_controls.Add(picOverview_dep_log_book19)
                AlOverview_dep_controls.Add(picOverview_dep_log_book20)
            End If


            ' Seventeenth group, from offset 208 or 320, ending at 220 or 339. A separate group
            ' whose names also end in q comes last in the list, at offset 286 or 440. The two must
            ' not be confused when looking up a position.
            AlOverview_dep_controls.Add(lblOverview_dep_q1)
            AlOverview_dep_controls.Add(lblOverview_dep_q2)
            AlOverview_dep_controls.Add(lblOverview_dep_q3)
            AlOverview_dep_controls.Add(lblOverview_dep_q4)
            AlOverview_dep_controls.Add(lblOverview_dep_q5)
            AlOverview_dep_controls.Add(lblOverview_dep_q6)
            AlOverview_dep_controls.Add(lblOverview_dep_q7)
            AlOverview_dep_controls.Add(lblOverview_dep_q8)
            AlOverview_dep_controls.Add(lblOverview_dep_q9)
            AlOverview_dep_controls.Add(lblOverview_dep_q10)
            AlOverview_dep_controls.Add(lblOverview_dep_q11)
            AlOverview_dep_controls.Add(lblOverview_dep_q12)
            AlOverview_dep_controls.Add(lblOverview_dep_q13)
            If intOverview_rows > 13 Then
                AlOverview_dep_controls.Add(lblOverview_dep_q14)
                AlOverview_dep_controls.Add(lblOverview_dep_q15)
                AlOverview_dep_controls.Add(lblOverview_dep_q16)
                AlOverview_dep_controls.Add(lblOverview_dep_q17)
                AlOverview_dep_controls.Add(lblOverview_dep_q18)
                AlOverview_dep_controls.Add(lblOverview_dep_q19)
                AlOverview_dep_controls.Add(lblOverview_dep_q20)
            End If


            ' Eighteenth group, from offset 221 or 340. Example: row 3 is entry 223 with N = 13,
            ' and entry 342 with N = 20.
            AlOverview_dep_controls.Add(lblOverview_dep_ee1)
            AlOverview_dep_controls.Add(lblOverview_dep_ee2)
            AlOverview_dep_controls.Add(lblOverview_dep_ee3)
            AlOverview_dep_controls.Add(lblOverview_dep_ee4)
            AlOverview_dep_controls.Add(lblOverview_dep_ee5)
            AlOverview_dep_controls.Add(lblOverview_dep_ee6)
            AlOverview_dep_controls.Add(lblOverview_dep_ee7)
            AlOverview_dep_controls.Add(lblOverview_dep_ee8)
            AlOverview_dep_controls.Add(lblOverview_dep_ee9)
            AlOverview_dep_controls.Add(lblOverview_dep_ee10)
            AlOverview_dep_controls.Add(lblOverview_dep_ee11)
            AlOverview_dep_controls.Add(lblOverview_dep_ee12)
            AlOverview_dep_controls.Add(lblOverview_dep_ee13)
            If intOverview_rows > 13 Then
                AlOverview_dep_controls.Add(lblOverview_dep_ee14)
                AlOverview_dep_controls.Add(lblOverview_dep_ee15)
                AlOverview_dep_controls.Add(lblOverview_dep_ee16)
                AlOverview_dep_controls.Add(lblOverview_dep_ee17)
                AlOverview_dep_controls.Add(lblOverview_dep_ee18)
                AlOverview_dep_controls.Add(lblOverview_dep_ee19)
                AlOverview_dep_controls.Add(lblOverview_dep_ee20)
            End If


            ' Nineteenth group, from offset 234 or 360, ending at 246 or 379.
            AlOverview_dep_controls.Add(picOverview_dep_warning1)
            AlOverview_dep_controls.Add(picOverview_dep_warning2)
            AlOverview_dep_controls.Add(picOverview_dep_warning3)
            AlOverview_dep_controls.Add(picOverview_dep_warning4)
            AlOverview_dep_controls.Add(picOverview_dep_warning5)
            AlOverview_dep_controls.Add(picOverview_dep_warning6)
            AlOverview_dep_controls.Add(picOverview_dep_warning7)
            AlOverview_dep_controls.Add(picOverview_dep_warning8)
            AlOverview_dep_controls.Add(picOverview_dep_warning9)
            AlOverview_dep_controls.Add(picOverview_dep_warning10)
            AlOverview_dep_controls.Add(picOverview_dep_warning11)
            AlOverview_dep_controls.Add(picOverview_dep_warning12)
            AlOverview_dep_controls.Add(picOverview_dep_warning13)
            If intOverview_rows > 13 Then
                AlOverview_dep_controls.Add(picOverview_dep_warning14)
                AlOverview_dep_controls.Add(picOverview_dep_warning15)
                AlOverview_dep_controls.Add(picOverview_dep_warning16)
                AlOverview_dep_controls.Add(picOverview_dep_warning17)
                AlOverview_dep_controls.Add(picOverview_dep_warning18)
                AlOverview_dep_controls.Add(picOverview_dep_warning19)
                AlOverview_dep_controls.Add(picOverview_dep_warning20)
            End If


            ' Twentieth group, from offset 247 or 380. Example: row 13 is entry 259 with N = 13,
            ' and entry 392 with N = 20.
            AlOverview_dep_controls.Add(picOverview_dep_number_of_new_log_book1)
            AlOverview_dep_controls.Add(picOverview_dep_number_of_new_log_book2)
            AlOverview_dep_controls.Add(picOverview_dep_number_of_new_log_book3)
            AlOverview_dep_controls.Add(picOverview_dep_number_of_new_log_book4)
            AlOverview_dep_controls.Add(picOverview_dep_number_of_new_log_book5)
            AlOverview_dep_controls.Add(picOverview_dep_number_of_new_log_book6)
            AlOverview_dep_controls.Add(picOverview_dep_number_of_new_log_book7)
            AlOverview_dep_controls.Add(picOverview_dep_number_of_new_log_book8)
            AlOverview_dep_controls.Add(picOverview_dep_number_of_new_log_book9)
            AlOverview_dep_controls.Add(picOverview_dep_number_of_new_log_book10)
            AlOverview_dep_controls.Add(picOverview_dep_number_of_new_log_book11)
            AlOverview_dep_controls.Add(picOverview_dep_number_of_new_log_book12)
            AlOverview_dep_controls.Add(picOverview_dep_number_of_new_log_book13)
            If intOverview_rows > 13 Then
                AlOverview_dep_controls.Add(picOverview_dep_number_of_new_log_book14)
                AlOverview_dep_controls.Add(picOverview_dep_number_of_new_log_book15)
                AlOverview_dep_controls.Add(picOverview_dep_number_of_new_log_book16)
                AlOverview_dep_controls.Add(picOverview_dep_number_of_new_log_book17)
                AlOverview_dep_controls.Add(picOverview_dep_number_of_new_log_book18)
                AlOverview_dep_controls.Add(picOverview_dep_number_of_new_log_book19)
                AlOverview_dep_controls.Add(picOverview_dep_number_of_new_log_book20)
            End If

            ' Twenty-first group, from offset 260 or 400, ending at 272 or 419.
            AlOverview_dep_controls.Add(picOverview_dep_order_ready_warning1)
            AlOverview_dep_controls.Add(picOverview_dep_order_ready_warning2)
            AlOverview_dep_controls.Add(picOverview_dep_order_ready_warning3)
            AlOverview_dep_controls.Add(picOverview_dep_order_ready_warning4)
            AlOverview_dep_controls.Add(picOverview_dep_order_ready_warning5)
            AlOverview_dep_controls.Add(picOverview_dep_order_ready_warning6)
            AlOverview_dep_controls.Add(picOverview_dep_order_ready_warning7)
            AlOverview_dep_controls.Add(picOverview_dep_order_ready_warning8)
            AlOverview_dep_controls.Add(picOverview_dep_order_ready_warning9)
            AlOverview_dep_controls.Add(picOverview_dep_order_ready_warning10)
            AlOverview_dep_controls.Add(picOverview_dep_order_ready_warning11)
            AlOverview_dep_controls.Add(picOverview_dep_order_ready_warning12)
            AlOverview_dep_controls.Add(picOverview_dep_order_ready_warning13)
            If intOverview_rows > 13 Then
                AlOverview_dep_controls.Add(picOverview_dep_order_ready_warning14)
                AlOverview_dep_controls.Add(picOverview_dep_order_ready_warning15)
                AlOverview_dep_controls.Add(picOverview_dep_order_ready_warning16)
                AlOverview_dep_controls.Add(picOverview_dep_order_ready_warning17)
                AlOverview_dep_controls.Add(picOverview_dep_order_ready_warning18)
                AlOverview_dep_controls.Add(picOverview_dep_order_ready_warning19)
                AlOverview_dep_controls.Add(picOverview_dep_order_ready_warning20)
            End If


            ' Twenty-second group, from offset 273 or 420, ending at 285 or 439. The names are
            ' used as they stand, spelling included, so a search for these controls must use the
            ' same spelling.
            AlOverview_dep_controls.Add(picOverview_dep_stop_withoout_stopreason1)
            AlOverview_dep_controls.Add(picOverview_dep_stop_withoout_stopreason2)
            AlOverview_dep_controls.Add(picOverview_dep_stop_withoout_stopreason3)
            AlOverview_dep_controls.Add(picOverview_dep_stop_withoout_stopreason4)
            AlOverview_dep_controls.Add(picOverview_dep_stop_withoout_stopreason5)
            AlOverview_dep_controls.Add(picOverview_dep_stop_withoout_stopreason6)
            AlOverview_dep_controls.Add(picOverview_dep_stop_withoout_stopreason7)
            AlOverview_dep_controls.Add(picOverview_dep_stop_withoout_stopreason8)
            AlOverview_dep_controls.Add(picOverview_dep_stop_withoout_stopreason9)
            AlOverview_dep_controls.Add(picOverview_dep_stop_withoout_stopreason10)
            AlOverview_dep_controls.Add(picOverview_dep_stop_withoout_stopreason11)
            AlOverview_dep_controls.Add(picOverview_dep_stop_withoout_stopreason12)
            AlOverview_dep_controls.Add(picOverview_dep_stop_withoout_stopreason13)
            If intOverview_rows > 13 Then
                AlOverview_dep_controls.Add(picOverview_dep_stop_withoout_stopreason14)
                AlOverview_dep_controls.Add(picOverview_dep_stop_withoout_stopreason15)
                AlOverview_dep_controls.Add(picOverview_dep_stop_withoout_stopreason16)
                AlOverview_dep_controls.Add(picOverview_dep_stop_withoout_stopreason17)
                AlOverview_dep_controls.Add(picOverview_dep_stop_withoout_stopreason18)
                AlOverview_dep_controls.Add(picOverview_dep_stop_withoout_stopreason19)
                AlOverview_dep_controls.Add(picOverview_dep_stop_withoout_stopreason20)
            End If

            ' Twenty-third and last group, from offset 286 or 440. Its last entry is 298 with N =
            ' 13, or 459 with N = 20. A complete run therefore grows the list by 23 × 13 = 299 or
            ' 23 × 20 = 460 entries. A new group added after this block would start at 299 or 460.
            AlOverview_dep_controls.Add(pnlOverview_dep_q1)
            AlOverview_dep_controls.Add(pnlOverview_dep_q2)
            AlOverview_dep_controls.Add(pnlOverview_dep_q3)
            AlOverview_dep_controls.Add(pnlOverview_dep_q4)
            AlOverview_dep_controls.Add(pnlOverview_dep_q5)
            AlOverview_dep_controls.Add(pnlOverview_dep_q6)
            AlOverview_dep_controls.Add(pnlOverview_dep_q7)
            AlOverview_dep_controls.Add(pnlOverview_dep_q8)
            AlOverview_dep_controls.Add(pnlOverview_dep_q9)
            AlOverview_dep_controls.Add(pnlOverview_dep_q10)
            AlOverview_dep_controls.Add(pnlOverview_dep_q11)
            AlOverview_dep_controls.Add(pnlOverview_dep_q12)
            AlOverview_dep_controls.Add(pnlOverview_dep_q13)
            If intOverview_rows > 13 Then
                AlOverview_dep_controls.Add(pnlOverview_dep_q14)
                AlOverview_dep_controls.Add(pnlOverview_dep_q15)
                AlOverview_dep_controls.Add(pnlOverview_dep_q16)
                AlOverview_dep_controls.Add(pnlOverview_dep_q17)
                AlOverview_dep_controls.Add(pnlOverview_dep_q18)
                AlOverview_dep_controls.Add(pnlOverview_dep_q19)
                AlOverview_dep_controls.Add(pnlOverview_dep_q20)
            End If

        Catch ex As Exception
            ' The logged text names add_overview_controls, the region's name, so that is the
            ' string to search for in the log. The exception's message is appended after a comma.
            logg("Error add_overview_controls(), " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' The breadcrumb is left before Notify. This order matters only if LeaveBreadCrumbs
            ' records into the same Bugsnag client, because a breadcrumb travels with reports sent
            ' after it, not before.
            LeaveBreadCrumbs("Errors occurred in frmClient - add_overview_controls", Bugsnag.BreadcrumbType.Log, Nothing)
            ' After the report the method ends normally, so nothing in its return tells the caller
            ' the list is incomplete. Comparing the list's growth with 299 or 460 is the only sign
            ' of a failed run.
            bugsnagClient.Notify(ex)
        End Try
    End Sub
#End Region

End Class
