''' <summary>
''' The scrap overview: ucFinishedOrdersOverview with its own layout name and service call
''' (fensavo_get_overview_scrap_2).
''' </summary>
Public Class ucScrapOverview
    Inherits ucFinishedOrdersOverview

    Sub New()
        Me.Name = "ucScrapOverview"
    End Sub

    Public Overrides Function Initialize(recordNo As Integer, name As String, days As Integer) As Boolean
        Dim success As Boolean = False
        Try
            objectWs.Timeout = 600000
            OverviewName = name
            intSelectedDays = days
            ucOverview = New ucOverviewTable(ucOverviewTable.OVERVIEW_STANDARD, "scrap_overview_" & recordNo.ToString)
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
            dsResult1 = objectWs.fensavo_get_overview_scrap_2(StrCompany_id, StrCompany_key, "", intSelectedDays)
        Catch ex As Exception
            logg("Exception occured in ucOverview - DownloadData, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

End Class
