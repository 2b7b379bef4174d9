' Shows production and OPE statistics for the current eTouch machine over a chosen time window
' whose days start at 06:00. On load the window is 06:00 yesterday to 06:00 today. The buttons
' work out new windows with the SF16_get_* date helpers and keep the start in
' dtCurrent_start_date, so the add and subtract steps move from the last start shown.
' show_OPE_statistics_with_interval fetches a DataSet from the web service object objws and passes
' it to show_SF16_datagrid, which builds the grid columns and summary labels from the first table.
' Errors are logged through logg and swallowed, so controls keep whatever state they reached.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports Newtonsoft.Json
Public Class frmSF16_statistics
    ''' <summary>
    ''' Used for the window title in Load, so it must be assigned before the form is shown or Load
    ''' throws.
    ''' </summary>
    Public obj_translation As Translate
    ''' <summary>
    ''' Start of the window last requested; the add/subtract day and week buttons offset it, so Load
    ''' seeds it before any button can be clicked.
    ''' </summary>
    Dim dtCurrent_start_date As Date

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvSF16_statistics.CellContentClick

    End Sub

    Private Sub gpbSF9_Enter(sender As Object, e As EventArgs) Handles gpbSF9.Enter

    End Sub

    ''' <summary>
    ''' Example: on a Wednesday the initial window runs from Tuesday 06:00 to Wednesday 06:00.
    ''' </summary>
    Private Sub frmSF16_statistics_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim dtStart_date As Date

        ' Today is midnight, so going back one day and then forward six hours gives 06:00
        ' yesterday.
        dtStart_date = DateAdd(DateInterval.Hour, 6, DateAdd(DateInterval.Day, -1, Today))
        Dim dtEnd_time As Date
        dtEnd_time = DateAdd(DateInterval.Hour, 6, Today)

        'Anta att detta skall komma från ComboBox1/ListBox motsv.
        Dim current_machine_id As String
        current_machine_id = frmEtouch.get_current_machine_eTouch()
        Me.Text = obj_translation.Tl(1500)

        ' Gives the relative buttons a base that matches the period shown first.
        dtCurrent_start_date = dtStart_date
        tabpSF9.Text = "OPE-statistik"
        show_OPE_statistics_with_interval(dtStart_date, dtEnd_time)
        ' The header is written again here because show_OPE_statistics_with_interval only sets it
        ' after a successful fetch.
        lblSF16_statistics_grid_header.Text = "Antal producerade detaljer i cellen från " & dtStart_date.ToString() & " till " & dtEnd_time.ToString()
    End Sub
    ''' <summary>
    ''' Requests OPE data for the same fixed window as the form load and gives the grid a bold copy
    ''' of the header label's font.
    ''' </summary>
    Private Sub show_OPE_statistics()
        Dim dtStart_date As Date = DateAdd(DateInterval.Hour, 6, DateAdd(DateInterval.Day, -1, Today))
        Dim dtEnd_time As Date = DateAdd(DateInterval.Hour, 6, Today)

        Dim machine_id = frmEtouch.get_current_machine_eTouch()
        ' When BolProxy is set, objws is replaced by a fresh proxy from webservicelocal_proxy
        ' before the call.
        If (BolProxy = True) Then
            objws = webservicelocal_proxy()
        End If

        Try

            objws.fensavo_get_SF16_OPE_data(StrCompany_id, StrCompany_key, machine_id, dtStart_date, dtEnd_time)
            Dim f As New Font(lblSF16_head.Font, FontStyle.Bold)
            dgvSF16_statistics.Font = f
        Catch ex As Exception
            logg("Errors occurred in show_OPE_statistics, message : " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Shared by Load and the button handler; the given times are passed to the service unchanged,
    ''' so the caller decides the window.
    ''' </summary>
    Private Sub show_OPE_statistics_with_interval(dtStart_time As Date, dtEnd_time As Date)
        'Visar OPE-statistik för valt dygn

        Dim machine_id = frmEtouch.get_current_machine_eTouch()
        ' Same proxy swap as in show_OPE_statistics, done before each fetch.
        If (BolProxy = True) Then
            objws = webservicelocal_proxy()
        End If

        Try
            ' The labels and grid rows are cleared first so a failed call leaves them blank rather
            ' than showing the previous period's figures.
            dgvSF16_statistics.Rows.Clear()
            lblSF16_statistics_OPE.Text = ""
            lblSF16_statistics_hours_in_cell.Text = ""
            lblSubtracted_time.Text = ""
            ' The company id and key are sent with the machine id and both window ends; a failure
            ' here skips the header and grid updates below.
            Dim ds As DataSet = objws.fensavo_get_SF16_OPE_data(StrCompany_id, StrCompany_key, machine_id, dtStart_time, dtEnd_time)
            ' Reached only after a successful fetch, so on failure the header keeps the text the
            ' caller set.
            lblSF16_statistics_grid_header.Text = "Antal producerade detaljer i cellen från " & dtStart_time.ToString() & " till " & dtEnd_time.ToString()
            show_SF16_datagrid(ds)

        Catch ex As Exception
            logg("Errors occurred in show_OPE_statistics_with_interval, message : " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Builds grid columns in the order the first table's columns arrive. Seven fields (machine_id,
    ''' work_order_no, part_no, part_description, produced_op_qty, produced_time_hours, scrap_qty)
    ''' become grid columns, while OPE, calendar_hours_in_cell and subtracted_time fill labels from
    ''' row 0. Rows are filled by fixed cell indexes 0 to 6, so those seven columns must come in
    ''' that order. A missing column throws and is logged, leaving the grid partly filled.
    ''' </summary>
    Public Sub show_SF16_datagrid(ds As DataSet)
        Dim i As Int32 = 0
        'Töm kolumnhuvudena
        'Töm datallerna
        'Fyll datallerna och kolumnhuvudena
        Try
            ' Removing all columns also removes rows, so repeated calls do not add duplicate
            ' columns.
            dgvSF16_statistics.ColumnCount = 0
            'Create Columns in datagridview1
            While (i < ds.Tables(0).Columns.Count)
                Select Case ds.Tables(0).Columns(i).ColumnName
                    Case "machine_id"
                        dgvSF16_statistics.Columns.Add("Maskin", "Maskin")
                    Case "work_order_no"
                        dgvSF16_statistics.Columns.Add("TO", "TO")
                    Case "part_no"
                        dgvSF16_statistics.Columns.Add("ArtikelNr", "ArtikelNr")
                    Case "part_description"
                        dgvSF16_statistics.Columns.Add("Artikelbeskrivning", "Artikelbeskrivning")
                    Case "produced_op_qty"
                        ' The column name and the visible header differ, and only the name is used
                        ' elsewhere.
                        dgvSF16_statistics.Columns.Add("Prod. antal", "Prima antal")
                    Case "OPE"
                        ' Reading row 0 needs at least one row. With an empty table this throws,
                        ' the catch logs it and the grid stays without rows.
                        If Not IsDBNull(ds.Tables(0).Rows(0)("OPE")) Then
                            ' Rounded to two decimals before the percent sign, so 87.456 shows as
                            ' "87.46 %".
                            lblSF16_statistics_OPE.Text = Math.Round(ds.Tables(0).Rows(0)("OPE"), 2) & " %"
                        Else
                            lblSF16_statistics_OPE.Text = ""
                        End If
                    Case "calendar_hours_in_cell"
                        If Not IsDBNull(ds.Tables(0).Rows(0)("calendar_hours_in_cell")) Then
                            ' Same null handling and two-decimal rounding as the OPE label,
                            ' without a unit.
                            lblSF16_statistics_hours_in_cell.Text = Math.Round(ds.Tables(0).Rows(0)("calendar_hours_in_cell"), 2)
                        Else
                            lblSF16_statistics_hours_in_cell.Text = ""
                        End If
                    Case "produced_time_hours"
                        dgvSF16_statistics.Columns.Add("Intjänade timmar", "Intjänade timmar")
                    Case "subtracted_time"
                        If Not IsDBNull(ds.Tables(0).Rows(0)("subtracted_time")) Then
                            ' Shown unrounded. A null value shows as zero hours rather than blank,
                            ' unlike the other two labels.
                            lblSubtracted_time.Text = ds.Tables(0).Rows(0)("subtracted_time") & " timmar."
                        Else
                            lblSubtracted_time.Text = "0 timmar."
                        End If
                    Case "scrap_qty"
                        dgvSF16_statistics.Columns.Add("Kass. antal", "Kasserat antal")


                End Select

                i = i + 1

            End While
            'Create rows in datagridview1 and initial its values
            i = 0 'försök gå tillbaka till noll
            ' Rows are cleared so that row index i below matches the table row i added in the same
            ' pass.
            dgvSF16_statistics.Rows.Clear()
            While (i < ds.Tables(0).Rows.Count)
                dgvSF16_statistics.Rows.Add()
                dgvSF16_statistics.Rows(i).Cells(0).Value = ds.Tables(0).Rows(i)("machine_id")
                dgvSF16_statistics.Rows(i).Cells(1).Value = ds.Tables(0).Rows(i)("work_order_no")
                dgvSF16_statistics.Rows(i).Cells(2).Value = ds.Tables(0).Rows(i)("part_no")
                dgvSF16_statistics.Rows(i).Cells(3).Value = ds.Tables(0).Rows(i)("part_description")
                dgvSF16_statistics.Rows(i).Cells(4).Value = ds.Tables(0).Rows(i)("produced_op_qty")
                ' IsNumeric skips DBNull and text. Math.Round uses round-half-to-even by default,
                ' so 12.6 shows as "13" and 12.5 as "12".
                If IsNumeric(dgvSF16_statistics.Rows(i).Cells(4).Value) Then
                    dgvSF16_statistics.Rows(i).Cells(4).Value = Math.Round(dgvSF16_statistics.Rows(i).Cells(4).Value, 0).ToString()
                End If
                dgvSF16_statistics.Rows(i).Cells(5).Value = ds.Tables(0).Rows(i)("produced_time_hours")
                If IsNumeric(dgvSF16_statistics.Rows(i).Cells(5).Value) Then
                    ' Kept to two decimals, e.g. 3.14159 becomes "3.14".
                    dgvSF16_statistics.Rows(i).Cells(5).Value = Math.Round(dgvSF16_statistics.Rows(i).Cells(5).Value, 2).ToString()
                End If
                dgvSF16_statistics.Rows(i).Cells(6).Value = ds.Tables(0).Rows(i)("scrap_qty")

                i = i + 1
            End While
        Catch ex As Exception
            logg("Errors occurred in show_SF16_datagrid, message : " & ex.Message)
        End Try
        ' Repaints after a fill or a logged failure so the cleared or new values appear at once.
        Me.Refresh()
        lblSF16_statistics_hours_in_cell.Refresh()
    End Sub
    ''' <summary>
    ''' Builds a "year-month-day 06:00:00" string from the date's parts and relies on implicit
    ''' string-to-Date conversion. The result is 06:00 on the same calendar day, with the time of
    ''' day in dtDate ignored.
    ''' </summary>
    Public Function SF16_get_day(dtDate As Date) As Date
        'returnerar startdatum för innevarande dygn
        Dim dtCurrent_start_date As Date

        dtCurrent_start_date = dtDate.Year.ToString() & "-" & dtDate.Month.ToString() & "-" & dtDate.Day.ToString() & " 06:00:00"
        Return dtCurrent_start_date
    End Function
    ''' <summary>
    ''' Same 06:00 string as SF16_get_day, then one day back, e.g. a Wednesday gives Tuesday 06:00.
    ''' </summary>
    Public Function SF16_get_day_minus_1(dtToday As Date) As Date
        Dim tmpDate As Date
        tmpDate = dtToday.Year.ToString() & "-" & dtToday.Month.ToString() & "-" & dtToday.Day.ToString() & " 06:00:00"
        tmpDate = DateAdd(DateInterval.Day, -1, tmpDate)
        Return tmpDate

    End Function
    ''' <summary>
    ''' Weeks start on Monday 06:00. DayOfWeek counts Sunday as 0, so Sunday is mapped back six days
    ''' to the preceding Monday rather than forward.
    ''' </summary>
    Public Function SF16_get_week(dtDate As Date) As Date
        'returnerar startdatum för innevarande vecka

        Dim dtCurrent_start_date As Date
        Try

            dtCurrent_start_date = dtDate.Year.ToString() & "-" & dtDate.Month.ToString() & "-" & dtDate.Day.ToString() & " 06:00:00"
            Select Case dtCurrent_start_date.DayOfWeek
                Case DayOfWeek.Monday ' = 1
                    Return dtCurrent_start_date
                Case DayOfWeek.Tuesday ' = 2
                    Return DateAdd(DateInterval.Day, -1, dtCurrent_start_date)
                Case DayOfWeek.Wednesday ' = 3
                    Return DateAdd(DateInterval.Day, -2, dtCurrent_start_date)
                Case DayOfWeek.Thursday ' = 4
                    Return DateAdd(DateInterval.Day, -3, dtCurrent_start_date)
                Case DayOfWeek.Friday ' = 5
                    Return DateAdd(DateInterval.Day, -4, dtCurrent_start_date)
                Case DayOfWeek.Saturday ' = 6
                    Return DateAdd(DateInterval.Day, -5, dtCurrent_start_date)
                Case DayOfWeek.Sunday
                    Return DateAdd(DateInterval.Day, -6, dtCurrent_start_date)
            End Select
        Catch ex As Exception
            logg("errors occurred in SF16_get_week, message : " & ex.Message)
        End Try

        ' All seven days return inside the Select, so this fallback is reached only when the date
        ' conversion throws.
        Return "1900-01-01"
    End Function
    ''' <summary>
    ''' Each offset is seven days more than in SF16_get_week, giving Monday 06:00 of the previous
    ''' week. A Thursday goes back 10 days to the Monday before last.
    ''' </summary>
    Public Function SF16_get_week_minus_1_start(dtDate As Date) As Date

        Dim dtCurrent_start_date As Date
        Try

            dtCurrent_start_date = dtDate.Year.ToString() & "-" & dtDate.Month.ToString() & "-" & dtDate.Day.ToString() & " 06:00:00"
            Select Case dtCurrent_start_date.DayOfWeek
                Case DayOfWeek.Monday ' = 1
                    Return DateAdd(DateInterval.Day, -7, dtCurrent_start_date)
                Case DayOfWeek.Tuesday ' = 2
                    Return DateAdd(DateInterval.Day, -8, dtCurrent_start_date)
                Case DayOfWeek.Wednesday ' = 3
                    Return DateAdd(DateInterval.Day, -9, dtCurrent_start_date)
                Case DayOfWeek.Thursday ' = 4
                    Return DateAdd(DateInterval.Day, -10, dtCurrent_start_date)
                Case DayOfWeek.Friday ' = 5
                    Return DateAdd(DateInterval.Day, -11, dtCurrent_start_date)
                Case DayOfWeek.Saturday ' = 6
                    Return DateAdd(DateInterval.Day, -12, dtCurrent_start_date)
                Case DayOfWeek.Sunday
                    Return DateAdd(DateInterval.Day, -13, dtCurrent_start_date)
                Case Else
                    ' DayOfWeek has only seven values, so this branch is not reached by valid
                    ' dates. If it ran, the exception would be caught below and the 1900 fallback
                    ' returned.
                    Throw New Exception("Unrecognized case selection in SF16_get_week_minus_1_start (else).")
            End Select
        Catch ex As Exception
            logg("errors occurred in SF16_get_week_minus_1_start, message : " & ex.Message)
        End Try

        Return "1900-01-01"
    End Function
    ''' <summary>
    ''' Uses the same offsets as SF16_get_week, so the previous week ends exactly where the current
    ''' week starts, Monday 06:00.
    ''' </summary>
    Public Function SF16_get_week_minus_1_end(dtDate As Date) As Date
        'returnerar startdatum för innevarande vecka

        Dim dtCurrent_start_date As Date
        Try

            dtCurrent_start_date = dtDate.Year.ToString() & "-" & dtDate.Month.ToString() & "-" & dtDate.Day.ToString() & " 06:00:00"
            Select Case dtCurrent_start_date.DayOfWeek
                Case DayOfWeek.Monday ' = 1
                    Return dtCurrent_start_date
                Case DayOfWeek.Tuesday ' = 2
                    Return DateAdd(DateInterval.Day, -1, dtCurrent_start_date)
                Case DayOfWeek.Wednesday ' = 3
                    Return DateAdd(DateInterval.Day, -2, dtCurrent_start_date)
                Case DayOfWeek.Thursday ' = 4
                    Return DateAdd(DateInterval.Day, -3, dtCurrent_start_date)
                Case DayOfWeek.Friday ' = 5
                    Return DateAdd(DateInterval.Day, -4, dtCurrent_start_date)
                Case DayOfWeek.Saturday ' = 6
                    Return DateAdd(DateInterval.Day, -5, dtCurrent_start_date)
                Case DayOfWeek.Sunday
                    Return DateAdd(DateInterval.Day, -6, dtCurrent_start_date)
                Case Else
                    Throw New Exception("Unrecognized case selection in SF16_get_week_minus_1_end (else).")
            End Select
        Catch ex As Exception
            logg("errors occurred in SF16_get_week_minus_1_end, message : " & ex.Message)
        End Try

        Return "1900-01-01"
    End Function
    Private Sub btnSF_cancel_Click(sender As Object, e As EventArgs) Handles btnSF_cancel.Click
        ' Disposing the form closes it and releases its controls.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' One handler serves all period buttons and dispatches on the sender's Name through late
    ''' binding. Today/current and this-week buttons recompute from Today and end at Now. The add
    ''' and subtract buttons shift the stored start and set the end one day or seven days after the
    ''' new start.
    ''' </summary>
    Private Sub btnSF16_statistics_Click(sender As Object, e As EventArgs) Handles btnSF16_statistics_today.Click, btnSF16_statistics_current_shift.Click, btnSF16_statistics_current_shift.Click, btnSF16_statistics_yesterday.Click, btnSF16_statistics_this_week.Click, btnSF16_statistics_subtract_week.Click, btnSF16_statistics_subtract_day.Click, btnSF16_statistics_last_week.Click, btnSF16_statistics_current_week.Click, btnSF16_statistics_current_day.Click, btnSF16_statistics_add_week.Click, btnSF16_statistics_add_day.Click
        Try

            Dim dtCurrent_end_date As Date

            Select Case sender.name
                Case "btnSF16_statistics_today"
                    dtCurrent_start_date = SF16_get_day(Today)
                    dtCurrent_end_date = Now()

                Case "btnSF16_statistics_yesterday"
                    dtCurrent_start_date = SF16_get_day_minus_1(Today)
                    dtCurrent_end_date = SF16_get_day(Today)
                Case "btnSF16_statistics_this_week"
                    dtCurrent_start_date = SF16_get_week(Today)
                    dtCurrent_end_date = Now()
                Case "btnSF16_statistics_last_week"
                    dtCurrent_start_date = SF16_get_week_minus_1_start(Today)
                    dtCurrent_end_date = SF16_get_week_minus_1_end(Today)

                Case "btnSF16_statistics_add_day"
                    ' Example: a start of Tuesday 06:00 becomes Wednesday 06:00, with the end at
                    ' Thursday 06:00.
                    dtCurrent_start_date = DateAdd(DateInterval.Day, 1, dtCurrent_start_date)
                    dtCurrent_end_date = DateAdd(DateInterval.Day, 1, dtCurrent_start_date)
                Case "btnSF16_statistics_subtract_day"
                    dtCurrent_start_date = DateAdd(DateInterval.Day, -1, dtCurrent_start_date)
                    dtCurrent_end_date = DateAdd(DateInterval.Day, 1, dtCurrent_start_date)
                Case "btnSF16_statistics_current_day"
                    dtCurrent_start_date = SF16_get_day(Today)
                    dtCurrent_end_date = Now()
                Case "btnSF16_statistics_add_week"
                    ' Adds seven days without snapping to Monday, so a window that started midweek
                    ' stays midweek.
                    dtCurrent_start_date = DateAdd(DateInterval.Day, 7, dtCurrent_start_date)
                    dtCurrent_end_date = DateAdd(DateInterval.Day, 7, dtCurrent_start_date)
                Case "btnSF16_statistics_current_week"
                    dtCurrent_start_date = SF16_get_week(Today)
                    dtCurrent_end_date = Now()
                Case "btnSF16_statistics_subtract_week"
                    ' Snaps to a Monday. A stored start of Wednesday 06:00 goes back nine days to
                    ' the previous week's Monday 06:00, with the end seven days later.
                    dtCurrent_start_date = SF16_get_week_minus_1_start(dtCurrent_start_date)
                    dtCurrent_end_date = DateAdd(DateInterval.Day, 7, dtCurrent_start_date)
                Case "btnSF16_statistics_current_shift"
                    If (BolProxy = True) Then
                        objws = webservicelocal_proxy()
                    End If
                    ' The shift start comes from the web service for the current machine, after
                    ' the same proxy swap used elsewhere.
                    dtCurrent_start_date = objws.fensavo_get_current_shift_start_by_machine(StrCompany_id, StrCompany_key, frmEtouch.get_current_machine_eTouch())
                    dtCurrent_end_date = Now()
                Case Else
                    SF16_get_day(Today)
                    dtCurrent_end_date = Now()

            End Select
            ' Set before the fetch so the header shows the requested window even when the fetch
            ' fails.
            lblSF16_statistics_grid_header.Text = "Antal producerade detaljer i cellen från " & dtCurrent_start_date.ToString() & " till " & dtCurrent_end_date.ToString()
            show_OPE_statistics_with_interval(dtCurrent_start_date, dtCurrent_end_date)
        Catch ex As Exception
            logg("errors occurred in btnSF16_statistics_Click, message : " & ex.Message)
        End Try
    End Sub

    Private Sub dgvSF16_statistics_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgvSF16_statistics.CellFormatting
    End Sub
End Class
