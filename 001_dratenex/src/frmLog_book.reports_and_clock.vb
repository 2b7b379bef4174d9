' Serves the log book form's report tabs and its work clock. Report filter ComboBoxes are filled
' either from preloaded code arrays or from web service data sets, and the location report opens
' as a chart dialog. Before each web service call, objws is replaced with webservicelocal_proxy()
' when BolProxy is set. The call then reads a named table, and each row becomes a "code :
' description" item added in the same order to a pair of from/to lists. Load routines select the
' first item of each from list and the last of each to list, so the default range covers every
' entry, and a department change refills the machine pair the same way. The clock keeps timer_on,
' timer_start and timer_total, which the play, pause and stop buttons change and the tmr_clock
' tick turns into shown seconds and hours.
Imports System.Data.OleDb
Imports System.Net.WebRequestMethods
Imports System.Web.Services.Protocols
Imports System.Windows.Forms
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ButtonsPanelControl
Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.XtraEditors.Filtering.Templates
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UserDesigner
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Parameters

Partial Public Class frmLog_book
    Inherits System.Windows.Forms.Form

#Region "Plant Care"

#Region "Report Location"
    ''' <summary>
    ''' Prepares the location report tab. Location lists come from the preloaded arrays
    ''' arrLocation_code and arrLocation_description, while department, zone, machine category and
    ''' log book category lists are fetched. Each from/to pair is then set to span its whole list.
    ''' </summary>
    Private Sub load_report_location()
        Dim intRowCount As Integer


        ' The two arrays are read at the same index, so arrLocation_description must be at least
        ' as long as arrLocation_code. Each location is added to both lists, so index N means the
        ' same location in each.
        intRowCount = arrLocation_code.Length()
        If intRowCount > 0 Then
            For intIndex = 0 To intRowCount - 1
                cmbReport_location_location_from.Items.Add(arrLocation_code(intIndex) & " : " & arrLocation_description(intIndex))
                cmbReport_location_location_to.Items.Add(arrLocation_code(intIndex) & " : " & arrLocation_description(intIndex))
            Next
        End If
        ' The stored log book department is selected after the list is filled. If that changes the
        ' selection, the department SelectedIndexChanged handler runs and fills the machine pair.
        get_department_list(1, cmbReport_location_department)
        choose_value_in_combobox(cmbReport_location_department, strLog_book_department)
        get_zone_category_list(2, cmbReport_location_zone_from, cmbReport_location_zone_to)
        get_zone_category_list(3, cmbReport_location_category_from, cmbReport_location_category_to)
        load_category(cmbReport_location_log_book_category_from)
        load_category(cmbReport_location_log_book_category_to)
        ' Both pickers start on the current date. The report click later widens this to the whole
        ' day, from 00:00:00 to 23:59:59.
        dtpReport_location_date_from.Text = Now()
        dtpReport_location_date_to.Text = Now()

        ' Setting index 0 on an empty ComboBox throws ArgumentOutOfRangeException, and this
        ' routine has no Try. The location, zone, machine category and log book category lists
        ' must each hold at least one item here.
        cmbReport_location_location_from.SelectedIndex = 0
        intRowCount = cmbReport_location_location_from.Items.Count()
        ' With 5 locations, Count is 5 and the to list selects index 4, so the default range runs
        ' from the first location to the last.
        cmbReport_location_location_to.SelectedIndex = intRowCount - 1

        cmbReport_location_zone_from.SelectedIndex = 0
        intRowCount = cmbReport_location_zone_from.Items.Count()
        cmbReport_location_zone_to.SelectedIndex = intRowCount - 1

        cmbReport_location_category_from.SelectedIndex = 0
        intRowCount = cmbReport_location_category_from.Items.Count()
        cmbReport_location_category_to.SelectedIndex = intRowCount - 1

        cmbReport_location_log_book_category_from.SelectedIndex = 0
        intRowCount = cmbReport_location_log_book_category_from.Items.Count()
        cmbReport_location_log_book_category_to.SelectedIndex = intRowCount - 1
    End Sub

    ''' <summary>
    ''' Clears every filter list on the location tab except department. load_report_location appends
    ''' location items without clearing them first, so these lists must be emptied before it runs
    ''' again, or each location would appear twice.
    ''' </summary>
    Private Sub empty_report_location()
        cmbReport_location_machine_from.Items.Clear()
        cmbReport_location_machine_to.Items.Clear()
        cmbReport_location_category_from.Items.Clear()
        cmbReport_location_category_to.Items.Clear()
        cmbReport_location_location_from.Items.Clear()
        cmbReport_location_location_to.Items.Clear()
        cmbReport_location_log_book_category_from.Items.Clear()
        cmbReport_location_log_book_category_to.Items.Clear()
        cmbReport_location_zone_from.Items.Clear()
        cmbReport_location_zone_to.Items.Clear()

    End Sub

    Private Sub cmbReport_location_department_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbReport_location_department.SelectedIndexChanged
        Dim strDepartment As String
        Dim intNumberOfRows As Integer

        ' The machine lists are rebuilt for the chosen department's value on every selection
        ' change, which replaces any earlier machine range.
        strDepartment = get_value_in_combobox(cmbReport_location_department)
        get_machine_list_dep(cmbReport_location_machine_from, cmbReport_location_machine_to, strDepartment)
        ' The machine range is reset to the full span whenever the department changes. An empty
        ' machine list is left without a selection.
        If cmbReport_location_machine_from.Items.Count() > 0 Then
            cmbReport_location_machine_from.SelectedIndex = 0
        End If
        ' On an empty list Count - 1 is -1. ComboBox accepts -1 as "no selection", so this line
        ' does not throw the way index 0 would.
        intNumberOfRows = cmbReport_location_machine_from.Items.Count() - 1
        cmbReport_location_machine_to.SelectedIndex = intNumberOfRows
    End Sub

    ''' <summary>
    ''' Fills two ComboBoxes with the department's machines as "object_no : object_description".
    ''' Both lists receive identical items in table order, so their indices correspond. Errors are
    ''' logged and not rethrown.
    ''' </summary>
    Private Sub get_machine_list_dep(ByVal chosen_combobox1 As System.Windows.Forms.ComboBox, ByVal chosen_combobox2 As System.Windows.Forms.ComboBox, ByVal department As String)
        Dim intRow As Integer
        Dim data_set As DataSet
        intRow = 0
        Try
            ' objws is a shared field. When BolProxy is set it is replaced here before the call,
            ' so later calls elsewhere also use the proxy instance.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            data_set = objws.fensavo_get_machine_list_dep(StrCompany_id, StrCompany_key, department)
            ' The lists are cleared only when a data set comes back, so a Nothing result leaves
            ' the previous machines in place.
            If Not IsNothing(data_set) Then
                chosen_combobox1.Items.Clear()
                chosen_combobox2.Items.Clear()
                ' The For Each only drives the count, and rows are read through intRow. If an
                ' exception stops the loop part way, both lists keep the rows added so far.
                For Each row As DataRow In data_set.Tables("object_machines").Rows
                    chosen_combobox1.Items.Add(data_set.Tables("object_machines").Rows(intRow).Item("object_no") & " : " & data_set.Tables("object_machines").Rows(intRow).Item("object_description"))
                    chosen_combobox2.Items.Add(data_set.Tables("object_machines").Rows(intRow).Item("object_no") & " : " & data_set.Tables("object_machines").Rows(intRow).Item("object_description"))
                    intRow = intRow + 1
                Next
            End If
        Catch ex As Exception
            logg("error get_machine_list_department(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills a from/to pair from fensavo_get_dep_list. Choice 2 reads the "object_zones" table and
    ''' choice 3 reads "object_machine_categories". Any other choice leaves data_set as Nothing, so
    ''' both lists stay untouched.
    ''' </summary>
    Private Sub get_zone_category_list(ByVal choice As Integer, ByVal chosen_combobox1 As System.Windows.Forms.ComboBox, ByVal chosen_combobox2 As System.Windows.Forms.ComboBox)
        Dim data_set As DataSet
        Dim strTable As String = ""
        Dim intRow As Integer
        intRow = 0
        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            ' The same service method serves both lists, and the choice number is passed through
            ' as its last argument. strTable must match the table name the service returns for
            ' that choice.
            Select Case choice
                Case 2
                    data_set = objws.fensavo_get_dep_list(StrCompany_id, StrCompany_key, 2)
                    strTable = "object_zones"
                Case 3
                    data_set = objws.fensavo_get_dep_list(StrCompany_id, StrCompany_key, 3)
                    strTable = "object_machine_categories"
            End Select
            ' Clearing happens only after a data set arrives, so a failed or empty fetch keeps the
            ' old items.
            If Not IsNothing(data_set) Then
                chosen_combobox1.Items.Clear()
                chosen_combobox2.Items.Clear()
                For Each row As DataRow In data_set.Tables(strTable).Rows
                    chosen_combobox1.Items.Add(data_set.Tables(strTable).Rows(intRow).Item("code") & " : " & data_set.Tables(strTable).Rows(intRow).Item("description"))
                    chosen_combobox2.Items.Add(data_set.Tables(strTable).Rows(intRow).Item("code") & " : " & data_set.Tables(strTable).Rows(intRow).Item("description"))
                    intRow = intRow + 1
                Next
            End If
        Catch ex As Exception
            logg("error get_zone_category_list(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Collects every filter on the location tab and asks the service for the location report data.
    ''' The data is drawn into a chart on a new frmReports_graph, which is shown modally. Any
    ''' failure, including an unparsable date, is logged and no dialog opens.
    ''' </summary>
    Private Sub btnReport_show_location_Click(sender As System.Object, e As System.EventArgs) Handles btnReport_show_location.Click
        Dim data_set As DataSet
        Dim strDepartment As String
        Dim strMachine_from As String
        Dim strMachine_to As String
        Dim strLocation_from As String
        Dim strLocation_to As String
        Dim dtDate_from As DateTime
        Dim dtDate_to As DateTime
        Dim strZone_from As String
        Dim strZone_to As String
        Dim strCategory_from As String
        Dim strCategory_to As String
        Dim strLog_book_category_from As String
        Dim strLog_book_category_to As String

        Dim frmReports As frmReports_graph
        Dim strChartSubTitle As String

        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            ' Appending fixed times makes the range cover whole days. A from and to date of the
            ' same day gives 00:00:00 to 23:59:59 of that day.
            dtDate_from = CDate(dtpReport_location_date_from.Text & " 00:00:00")
            dtDate_to = CDate(dtpReport_location_date_to.Text & " 23:59:59")
            strDepartment = get_value_in_combobox(cmbReport_location_department)
            strMachine_from = get_value_in_combobox(cmbReport_location_machine_from)
            strMachine_to = get_value_in_combobox(cmbReport_location_machine_to)
            ' An empty from location is sent as an empty string rather than parsed from the
            ' ComboBox. The to location is always parsed.
            If cmbReport_location_location_from.Text <> "" Then
                strLocation_from = get_value_in_combobox(cmbReport_location_location_from)
            Else
                strLocation_from = ""
            End If

            strLocation_to = get_value_in_combobox(cmbReport_location_location_to)
            strZone_from = get_value_in_combobox(cmbReport_location_zone_from)
            strZone_to = get_value_in_combobox(cmbReport_location_zone_to)
            strCategory_from = get_value_in_combobox(cmbReport_location_category_from)
            strCategory_to = get_value_in_combobox(cmbReport_location_category_to)
            strLog_book_category_from = get_value_in_combobox(cmbReport_location_log_book_category_from)
            strLog_book_category_to = get_value_in_combobox(cmbReport_location_log_book_category_to)
            ' Argument order matters: log book categories come before the dates, and locations
            ' come last. This order differs from the order in which the values are read above.
            data_set = objws.fensavo_report_log_book_location_2_3_K(StrCompany_id, StrCompany_key, strDepartment, strMachine_from, strMachine_to, strLog_book_category_from, strLog_book_category_to, dtDate_from, dtDate_to, strZone_from, strZone_to, strCategory_from, strCategory_to, strLocation_from, strLocation_to)
            ' The subtitle lists each filter on its own line (vbCrLf), each with a translated
            ' label from tlFensavo.Tl and its from - to values. The machine line, for example,
            ' reads label: from - to.
            strChartSubTitle = "Orsaksfördelning, " & dtDate_from.ToString() & " - " & dtDate_to.ToString() & vbCrLf & tlFensavo.Tl(2) & ": " & strDepartment & vbCrLf & tlFensavo.Tl(1) & ": " & strMachine_from & " - " & strMachine_to & vbCrLf & tlFensavo.Tl(573) & ": " & strLocation_from & " - " & strLocation_to & vbCrLf & tlFensavo.Tl(331) & ": " & strZone_from & " - " & strZone_to & vbCrLf & tlFensavo.Tl(332) & ": " & strCategory_from & " - " & strCategory_to & vbCrLf & tlFensavo.Tl(692) & " " & tlFensavo.Tl(332) & ": " & strLog_book_category_from & " - " & strLog_book_category_to
            ' chart_default sets up the chart and subtitle before log_book_location_report adds
            ' the data. The form is disposed as soon as the modal dialog closes.
            frmReports = New frmReports_graph
            chart_default(frmReports.chReports, strChartSubTitle, "", "")
            log_book_location_report(frmReports.chReports, data_set)
            frmReports.lblReports_graph.Text = tlFensavo.Tl(489)
            frmReports.ShowDialog()
            frmReports.Dispose()
        Catch ex As Exception
            logg("error btnReport_show_location_Click(), " & ex.Message)
        End Try
    End Sub

#End Region
#Region "New Time"
    Private Sub cmbNew_location_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbNew_location.SelectedIndexChanged

        choose_location_details()
    End Sub

    ''' <summary>
    ''' Starts or restarts timing from now. Seconds gathered before an earlier pause stay in
    ''' timer_total and are added on top.
    ''' </summary>
    Private Sub picLog_book_play_Click(sender As Object, e As EventArgs) Handles picLog_book_play.Click
        timer_on = True
        timer_start = Now
        lblLog_book_clock_status.Text = tlFensavo.Tl(760)
    End Sub

    ''' <summary>
    ''' Stop discards the gathered seconds. The seconds and hours labels are updated only by the
    ''' tick while timer_on is set, so they keep their last values until play is pressed again.
    ''' </summary>
    Private Sub picLog_book_stop_Click(sender As Object, e As EventArgs) Handles picLog_book_stop.Click
        timer_on = False
        timer_total = 0
        lblLog_book_clock_status.Text = tlFensavo.Tl(758)
    End Sub

    ''' <summary>
    ''' Pause folds the running span into timer_total. The check on timer_on keeps a second pause
    ''' from adding the same span twice.
    ''' </summary>
    Private Sub picLog_book_paus_Click(sender As Object, e As EventArgs) Handles picLog_book_paus.Click
        If timer_on Then
            ' Example: 1200 seconds already stored plus a 600 second run gives timer_total = 1800.
            timer_total = timer_total + DateDiff(DateInterval.Second, timer_start, Now)
        End If
        timer_on = False
        lblLog_book_clock_status.Text = tlFensavo.Tl(759)
    End Sub

    ''' <summary>
    ''' On each tick the wall clock label shows five characters from position 12 of the current
    ''' date-time string, which is the hour and minute when the date part fills ten characters
    ''' followed by a space.
    ''' </summary>
    Private Sub tmr_clock_Tick(sender As Object, e As EventArgs) Handles tmr_clock.Tick
        lblLog_book_clock.Text = Mid(Now, 12, 5)
        If timer_on Then
            ' Shown seconds are the stored total plus the span since the last play. For example,
            ' 1800 stored plus 3600 running shows 5400.
            lblLog_book_seconds_value.Text = timer_total + DateDiff(DateInterval.Second, timer_start, Now)
            ' Hours are derived from the seconds label just set. 5400 / 3600 gives "1.5". The
            ' "#.##" format drops a leading zero, so 1800 seconds shows ".5".
            lblLog_book_hour_value.Text = Format((Val(lblLog_book_seconds_value.Text) / 3600), "#.##")
        End If
    End Sub

    ''' <summary>
    ''' Copies the hours currently shown by the clock and the signed-in employee into the new time
    ''' entry fields, then moves focus to the note.
    ''' </summary>
    Private Sub picNew_time_Click(sender As Object, e As EventArgs) Handles picNew_time.Click
        txtNew_time_time.Text = lblLog_book_hour_value.Text
        txtNew_time_employee.Text = frmClient.usClient.Employee
        txtNew_time_note.Focus()
    End Sub

    ''' <summary>
    ''' Status codes "3" and "4" append an asterisk to the employee label, and other codes show it
    ''' without one. An empty status value leaves the label as it was.
    ''' </summary>
    Private Sub cmbNew_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbNew_status.SelectedIndexChanged
        Dim strStatus As String

        strStatus = get_value_in_combobox(cmbNew_status)
        If strStatus <> "" Then
            If strStatus = "3" Or strStatus = "4" Then
                lblNew_employee.Text = tlFensavo.Tl(770) & " *"
            Else
                lblNew_employee.Text = tlFensavo.Tl(770)
            End If
        End If
    End Sub

#End Region
#Region "Report List"
    ''' <summary>
    ''' Clears the department, log book category and status lists of the list report tab. The
    ''' machine lists are refilled through the department handler instead.
    ''' </summary>
    Private Sub empty_report_list()
        cmbReport_list_department.Items.Clear()
        cmbReport_list_log_bok_category_from.Items.Clear()
        cmbReport_list_log_bok_category_to.Items.Clear()
        cmbReport_list_status1.Items.Clear()
        cmbReport_list_status2.Items.Clear()
        cmbReport_list_status3.Items.Clear()
    End Sub

    ''' <summary>
    ''' Fills the list report tab. Choosing the stored department can trigger the department
    ''' handler, which loads the machine pair. Categories default to the full first-to-last span,
    ''' and both dates to today.
    ''' </summary>
    Private Sub load_report_list()
        Dim intRowCount As Integer

        get_department_list(1, cmbReport_list_department)
        choose_value_in_combobox(cmbReport_list_department, strLog_book_department)
        load_category(cmbReport_list_log_bok_category_from)
        load_category(cmbReport_list_log_bok_category_to)
        ' The same status rows are loaded into all three status lists, so each list offers
        ' identical choices.
        load_log_bok_list_report(cmbReport_list_status1, cmbReport_list_status2, cmbReport_list_status3)
        ' Index 0 on an empty category list throws, and this routine has no Try, so load_category
        ' must have returned items.
        cmbReport_list_log_bok_category_from.SelectedIndex = 0
        intRowCount = cmbReport_list_log_bok_category_from.Items.Count() - 1
        cmbReport_list_log_bok_category_to.SelectedIndex = intRowCount
        dtpReport_list_log_bok_date_from.Text = Now()
        dtpReport_list_log_bok_date_to.Text = Now()
    End Sub

    ''' <summary>
    ''' Fills three ComboBoxes with log book statuses as "code : translated text". The text comes
    ''' from tlFensavo.Tl using the number stored in the description column.
    ''' </summary>
    Private Sub load_log_bok_list_report(ByVal chosen_combobox1 As System.Windows.Forms.ComboBox, ByVal chosen_combobox2 As System.Windows.Forms.ComboBox, ByVal chosen_combobox3 As System.Windows.Forms.ComboBox)
        Dim intRow As Integer
        Dim intDescription As Integer
        Dim data_set As DataSet
        intRow = 0
        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            data_set = objws.fensavo_get_log_book_status(StrCompany_id, StrCompany_key)
            If Not IsNothing(data_set) Then
                chosen_combobox1.Items.Clear()
                chosen_combobox2.Items.Clear()
                chosen_combobox3.Items.Clear()
                For Each row As DataRow In data_set.Tables("object_log_book_status").Rows
                    ' The status description column holds a text id that is converted to Integer
                    ' and looked up with tlFensavo.Tl. A non-numeric value throws at this point,
                    ' leaving the three lists filled only up to the failing row.
                    intDescription = data_set.Tables("object_log_book_status").Rows(intRow).Item("description")
                    chosen_combobox1.Items.Add(data_set.Tables("object_log_book_status").Rows(intRow).Item("code") & " : " & tlFensavo.Tl(intDescription))
                    chosen_combobox2.Items.Add(data_set.Tables("object_log_book_status").Rows(intRow).Item("code") & " : " & tlFensavo.Tl(intDescription))
                    chosen_combobox3.Items.Add(data_set.Tables("object_log_book_status").Rows(intRow).Item("code") & " : " & tlFensavo.Tl(intDescription))
                    intRow = intRow + 1
                Next
            End If
        Catch ex As Exception
            logg("error load_log_bok_status_report(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the list report filters and builds a chart title and subtitle, then sets lblMessage
    ''' from the result text. The date strings are converted to DateTime on assignment, so invalid
    ''' picker text throws and is only logged.
    ''' </summary>
    Private Sub btnReport_list_Click(sender As Object, e As EventArgs) Handles btnReport_list.Click
        Dim strDepartment As String
        Dim strMachine_from As String
        Dim strMachine_to As String
        Dim dtDate_from As DateTime
        Dim dtDate_to As DateTime
        Dim strCategoryFrom As String
        Dim strCategoryTo As String
        Dim strStatus1 As String
        Dim strStatus2 As String
        Dim strStatus3 As String
        Dim strChartTitle As String
        Dim strChartSubTitle As String
        Dim strLog_bookCreateResult As String = ""

        Try
            ' Text 470 is shown first and replaced at the end of the routine. If an exception
            ' occurs, it stays on screen.
            lblMessage.Text = tlFensavo.Tl(470)
            dtDate_from = CStr(dtpReport_list_log_bok_date_from.Text & " 00:00:00")
            dtDate_to = CStr(dtpReport_list_log_bok_date_to.Text & " 23:59:59")
            ' Department, category and status are taken as the full shown text ("code :
            ' description"). The machine range is taken through get_value_in_combobox.
            strDepartment = cmbReport_list_department.Text
            strCategoryFrom = cmbReport_list_log_bok_category_from.Text
            strCategoryTo = cmbReport_list_log_bok_category_to.Text
            strStatus1 = cmbReport_list_status1.Text
            strStatus2 = cmbReport_list_status2.Text
            strStatus3 = cmbReport_list_status3.Text


            get_value_in_combobox(cmbReport_list_department)
            strMachine_from = get_value_in_combobox(cmbReport_list_log_bok_machine_from)
            strMachine_to = get_value_in_combobox(cmbReport_list_log_bok_machine_to)
            get_value_in_combobox(cmbReport_list_log_bok_category_from)
            get_value_in_combobox(cmbReport_list_log_bok_category_to)
            get_value_in_combobox(cmbReport_list_status1)
            get_value_in_combobox(cmbReport_list_status2)
            get_value_in_combobox(cmbReport_list_status3)
            strChartTitle = tlFensavo.Tl(771)
            ' Status 1 is always included in the subtitle. Statuses 2 and 3 are appended only when
            ' their lists show text.
            strChartSubTitle = tlFensavo.Tl(2) & ": " & strDepartment & ", " & tlFensavo.Tl(1) & " " & strMachine_from & " - " & strMachine_to & ", " & tlFensavo.Tl(692) & " " & tlFensavo.Tl(332) & ": " & strCategoryFrom & " - " & strCategoryTo & ", " & tlFensavo.Tl(32) & ": " & strStatus1
            If strStatus2 <> "" Then
                strChartSubTitle = strChartSubTitle & ", " & tlFensavo.Tl(32) & ": " & strStatus2
            End If
            If strStatus3 <> "" Then
                strChartSubTitle = strChartSubTitle & ", " & tlFensavo.Tl(32) & ": " & strStatus3
            End If
            ' A result of "OK" in any letter case clears StrMessage. Any other result is copied
            ' into it and later shown in lblMessage.
            If UCase(strLog_bookCreateResult) <> "OK" Then
                StrMessage = strLog_bookCreateResult
            Else
                StrMessage = ""
            End If
            ' With no message, the label is cleared when BolNetwork is set and shows text 469
            ' otherwise. A non-empty message always wins.
            If BolNetwork And StrMessage = "" Then
                lblMessage.Text = ""
            ElseIf StrMessage <> "" Then
                lblMessage.Text = StrMessage
            Else
                lblMessage.Text = tlFensavo.Tl(469)
            End If
        Catch ex As Exception
            logg("error btnReport_list_Click(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the location tab: refill the machine pair for the department, select the
    ''' first machine, and select the last (or none when the list is empty).
    ''' </summary>
    Private Sub cmbReport_list_department_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbReport_list_department.SelectedIndexChanged
        Dim strDepartment As String
        Dim intNumberOfRows As Integer

        strDepartment = get_value_in_combobox(cmbReport_list_department)
        get_machine_list_dep(cmbReport_list_log_bok_machine_from, cmbReport_list_log_bok_machine_to, strDepartment)
        If cmbReport_list_log_bok_machine_from.Items.Count() > 0 Then
            cmbReport_list_log_bok_machine_from.SelectedIndex = 0
        End If
        intNumberOfRows = cmbReport_list_log_bok_machine_from.Items.Count() - 1
        cmbReport_list_log_bok_machine_to.SelectedIndex = intNumberOfRows
    End Sub

    ''' <summary>
    ''' Fills one ComboBox with "code : description" rows from the "object_color" table. A Nothing
    ''' result keeps the old items, and errors are logged.
    ''' </summary>
    Private Sub load_color(ByVal combo_box As ComboBox)
        Dim intRow As Integer
        Dim data_set As DataSet
        intRow = 0
        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            data_set = objws.fensavo_get_color_list(StrCompany_id, StrCompany_key)
            If Not IsNothing(data_set) Then
                combo_box.Items.Clear()
                For Each row As DataRow In data_set.Tables("object_color").Rows
                    combo_box.Items.Add(data_set.Tables("object_color").Rows(intRow).Item("code") & " : " & data_set.Tables("object_color").Rows(intRow).Item("description"))
                    intRow = intRow + 1
                Next
            End If
        Catch ex As Exception
            logg("error load_color(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as load_color, using the "object_order_types" table.
    ''' </summary>
    Private Sub load_order_type(ByVal combo_box As ComboBox)
        Dim intRow As Integer
        Dim data_set As DataSet
        intRow = 0
        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            data_set = objws.fensavo_get_order_types_list(StrCompany_id, StrCompany_key)
            If Not IsNothing(data_set) Then
                combo_box.Items.Clear()
                For Each row As DataRow In data_set.Tables("object_order_types").Rows
                    combo_box.Items.Add(data_set.Tables("object_order_types").Rows(intRow).Item("code") & " : " & data_set.Tables("object_order_types").Rows(intRow).Item("description"))
                    intRow = intRow + 1
                Next
            End If
        Catch ex As Exception
            logg("error load_order_type(), " & ex.Message)
        End Try
    End Sub
#End Region
    ''' <summary>
    ''' For log book lists 4 and 7 only, the value chosen in filter 1 is selected by value in filter
    ''' 4, keeping the two lists in step.
    ''' </summary>
    Private Sub cmbLog_book_filter1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbLog_book_filter1.SelectedIndexChanged
        Dim strTool_category_code As String

        Select Case intChoosen_log_book_list

            Case 4, 7
                strTool_category_code = get_value_in_combobox(cmbLog_book_filter1)
                choose_value_in_combobox(cmbLog_book_filter4, strTool_category_code)

        End Select

    End Sub
    ''' <summary>
    ''' Returns the last entry in the leading run of arrCategory_code values that start with "1".
    ''' For {"10","11","20","12"} the result is "11". It returns "" when the array is Nothing or its
    ''' first code does not start with "1". The ComboBox argument is not read.
    ''' </summary>
    Private Function last_robot(cmbLog_book_filter4 As ComboBox) As String
        Dim strReturn As String = ""
        Dim intRow As Integer = 0
        If Not arrCategory_code Is Nothing Then
            ' The loop stops at the first code whose first character is not "1", so codes starting
            ' with "1" that come later are ignored.
            For intRow = 0 To UBound(arrCategory_code)
                If Microsoft.VisualBasic.Left(arrCategory_code(intRow), 1) <> "1" Then
                    Exit For
                End If
                strReturn = arrCategory_code(intRow)
            Next
        End If
        last_robot = strReturn
    End Function
    ''' <summary>
    ''' For log book list 7 only, the value chosen in filter 2 is selected by value in filter 5.
    ''' </summary>
    Private Sub cmbLog_book_filter2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbLog_book_filter2.SelectedIndexChanged
        Dim strTool_code As String

        Select Case intChoosen_log_book_list
            Case 7
                strTool_code = get_value_in_combobox(cmbLog_book_filter2)
                choose_value_in_combobox(cmbLog_book_filter5, strTool_code)
        End Select
    End Sub

    ''' <summary>
    ''' Refills the tool list for the chosen department. When the text equals translated text 580,
    ''' that text is passed through unchanged instead of a parsed code.
    ''' </summary>
    Private Sub cmbNew_department_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbNew_department.SelectedIndexChanged
        Dim strDepartment_code As String
        Dim str_department As String

        str_department = cmbNew_department.Text
        If str_department = tlFensavo.Tl(580) Then
            strDepartment_code = str_department

        Else
            strDepartment_code = get_value_in_combobox(cmbNew_department)
        End If
        fill_tool_combobox(cmbNew_tool, False, strDepartment_code)
    End Sub

    ''' <summary>
    ''' For log book list 7, a department change refills both tool filters. Filter 2 selects its
    ''' first tool and filter 5 its last, so the tool range spans every tool of the department.
    ''' </summary>
    Private Sub cmbLog_book_filter3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbLog_book_filter3.SelectedIndexChanged
        Dim strDepartment As String
        Dim str_department As String
        Dim intRow_count As Integer

        Select Case intChoosen_log_book_list
            Case 7

                str_department = cmbLog_book_filter3.Text
                ' Translated text 570 is passed as the department value as it stands, so
                ' fill_tool_combobox receives that text rather than a code.
                If str_department = tlFensavo.Tl(570) Then
                    strDepartment = str_department

                Else
                    strDepartment = get_value_in_combobox(cmbLog_book_filter3)
                End If
                fill_tool_combobox(cmbLog_book_filter2, False, strDepartment)
                If cmbLog_book_filter2.Items.Count() > 0 Then
                    cmbLog_book_filter2.SelectedIndex = 0
                End If

                ' On an empty list Count - 1 is -1, which clears the selection without throwing.
                fill_tool_combobox(cmbLog_book_filter5, False, strDepartment)
                intRow_count = cmbLog_book_filter5.Items.Count - 1
                cmbLog_book_filter5.SelectedIndex = intRow_count
        End Select
    End Sub
    ''' <summary>
    ''' Shows translated text 6236 in an error message box with a fixed caption.
    ''' </summary>
    Private Sub btnLog_book_print_list_Click(sender As Object, e As EventArgs) Handles btnLog_book_print_list.Click
        MessageBox.Show(tlFensavo.Tl(6236), "Fensavo", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub


    ''' <summary>
    ''' Handles button events raised by rfReportFactory. Only a button named "btnShow_report" is
    ''' acted on, by showing the selected report with Nothing as sender and arguments.
    ''' </summary>
    Private Sub reportButtonClicked(sender As Object, e As EventArgs) Handles rfReportFactory.buttonClickedEvent
        Try
            ' A sender that is not a SimpleButton makes the cast throw InvalidCastException, which
            ' is logged by the Catch below.
            Dim strName As String = CType(sender, SimpleButton).Name
            Select Case strName
                Case "btnShow_report"
                    rfReportFactory.ucReportSelectionViewerShowReportClicked(Nothing, Nothing)

            End Select

        Catch ex As Exception
            logg("Exception in frmLog_book - reportButtonClicked, " & ex.Message)
        End Try
    End Sub
#End Region

End Class
