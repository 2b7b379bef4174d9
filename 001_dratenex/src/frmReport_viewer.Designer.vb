Partial Class frmReport_viewer
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim XyDiagram2 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim XyDiagram3 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim XyDiagram4 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReport_viewer))
        Me.tcMain = New System.Windows.Forms.TabControl()
        Me.tbpSelection = New System.Windows.Forms.TabPage()
        Me.gcSelection = New DevExpress.XtraGrid.GridControl()
        Me.gvSelection = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tbpGrid = New System.Windows.Forms.TabPage()
        Me.gcGrid = New DevExpress.XtraGrid.GridControl()
        Me.gvGrid = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tbpChart = New System.Windows.Forms.TabPage()
        Me.ccChart = New DevExpress.XtraCharts.ChartControl()
        Me.tbpPivotGrid = New System.Windows.Forms.TabPage()
        Me.scPivot_grid_split = New System.Windows.Forms.SplitContainer()
        Me.ccPivotChart = New DevExpress.XtraCharts.ChartControl()
        Me.pgGrid = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.PivotGridField1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.tbpPivotChart = New System.Windows.Forms.TabPage()
        Me.tabpSecondaryPivotGrid = New System.Windows.Forms.TabPage()
        Me.scPivot_grid_split2 = New System.Windows.Forms.SplitContainer()
        Me.ccPivotChart2 = New DevExpress.XtraCharts.ChartControl()
        Me.pgGrid2 = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.PivotGridField3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField4 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.tabpPivotGridComparison = New System.Windows.Forms.TabPage()
        Me.ccComaprison_chart = New DevExpress.XtraCharts.ChartControl()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnExport = New System.Windows.Forms.Button()
        Me.cbxLayouts = New System.Windows.Forms.ComboBox()
        Me.btnLoad_layout = New System.Windows.Forms.Button()
        Me.btnSave_layout = New System.Windows.Forms.Button()
        Me.btnUpdate_layout = New System.Windows.Forms.Button()
        Me.btnChart_wizard = New System.Windows.Forms.Button()
        Me.btnDelete_layout = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnHide_grid = New System.Windows.Forms.Button()
        Me.btnShow_grid = New System.Windows.Forms.Button()
        Me.btnCreate_unbound = New System.Windows.Forms.Button()
        Me.tcMain.SuspendLayout()
        Me.tbpSelection.SuspendLayout()
        CType(Me.gcSelection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSelection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpGrid.SuspendLayout()
        CType(Me.gcGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpChart.SuspendLayout()
        CType(Me.ccChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpPivotGrid.SuspendLayout()
        CType(Me.scPivot_grid_split, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scPivot_grid_split.Panel1.SuspendLayout()
        Me.scPivot_grid_split.Panel2.SuspendLayout()
        Me.scPivot_grid_split.SuspendLayout()
        CType(Me.ccPivotChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pgGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpSecondaryPivotGrid.SuspendLayout()
        CType(Me.scPivot_grid_split2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scPivot_grid_split2.Panel1.SuspendLayout()
        Me.scPivot_grid_split2.Panel2.SuspendLayout()
        Me.scPivot_grid_split2.SuspendLayout()
        CType(Me.ccPivotChart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pgGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpPivotGridComparison.SuspendLayout()
        CType(Me.ccComaprison_chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tcMain
        '
        Me.tcMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tcMain.Controls.Add(Me.tbpSelection)
        Me.tcMain.Controls.Add(Me.tbpGrid)
        Me.tcMain.Controls.Add(Me.tbpChart)
        Me.tcMain.Controls.Add(Me.tbpPivotGrid)
        Me.tcMain.Controls.Add(Me.tbpPivotChart)
        Me.tcMain.Controls.Add(Me.tabpSecondaryPivotGrid)
        Me.tcMain.Controls.Add(Me.tabpPivotGridComparison)
        Me.tcMain.Location = New System.Drawing.Point(0, 0)
        Me.tcMain.Name = "tcMain"
        Me.tcMain.SelectedIndex = 0
        Me.tcMain.Size = New System.Drawing.Size(1008, 698)
        Me.tcMain.TabIndex = 0
        '
        'tbpSelection
        '
        Me.tbpSelection.Controls.Add(Me.gcSelection)
        Me.tbpSelection.Location = New System.Drawing.Point(4, 22)
        Me.tbpSelection.Name = "tbpSelection"
        Me.tbpSelection.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpSelection.Size = New System.Drawing.Size(1000, 672)
        Me.tbpSelection.TabIndex = 0
        Me.tbpSelection.Text = "tbpSelection"
        Me.tbpSelection.UseVisualStyleBackColor = True
        '
        'gcSelection
        '
        Me.gcSelection.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSelection.Location = New System.Drawing.Point(3, 3)
        Me.gcSelection.MainView = Me.gvSelection
        Me.gcSelection.Name = "gcSelection"
        Me.gcSelection.Size = New System.Drawing.Size(994, 666)
        Me.gcSelection.TabIndex = 0
        Me.gcSelection.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSelection})
        '
        'gvSelection
        '
        Me.gvSelection.GridControl = Me.gcSelection
        Me.gvSelection.Name = "gvSelection"
        Me.gvSelection.OptionsBehavior.Editable = False
        Me.gvSelection.OptionsView.ShowGroupPanel = False
        '
        'tbpGrid
        '
        Me.tbpGrid.Controls.Add(Me.gcGrid)
        Me.tbpGrid.Location = New System.Drawing.Point(4, 22)
        Me.tbpGrid.Name = "tbpGrid"
        Me.tbpGrid.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpGrid.Size = New System.Drawing.Size(1000, 672)
        Me.tbpGrid.TabIndex = 1
        Me.tbpGrid.Text = "tbpGrid"
        Me.tbpGrid.UseVisualStyleBackColor = True
        '
        'gcGrid
        '
        Me.gcGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcGrid.Location = New System.Drawing.Point(3, 3)
        Me.gcGrid.MainView = Me.gvGrid
        Me.gcGrid.Name = "gcGrid"
        Me.gcGrid.Size = New System.Drawing.Size(994, 666)
        Me.gcGrid.TabIndex = 0
        Me.gcGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvGrid})
        '
        'gvGrid
        '
        Me.gvGrid.GridControl = Me.gcGrid
        Me.gvGrid.Name = "gvGrid"
        '
        'tbpChart
        '
        Me.tbpChart.Controls.Add(Me.ccChart)
        Me.tbpChart.Location = New System.Drawing.Point(4, 22)
        Me.tbpChart.Name = "tbpChart"
        Me.tbpChart.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpChart.Size = New System.Drawing.Size(1000, 672)
        Me.tbpChart.TabIndex = 2
        Me.tbpChart.Text = "tbpChart"
        Me.tbpChart.UseVisualStyleBackColor = True
        '
        'ccChart
        '
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        Me.ccChart.Diagram = XyDiagram1
        Me.ccChart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ccChart.Legend.Name = "Default Legend"
        Me.ccChart.Location = New System.Drawing.Point(3, 3)
        Me.ccChart.Name = "ccChart"
        Series1.Name = "Series 1"
        Me.ccChart.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1}
        Me.ccChart.Size = New System.Drawing.Size(994, 666)
        Me.ccChart.TabIndex = 0
        '
        'tbpPivotGrid
        '
        Me.tbpPivotGrid.Controls.Add(Me.scPivot_grid_split)
        Me.tbpPivotGrid.Location = New System.Drawing.Point(4, 22)
        Me.tbpPivotGrid.Name = "tbpPivotGrid"
        Me.tbpPivotGrid.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpPivotGrid.Size = New System.Drawing.Size(1000, 672)
        Me.tbpPivotGrid.TabIndex = 3
        Me.tbpPivotGrid.Text = "tbpPivotGrid"
        Me.tbpPivotGrid.UseVisualStyleBackColor = True
        '
        'scPivot_grid_split
        '
        Me.scPivot_grid_split.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.scPivot_grid_split.Location = New System.Drawing.Point(3, 3)
        Me.scPivot_grid_split.Name = "scPivot_grid_split"
        Me.scPivot_grid_split.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'scPivot_grid_split.Panel1
        '
        Me.scPivot_grid_split.Panel1.Controls.Add(Me.ccPivotChart)
        '
        'scPivot_grid_split.Panel2
        '
        Me.scPivot_grid_split.Panel2.Controls.Add(Me.pgGrid)
        Me.scPivot_grid_split.Size = New System.Drawing.Size(991, 666)
        Me.scPivot_grid_split.SplitterDistance = 303
        Me.scPivot_grid_split.TabIndex = 1
        '
        'ccPivotChart
        '
        Me.ccPivotChart.DataSource = Me.pgGrid
        XyDiagram2.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram2.AxisY.VisibleInPanesSerializable = "-1"
        Me.ccPivotChart.Diagram = XyDiagram2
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
        Me.ccPivotChart.Size = New System.Drawing.Size(991, 303)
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
        Me.pgGrid.Size = New System.Drawing.Size(991, 359)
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
        'tbpPivotChart
        '
        Me.tbpPivotChart.Location = New System.Drawing.Point(4, 22)
        Me.tbpPivotChart.Name = "tbpPivotChart"
        Me.tbpPivotChart.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpPivotChart.Size = New System.Drawing.Size(1000, 672)
        Me.tbpPivotChart.TabIndex = 4
        Me.tbpPivotChart.Text = "tbpPivotChart"
        Me.tbpPivotChart.UseVisualStyleBackColor = True
        '
        'tabpSecondaryPivotGrid
        '
        Me.tabpSecondaryPivotGrid.Controls.Add(Me.scPivot_grid_split2)
        Me.tabpSecondaryPivotGrid.Location = New System.Drawing.Point(4, 22)
        Me.tabpSecondaryPivotGrid.Name = "tabpSecondaryPivotGrid"
        Me.tabpSecondaryPivotGrid.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpSecondaryPivotGrid.Size = New System.Drawing.Size(1000, 672)
        Me.tabpSecondaryPivotGrid.TabIndex = 5
        Me.tabpSecondaryPivotGrid.Text = "tabpSecondaryPivotGrid"
        Me.tabpSecondaryPivotGrid.UseVisualStyleBackColor = True
        '
        'scPivot_grid_split2
        '
        Me.scPivot_grid_split2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.scPivot_grid_split2.Location = New System.Drawing.Point(3, 3)
        Me.scPivot_grid_split2.Name = "scPivot_grid_split2"
        Me.scPivot_grid_split2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'scPivot_grid_split2.Panel1
        '
        Me.scPivot_grid_split2.Panel1.Controls.Add(Me.ccPivotChart2)
        '
        'scPivot_grid_split2.Panel2
        '
        Me.scPivot_grid_split2.Panel2.Controls.Add(Me.pgGrid2)
        Me.scPivot_grid_split2.Size = New System.Drawing.Size(991, 663)
        Me.scPivot_grid_split2.SplitterDistance = 303
        Me.scPivot_grid_split2.TabIndex = 2
        '
        'ccPivotChart2
        '
        Me.ccPivotChart2.DataSource = Me.pgGrid2
        XyDiagram3.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram3.AxisY.VisibleInPanesSerializable = "-1"
        Me.ccPivotChart2.Diagram = XyDiagram3
        Me.ccPivotChart2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ccPivotChart2.Legend.MaxHorizontalPercentage = 30.0R
        Me.ccPivotChart2.Legend.Name = "Default Legend"
        Me.ccPivotChart2.Location = New System.Drawing.Point(0, 0)
        Me.ccPivotChart2.Name = "ccPivotChart2"
        Me.ccPivotChart2.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        Me.ccPivotChart2.SeriesDataMember = "Series"
        Me.ccPivotChart2.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ccPivotChart2.SeriesTemplate.ArgumentDataMember = "Arguments"
        Me.ccPivotChart2.SeriesTemplate.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Me.ccPivotChart2.SeriesTemplate.SeriesDataMember = "Series"
        Me.ccPivotChart2.SeriesTemplate.ValueDataMembersSerializable = "Values"
        Me.ccPivotChart2.Size = New System.Drawing.Size(991, 303)
        Me.ccPivotChart2.TabIndex = 1
        '
        'pgGrid2
        '
        Me.pgGrid2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pgGrid2.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.PivotGridField3, Me.PivotGridField4})
        Me.pgGrid2.Location = New System.Drawing.Point(0, 0)
        Me.pgGrid2.Name = "pgGrid2"
        Me.pgGrid2.OptionsChartDataSource.ProvideColumnCustomTotals = True
        Me.pgGrid2.OptionsChartDataSource.ProvideColumnTotals = True
        Me.pgGrid2.OptionsChartDataSource.ProvideRowCustomTotals = True
        Me.pgGrid2.OptionsChartDataSource.ProvideRowGrandTotals = True
        Me.pgGrid2.OptionsChartDataSource.ProvideRowTotals = True
        Me.pgGrid2.OptionsChartDataSource.SelectionOnly = False
        Me.pgGrid2.Size = New System.Drawing.Size(991, 356)
        Me.pgGrid2.TabIndex = 0
        '
        'PivotGridField3
        '
        Me.PivotGridField3.AreaIndex = 0
        Me.PivotGridField3.Name = "PivotGridField3"
        '
        'PivotGridField4
        '
        Me.PivotGridField4.AreaIndex = 1
        Me.PivotGridField4.Name = "PivotGridField4"
        '
        'tabpPivotGridComparison
        '
        Me.tabpPivotGridComparison.Controls.Add(Me.ccComaprison_chart)
        Me.tabpPivotGridComparison.Location = New System.Drawing.Point(4, 22)
        Me.tabpPivotGridComparison.Name = "tabpPivotGridComparison"
        Me.tabpPivotGridComparison.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpPivotGridComparison.Size = New System.Drawing.Size(1000, 672)
        Me.tabpPivotGridComparison.TabIndex = 6
        Me.tabpPivotGridComparison.Text = "tabpPivotGridComparison"
        Me.tabpPivotGridComparison.UseVisualStyleBackColor = True
        '
        'ccComaprison_chart
        '
        Me.ccComaprison_chart.DataSource = Me.pgGrid2
        XyDiagram4.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram4.AxisY.VisibleInPanesSerializable = "-1"
        Me.ccComaprison_chart.Diagram = XyDiagram4
        Me.ccComaprison_chart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ccComaprison_chart.Legend.MaxHorizontalPercentage = 30.0R
        Me.ccComaprison_chart.Legend.Name = "Default Legend"
        Me.ccComaprison_chart.Location = New System.Drawing.Point(3, 3)
        Me.ccComaprison_chart.Name = "ccComaprison_chart"
        Me.ccComaprison_chart.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        Me.ccComaprison_chart.SeriesDataMember = "Series"
        Me.ccComaprison_chart.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ccComaprison_chart.SeriesTemplate.ArgumentDataMember = "Arguments"
        Me.ccComaprison_chart.SeriesTemplate.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Me.ccComaprison_chart.SeriesTemplate.SeriesDataMember = "Series"
        Me.ccComaprison_chart.SeriesTemplate.ValueDataMembersSerializable = "Values"
        Me.ccComaprison_chart.Size = New System.Drawing.Size(994, 666)
        Me.ccComaprison_chart.TabIndex = 2
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(929, 702)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.Location = New System.Drawing.Point(848, 702)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(75, 23)
        Me.btnExport.TabIndex = 2
        Me.btnExport.Text = "Export"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'cbxLayouts
        '
        Me.cbxLayouts.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbxLayouts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxLayouts.FormattingEnabled = True
        Me.cbxLayouts.Location = New System.Drawing.Point(4, 704)
        Me.cbxLayouts.Name = "cbxLayouts"
        Me.cbxLayouts.Size = New System.Drawing.Size(214, 21)
        Me.cbxLayouts.TabIndex = 3
        '
        'btnLoad_layout
        '
        Me.btnLoad_layout.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnLoad_layout.Location = New System.Drawing.Point(224, 702)
        Me.btnLoad_layout.Name = "btnLoad_layout"
        Me.btnLoad_layout.Size = New System.Drawing.Size(85, 23)
        Me.btnLoad_layout.TabIndex = 4
        Me.btnLoad_layout.Text = "Load layout"
        Me.btnLoad_layout.UseVisualStyleBackColor = True
        '
        'btnSave_layout
        '
        Me.btnSave_layout.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSave_layout.Location = New System.Drawing.Point(315, 702)
        Me.btnSave_layout.Name = "btnSave_layout"
        Me.btnSave_layout.Size = New System.Drawing.Size(85, 23)
        Me.btnSave_layout.TabIndex = 5
        Me.btnSave_layout.Text = "Save layout"
        Me.btnSave_layout.UseVisualStyleBackColor = True
        '
        'btnUpdate_layout
        '
        Me.btnUpdate_layout.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate_layout.Location = New System.Drawing.Point(406, 702)
        Me.btnUpdate_layout.Name = "btnUpdate_layout"
        Me.btnUpdate_layout.Size = New System.Drawing.Size(100, 23)
        Me.btnUpdate_layout.TabIndex = 6
        Me.btnUpdate_layout.Text = "Update layout"
        Me.btnUpdate_layout.UseVisualStyleBackColor = True
        '
        'btnChart_wizard
        '
        Me.btnChart_wizard.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnChart_wizard.Enabled = False
        Me.btnChart_wizard.Location = New System.Drawing.Point(603, 702)
        Me.btnChart_wizard.Name = "btnChart_wizard"
        Me.btnChart_wizard.Size = New System.Drawing.Size(75, 23)
        Me.btnChart_wizard.TabIndex = 7
        Me.btnChart_wizard.Text = "Wizard"
        Me.btnChart_wizard.UseVisualStyleBackColor = True
        '
        'btnDelete_layout
        '
        Me.btnDelete_layout.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete_layout.Location = New System.Drawing.Point(512, 702)
        Me.btnDelete_layout.Name = "btnDelete_layout"
        Me.btnDelete_layout.Size = New System.Drawing.Size(85, 23)
        Me.btnDelete_layout.TabIndex = 8
        Me.btnDelete_layout.Text = "Delete"
        Me.btnDelete_layout.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(773, 702)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(69, 23)
        Me.btnPrint.TabIndex = 9
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnHide_grid
        '
        Me.btnHide_grid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHide_grid.Location = New System.Drawing.Point(712, 702)
        Me.btnHide_grid.Name = "btnHide_grid"
        Me.btnHide_grid.Size = New System.Drawing.Size(22, 23)
        Me.btnHide_grid.TabIndex = 10
        Me.btnHide_grid.Text = "↓"
        Me.btnHide_grid.UseVisualStyleBackColor = True
        '
        'btnShow_grid
        '
        Me.btnShow_grid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnShow_grid.Location = New System.Drawing.Point(684, 702)
        Me.btnShow_grid.Name = "btnShow_grid"
        Me.btnShow_grid.Size = New System.Drawing.Size(22, 23)
        Me.btnShow_grid.TabIndex = 11
        Me.btnShow_grid.Text = "↑"
        Me.btnShow_grid.UseVisualStyleBackColor = True
        '
        'btnCreate_unbound
        '
        Me.btnCreate_unbound.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate_unbound.Location = New System.Drawing.Point(740, 702)
        Me.btnCreate_unbound.Name = "btnCreate_unbound"
        Me.btnCreate_unbound.Size = New System.Drawing.Size(27, 23)
        Me.btnCreate_unbound.TabIndex = 12
        Me.btnCreate_unbound.Text = "="
        Me.btnCreate_unbound.UseVisualStyleBackColor = True
        '
        'frmReport_viewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 729)
        Me.Controls.Add(Me.btnCreate_unbound)
        Me.Controls.Add(Me.btnShow_grid)
        Me.Controls.Add(Me.btnHide_grid)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnDelete_layout)
        Me.Controls.Add(Me.btnChart_wizard)
        Me.Controls.Add(Me.btnUpdate_layout)
        Me.Controls.Add(Me.btnSave_layout)
        Me.Controls.Add(Me.btnLoad_layout)
        Me.Controls.Add(Me.cbxLayouts)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.tcMain)
        Me.IconOptions.Icon = CType(resources.GetObject("frmReport_viewer.IconOptions.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1010, 300)
        Me.Name = "frmReport_viewer"
        Me.Text = "Report name"
        Me.tcMain.ResumeLayout(False)
        Me.tbpSelection.ResumeLayout(False)
        CType(Me.gcSelection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSelection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpGrid.ResumeLayout(False)
        CType(Me.gcGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpChart.ResumeLayout(False)
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ccChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpPivotGrid.ResumeLayout(False)
        Me.scPivot_grid_split.Panel1.ResumeLayout(False)
        Me.scPivot_grid_split.Panel2.ResumeLayout(False)
        CType(Me.scPivot_grid_split, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scPivot_grid_split.ResumeLayout(False)
        CType(XyDiagram2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ccPivotChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pgGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpSecondaryPivotGrid.ResumeLayout(False)
        Me.scPivot_grid_split2.Panel1.ResumeLayout(False)
        Me.scPivot_grid_split2.Panel2.ResumeLayout(False)
        CType(Me.scPivot_grid_split2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scPivot_grid_split2.ResumeLayout(False)
        CType(XyDiagram3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ccPivotChart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pgGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpPivotGridComparison.ResumeLayout(False)
        CType(XyDiagram4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ccComaprison_chart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
