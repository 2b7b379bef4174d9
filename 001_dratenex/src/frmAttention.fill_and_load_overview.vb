' Feeds a machine overview screen. load_overview asks a web service for one of four status views,
' chosen by type_id, and turns up to 16 rows into Transaction objects in AlOverview. Along the way
' it fills defaults for null columns and derives stop hours, cycle time and run percent.
' fill_Overview1 writes up to 14 entries of AlOverview1 into AlControls, which it treats as
' consecutive blocks of 14 controls per column, and colours values red or white. Both methods log
' exceptions through logg instead of throwing, and disposing the form exits the whole application.
Imports Bugsnag
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports System.Drawing
Imports System.Drawing.Font
Imports System.Math
Partial Public Class frmAttention
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns 0 in every case, including after a logged error. Column k of the grid occupies
    ''' AlControls(14*k) to AlControls(14*k+13), and entry r of AlOverview1 goes into the control at
    ''' offset r of each block.
    ''' </summary>
    Function fill_Overview1() As Integer
        Dim count As Integer = 0
        Dim iTotal As Integer = AlOverview1.Count
        Dim iCounter As Integer

        Try
            'hide the header labels of the top 14 machines
            For count = 0 To 13
                AlControls(count).Visible = False
            Next
            ' Only the first 14 entries are shown. icount is how many of the 14 rows stay
            ' unfilled, and each loop below stops icount controls early. Example: 5 entries give
            ' icount = 9, so names go into controls 14 to 18. With no entries every loop end falls
            ' below its start and nothing is written.
            If iTotal > 14 Then
                iTotal = 14
            End If
            Dim icount As Integer = 14 - iTotal
            iCounter = 0

            'ad names
            For count = 14 To 27 - icount

                AlControls(count).text = AlOverview1(iCounter).Machine

                iCounter = iCounter + 1
            Next
            'add part description
            iCounter = 0
            For count = 28 To 41 - icount
                AlControls(count).text = AlOverview1(iCounter).part
                iCounter = iCounter + 1
            Next
            'add plan cycle time
            iCounter = 0
            For count = 42 To 55 - icount
                ' Zero planned cycles are shown as "-" rather than 0.
                If AlOverview1(iCounter).plannedcycles <> 0 Then
                    AlControls(count).text = AlOverview1(iCounter).plannedcycles
                Else
                    AlControls(count).text = "-"
                End If
                iCounter = iCounter + 1
            Next
            'add run cycle
            iCounter = 0
            For count = 56 To 69 - icount
                ' Negative run cycles show "-" without touching the colour, so the label keeps the
                ' colour it already had.
                If AlOverview1(iCounter).runcycles > -1 Then
                    AlControls(count).text = AlOverview1(iCounter).runcycles
                    If AlOverview1(iCounter).runcycles > AlOverview1(iCounter).plannedcycles Then
                        'more cycles made than needed
                        AlControls(count).forecolor = Fensavo_Red
                    Else
                        AlControls(count).forecolor = Color.White
                    End If
                    ' This check runs after the red/white choice above, so zero cycles always end
                    ' as a white "-".
                    If AlOverview1(iCounter).runcycles = 0 Then
                        'not team. Set back to white and -
                        AlControls(count).text = "-"
                        AlControls(count).forecolor = Color.White
                    End If
                Else
                    AlControls(count).text = "-"
                End If
                iCounter = iCounter + 1
            Next
            'add progress bar
            iCounter = 0
            For count = 70 To 83 - icount
                ' Progress bars are capped at 100; lower values are assigned as they are.
                If AlOverview1(iCounter).PercentDoneProduced <= 100 Then
                    AlControls(count).value = AlOverview1(iCounter).PercentDoneProduced
                Else
                    AlControls(count).value = 100
                End If
                iCounter = iCounter + 1
            Next
            'add next order
            iCounter = 0
            For count = 84 To 97 - icount
                ' This reads set setup And (setup after order start Or setup before Now); a past
                ' setup time turns the label red only when the setup time is set.
                If (AlOverview1(iCounter).nextsetup <> "#1/1/1900#") And (AlOverview1(iCounter).nextsetup > AlOverview1(iCounter).nextorderstart Or AlOverview1(iCounter).nextsetup < Now) Then
                    AlControls(count).forecolor = Fensavo_Red
                Else
                    AlControls(count).forecolor = Color.White
                End If
                ' The text is set after the colour so the "-" check below can override red for a
                ' row with no next part.
                AlControls(count).text = AlOverview1(iCounter).nextpartno
                If AlControls(count).text = "-" Then
                    AlControls(count).forecolor = Color.White
                End If
                iCounter = iCounter + 1
            Next
            'add next order start time
            iCounter = 0
            For count = 98 To 111 - icount
                If AlOverview1(iCounter).NextSetup <> "#1/1/1900#" Then
                    If AlOverview1(iCounter).nextsetup > Now() Then 'not started yet
                        ' The label is month, day, a space, then hour:minute, each part passed
                        ' through TwoDigits. A setup still in the future shows the entry's
                        ' EndTime, otherwise the current time.
                        AlControls(count).text = TwoDigits(DatePart(DateInterval.Month, AlOverview1(iCounter).EndTime)) & TwoDigits(DatePart(DateInterval.Day, AlOverview1(iCounter).EndTime)) & " " & TwoDigits(DatePart(DateInterval.Hour, AlOverview1(iCounter).EndTime)) & ":" & TwoDigits(DatePart(DateInterval.Minute, AlOverview1(iCounter).EndTime))
                            Else 'still running, has no end time
                            AlControls(count).text = TwoDigits(DatePart(DateInterval.Month, Now)) & TwoDigits(DatePart(DateInterval.Day, Now)) & " " & TwoDigits(DatePart(DateInterval.Hour, Now)) & ":" & TwoDigits(DatePart(DateInterval.Minute, Now))
                    End If
                    ' And binds tighter than Or in VB, so this reads (setup at or after order
                    ' start And a next part exists) Or (setup already past And setup is not the
                    ' 1900 value).
                    If (AlOverview1(iCounter).nextsetup >= AlOverview1(iCounter).nextorderstart And AlOverview1(iCounter).nextpartno <> "-") Or AlOverview1(iCounter).nextsetup < Now And AlOverview1(iCounter).nextsetup <> "1900-01-01" Then
                        AlControls(count).forecolor = Fensavo_Red
                    Else
                        AlControls(count).forecolor = Color.White
                    End If
                Else
                    ' Without a setup time the row shows a white "-" whatever the order start is.
                    AlControls(count).text = "-"
                    AlControls(count).forecolor = Color.White
                End If
                iCounter = iCounter + 1
            Next
            'add margin
            iCounter = 0
            For count = 112 To 125 - icount
                ' A negative margin turns red; a zero margin stays white and is shown as "-".
                If AlOverview1(iCounter).margin < 0 Then

                    AlControls(count).forecolor = Fensavo_Red
                Else

                    AlControls(count).forecolor = Color.White
                End If
                If AlOverview1(iCounter).margin = 0 Then
                    AlControls(count).text = "-"
                Else
                    AlControls(count).text = AlOverview1(iCounter).margin
                End If
                iCounter = iCounter + 1
            Next
            'show upper header labels if needed - temp labels
            For count = 0 To 13 - icount
                ' Only the headers of filled rows are made visible again: with 5 entries, headers
                ' 0 to 4 reappear after the first loop hid all 14.
                AlControls(count).Visible = True
            Next

        Catch ex As Exception
            ' Each loop resets iCounter to 0, so the logged value identifies the failing row
            ' within whichever column was being filled.
            logg("error occurred in fillOverview1, message : " & ex.Message & vbCrLf &
                "iCounter = " & iCounter)
        End Try
        Return 0

    End Function
    ''' <summary>
    ''' Returns how many rows were added to AlOverview. That is 0 when no valid data comes back, at
    ''' most 16, and after an exception the count added before it.
    ''' </summary>
    Private Function load_overview(ByVal type_id As Integer) As Integer  'fills AlOverview
        Dim strtable As String = ""
        Dim ds As New DataSet
        Dim i As Integer
        Dim double_idletime As Double

        Try

            ' When BolProxy is set, objws is replaced by webservicelocal_proxy() before the call,
            ' so the selected service method runs on that object.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            ' Types 1 and 5 both read table object_status_view2; type 5 uses the service call
            ' without stop reasons. Type 4 and any other value fall to Case Else.
            Select Case type_id
                Case 1
                    ds = objws.fensavo_get_dep_overview(StrCompany_id, StrCompany_key, AlAttention(intSlide).Slide_content)
                    strtable = "object_status_view2"
                Case 2
                    ds = objws.fensavo_get_zone_overview(StrCompany_id, StrCompany_key, AlAttention(intSlide).Slide_content)
                    strtable = "object_status_view_zone"
                Case 3
                    ds = objws.fensavo_get_cat_overview(StrCompany_id, StrCompany_key, AlAttention(intSlide).Slide_content)
                    strtable = "object_status_view_cat"

                Case 5
                    ds = objws.fensavo_get_dep_overview_no_stopreason(StrCompany_id, StrCompany_key, AlAttention(intSlide).Slide_content)
                    strtable = "object_status_view2"

                Case Else
                    ' An unknown type only clears BolNetwork. ds stays the empty DataSet and
                    ' strtable stays empty, and ds_is_valid decides whether anything follows.
                    BolNetwork = False

            End Select
            If ds_is_valid(ds) Then
                ' The old list is cleared only when new data passes ds_is_valid, so an invalid
                ' response leaves the previous AlOverview in place.
                AlOverview.Clear()
                Dim itotal = ds.Tables(strtable).Rows.Count
                ' Fields are read through Rows(i), not through row. i counts added rows from 0, so
                ' both walk the table in the same order.
                For Each row As DataRow In ds.Tables(strtable).Rows
                    'get current transaction
                    Dim workTransaction As New Transaction
                    workTransaction.Machine_id = ds.Tables(strtable).Rows(i)("machine_id")
                    workTransaction.Machine_description = ds.Tables(strtable).Rows(i)("object_description")
                    If Not IsDBNull(ds.Tables(strtable).Rows(i)("status")) Then
                        workTransaction.Status = ds.Tables(strtable).Rows(i)("status")
                    Else
                        ' A null status is taken as "S", which the stop-time step below treats
                        ' like any non-"R" status.
                        workTransaction.Status = "S"
                    End If
                    If Not IsDBNull(ds.Tables(strtable).Rows(i)("stop_code")) Then
                        workTransaction.Stop_reason = ds.Tables(strtable).Rows(i)("stop_code")
                    Else
                        workTransaction.Stop_reason = ""
                    End If

                    workTransaction.Stop_description = ds.Tables(strtable).Rows(i)("stop_description")
                    If Not IsDBNull(ds.Tables(strtable).Rows(i)("additional_message")) Then
                        workTransaction.Additional_message = ds.Tables(strtable).Rows(i)("additional_message")
                    Else
                        workTransaction.Additional_message = ""
                    End If
                    If Not IsDBNull(ds.Tables(strtable).Rows(i)("plan_cycle_time")) Then
                        workTransaction.Plan_cycle_time = ds.Tables(strtable).Rows(i)("plan_cycle_time")
                    Else
                        workTransaction.Plan_cycle_time = 0
                    End If

                    If Not IsDBNull(ds.Tables(strtable).Rows(i)("sumofrun_time")) Then
                        workTransaction.Run_time = ds.Tables(strtable).Rows(i)("sumofrun_time")
                    Else
                        workTransaction.Run_time = 0
                    End If

                    If Not IsDBNull(ds.Tables(strtable).Rows(i)("sumofstop_time")) Then
                        ' Idle time stays in a local variable rather than on the Transaction; it
                        ' only feeds Run_percent below.
                        double_idletime = ds.Tables(strtable).Rows(i)("sumofstop_time")
                    Else
                        double_idletime = 0
                    End If

                    'find total idletime of spindle
                    If Not IsDBNull(ds.Tables(strtable).Rows(i)("previous_stop_time")) Then
                        ' A running machine gets 0. Any other status gets the hours since
                        ' previous_stop_time, rounded to one decimal: 5400 seconds gives 1.5.
                        If workTransaction.Status = "R" Then
                            workTransaction.Stop_time = 0
                        Else 'status is stop
                            workTransaction.Stop_time = Math.Round(DateDiff(DateInterval.Second, CDate(ds.Tables(strtable).Rows(i)("previous_stop_time")), Now()) / 3600, 1)
                        End If
                    Else
                        workTransaction.Stop_time = 0
                    End If
                    ' A previous_stop_time later than Now would give negative hours, so they are
                    ' clamped to 0.
                    If workTransaction.Stop_time < 0 Then
                        workTransaction.Stop_time = 0
                    End If
                    'cycles
                    If Not IsDBNull(ds.Tables(strtable).Rows(i)("sumofcycles")) Then
                        workTransaction.Cycle = ds.Tables(strtable).Rows(i)("sumofcycles")
                    Else
                        workTransaction.Cycle = 0
                    End If
                    ' Cycle_time is run time per cycle: 3600 over 120 cycles gives 30. Zero cycles
                    ' give 0 instead of dividing.
                    If workTransaction.Cycle > 0 Then
                        workTransaction.Cycle_time = workTransaction.Run_time / workTransaction.Cycle
                    Else
                        workTransaction.Cycle_time = 0
                    End If

                    If workTransaction.Run_time > 0 Then
                        ' This is the run share of run plus idle time, rounded to a whole percent:
                        ' run 3 and idle 1 give 75. Zero run time skips the division and gives 0.
                        workTransaction.Run_percent = 100 * workTransaction.Run_time / (workTransaction.Run_time + double_idletime)
                        workTransaction.Run_percent = Math.Round(workTransaction.Run_percent, 0)
                    Else
                        workTransaction.Run_percent = 0
                    End If
                    If Not IsDBNull(ds.Tables(strtable).Rows(i)("cavity_reduction")) Then
                        workTransaction.Cavity_reduction = ds.Tables(strtable).Rows(i)("cavity_reduction")
                    Else
                        workTransaction.Cavity_reduction = 0
                    End If
                    If Not IsDBNull(ds.Tables(strtable).Rows(i)("ee_today")) Then
                        workTransaction.EE = ds.Tables(strtable).Rows(i)("ee_today")
                    Else
                        workTransaction.EE = 0
                    End If
                    If Not IsDBNull(ds.Tables(strtable).Rows(i)("q_today")) Then
                        workTransaction.Quality = ds.Tables(strtable).Rows(i)("q_today")
                    Else
                        workTransaction.Quality = 0
                    End If
                    If Not IsDBNull(ds.Tables(strtable).Rows(i)("machine_priority")) Then
                        workTransaction.Machine_priority = ds.Tables(strtable).Rows(i)("machine_priority")
                    Else
                        workTransaction.Machine_priority = ""
                    End If
                    If Not IsDBNull(ds.Tables(strtable).Rows(i)("Cycle_calculate_method")) Then
                        workTransaction.Cycle_calculate_method = ds.Tables(strtable).Rows(i)("Cycle_calculate_method")
                    Else
                        ' A missing Cycle_calculate_method defaults to 1.
                        workTransaction.Cycle_calculate_method = 1
                    End If
                    If Not IsDBNull(ds.Tables(strtable).Rows(i)("today_order_cycles")) Then
                        workTransaction.Today_order_cycles = ds.Tables(strtable).Rows(i)("today_order_cycles")
                    Else
                        workTransaction.Today_order_cycles = 0
                    End If
                    If Not IsDBNull(ds.Tables(strtable).Rows(i)("today_order_run_time")) Then
                        workTransaction.Today_order_runtime = ds.Tables(strtable).Rows(i)("today_order_run_time")
                    Else
                        workTransaction.Today_order_runtime = 0
                    End If
                    If Not IsDBNull(ds.Tables(strtable).Rows(i)("divide_cycle_factor")) Then
                        workTransaction.Divide_cycle_factor = ds.Tables(strtable).Rows(i)("divide_cycle_factor")
                        ' Both a null and a zero factor become 1, so the stored factor is never 0.
                        If workTransaction.Divide_cycle_factor = 0 Then
                            workTransaction.Divide_cycle_factor = 1
                        End If
                    Else
                        workTransaction.Divide_cycle_factor = 1
                    End If
                    'add machine
                    AlOverview.Add(workTransaction)
                    i = i + 1
                    ' i counts added rows, so adding the 16th row ends the loop and any further
                    ' rows are ignored.
                    If i = 16 THen EXIT For    'max 16 machines
                Next

            End If
        Catch ex As Exception
            ' Rows added before the error stay in AlOverview, and i still counts them.
            logg("Error in load_overview(): " & ex.Message)
        End Try

        Return i
    End Function
    Private Sub frmAttention_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        ' Disposing this form ends the whole application, not just this window.
        Application.Exit()
    End Sub
End Class
