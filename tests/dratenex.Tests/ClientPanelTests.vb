' frmClient's row lists and tab buttons, through the form's own handlers: each event is raised on
' the control itself (its protected On<Event>), so the Handles clauses are what carries it to the
' form. The lists (AlOverview, AlHist, ...) and the controls are the form's Private/Friend members,
' reached by reflection. The form is created, not shown: nothing loads from a back-end.
Imports System.IO

<Collection("Working folder")>
Public Class ClientPanelTests
    Implements IDisposable

    Private Shared ReadOnly modShared As Type = GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.modShared", True)
    Private ReadOnly workFolder As String = Path.Combine(Path.GetTempPath(), "client_panels_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly client As Global.dratenex.frmClient
    Private ReadOnly pictures() As String

    Public Sub New()
        ' The pictures the form's tables load from the working folder as they are created: the
        ' shipped ones, by both names (StandInBackend.CopyShippedPictures).
        pictures = CopyShippedPictures(workFolder)
        Directory.SetCurrentDirectory(workFolder)
        client = New Global.dratenex.frmClient()
    End Sub

    Private Function Ctl(strName As String) As Control
        Return DirectCast(Member(client, strName), Control)
    End Function

    Private Function List(strName As String) As ArrayList
        Return DirectCast(Member(client, strName), ArrayList)
    End Function

    Private Shared Function Machine_row(strMachine As String) As Global.dratenex.Transaction
        Dim tr As New Global.dratenex.Transaction()
        tr.Machine_id = strMachine
        tr.Machine_description = "Machine " & strMachine
        Return tr
    End Function

    Private Shared Function Day_row(intDay As Integer) As Global.dratenex.Transaction
        Dim tr As New Global.dratenex.Transaction()
        tr.Trans_date_to_string = "2026-12-" & intDay.ToString("00")
        Return tr
    End Function

    <Fact>
    Public Sub A_click_on_any_control_of_an_overview_row_chooses_that_rows_machine()
        Dim alOverview As ArrayList = List("AlOverview")
        For Each strMachine As String In {"M1", "M2", "M3"}
            alOverview.Add(Machine_row(strMachine))
        Next

        Raise(Ctl("lblOverview_dep_machine2"), "Click")
        Assert.Equal("M2", client.usClient.Chosen_machine_id)
        Assert.Equal("Machine M2", client.usClient.Chosen_machine_description)
        Assert.Equal({False, True, False}, alOverview.Cast(Of Global.dratenex.Transaction)().Select(Function(t) t.Choosen).ToArray())

        ' Another control of another row (its status picture) moves the choice to that row.
        Raise(Ctl("imgOverview_dep_status3"), "Click")
        Assert.Equal("M3", client.usClient.Chosen_machine_id)
        Assert.Equal({False, False, True}, alOverview.Cast(Of Global.dratenex.Transaction)().Select(Function(t) t.Choosen).ToArray())

        ' A row below the list's end chooses nothing.
        Raise(Ctl("pnlOverview_dep_eff7"), "Click")
        Assert.Equal("M3", client.usClient.Chosen_machine_id)
    End Sub

    <Fact>
    Public Sub The_scroll_buttons_page_the_history_per_day_and_a_clicked_row_turns_green()
        Dim alHist As ArrayList = List("AlHist")
        For intDay As Integer = 1 To 25
            alHist.Add(Day_row(intDay))
        Next
        ' 25 days, 20 rows: down shows day 2 in row 1; last shows days 6 to 25.
        Raise(Ctl("btnHist_scroll_down"), "Click")
        Assert.Equal("2026-12-02", Ctl("lblHist_per_day_date1").Text)
        Raise(Ctl("btnHist_scroll_last"), "Click")
        Raise(Ctl("btnHist_scroll_down"), "Click")
        Assert.Equal("2026-12-06", Ctl("lblHist_per_day_date1").Text)
        Assert.Equal("2026-12-25", Ctl("lblHist_per_day_date20").Text)

        ' A click on any label of row 2 chooses its day and marks its row.
        Raise(Ctl("lblHist_per_day_mk2"), "Click")
        Assert.Equal("2026-12-07", client.usClient.Chosen_trans_date)
        Assert.Equal(Color.Green, Ctl("pnlHist_per_day2").BackColor)
        Assert.Equal(Color.Silver, Ctl("pnlHist_per_day1").BackColor)

        Raise(Ctl("btnHist_scroll_first"), "Click")
        Raise(Ctl("btnHist_scroll_up"), "Click")
        Assert.Equal("2026-12-01", Ctl("lblHist_per_day_date1").Text)

        ' Held down: the button names its list for the scroll timer until it is let go.
        Raise(Ctl("btnHist_scroll_down"), "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Assert.True(CBool(Member(client, "bolMouse_down_scroll_down")))
        Assert.Equal("Hist", Member(client, "strTab_to_scroll"))
        Raise(Ctl("btnHist_scroll_down"), "MouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Assert.False(CBool(Member(client, "bolMouse_down_scroll_down")))
    End Sub

    <Fact>
    Public Sub The_scroll_buttons_page_the_history_per_hour()
        Dim alHist_hour As ArrayList = List("AlHist_hour")
        For intHour As Integer = 0 To 23
            Dim tr As New Global.dratenex.Transaction()
            tr.Trans_hour = intHour.ToString("00")
            tr.Cycle = intHour * 10
            alHist_hour.Add(tr)
        Next
        Raise(Ctl("btnHist_hour_scroll_down"), "Click")
        Assert.Equal("01", Ctl("lblHist_per_hour_hour1").Text)
        Assert.Equal("10", Ctl("lblHist_per_hour_cycles1").Text)
        Raise(Ctl("btnHist_hour_scroll_last"), "Click")
        Assert.Equal("23", Ctl("lblHist_per_hour_hour20").Text)
    End Sub

    <Fact>
    Public Sub The_scroll_buttons_page_the_transactions_and_a_clicked_row_turns_green()
        Dim alTransactions As ArrayList = List("AlTransactions")
        For intMinute As Integer = 0 To 20
            Dim tr As New Global.dratenex.Transaction()
            tr.Trans_time = New Date(2026, 12, 14, 8, intMinute, 0)
            tr.Stop_reason = "R" & intMinute
            alTransactions.Add(tr)
        Next
        Raise(Ctl("btnTransactions_scroll_down"), "Click")
        Assert.Equal("2026-12-14 08:01:00", Ctl("lblTransactions_time1").Text)
        Assert.Equal("R20", Ctl("lblTransactions_sr20").Text)

        Raise(Ctl("lblTransactions_io0_3"), "Click")
        Assert.Equal(Color.Green, Ctl("pnlTransactions3").BackColor)
        Assert.True(CBool(CallByName(alTransactions(3), "Choosen", CallType.Get)))
    End Sub

    <Fact>
    Public Sub The_proxy_settings_tab_saves_its_fields_and_cancel_puts_the_saved_ones_back()
        DirectCast(Ctl("cbxProxy_settings_on_off"), CheckBox).Checked = True
        Ctl("txtProxy_settings_user").Text = "proxyuser"
        Ctl("txtProxy_settings_password").Text = "secret"
        Ctl("txtProxy_settings_domain").Text = "WORK"
        Ctl("txtProxy_settings_IP_address").Text = "127.0.0.1"
        Ctl("txtProxy_settings_port").Text = "3128"
        DirectCast(Ctl("cbxProxy_settings_expect100continue"), CheckBox).Checked = True
        Raise(Ctl("btnProxy_settings_save"), "Click")

        ' Saved: the settings read back from the proxy file are the tab's.
        modShared.GetField("BolProxy").SetValue(Nothing, False)
        modShared.GetField("StrProxy_user").SetValue(Nothing, "")
        modShared.GetField("IntProxy_port").SetValue(Nothing, 0)
        modShared.GetField("BolExpect100Continue").SetValue(Nothing, False)
        modShared.GetMethod("read_proxy_settings").Invoke(Nothing, Nothing)
        Assert.True(CBool(modShared.GetField("BolProxy").GetValue(Nothing)))
        Assert.Equal("proxyuser", modShared.GetField("StrProxy_user").GetValue(Nothing))
        Assert.Equal("secret", modShared.GetField("StrProxy_password").GetValue(Nothing))
        Assert.Equal("WORK", modShared.GetField("StrProxy_domain").GetValue(Nothing))
        Assert.Equal("127.0.0.1", modShared.GetField("StrProxy_IP_address").GetValue(Nothing))
        Assert.Equal(3128, CInt(modShared.GetField("IntProxy_port").GetValue(Nothing)))
        Assert.True(CBool(modShared.GetField("BolExpect100Continue").GetValue(Nothing)))

        ' Edited, then cancelled: the fields show the saved settings again.
        Ctl("txtProxy_settings_user").Text = "someone else"
        Ctl("txtProxy_settings_port").Text = "8080"
        DirectCast(Ctl("cbxProxy_settings_on_off"), CheckBox).Checked = False
        Raise(Ctl("btnProxy_settings_cancel"), "Click")
        Assert.Equal("proxyuser", Ctl("txtProxy_settings_user").Text)
        Assert.Equal("3128", Ctl("txtProxy_settings_port").Text)
        Assert.True(DirectCast(Ctl("cbxProxy_settings_on_off"), CheckBox).Checked)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The form is not disposed: its Disposed handler ends the application.
        modShared.GetField("BolProxy").SetValue(Nothing, False)
        ' The client names its proxy file with a backslash (workFolder & "\fensavo_proxy_ini.txt").
        File.Delete(workFolder & "\fensavo_proxy_ini.txt")
        For Each strImage As String In pictures
            File.Delete(strImage)
        Next
        EndTest(Nothing, oldFolder, workFolder)
    End Sub

End Class
