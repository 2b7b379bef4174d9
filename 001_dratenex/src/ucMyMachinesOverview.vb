' Shows the company's machines in a table control that fills this user control, loading them from
' the web service on a background thread. Initialize needs objectWs assigned beforehand; it sets
' the service timeout and adds the table control. StartDownload starts the BackgroundWorker, whose
' DoWork runs DownloadData to fill dsResult1. Its completion handler then passes the first table
' of that result to the control through UpdateData.
Imports System.ComponentModel
Public Class ucMyMachinesOverview
    Implements IOverview
    Public Event evtSettingsLoaded As IOverview.evtSettingsLoadedEventHandler Implements IOverview.evtSettingsLoaded
    Public Property updateFrequency As Integer Implements IOverview.updateFrequency
    Protected Property OverviewName As String Implements IOverview.OverviewName

    Protected dsResult1 As DataSet

    Protected ucOverview As ucOverviewTable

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
    ''' <summary>
    ''' Returns True only when the table control was created and added; any exception, such as one
    ''' from an unassigned objectWs, is logged and gives False.
    ''' </summary>
    Public Overridable Function Initialize(recordNo As Integer, name As String, days As Integer) As Boolean Implements IOverview.Initialize
        Dim success As Boolean = False
        Try
            objectWs.Timeout = 600000
            OverviewName = name

            ucOverview = New ucOverviewTable(ucOverviewTable.OVERVIEW_STANDARD, "machine_overview_" & recordNo.ToString)
            ucOverview.Dock = DockStyle.Fill
            Controls.Add(ucOverview)
            success = True
        Catch ex As Exception
            logg("Exception occured in ucOverview - Initialize, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            success = False
        End Try
        Return success
    End Function
#End Region

#Region "download data"
    Overridable Sub DownloadData() Implements IOverview.DownloadData
        Try
            ' Runs on the worker thread, so it only stores the result and leaves the control to
            ' UpdateData; if the call throws, the earlier dsResult1 stays in place.
            dsResult1 = objectWs.fensavo_get_overview_machine(StrCompany_id, StrCompany_key, "")
        Catch ex As Exception
            logg("Exception occured in ucOverview - DownloadData, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Sub UpdateData() Implements IOverview.UpdateData
        Try
            ' Needs both Initialize and a completed download; before the first result, or with no
            ' tables, nothing changes, and only the first table is ever shown.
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
        ' Calls made while a download is still running are ignored, since RunWorkerAsync throws on
        ' a busy worker.
        If bgwLoadData.IsBusy = False Then
            bgwLoadData.RunWorkerAsync()
        End If
    End Sub
#End Region


End Class
