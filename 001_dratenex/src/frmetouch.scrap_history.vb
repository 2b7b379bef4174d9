' Shows a 14-row scrap history grid on the form and lets the user page through it, filled either
' from the parallel scrap_hst_* arrays or from the AlGood_qty list. add_scrap_history_controls
' puts 140 labels, panels and pictures into AlScrap_history_control in fixed blocks of 14, one
' block per column. Every other method here reaches a control only by its position in that list,
' so the list must be filled first, and in that order. The two navigate methods keep the top
' visible row in form-level fields and recompute it on each call. empty_scrap_history clears the
' scrap arrays and blanks the grid.
Imports dratenex.modShared
Imports dratenex.frmetouch
Imports System.Data.SqlClient
Imports Okuma.ToolDataSystem.ToolInventorySystem
Imports DevExpress.XtraCharts
Imports DevExpress.XtraSpreadsheet
Imports NCalc

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Moves the 14-row window over the scrap_hst_* arrays and rewrites the grid from those arrays.
    ''' intShow_first_scrap_history is the array index shown in row 0. The flags are tested in two
    ''' separate steps, down first and then up, so a call with both set runs both moves. Row r of
    ''' every column block reads array index first + r, so all the scrap_hst_* arrays must be at
    ''' least as long as scrap_hst_work_order_no.
    ''' </summary>
    Private Sub navigate_scrap_history(up As Boolean, down As Boolean, first As Boolean, last As Boolean)
        Dim i_ As Integer = 0
        Dim i, m As Integer
        ' Offset of the current row inside a 14-control block. It is reset to 0 before each block
        ' so that block start + AL_positions names the control for that row.
        Dim AL_positions As Integer = 0
        Try
            If down Then
                ' Jump to the end: the window starts 14 below the last index and is clamped to 0.
                ' For example, UBound 20 gives a first row of 6.
                If last Then
                    m = UBound(scrap_hst_work_order_no) - 14
                    intShow_first_scrap_history = m
                    If intShow_first_scrap_history < 0 Then intShow_first_scrap_history = 0
                    intShow_last_scrap_history = UBound(scrap_hst_work_order_no)
                Else
                    ' Step down one row. The test below pulls the window back if its 14-row span
                    ' would pass the last index.
                    m = intShow_first_scrap_history + 1
                    intShow_first_scrap_history = intShow_first_scrap_history + 1
                    intShow_last_scrap_history = intShow_first_scrap_history + 14
                    ' Example: with UBound 20 and the first row at 6, stepping gives 7, and 7 + 14
                    ' = 21 is more than 20, so the first row is reset to 6. The window stops
                    ' moving at the end.
                    If intShow_first_scrap_history + 14 > UBound(scrap_hst_work_order_no) Then
                        intShow_first_scrap_history = UBound(scrap_hst_work_order_no) - 14
                        If intShow_first_scrap_history < 0 Or (intShow_first_scrap_history > UBound(scrap_hst_work_order_no)) Then intShow_first_scrap_history = 0
                    End If
                End If
            End If
            If up Then
                If first Then
                    m = 0
                    intShow_first_scrap_history = m
                    intShow_last_scrap_history = 14
                Else
                    ' Raising the first row to 1 before the decrement means stepping up never
                    ' takes it below 0.
                    If intShow_first_scrap_history < 1 Then intShow_first_scrap_history = 1
                    m = intShow_first_scrap_history - 1
                    intShow_first_scrap_history = intShow_first_scrap_history - 1
                    intShow_last_scrap_history = intShow_last_scrap_history - 1
                    If m <= 0 Then m = 0
                End If
            End If
            ' The grid is rewritten only when index first + 13 is below UBound. If it is not,
            ' every control keeps its old text. Example: UBound 20 with first 6 gives 19 < 20, so
            ' rows 6 to 19 are shown. With fewer than 15 elements (UBound under 14), this never
            ' holds, so navigation leaves the grid unchanged.
            If 13 + intShow_first_scrap_history < UBound(scrap_hst_work_order_no) Then
                ' The work-order block starts at control 0, so the loop counter itself is the row
                ' offset. The later blocks use AL_positions instead, which is still 0 here.
                For i_ = 0 To 13
                    AlScrap_history_control(i_).text = scrap_hst_work_order_no(i_ + intShow_first_scrap_history)
                Next
                For i_ = 14 To 27
                    AlScrap_history_control(i_).text = scrap_hst_part_no(AL_positions + intShow_first_scrap_history)
                    AL_positions = AL_positions + 1
                Next
                AL_positions = 0
                For i_ = 28 To 41
                    AlScrap_history_control(i_).text = scrap_hst_trans_time(AL_positions + intShow_first_scrap_history)
                    AL_positions = AL_positions + 1
                Next
                AL_positions = 0
                For i_ = 42 To 55
                    AlScrap_history_control(i_).text = scrap_hst_description(AL_positions + intShow_first_scrap_history)
                    AL_positions = AL_positions + 1
                Next
                AL_positions = 0
                For i_ = 56 To 69
                    ' CDbl throws on text that isn't numeric. That ends the update in the Catch
                    ' and leaves the later blocks showing the previous page.
                    AlScrap_history_control(i_).text = Math.Round(CDbl(scrap_hst_scrap_qty(AL_positions + intShow_first_scrap_history)), 2)
                    AL_positions = AL_positions + 1
                Next
                AL_positions = 0
                For i_ = 84 To 97
                    AlScrap_history_control(i_).Text = Math.Round(CDbl(scrap_hst_good_qty(AL_positions + intShow_first_scrap_history)), 2)
                    AL_positions = AL_positions + 1
                Next
                AL_positions = 0
                For i_ = 98 To 111
                    AlScrap_history_control(i_).Text = scrap_hst_employee(AL_positions + intShow_first_scrap_history)
                    AL_positions = AL_positions + 1
                Next
                AL_positions = 0
                ' The plain note pictures (112–125) and the edit note pictures (126–139) are set
                ' as opposites for each row. An empty note shows the first kind and a non-empty
                ' note shows the second, so exactly one of the pair is visible per row.
                For i_ = 112 To 125
                    If scrap_hst_note(AL_positions + intShow_first_scrap_history) = "" Then
                        AlScrap_history_control(i_).Visible = True
                    Else
                        AlScrap_history_control(i_).Visible = False
                    End If
                    AL_positions = AL_positions + 1
                Next
                AL_positions = 0
                For i_ = 126 To 139
                    If scrap_hst_note(AL_positions + intShow_first_scrap_history) = "" Then
                        AlScrap_history_control(i_).Visible = False
                    Else
                        AlScrap_history_control(i_).Visible = True
                    End If
                    AL_positions = AL_positions + 1
                Next
                ' Works out the last row panel (70–83) to show: 83 - (14 - UBound), capped at 83.
                ' This branch is only reached when UBound is at least 14, so the cap always
                ' applies. Example: UBound 20 gives 83 + 6 = 89, capped to 83, and all 14 panels
                ' are shown. Panels are only made visible here. empty_scrap_history hides them.
                i = UBound(scrap_hst_work_order_no)
                i = 14 - i
                If i < 14 Then
                    AL_positions = 83 - i
                    If AL_positions > 83 Then AL_positions = 83
                    For i_ = 70 To AL_positions
                        AlScrap_history_control(i_).Visible = True
                    Next
                End If
            End If
        Catch ex As Exception
            ' Any failure, such as a short array, a null array or a bad number, is only logged.
            ' Controls already written in this call keep their new values.
            logg("Error fill_scrap_history(), " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Does the same paging as navigate_scrap_history, but over AlGood_qty. Here the bound is Count
    ''' rather than UBound, and the first row lives in intShow_first_good_qty_history. It uses the
    ''' same 140 controls. Each row comes from one list element, read by position 1 to 6. The
    ''' scrap-quantity column is blanked, and both note pictures are hidden.
    ''' </summary>
    Private Sub navigate_good_qty_history(up As Boolean, down As Boolean, first As Boolean, last As Boolean)
        Dim i_ As Integer = 0
        Dim i, m As Integer
        Dim AL_positions As Integer = 0
        Try
            If down Then
                If last Then
                    ' Jump to the end: the first row is Count - 14, clamped to 0. Example: Count
                    ' 20 gives a first row of 6, so rows 6 to 19 show and the last element, index
                    ' 19, is included.
                    m = AlGood_qty.Count - 14
                    intShow_first_good_qty_history = m
                    If intShow_first_good_qty_history < 0 Then intShow_first_good_qty_history = 0
                    intShow_last_good_qty_history = AlGood_qty.Count
                Else
                    m = intShow_first_good_qty_history + 1
                    intShow_first_good_qty_history = intShow_first_good_qty_history + 1
                    intShow_last_good_qty_history = intShow_first_good_qty_history + 14
                    ' Same end clamp as the scrap version but measured against Count. Example:
                    ' Count 20, stepping from 6 to 7 gives 21 > 20, so the first row returns to 6.
                    If intShow_first_good_qty_history + 14 > AlGood_qty.Count Then
                        intShow_first_good_qty_history = AlGood_qty.Count - 14
                        If intShow_first_good_qty_history < 0 Or (intShow_first_good_qty_history > AlGood_qty.Count) Then intShow_first_good_qty_history = 0
                    End If
                End If
            End If
            If up Then
                If first Then
                    m = 0
                    intShow_first_good_qty_history = m
                    intShow_last_good_qty_history = 14
                Else
                    ' Raising the first row to 1 before the decrement keeps it at 0 or above. The
                    ' last-row field is decremented without a check.
                    If intShow_first_good_qty_history < 1 Then intShow_first_good_qty_history = 1
                    m = intShow_first_good_qty_history - 1
                    intShow_first_good_qty_history = intShow_first_good_qty_history - 1
                    intShow_last_good_qty_history = intShow_last_good_qty_history - 1
                    If m <= 0 Then m = 0
                End If
            End If
            ' The grid is rewritten only when first + 13 is below Count, so the 14th row is a
            ' valid index. With fewer than 14 elements, this never holds, and the grid keeps
            ' whatever it showed before.
            If 13 + intShow_first_good_qty_history < AlGood_qty.Count Then
                For i_ = 0 To 13
                    ' Column mapping per element: (1) goes to the work-order block, (2) to part
                    ' number, (3) to time, (6) to the reason block, (4) to the good-quantity block
                    ' and (5) to the employee block. Position 0 is never read here.
                    AlScrap_history_control(i_).text = AlGood_qty(i_ + intShow_first_good_qty_history)(1)
                Next
                For i_ = 14 To 27
                    AlScrap_history_control(i_).text = AlGood_qty(AL_positions + intShow_first_good_qty_history)(2)
                    AL_positions = AL_positions + 1
                Next
                AL_positions = 0
                For i_ = 28 To 41
                    AlScrap_history_control(i_).text = AlGood_qty(AL_positions + intShow_first_good_qty_history)(3)
                    AL_positions = AL_positions + 1
                Next
                AL_positions = 0
                For i_ = 42 To 55
                    ' Position 6 is turned into text with ToString before it is assigned, while
                    ' the other positions are assigned as they are.
                    AlScrap_history_control(i_).text = AlGood_qty(AL_positions + intShow_first_good_qty_history)(6).ToString
                    AL_positions = AL_positions + 1
                Next
                AL_positions = 0
                For i_ = 56 To 69
                    ' The scrap-quantity column has no source in this list, so it is cleared to
                    ' avoid showing values left from a scrap page.
                    AlScrap_history_control(i_).text = ""
                    AL_positions = AL_positions + 1
                Next
                AL_positions = 0
                For i_ = 84 To 97
                    AlScrap_history_control(i_).text = AlGood_qty(AL_positions + intShow_first_good_qty_history)(4)
                    AL_positions = AL_positions + 1
                Next
                AL_positions = 0
                For i_ = 98 To 111
                    AlScrap_history_control(i_).Text = AlGood_qty(AL_positions + intShow_first_good_qty_history)(5)
                    AL_positions = AL_positions + 1
                Next
                AL_positions = 0
                ' Both note picture blocks (112–125 and 126–139) are hidden for every row, because
                ' good-quantity rows carry no note here.
                For i_ = 112 To 125
                    AlScrap_history_control(i_).Visible = False
                    AL_positions = AL_positions + 1
                Next
                AL_positions = 0
                For i_ = 126 To 139
                    AlScrap_history_control(i_).Visible = False
                    AL_positions = AL_positions + 1
                Next
                ' This branch is reached only when Count is at least 14, so i becomes 0 or
                ' negative. The cap then always resolves the loop to panels 70 to 83.
                i = AlGood_qty.Count
                i = 14 - i
                If i < 14 Then
                    AL_positions = 83 - i
                    If AL_positions > 83 Then AL_positions = 83
                    For i_ = 70 To AL_positions
                        AlScrap_history_control(i_).Visible = True
                    Next
                End If
            End If
        Catch ex As Exception
            ' Errors are logged and leave any controls already updated in this call with their new
            ' values.
            logg("Error fill_scrap_history(), " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Resets the scrap history: it drops every scrap_hst_* array and blanks or hides all 140 grid
    ''' controls. AlGood_qty and the first-row fields are left as they are.
    ''' </summary>
    Private Sub empty_scrap_history()
        Try
            ' Once these arrays are Nothing, UBound in navigate_scrap_history throws
            ' ArgumentNullException. That call then only logs, until the arrays are filled again.
            scrap_hst_record_no = Nothing
            scrap_hst_description = Nothing
            scrap_hst_part_no = Nothing
            scrap_hst_work_order_no = Nothing
            scrap_hst_scrap_qty = Nothing
            scrap_hst_card_no = Nothing
            scrap_hst_trans_time = Nothing
            scrap_hst_good_qty = Nothing
            scrap_hst_employee = Nothing
            scrap_hst_location = Nothing
            scrap_hst_setup_time = Nothing
            scrap_hst_note = Nothing
            Dim i_ As Integer
            For i_ = 0 To 13
                AlScrap_history_control(i_).text = ""
            Next
            For i_ = 14 To 27
                AlScrap_history_control(i_).text = ""
            Next
            For i_ = 28 To 41
                AlScrap_history_control(i_).text = ""
            Next
            For i_ = 42 To 55
                AlScrap_history_control(i_).text = ""
            Next
            For i_ = 56 To 69
                AlScrap_history_control(i_).text = ""
            Next
            ' The row panels are hidden rather than cleared. navigate_scrap_history and
            ' navigate_good_qty_history only ever make them visible again.
            For i_ = 70 To 83
                AlScrap_history_control(i_).visible = False
            Next
            For i_ = 84 To 97
                AlScrap_history_control(i_).Text = ""
            Next
            For i_ = 98 To 111
                AlScrap_history_control(i_).Text = ""
            Next
            ' Both note picture blocks are hidden and sent to the back of the z-order, so they are
            ' not drawn over other controls while the grid is empty.
            For i_ = 112 To 125
                AlScrap_history_control(i_).Visible = False
                AlScrap_history_control(i_).sendtoback()
            Next
            For i_ = 126 To 139
                AlScrap_history_control(i_).Visible = False
                AlScrap_history_control(i_).sendtoback()
            Next
        Catch ex As Exception
            logg("Error empty_scrap_history(), " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Builds the positional map that every other method here relies on, in blocks of 14 controls.
    ''' Indexes 0–13 are work order, 14–27 part number, 28–41 time, 42–55 reason, 56–69 scrap
    ''' quantity, 70–83 row panels, 84–97 good quantity, 98–111 employee, 112–125 note pictures and
    ''' 126–139 note edit pictures. Changing the order of these Add calls changes which column each
    ''' navigate loop writes.
    ''' </summary>
    Private Sub add_scrap_history_controls()
        Try
            ' Row 1 of each column is added first, so control block start + r is always row r + 1
            ' on screen.
            AlScrap_history_control.Add(lblScrap_history_work_order_no1)
            AlScrap_history_control.Add(lblScrap_history_work_order_no2)
            AlScrap_history_control.Add(lblScrap_history_work_order_no3)
            AlScrap_history_control.Add(lblScrap_history_work_order_no4)
            AlScrap_history_control.Add(lblScrap_history_work_order_no5)
            AlScrap_history_control.Add(lblScrap_history_work_order_no6)
            AlScrap_history_control.Add(lblScrap_history_work_order_no7)
            AlScrap_history_control.Add(lblScrap_history_work_order_no8)
            AlScrap_history_control.Add(lblScrap_history_work_order_no9)
            AlScrap_history_control.Add(lblScrap_history_work_order_no10)
            AlScrap_history_control.Add(lblScrap_history_work_order_no11)
            AlScrap_history_control.Add(lblScrap_history_work_order_no12)
            AlScrap_history_control.Add(lblScrap_history_work_order_no13)
            AlScrap_history_control.Add(lblScrap_history_work_order_no14)
            AlScrap_history_control.Add(lblScrap_history_part_no1)
            AlScrap_history_control.Add(lblScrap_history_part_no2)
            AlScrap_history_control.Add(lblScrap_history_part_no3)
            AlScrap_history_control.Add(lblScrap_history_part_no4)
            AlScrap_history_control.Add(lblScrap_history_part_no5)
            AlScrap_history_control.Add(lblScrap_history_part_no6)
            AlScrap_history_control.Add(lblScrap_history_part_no7)
            AlScrap_history_control.Add(lblScrap_history_part_no8)
            AlScrap_history_control.Add(lblScrap_history_part_no9)
            AlScrap_history_control.Add(lblScrap_history_part_no10)
            AlScrap_history_control.Add(lblScrap_history_part_no11)
            AlScrap_history_control.Add(lblScrap_history_part_no12)
            AlScrap_history_control.Add(lblScrap_history_part_no13)
            AlScrap_history_control.Add(lblScrap_history_part_no14)
            AlScrap_history_control.Add(lblScrap_history_time1)
            AlScrap_history_control.Add(lblScrap_history_time2)
            AlScrap_history_control.Add(lblScrap_history_time3)
            AlScrap_history_control.Add(lblScrap_history_time4)
            AlScrap_history_control.Add(lblScrap_history_time5)
            AlScrap_history_control.Add(lblScrap_history_time6)
            AlScrap_history_control.Add(lblScrap_history_time7)
            AlScrap_history_control.Add(lblScrap_history_time8)
            AlScrap_history_control.Add(lblScrap_history_time9)
            AlScrap_history_control.Add(lblScrap_history_time10)
            AlScrap_history_control.Add(lblScrap_history_time11)
            AlScrap_history_control.Add(lblScrap_history_time12)
            AlScrap_history_control.Add(lblScrap_history_time13)
            AlScrap_history_control.Add(lblScrap_history_time14)
            AlScrap_history_control.Add(lblScrap_history_reason1)
            AlScrap_history_control.Add(lblScrap_history_reason2)
            AlScrap_history_control.Add(lblScrap_history_reason3)
            AlScrap_history_control.Add(lblScrap_history_reason4)
            AlScrap_history_control.Add(lblScrap_history_reason5)
            AlScrap_history_control.Add(lblScrap_history_reason6)
            AlScrap_history_control.Add(lblScrap_history_reason7)
            AlScrap_history_control.Add(lblScrap_history_reason8)
            AlScrap_history_control.Add(lblScrap_history_reason9)
            AlScrap_history_control.Add(lblScrap_history_reason10)
            AlScrap_history_control.Add(lblScrap_history_reason11)
            AlScrap_history_control.Add(lblScrap_history_reason12)
            AlScrap_history_control.Add(lblScrap_history_reason13)
            AlScrap_history_control.Add(lblScrap_history_reason14)
            AlScrap_history_control.Add(lblScrap_history_no1)
            AlScrap_history_control.Add(lblScrap_history_no2)
            AlScrap_history_control.Add(lblScrap_history_no3)
            AlScrap_history_control.Add(lblScrap_history_no4)
            AlScrap_history_control.Add(lblScrap_history_no5)
            AlScrap_history_control.Add(lblScrap_history_no6)
            AlScrap_history_control.Add(lblScrap_history_no7)
            AlScrap_history_control.Add(lblScrap_history_no8)
            AlScrap_history_control.Add(lblScrap_history_no9)
            AlScrap_history_control.Add(lblScrap_history_no10)
            AlScrap_history_control.Add(lblScrap_history_no11)
            AlScrap_history_control.Add(lblScrap_history_no12)
            AlScrap_history_control.Add(lblScrap_history_no13)
            AlScrap_history_control.Add(lblScrap_history_no14)
            ' The row panels are only ever shown or hidden, and no text is written to them.
            AlScrap_history_control.Add(pnlScrap_history1)
            AlScrap_history_control.Add(pnlScrap_history2)
            AlScrap_history_control.Add(pnlScrap_history3)
            AlScrap_history_control.Add(pnlScrap_history4)
            AlScrap_history_control.Add(pnlScrap_history5)
            AlScrap_history_control.Add(pnlScrap_history6)
            AlScrap_history_control.Add(pnlScrap_history7)
            AlScrap_history_control.Add(pnlScrap_history8)
            AlScrap_history_control.Add(pnlScrap_history9)
            AlScrap_history_control.Add(pnlScrap_history10)
            AlScrap_history_control.Add(pnlScrap_history11)
            AlScrap_history_control.Add(pnlScrap_history12)
            AlScrap_history_control.Add(pnlScrap_history13)
            AlScrap_history_control.Add(pnlScrap_history14)
            AlScrap_history_control.Add(lblScrap_history_good_qty1)
            AlScrap_history_control.Add(lblScrap_history_good_qty2)
            AlScrap_history_control.Add(lblScrap_history_good_qty3)
            AlScrap_history_control.Add(lblScrap_history_good_qty4)
            AlScrap_history_control.Add(lblScrap_history_good_qty5)
            AlScrap_history_control.Add(lblScrap_history_good_qty6)
            AlScrap_history_control.Add(lblScrap_history_good_qty7)
            AlScrap_history_control.Add(lblScrap_history_good_qty8)
            AlScrap_history_control.Add(lblScrap_history_good_qty9)
            AlScrap_history_control.Add(lblScrap_history_good_qty10)
            AlScrap_history_control.Add(lblScrap_history_good_qty11)
            AlScrap_history_control.Add(lblScrap_history_good_qty12)
            AlScrap_history_control.Add(lblScrap_history_good_qty13)
            AlScrap_history_control.Add(lblScrap_history_good_qty14)
            AlScrap_history_control.Add(lblScrap_history_employee1)
            AlScrap_history_control.Add(lblScrap_history_employee2)
            AlScrap_history_control.Add(lblScrap_history_employee3)
            AlScrap_history_control.Add(lblScrap_history_employee4)
            AlScrap_history_control.Add(lblScrap_history_employee5)
            AlScrap_history_control.Add(lblScrap_history_employee6)
            AlScrap_history_control.Add(lblScrap_history_employee7)
            AlScrap_history_control.Add(lblScrap_history_employee8)
            AlScrap_history_control.Add(lblScrap_history_employee9)
            AlScrap_history_control.Add(lblScrap_history_employee10)
            AlScrap_history_control.Add(lblScrap_history_employee11)
            AlScrap_history_control.Add(lblScrap_history_employee12)
            AlScrap_history_control.Add(lblScrap_history_employee13)
            AlScrap_history_control.Add(lblScrap_history_employee14)
            ' The note pictures (112–125) are shown for rows with an empty note. The edit pictures
            ' that follow (126–139) are shown for rows that have one.
            AlScrap_history_control.Add(picScrap_history_text1)
            AlScrap_history_control.Add(picScrap_history_text2)
            AlScrap_history_control.Add(picScrap_history_text3)
            AlScrap_history_control.Add(picScrap_history_text4)
            AlScrap_history_control.Add(picScrap_history_text5)
            AlScrap_history_control.Add(picScrap_history_text6)
            AlScrap_history_control.Add(picScrap_history_text7)
            AlScrap_history_control.Add(picScrap_history_text8)
            AlScrap_history_control.Add(picScrap_history_text9)
            AlScrap_history_control.Add(picScrap_history_text10)
            AlScrap_history_control.Add(picScrap_history_text11)
            AlScrap_history_control.Add(picScrap_history_text12)
            AlScrap_history_control.Add(picScrap_history_text13)
            AlScrap_history_control.Add(picScrap_history_text14)
            AlScrap_history_control.Add(picScrap_history_text_edit1)
            AlScrap_history_control.Add(picScrap_history_text_edit2)
            AlScrap_history_control.Add(picScrap_history_text_edit3)
            AlScrap_history_control.Add(picScrap_history_text_edit4)
            AlScrap_history_control.Add(picScrap_history_text_edit5)
            AlScrap_history_control.Add(picScrap_history_text_edit6)
            AlScrap_history_control.Add(picScrap_history_text_edit7)
            AlScrap_history_control.Add(picScrap_history_text_edit8)
            AlScrap_history_control.Add(picScrap_history_text_edit9)
            AlScrap_history_control.Add(picScrap_history_text_edit10)
            AlScrap_history_control.Add(picScrap_history_text_edit11)
            AlScrap_history_control.Add(picScrap_history_text_edit12)
            AlScrap_history_control.Add(picScrap_history_text_edit13)
            AlScrap_history_control.Add(picScrap_history_text_edit14)
        Catch ex As Exception
            logg("Error add_scrap_history_controls(), " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the stop-reason history. The back button is disabled while the work runs, and the
    ''' Finally block enables it again whether or not an exception was thrown.
    ''' </summary>
    Private Sub btnStop_reason_history_Click(sender As Object, e As EventArgs) Handles btnStop_reason_history.Click
        Try
            btnStop_reason_edit_text.Enabled = True
            back_to_main_tab.Enabled = False
            ' The group-history handler runs synchronously and gets Nothing for both sender and
            ' event args, so it must not depend on either.
            btnStopreason_group_history_Click(Nothing, Nothing)
            ' Processes pending window messages while back_to_main_tab is still disabled, so
            ' clicks queued during the load find it disabled.
            Application.DoEvents()
        Catch ex As Exception
            logg("Errors occurred in btnStop_reason_history_Click, message : " & ex.Message)
        Finally
            back_to_main_tab.Enabled = True
        End Try
    End Sub
End Class
