''' <summary>
''' Dashboard contract that raises child clicks and load completion and accepts an external DataSet.
''' </summary>
Public Interface IFensavoDashboard

    Event ChildClicked(message As String)
    Event DashboardLoaded()
    Property UseExternalDataSource As Boolean
    Sub UpdateDataSource(datasource As DataSet)

End Interface
