''' <summary>
''' The running orders overview: ucMyMachinesOverview with its own layout name and service call
''' (fensavo_get_overview_running_orders).
''' </summary>
Public Class ucRunningOrdersOverview
    Inherits ucMyMachinesOverview

    Sub New()
        Me.Name = "ucRunningOrdersOverview"
    End Sub

    Public Overrides Function Initialize(recordNo As Integer, name As String, days As Integer) As Boolean
        Dim success As Boolean = False
        Try
            objectWs.Timeout = 600000
            OverviewName = name
            ucOverview = New ucOverviewTable(ucOverviewTable.OVERVIEW_STANDARD, "running_orders_overview_" & recordNo.ToString)
            ucOverview.Dock = DockStyle.Fill
            Controls.Add(ucOverview)
            success = True
        Catch ex As Exception
            logg("Exception occured in ucOverview - Initialize, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            success = False
        End Try
        Return success
    End Function

    Public Overrides Sub DownloadData()
        Try
            dsResult1 = objectWs.fensavo_get_overview_running_orders(StrCompany_id, StrCompany_key, "")
        Catch ex As Exception
            logg("Exception occured in ucOverview - DownloadData, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

End Class
