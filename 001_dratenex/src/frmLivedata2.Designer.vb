<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLivedata2
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim LineSeriesView1 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Dim LineSeriesView2 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Me.tabLivedata = New DevExpress.XtraTab.XtraTabControl()
        Me.tabpGrid = New DevExpress.XtraTab.XtraTabPage()
        Me.tabpGraph = New DevExpress.XtraTab.XtraTabPage()
        Me.bwData_loader = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_settings = New System.ComponentModel.BackgroundWorker()
        Me.tmrStartform = New System.Windows.Forms.Timer(Me.components)
        Me.pnlCurrent_value_panel = New System.Windows.Forms.TableLayoutPanel()
        Me.timAdjust_y_axis = New System.Windows.Forms.Timer(Me.components)
        Me.timPrint_buffers = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.tblpGraph_min_max = New System.Windows.Forms.TableLayoutPanel()
        Me.chartLivedata = New DevExpress.XtraCharts.ChartControl()
        Me.timAdd_series = New System.Windows.Forms.Timer(Me.components)
        CType(Me.tabLivedata, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabLivedata.SuspendLayout()
        Me.tabpGraph.SuspendLayout()
        Me.tblpGraph_min_max.SuspendLayout()
        CType(Me.chartLivedata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabLivedata
        '
        Me.tabLivedata.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabLivedata.Location = New System.Drawing.Point(0, 0)
        Me.tabLivedata.Name = "tabLivedata"
        Me.tabLivedata.SelectedTabPage = Me.tabpGrid
        Me.tabLivedata.Size = New System.Drawing.Size(1008, 661)
        Me.tabLivedata.TabIndex = 0
        Me.tabLivedata.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabpGrid, Me.tabpGraph})
        '
        'tabpGrid
        '
        Me.tabpGrid.Name = "tabpGrid"
        Me.tabpGrid.Size = New System.Drawing.Size(1002, 633)
        Me.tabpGrid.Text = "Grid"
        '
        'tabpGraph
        '
        Me.tabpGraph.Controls.Add(Me.tblpGraph_min_max)
        Me.tabpGraph.Name = "tabpGraph"
        Me.tabpGraph.Size = New System.Drawing.Size(1002, 633)
        Me.tabpGraph.Text = "Livedata"
        '
        'bwData_loader
        '
        Me.bwData_loader.WorkerReportsProgress = True
        '
        'tmrStartform
        '
        Me.tmrStartform.Interval = 1000
        '
        'pnlCurrent_value_panel
        '
        Me.pnlCurrent_value_panel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlCurrent_value_panel.ColumnCount = 1
        Me.pnlCurrent_value_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.pnlCurrent_value_panel.Location = New System.Drawing.Point(843, 3)
        Me.pnlCurrent_value_panel.Name = "pnlCurrent_value_panel"
        Me.pnlCurrent_value_panel.RowCount = 1
        Me.pnlCurrent_value_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 657.0!))
        Me.pnlCurrent_value_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 657.0!))
        Me.pnlCurrent_value_panel.Size = New System.Drawing.Size(150, 621)
        Me.pnlCurrent_value_panel.TabIndex = 26
        '
        'timAdjust_y_axis
        '
        Me.timAdjust_y_axis.Interval = 30000
        '
        'timPrint_buffers
        '
        Me.timPrint_buffers.Interval = 1000
        '
        'ToolTipController
        '
        Me.ToolTipController.AutoPopDelay = 10000
        Me.ToolTipController.InitialDelay = 100
        Me.ToolTipController.ReshowDelay = 10000
        '
        'tblpGraph_min_max
        '
        Me.tblpGraph_min_max.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblpGraph_min_max.ColumnCount = 2
        Me.tblpGraph_min_max.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpGraph_min_max.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 156.0!))
        Me.tblpGraph_min_max.Controls.Add(Me.chartLivedata, 0, 0)
        Me.tblpGraph_min_max.Controls.Add(Me.pnlCurrent_value_panel, 1, 0)
        Me.tblpGraph_min_max.Location = New System.Drawing.Point(3, 3)
        Me.tblpGraph_min_max.Name = "tblpGraph_min_max"
        Me.tblpGraph_min_max.RowCount = 1
        Me.tblpGraph_min_max.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpGraph_min_max.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpGraph_min_max.Size = New System.Drawing.Size(996, 627)
        Me.tblpGraph_min_max.TabIndex = 35
        '
        'chartLivedata
        '
        Me.chartLivedata.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chartLivedata.CrosshairOptions.ArgumentLineColor = System.Drawing.Color.Black
        Me.chartLivedata.CrosshairOptions.CrosshairLabelMode = DevExpress.XtraCharts.CrosshairLabelMode.ShowForNearestSeries
        Me.chartLivedata.CrosshairOptions.HighlightPoints = False
        Me.chartLivedata.CrosshairOptions.ShowArgumentLine = False
        Me.chartLivedata.DataBindings = Nothing
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        Me.chartLivedata.Diagram = XyDiagram1
        Me.chartLivedata.Legend.AlignmentHorizontal = DevExpress.XtraCharts.LegendAlignmentHorizontal.Left
        Me.chartLivedata.Legend.AlignmentVertical = DevExpress.XtraCharts.LegendAlignmentVertical.TopOutside
        Me.chartLivedata.Legend.Direction = DevExpress.XtraCharts.LegendDirection.LeftToRight
        Me.chartLivedata.Legend.Name = "Default Legend"
        Me.chartLivedata.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.chartLivedata.Location = New System.Drawing.Point(3, 3)
        Me.chartLivedata.Name = "chartLivedata"
        Series1.Name = "Series 1"
        Series1.View = LineSeriesView1
        Me.chartLivedata.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1}
        Me.chartLivedata.SeriesTemplate.View = LineSeriesView2
        Me.chartLivedata.Size = New System.Drawing.Size(834, 621)
        Me.chartLivedata.TabIndex = 31
        Me.chartLivedata.ToolTipController = Me.ToolTipController
        Me.chartLivedata.ToolTipEnabled = DevExpress.Utils.DefaultBoolean.[True]
        Me.chartLivedata.ToolTipOptions.ShowForPoints = False
        Me.chartLivedata.ToolTipOptions.ShowForSeries = True
        Me.chartLivedata.ToolTipOptions.Tag = "{A}:{V}"
        '
        'timAdd_series
        '
        Me.timAdd_series.Interval = 800
        '
        'frmLivedata2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.tabLivedata)
        Me.Name = "frmLivedata2"
        Me.Text = "frmLivedata2"
        CType(Me.tabLivedata, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabLivedata.ResumeLayout(False)
        Me.tabpGraph.ResumeLayout(False)
        Me.tblpGraph_min_max.ResumeLayout(False)
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chartLivedata, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tabLivedata As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabpGrid As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabpGraph As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tblpGraph_min_max As TableLayoutPanel
    Private WithEvents chartLivedata As DevExpress.XtraCharts.ChartControl
    Friend WithEvents ToolTipController As DevExpress.Utils.ToolTipController
    Friend WithEvents pnlCurrent_value_panel As TableLayoutPanel
    Friend WithEvents bwData_loader As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoad_settings As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrStartform As System.Windows.Forms.Timer
    Friend WithEvents timAdjust_y_axis As System.Windows.Forms.Timer
    Friend WithEvents timPrint_buffers As System.Windows.Forms.Timer
    Friend WithEvents timAdd_series As System.Windows.Forms.Timer
End Class
