' Shows one machine's transaction records for a date range as a paged grid of 54 positions (nine
' rows of six), drawn on the indexed control list AlMy_day_control, and lets the user mark
' records. load_my_day fetches the rows from the web service into AlMy_day and then has
' fill_my_day paint the window that ends at the last record. The scroll buttons move that window
' one row of six records at a time, using the form-level counters intShow_first, intShow_last and
' intShow_total. empty_my_day runs before every fill, because fill_my_day only writes the
' positions that have a record. Clicking a cell label or its checkbox maps the position back to a
' record through intShow_first and sets that record's Choosen flag.
Imports NCalc2 = NCalc.Expression
Imports Bugsnag
Imports System.IO
Imports Newtonsoft.Json
Imports MQTTnet.Client
Imports MQTTnet.Protocol
Imports System.Net.Http
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports dratenex.modShared_warehouse
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Control
Imports System.IO.Compression
Imports System.Data.SqlClient
Imports Google
Imports ICSharpCode.SharpZipLib.Zip
Imports Microsoft.Office.Interop
Imports OpcLabs.EasyOpc.UA

Partial Public Class frmMy_day
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Resets the whole grid to a blank state. The AlMy_day_control index ranges are: 0–53 coloured
    ''' status cells, 54–107 description texts, 108–161 checkboxes, 162–170 controls that
    ''' fill_my_day makes visible, and 171–179 the row hour labels. Everything is hidden or cleared
    ''' so that positions without a record stay blank after a partial fill.
    ''' </summary>
    Private Sub empty_my_day()
        Try

            Dim i As Integer

            For i = 171 To 179
                AlMy_day_control(i).Text = ""
            Next
            For i = 162 To 170
                AlMy_day_control(i).Visible = False
            Next
            ' The range 168–176 overlaps the two ranges above, so those controls end up both
            ' hidden and with empty text.
            For i = 168 To 176
                AlMy_day_control(i).Text = ""
            Next
            ' Gray is also the colour fill_my_day gives records with shift code 0.
            For i = 0 To 53
                AlMy_day_control(i).Backcolor = Color.Gray
                AlMy_day_control(i).Visible = False
            Next
            For i = 54 To 107
                AlMy_day_control(i).Text = ""
            Next
            For i = 108 To 161
                AlMy_day_control(i).Checked = False
                AlMy_day_control(i).Visible = False
            Next
        Catch ex As Exception
            ' Failures are only logged, not rethrown, so callers go on to fill whatever state is
            ' left.
            logg("Error empty_my_day(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Appends one comma-separated line per record to my_day_fensavo_logg.txt in the process's
    ''' current directory, and Append mode creates the file if it is missing. It writes indexes 0
    ''' through number_of_posts inclusive, in the field order machine, date, hour, from minute,
    ''' status, shift, stop reason, stop description.
    ''' </summary>
    Private Sub logg_my_day(ByVal number_of_posts As Integer)
        Dim stFileName As String
        Dim fs As System.IO.FileStream
        Dim sw As System.IO.StreamWriter
        stFileName = ""
        Try
            Dim i As Integer
            stFileName = System.IO.Directory.GetCurrentDirectory & "\my_day_fensavo_logg.txt"
            fs = New System.IO.FileStream(stFileName, System.IO.FileMode.Append, System.IO.FileAccess.Write)
            sw = New System.IO.StreamWriter(fs)
            For i = 0 To number_of_posts
                sw.WriteLine(AlMy_day(i).Machine_id & ", " & AlMy_day(i).Trans_date & ", " & AlMy_day(i).Trans_hour & ", " & AlMy_day(i).From_minute & ", " & AlMy_day(i).Status & ", " & AlMy_day(i).Shift_code & ", " & AlMy_day(i).Stop_reason & ", " & AlMy_day(i).Stop_description)
            Next
            sw.Close()
            sw.Dispose()
            fs.Close()
            fs.Dispose()
        Catch ex As System.Security.SecurityException
            ' Only access problems reach the user as a dialog; any other exception is swallowed
            ' without a log entry.
            MsgBox("An error occured. Probably problems with your access." & vbCrLf & "Contact your Administor" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Acces")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Works out first_row, the AlMy_day index shown in grid position 0, then paints the cells,
    ''' descriptions, hour labels and paging buttons. Callers here always pass intShow_total as
    ''' number_of_posts. down moves one row of six forward, down with last repeats until
    ''' intShow_last reaches intShow_total, up moves one row back, and up with first returns to the
    ''' start. With neither up nor down, first_row stays 0.
    ''' </summary>
    Private Sub fill_my_day(ByVal number_of_posts As Integer, ByVal up As Boolean, ByVal down As Boolean, Optional first As Boolean = False, Optional last As Boolean = False)
        Dim i As Integer
        Dim j As Integer
        Dim rest_of_rows As Integer
        Dim first_row As Integer
        Try

            If down = True Then
                If last = True Then
                    ' Trace with 70 records: load leaves first 0 and last 53, and the passes give
                    ' (6,59), (12,65), then (18,71 clamped to 70). Record 18 lands in the top-left
                    ' cell and records 18–69 fill 52 cells. With 54 or fewer records load sets
                    ' intShow_last to the total, so this loop never runs and first_row stays 0.
                    Do While intShow_last <> intShow_total
                        first_row = intShow_first + 6
                        intShow_first = intShow_first + 6
                        intShow_last = intShow_last + 6
                        If intShow_last > intShow_total Then
                            intShow_last = intShow_total
                        End If
                        If first_row > intShow_total Then
                            first_row = intShow_total
                        End If
                    Loop
                Else
                    first_row = intShow_first + 6
                    intShow_first = intShow_first + 6
                    intShow_last = intShow_last + 6
                    ' Only intShow_last and first_row are clamped here; intShow_first keeps its
                    ' plus-six value.
                    If intShow_last > intShow_total Then
                        intShow_last = intShow_total
                    End If
                    If first_row > intShow_total Then
                        first_row = intShow_total
                    End If
                End If
            End If

            If up = True Then
                If first = True Then
                    first_row = 0
                    intShow_first = first_row
                    intShow_last = 53
                Else
                    ' Steps back one row. first_row is floored at 0, but intShow_first and
                    ' intShow_last keep the minus-six values.
                    first_row = intShow_first - 6
                    intShow_first = intShow_first - 6
                    intShow_last = intShow_last - 6
                    If first_row <= 0 Then
                        first_row = 0
                    End If
                End If
            End If

            ' rest_of_rows counts grid positions with no record behind them when there are fewer
            ' than 54 records. For example, 20 records give 34, so the loops below stop at
            ' position 19. It depends on the total count, not on the current window.
            If number_of_posts < 54 Then
                rest_of_rows = 54 - number_of_posts
            Else
                rest_of_rows = 0
            End If

            ' Each of the nine hour labels takes the hour of the first record in its row, so j
            ' steps by six. The loop stops once j passes the last record, and the remaining labels
            ' keep the empty text set by empty_my_day.
            j = first_row
            For i = 171 To 179
                If number_of_posts >= j Then
                    AlMy_day_control(i).Text = AlMy_day(j).Trans_hour
                End If
                j = j + 6
                If j >= intShow_total Then
                    Exit For
                End If
            Next

            ' Colour rule: gray for shift code 0, green for status "R", red otherwise. The cell
            ' and its checkbox (offset 108) become visible only when the status is not empty, so
            ' records with an empty status stay hidden.
            j = first_row
            For i = 0 To 53 - rest_of_rows
                If AlMy_day(j).Shift_code = 0 Then
                    AlMy_day_control(i).Backcolor = Color.Gray
                ElseIf AlMy_day(j).Status = "R" Then
                    AlMy_day_control(i).Backcolor = Color.Green
                Else
                    AlMy_day_control(i).Backcolor = Color.Red
                End If
                If AlMy_day(j).Status <> "" Then
                    AlMy_day_control(i).Visible = True
                    AlMy_day_control(i + 108).Visible = True
                End If
                j = j + 1
                If j >= intShow_total Then
                    Exit For
                End If
            Next

            ' Description text for the same record sits 54 positions after its cell and is left
            ' blank for shift code 0.
            j = first_row
            For i = 54 To 107 - rest_of_rows
                If AlMy_day(j).Shift_code = 0 Then
                    AlMy_day_control(i).Text = ""
                Else
                    AlMy_day_control(i).Text = AlMy_day(j).Stop_description
                End If
                j = j + 1
                If j >= intShow_total Then
                    Exit For
                End If
            Next

            For i = 162 To 170
                AlMy_day_control(i).Visible = True
            Next

            ' With 54 or fewer records there is nothing to page. Otherwise down and last switch
            ' off once intShow_last reaches count − 1, and up and first switch off only when
            ' intShow_first is exactly 0. After jumping to the end of 70 records, last is 70, so
            ' down is off, and first is 18, so up is on.
            If number_of_posts <= 54 Then
                btnMy_day_scroll_up.Enabled = False
                btnMy_day_scroll_down.Enabled = False
                btnMy_day_scroll_first.Enabled = False
                btnMy_day_scroll_last.Enabled = False
            Else
                If intShow_last >= number_of_posts - 1 Then
                    btnMy_day_scroll_down.Enabled = False
                    btnMy_day_scroll_last.Enabled = False
                Else
                    btnMy_day_scroll_down.Enabled = True
                    btnMy_day_scroll_last.Enabled = True
                End If
                If intShow_first = 0 Then
                    btnMy_day_scroll_up.Enabled = False
                    btnMy_day_scroll_first.Enabled = False
                Else
                    btnMy_day_scroll_up.Enabled = True
                    btnMy_day_scroll_first.Enabled = True
                End If
            End If

        Catch ex As Exception
            logg("Error fill_my_day(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    ''' <summary>
    ''' Clears the counters, the grid and AlMy_day, then asks the web service for strMachine_id's
    ''' records between dteStart_date and dteStop_date, using the company id and key. It copies each
    ''' row into a Transaction and shows the last page.
    ''' </summary>
    Private Sub load_my_day()
        Dim dataset As DataSet
        Dim number_of_posts As Integer
        Dim i As Integer
        i = 0
        Try

            intShow_total = 0
            intShow_first = 0
            intShow_last = 0
            empty_my_day()
            AlMy_day.Clear()

            ' When BolProxy is set, objws is replaced by the client from webservicelocal_proxy
            ' before the call.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            dataset = objws.fensavo_get_my_day(StrCompany_id, StrCompany_key, strMachine_id, dteStart_date, dteStop_date)

            ' Without a dataset the grid stays empty and all three counters stay at zero.
            If dataset Is Nothing Then Exit Sub
            number_of_posts = dataset.Tables("object_tmp_my_day_view").Rows.Count
            intShow_total = number_of_posts
            ' A full first page ends at index 53. With 54 or fewer rows intShow_last equals the
            ' count instead, and that equality makes fill_my_day's last loop end at once.
            If number_of_posts > 54 Then
                intShow_last = 53
            Else
                intShow_last = number_of_posts
            End If
            intShow_first = 0

            ' Rows are read through the counter i, which advances alongside the For Each in the
            ' same table order. A DBNull becomes an empty string for text, 0 for shift (shown
            ' gray) and Nothing for the date.
            For Each dataRow_view As DataRow In dataset.Tables("object_tmp_my_day_view").Rows
                Dim objMy_day As New Transaction
                objMy_day.Machine_id = dataset.Tables("object_tmp_my_day_view").Rows(i)("machine_id")
                If Not IsDBNull(dataset.Tables("object_tmp_my_day_view").Rows(i)("trans_date")) Then
                    objMy_day.Trans_date = dataset.Tables("object_tmp_my_day_view").Rows(i)("trans_date")
                Else
                    objMy_day.Trans_date = Nothing
                End If
                If Not IsDBNull(dataset.Tables("object_tmp_my_day_view").Rows(i)("hour")) Then
                    objMy_day.Trans_hour = dataset.Tables("object_tmp_my_day_view").Rows(i)("hour")
                Else
                    objMy_day.Trans_hour = ""
                End If
                If Not IsDBNull(dataset.Tables("object_tmp_my_day_view").Rows(i)("from_minute")) Then
                    objMy_day.From_minute = dataset.Tables("object_tmp_my_day_view").Rows(i)("from_minute")
                Else
                    objMy_day.From_minute = ""
                End If
                If Not IsDBNull(dataset.Tables("object_tmp_my_day_view").Rows(i)("status")) Then
                    objMy_day.Status = dataset.Tables("object_tmp_my_day_view").Rows(i)("status")
                Else
                    objMy_day.Status = ""
                End If
                If Not IsDBNull(dataset.Tables("object_tmp_my_day_view").Rows(i)("shift")) Then
                    objMy_day.Shift_code = dataset.Tables("object_tmp_my_day_view").Rows(i)("shift")
                Else
                    objMy_day.Shift_code = 0
                End If
                If Not IsDBNull(dataset.Tables("object_tmp_my_day_view").Rows(i)("stop_reason")) Then
                    objMy_day.Stop_reason = dataset.Tables("object_tmp_my_day_view").Rows(i)("stop_reason")
                Else
                    objMy_day.Stop_reason = ""
                End If
                If Not IsDBNull(dataset.Tables("object_tmp_my_day_view").Rows(i)("stop_description")) Then
                    objMy_day.Stop_description = dataset.Tables("object_tmp_my_day_view").Rows(i)("stop_description")
                Else
                    objMy_day.Stop_description = ""
                End If
                ' Every loaded record starts unselected; only the click handlers below set
                ' Choosen.
                objMy_day.Choosen = False
                AlMy_day.Add(objMy_day)
                i = i + 1
            Next

            If AlMy_day.Count = 0 Then Exit Try
            empty_my_day()
            ' Opens on the last page (down plus last), so the grid initially ends at the final row
            ' of the table.
            fill_my_day(intShow_total, False, True, False, True)

        Catch ex As Exception
            logg("Error load_my_day(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    ''' <summary>
    ''' Each scroll handler clears the grid first, because fill_my_day leaves stale values in
    ''' positions it does not reach.
    ''' </summary>
    Private Sub btnMy_day_scroll_first_Click(sender As Object, e As EventArgs) Handles btnMy_day_scroll_first.Click
        Try
            empty_my_day()
            fill_my_day(intShow_total, True, False, True, False)
        Catch ex As Exception
            logg("Error btnMy_day_scroll_first_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub btnMy_day_scroll_up_Click(sender As Object, e As EventArgs) Handles btnMy_day_scroll_up.Click
        Try
            empty_my_day()
            ' Moves the window one row of six back.
            fill_my_day(intShow_total, True, False)
        Catch ex As Exception
            logg("Error btnMy_day_scroll_up_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub btnMy_day_scroll_down_Click(sender As Object, e As EventArgs) Handles btnMy_day_scroll_down.Click
        Try
            empty_my_day()
            ' Moves the window one row of six forward.
            fill_my_day(intShow_total, False, True)
        Catch ex As Exception
            logg("Error btnMy_day_scroll_down_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub btnMy_day_scroll_last_Click(sender As Object, e As EventArgs) Handles btnMy_day_scroll_last.Click
        Try
            empty_my_day()
            ' Same flags as the initial load: jumps to the window ending at the last record.
            fill_my_day(intShow_total, False, True, False, True)
        Catch ex As Exception
            logg("Error btnMy_day_scroll_last_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills the stop reason list from frmetouch's parallel arrays and stops at the first empty
    ''' stop code. The down button is enabled when more than nine reasons were added, and it is
    ''' never disabled here.
    ''' </summary>
    Private Sub fill_stop_reasons_list()
        Dim i As Integer
        i = 0
        lstStop_reason.Items.Clear()

        If IsNothing(frmetouch.gen_stop_description) = False Then
            For n1 As Integer = 0 To UBound(frmetouch.gen_stop_description)
                If frmetouch.gen_stop_code(n1) = "" Then
                    Exit For
                End If
                lstStop_reason.Items.Add(frmetouch.gen_stop_description(n1))
                i = i + 1
            Next
        End If
        If i > 9 Then
            btnStop_reason_down.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Adds one entry per group id, taking the description at the same index, so the description
    ''' array must be at least as long as the id array.
    ''' </summary>
    Private Sub fill_stopreason_group_list()
        lstStop_reason_group.Items.Clear()
        If IsNothing(frmetouch.stopreason_group_id) = False Then
            For i As Integer = 0 To frmetouch.stopreason_group_id.Length - 1
                lstStop_reason_group.Items.Add(frmetouch.stopreason_group_description(i))
            Next
        End If
    End Sub
    ''' <summary>
    ''' Reads the grid position from the end of the label's name: the last two characters if
    ''' numeric, otherwise the last one. "lblMy_day9_50_54" gives 54, and "lblMy_day1_20_3" gives
    ''' "_3", which is not numeric, so 3. Position p maps to record intShow_first + p − 1, which is
    ''' stored in intChoose. The matching checkbox and the record's Choosen flag are toggled
    ''' together.
    ''' </summary>
    Private Sub lblMy_day_Click(sender As Object, e As EventArgs) Handles lblMy_day1_00_1.Click, lblMy_day9_10_50.Click, lblMy_day9_50_54.Click, lblMy_day9_40_53.Click, lblMy_day9_30_52.Click, lblMy_day9_20_51.Click, lblMy_day9_00_49.Click, lblMy_day8_10_44.Click, lblMy_day8_50_48.Click, lblMy_day8_40_47.Click, lblMy_day8_30_46.Click, lblMy_day8_20_45.Click, lblMy_day8_00_43.Click, lblMy_day7_10_38.Click, lblMy_day7_50_42.Click, lblMy_day7_40_41.Click, lblMy_day7_30_40.Click, lblMy_day7_20_39.Click, lblMy_day7_00_37.Click, lblMy_day6_10_32.Click, lblMy_day6_50_36.Click, lblMy_day6_40_35.Click, lblMy_day6_30_34.Click, lblMy_day6_20_33.Click, lblMy_day6_00_31.Click, lblMy_day5_10_26.Click, lblMy_day5_30.Click, lblMy_day5_40_29.Click, lblMy_day5_30_28.Click, lblMy_day5_20_27.Click, lblMy_day5_00_25.Click, lblMy_day4_10_20.Click, lblMy_day4_50_24.Click, lblMy_day4_40_23.Click, lblMy_day4_30_22.Click, lblMy_day4_20_21.Click, lblMy_day4_00_19.Click, lblMy_day3_10_14.Click, lblMy_day3_50_18.Click, lblMy_day3_40_17.Click, lblMy_day3_30_16.Click, lblMy_day3_20_15.Click, lblMy_day3_00_13.Click, lblMy_day2_10_8.Click, lblMy_day2_50_12.Click, lblMy_day2_40_11.Click, lblMy_day2_30_10.Click, lblMy_day2_20_9.Click, lblMy_day2_00_7.Click, lblMy_day1_10_2.Click, lblMy_day1_50_6.Click, lblMy_day1_40_5.Click, lblMy_day1_30_4.Click, lblMy_day1_20_3.Click

        Dim intControlIndex As Integer
        Dim x As Integer
        x = 0
        Try
            If IsNumeric(Strings.Right(sender.name, 2)) Then
                intControlIndex = Strings.Right(sender.name, 2)
            Else
                intControlIndex = Strings.Right(sender.name, 1)
            End If

            Dim rest_of_rows As Integer

            rest_of_rows = AlMy_day.Count
            If rest_of_rows < 54 Then
                rest_of_rows = 54 - rest_of_rows
            Else
                rest_of_rows = 0
            End If

            ' i walks the description positions from 54, so i + 54 is the checkbox of the same
            ' cell (108–161). Example: position 3 with intShow_first 18 gives x 2, intChoose 20
            ' and checkbox 110. Positions beyond 54 − rest_of_rows are never matched, so nothing
            ' changes.
            For i As Integer = 54 To 107 - rest_of_rows
                If x = intControlIndex - 1 Then
                    ' Both branches give the same index when intShow_first is 0.
                    If intShow_first = 0 Then
                        intChoose = x
                    Else
                        intChoose = intShow_first + x
                    End If
                    If AlMy_day_control(i + 54).Checked = False Then
                        AlMy_day_control(i + 54).Checked = True
                        AlMy_day(intChoose).Choosen = True
                    Else
                        AlMy_day_control(i + 54).Checked = False
                        AlMy_day(intChoose).Choosen = False
                    End If
                End If
                x = x + 1
            Next
        Catch ex As Exception
            logg("Error lblMy_day_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same name-suffix and window mapping as lblMy_day_Click. The checkbox has already
    ''' flipped its own Checked state by the time Click fires, so the code copies that state into
    ''' Choosen instead of toggling.
    ''' </summary>
    Private Sub chxMy_day_Click(sender As Object, e As EventArgs) Handles chxMy_day1_00_1.Click, chxMy_day1_50_6.Click, chxMy_day1_40_5.Click, chxMy_day1_30_4.Click, chxMy_day1_20_3.Click, chxMy_day1_10_2.Click, chxMy_day8_50_48.Click, chxMy_day8_40_47.Click, chxMy_day8_30_46.Click, chxMy_day8_20_45.Click, chxMy_day8_10_44.Click, chxMy_day8_00_43.Click, chxMy_day7_50_42.Click, chxMy_day7_40_41.Click, chxMy_day7_30_40.Click, chxMy_day7_20_39.Click, chxMy_day7_10_38.Click, chxMy_day7_00_37.Click, chxMy_day6_50_36.Click, chxMy_day6_40_35.Click, chxMy_day6_30_34.Click, chxMy_day6_20_33.Click, chxMy_day6_10_32.Click, chxMy_day6_00_31.Click, chxMy_day5_50_30.Click, chxMy_day5_40_29.Click, chxMy_day5_30_28.Click, chxMy_day5_20_27.Click, chxMy_day5_10_26.Click, chxMy_day5_00_25.Click, chxMy_day4_50_24.Click, chxMy_day4_40_23.Click, chxMy_day4_30_22.Click, chxMy_day4_20_21.Click, chxMy_day4_10_20.Click, chxMy_day4_00_19.Click, chxMy_day3_50_18.Click, chxMy_day3_40_17.Click, chxMy_day3_30_16.Click, chxMy_day3_20_15.Click, chxMy_day3_10_14.Click, chxMy_day3_00_13.Click, chxMy_day2_50_12.Click, chxMy_day2_40_11.Click, chxMy_day2_30_10.Click, chxMy_day2_20_9.Click, chxMy_day2_10_8.Click, chxMy_day2_00_7.Click, chxMy_day9_50_54.Click, chxMy_day9_40_53.Click, chxMy_day9_30_52.Click, chxMy_day9_20_51.Click, chxMy_day9_10_50.Click, chxMy_day9_00_49.Click
        Dim intControlIndex As Integer
        Dim x As Integer


        x = 0
        Try
            If IsNumeric(Strings.Right(sender.name, 2)) Then
                intControlIndex = Strings.Right(sender.name, 2)
            Else
                intControlIndex = Strings.Right(sender.name, 1)
            End If
            Dim rest_of_rows As Integer

            rest_of_rows = AlMy_day.Count
            If rest_of_rows < 54 Then
                rest_of_rows = 54 - rest_of_rows
            Else
                rest_of_rows = 0
            End If

            ' Here i runs over the checkbox indexes themselves (108–161), so no offset is needed.
            ' Example: "chxMy_day2_00_7" with intShow_first 6 gives x 6 and record 12.
            For i As Integer = 108 To 161 - rest_of_rows
                If x = intControlIndex - 1 Then
                    If intShow_first = 0 Then
                        intChoose = x
                    Else
                        intChoose = intShow_first + x
                    End If
                    If AlMy_day_control(i).Checked = False Then
                        AlMy_day(intChoose).Choosen = False
                    Else
                        AlMy_day(intChoose).Choosen = True
                    End If
                End If
                x = x + 1
            Next
        Catch ex As Exception
            logg("Error chxMy_day_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

End Class
