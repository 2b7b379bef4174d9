''' <summary>
''' Test form that, on load, builds one ucGraphical_history_by_machine for a fixed machine list,
''' date range and non-vertical layout, then adds it to fill the whole form.
''' </summary>
Public Class frmUser_control_tester
    Private Sub frmUser_control_tester_Load(sender As Object, e As EventArgs) Handles Me.Load

        'Graphical History
        Dim strList_machine_name As String = "100;110"
        ' The string literals are implicitly converted to Date when assigned.
        Dim dtmFrom_date As Date = "2019-01-01 04:55"
        Dim dtmTo_date As Date = "2019-01-12 09:55"
        Dim verticaly As Boolean = False

        Dim ucList_event As New ucGraphical_history_by_machine(strList_machine_name, dtmFrom_date, dtmTo_date, verticaly)
        ucList_event.Size = New Point(826, 432)
        ucList_event.Location = New Point(0, 0)
        ucList_event.Visible = True
        ucList_event.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Bottom Or AnchorStyles.Right
        ' DockStyle.Fill overrides the size and location set above.
        ucList_event.Dock = DockStyle.Fill
        Me.Controls.Add(ucList_event)

    End Sub

End Class
