' Contract for an overview view that is initialized with a record number, a name and a day span,
' then downloads and updates data with an update frequency.
Imports DevExpress.XtraPivotGrid
Public Interface IOverview
    Event evtSettingsLoaded()
    Function Initialize(recordNo As Integer, name As String, days As Integer) As Boolean
    Sub DownloadData()
    Sub UpdateData()
    Sub StartDownload()
    Property updateFrequency As Integer
    Property ShowSettings As Boolean
    Property OverviewName As String
    Property objectWs As Service1
End Interface
