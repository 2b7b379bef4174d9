' Sets up the my-day form when it loads and gathers its time-slot controls into one shared list.
' The Load handler runs a fixed sequence: it brings the top picture forward, fills
' AlMy_day_control through add_my_day_controls, calls empty_my_day, stamps the start and stop
' dates with the current time, calls load_my_day, writes the header text and fills the stop reason
' lists. add_my_day_controls appends the controls kind by kind in a fixed order, so any code that
' reads AlMy_day_control by position depends on that order. Errors while registering are logged
' rather than raised, so loading goes on.
Imports System.Data.SqlClient
Imports System.Net.Mail

Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils.Svg
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors

Partial Public Class frmMy_day
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form first loads. Each step below relies on the ones before it having
    ''' finished, so new steps should be placed with that order in mind.
    ''' </summary>
    Private Sub frmMy_day_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Raised to the top of the z-order so that it is drawn over any sibling control that
        ' overlaps it.
        picTop.BringToFront()

        ' Runs before empty_my_day and load_my_day, so AlMy_day_control is already filled whenever
        ' those two run.
        add_my_day_controls()

        empty_my_day()

        ' Both dates are set from separate Now() calls, so they can differ by a few milliseconds.
        ' They are assigned before load_my_day runs.
        dteStart_date = Now()
        dteStop_date = Now()

        load_my_day()

        lblMy_day_head.Text = "Min dag, " & strMachine_description & " idag"

        ' The plain stop reason list is always filled. The grouped list below is filled only when
        ' bolStopreason_by_group is True.
        fill_stop_reasons_list()

        If bolStopreason_by_group Then
            Call fill_stopreason_group_list()
        End If

    End Sub

    ''' <summary>
    ''' Appends 180 controls in five blocks: 54 status panels, 54 labels, 54 check boxes, 9 row
    ''' panels and 9 time labels. The 54 comes from 9 rows times 6 ten-minute slots (00 to 50). If
    ''' the list starts empty, the blocks begin at indexes 0, 54, 108, 162 and 171. Calling this a
    ''' second time appends the same controls again after the first set.
    ''' </summary>
    Private Sub add_my_day_controls()

        Try

            ' Status panels, row by row. Within each row the slots are ordered 00, 10, 20, 30, 40,
            ' 50, so panel rN_MM is at index (N-1)*6 + MM/10. For example, pnlMy_day_status2_10 is
            ' at 6 + 1 = 7.
            AlMy_day_control.Add(pnlMy_day_status1_00)
            AlMy_day_control.Add(pnlMy_day_status1_10)
            AlMy_day_control.Add(pnlMy_day_status1_20)
            AlMy_day_control.Add(pnlMy_day_status1_30)
            AlMy_day_control.Add(pnlMy_day_status1_40)
            AlMy_day_control.Add(pnlMy_day_status1_50)

            AlMy_day_control.Add(pnlMy_day_status2_00)
            AlMy_day_control.Add(pnlMy_day_status2_10)
            AlMy_day_control.Add(pnlMy_day_status2_20)
            AlMy_day_control.Add(pnlMy_day_status2_30)
            AlMy_day_control.Add(pnlMy_day_status2_40)
            AlMy_day_control.Add(pnlMy_day_status2_50)

            AlMy_day_control.Add(pnlMy_day_status3_00)
            AlMy_day_control.Add(pnlMy_day_status3_10)
            AlMy_day_control.Add(pnlMy_day_status3_20)
            AlMy_day_control.Add(pnlMy_day_status3_30)
            AlMy_day_control.Add(pnlMy_day_status3_40)
            AlMy_day_control.Add(pnlMy_day_status3_50)


            AlMy_day_control.Add(pnlMy_day_status4_00)
            AlMy_day_control.Add(pnlMy_day_status4_10)
            AlMy_day_control.Add(pnlMy_day_status4_20)
            AlMy_day_control.Add(pnlMy_day_status4_30)
            AlMy_day_control.Add(pnlMy_day_status4_40)
            AlMy_day_control.Add(pnlMy_day_status4_50)

            AlMy_day_control.Add(pnlMy_day_status5_00)
            AlMy_day_control.Add(pnlMy_day_status5_10)
            AlMy_day_control.Add(pnlMy_day_status5_20)
            AlMy_day_control.Add(pnlMy_day_status5_30)
            AlMy_day_control.Add(pnlMy_day_status5_40)
            AlMy_day_control.Add(pnlMy_day_status5_50)

            AlMy_day_control.Add(pnlMy_day_status6_00)
            AlMy_day_control.Add(pnlMy_day_status6_10)
            AlMy_day_control.Add(pnlMy_day_status6_20)
            AlMy_day_control.Add(pnlMy_day_status6_30)
            AlMy_day_control.Add(pnlMy_day_status6_40)
            AlMy_day_control.Add(pnlMy_day_status6_50)

            AlMy_day_control.Add(pnlMy_day_status7_00)
            AlMy_day_control.Add(pnlMy_day_status7_10)
            AlMy_day_control.Add(pnlMy_day_status7_20)
            AlMy_day_control.Add(pnlMy_day_status7_30)
            AlMy_day_control.Add(pnlMy_day_status7_40)
            AlMy_day_control.Add(pnlMy_day_status7_50)

            AlMy_day_control.Add(pnlMy_day_status8_00)
            AlMy_day_control.Add(pnlMy_day_status8_10)
            AlMy_day_control.Add(pnlMy_day_status8_20)
            AlMy_day_control.Add(pnlMy_day_status8_30)
            AlMy_day_control.Add(pnlMy_day_status8_40)
            AlMy_day_control.Add(pnlMy_day_status8_50)

            AlMy_day_control.Add(pnlMy_day_status9_00)
            AlMy_day_control.Add(pnlMy_day_status9_10)
            AlMy_day_control.Add(pnlMy_day_status9_20)
            AlMy_day_control.Add(pnlMy_day_status9_30)
            AlMy_day_control.Add(pnlMy_day_status9_40)
            AlMy_day_control.Add(pnlMy_day_status9_50)


            ' Labels use the same row and slot order. The trailing number in most names is the
            ' 1-based slot: (row-1)*6 + minute/10 + 1. For example, row 2 at 10 gives 6 + 1 + 1 =
            ' 8, as in lblMy_day2_10_8. A label sits 54 positions after its matching status panel.
            AlMy_day_control.Add(lblMy_day1_00_1)
            AlMy_day_control.Add(lblMy_day1_10_2)
            AlMy_day_control.Add(lblMy_day1_20_3)
            AlMy_day_control.Add(lblMy_day1_30_4)
            AlMy_day_control.Add(lblMy_day1_40_5)
            AlMy_day_control.Add(lblMy_day1_50_6)
            AlMy_day_control.Add(lblMy_day2_00_7)
            AlMy_day_control.Add(lblMy_day2_10_8)
            AlMy_day_control.Add(lblMy_day2_20_9)
            AlMy_day_control.Add(lblMy_day2_30_10)
            AlMy_day_control.Add(lblMy_day2_40_11)
            AlMy_day_control.Add(lblMy_day2_50_12)
            AlMy_day_control.Add(lblMy_day3_00_13)
            AlMy_day_control.Add(lblMy_day3_10_14)
            AlMy_day_control.Add(lblMy_day3_20_15)
            AlMy_day_control.Add(lblMy_day3_30_16)
            AlMy_day_control.Add(lblMy_day3_40_17)
            AlMy_day_control.Add(lblMy_day3_50_18)
            AlMy_day_control.Add(lblMy_day4_00_19)
            AlMy_day_control.Add(lblMy_day4_10_20)
            AlMy_day_control.Add(lblMy_day4_20_21)
            AlMy_day_control.Add(lblMy_day4_30_22)
            AlMy_day_control.Add(lblMy_day4_40_23)
            AlMy_day_control.Add(lblMy_day4_50_24)
            AlMy_day_control.Add(lblMy_day5_00_25)
            AlMy_day_control.Add(lblMy_day5_10_26)
            AlMy_day_control.Add(lblMy_day5_20_27)
            AlMy_day_control.Add(lblMy_day5_30_28)
            AlMy_day_control.Add(lblMy_day5_40_29)
            AlMy_day_control.Add(lblMy_day5_30)
            AlMy_day_control.Add(lblMy_day6_00_31)
            AlMy_day_control.Add(lblMy_day6_10_32)
            AlMy_day_control.Add(lblMy_day6_20_33)
            AlMy_day_control.Add(lblMy_day6_30_34)
            AlMy_day_control.Add(lblMy_day6_40_35)
            AlMy_day_control.Add(lblMy_day6_50_36)
            AlMy_day_control.Add(lblMy_day7_00_37)
            AlMy_day_control.Add(lblMy_day7_10_38)
            AlMy_day_control.Add(lblMy_day7_20_39)
            AlMy_day_control.Add(lblMy_day7_30_40)
            AlMy_day_control.Add(lblMy_day7_40_41)
            AlMy_day_control.Add(lblMy_day7_50_42)
            AlMy_day_control.Add(lblMy_day8_00_43)
            AlMy_day_control.Add(lblMy_day8_10_44)
            AlMy_day_control.Add(lblMy_day8_20_45)
            AlMy_day_control.Add(lblMy_day8_30_46)
            AlMy_day_control.Add(lblMy_day8_40_47)
            AlMy_day_control.Add(lblMy_day8_50_48)
            AlMy_day_control.Add(lblMy_day9_00_49)
            AlMy_day_control.Add(lblMy_day9_10_50)
            AlMy_day_control.Add(lblMy_day9_20_51)
            AlMy_day_control.Add(lblMy_day9_30_52)
            AlMy_day_control.Add(lblMy_day9_40_53)
            AlMy_day_control.Add(lblMy_day9_50_54)


            ' Check boxes follow the same numbering and sit 108 positions after their matching
            ' status panel. For example, chxMy_day2_10_8 is at 108 + 7 = 115 when the list started
            ' empty.
            AlMy_day_control.Add(chxMy_day1_00_1)
            AlMy_day_control.Add(chxMy_day1_10_2)
            AlMy_day_control.Add(chxMy_day1_20_3)
            AlMy_day_control.Add(chxMy_day1_30_4)
            AlMy_day_control.Add(chxMy_day1_40_5)
            AlMy_day_control.Add(chxMy_day1_50_6)
            AlMy_day_control.Add(chxMy_day2_00_7)
            AlMy_day_control.Add(chxMy_day2_10_8)
            AlMy_day_control.Add(chxMy_day2_20_9)
            AlMy_day_control.Add(chxMy_day2_30_10)
            AlMy_day_control.Add(chxMy_day2_40_11)
            AlMy_day_control.Add(chxMy_day2_50_12)
            AlMy_day_control.Add(chxMy_day3_00_13)
            AlMy_day_control.Add(chxMy_day3_10_14)
            AlMy_day_control.Add(chxMy_day3_20_15)
            AlMy_day_control.Add(chxMy_day3_30_16)
            AlMy_day_control.Add(chxMy_day3_40_17)
            AlMy_day_control.Add(chxMy_day3_50_18)
            AlMy_day_control.Add(chxMy_day4_00_19)
            AlMy_day_control.Add(chxMy_day4_10_20)
            AlMy_day_control.Add(chxMy_day4_20_21)
            AlMy_day_control.Add(chxMy_day4_30_22)
            AlMy_day_control.Add(chxMy_day4_40_23)
            AlMy_day_control.Add(chxMy_day4_50_24)
            AlMy_day_control.Add(chxMy_day5_00_25)
            AlMy_day_control.Add(chxMy_day5_10_26)
            AlMy_day_control.Add(chxMy_day5_20_27)
            AlMy_day_control.Add(chxMy_day5_30_28)
            AlMy_day_control.Add(chxMy_day5_40_29)
            AlMy_day_control.Add(chxMy_day5_50_30)
            AlMy_day_control.Add(chxMy_day6_00_31)
            AlMy_day_control.Add(chxMy_day6_10_32)
            AlMy_day_control.Add(chxMy_day6_20_33)
            AlMy_day_control.Add(chxMy_day6_30_34)
            AlMy_day_control.Add(chxMy_day6_40_35)
            AlMy_day_control.Add(chxMy_day6_50_36)
            AlMy_day_control.Add(chxMy_day7_00_37)
            AlMy_day_control.Add(chxMy_day7_10_38)
            AlMy_day_control.Add(chxMy_day7_20_39)
            AlMy_day_control.Add(chxMy_day7_30_40)
            AlMy_day_control.Add(chxMy_day7_40_41)
            AlMy_day_control.Add(chxMy_day7_50_42)
            AlMy_day_control.Add(chxMy_day8_00_43)
            AlMy_day_control.Add(chxMy_day8_10_44)
            AlMy_day_control.Add(chxMy_day8_20_45)
            AlMy_day_control.Add(chxMy_day8_30_46)
            AlMy_day_control.Add(chxMy_day8_40_47)
            AlMy_day_control.Add(chxMy_day8_50_48)
            AlMy_day_control.Add(chxMy_day9_00_49)
            AlMy_day_control.Add(chxMy_day9_10_50)
            AlMy_day_control.Add(chxMy_day9_20_51)
            AlMy_day_control.Add(chxMy_day9_30_52)
            AlMy_day_control.Add(chxMy_day9_40_53)
            AlMy_day_control.Add(chxMy_day9_50_54)

            ' One panel per row, in row order 1 to 9, after all the per-slot controls.
            AlMy_day_control.Add(pnlMy_day1)
            AlMy_day_control.Add(pnlMy_day2)
            AlMy_day_control.Add(pnlMy_day3)
            AlMy_day_control.Add(pnlMy_day4)
            AlMy_day_control.Add(pnlMy_day5)
            AlMy_day_control.Add(pnlMy_day6)
            AlMy_day_control.Add(pnlMy_day7)
            AlMy_day_control.Add(pnlMy_day8)
            AlMy_day_control.Add(pnlMy_day9)

            ' One time label per row, in row order 1 to 9. These are the last entries, at
            ' positions 171 to 179 when the list started empty.
            AlMy_day_control.Add(lblMy_day_time1)
            AlMy_day_control.Add(lblMy_day_time2)
            AlMy_day_control.Add(lblMy_day_time3)
            AlMy_day_control.Add(lblMy_day_time4)
            AlMy_day_control.Add(lblMy_day_time5)
            AlMy_day_control.Add(lblMy_day_time6)
            AlMy_day_control.Add(lblMy_day_time7)
            AlMy_day_control.Add(lblMy_day_time8)
            AlMy_day_control.Add(lblMy_day_time9)

        Catch ex As Exception

            ' If an Add fails, every control after it is skipped, so the list stays partly filled.
            ' The exception is logged with a timestamp format and is not rethrown, and
            ' frmMy_day_Load continues with empty_my_day.
            logg("Error add_my_day_controls(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try

    End Sub

End Class
