' For each data row, shows the report's sub-band only when that row's note column holds text.
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI

Public Class fensavo_report_stop_list_2

    Private Sub fensavo_report_stop_list_2_DataSourceRowChanged(sender As Object, e As DataSourceRowEventArgs) Handles Me.DataSourceRowChanged

        ' Every branch sets the visibility, so the setting from a previous row never carries over.
        If Not IsDBNull(GetCurrentColumnValue("note")) Then
            Dim note As String = GetCurrentColumnValue("note")
            If GetCurrentColumnValue("note") <> "" Then
                SubBand1.Visible = True
            Else
                SubBand1.Visible = False
            End If
        Else
            SubBand1.Visible = False
        End If
    End Sub
End Class
