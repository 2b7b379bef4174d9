' Fills a department overview of up to twelve machine posts from the records in AlOverview into a
' flat list of form controls, AlOverview_control, laid out as blocks of twelve with one block per
' column: name, run percent text, run gauge, cycle indicator, cycle value, status light, stop
' time, stop text, row marker and image. fill_overview_department moves a twelve-row window, held
' in intShow_first and intShow_last, over the records. It writes each column from the record at
' the window start onward, then sets the scroll buttons. empty_overview blanks the same columns
' and hides the row markers, and the fill shows those markers again only for rows that hold a
' post.
Imports System
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports System.Data.DataTable
Imports System.Data.Odbc
Imports System.IO.Ports
Imports System.Math
Imports DevExpress
Imports DevExpress.XtraGauges
Imports DevExpress.XtraGauges.Win
Imports DevExpress.XtraGauges.Core
Imports DevExpress.XtraGauges.Core.Base
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGauges.Core.Drawing
Imports DevExpress.XtraCharts
Imports dotnetCHARTING.WinForms
Imports OpcLabs.EasyOpc.DataAccess
Imports DevExpress.XtraPdfViewer
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports dotnetCHARTING
Imports DevExpress.XtraCharts.Templates
Imports System.Runtime.InteropServices
Imports System.Threading.Thread
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Image placed in the last column of rows whose record has part_info1 equal to "1".
    ''' </summary>
    Dim imgHD As Image
    ''' <summary>
    ''' Index into AlOverview of the top visible row; it moves together with intShow_last on each
    ''' scroll path.
    ''' </summary>
    Dim intShow_first As Integer
    Dim intShow_last As Integer
    ''' <summary>
    ''' Record count used only by the jump-to-end path, which starts the window at intShow_total -
    ''' 12.
    ''' </summary>
    Dim intShow_total As Integer
    ''' <summary>
    ''' Controls addressed by position: column block start (0, 12, 24 ... 108) plus row 0 to 11, so
    ''' the list order must match these blocks.
    ''' </summary>
    Dim AlOverview_control As ArrayList
    Dim AlOverview As ArrayList
    ''' <summary>
    ''' Derives the start record k from the scroll flags, then fills each column for visible rows,
    ''' reading AlOverview from k onward. With neither up nor down set, k stays 0. Any exception,
    ''' such as an index past the end of AlOverview, is logged, and the columns not yet written keep
    ''' their previous contents.
    ''' </summary>
    Sub fill_overview_department(number_of_posts As Integer, up As Boolean, down As Boolean, Optional first As Boolean = False, Optional last As Boolean = False)
        Dim m As Integer
        Dim n As Integer
        Dim intcounter As Integer = 0
        Dim k As Integer = 0
        Dim intNumber As Integer
        Dim dblNumber As Double
        Try
            If down = True Then
                If last = True Then
                    ' Jump to end: with 20 records the window becomes 8 to 19.
                    k = intShow_total - 12
                    intShow_first = k
                    intShow_last = intShow_total - 1
                Else
                    k = intShow_first + 1
                    intShow_first = intShow_first + 1
                    intShow_last = intShow_last + 1
                    ' Only k is clamped here; the window fields still move by one.
                    If k > intShow_total Then
                        k = intShow_total
                    End If
                End If
            End If
            If up = True Then
                If first = True Then
                    k = 0
                    intShow_first = k
                    intShow_last = 11
                Else
                    k = intShow_first - 1
                    intShow_first = intShow_first - 1
                    intShow_last = intShow_last - 1
                    If k <= 0 Then
                        k = 0
                    End If
                End If
            End If

            ' Empty slots when there are fewer than twelve posts: 5 posts give intNumber 7, so
            ' each loop below writes rows 0 to 4 only.
            If number_of_posts < 12 Then
                intNumber = 12 - number_of_posts
            Else
                intNumber = 0
            End If
            n = k
            For m = 0 To 11 - intNumber
                If (special_function36_status = "active") Then
                    AlOverview_control.Item(m).text = AlOverview.Item(n).Machine_description
                Else
                    AlOverview_control.Item(m).text = AlOverview.Item(n).Machine_id
                End If
                n = n + 1
            Next m
            n = k
            For m = 12 To 23 - intNumber
                AlOverview_control.Item(m).text = Math.Round(AlOverview.Item(n).Run_percent, 2)
                n = n + 1
            Next m
            n = k
            ' Gauge colour starts red and is raised by each limit reached; green is checked last,
            ' so it wins. Run 83.7 with yellow 60 and green 85 truncates to 83 and shows yellow.
            For m = 24 To 35 - intNumber
                AlOverview_control.Item(m).Value = AlOverview.Item(n).Run_percent
                AlOverview_control.Item(m).ForeColor = Color.Red
                If Int(AlOverview.Item(n).Run_percent) >= AlOverview.Item(n).Yellow_limit Then
                    AlOverview_control.Item(m).ForeColor = Color.Yellow
                End If
                If Int(AlOverview.Item(n).Run_percent) >= AlOverview.Item(n).Green_limit Then
                    AlOverview_control.Item(m).ForeColor = Color.Green
                End If
                n = n + 1
            Next m
            n = k
            For m = 36 To 47 - intNumber
                ' Red when the cycle time exceeds the plan by more than 5 percent: a plan of 40
                ' allows up to 42, so 43 shows red.
                If AlOverview.Item(n).Plan_cycle_time * 1.05 < AlOverview.Item(n).Cycle_time Then
                    AlOverview_control.Item(m).BackColor = Color.Red
                Else
                    AlOverview_control.Item(m).BackColor = Color.Green
                End If
                n = n + 1
            Next m
            n = k
            For m = 48 To 59 - intNumber
                ' Method 1 shows the cycle time itself, while 2 and 3 show 60 or 3600 divided by
                ' it, so a cycle time of 12 gives 5 and 300. Unknown methods show 0.
                Select Case AlOverview.Item(n).Cycle_calculate_method
                    Case "1"
                        dblNumber = Math.Round(AlOverview.Item(n).Cycle_time, 2)
                    Case "2"
                        dblNumber = Math.Round(60 / (AlOverview.Item(n).Cycle_time))
                    Case "3"
                        dblNumber = Math.Round(3600 / (AlOverview.Item(n).Cycle_time))
                    Case Else
                        dblNumber = 0
                End Select

                AlOverview_control.Item(m).text = dblNumber
                n = n + 1
            Next m
            n = k
            For m = 60 To 71 - intNumber
                ' Running is green and stopped with a reason is red. Stopped with reason "-" is
                ' yellow, and its tooltip shows Previous_stop_time instead of Last_update. Any
                ' other status keeps the colour already set.
                If AlOverview.Item(n).Status = "R" Then
                    AlOverview_control.Item(m).BackColor = Color.Green
                    ttpetouch.SetToolTip(AlOverview_control.Item(m), AlOverview.Item(n).Last_update)
                ElseIf AlOverview.Item(n).Status = "S" And Trim(AlOverview.Item(n).Stop_description) <> "-" Then
                    AlOverview_control.Item(m).BackColor = Color.Red
                    ttpetouch.SetToolTip(AlOverview_control.Item(m), AlOverview.Item(n).Last_update)
                ElseIf AlOverview.Item(n).Status = "S" And Trim(AlOverview.Item(n).Stop_description) = "-" Then
                    AlOverview_control.Item(m).BackColor = Color.Yellow
                    ttpetouch.SetToolTip(AlOverview_control.Item(m), AlOverview.Item(n).Previous_stop_time)
                End If
                n = n + 1
            Next m
            n = k
            For m = 72 To 83 - intNumber
                If AlOverview.Item(n).Status = "S" Then
                    ' Stop time is shown as is when special_function57 is active, otherwise
                    ' divided by 3600, so 5400 becomes 1.5. Negative results show as 0, and rows
                    ' that are not stopped are blank.
                    If special_function57_status = "active" Then
                        dblNumber = Math.Round(AlOverview.Item(n).Stop_time, 2)
                    Else
                        dblNumber = Math.Round(AlOverview.Item(n).Stop_time / 3600, 2)
                    End If
                    If dblNumber < 0 Then dblNumber = 0
                    AlOverview_control.Item(m).text = dblNumber
                Else
                    AlOverview_control.Item(m).text = ""
                End If
                n = n + 1
            Next m
            n = k
            For m = 84 To 95 - intNumber
                If AlOverview.Item(n).Status = "R" Then
                    AlOverview_control.Item(m).Text = "-"
                ElseIf AlOverview.Item(n).Status = "S" Then
                    ' A stop whose reason is "-" or blank falls back to Additional_message.
                    If Trim(AlOverview.Item(n).Stop_description) = "-" Or Trim(AlOverview.Item(n).Stop_description) = "" Then
                        AlOverview_control.Item(m).Text = Trim(AlOverview.Item(n).Additional_message)
                    Else
                        AlOverview_control.Item(m).Text = Trim(AlOverview.Item(n).Stop_description)
                    End If
                End If
                n = n + 1
            Next m
            n = k
            For m = 108 To 119 - intNumber
                If AlOverview.Item(n).part_info1 = "1" Then
                    AlOverview_control.Item(m).image = imgHD
                    AlOverview_control.Item(m).visible = True
                Else
                    AlOverview_control.Item(m).image = Nothing
                    AlOverview_control.Item(m).visible = False
                End If
                n = n + 1
            Next m

            ' Shows one row marker from 96 upward per post: 5 posts give intcounter 7 and n 100,
            ' so markers 96 to 100 appear. More than twelve posts push n past 107, so it is
            ' capped. Zero posts give intcounter 12, and no marker is shown.
            intcounter = 12 - number_of_posts
            If intcounter < 12 Then
                n = 107 - intcounter
                If n > 107 Then n = 107
                For m = 96 To n
                    AlOverview_control.Item(m).Visible = True
                Next m
            End If

            ' Both buttons are off for twelve posts or fewer. Otherwise down is turned off once
            ' the window's last row reaches the final record.
            If number_of_posts <= 12 Then
                btnOverview_scroll_up.Enabled = False
                btnOverview_scroll_down.Enabled = False
            Else
                btnOverview_scroll_up.Enabled = True
                btnOverview_scroll_down.Enabled = True
            End If

            If intShow_last >= (number_of_posts - 1) Then
                btnOverview_scroll_down.Enabled = False
            Else
                btnOverview_scroll_down.Enabled = True
            End If
        Catch ex As Exception
            logg("Error fill_overview(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Returns every column block to its blank look before a new fill. Text is cleared, gauges are
    ''' set to 19 and indicators turn grey, while row markers turn silver and are hidden so that
    ''' only filled rows reappear.
    ''' </summary>
    Private Sub empty_overview()
        Try
            For n = 0 To 11
                AlOverview_control.Item(n).text = ""
            Next n
            For n = 12 To 23
                AlOverview_control.Item(n).text = ""
            Next n
            'percent
            For n = 24 To 35
                AlOverview_control.Item(n).value = 19
            Next n

            For n = 36 To 47
                AlOverview_control.Item(n).BackColor = Color.Gray
            Next n
            'cycle time
            For n = 48 To 59
                AlOverview_control.Item(n).text = ""
            Next n
            'color status
            For n = 60 To 71
                AlOverview_control.Item(n).BackColor = Color.Gray
            Next n
            'stop time
            For n = 71 To 83
                AlOverview_control.Item(n).text = ""
            Next n
            'extra description
            For n = 84 To 95
                AlOverview_control.Item(n).text = ""
            Next n
            For n = 96 To 107
                AlOverview_control.Item(n).Backcolor = Color.Silver
                AlOverview_control.Item(n).Visible = False
            Next n


        Catch ex As Exception
            logg("Error empty_overview(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
