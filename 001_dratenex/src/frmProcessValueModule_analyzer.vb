''' <summary>
''' Shows a live view of one ProcessValueModule: the timer, started in the constructor, rereads its
''' name, ToString text, busy flag and latest tick on each tick and writes them to the labels, with
''' green meaning busy.
''' </summary>
Public Class frmProcessValueModule_analyzer
    Dim processValueModule As ProcessValueModule
    Sub New(ByRef processValueModule As ProcessValueModule)
        InitializeComponent()

        Me.processValueModule = processValueModule
        tmrRefresh.Start()

    End Sub

    Private Sub tmrRefresh_Tick(sender As Object, e As EventArgs) Handles tmrRefresh.Tick
        Try


            If processValueModule IsNot Nothing Then
                ' Update the form
                lblName.Text = processValueModule.Name
                lblLogg_file.Text = processValueModule.ToString

                If processValueModule.Busy Then
                    lblBusy.BackColor = Color.Green
                Else
                    lblBusy.BackColor = Color.Red
                End If

                ' A LatestTick equal to its type's default value leaves the label's earlier text
                ' in place.
                If processValueModule.LatestTick <> Nothing Then
                    lblLatest_tick.Text = processValueModule.LatestTick.ToString("yyyy-MM-dd HH:mm:ss")
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
