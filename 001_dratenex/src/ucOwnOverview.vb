' Shows the result of a user-defined SQL overview whose query text is stored on the server under a
' record number. Initialize fetches that record, fills in the username, company and input tags,
' and keeps the finished query with its datasource type and update frequency. StartDownload then
' runs DownloadData on a BackgroundWorker thread to execute the query through the web service. On
' completion, UpdateData puts the first result table into the table control. Exceptions in each
' step are logged, not rethrown.
Imports System.ComponentModel
Public Class ucOwnOverview
    Implements IOverview
    Public Event evtSettingsLoaded As IOverview.evtSettingsLoadedEventHandler Implements IOverview.evtSettingsLoaded
    Public Property updateFrequency As Integer Implements IOverview.updateFrequency
    Private Property OverviewName As String Implements IOverview.OverviewName
    ''' <summary>
    ''' Query after the username and company tags are replaced; sqlQueryReplacedTags also has the
    ''' input tags replaced and is the text actually sent.
    ''' </summary>
    Dim sqlQuery As String = ""
    Dim sqlQueryReplacedTags As String = ""
    Dim strDatasource As String = ""
    Dim dsResult1 As DataSet
    Dim dsResult2 As DataSet
    Dim ucOverview As ucOverviewTable

    Private _objectWS As Service1
    Public Property objectWs() As Service1 Implements IOverview.objectWs
        Set(ByVal Value As Service1)
            _objectWS = Value
        End Set
        Get
            Return _objectWS
        End Get
    End Property
#Region "initalize_data"
    Public Property ShowSettings As Boolean Implements IOverview.ShowSettings
    Public Function Initialize(recordNo As Integer, name As String, days As Integer) As Boolean Implements IOverview.Initialize
        Dim success As Boolean = False
        Try
            objectWs.Timeout = 600000
            ' objectWs must be assigned before this call; if the record's sql_query is DBNull, the
            ' method returns False without logging anything.
            Dim ds As DataSet = objectWs.fensavo_get_sql_overview_record_no_3_0_T(StrCompany_id, StrCompany_key, usFensavo.Username, recordNo)
            If ds_is_valid(ds) = True Then
                If IsDBNull(ds.Tables(0).Rows(0)("sql_query")) = False Then

                    Dim sqlQueryString As String
                    sqlQueryString = ds.Tables(0).Rows(0)("sql_query")
                    Try
                        ' A missing or DBNull query_type makes this assignment throw, and the
                        ' datasource then falls back to the default string.
                        strDatasource = ds.Tables(0).Rows(0)("query_type")
                    Catch ex As Exception
                        strDatasource = "Fensavo"
                    End Try
                    ' Single quotes are doubled so the value can sit inside a SQL string literal,
                    ' for example ab'c becomes ab''c; the username is inserted without surrounding
                    ' quotes, while the company id gets them.
                    sqlQueryString = sqlQueryString.Replace("<%username%>", Replace(usFensavo.Username, "'", "''"))
                    sqlQueryString = sqlQueryString.Replace("<%company_id%>", "'" & Replace(modShared.StrCompany_id, "'", "''") & "'")


                    Try
                        ' Any failure to read or convert update_frequency leaves the frequency at
                        ' 0.
                        Me.updateFrequency = ds.Tables(0).Rows(0)("update_frequency")
                    Catch ex As Exception
                        Me.updateFrequency = 0
                    End Try


                    Me.sqlQuery = sqlQueryString
                    OverviewName = ds.Tables(0).Rows(0)("overview_name")
                    Me.Text = name

                    ucOverview = New ucOverviewTable(ucOverviewTable.OVERVIEW_STANDARD, "own_overview_" & recordNo.ToString)
                    ucOverview.Dock = DockStyle.Fill
                    Me.Controls.Add(ucOverview)

                    ' Must come after ucOverview is created, because the input tags are filled
                    ' from its selected_custom_overview.
                    sqlQueryReplacedTags = replaceInput_tags(sqlQueryString, ucOverview.selected_custom_overview)
                    success = True

                End If
            Else
                logg("Sql is not valid.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If
        Catch ex As Exception
            logg("Exception occured in ucOverview - Initialize, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            success = False
        End Try
        Return success
    End Function
#End Region

#Region "download data"
    Sub DownloadData() Implements IOverview.DownloadData
        Try
            ' Runs on the worker thread with the query text and datasource prepared in Initialize;
            ' on failure, dsResult1 keeps its last value.
            dsResult1 = objectWs.fensavo_execute_sql_overview_text(StrCompany_id, StrCompany_key, Me.sqlQueryReplacedTags, Me.strDatasource)
        Catch ex As Exception
            logg("Exception occured in ucOverview - DownloadData, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Sub UpdateData() Implements IOverview.UpdateData
        Try
            If Not ucOverview Is Nothing AndAlso Not dsResult1 Is Nothing AndAlso dsResult1.Tables.Count > 0 Then
                ucOverview.data_source = dsResult1.Tables(0)
            End If
        Catch ex As Exception
            logg("Exception occured in ucOverview - UpdateData, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub bgwLoadData_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoadData.DoWork
        DownloadData()
    End Sub

    Private Sub bgwLoadData_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoadData.RunWorkerCompleted
        UpdateData()
    End Sub
    Public Sub StartDownload() Implements IOverview.StartDownload
        ' A download requested while one is still running is skipped rather than queued.
        If bgwLoadData.IsBusy = False Then
            bgwLoadData.RunWorkerAsync()
        End If
    End Sub
#End Region


End Class
