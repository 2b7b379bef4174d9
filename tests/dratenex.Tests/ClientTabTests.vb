' frmClient's tab buttons (frmClient.tabs.vb), through the form's own handlers: each event is
' raised on the form's control (its protected On<Event>), so the Handles clauses carry it to the
' form. The form is created, not shown, in a working folder with the pictures it loads as it is
' created; its lists and controls are Private/Friend members, reached by reflection.
Imports System.IO

<Collection("Working folder")>
Public Class ClientTabTests
    Implements IDisposable

    Private ReadOnly workFolder As String = Path.Combine(Path.GetTempPath(), "client_tabs_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly client As Global.dratenex.frmClient
    Private ReadOnly pictures() As String

    Public Sub New()
        ' The shipped pictures, by both names (StandInBackend.CopyShippedPictures).
        pictures = CopyShippedPictures(workFolder)
        Directory.SetCurrentDirectory(workFolder)
        client = New Global.dratenex.frmClient()
    End Sub

    <Fact>
    Public Sub Hovering_an_overview_row_shows_a_labels_whole_text_and_the_cycle_lights_planned_cycle_time()
        Dim tr As New Global.dratenex.Transaction()
        tr.Machine_id = "M1"
        tr.Plan_cycle_time = 42.5
        DirectCast(Member(client, "AlOverview"), ArrayList).Add(tr)
        Dim lblStop_reason As Control = DirectCast(Member(client, "lblOverview_dep_stop_reason2"), Control)
        lblStop_reason.Text = "Tool change, waiting for the setter"

        Raise(lblStop_reason, "MouseHover")
        Dim ttpGeneral As ToolTip = DirectCast(Member(client, "ttpOverview_general"), ToolTip)
        Assert.Equal("Tool change, waiting for the setter", ttpGeneral.GetToolTip(lblStop_reason))

        Dim imgC_time As Control = DirectCast(Member(client, "imgOverview_dep_c_time1"), Control)
        Raise(imgC_time, "MouseHover")
        Assert.Equal(CStr(42.5), ttpGeneral.GetToolTip(imgC_time))
    End Sub

    <Fact>
    Public Sub Previous_and_next_hour_step_through_the_hour_list_to_its_ends_and_choose_the_hour()
        Dim cmbHour As ComboBox = DirectCast(Member(client, "cmbTransactions_hour"), ComboBox)
        cmbHour.Items.AddRange(New Object() {"07", "08", "09"})
        cmbHour.SelectedIndex = 1
        Dim btnNext As Control = DirectCast(Member(client, "btnTransaction_next_hour"), Control)
        Dim btnPrevious As Control = DirectCast(Member(client, "btnTransaction_previous_hour"), Control)

        Raise(btnNext, "Click")
        Assert.Equal("09", client.usClient.Chosen_trans_hour)
        Raise(btnNext, "Click")
        Assert.Equal("09", cmbHour.Text)
        Raise(btnPrevious, "Click")
        Raise(btnPrevious, "Click")
        Raise(btnPrevious, "Click")
        Assert.Equal("07", cmbHour.Text)
        Assert.Equal("07", client.usClient.Chosen_trans_hour)
    End Sub

    <Fact>
    Public Sub Focusing_a_row_of_the_overview_table_chooses_its_machine()
        Dim dtOverview As New System.Data.DataTable()
        dtOverview.Columns.Add("machine_id")
        dtOverview.Columns.Add("object_description")
        dtOverview.Rows.Add("M1", "Press 1")
        dtOverview.Rows.Add("M2", "Press 2")
        Dim ttOverview_table As Object = Member(client, "ttOverview_table")
        ttOverview_table.data_source = dtOverview

        Dim gvGrid_view As Object = Member(ttOverview_table, "gvGrid_view")
        gvGrid_view.FocusedRowHandle = 1
        Assert.Equal("M2", client.usClient.Chosen_machine_id)
        Assert.Equal("Press 2", client.usClient.Chosen_machine_description)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The form is not disposed: its Disposed handler ends the application.
        For Each strImage As String In pictures
            File.Delete(strImage)
        Next
        EndTest(Nothing, oldFolder, workFolder)
    End Sub

End Class
