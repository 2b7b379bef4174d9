' Handles the day view's buttons that change the chosen ten-minute slots of a machine's day. The
' slots can be marked as run, marked as stop with a reason, or have overtime created or removed.
' Each action calls one web service method once per chosen slot, with a different mode number (1
' to 4) and status letter. Selection lives in the Choosen flags of AlMy_day, set by the hour
' labels, which toggle six slots at a time together with their checkboxes in AlMy_day_control.
' Choosing a stop reason crosses tabs: the stop button opens the group tab or the reason tab, the
' group choice fills the reason list and its code array, and the save button maps the picked row
' to a code. Every writing action ends by emptying and reloading the view, whether it succeeds or
' fails.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports OpcLabs.EasyOpc.DataAccess
Imports OpcLabs.EasyOpc.DataAccess.Generic
Imports System.Drawing.Printing
Imports System.Web.Services.Protocols
Imports System.Type
Imports System.Security.Cryptography
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Partial Public Class frmMy_day
    Inherits System.Windows.Forms.Form

    Private Sub btnChange_to_run_time_Click(sender As Object, e As EventArgs) Handles btnChange_to_run_time.Click
        Try
            ' When BolProxy is set, objws is replaced with the proxy from webservicelocal_proxy
            ' before the loop, so every call in it goes through that object.
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If

            Dim i As Integer
            Dim strdatetime_stop As String
            Dim strdatetime_run As String
            Dim strstop_reason_description As String
            Dim strstatus As String

            For i = 0 To AlMy_day.Count - 1
                If AlMy_day(i).Choosen = True Then
                    ' Run time is the slot's start with seconds 00, e.g. Trans_hour 14 and
                    ' From_minute 20 give the date plus " 14:20:00"; Left(Trans_date, 10) keeps
                    ' only the first ten characters, the date part.
                    strdatetime_run = Strings.Left(AlMy_day(i).Trans_date, 10) & " " & AlMy_day(i).Trans_hour & ":" & AlMy_day(i).From_minute & ":00" 'OBS tillägg av 00 sekunder
                    ' Stop time closes the ten-minute slot with the first character of From_minute
                    ' plus "9:59", so From_minute 20 gives 14:29:59; this needs that first
                    ' character to be the tens digit of the minute.
                    strdatetime_stop = Strings.Left(AlMy_day(i).Trans_date, 10) & " " & AlMy_day(i).Trans_hour & ":" & Strings.Left(AlMy_day(i).From_minute, 1) & "9:59" 'OBS tillägg av 9 minuter och 59 sekunder

                    strstatus = "R" 'status = run
                    ' One call is sent per chosen slot. If a call throws, the slots before it are
                    ' already sent, the rest are not, and the grid is reloaded in the error handler.
                    objws.fensavo_update_transaction_status_3_0_S(StrCompany_id, StrCompany_key, 1, strMachine_id, strdatetime_run, strdatetime_stop, "", strstatus, strMachine_id)
                End If


            Next

            ' empty_my_day runs before load_my_day, in the same order as in every handler here, so
            ' the view is cleared before it is rebuilt and the old selection is dropped.
            empty_my_day()
            load_my_day()


        Catch ex As Exception
            ' Slots already sent before the failure keep their new status; the message only tells
            ' the user that not all chosen times could be changed.
            logg("Error btnChange_to_run_time_Click, " & ex.Message)
            MsgBox("Alla valda tider kunde inte ändras!", MsgBoxStyle.Exclamation, "Min dag")
            empty_my_day()
            load_my_day()
        End Try
    End Sub

    Private Sub btnChange_to_stop_time_Click(sender As Object, e As EventArgs) Handles btnChange_to_stop_time.Click
        Try
            ' The reason is cleared so a code left from an earlier save is not reused;
            ' btnStop_reasonsave_Click sets it again from the list.
            strStop_reason = ""
            ' In group mode the user first picks a group, whose choose button fills the reason
            ' list; otherwise the reason tab opens with its list as it already stands.
            If bolStopreason_by_group = True Then
                tabMy_day.SelectTab(tabpStop_reason_group)
            Else
                tabMy_day.SelectTab(tabpStopreason)
            End If

        Catch ex As Exception
            logg("Error btnChange_to_stop_time_Click, " & ex.Message)
        End Try
    End Sub
    Private Sub btnStop_reasonsave_Click(sender As Object, e As EventArgs) Handles btnStop_reasonsave.Click
        Try
            Dim i As Integer
            Dim strdatetime_stop As String
            Dim strdatetime_run As String
            Dim strstop_reason_description As String
            Dim strstatus As String

            ' With no reason selected no call is made, but the view is still reloaded and the main
            ' tab shown again.
            If lstStop_reason.SelectedIndex > -1 Then
                If bolStopreason_by_group = True Then
                    ' In group mode the list holds only that group's reasons, so its index is
                    ' looked up in gen_stop_code_group, which btnStop_reason_group_choose_Click
                    ' fills in list order; otherwise the index is used directly on the full
                    ' gen_stop_code array.
                    strStop_reason = frmetouch.gen_stop_code_group(lstStop_reason.SelectedIndex)
                Else
                    strStop_reason = frmetouch.gen_stop_code(lstStop_reason.SelectedIndex)
                End If


                If BolProxy = True Then
                    objws = webservicelocal_proxy()
                End If

                For i = 0 To AlMy_day.Count - 1
                    If AlMy_day(i).Choosen = True Then
                        strdatetime_run = Strings.Left(AlMy_day(i).Trans_date, 10) & " " & AlMy_day(i).Trans_hour & ":" & AlMy_day(i).From_minute & ":00" 'OBS tillägg av 00 sekunder
                        strdatetime_stop = Strings.Left(AlMy_day(i).Trans_date, 10) & " " & AlMy_day(i).Trans_hour & ":" & Strings.Left(AlMy_day(i).From_minute, 1) & "9:59" 'OBS tillägg av 9 minuter och 59 sekunder
                        strstatus = "S" 'status = stop
                        ' Mode 2 with status S is the only call in this file that passes a stop
                        ' reason; the other handlers send an empty string.
                        objws.fensavo_update_transaction_status_3_0_S(StrCompany_id, StrCompany_key, 2, strMachine_id, strdatetime_run, strdatetime_stop, strStop_reason, strstatus, strMachine_id)
                    End If


                Next
            End If
            empty_my_day()
            load_my_day()

            ' Returning to the main tab happens only on success; the Catch reloads but leaves the
            ' reason tab open.
            tabMy_day.SelectTab(tabpMy_day)
        Catch ex As Exception
            logg("Error btnStop_reasonsave_Click, " & ex.Message)
            MsgBox("Alla valda tider kunde inte ändras!", MsgBoxStyle.Exclamation, "Min dag")
            empty_my_day()
            load_my_day()
        End Try
    End Sub
    ''' <summary>
    ''' Each of the nine hour labels toggles the six ten-minute slots of one hour. The AlMy_day
    ''' index comes from the label's text, while the checkbox block in AlMy_day_control is fixed per
    ''' label: label 1 covers controls 108 to 113, label 2 covers 114 to 119, and so on up to label
    ''' 9 with 156 to 161.
    ''' </summary>
    Private Sub lblMy_day_time_Click(sender As Object, e As EventArgs) Handles lblMy_day_time1.Click, lblMy_day_time8.Click, lblMy_day_time7.Click, lblMy_day_time6.Click, lblMy_day_time5.Click, lblMy_day_time4.Click, lblMy_day_time3.Click, lblMy_day_time2.Click, lblMy_day_time9.Click
        Dim i As Integer
        Dim z As Integer
        Dim j As Integer = 0
        Dim bolStatus As Boolean

        Try
            ' Each hour has six slots, so the hour in the label text times 6 gives the first slot;
            ' text "7" gives j = 42 and slots 42 to 47. A non-numeric text makes CInt throw, which
            ' is only logged.
            j = CInt(CStr(sender.text)) * 6 'ökad med sex på grund av tio minuters indikeringar
            Select Case sender.name
                Case lblMy_day_time1.Name
                    ' The first checkbox of the row decides the direction: if it is unchecked all
                    ' six become selected, otherwise all six are cleared, whatever state the other
                    ' five are in.
                    If AlMy_day_control(108).Checked = False Then
                        bolStatus = True
                    Else
                        bolStatus = False
                    End If

                    ' The checkbox and the Choosen flag are set together, so what is shown matches
                    ' what the buttons will send.
                    For z = 108 To 113
                        AlMy_day_control(z).Checked = bolStatus
                        AlMy_day(j).Choosen = bolStatus
                        j = j + 1
                    Next


                Case lblMy_day_time2.Name
                    If AlMy_day_control(114).Checked = False Then
                        bolStatus = True
                    Else
                        bolStatus = False
                    End If

                    For z = 114 To 119
                        AlMy_day_control(z).Checked = bolStatus
                        AlMy_day(j).Choosen = bolStatus
                        j = j + 1
                    Next

                Case lblMy_day_time3.Name
                    If AlMy_day_control(120).Checked = False Then
                        bolStatus = True
                    Else
                        bolStatus = False
                    End If

                    For z = 120 To 125
                        AlMy_day_control(z).Checked = bolStatus
                        AlMy_day(j).Choosen = bolStatus
                        j = j + 1
                    Next

                Case lblMy_day_time4.Name
                    If AlMy_day_control(126).Checked = False Then
                        bolStatus = True
                    Else
                        bolStatus = False
                    End If

                    For z = 126 To 131
                        AlMy_day_control(z).Checked = bolStatus
                        AlMy_day(j).Choosen = bolStatus
                        j = j + 1
                    Next

                Case lblMy_day_time5.Name
                    If AlMy_day_control(132).Checked = False Then
                        bolStatus = True
                    Else
                        bolStatus = False
                    End If

                    For z = 132 To 137
                        AlMy_day_control(z).Checked = bolStatus
                        AlMy_day(j).Choosen = bolStatus
                        j = j + 1
                    Next

                Case lblMy_day_time6.Name
                    If AlMy_day_control(138).Checked = False Then
                        bolStatus = True
                    Else
                        bolStatus = False
                    End If

                    For z = 138 To 143
                        AlMy_day_control(z).Checked = bolStatus
                        AlMy_day(j).Choosen = bolStatus
                        j = j + 1
                    Next

                Case lblMy_day_time7.Name
                    If AlMy_day_control(144).Checked = False Then
                        bolStatus = True
                    Else
                        bolStatus = False
                    End If

                    For z = 144 To 149
                        AlMy_day_control(z).Checked = bolStatus
                        AlMy_day(j).Choosen = bolStatus
                        j = j + 1
                    Next

                Case lblMy_day_time8.Name
                    If AlMy_day_control(150).Checked = False Then
                        bolStatus = True
                    Else
                        bolStatus = False
                    End If

                    For z = 150 To 155
                        AlMy_day_control(z).Checked = bolStatus
                        AlMy_day(j).Choosen = bolStatus
                        j = j + 1
                    Next

                Case lblMy_day_time9.Name
                    If AlMy_day_control(156).Checked = False Then
                        bolStatus = True
                    Else
                        bolStatus = False
                    End If

                    For z = 156 To 161
                        AlMy_day_control(z).Checked = bolStatus
                        AlMy_day(j).Choosen = bolStatus
                        j = j + 1
                    Next
            End Select


        Catch ex As Exception
            logg("Error lblMy_day_Click, " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cancel keeps the current slot selection and returns to the main tab without any call.
    ''' </summary>
    Private Sub btnStop_reason_group_cancel_Click(sender As Object, e As EventArgs) Handles btnStop_reason_group_cancel.Click
        tabMy_day.SelectTab(tabpMy_day)

    End Sub

    Private Sub btnStop_reason_group_choose_Click(sender As Object, e As EventArgs) Handles btnStop_reason_group_choose.Click
        Dim i As Integer
        Dim j As Integer
        Dim gi As Integer = 0
        Dim intSelected As Integer
        Dim strdescription As String

        Dim strgroup_id As String = ""

        Try
            ' The group list's index is used directly on frmetouch.stopreason_group_id, so the
            ' list must be in that array's order.
            intSelected = lstStop_reason_group.SelectedIndex
            If intSelected <> -1 Then
                strgroup_id = frmetouch.stopreason_group_id(intSelected)
            Else
                MsgBox("Välj stopporsaksgrupp!", MsgBoxStyle.Exclamation, "Stopporsak")
            End If
            ' Without a selection the message is shown and the user stays on the group tab.
            If intSelected >= 0 Then

                ' If the reason arrays were never loaded, the list is left unchanged and the tab
                ' does not switch.
                If IsNothing(frmetouch.gen_stop_code) = False Then
                    j = UBound(frmetouch.gen_stop_code)
                    lstStop_reason.Items.Clear()

                    ' gen_stop_group and gen_stop_description are read at the same index i as
                    ' gen_stop_code, so the three are parallel arrays and each needs at least that
                    ' many entries.
                    For i = 0 To j
                        If strgroup_id = frmetouch.gen_stop_group(i) Then
                            lstStop_reason.Items.Add(frmetouch.gen_stop_description(i))
                            ' Matches are packed from index 0 in the group arrays, so list row k
                            ' and gen_stop_code_group(k) refer to the same reason. These arrays
                            ' are not resized here, and an index past their end throws and is only
                            ' logged. Entries past gi left from an earlier group stay in place,
                            ' but no list row points at them.
                            frmetouch.gen_stop_description_group(gi) = frmetouch.gen_stop_description(i)
                            frmetouch.gen_stop_code_group(gi) = frmetouch.gen_stop_code(i)
                            gi = gi + 1
                        End If
                    Next

                    ' Only after the list is rebuilt does the reason tab open, so
                    ' btnStop_reasonsave_Click sees a list matching gen_stop_code_group.
                    tabMy_day.SelectTab(tabpStopreason)
                End If
            End If
        Catch ex As Exception
            logg("Error , btnStopreason_group_choice_Click" & ex.Message)
        End Try
    End Sub

    Private Sub btnStop_reason_cancel_Click(sender As Object, e As EventArgs) Handles btnStop_reason_cancel.Click
        tabMy_day.SelectTab(tabpMy_day)
    End Sub
    ''' <summary>
    ''' bolToday tells which day is shown; each click switches to the other day, updates the heading
    ''' and button text, and reloads the view for the new range.
    ''' </summary>
    Private Sub btnChange_day_Click(sender As Object, e As EventArgs) Handles btnChange_day.Click
        Dim strTemp As Date
        If bolToday Then
            ' The date part is taken from Today, so the current culture's date format does not
            ' matter. Yesterday then spans 00:00:00 to 23:59:59 the day before.
            strTemp = Today '-24 hours
            dteStart_date = DateAdd(DateInterval.Day, -1, strTemp)
            strTemp = Today.Add(New TimeSpan(23, 59, 59)) '-24 hours
            dteStop_date = DateAdd(DateInterval.Day, -1, strTemp)
            lblMy_day_head.Text = "Min dag, " & strMachine_description & " igår"
            btnChange_day.Text = "Byt till idag"
            bolToday = False
        Else
            ' Back on today, start and stop both take the current moment rather than the bounds of
            ' the day.
            dteStart_date = Now
            dteStop_date = Now
            lblMy_day_head.Text = "Min dag, " & strMachine_description & " idag"
            btnChange_day.Text = "Byt till igår"
            bolToday = True
        End If
        ' The reload uses the new dteStart_date and dteStop_date, so the range must be set before
        ' these calls.
        empty_my_day()
        load_my_day()
    End Sub
    ''' <summary>
    ''' Same per-slot loop as btnChange_to_run_time_Click, with mode 3 and status R; the slot bounds
    ''' are built the same way.
    ''' </summary>
    Private Sub btnCreate_overtime_Click(sender As Object, e As EventArgs) Handles btnCreate_overtime.Click
        Try
            Dim i As Integer
            Dim strdatetime_stop As String
            Dim strdatetime_run As String
            Dim strstop_reason_description As String
            Dim strstatus As String

            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If

            For i = 0 To AlMy_day.Count - 1
                If AlMy_day(i).Choosen = True Then
                    strdatetime_run = Strings.Left(AlMy_day(i).Trans_date, 10) & " " & AlMy_day(i).Trans_hour & ":" & AlMy_day(i).From_minute & ":00" 'OBS tillägg av 00 sekunder
                    strdatetime_stop = Strings.Left(AlMy_day(i).Trans_date, 10) & " " & AlMy_day(i).Trans_hour & ":" & Strings.Left(AlMy_day(i).From_minute, 1) & "9:59" 'OBS tillägg av 9 minuter och 59 sekunder

                    strstatus = "R" 'status = run
                    objws.fensavo_update_transaction_status_3_0_S(StrCompany_id, StrCompany_key, 3, strMachine_id, strdatetime_run, strdatetime_stop, "", strstatus, strMachine_id)
                End If


            Next

            empty_my_day()
            load_my_day()


        Catch ex As Exception
            logg("Error btnCreate_overtime_Click, " & ex.Message)
            MsgBox("Alla valda tider kunde inte ändras!", MsgBoxStyle.Exclamation, "Min dag")
            empty_my_day()
            load_my_day()
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors btnCreate_overtime_Click with mode 4 and status S, still without a stop reason.
    ''' </summary>
    Private Sub btnDelete_overtime_Click(sender As Object, e As EventArgs) Handles btnDelete_overtime.Click
        Try
            Dim i As Integer
            Dim strdatetime_stop As String
            Dim strdatetime_run As String
            Dim strstop_reason_description As String
            Dim strstatus As String

            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If

            For i = 0 To AlMy_day.Count - 1
                If AlMy_day(i).Choosen = True Then
                    strdatetime_run = Strings.Left(AlMy_day(i).Trans_date, 10) & " " & AlMy_day(i).Trans_hour & ":" & AlMy_day(i).From_minute & ":00" 'OBS tillägg av 00 sekunder
                    strdatetime_stop = Strings.Left(AlMy_day(i).Trans_date, 10) & " " & AlMy_day(i).Trans_hour & ":" & Strings.Left(AlMy_day(i).From_minute, 1) & "9:59" 'OBS tillägg av 9 minuter och 59 sekunder

                    strstatus = "S" 'status = stop
                    objws.fensavo_update_transaction_status_3_0_S(StrCompany_id, StrCompany_key, 4, strMachine_id, strdatetime_run, strdatetime_stop, "", strstatus, strMachine_id)
                End If


            Next

            empty_my_day()
            load_my_day()


        Catch ex As Exception
            logg("Error btnDelete_overtime_Click, " & ex.Message)
            MsgBox("Alla valda tider kunde inte ändras!", MsgBoxStyle.Exclamation, "Min dag")
            empty_my_day()
            load_my_day()
        End Try
    End Sub


End Class
