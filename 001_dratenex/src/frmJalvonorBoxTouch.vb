''' <summary>
''' The touch-sized message box of JalvonorBoxTouch: the message with a large OK button, coloured by its
''' type. A display time above 0 (milliseconds) closes it by itself.
''' </summary>
Public Class frmJalvonorBoxTouch

    Public Enum Type
        Information
        Warning
        Critical
        Completed
    End Enum

    Public Sub New(ByVal strMessage As String, ByVal strTitle As String, ByVal tyType As Type, ByVal intDisplay_time As Integer)
        InitializeComponent()
        Me.lblMessage.Text = strMessage
        Me.Text = strTitle
        Select Case tyType
            Case Type.Warning
                Me.lblMessage.BackColor = Color.Khaki
            Case Type.Critical
                Me.lblMessage.BackColor = Color.LightCoral
            Case Type.Completed
                Me.lblMessage.BackColor = Color.LightGreen
        End Select
        If intDisplay_time > 0 Then
            Me.tmrClose.Interval = intDisplay_time
            Me.tmrClose.Start()
        End If
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub

    Private Sub tmrClose_Tick(sender As Object, e As EventArgs) Handles tmrClose.Tick
        Me.tmrClose.Stop()
        Me.Close()
    End Sub
End Class
