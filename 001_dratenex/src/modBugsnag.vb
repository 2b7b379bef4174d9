' Sets up a shared Bugsnag client and records breadcrumbs. Once InitializeMiddleWare has run, it
' also adds the app version, company details and current user to every outgoing error report.
Imports dratenex.modShared

Module modBugsnag
    Public bugsnagClient As New Bugsnag.Client(New Bugsnag.Configuration("YOUR_BUGSNAG_API_KEY"))
    Private BugsnagContext As String = ""

    Public Sub InitializeMiddleWare()
        bugsnagClient.BeforeNotify(AddressOf MiddleWare)
    End Sub

    Public Sub LeaveBreadCrumbs(message As String, Optional type As Bugsnag.BreadcrumbType = Bugsnag.BreadcrumbType.Log, Optional metadata As Dictionary(Of String, String) = Nothing)
        If metadata IsNot Nothing Then
            bugsnagClient.Breadcrumbs.Leave(message, type, metadata)
        Else
            bugsnagClient.Breadcrumbs.Leave(message, type, Nothing)
        End If
    End Sub

    Private Sub MiddleWare(report As Bugsnag.Payload.Report)
        ' A non-empty BugsnagContext replaces the report's own context, while an empty one keeps
        ' the context the report already has.
        report.Event.Context = CStr(IIf(Not String.IsNullOrEmpty(BugsnagContext), BugsnagContext, report.Event.Context))

        report.Event.App.Add("version", StrVersion)
        report.Event.App.Add("type", StrApp)
        Dim metaData As New Dictionary(Of String, String)
        metaData.Add("id", StrCompany_id)
        metaData.Add("key", StrCompany_key)
        metaData.Add("name", StrCompany_name)
        ' The service URL is added only when objws exists, so reports sent before it is created
        ' have no url key.
        If objws IsNot Nothing Then metaData.Add("url", objws.Url)
        report.Event.Metadata.Add("company", metaData)

        If report.Event.User Is Nothing Then report.Event.User = New Bugsnag.Payload.User
        report.Event.User.Add("name", usFensavo.Username)
    End Sub
End Module
