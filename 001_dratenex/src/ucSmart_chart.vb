' Wraps a DevExpress chart that plots a DataTable and keeps a per-slide chart layout in an XML
' file, mirrored to a settings service. Assigning ds_source_graph rebuilds the single bound
' series: apply_chart_properties first loads the saved layout and re-adds the title, then the
' layout's first series, or a new bar series, is bound to columns 0 and 1. The layout comes from
' the local file when one exists; otherwise it is fetched through fensavo_get_user_settings and
' written locally first. Clicking the chart asks for user-level validation, lets the user edit a
' clone in the chart wizard, and then saves the clone's layout under the same name and uploads its
' lines. Save and load build identical names from StrCompany_id, the slide ids and the chart
' position, so those key properties must be set before data is assigned or the chart is clicked.
Imports Newtonsoft.Json
Imports DevExpress.XtraCharts
Imports dratenex.modShared
Imports DevExpress.XtraCharts.Native
Imports System.Drawing
Imports System.IO
Public Class ucSmart_chart
    ''' <summary>
    ''' Last table assigned through ds_source_graph, held by reference and disposed by Dispose.
    ''' </summary>
    Private ds_source As DataTable
    Dim chart_title As ChartTitle = New ChartTitle
    Dim chart_title_font As Font = New Font("Times New Roman", 20)
    Dim chart_title_font_size As Integer = 20
    ''' <summary>
    ''' Compared upper-cased in the click handler: ATTENTION and ETOUCH choose where an edited
    ''' layout is saved, and any other value saves nothing.
    ''' </summary>
    Dim application_using_me As string = "Attention"
    ''' <summary>
    ''' Together with attention_slide_show_id and iChart_pos, this forms the Attention file name and
    ''' service key.
    ''' </summary>
    Dim attention_slide_id As Integer = 0
    Dim attention_slide_show_id As Integer = 0
    Dim always_load_settings_from_db As Boolean = False
    Dim translate_table As New Translate_Tables
    Dim bolConfig_available As Boolean = True
    ''' <summary>
    ''' A non-empty value switches layout loading to the eTouch file and key, whatever
    ''' application_using_me holds.
    ''' </summary>
    Dim strEtouch_user As String = ""
    Dim ieTouch_slide_id As Integer = 0
    Dim iChart_pos As Integer
    ''' <summary>
    ''' Running extremes for assign_series_new. They start at 0 and are not reset between calls, so
    ''' the primary axis range always includes 0 and any earlier extremes.
    ''' </summary>
    Dim iMin_y_axis As Integer
    Dim iMax_y_Axis As Integer
    Dim bolDate_series As Boolean = False
    Dim bolPercent_series As Boolean = False
    Dim dictNew_tables As New Dictionary(Of String, DataRow)
    ''' <summary>
    ''' One validation dialog is reused for every click, and its res text decides whether the chart
    ''' wizard opens.
    ''' </summary>
    Private WithEvents frmUserValidation As New frmUserlevel_validation("9")
    Dim counter As Integer = 0
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Translations are loaded once here so that assign_series can translate column names into
        ' series names.
        translate_table.load_translation()
    End Sub
    ''' <summary>
    ''' Disposes the stored source table and the title font, then drops references before base
    ''' disposal. Any exception, including one from base disposal, is caught and ignored.
    ''' </summary>
    Public Overloads Sub Dispose()
        Try
            If Not IsNothing(ds_source) Then
                ' This is the caller's own table as passed to ds_source_graph, so the caller
                ' cannot use it after this control is disposed.
                ds_source.Dispose()
            End If
            If Not IsNothing(chart_title_font) Then
                chart_title_font.Dispose()
            End If
            If Not IsNothing(chart_title) Then
                chart_title = Nothing
            End If
            translate_table = Nothing
            dictNew_tables = Nothing
            MyBase.Dispose()
        Catch ex As Exception

        End Try

    End Sub
    Property date_series() As Boolean
        Get
            Return bolDate_series
        End Get
        Set(ByVal value As Boolean)
            bolDate_series = value
        End Set
    End Property
    Property percent_series() As Boolean
        Get
            Return bolPercent_series
        End Get
        Set(ByVal value As Boolean)
            bolPercent_series = value
        End Set
    End Property
    Property chart_position() As Integer
        Get
            Return iChart_pos
        End Get
        Set(ByVal value As Integer)
            iChart_pos = value
        End Set
    End Property
    Property eTouch_slide_id() As Integer
        Get
            Return ieTouch_slide_id
        End Get
        Set(ByVal value As Integer)
            ieTouch_slide_id = value
        End Set
    End Property
    Property eTouch_user() As String
        Get
            Return strEtouch_user
        End Get
        Set(ByVal value As String)
            strEtouch_user = value
        End Set
    End Property
    Property config_available() As Boolean
        Get
            Return bolConfig_available
        End Get
        Set(ByVal value As Boolean)
            bolConfig_available = value
        End Set
    End Property

    Property AlwaysLoadSettingsFromDB() As Boolean
        Get
            Return always_load_settings_from_db
        End Get
        Set(ByVal value As Boolean)
            always_load_settings_from_db = value
        End Set
    End Property
    ''' <summary>
    ''' Reads and writes the title object's font directly; chart_title_font plays no part.
    ''' </summary>
    Property ChartTitleFont() As Font
        Get
            Return chart_title.Font
        End Get
        Set(ByVal value As Font)
            chart_title.Font = value
        End Set
    End Property


    Property AttentionSlideShowID() As Integer
        Get
            Return attention_slide_show_id
        End Get
        Set(ByVal value As Integer)
            attention_slide_show_id = value
        End Set
    End Property
    Property AttentionSlideID() As Integer
        Get
            Return attention_slide_id
        End Get
        Set(ByVal value As Integer)
            attention_slide_id = value
        End Set
    End Property
    Property ApplicationUsingMe() As String
        Get
            Return application_using_me
        End Get
        Set(ByVal value As String)
            application_using_me = value
        End Set
    End Property
    ''' <summary>
    ''' An empty text makes apply_chart_properties leave the titles that the loaded layout brought.
    ''' </summary>
    Property ChartTitle() As String
        Get
            Return chart_title.Text
        End Get
        Set(ByVal value As String)
            chart_title.Text = value
        End Set
    End Property
    Property ChartTitleColor() As Color
        Get
            Return chart_title.TextColor
        End Get
        Set(ByVal value As Color)
            chart_title.TextColor = value
        End Set
    End Property

    Public Property ds_source_graph() As DataTable
        Get
            Return ds_source
        End Get
        Set(value As DataTable)
            ' Layout is suspended while the series is rebuilt. ResumeLayout sits outside the Try,
            ' so it runs even when an exception is logged.
            Me.ccSmart_graph.SuspendLayout()
            Try

                Dim diagram As XYDiagram = TryCast(Me.ccSmart_graph.Diagram, XYDiagram)
                ' A Nothing table is ignored, and the current series and ds_source stay as they
                ' were.
                If Not IsNothing(value) Then
                    assign_series_new2(value)
                    ' Stored only after binding. assign_series_new2 logs its own errors instead of
                    ' throwing, so the table is kept even when binding partly failed.
                    ds_source = value
                End If
            Catch ex As Exception
                logg("Errors occurred in ucSmart_chart, message : " + ex.Message)
            End Try
            Me.ccSmart_graph.ResumeLayout()

        End Set
    End Property
    ''' <summary>
    ''' Rebuilds the chart around one series: column 0 supplies arguments, column 1 supplies values,
    ''' and an optional color column gives per-point colors. The table is bound directly and changed
    ''' in place, with color names filled in or the color column removed, and the caller sees those
    ''' changes.
    ''' </summary>
    Private Sub assign_series_new2(ByRef tblTable As DataTable)
        Dim xydiagram As XYDiagram = TryCast(ccSmart_graph.Diagram, XYDiagram)

        Dim dtComponent As DataTable = New DataTable
        Dim intColumn As Integer = 0
        Dim newSeries As Series
        Try
            ' Cleared before the layout loads, so the count checked below reflects only series
            ' that came from the saved layout.
            ccSmart_graph.Series.Clear()
            Try
                ' Loads the saved layout, which may bring its own series, views and titles. If it
                ' throws, no series are left and a default bar series is built.
                apply_chart_properties()
            Catch ex As Exception
                ccSmart_graph.Series.Clear()
            End Try
            dictNew_tables.Clear()
            Dim newTable As DataTable = tblTable.Copy()
            newSeries = New Series()
            ' The first series of a saved layout is kept as a template so that its view type and
            ' styling survive; the layout's other series are discarded.
            If ccSmart_graph.Series.Count > 0 Then
                newSeries = ccSmart_graph.Series(0)
                ccSmart_graph.Series.Clear()
            Else
                newSeries = New Series(tblTable.Columns(0).ColumnName, ViewType.Bar)
            End If
            newSeries.DataSource = tblTable
            ' Binding is set up only when the template names no argument member, as with a new bar
            ' series. A layout that names its own members keeps them, so their column names must
            ' exist in the table.
            If newSeries.ArgumentDataMember = vbNullString Then
                newSeries.ArgumentScaleType = ScaleType.Qualitative
                newSeries.ValueScaleType = ScaleType.Numerical
                newSeries.ShowInLegend = True
                newSeries.LegendTextPattern = "{A}: {V}"
                newSeries.ArgumentDataMember = tblTable.Columns(0).ColumnName
                newSeries.ValueDataMembers.AddRange(New String() {tblTable.Columns(1).ColumnName})
                newSeries.Name = tblTable.Columns(0).ColumnName
                ' Removes padding beyond the value range on Y and lets both axes size themselves
                ' to the bound data.
                xydiagram.AxisY.VisualRange.SideMarginsValue = 0
                xydiagram.AxisY.WholeRange.SideMarginsValue = 0
                xydiagram.AxisY.Visibility = DevExpress.Utils.DefaultBoolean.True
                xydiagram.AxisY.VisualRange.Auto = True
                xydiagram.AxisX.VisualRange.Auto = True
                xydiagram.AxisX.Visibility = DevExpress.Utils.DefaultBoolean.True

            End If
            intColumn += 1
            ' Rows marked Automatic receive concrete colors from arrColor in row order, cycling
            ' indexes 0 to 29, so the 31st Automatic row reuses arrColor(0). Rows with a null
            ' color become Automatic and get no palette color in this pass.
            If tblTable.Columns.Contains("color") Then
                Dim i As Integer = 0
                chart_color()
                For Each dr As DataRow In tblTable.Rows
                    ' Only the spellings Automatic and automatic are matched; other casings pass
                    ' through unchanged.
                    If Not IsDBNull(dr("color")) AndAlso (dr("color") = "Automatic" Or dr("color") = "automatic") Then
                        Dim colou As Color = arrColor(i)
                        dr("color") = colou.Name
                        i += 1
                        If i = 30 Then
                            i = 0
                        End If
                    End If
                    If IsDBNull(dr("color")) Then
                        dr("color") = "Automatic"
                    End If
                Next
            End If

            ' Views that can color each point use the color column with ColorEach on. Pie,
            ' doughnut and funnel views take the column without ColorEach. Any other view has the
            ' color column removed from the table itself.
            If TypeOf newSeries.View Is SeriesViewColorEachSupportBase Then
                If tblTable.Columns.Contains("color") Then
                    newSeries.ColorDataMember = "color"
                End If
                CType(newSeries.View, SeriesViewColorEachSupportBase).ColorEach = True
            ElseIf SeriesViewFactory.GetViewType(newSeries.View) = ViewType.Pie Or SeriesViewFactory.GetViewType(newSeries.View) = ViewType.Pie3D Or SeriesViewFactory.GetViewType(newSeries.View) = ViewType.NestedDoughnut Or SeriesViewFactory.GetViewType(newSeries.View) = ViewType.Doughnut Or SeriesViewFactory.GetViewType(newSeries.View) = ViewType.Doughnut3D Or SeriesViewFactory.GetViewType(newSeries.View) = ViewType.Funnel Or SeriesViewFactory.GetViewType(newSeries.View) = ViewType.Funnel3D Then
                If tblTable.Columns.Contains("color") Then
                    newSeries.ColorDataMember = "color"
                End If
            Else

                If tblTable.Columns.Contains("color") Then
                    tblTable.Columns.Remove("color")
                End If
            End If
            ccSmart_graph.Series.Add(newSeries)
            ccSmart_graph.Refresh()
        Catch ex As Exception
            logg("Errors occurred in ucSmart_chart - assign_series_new2, message : " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds one swift-plot series per distinct value of column 0, using column 1 as the argument
    ''' and column 2 as the value of each row. Each series gets its own hidden secondary Y axis,
    ''' named SecondaryAxisY1, SecondaryAxisY2 and so on in dictionary order. The diagram must be a
    ''' SwiftPlotDiagram; otherwise a DirectCast throws and the error is logged.
    ''' </summary>
    Private Sub assign_series_new(ByRef tblTable As DataTable)
        Dim strFile_name As String
        Dim filesList As New Dictionary(Of String, Series)
        Try

            ccSmart_graph.Series.Clear()
            For Each drRow As DataRow In tblTable.Rows
                strFile_name = drRow(0)
                ' Only rows that join an existing series update the extremes; the first row of
                ' each key is added below without touching them. Fractional values are rounded
                ' when stored into the Integer fields.
                If filesList.ContainsKey(drRow(0)) Then
                    filesList(strFile_name).Points.Add(New SeriesPoint(drRow(1), New Object() {drRow(2)}))
                    If drRow(2) < iMin_y_axis Then
                        iMin_y_axis = drRow(2)
                    End If
                    If drRow(2) > iMax_y_Axis Then
                        iMax_y_Axis = drRow(2)
                    End If
                Else
                    Dim r_file As New Series(strFile_name, ViewType.SwiftPlot)
                    r_file.ArgumentScaleType = ScaleType.Qualitative
                    r_file.ValueScaleType = ScaleType.Numerical
                    r_file.Points.Add(New SeriesPoint(drRow(1), New Object() {drRow(2)}))
                    filesList.Add(strFile_name, r_file)
                End If
            Next
            Dim i As Object = 1
            For Each kvp As KeyValuePair(Of String, Series) In filesList
                Dim view As SwiftPlotSeriesView = TryCast(kvp.Value.View, SwiftPlotSeriesView)
                Dim axisY2 As New SwiftPlotDiagramSecondaryAxisY()
                ' A series whose view is not a swift plot is never added to the chart, though the
                ' axis counter still advances.
                If view IsNot Nothing Then
                    axisY2.Title.Text = kvp.Key
                    axisY2.Name = String.Format("SecondaryAxisY{0}", i)
                    axisY2.Visibility = DevExpress.Utils.DefaultBoolean.False
                    axisY2.WholeRange.SideMarginsValue = 0


                    ccSmart_graph.Series.Add(kvp.Value)
                    DirectCast(ccSmart_graph.Diagram, SwiftPlotDiagram).SecondaryAxesY.Add(axisY2)
                    DirectCast(TryCast(kvp.Value.View, SwiftPlotSeriesView), SwiftPlotSeriesViewBase).AxisY = axisY2
                    view.AxisY = axisY2
                End If
                i += 1
            Next kvp
            ' The primary axis spans the accumulated extremes; for example, values 4 and 9 after a
            ' fresh start give a range of 0 to 9.
            DirectCast(ccSmart_graph.Diagram, SwiftPlotDiagram).AxisY.WholeRange.SetMinMaxValues(iMin_y_axis, iMax_y_Axis)
            DirectCast(ccSmart_graph.Diagram, SwiftPlotDiagram).AxisY.VisualRange.SetMinMaxValues(iMin_y_axis, iMax_y_Axis)
        Catch ex As Exception
            logg("Errors occurred in ucSmart_chart, message : " + ex.Message)
        End Try
    End Sub
    Private Sub assign_date_series(ByRef tblTable As DataTable)
    End Sub
    ''' <summary>
    ''' Builds one bar series per column after the first, each named by translating its column name,
    ''' with column 0 as every point's argument. Each series is drawn against its own hidden
    ''' secondary Y axis scaled to its values, while the primary axis is fixed and unlabelled.
    ''' </summary>
    Private Sub assign_series(ByRef tblTable As DataTable)
        ' VB array bounds are inclusive, so these arrays have Columns.Count + 1 slots. Slots that
        ' are not filled stay Nothing or 0 and are skipped below.
        Dim series_list(tblTable.Columns.Count) As Series
        Dim i As Integer
        Dim arrLow_value(tblTable.Columns.Count) As Integer
        Dim arrHigh_value(tblTable.Columns.Count) As Integer
        Dim iCounter As Integer = 0
        Try
            For Each dcCol As DataColumn In tblTable.Columns
                ' Series index i holds column i + 1, so the pass over the last column creates
                ' nothing.
                If i < tblTable.Columns.Count - 1 Then

                    series_list(i) = New Series(translate_table.translate(tblTable.Columns(i + 1).ColumnName), ViewType.Bar)
                    series_list(i).ArgumentScaleType = ScaleType.Qualitative

                End If
                i += 1
            Next
            i = 0
            For Each dcCol As DataColumn In tblTable.Columns
                For Each drRow As DataRow In tblTable.Rows
                    ' Column 0 and null cells are skipped, and series_list(i - 1) is the series
                    ' for column i.
                    If dcCol.ColumnName <> tblTable.Columns(0).ColumnName AndAlso Not IsDBNull(drRow(i)) Then
                        series_list(i - 1).Points.Add(New SeriesPoint(drRow(0), New Object() {drRow(i)}))
                        ' Extremes start at 0, so the low never rises above 0 and the high never
                        ' falls below it; values 5, 12 and 8 give low 0 and high 12. Values beyond
                        ' the Integer range are clamped, and fractional values are rounded when
                        ' stored.
                        If IsNumeric(drRow(i)) AndAlso drRow(i) < arrLow_value(i) Then
                            If drRow(i) > Integer.MinValue Then
                                arrLow_value(i) = drRow(i)
                            Else
                                arrLow_value(i) = Integer.MinValue
                            End If
                        End If
                        If IsNumeric(drRow(i)) AndAlso drRow(i) > arrHigh_value(i) Then
                            If drRow(i) < Integer.MaxValue Then
                                arrHigh_value(i) = drRow(i)
                            Else
                                arrHigh_value(i) = Integer.MaxValue
                            End If
                        End If
                    End If
                Next
                i += 1
            Next


            ccSmart_graph.Series.Clear()
            For Each srRowColumn As Series In series_list
                If Not IsNothing(srRowColumn) Then
                    ccSmart_graph.Series.Add(srRowColumn)
                End If


                If Not IsNothing(srRowColumn) Then
                    Dim sc As New SecondaryAxisY

                    sc.Title.Text = srRowColumn.Name
                    sc.Title.Visibility = DevExpress.Utils.DefaultBoolean.True
                    sc.Visibility = DevExpress.Utils.DefaultBoolean.False
                    sc.Name = String.Format("SecondaryAxisY{0}", iCounter)

                    ' iCounter counts the series placed so far, so iCounter + 1 is the column
                    ' holding this series' extremes. The top is padded by 25%, so a high of 12
                    ' gives a maximum of 15.
                    sc.WholeRange.SetMinMaxValues(arrLow_value(iCounter + 1), arrHigh_value(iCounter + 1) * 1.25)
                    sc.VisualRange.SetMinMaxValues(arrLow_value(iCounter + 1), arrHigh_value(iCounter + 1) * 1.25)
                    sc.WholeRange.SideMarginsValue = 0
                    sc.VisualRange.SideMarginsValue = 0
                    DirectCast(ccSmart_graph.Diagram, XYDiagram).SecondaryAxesY.Add(sc)

                    ' The cast assumes a bar view, which matches how these series were created
                    ' above.
                    DirectCast(TryCast(srRowColumn.View, BarSeriesView), XYDiagramSeriesViewBase).AxisY = sc

                    iCounter += 1
                End If


            Next
            ' The primary axis is pinned to 0..1 with labels hidden, because each series is scaled
            ' by its own secondary axis.
            DirectCast(ccSmart_graph.Diagram, XYDiagram).AxisY.WholeRange.SetMinMaxValues(0, 1)
            DirectCast(ccSmart_graph.Diagram, XYDiagram).AxisY.VisualRange.SetMinMaxValues(0, 1)
            DirectCast(ccSmart_graph.Diagram, XYDiagram).AxisY.WholeRange.SideMarginsValue = 0

            DirectCast(ccSmart_graph.Diagram, XYDiagram).AxisY.Label.Visible = False
        Catch ex As Exception
            logg("Failed adding series, message : " + ex.Message)
        End Try

    End Sub

    Public Sub apply_chart_properties()
        Try
            ' The Boolean result is not checked here; a failed load has already logged and cleared
            ' the series.
            load_attention_slide_settings(Me)
            ' Titles are cleared and re-added after the load, so when a title text is set it
            ' replaces whatever titles the layout brought.
            If ChartTitle <> "" Then
                ccSmart_graph.Titles.Clear()

                ccSmart_graph.Titles.Add(chart_title)
                ccSmart_graph.Refresh()
            End If


        Catch ex As Exception
            logg("Errors occurred in uc_Smart_chart, message : " + ex.Message)
        End Try
    End Sub
    Private Sub ccSmart_graph_Click(sender As Object, e As EventArgs) Handles ccSmart_graph.Click
        ' The wizard edits a clone, so the dialog does not change the displayed chart. The saved
        ' file takes effect at the next layout load, because loading prefers an existing local
        ' file.
        Dim old_chart As ChartControl = CType(ccSmart_graph.Clone(), ChartControl)
        Dim cw As New DevExpress.XtraCharts.Wizard.ChartWizard(old_chart)
        Dim sFilename As String = ""
        Dim strDatabase_name As String = ""
        Dim strXML_directory As String = ""
        frmUserValidation.user_level = 9
        frmUserValidation.StartPosition = FormStartPosition.CenterScreen
        frmUserValidation.ShowDialog()
        ' CANCELLED does nothing and OK opens the wizard. An empty result also does nothing,
        ' because VB compares Nothing and an empty string as equal. Any other result shows a
        ' warning box.
        Select Case UCase(frmUserValidation.res)
            Case "CANCELLED"

            Case "OK"

                Try

                    If cw.ShowDialog() = DialogResult.OK Then

                        Select Case UCase(application_using_me)
                            Case "ATTENTION"
                                strXML_directory = Directory.GetCurrentDirectory & "\user_files\Attention_XML\"
                                ' For example, show 3, slide 7 and position 2 give
                                ' <company>_SHOW_ID_3_SLIDE_ID_7_POS_2.xml. The same name is the
                                ' service key and must match the name
                                ' load_attention_slide_settings builds.
                                sFilename = Directory.GetCurrentDirectory & "\user_files\Attention_XML\" & StrCompany_id & "_SHOW_ID_" & attention_slide_show_id & "_SLIDE_ID_" & attention_slide_id & "_POS_" & iChart_pos & ".xml"
                                strDatabase_name = StrCompany_id & "_SHOW_ID_" & attention_slide_show_id & "_SLIDE_ID_" & attention_slide_id & "_POS_" & iChart_pos & ".xml"
                                Directory.CreateDirectory(strXML_directory)
                                ' The file is written first and then read back line by line for
                                ' the upload, so the local copy and the uploaded rows hold the
                                ' same text.
                                old_chart.SaveToFile(sFilename)
                                objws.fensavo_save_user_settings(StrCompany_id, StrCompany_key, "Attention", "Attention", strDatabase_name, write_file_to_dataset(sFilename))
                            Case "ETOUCH"

                                strXML_directory = Directory.GetCurrentDirectory & "\user_files\eTouch_XML\"
                                ' eTouch names use only the slide id and position; for example,
                                ' slide 7 at position 2 gives <company>_SINGLE_SLIDE_ID_7_2.xml.
                                sFilename = strXML_directory & StrCompany_id & "_SINGLE_SLIDE_ID_" & eTouch_slide_id & "_" & chart_position & ".xml"
                                strDatabase_name = StrCompany_id & "_SINGLE_SLIDE_ID_" & eTouch_slide_id & "_" & chart_position & ".xml"
                                Directory.CreateDirectory(strXML_directory)
                                old_chart.SaveToFile(sFilename)

                                ' Stored under the eTouch user and EAttention, the same pair the
                                ' load path queries.
                                objws.fensavo_save_user_settings(StrCompany_id, StrCompany_key, eTouch_user, "EAttention", strDatabase_name, write_file_to_dataset(sFilename))
                            Case Else
                                ' Other applications only get a name assigned here; nothing is
                                ' saved or uploaded.
                                sFilename = ccSmart_graph.Name
                        End Select
                    End If

                Catch ex As Exception
                    logg("Errors occurred in ccSmart_graph_click, message : " + ex.Message)
                End Try
            Case Nothing

            Case Else
                MsgBox(tlFensavo.Tl(3660), MsgBoxStyle.Exclamation, "Fensavo")
        End Select
        ' The clone is disposed after the dialogs on every branch of the Select, including
        ' cancellation.
        old_chart.Dispose()

    End Sub
    ''' <summary>
    ''' Turns a text file into a DataSet holding one table with a single string column, data, and
    ''' one row per line. Line breaks are dropped, and write_datatable_to_file adds them back; an
    ''' empty file gives a table with no rows.
    ''' </summary>
    Private Function write_file_to_dataset(ByVal strFile_name As String) As DataSet
        Dim dsData As New DataSet
        Dim dtWork As New DataTable
        Dim drRow_work As DataRow
        Dim sr As New StreamReader(strFile_name)
        dtWork.Columns.Add("data", Type.GetType("System.String"))
        ' Peek returns -1 at the end of the stream, which ends the loop after the last line.
        Do While sr.Peek <> -1
            drRow_work = dtWork.NewRow
            drRow_work(0) = sr.ReadLine

            dtWork.Rows.Add(drRow_work)
        Loop
        sr.Close()
        dsData.Tables.Add(dtWork)
        Return dsData
    End Function
    ''' <summary>
    ''' Loads the saved layout into objSmart_chart's chart, preferring an existing local XML file
    ''' and otherwise fetching rows from the settings service, writing them to that file and loading
    ''' it. Returns True whenever no exception occurred, even if no file was found to load; on an
    ''' exception it logs and clears the series.
    ''' </summary>
    Private Function load_attention_slide_settings(ByVal objSmart_chart As ucSmart_chart) As Boolean
        load_attention_slide_settings = False
        Dim strProgress As String = ""
        Dim strFile_name As String
        Dim strDatabase_name As String
        Try
            Dim dsData As New DataSet
            ' A non-empty eTouch_user selects the eTouch file and key; otherwise the Attention
            ' show, slide and position are used.
            If eTouch_user <> "" Then
                strFile_name = Directory.GetCurrentDirectory & "\user_files\eTouch_XML\" & StrCompany_id & "_SINGLE_SLIDE_ID_" & eTouch_slide_id & "_" & chart_position & ".xml"
                strDatabase_name = StrCompany_id & "_SINGLE_SLIDE_ID_" & eTouch_slide_id & "_" & chart_position & ".xml"
                If Not File.Exists(strFile_name) Then
                    ' As in the Attention branch, the returned dataset is checked before its
                    ' first table is written and loaded.
                    dsData = fensavo_get_user_settings(StrCompany_id, StrCompany_key, eTouch_user, "EAttention", strDatabase_name)
                    If ds_is_valid(dsData) Then
                        write_datatable_to_file(dsData.Tables(0), strFile_name)
                    End If
                    ' Checked again because the service may return no valid data, in which case
                    ' the chart keeps its current layout.
                    If File.Exists(strFile_name) Then
                        objSmart_chart.ccSmart_graph.LoadFromFile(strFile_name)
                    End If
                Else
                    ' strProgress appears in the error log, and only this branch sets it.
                    strProgress = "4"
                    logg("load_attention_slide_settings : Filename : " & strFile_name.ToString)
                    objSmart_chart.ccSmart_graph.LoadFromFile(strFile_name)
                End If
            Else
                strFile_name = Directory.GetCurrentDirectory & "\user_files\Attention_XML\" & StrCompany_id & "_SHOW_ID_" & attention_slide_show_id & "_SLIDE_ID_" & attention_slide_id & "_POS_" & iChart_pos & ".xml"
                strDatabase_name = StrCompany_id & "_SHOW_ID_" & attention_slide_show_id & "_SLIDE_ID_" & attention_slide_id & "_POS_" & iChart_pos & ".xml"
                ' An existing local file is used without consulting the service, so a different
                ' service copy is seen only once the local file is gone.
                If File.Exists(strFile_name) Then
                    logg("Tries to load " + strFile_name)
                    objSmart_chart.ccSmart_graph.LoadFromFile(strFile_name)
                Else
                    dsData = fensavo_get_user_settings(StrCompany_id, StrCompany_key, "Attention", "Attention", strDatabase_name)
                    If ds_is_valid(dsData) Then
                        logg("Tries to write to file " + strFile_name)
                        write_datatable_to_file(dsData.Tables(0), strFile_name)
                    End If
                    If File.Exists(strFile_name) Then
                        logg("Tries to load " + strFile_name + " after writing to it.")
                        objSmart_chart.ccSmart_graph.LoadFromFile(strFile_name)
                    End If
                End If
            End If
            load_attention_slide_settings = True
        Catch ex As Exception
            logg("Errors occurred in load_attention_slide_settings, message : " + ex.Message + vbNewLine + "Progress : " + strProgress)
            objSmart_chart.ccSmart_graph.Series.Clear()
        End Try

    End Function
    ''' <summary>
    ''' Joins column 0 of every row, each followed by a line break, and appends the text to the
    ''' file, creating the file if needed. Both callers here run it only when the file did not
    ''' exist, so the append acts as a fresh write.
    ''' </summary>
    Private Sub write_datatable_to_file(ByVal dtData As DataTable, ByVal strFile_name As String)
        Dim strData As String
        Try
            For Each dr As DataRow In dtData.Rows
                strData += dr(0) + vbNewLine
            Next
            My.Computer.FileSystem.WriteAllText(strFile_name, strData, True)
        Catch ex As Exception
            logg("ucOverviewTable.write_datatable_to_file: " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Subscribed to CustomDrawSeriesPoint but leaves the event arguments untouched, so each point
    ''' keeps the appearance its series and view give it.
    ''' </summary>
    Private Sub ccSmart_graph_CustomDrawSeries(sender As Object, e As CustomDrawSeriesPointEventArgs) Handles ccSmart_graph.CustomDrawSeriesPoint
    End Sub
End Class
