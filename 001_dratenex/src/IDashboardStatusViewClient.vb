''' <summary>
''' Exposes a status-view DataSet that a dashboard object can read or be given.
''' </summary>
Public Interface IDashboardStatusViewClient
    Property StatusViewClient As DataSet
End Interface
