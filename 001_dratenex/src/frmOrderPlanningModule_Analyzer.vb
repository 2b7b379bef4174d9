''' <summary>
''' Shows the live status of one OrderPlanningModule: a timer started in the constructor polls the
''' module on each tick and copies its name, ToString text, Busy flag (green or red) and latest tick
''' time into labels.
''' </summary>
Public Class frmOrderPlanningModule_Analyzer
  Sub New(ByRef orderPlanningModule As OrderPlanningModule)
    InitializeComponent()
    Me.mOrderPlanningModule = orderPlanningModule
    tmrRefresh.Start()
  End Sub

  Private mOrderPlanningModule As OrderPlanningModule


  Private Sub tmrRefresh_Tick(sender As Object, e As EventArgs) Handles tmrRefresh.Tick
    Try
      If mOrderPlanningModule IsNot Nothing Then
        lblName.Text = mOrderPlanningModule.Name
        lblLogg_file.Text = mOrderPlanningModule.ToString
        If mOrderPlanningModule.Busy Then
          lblBusy.BackColor = Color.Green
        Else
          lblBusy.BackColor = Color.Red
        End If
        ' When LatestTick equals Nothing, the label keeps whatever text it already shows.
        If mOrderPlanningModule.LatestTick <> Nothing Then
          lblLatest_tick.Text = mOrderPlanningModule.LatestTick.ToString("yyyy-MM-dd HH:mm:ss")
        End If
      End If
    Catch ex As Exception

    End Try
  End Sub
End Class
