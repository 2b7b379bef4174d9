Partial Public Class frmDashboard_object_viewer
    Inherits DevExpress.XtraEditors.XtraForm
#Region "Interfaces"
    Implements IDashboardObject, _
IDashboardObjectTextScaling, _
IDashboardStatusViewClient
#End Region

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDashboard_object_viewer))
        Me.scPivot_grid_split = New System.Windows.Forms.SplitContainer()
        Me.ccPivotChart = New DevExpress.XtraCharts.ChartControl()
        Me.pgGrid = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.PivotGridField1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.bgwLoad_data = New System.ComponentModel.BackgroundWorker()
        Me.timUpdate_frequency = New System.Windows.Forms.Timer(Me.components)
        Me.tabObject_viewer = New DevExpress.XtraTab.XtraTabControl()
        Me.tabpGrid = New DevExpress.XtraTab.XtraTabPage()
        Me.gcGrid = New DevExpress.XtraGrid.GridControl()
        Me.gvGrid = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tabpGraph = New DevExpress.XtraTab.XtraTabPage()
        Me.tabpGauge = New DevExpress.XtraTab.XtraTabPage()
        Me.tabpWebsite = New DevExpress.XtraTab.XtraTabPage()
        Me.wbBrowser = New System.Windows.Forms.WebBrowser()
        Me.tabpExcel = New DevExpress.XtraTab.XtraTabPage()
        Me.sshExcel = New DevExpress.XtraSpreadsheet.SpreadsheetControl()
        Me.tabpPdf = New DevExpress.XtraTab.XtraTabPage()
        Me.pdfViewer = New DevExpress.XtraPdfViewer.PdfViewer()
        Me.tabpObjects = New DevExpress.XtraTab.XtraTabPage()
        Me.timText_update = New System.Windows.Forms.Timer(Me.components)
        Me.scObject_viewer = New System.Windows.Forms.SplitContainer()
        Me.lblHeader_text = New DevExpress.XtraEditors.LabelControl()
        CType(Me.scPivot_grid_split, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scPivot_grid_split.Panel1.SuspendLayout()
        Me.scPivot_grid_split.Panel2.SuspendLayout()
        Me.scPivot_grid_split.SuspendLayout()
        CType(Me.ccPivotChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pgGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabObject_viewer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabObject_viewer.SuspendLayout()
        Me.tabpGrid.SuspendLayout()
        CType(Me.gcGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpGraph.SuspendLayout()
        Me.tabpWebsite.SuspendLayout()
        Me.tabpExcel.SuspendLayout()
        Me.tabpPdf.SuspendLayout()
        CType(Me.scObject_viewer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scObject_viewer.Panel1.SuspendLayout()
        Me.scObject_viewer.Panel2.SuspendLayout()
        Me.scObject_viewer.SuspendLayout()
        Me.SuspendLayout()
        '
        'scPivot_grid_split
        '
        Me.scPivot_grid_split.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scPivot_grid_split.Location = New System.Drawing.Point(0, 0)
        Me.scPivot_grid_split.Name = "scPivot_grid_split"
        Me.scPivot_grid_split.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'scPivot_grid_split.Panel1
        '
        Me.scPivot_grid_split.Panel1.Controls.Add(Me.ccPivotChart)
        Me.scPivot_grid_split.Panel1MinSize = 1
        '
        'scPivot_grid_split.Panel2
        '
        Me.scPivot_grid_split.Panel2.Controls.Add(Me.pgGrid)
        Me.scPivot_grid_split.Panel2MinSize = 1
        Me.scPivot_grid_split.Size = New System.Drawing.Size(1008, 276)
        Me.scPivot_grid_split.SplitterDistance = 122
        Me.scPivot_grid_split.TabIndex = 2
        '
        'ccPivotChart
        '
        Me.ccPivotChart.BorderOptions.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ccPivotChart.BorderOptions.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ccPivotChart.DataSource = Me.pgGrid
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        Me.ccPivotChart.Diagram = XyDiagram1
        Me.ccPivotChart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ccPivotChart.Legend.MaxHorizontalPercentage = 30.0R
        Me.ccPivotChart.Legend.Name = "Default Legend"
        Me.ccPivotChart.Location = New System.Drawing.Point(0, 0)
        Me.ccPivotChart.Name = "ccPivotChart"
        Me.ccPivotChart.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        Me.ccPivotChart.SeriesDataMember = "Series"
        Me.ccPivotChart.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ccPivotChart.SeriesTemplate.ArgumentDataMember = "Arguments"
        Me.ccPivotChart.SeriesTemplate.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Me.ccPivotChart.SeriesTemplate.SeriesDataMember = "Series"
        Me.ccPivotChart.SeriesTemplate.ValueDataMembersSerializable = "Values"
        Me.ccPivotChart.Size = New System.Drawing.Size(1008, 122)
        Me.ccPivotChart.TabIndex = 1
        '
        'pgGrid
        '
        Me.pgGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pgGrid.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.PivotGridField1, Me.PivotGridField2})
        Me.pgGrid.Location = New System.Drawing.Point(0, 0)
        Me.pgGrid.Name = "pgGrid"
        Me.pgGrid.OptionsChartDataSource.ProvideColumnCustomTotals = True
        Me.pgGrid.OptionsChartDataSource.ProvideColumnTotals = True
        Me.pgGrid.OptionsChartDataSource.ProvideRowCustomTotals = True
        Me.pgGrid.OptionsChartDataSource.ProvideRowGrandTotals = True
        Me.pgGrid.OptionsChartDataSource.ProvideRowTotals = True
        Me.pgGrid.OptionsChartDataSource.SelectionOnly = False
        Me.pgGrid.Size = New System.Drawing.Size(1008, 150)
        Me.pgGrid.TabIndex = 0
        '
        'PivotGridField1
        '
        Me.PivotGridField1.AreaIndex = 0
        Me.PivotGridField1.Name = "PivotGridField1"
        '
        'PivotGridField2
        '
        Me.PivotGridField2.AreaIndex = 1
        Me.PivotGridField2.Name = "PivotGridField2"
        '
        'bgwLoad_data
        '
        '
        'timUpdate_frequency
        '
        '
        'tabObject_viewer
        '
        Me.tabObject_viewer.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tabObject_viewer.Appearance.Options.UseBackColor = True
        Me.tabObject_viewer.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.tabObject_viewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabObject_viewer.Location = New System.Drawing.Point(0, 0)
        Me.tabObject_viewer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.tabObject_viewer.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tabObject_viewer.Margin = New System.Windows.Forms.Padding(0)
        Me.tabObject_viewer.Name = "tabObject_viewer"
        Me.tabObject_viewer.SelectedTabPage = Me.tabpGrid
        Me.tabObject_viewer.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[True]
        Me.tabObject_viewer.Size = New System.Drawing.Size(1008, 298)
        Me.tabObject_viewer.TabIndex = 3
        Me.tabObject_viewer.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabpGraph, Me.tabpGrid, Me.tabpGauge, Me.tabpWebsite, Me.tabpExcel, Me.tabpPdf, Me.tabpObjects})
        '
        'tabpGrid
        '
        Me.tabpGrid.Controls.Add(Me.gcGrid)
        Me.tabpGrid.Margin = New System.Windows.Forms.Padding(0)
        Me.tabpGrid.Name = "tabpGrid"
        Me.tabpGrid.Size = New System.Drawing.Size(1008, 276)
        Me.tabpGrid.Text = "tabpGrids"
        '
        'gcGrid
        '
        Me.gcGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcGrid.Location = New System.Drawing.Point(0, 0)
        Me.gcGrid.MainView = Me.gvGrid
        Me.gcGrid.Margin = New System.Windows.Forms.Padding(0)
        Me.gcGrid.Name = "gcGrid"
        Me.gcGrid.Size = New System.Drawing.Size(1008, 276)
        Me.gcGrid.TabIndex = 0
        Me.gcGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvGrid})
        '
        'gvGrid
        '
        Me.gvGrid.GridControl = Me.gcGrid
        Me.gvGrid.Name = "gvGrid"
        Me.gvGrid.OptionsBehavior.Editable = False
        Me.gvGrid.OptionsLayout.Columns.StoreAllOptions = True
        Me.gvGrid.OptionsLayout.Columns.StoreAppearance = True
        Me.gvGrid.OptionsLayout.StoreAllOptions = True
        Me.gvGrid.OptionsLayout.StoreAppearance = True
        Me.gvGrid.OptionsLayout.StoreFormatRules = True
        Me.gvGrid.OptionsSelection.MultiSelect = True
        Me.gvGrid.OptionsView.RowAutoHeight = True
        Me.gvGrid.OptionsView.ShowGroupPanel = False
        '
        'tabpGraph
        '
        Me.tabpGraph.Controls.Add(Me.scPivot_grid_split)
        Me.tabpGraph.Name = "tabpGraph"
        Me.tabpGraph.Size = New System.Drawing.Size(1008, 276)
        Me.tabpGraph.Text = "tabpGraphs"
        '
        'tabpGauge
        '
        Me.tabpGauge.Name = "tabpGauge"
        Me.tabpGauge.Size = New System.Drawing.Size(1008, 276)
        Me.tabpGauge.Text = "tabpGauge"
        '
        'tabpWebsite
        '
        Me.tabpWebsite.Controls.Add(Me.wbBrowser)
        Me.tabpWebsite.Name = "tabpWebsite"
        Me.tabpWebsite.Size = New System.Drawing.Size(1008, 276)
        Me.tabpWebsite.Text = "tabpWebsite"
        '
        'wbBrowser
        '
        Me.wbBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbBrowser.IsWebBrowserContextMenuEnabled = False
        Me.wbBrowser.Location = New System.Drawing.Point(0, 0)
        Me.wbBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbBrowser.Name = "wbBrowser"
        Me.wbBrowser.ScriptErrorsSuppressed = True
        Me.wbBrowser.Size = New System.Drawing.Size(1008, 276)
        Me.wbBrowser.TabIndex = 0
        '
        'tabpExcel
        '
        Me.tabpExcel.Controls.Add(Me.sshExcel)
        Me.tabpExcel.Name = "tabpExcel"
        Me.tabpExcel.Size = New System.Drawing.Size(1008, 276)
        Me.tabpExcel.Text = "tabpExcel"
        '
        'sshExcel
        '
        Me.sshExcel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sshExcel.Location = New System.Drawing.Point(0, 0)
        Me.sshExcel.Name = "sshExcel"
        Me.sshExcel.Size = New System.Drawing.Size(1008, 276)
        Me.sshExcel.TabIndex = 0
        Me.sshExcel.Text = "SpreadsheetControl1"
        '
        'tabpPdf
        '
        Me.tabpPdf.Controls.Add(Me.pdfViewer)
        Me.tabpPdf.Name = "tabpPdf"
        Me.tabpPdf.Size = New System.Drawing.Size(1008, 276)
        Me.tabpPdf.Text = "tabpPDF"
        '
        'pdfViewer
        '
        Me.pdfViewer.DetachStreamAfterLoadComplete = True
        Me.pdfViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pdfViewer.Location = New System.Drawing.Point(0, 0)
        Me.pdfViewer.Name = "pdfViewer"
        Me.pdfViewer.NavigationPaneInitialVisibility = DevExpress.XtraPdfViewer.PdfNavigationPaneVisibility.Hidden
        Me.pdfViewer.Size = New System.Drawing.Size(1008, 276)
        Me.pdfViewer.TabIndex = 0
        '
        'tabpObjects
        '
        Me.tabpObjects.Appearance.PageClient.BackColor = System.Drawing.Color.Transparent
        Me.tabpObjects.Appearance.PageClient.Options.UseBackColor = True
        Me.tabpObjects.Margin = New System.Windows.Forms.Padding(0)
        Me.tabpObjects.Name = "tabpObjects"
        Me.tabpObjects.Size = New System.Drawing.Size(1008, 276)
        Me.tabpObjects.Text = "tabpObjects"
        '
        'timText_update
        '
        '
        'scObject_viewer
        '
        Me.scObject_viewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scObject_viewer.Location = New System.Drawing.Point(0, 0)
        Me.scObject_viewer.Margin = New System.Windows.Forms.Padding(0)
        Me.scObject_viewer.Name = "scObject_viewer"
        Me.scObject_viewer.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'scObject_viewer.Panel1
        '
        Me.scObject_viewer.Panel1.Controls.Add(Me.lblHeader_text)
        Me.scObject_viewer.Panel1MinSize = 1
        '
        'scObject_viewer.Panel2
        '
        Me.scObject_viewer.Panel2.Controls.Add(Me.tabObject_viewer)
        Me.scObject_viewer.Panel2MinSize = 1
        Me.scObject_viewer.Size = New System.Drawing.Size(1008, 661)
        Me.scObject_viewer.SplitterDistance = 359
        Me.scObject_viewer.TabIndex = 6
        '
        'lblHeader_text
        '
        Me.lblHeader_text.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.lblHeader_text.Location = New System.Drawing.Point(454, 155)
        Me.lblHeader_text.Name = "lblHeader_text"
        Me.lblHeader_text.Size = New System.Drawing.Size(55, 13)
        Me.lblHeader_text.TabIndex = 0
        Me.lblHeader_text.Text = "Headertext"
        '
        'frmDashboard_object_viewer
        '
        Me.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Appearance.Options.UseForeColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.scObject_viewer)
        Me.IconOptions.Icon = CType(resources.GetObject("frmDashboard_object_viewer.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmDashboard_object_viewer"
        Me.Text = "frmDashboard_graph_viewer"
        Me.scPivot_grid_split.Panel1.ResumeLayout(False)
        Me.scPivot_grid_split.Panel2.ResumeLayout(False)
        CType(Me.scPivot_grid_split, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scPivot_grid_split.ResumeLayout(False)
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ccPivotChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pgGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabObject_viewer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabObject_viewer.ResumeLayout(False)
        Me.tabpGrid.ResumeLayout(False)
        CType(Me.gcGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpGraph.ResumeLayout(False)
        Me.tabpWebsite.ResumeLayout(False)
        Me.tabpExcel.ResumeLayout(False)
        Me.tabpPdf.ResumeLayout(False)
        Me.scObject_viewer.Panel1.ResumeLayout(False)
        Me.scObject_viewer.Panel1.PerformLayout()
        Me.scObject_viewer.Panel2.ResumeLayout(False)
        CType(Me.scObject_viewer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scObject_viewer.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents scPivot_grid_split As SplitContainer
    Friend WithEvents ccPivotChart As DevExpress.XtraCharts.ChartControl
    Friend WithEvents pgGrid As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents PivotGridField1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents bgwLoad_data As ComponentModel.BackgroundWorker
    Friend WithEvents timUpdate_frequency As Timer
    Friend WithEvents tabObject_viewer As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabpGraph As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabpGrid As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gcGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvGrid As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents tabpGauge As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabpWebsite As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabpExcel As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents wbBrowser As WebBrowser
    Friend WithEvents sshExcel As DevExpress.XtraSpreadsheet.SpreadsheetControl
    Friend WithEvents timText_update As Timer
    Friend WithEvents tabpPdf As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents pdfViewer As DevExpress.XtraPdfViewer.PdfViewer
    Friend WithEvents scObject_viewer As SplitContainer
    Friend WithEvents lblHeader_text As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tabpObjects As DevExpress.XtraTab.XtraTabPage
End Class
