' Hosts a pivot grid and, when the overview record names a second query, a pivot graph below it,
' and presents both as one IOverview. Initialize reads the record and the saved layouts from the
' web service, builds the child controls and splits the panel between them. The download and
' update calls are then passed on to each child that exists. Save and remove requests from either
' child are routed here, and every save writes both the graph layout id and the grid layout string
' under one settings key, so the latest value of each is kept in fields. evtSettingsLoaded is
' raised only after each existing child has reported its own settings as loaded.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPivotGrid.Customization

Public Class ucPivotGridPlusGraphOverview
    Implements IOverview
    Private dsResult1 As DataSet
    Private intRecordNo As Int32
    Private intSelectedDays As Int32
    Private sqlQuery As String = ""
    Private sqlQueryReplacedTags As String = ""
    Private strDatasource As String = ""
    Private ttTranslate As Translate_Tables
    Private lhLayout_handler As Layout_Handler
    Private WithEvents ucPivotOverview As ucPivotOverview
    Private WithEvents ucPivotGraph As ucPivotGraph
    ''' <summary>
    ''' Grid layout string to save. Only the save handlers fill it, either from the event argument
    ''' or from the grid's getLayout.
    ''' </summary>
    Private PivotGridLayout As String
    ''' <summary>
    ''' Graph layout id written on every save. Initialize sets it to the loaded id, which is -1 when
    ''' none was found, and the graph's save events replace it.
    ''' </summary>
    Private GraphLayoutIndex As Int32
    ''' <summary>
    ''' Set by the child completion handlers below and never reset. Together the two flags decide
    ''' when evtSettingsLoaded is raised.
    ''' </summary>
    Private bolPivotSettingsLoaded As Boolean = False
    Private bolGraphSettingsLoaded As Boolean = False
    Public Property objectWs As Service1 Implements IOverview.objectWs
    Public Event evtSettingsLoaded As IOverview.evtSettingsLoadedEventHandler Implements IOverview.evtSettingsLoaded
    Public Property updateFrequency As Integer Implements IOverview.updateFrequency
    Private Property OverviewName() As String Implements IOverview.OverviewName
    Public Property ShowSettings As Boolean Implements IOverview.ShowSettings
        Get
            Return bolShowSettings
        End Get
        Set(value As Boolean)
            bolShowSettings = value
        End Set
    End Property
    Private bolShowSettings As Boolean

    ''' <summary>
    ''' Replaced by a new form on each save or remove, so each confirmation is shown by its own
    ''' instance.
    ''' </summary>
    Private SettingsSavedMessageBox As frmThree_second_message = New frmThree_second_message()


    ''' <summary>
    ''' Passes the download to the grid, then the graph. Both calls share one Try, so an exception
    ''' from the grid is logged and the graph is not asked to download.
    ''' </summary>
    Public Sub DownloadData() Implements IOverview.DownloadData
        Try
            If Not ucPivotOverview Is Nothing Then

                ucPivotOverview.DownloadData()
            End If

            If Not ucPivotGraph Is Nothing Then

                ucPivotGraph.DownloadData()
            End If
        Catch ex As Exception
            logg("Exception occured in ucPivotOverview - DownloadData, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same order and shared Try as DownloadData, so a failing grid update also skips the
    ''' graph update.
    ''' </summary>
    Public Sub UpdateData() Implements IOverview.UpdateData
        Try
            If Not ucPivotOverview Is Nothing Then

                ucPivotOverview.UpdateData()
            End If

            If Not ucPivotGraph Is Nothing Then

                ucPivotGraph.UpdateData()
            End If
        Catch ex As Exception
            logg("Exception occured in ucPivotOverview - UpdateData, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns True only when the overview record is found and the children are built; any
    ''' exception is logged and gives False. The translation tables are loaded after the record
    ''' check, whether or not the record was found.
    ''' </summary>
    Public Function Initialize(recordNo As Integer, name As String, days As Integer) As Boolean Implements IOverview.Initialize
        Initialize = False

        Try
            Dim test = StringToDouble("2.1")
            test = StringToDouble("2,1")
            intRecordNo = recordNo

            objectWs.Timeout = 600000


            'get the data to show in this datagrid
            Dim ds As DataSet = objectWs.fensavo_get_pivot_plus_pivot_graph_overview_record_no(modShared.StrCompany_id, modShared.StrCompany_key, usFensavo.Username, recordNo)
            If ds_is_valid(ds) Then
                Me.OverviewName = ds.Tables(0).Rows(0).Item("overview_name")
                Dim dsSettings As DataSet = objectWs.fensavo_get_function_settings_by_system_function_and_username(modShared.StrCompany_id, modShared.StrCompany_key, usFensavo.Username, "pivot_plus_pivot_graph_" & recordNo)
                Dim strSavedPivotGridLayout As String = ""
                Dim intSavedGraphLayoutId As Int32 = -1

                Dim strPivotGridLayout As String = ""
                Dim intGraphLayoutId As Int32 = -1

                ' Rows with username Default hold the shared standard layout, and all other rows
                ' hold the user's own. Within each group, a later row for the same variable
                ' overwrites an earlier one.
                If Not (dsSettings Is Nothing) AndAlso dsSettings.Tables.Count > 0 Then
                    For Each dr As DataRow In dsSettings.Tables(0).Rows
                        ' default settings
                        If dr.Item("username") = "Default" Then
                            If dr.Item("function_variable") = "pivot_grid" Then
                                strSavedPivotGridLayout = dr.Item("string_value")
                            ElseIf dr.Item("function_variable") = "pivot_graph" Then
                                ' The string value is converted implicitly to an integer. Text
                                ' that doesn't convert throws, the outer Catch logs it, and
                                ' Initialize returns False.
                                intSavedGraphLayoutId = dr.Item("string_value")
                            End If
                        Else
                            If dr.Item("function_variable") = "pivot_grid" Then
                                strPivotGridLayout = dr.Item("string_value")
                            ElseIf dr.Item("function_variable") = "pivot_graph" Then
                                intGraphLayoutId = dr.Item("string_value")
                            End If

                        End If
                    Next
                End If

                ' The user's layout wins, and the Default layout is used only when the user has
                ' none. For example, a user graph id of 3 is kept over a Default of 5, while an
                ' empty user grid falls back to the Default grid. A graph id still at -1 means
                ' neither was stored.
                If strPivotGridLayout = "" Then
                    strPivotGridLayout = strSavedPivotGridLayout
                End If

                If intGraphLayoutId = -1 Then
                    intGraphLayoutId = intSavedGraphLayoutId
                End If
                GraphLayoutIndex = intGraphLayoutId

                'get custom UC for this table
                ucPivotOverview = New ucPivotOverview()
                ucPivotOverview.objectWs = objectWs
                ucPivotOverview.Initialize(recordNo, name, ds, 1, strPivotGridLayout)
                ucPivotOverview.Dock = DockStyle.Fill
                ucPivotOverview.bolPivotPlusPivotGraph = True
                ' The combined control refreshes at the grid's frequency; the graph's frequency is
                ' not used here.
                Me.updateFrequency = ucPivotOverview.updateFrequency

                Me.TableLayoutPanel1.Controls.Add(ucPivotOverview)
                Me.TableLayoutPanel1.SetCellPosition(ucPivotOverview, New TableLayoutPanelCellPosition(0, 0))
                ' A second query id of -1 means there is no graph. The panel is then cut to one
                ' row and the grid fills it.
                If ds.Tables(0).Rows(0).Item("sql_query_id2") <> -1 Then
                    ucPivotGraph = New ucPivotGraph
                    ucPivotGraph.objectWs = objectWs
                    ucPivotGraph.Initialize(recordNo, name, ds, 2, intGraphLayoutId)


                    Me.TableLayoutPanel1.Controls.Add(ucPivotGraph)
                    Me.TableLayoutPanel1.SetCellPosition(ucPivotGraph, New TableLayoutPanelCellPosition(0, 1))
                    ucPivotGraph.Dock = DockStyle.Fill
                    ' This is the grid row's share of the height. A missing value gives 50, and
                    ' anything outside 10 to 90 also falls back to 50. For 30, the grid gets 30
                    ' percent and the graph 70; for 95, both get 50.
                    Dim perc As Integer = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("show_percentage")), 50, ds.Tables(0).Rows(0).Item("show_percentage"))
                    If perc < 10 OrElse perc > 90 Then perc = 50

                    Me.TableLayoutPanel1.RowStyles(0).SizeType = SizeType.Percent
                    Me.TableLayoutPanel1.RowStyles(0).Height = perc
                    Me.TableLayoutPanel1.RowStyles(1).SizeType = SizeType.Percent
                    Me.TableLayoutPanel1.RowStyles(1).Height = 100 - perc

                Else
                    Me.TableLayoutPanel1.RowCount = 1
                End If
                Initialize = True

            Else
                logg("Sql is not valid.")
            End If

            ttTranslate = New Translate_Tables()
            ttTranslate.load_translation()

        Catch ex As Exception
            logg("Exception occured in ucPivotOverview - Initialize, message: " & ex.Message)

            Initialize = False
        End Try
    End Function

    ''' <summary>
    ''' A graph save also stores the grid, so the grid's current layout is read first. If the grid
    ''' doesn't exist, the previous PivotGridLayout is written again.
    ''' </summary>
    Private Sub SaveGraphSettings(intLayoutId As Integer) Handles ucPivotGraph.evtSaveLayout
        GraphLayoutIndex = intLayoutId
        If Not ucPivotOverview Is Nothing Then
            PivotGridLayout = ucPivotOverview.getLayout
        End If

        SaveSettings(usFensavo.Username)
    End Sub

    ''' <summary>
    ''' Works like the user save but stores under the Default username, which Initialize uses for
    ''' users who have no layout of their own.
    ''' </summary>
    Private Sub SaveGraphStandardSettings(intLayoutId As Integer) Handles ucPivotGraph.evtSaveStandardSettings
        GraphLayoutIndex = intLayoutId
        If Not ucPivotOverview Is Nothing Then
            PivotGridLayout = ucPivotOverview.getLayout
        End If

        SaveSettings("Default")
    End Sub

    Private Sub SavePivotSettings(Layout As String) Handles ucPivotOverview.evtSaveSettings
        ' A grid save also writes the graph row, using the last GraphLayoutIndex. Initialize sets it
        ' to the loaded graph layout id, and the graph's save events update it.
        PivotGridLayout = Layout
        SaveSettings(usFensavo.Username)
    End Sub
    ''' <summary>
    ''' Stores the grid layout under Default, and the graph row is written with the current
    ''' GraphLayoutIndex, as in the user save.
    ''' </summary>
    Private Sub SaveStandardPivotSettings(Layout As String) Handles ucPivotOverview.evtSaveStandardSettings
        PivotGridLayout = Layout
        SaveSettings("Default")
    End Sub
    ''' <summary>
    ''' Writes the graph id, then the grid layout, each as one string in a one-column, one-row
    ''' DataSet serialized by write_settings_to_string. A non-zero call code on the graph write
    ''' throws before the grid is written. Any failure is only logged and no message is shown, so
    ''' the confirmation appears only when both writes succeed.
    ''' </summary>
    Private Sub SaveSettings(username As String)
        Try


            Dim ds As New DataSet
            Dim dt As New DataTable
            Dim dr As DataRow
            dt.Columns.Add(New DataColumn("c1", GetType(String)))
            ds.Tables.Add(dt)
            dr = dt.NewRow
            dr.Item("c1") = GraphLayoutIndex
            dt.Rows.Add(dr)

            Dim BReturnGraph As FensavoReturnData = save_user_settings_grid(username, "pivot_plus_pivot_graph_" & intRecordNo, "pivot_graph", write_settings_to_string(ds), 0)
            If BReturnGraph.call_code <> 0 Then
                Throw New Exception("Failed saving gridsettings in ucPivotGridPrusGraphOverview, SaveSettings trying to save graph-settings, message : " & BReturnGraph.call_message)
            End If


            Dim dsPivot As New DataSet
            Dim dtPivot As New DataTable
            Dim drPivot As DataRow
            dtPivot.Columns.Add(New DataColumn("c1", GetType(String)))
            dsPivot.Tables.Add(dtPivot)
            drPivot = dtPivot.NewRow
            drPivot.Item("c1") = PivotGridLayout
            dtPivot.Rows.Add(drPivot)

            Dim BReturnGrid As FensavoReturnData = save_user_settings_grid(username, "pivot_plus_pivot_graph_" & intRecordNo, "pivot_grid", write_settings_to_string(dsPivot), 0)
            If BReturnGrid.call_code <> 0 Then
                Throw New Exception("Failed saving gridsettings in ucPivotGridPrusGraphOverview, SaveSettings, trying to save grid-settings message : " & BReturnGrid.call_message)
            End If


            ' Creates the message window
            SettingsSavedMessageBox = New frmThree_second_message
            SettingsSavedMessageBox.message = tlFensavo.Tl(1992)
            SettingsSavedMessageBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25, System.Drawing.FontStyle.Bold)
            SettingsSavedMessageBox.text_align = "middlecenter"
            SettingsSavedMessageBox.Size = New Point(285, 100)
            SettingsSavedMessageBox.parent_control = Me
            SettingsSavedMessageBox.delay = 3000
            SettingsSavedMessageBox.Show()

        Catch ex As Exception
            logg("Exception occured in ucPivotGridPlusGraphOverview - SaveSettings, message: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' A remove request from either child clears both stored layouts for the current user.
    ''' </summary>
    Private Sub RemoveSettingsClick() Handles ucPivotOverview.evtRemoveSettings, ucPivotGraph.evtRemoveSettings
        RemoveSettings(usFensavo.Username)
    End Sub

    ''' <summary>
    ''' Clears the Default layouts, which affects every user who has no layout of their own.
    ''' </summary>
    Private Sub RemoveStandardSettingsClick() Handles ucPivotOverview.evtRemoveStandardSettings, ucPivotGraph.evtRemoveStandardSettings
        RemoveSettings("Default")
    End Sub
    ''' <summary>
    ''' Clears each layout by saving an empty DataSet, with one column and no rows, for both
    ''' variables through the service directly. Unlike SaveSettings, the return values are not
    ''' checked, so the confirmation shows whenever no exception occurs. The child controls are not
    ''' touched here.
    ''' </summary>
    Private Sub RemoveSettings(username As String)
        Try
            Dim ds As New DataSet
            Dim dt As New DataTable
            dt.Columns.Add("data")
            ds.Tables.Add(dt)

            objectWs.fensavo_save_user_settings(modShared.StrCompany_id, modShared.StrCompany_key, username, "pivot_plus_pivot_graph_" & intRecordNo, "pivot_graph", ds)
            objectWs.fensavo_save_user_settings(modShared.StrCompany_id, modShared.StrCompany_key, username, "pivot_plus_pivot_graph_" & intRecordNo, "pivot_grid", ds)


            ' Creates the message window
            SettingsSavedMessageBox = New frmThree_second_message
            SettingsSavedMessageBox.message = tlFensavo.Tl(2082)
            SettingsSavedMessageBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25, System.Drawing.FontStyle.Bold)
            SettingsSavedMessageBox.text_align = "middlecenter"
            SettingsSavedMessageBox.Size = New Point(285, 100)
            SettingsSavedMessageBox.parent_control = Me
            SettingsSavedMessageBox.delay = 3000
            SettingsSavedMessageBox.Show()

        Catch ex As Exception
            logg("Exception occured in ucPivotGridPlusGraphOverview - SaveSettings, message: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Handles the graph's event. The graph flag is set just before the check, so the overview
    ''' event fires here only if the grid has already reported.
    ''' </summary>
    Private Sub PivotSettingsLoaded() Handles ucPivotGraph.evtSettingsLoaded
        bolGraphSettingsLoaded = True
        If bolPivotSettingsLoaded AndAlso (bolGraphSettingsLoaded Or ucPivotGraph Is Nothing) Then
            RaiseEvent evtSettingsLoaded()
        End If
    End Sub

    ''' <summary>
    ''' Handles the grid's event; for a grid-only overview, this alone raises evtSettingsLoaded.
    ''' Because the flags are never cleared, any later report from either child raises the event
    ''' again.
    ''' </summary>
    Private Sub GraphSettingsLoaded() Handles ucPivotOverview.evtSettingsLoaded
        bolPivotSettingsLoaded = True
        If bolPivotSettingsLoaded AndAlso (bolGraphSettingsLoaded Or ucPivotGraph Is Nothing) Then
            RaiseEvent evtSettingsLoaded()
        End If
    End Sub

    ''' <summary>
    ''' Starts the graph before the grid, the reverse of the order in DownloadData and UpdateData.
    ''' Children that weren't created are skipped.
    ''' </summary>
    Public Sub StartDownload() Implements IOverview.StartDownload
        If Not Me.ucPivotGraph Is Nothing Then
            Me.ucPivotGraph.StartDownload()
        End If
        If Not Me.ucPivotOverview Is Nothing Then
            Me.ucPivotOverview.StartDownload()
        End If
    End Sub

End Class
