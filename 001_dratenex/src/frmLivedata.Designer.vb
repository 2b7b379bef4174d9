<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLivedata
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
        Dim XyDiagram2 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim LineSeriesView2 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Dim LineSeriesView1 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLivedata))
        Me.bgwLoad_settings = New System.ComponentModel.BackgroundWorker()
        Me.timPrint_buffers = New System.Windows.Forms.Timer(Me.components)
        Me.tblpGraph_min_max = New System.Windows.Forms.TableLayoutPanel()
        Me.chartLivedata = New DevExpress.XtraCharts.ChartControl()
        Me.ToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.pnlCurrent_value_panel = New System.Windows.Forms.TableLayoutPanel()
        Me.bwData_loader = New System.ComponentModel.BackgroundWorker()
        Me.tmrStartform = New System.Windows.Forms.Timer(Me.components)
        Me.timAdjust_y_axis = New System.Windows.Forms.Timer(Me.components)
        Me.timAdd_series = New System.Windows.Forms.Timer(Me.components)
        Me.tblpGraph_min_max.SuspendLayout()
        CType(Me.chartLivedata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'timPrint_buffers
        '
        Me.timPrint_buffers.Interval = 1000
        '
        'tblpGraph_min_max
        '
        Me.tblpGraph_min_max.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tblpGraph_min_max.ColumnCount = 2
        Me.tblpGraph_min_max.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpGraph_min_max.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 156.0!))
        Me.tblpGraph_min_max.Controls.Add(Me.chartLivedata, 0, 0)
        Me.tblpGraph_min_max.Controls.Add(Me.pnlCurrent_value_panel, 1, 0)
        Me.tblpGraph_min_max.Location = New System.Drawing.Point(0, -1)
        Me.tblpGraph_min_max.Name = "tblpGraph_min_max"
        Me.tblpGraph_min_max.RowCount = 1
        Me.tblpGraph_min_max.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpGraph_min_max.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpGraph_min_max.Size = New System.Drawing.Size(1009, 663)
        Me.tblpGraph_min_max.TabIndex = 34
        '
        'chartLivedata
        '
        Me.chartLivedata.CrosshairOptions.ArgumentLineColor = System.Drawing.Color.Black
        Me.chartLivedata.CrosshairOptions.CrosshairLabelMode = DevExpress.XtraCharts.CrosshairLabelMode.ShowForNearestSeries
        Me.chartLivedata.CrosshairOptions.HighlightPoints = False
        Me.chartLivedata.CrosshairOptions.ShowArgumentLine = False
        XyDiagram2.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram2.AxisY.VisibleInPanesSerializable = "-1"
        Me.chartLivedata.Diagram = XyDiagram2
        Me.chartLivedata.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chartLivedata.Legend.AlignmentHorizontal = DevExpress.XtraCharts.LegendAlignmentHorizontal.Left
        Me.chartLivedata.Legend.AlignmentVertical = DevExpress.XtraCharts.LegendAlignmentVertical.TopOutside
        Me.chartLivedata.Legend.Direction = DevExpress.XtraCharts.LegendDirection.LeftToRight
        Me.chartLivedata.Legend.Name = "Default Legend"
        Me.chartLivedata.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.chartLivedata.Location = New System.Drawing.Point(3, 3)
        Me.chartLivedata.Name = "chartLivedata"
        Series2.Name = "Series 1"
        Series2.View = LineSeriesView2
        Me.chartLivedata.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series2}
        Me.chartLivedata.SeriesTemplate.View = LineSeriesView1
        Me.chartLivedata.Size = New System.Drawing.Size(847, 657)
        Me.chartLivedata.TabIndex = 31
        Me.chartLivedata.ToolTipController = Me.ToolTipController
        Me.chartLivedata.ToolTipEnabled = DevExpress.Utils.DefaultBoolean.[True]
        Me.chartLivedata.ToolTipOptions.ShowForPoints = False
        Me.chartLivedata.ToolTipOptions.ShowForSeries = True
        Me.chartLivedata.ToolTipOptions.Tag = "{A}:{V}"
        '
        'ToolTipController
        '
        Me.ToolTipController.AutoPopDelay = 10000
        Me.ToolTipController.InitialDelay = 100
        Me.ToolTipController.ReshowDelay = 10000
        '
        'pnlCurrent_value_panel
        '
        Me.pnlCurrent_value_panel.ColumnCount = 1
        Me.pnlCurrent_value_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.pnlCurrent_value_panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlCurrent_value_panel.Location = New System.Drawing.Point(856, 3)
        Me.pnlCurrent_value_panel.Name = "pnlCurrent_value_panel"
        Me.pnlCurrent_value_panel.RowCount = 1
        Me.pnlCurrent_value_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.pnlCurrent_value_panel.Size = New System.Drawing.Size(150, 657)
        Me.pnlCurrent_value_panel.TabIndex = 26
        '
        'bwData_loader
        '
        Me.bwData_loader.WorkerReportsProgress = True
        '
        'tmrStartform
        '
        Me.tmrStartform.Interval = 1000
        '
        'timAdjust_y_axis
        '
        Me.timAdjust_y_axis.Interval = 30000
        '
        'timAdd_series
        '
        Me.timAdd_series.Interval = 800
        '
        'frmLivedata
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.tblpGraph_min_max)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmLivedata"
        Me.Text = "frmLivedatavb"
        Me.tblpGraph_min_max.ResumeLayout(False)
        CType(XyDiagram2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chartLivedata, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bgwLoad_settings As System.ComponentModel.BackgroundWorker
    Friend WithEvents timPrint_buffers As System.Windows.Forms.Timer
    Friend WithEvents tblpGraph_min_max As System.Windows.Forms.TableLayoutPanel
    Private WithEvents chartLivedata As DevExpress.XtraCharts.ChartControl
    Friend WithEvents ToolTipController As DevExpress.Utils.ToolTipController
    Friend WithEvents bwData_loader As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrStartform As Timer
    Friend WithEvents timAdjust_y_axis As Timer
    Friend WithEvents timAdd_series As Timer
    Friend WithEvents pnlCurrent_value_panel As TableLayoutPanel
End Class
