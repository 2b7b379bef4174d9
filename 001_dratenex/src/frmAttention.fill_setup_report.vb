' Fills the setup report grid on frmAttention from alSetup_report, one row per entry, up to
' fourteen rows. alSetup_controls is a flat list laid out in blocks of fourteen controls: row
' panels at 0 to 13, then the machine, part, next order start, end time, progress, next part, next
' setup, margin and quantity columns from 14 onward, so row r of a column sits at that block's
' start plus r. Each column is filled by its own loop that walks the controls in step with the
' report index i. Row panels are hidden first and shown only at the end, and StrCompany_id chooses
' between progress bars and quantity text and between margin and remaining hours.
Imports System.Drawing.Imaging
Imports Newtonsoft.Json
Imports Newtonsoft
Imports System.Resources
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraCharts

Partial Public Class frmAttention
    Inherits Form

    ''' <summary>
    ''' fucntion to show setup report
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub fill_setup_report()

        Dim i = 0
        Dim number_of_posts As Integer = alSetup_report.Count
        Dim intPostsToHide As Integer
        Dim iPost As Integer
        Dim index As Integer
        Try
            'hide all except for those that are needed
            For index = 0 To 13
                ' Every row panel starts hidden, so a shorter report leaves the unused rows out of
                ' view; panels 0 up to the row count are shown again only in the last loop.
                alSetup_controls(index).Visible = False
            Next
            If number_of_posts > 14 Then number_of_posts = 14
            ' The cap is fourteen because each block has fourteen slots. The hide count sets every
            ' loop end to the block start plus 13 minus that count, so each loop runs
            ' number_of_posts times. With 5 entries, intPostsToHide is 9 and the machine loop
            ' covers 14 to 18; with none it is 14 and every loop is empty.
            intPostsToHide = 14 - number_of_posts
            'hide all other but the number of posts
            logg("[start fill_setup_report] intPostsToHide : " & intPostsToHide.ToString() & ", number_of_posts = " & number_of_posts & ", alSetup_controls.count = " & alSetup_controls.Count & ", alSetup_report.count = " & alSetup_report.Count.ToString())
            ' i indexes the report entry while iPost indexes the control, and i is reset before
            ' each block so that row r of every column reads entry r.
            i = 0
            For iPost = 14 To 27 - intPostsToHide
                alSetup_controls(iPost).text = alSetup_report(i).machine
                logg("[machine] Control alSetup_controls(" & iPost.ToString() & ").name = " & alSetup_controls(iPost).name.ToString() & " is assigned the value " & alSetup_report(i).machine.ToString())
                i += 1
            Next
            i = 0
            For iPost = 28 To 41 - intPostsToHide
                alSetup_controls(iPost).text = alSetup_report(i).part
                logg("[part_no] alSetup_controls(" & iPost.ToString() & ").name = " & alSetup_controls(iPost).name.ToString() & " is assigned the value " & alSetup_report(i).part.ToString())
                i += 1
            Next

            i = 0
            For iPost = 42 To 55 - intPostsToHide
                ' Entries whose start equals the sentinel compared here show three dashes. Others
                ' show the month and day, a space, then the hour and minute, each part passed
                ' through TwoDigits.
                If alSetup_report(i).NextOrderStart <> "#1900-01-01#" Then
                    'we know something scheduled 
                    alSetup_controls(iPost).text = TwoDigits(DatePart(DateInterval.Month, alSetup_report(i).NextOrderStart)) & TwoDigits(DatePart(DateInterval.Day, alSetup_report(i).NextOrderStart)) & " " & TwoDigits(DatePart(DateInterval.Hour, alSetup_report(i).NextOrderStart)) & ":" & TwoDigits(DatePart(DateInterval.Minute, alSetup_report(i).NextOrderStart))
                Else
                    'the start time is unknown, mark with dashes
                    alSetup_controls(iPost).text = "---"
                End If
                ' These start-time slots are made visible explicitly, unlike the machine and part
                ' labels.
                alSetup_controls(iPost).visible = True
                logg("[NextOrderStart] alSetup_controls(" & iPost.ToString() & ").name = " & alSetup_controls(iPost).name.ToString() & " is assigned [].")
                i += 1
            Next
            i = 0
            For iPost = 56 To 69 - intPostsToHide
                ' This column uses the same format and dash rule as the start column, with the end
                ' time tested against its own sentinel string.
                If alSetup_report(i).endtime <> "1900-01-01" Then
                    'we know running
                    alSetup_controls(iPost).text = TwoDigits(DatePart(DateInterval.Month, alSetup_report(i).endtime)) & TwoDigits(DatePart(DateInterval.Day, alSetup_report(i).endtime)) & " " & TwoDigits(DatePart(DateInterval.Hour, alSetup_report(i).endtime)) & ":" & TwoDigits(DatePart(DateInterval.Minute, alSetup_report(i).endtime))
                Else
                    'the end time is unknown, mark with dashes
                    alSetup_controls(iPost).text = "---"
                End If
                alSetup_controls(iPost).visible = True
                i += 1
            Next
            i = 0
            ' Only company 5008 uses the progress bars in slots 70 to 83. For every other id they
            ' are hidden, which frees their positions for the quantity labels placed further down.
            If StrCompany_id = "5008" Then
                For iPost = 70 To 83 - intPostsToHide
                    ' Percentages above 100 are capped before conversion, so 135 fills the bar as
                    ' 100, and 42.6 becomes 43 through CInt rounding.
                    If alSetup_report(i).PercentDoneProduced <= 100 Then
                        alSetup_controls(iPost).value = CInt(alSetup_report(i).PercentDoneProduced)
                    Else
                        alSetup_controls(iPost).value = 100
                    End If
                    logg("[progressbar] alSetup_controls(" & iPost.ToString() & ").name = " & alSetup_controls(iPost).name.ToString() & " is assigned alSetup_report(" & i & ").PercentDoneProduced = " & alSetup_report(i).PercentDoneProduced.ToString())
                    i += 1
                Next
            Else
                For iPost = 70 To 83 - intPostsToHide
                    alSetup_controls(iPost).visible = False
                Next
            End If

            i = 0
            For iPost = 84 To 97 - intPostsToHide
                alSetup_controls(iPost).text = alSetup_report(i).NextPartNo
                logg("[next_part] alSetup_controls(" & iPost.ToString() & ").name = " & alSetup_controls(iPost).name.ToString() & " is assigned alSetup_report(" & i & ").NextPartNo = " & alSetup_report(i).NextPartNo.ToString())
                i += 1
            Next
            i = 0
            For iPost = 98 To 111 - intPostsToHide
                ' A next setup is shown only when it differs from the sentinel and a next part is
                ' known; otherwise the slot reads three dashes in white.
                If alSetup_report(i).NextSetup <> "#1/1/1900#" And alSetup_report(i).nextpartno <> "---" Then

                    ' A setup time that is already past is replaced by the current time, so the
                    ' label never shows a moment before now.
                    If alSetup_report(i).nextsetup > Now Then
                        alSetup_controls(iPost).text = TwoDigits(DatePart(DateInterval.Month, alSetup_report(i).nextsetup)) & TwoDigits(DatePart(DateInterval.Day, alSetup_report(i).nextsetup)) & " " & TwoDigits(DatePart(DateInterval.Hour, alSetup_report(i).nextsetup)) & ":" & TwoDigits(DatePart(DateInterval.Minute, alSetup_report(i).nextsetup))
                    Else
                        alSetup_controls(iPost).text = TwoDigits(DatePart(DateInterval.Month, Now)) & TwoDigits(DatePart(DateInterval.Day, Now)) & " " & TwoDigits(DatePart(DateInterval.Hour, Now)) & ":" & TwoDigits(DatePart(DateInterval.Minute, Now))
                    End If

                    ' Red flags an overdue setup, which is when the stored time is earlier than
                    ' now and the next part is not a single dash.
                    If alSetup_report(i).nextpartno <> "-" And alSetup_report(i).nextsetup < Now Then
                        alSetup_controls(iPost).forecolor = Fensavo_Red
                    Else
                        alSetup_controls(iPost).forecolor = Color.White
                    End If
                Else
                    alSetup_controls(iPost).text = "---"
                    alSetup_controls(iPost).forecolor = Color.White
                End If
                logg("[NextSetup] alSetup_controls(" & iPost.ToString() & ").name = " & alSetup_controls(iPost).name.ToString() & " is assigned alSetup_report(" & i & ").NextSetup = [" & alSetup_report(i).NextSetup.ToString() & "]")
                i += 1
            Next
            ' colored available times and missed deadlines
            Try
                ' This inner Try keeps a failure in the margin column from stopping the quantity
                ' column and the final panel reveal; the error is logged with both counters.
                i = 0
                For iPost = 112 To 125 - intPostsToHide
                    ' colored time
                    If alSetup_report(i).margin < 0 Then
                        alSetup_controls(iPost).forecolor = Fensavo_Red
                    Else
                        alSetup_controls(iPost).forecolor = Color.White
                    End If

                    ' Colour follows the margin for all companies, but the text differs. The four
                    ' listed ids show order_remaining_hours instead, with negative hours as dashes
                    ' and others rounded to two places, so 3.14159 reads 3.14. Every other id
                    ' shows the margin, with zero shown as dashes.
                    If StrCompany_id <> "1001" And StrCompany_id <> "5060" And StrCompany_id <> "5061" And StrCompany_id <> "5062" Then
                        If alSetup_report(i).margin = 0 Then
                            alSetup_controls(iPost).text = "---"
                        Else
                            alSetup_controls(iPost).text = alSetup_report(i).margin
                        End If
                        logg("[margin] alSetup_controls(" & iPost.ToString() & ").name = " & alSetup_controls(iPost).name.ToString() & " is assigned alSetup_report(" & i & ").margin = [" & alSetup_report(i).margin.ToString() & "]")
                    Else
                        If alSetup_report(i).order_remaining_hours < 0 Then
                            alSetup_controls(iPost).text = "---"
                        Else
                            alSetup_controls(iPost).text = Math.Round(alSetup_report(i).order_remaining_hours, 2)
                        End If
                    End If
                    i += 1
                Next
            Catch ex As Exception
                logg("Errors occurred in fill_CYRIBEX_setup_report, message : " & ex.Message & vbCrLf & ", icounter = " & i.ToString() & ", i = " & iPost.ToString())
            End Try

            'added also for 1001
            If StrCompany_id = "5060" Or StrCompany_id = "5061" Or StrCompany_id = "5062" Or StrCompany_id = "1001" Then
                lblSetup_report_header_qty.Visible = True
                ' The quantity header appears only for these four ids and is placed at a fixed
                ' point in the header area.
                lblSetup_report_header_qty.Location = New Point(250, 8)
                ' added for 5060 and 5061
                ' add planned/produced qty information
                i = 0
                For iPost = 126 To 139 - intPostsToHide

                    ' Each quantity label takes the position of the control 56 slots earlier,
                    ' which is the progress bar of the same row, since 126 minus 56 is 70. Those
                    ' bars are hidden for these ids because none of them is 5008.
                    alSetup_controls(iPost).location = alSetup_controls(iPost - 56).location
                    ' The label shows planned over produced, so 50 planned and 32 produced reads
                    ' 50/32.
                    alSetup_controls(iPost).text = alSetup_report(i).plannedqty & "/" & alSetup_report(i).producedqty
                    logg("[qty] alSetup_controls(" & iPost.ToString() & ").name = " & alSetup_controls(iPost).name.ToString() & " is assigned  = " & alSetup_report(i).plannedqty & "/" & alSetup_report(i).producedqty)
                    i += 1
                Next
            Else
                lblSetup_report_header_qty.Visible = False
                For iPost = 126 To 139 - intPostsToHide
                    alSetup_controls(iPost).visible = False
                Next
            End If
            ' Panels are revealed last, so the filled labels appear together; if the outer Try
            ' fails before this point, every row panel stays hidden.
            For iPost = 0 To 13 - intPostsToHide
                alSetup_controls(iPost).Visible = True
                logg("[Show_panels] alSetup_controls(" & iPost.ToString() & ").name = " & alSetup_controls(iPost).name.ToString() & " is shown ")
            Next
        Catch ex As Exception
            ' Errors outside the margin block end the fill here and are logged with the report
            ' index reached.
            logg("error occurred in fill_CYRIBEX_setup_reports, message : " & ex.Message & vbCrLf & "iCounter = " & i)
        End Try
    End Sub

End Class
