Imports System.IO

''' <summary>
''' The graph half of ucPivotGridPlusGraphOverview: the record's second query (query_identifier 2
''' reads sql_query2 and query_type2) is pivoted in a hidden pivot grid and drawn by a chart bound to
''' it. The look comes from a saved viewer layout (grid and chart XML) for the data source
''' "pivot_plus_pivot_graph_" and the record number; the layouts are listed above the chart. The
''' chart's menu saves a new layout, and hands the chosen layout id to the host to store as the
''' user's or the standard setting, or asks the host to remove them.
''' </summary>
Public Class ucPivotGraph
    Public Property objectWs As Service1

    Public Event evtSaveLayout(ByVal intLayoutId As Integer)
    Public Event evtSaveStandardSettings(ByVal intLayoutId As Integer)
    Public Event evtRemoveSettings()
    Public Event evtRemoveStandardSettings()
    Public Event evtSettingsLoaded()

    Private intRecordNo As Integer
    Private strData_source As String = ""
    Private sqlQueryReplacedTags As String = ""
    Private strDatasource As String = "Fensavo"
    Private intLayoutId As Integer = -1
    Private dsResult1 As DataSet
    Private bolInitialized As Boolean = False
    Private bolLoading_layouts As Boolean = False

    ''' <summary>
    ''' Returns True when dsSql holds the query; the layout list is loaded and intLayoutId chosen.
    ''' </summary>
    Public Function Initialize(ByVal recordNo As Integer, ByVal name As String, ByVal dsSql As DataSet, ByVal query_identifier As Integer, ByVal intLayoutId As Integer) As Boolean
        Try
            intRecordNo = recordNo
            Me.intLayoutId = intLayoutId
            strData_source = "pivot_plus_pivot_graph_" & recordNo
            Me.Text = name
            Dim strQueryIdentifier As String = If(query_identifier = 2, "2", "")
            If ds_is_valid(dsSql) AndAlso Not IsDBNull(dsSql.Tables(0).Rows(0)("sql_query" & strQueryIdentifier)) Then
                Dim strSql As String = CStr(dsSql.Tables(0).Rows(0)("sql_query" & strQueryIdentifier))
                Try
                    strDatasource = CStr(dsSql.Tables(0).Rows(0)("query_type" & strQueryIdentifier))
                Catch ex As Exception
                    strDatasource = "Fensavo"
                End Try
                strSql = strSql.Replace("<%username%>", If(usFensavo.Username, "").Replace("'", "''"))
                strSql = strSql.Replace("<%company_id%>", "'" & If(StrCompany_id, "").Replace("'", "''") & "'")
                sqlQueryReplacedTags = replaceInput_tags(strSql)
                create_menu()
                load_layouts()
                Return True
            End If
        Catch ex As Exception
            logg("Exception occured in ucPivotGraph - Initialize, message: " & ex.Message)
        End Try
        Return False
    End Function

    Private Sub create_menu()
        cmsGraph.Items.Clear()
        cmsGraph.Items.Add(tlFensavo.Tl(2063), Nothing, Sub() RaiseEvent evtSaveLayout(selected_layout_id()))
        cmsGraph.Items.Add(tlFensavo.Tl(2064), Nothing, Sub() RaiseEvent evtRemoveSettings())
        If IIf(IsNothing(usFensavo.Usertype), "0", usFensavo.Usertype) = "9" Then
            cmsGraph.Items.Add(tlFensavo.Tl(2066), Nothing, Sub() RaiseEvent evtSaveStandardSettings(selected_layout_id()))
            cmsGraph.Items.Add(tlFensavo.Tl(2067), Nothing, Sub() RaiseEvent evtRemoveStandardSettings())
        End If
        cmsGraph.Items.Add(tlFensavo.Tl(2062), Nothing, AddressOf save_new_layout)
    End Sub

    Private Function selected_layout_id() As Integer
        If cbxLayouts.SelectedItem Is Nothing Then Return -1
        Return CType(cbxLayouts.SelectedItem, ReportViewerLayout).ID
    End Function

    Private Sub load_layouts()
        bolLoading_layouts = True
        Try
            cbxLayouts.Items.Clear()
            cbxLayouts.Items.Add(New ReportViewerLayout(-1))
            Dim ds As DataSet = objectWs.fensavo_load_all_report_layout(StrCompany_id, StrCompany_key, strData_source)
            If ds_is_valid(ds) Then
                For Each dr As DataRow In ds.Tables(0).Rows
                    Dim rvl As New ReportViewerLayout(CInt(dr("record_no")), CStr(dr("name")), CStr(dr("data_source")))
                    rvl.GridXmlLayout = IIf(IsDBNull(dr("xml1")), "", dr("xml1"))
                    rvl.ChartXmlLayout = IIf(IsDBNull(dr("xml2")), "", dr("xml2"))
                    cbxLayouts.Items.Add(rvl)
                Next
            End If
            cbxLayouts.SelectedIndex = 0
            For Each rvl As ReportViewerLayout In cbxLayouts.Items
                If rvl.ID = intLayoutId Then cbxLayouts.SelectedItem = rvl
            Next
        Catch ex As Exception
            logg("Exception occured in ucPivotGraph - load_layouts, message: " & ex.Message)
        End Try
        bolLoading_layouts = False
    End Sub

    ''' <summary>
    ''' Applies the chosen layout to the pivot grid and the chart. Raises evtSettingsLoaded when a
    ''' saved layout was applied.
    ''' </summary>
    Private Sub apply_layout()
        Try
            Dim rvl As ReportViewerLayout = TryCast(cbxLayouts.SelectedItem, ReportViewerLayout)
            If rvl Is Nothing OrElse rvl.ID = -1 Then Exit Sub
            If Not String.IsNullOrEmpty(rvl.GridXmlLayout) Then pgcGraph.RestoreLayoutFromStream(New MemoryStream(System.Text.Encoding.UTF8.GetBytes(rvl.GridXmlLayout)))
            If Not String.IsNullOrEmpty(rvl.ChartXmlLayout) Then ccGraph.LoadFromStream(New MemoryStream(System.Text.Encoding.UTF8.GetBytes(rvl.ChartXmlLayout)))
            ccGraph.DataSource = pgcGraph
            RaiseEvent evtSettingsLoaded()
        Catch ex As Exception
            logg("Exception occured in ucPivotGraph - apply_layout, message: " & ex.Message)
        End Try
    End Sub

    Private Sub cbxLayouts_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxLayouts.SelectedIndexChanged
        If Not bolLoading_layouts AndAlso bolInitialized Then apply_layout()
    End Sub

    ''' <summary>
    ''' Stores the current pivot grid and chart as a new layout under a name the user gives, and
    ''' chooses it.
    ''' </summary>
    Private Sub save_new_layout(sender As Object, e As EventArgs)
        Try
            Dim frmLayout As New frmReportViewerLayoutCreator
            frmLayout.ShowDialog()
            If frmLayout.rvlLayout IsNot Nothing Then
                Dim rvl As ReportViewerLayout = frmLayout.rvlLayout
                rvl.Data_Source = strData_source
                Dim msGrid As New MemoryStream
                pgcGraph.SaveLayoutToStream(msGrid)
                rvl.GridXmlLayout = System.Text.Encoding.UTF8.GetString(msGrid.ToArray())
                Dim msChart As New MemoryStream
                ccGraph.SaveToStream(msChart)
                rvl.ChartXmlLayout = System.Text.Encoding.UTF8.GetString(msChart.ToArray())
                If rvl.save(False) Then
                    intLayoutId = rvl.ID
                    load_layouts()
                Else
                    MsgBox("Unable to save layout. See logg for more information.", MsgBoxStyle.Exclamation, "Layout")
                End If
            End If
            frmLayout.Dispose()
        Catch ex As Exception
            logg("Exception occured in ucPivotGraph - save_new_layout, message: " & ex.Message)
        End Try
    End Sub

    Public Sub DownloadData()
        Try
            ' Runs on the worker thread; only the result is kept here.
            dsResult1 = objectWs.fensavo_execute_sql_overview_text(StrCompany_id, StrCompany_key, sqlQueryReplacedTags, strDatasource)
        Catch ex As Exception
            logg("Exception occured in ucPivotGraph - DownloadData, message: " & ex.Message)
        End Try
    End Sub

    Public Sub UpdateData()
        Try
            If dsResult1 IsNot Nothing AndAlso dsResult1.Tables.Count > 0 Then
                pgcGraph.DataSource = dsResult1.Tables(0)
                If Not bolInitialized Then
                    pgcGraph.RetrieveFields()
                    bolInitialized = True
                    apply_layout()
                End If
            End If
        Catch ex As Exception
            logg("Exception occured in ucPivotGraph - UpdateData, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoadData_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoadData.DoWork
        DownloadData()
    End Sub

    Private Sub bgwLoadData_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoadData.RunWorkerCompleted
        UpdateData()
    End Sub

    Public Sub StartDownload()
        If Not bgwLoadData.IsBusy Then bgwLoadData.RunWorkerAsync()
    End Sub
End Class
