''' <summary>
''' A report-selection control with two buttons whose captions come from tlFensavo.Tl at
''' construction. Each click is passed on unchanged as the ShowReport or OpenSettings event, so the
''' hosting form decides what happens. ShowSettingsButton only shows or hides the settings button.
''' </summary>
Public Class ucReport_selection_viewer

    Event ShowReport(ByVal sender As Object, ByVal e As System.EventArgs)
    Event OpenSettings(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Sub New()
        InitializeComponent()

        btnShow_report.Text = tlFensavo.Tl(477)
        btnSettings.Text = tlFensavo.Tl(45)
    End Sub

    Public WriteOnly Property ShowSettingsButton As Boolean
        Set(value As Boolean)
            btnSettings.Visible = value
        End Set
    End Property

    Private Sub btnShow_report_Click(sender As Object, e As EventArgs) Handles btnShow_report.Click
        RaiseEvent ShowReport(sender, e)
    End Sub

    Private Sub btnSettings_Click(sender As Object, e As EventArgs) Handles btnSettings.Click
        RaiseEvent OpenSettings(sender, e)
    End Sub
End Class
