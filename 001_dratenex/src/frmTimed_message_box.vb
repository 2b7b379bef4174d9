''' <summary>
''' Displays a message that closes itself: the constructor sets title, text and timer interval in
''' milliseconds (default 1000), and the timer, started on load, closes the form on its first tick.
''' </summary>
Public Class frmTimed_message_box
    Sub New(message As String, Optional title As String = "", Optional duration As Integer = 1000)
        InitializeComponent()
        Text = title
        lblMessage.Text = message

        tmrDuration.Interval = duration
    End Sub
    Private Sub tmrDuration_Tick(sender As Object, e As EventArgs) Handles tmrDuration.Tick
        Try

            Close()
        Catch ex As Exception
            logg("Exception in frmTimed_message_box - tmrDuration_Tick, message: " & ex.Message)
        End Try
    End Sub

    Private Sub frmTimed_message_box_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tmrDuration.Enabled = True
    End Sub
End Class
