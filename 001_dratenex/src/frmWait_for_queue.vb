Public Class frmWait_for_queue

    Dim sqQueue As SingleQueue(Of Webservice_Write)
    Dim intMax_wait_time As Integer = -1
    Dim intTime_left As Integer = -1
    Dim strMessage As String


    Public Sub New(ByRef sqQueue As SingleQueue(Of Webservice_Write), strMessage As String,
                   Optional intMax_wait_time As Integer = -1)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.sqQueue = sqQueue
        ' -1 means no time limit; otherwise it is a number of seconds, since the close timer ticks
        ' once per second.
        Me.intMax_wait_time = intMax_wait_time
        intTime_left = intMax_wait_time

        Me.strMessage = strMessage
        ' Maximum is set before Value because a Value above Maximum throws; with an empty queue
        ' both are 0.
        pbQueue_size.Maximum = sqQueue.Count               'set the progeressbar to being complete
        pbQueue_size.Value = sqQueue.Count
        pbQueue_size.Minimum = 0
    End Sub
    Private Sub frmWait_for_queue_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CenterForm(Me, Owner)
        lblMessage.Text = strMessage
        Me.Text = "Waiting..." + IIf(intMax_wait_time <> -1, intTime_left.ToString, "")
        tmrRefresh_pb.Enabled = True
        tmrWait_before_close.Enabled = True
    End Sub
    Private Sub tmrRefresh_pb_Tick(sender As Object, e As EventArgs) Handles tmrRefresh_pb.Tick
        ' Raise Maximum first when the queue has grown, so setting Value never exceeds it.
        If sqQueue.Count > pbQueue_size.Maximum Then
            pbQueue_size.Maximum = sqQueue.Count
        End If
        pbQueue_size.Value = sqQueue.Count
        If sqQueue.Count = 0 Then            ''is the queue empty, yes then close the window
            Me.Close()
        End If
    End Sub

    Private Sub tmrWait_before_close_Tick(sender As Object, e As EventArgs) Handles tmrWait_before_close.Tick
        If intMax_wait_time <> -1 Then
            intTime_left -= 1
            ' On timeout the pending writes are discarded. Example: a limit of 30 shows 29 down to
            ' 1 in the title, then clears at zero.
            If intTime_left <= 0 Then                 ''out of time, clear the queue en close the form
                sqQueue.clear()
                Me.Close()
            Else
                Me.Text = "Waiting..." + intTime_left.ToString
            End If
        End If
    End Sub
    ''center any form, can have a parent form, if none given the center the origonal form
    Public Shared Sub CenterForm(ByVal frm As Form, Optional ByVal parent As Form = Nothing)
        Dim area As Rectangle
        If parent IsNot Nothing Then
            area = parent.RectangleToScreen(parent.ClientRectangle)
        Else
            area = Screen.FromPoint(frm.Location).WorkingArea
        End If
        ' Integer division; a 509 wide form in a 1920 wide area at Left 0 gets x = 705.
        Dim x = area.Left + (area.Width - frm.Width) \ 2
        Dim y = area.Top + (area.Height - frm.Height) \ 2
        frm.Location = New Point(x, y)
    End Sub

End Class
